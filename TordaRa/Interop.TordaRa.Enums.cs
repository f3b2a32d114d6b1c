/*
 * Maps the component's numeric option codes to named C# enums. Each enum is stored as a 32-bit int
 * because no underlying type is declared. Many members have a second name assigned from the first,
 * so both names compile to the same value and either can be passed to the properties and methods
 * that take these types. Where no value is written, members count up from 0 in declaration order.
 * The empty enums have no names, so their values exist only as ints cast into the type.
 */
namespace TordaRa
{
    // The two demos name some choices differently; a second name for one choice shares its value.

    public enum TxVFOutputFormat
    {
        /// <summary>
        /// Because paired names share a value, Enum.ToString on 2 may print either vfofWMA or
        /// ofWMV. Compare these values as numbers, not as text.
        /// </summary>
        vfofAVI = 0, ofAVI = vfofAVI,
        vfofMKV = 1, ofMKV = vfofMKV,
        vfofWMA = 2, ofWMV = vfofWMA,
        vfofDV = 3, ofDV = vfofDV,
        vfofACM = 4, ofMPEG = vfofACM,
        vfofMP3 = 5, ofFLV = vfofMP3,
        vfofWMV = 6, ofMP4_MPEG4 = vfofWMV,
        vfofOggVorbis = 7, ofOGG = vfofOggVorbis,
        vfofCustomRender = 8, ofResave = vfofCustomRender,
        vfofWebM = 9, ofWebM = vfofWebM,
        vfofFFMPEG = 10, ofTS = vfofFFMPEG,
        vfofMP4v2 = 11, ofMP4_H264 = vfofMP4v2,
        vfofMP4v2HW = 12, ofMXF = vfofMP4v2HW
    }

    /// <summary>
    /// vfmJoin and vfmEdit are both 1, so a value read back as 1 cannot show which of the two names
    /// was used to set it.
    /// </summary>
    public enum TxVFMode { vfmConvert = 0, vfmJoin = 1, vfmEdit = vfmJoin }

    public enum TxVFVideoRenderer
    {
        vfvrSystemDefault = 0, vrVMR7Windowless = vfvrSystemDefault,
        vfvrVideoRenderer = 1, vrVideoRenderer = vfvrVideoRenderer,
        vfvrVideoMixingRenderer9 = 2, vrVMR9Windowless = vfvrVideoMixingRenderer9,
        vfvrEnhancedVideoRenderer = 3, vrEVR = vfvrEnhancedVideoRenderer
    }

    public enum TxVFAudioEffectType
    {
        Amplify = 0, vfaeVolume = Amplify,
        Equalizer = 1, vfaeEqualizer = Equalizer,
        DynamicAmplify = 2, vfaeDynamicsProcessing = DynamicAmplify,
        Echo = 3, vfaeEcho = Echo,
        Sound3D = 4, vfae3DSound = Sound3D,
        TrueBass = 5, vfaeTrueBass = TrueBass
    }

    public enum TxVFEffectType
    {
        Brighten = 0, Brightness = Brighten,
        ColorSaturate = 1, Color = ColorSaturate,
        Contrast = 2,
        Darken = 3, Gamma = Darken,
        Greyscale = 4, Grayscale = Greyscale,
        Invert = 5
    }

    public enum TxVFDVVideoFormat { dvvfPAL = 0, vfPAL = dvvfPAL, dvvfNTSC = 1, vfNTSC = dvvfNTSC }

    public enum TxVFLameChannelsMode
    {
        lcmStereo = 0, cmStereo = lcmStereo,
        lcmJointStereo = 1, cmJointStereo = lcmJointStereo,
        lcmDualChannel = 2, cmDualChannel = lcmDualChannel,
        lcmMono = 3, cmMono = lcmMono
    }

    public enum TxVFVorbisMode { vvmQuality = 0, vmQuality = vvmQuality, vvmBitRate = 1, vmBitRate = vvmBitRate }

    public enum TxVFPropertyPage
    {
        /// <summary>
        /// Three names share each value here: vfpConfig, acpCodecConfig and vcpCodecConfig all send
        /// 0.
        /// </summary>
        vfpConfig = 0, acpCodecConfig = vfpConfig, vcpCodecConfig = vfpConfig,
        vfpSource = 1, acpDriver = vfpSource, vcpDriver = vfpSource
    }

    public enum TxVFFFMPEGTVSystem
    {
        ffmpeg_TVSystemAuto = 0, ts_Custom = ffmpeg_TVSystemAuto,
        ffmpeg_TVSystemPAL = 1, ts_PAL = ffmpeg_TVSystemPAL,
        ffmpeg_TVSystemNTSC = 2, ts_NTSC = ffmpeg_TVSystemNTSC,
        ffmpeg_TVSystemFILM = 3, ts_FILM = ffmpeg_TVSystemFILM
    }

    /// <summary>
    /// No values are written, so position alone sets each code: ofMKV is 0 and ofMPEG2SVCD is 11.
    /// Inserting or reordering members changes what the component receives.
    /// </summary>
    public enum TxVFFFMPEGOutputFormat { ofMKV, ofMP4, ofFLV, ofTS, ofWebM, ofAVI, ofOGV, ofMOV, ofMPEG1, ofMPEG2, ofMPEG2Video, ofMPEG2SVCD }

    public enum TxVFH264Profile
    {
        eh264p_None = 0,
        eh264p_Baseline = 1, prfBaseLine = eh264p_Baseline,
        eh264p_Main = 2, prfMain = eh264p_Main,
        eh264p_Extended = 3,
        eh264p_High = 4, prfHigh = eh264p_High,
        /// <summary>
        /// prfHigh10 and prfHigh422 have no eh264p_ name, and eh264p_Extended at 3 has no prf name,
        /// so the two naming sets cover different values.
        /// </summary>
        prfHigh10 = 5, prfHigh422 = 6,
        eh264p_High444 = 7, prfHigh444 = eh264p_High444
    }

    public enum TxVFH264Level
    {
        eh264l_None = 0,
        eh264l_1 = 1, H264Level1 = eh264l_1,
        eh264l_1_b = 2, H264Level1_b = eh264l_1_b,
        eh264l_1_1 = 3, H264Level11 = eh264l_1_1,
        eh264l_1_2 = 4, H264Level12 = eh264l_1_2,
        eh264l_1_3 = 5, H264Level13 = eh264l_1_3,
        eh264l_2 = 6, H264Level2 = eh264l_2,
        eh264l_2_1 = 7, H264Level21 = eh264l_2_1,
        eh264l_2_2 = 8, H264Level22 = eh264l_2_2,
        eh264l_3 = 9, H264Level3 = eh264l_3,
        eh264l_3_1 = 10, H264Level31 = eh264l_3_1,
        eh264l_3_2 = 11, H264Level32 = eh264l_3_2,
        eh264l_4 = 12, H264Level4 = eh264l_4,
        eh264l_4_1 = 13, H264Level41 = eh264l_4_1,
        eh264l_4_2 = 14, H264Level42 = eh264l_4_2,
        eh264l_5 = 15, H264Level5 = eh264l_5,
        /// <summary>
        /// H264Level51 is 16, one past eh264l_5, and has no eh264l_ twin.
        /// </summary>
        H264Level51 = 16
    }

    public enum TxVFH264TargetUsage
    {
        tuNoTarget = 0,
        eh264tu_Best = 1, tuQuality = eh264tu_Best,
        eh264tu_Balance = 2, tuBalanced = eh264tu_Balance,
        eh264tu_Fast = 3, tuSpeed = eh264tu_Fast,
        /// <summary>
        /// tuNoTarget at 0 and eh264tu_Fastest at 4 each have only one name.
        /// </summary>
        eh264tu_Fastest = 4
    }

    public enum TxVFH264PictureType
    {
        pftAuto = 0,
        eh264pt_Frame = 1, pftFrame = eh264pt_Frame,
        /// <summary>
        /// Values 2 to 4 exist only under eh264pt_ names, and 5 to 6 only under pft names.
        /// </summary>
        eh264pt_Field_Top = 2, eh264pt_Field_Bottom = 3, eh264pt_Field_Both = 4,
        pftDualFields = 5, pftAdaptive = 6
    }

    /// <summary>
    /// The values come from position: vfcRed is 0, vfcGreen is 1 and vfcBlue is 2. Reordering them
    /// changes the codes sent.
    /// </summary>
    public enum TxVFChromaColor { vfcRed, vfcGreen, vfcBlue }
    public enum TxVFWMVMode { wmvProfileV9, wmvProfileV8, wmvProfileFile, wmvCustom }
    public enum TxVFWMVStreamMode { wvsmCBR, wvsmVBR, wvsmVBRPeak, wvsmQuality }
    public enum TxVFTVSystem { vtvsPAL, vtvsNTSC, vtvsProgressive }
    /// <summary>
    /// The only member, vsmStretch, is 0, so default(TxVFVideoStretchMode) equals it.
    /// </summary>
    public enum TxVFVideoStretchMode { vsmStretch }

    // Only cast from a combo index or named in a signature.
    public enum TxVFH264RateControl { }
    /// <summary>
    /// Casting an int into one of these empty enums keeps the number unchanged, and it still
    /// marshals as that 32-bit int even though no name matches it.
    /// </summary>
    public enum TxVFH264MBEncoding { }
    public enum TxVFAACVersion { }
    public enum TxVFAACOutput { }
    public enum TxVFAACObject { }
    public enum TxVFH264TimeType { }
    public enum TxVFFFTSize { }
    public enum TxVFFilePlayError { }
    public enum TxVFTextAlign { }
    public enum TxVFTextAntialiasingMode { }
    public enum TxVFTextDrawMode { }
    public enum TxVFTextEffectMode { }
    public enum TxVFTextFlipMode { }
    public enum TxVFTextGradientMode { }
    public enum TxVFTextRotationMode { }
    public enum TxVFTextShapeType { }
}
