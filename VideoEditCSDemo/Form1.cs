/*
 * Drives a video-editing component from a Windows Forms dialog. The Start handler copies the state
 * of the controls onto VideoEdit1 in one pass and only then calls Start. That pass covers mode,
 * resize, frame rate, renderer, output format with its format-specific encoder settings, audio
 * effects, video effects, logos, chroma key, motion detection and password. Each format-specific
 * block is chosen by reading Output_Format back from the component after the format switch, so the
 * format must be set before those blocks run. Other handlers stop the job and reset progress, add
 * a named transition between typed start and stop times and list it, and open an audio codec's
 * property page.
 */
using System;
using System.Windows.Forms;
using TordaRa;


namespace VideoEdit_CS_Demo
{
    public partial class Form1 : Form
    {
        private void btStart_Click(object sender, EventArgs e)
        {
            // Empties the log box so the messages shown belong only to this run.
            mmLog.Clear();
            // Debug mode follows the checkbox on every start, so unchecking it turns debug mode
            // back off.
            VideoEdit1.Debug_Mode = cbDebugMode.Checked;

            // Removes video effects left from an earlier run before anything else is configured.
            VideoEdit1.Video_Effects_Clear();

            // input and video parameters
            if (rbConvert.Checked)
                VideoEdit1.Mode = TxVFMode.vfmConvert;
            else
                VideoEdit1.Mode = TxVFMode.vfmJoin;

            // Width and height are parsed only when resizing is on, so those boxes may hold
            // anything while it is off.
            VideoEdit1.Video_Resize = cbResize.Checked;
            if (VideoEdit1.Video_Resize)
            {
                VideoEdit1.Video_Resize_Width = Convert.ToInt32(edWidth.Text);
                VideoEdit1.Video_Resize_Height = Convert.ToInt32(edHeight.Text);
            }

            VideoEdit1.Video_FrameRate = Convert.ToDouble(cbFrameRate.Text);

            // The radio buttons are tested in this order and the first checked one wins; when none
            // of the three is checked, the system default renderer is used.
            if (rbVMR9.Checked)
                VideoEdit1.Video_Renderer = TxVFVideoRenderer.vfvrVideoMixingRenderer9;
            else if (rbEVR.Checked)
                VideoEdit1.Video_Renderer = TxVFVideoRenderer.vfvrEnhancedVideoRenderer;
            else if (rbVR.Checked)
                VideoEdit1.Video_Renderer = TxVFVideoRenderer.vfvrVideoRenderer;
            else
                VideoEdit1.Video_Renderer = TxVFVideoRenderer.vfvrSystemDefault;

            // video and audio
            VideoEdit1.Screen_Stretch = cbStretch.Checked;

            VideoEdit1.Video_Renderer_Deinterlace_UseDefault = cbDeinterlaceUseDefault.Checked;
            // SelectedIndex is -1 when nothing is chosen; the mode is then not written and the
            // component keeps its previous one.
            if (cbDeinterlaceModes.SelectedIndex != -1)
                VideoEdit1.Video_Renderer_Deinterlace_Mode = cbDeinterlaceModes.Text;

            // output
            VideoEdit1.Output_Filename = edOutput.Text;

            // Maps the combo position to an output format, so the list's item order must match
            // these cases. There is no default branch: with index -1 or above 12, Output_Format
            // keeps its previous value, and the blocks below act on that value. Indices 2 and 6
            // also call FillWMVSettings.
            switch (cbOutputVideoFormat.SelectedIndex)
            {
                case 0:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofAVI;
                    break;
                case 1:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofMKV;
                    break;
                case 2:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofWMA;
                    FillWMVSettings();
                    break;
                case 3:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofDV;
                    break;
                case 4:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofACM;
                    break;
                case 5:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofMP3;
                    break;
                case 6:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofWMV;
                    FillWMVSettings();
                    break;
                case 7:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofOggVorbis;
                    break;
                case 8:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofCustomRender;
                    break;
                case 9:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofWebM;
                    break;
                case 10:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofFFMPEG;
                    break;
                case 11:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofMP4v2;
                    break;
                case 12:
                    VideoEdit1.Output_Format = TxVFOutputFormat.vfofMP4v2HW;
                    break;
            }

            // The blocks below test Output_Format as read back from the component, not the combo
            // index. AVI and MKV share this first group of codec controls. The ACM block further
            // down writes the same Audio_Codec_* properties from a second group, so which controls
            // count depends on the chosen format.
            if ((VideoEdit1.Output_Format == TxVFOutputFormat.vfofAVI) || (VideoEdit1.Output_Format == TxVFOutputFormat.vfofMKV))
            {
                VideoEdit1.Audio_Codec_Name = cbAudioCodec.Text;
                // All three numeric combos in this block are parsed, so each must hold an integer
                // whenever AVI or MKV is chosen.
                VideoEdit1.Audio_Codec_Channels = Convert.ToInt32(cbChannels.Text);
                VideoEdit1.Audio_Codec_BPS = Convert.ToInt32(cbBPS.Text);
                VideoEdit1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate.Text);
                VideoEdit1.Video_Codec_Name = cbVideoCodec.Text;
                VideoEdit1.Audio_LAME_UseInAVI = cbUseLameInAVI.Checked;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofWMV)
            {
                // Only the external profile file name is set in this block; FillWMVSettings has
                // already run in the format switch above.
                VideoEdit1.WMV_External_Profile_File_Name = edWMVProfile.Text;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofDV)
            {
                // Channels and sample rate come from DV-specific combos. The video format is PAL
                // when its radio is checked and NTSC in every other case.
                VideoEdit1.DV_Audio_Channels = Convert.ToInt32(cbDVChannels.Text);
                VideoEdit1.DV_Audio_SampleRate = Convert.ToInt32(cbDVSampleRate.Text);

                if (rbDVPAL.Checked)
                    VideoEdit1.DV_Video_Format = TxVFDVVideoFormat.dvvfPAL;
                else
                    VideoEdit1.DV_Video_Format = TxVFDVVideoFormat.dvvfNTSC;

                // DV_Type2 is true only while the Type 2 radio is checked; any other choice stores
                // false.
                VideoEdit1.DV_Type2 = rbDVType2.Checked;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofCustomRender)
            {
                // Takes the video encoder from one of two lists. The codec list pairs with a
                // category flag of false, and the cbCustomDSFilterV list pairs with true. The name
                // and the flag are written together, so they always describe the same list.
                if (rbCustomUseVideoCodecsCat.Checked)
                {
                    VideoEdit1.Custom_Output_Video_Codec = cbCustomVideoCodec.Text;
                    VideoEdit1.Custom_Output_Video_Codec_Use_Filters_Category = false;
                }
                else
                {
                    VideoEdit1.Custom_Output_Video_Codec = cbCustomDSFilterV.Text;
                    VideoEdit1.Custom_Output_Video_Codec_Use_Filters_Category = true;
                }

                // Same two-list choice for the audio encoder, with the flag written alongside the
                // name.
                if (rbCustomUseAudioCodecsCat.Checked)
                {
                    VideoEdit1.Custom_Output_Audio_Codec = cbCustomAudioCodec.Text;
                    VideoEdit1.Custom_Output_Audio_Codec_Use_Filters_Category = false;
                }
                else
                {
                    VideoEdit1.Custom_Output_Audio_Codec = cbCustomDSFilterA.Text;
                    VideoEdit1.Custom_Output_Audio_Codec_Use_Filters_Category = true;
                }

                // The file writer name is copied even when the special writer is not needed; the
                // flag before it records whether one is wanted.
                VideoEdit1.Custom_Output_Mux_Filter_Name = cbCustomMuxer.Text;
                VideoEdit1.Custom_Output_Special_FileWriter_Needed = cbUseSpecialFilewriter.Checked;
                VideoEdit1.Custom_Output_Special_FileWriter_Filter_Name = cbCustomFilewriter.Text;
                VideoEdit1.Custom_Output_Mux_Filter_Is_Encoder = cbCustomMuxFilterIsEncoder.Checked;

            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofWebM)
            {
                // Quality and all three bitrates are parsed whichever mode is chosen, so each box
                // must hold an integer. The radio only selects the mode value.
                VideoEdit1.WebM_Audio_Quality = Convert.ToInt32(edWebMAudioQuality.Text);

                VideoEdit1.WebM_Audio_MinBitRate = Convert.ToInt32(cbWebMAudioMinimum.Text);
                VideoEdit1.WebM_Audio_MaxBitRate = Convert.ToInt32(cbWebMAudioMaximum.Text);
                VideoEdit1.WebM_Audio_AvgBitRate = Convert.ToInt32(cbWebMAudioAverage.Text);

                // Quality mode when its radio is checked, bitrate mode otherwise.
                if (rbWebMAudioQuality.Checked)
                    VideoEdit1.WebM_Audio_Mode = TxVFVorbisMode.vvmQuality;
                else
                    VideoEdit1.WebM_Audio_Mode = TxVFVorbisMode.vvmBitRate;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofFFMPEG)
            {
                // Maps the container choice for FFMPEG output; an index outside 0 to 7 leaves the
                // previous container in place.
                switch (cbFFOutputFormat.SelectedIndex)
                {
                    case 0:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofFLV;
                        break;
                    case 1:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMP4;
                        break;
                    case 2:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMPEG1;
                        break;
                    case 3:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMPEG2;
                        break;
                    case 4:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMPEG2Video;
                        break;
                    case 5:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMPEG2SVCD;
                        break;
                    case 6:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofAVI;
                        break;
                    case 7:
                        VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMOV;
                        break;
                }

                // Each choice writes a width and height pair, for example index 2 gives 4 and 3
                // and index 3 gives 16 and 9. An unmatched index leaves both values as they were.
                switch (cbFFAspectRatio.SelectedIndex)
                {
                    case 0:
                        VideoEdit1.FFMPEG_AspectRatioW = 0;
                        VideoEdit1.FFMPEG_AspectRatioH = 1;
                        break;
                    case 1:
                        VideoEdit1.FFMPEG_AspectRatioW = 1;
                        VideoEdit1.FFMPEG_AspectRatioH = 1;
                        break;
                    case 2:
                        VideoEdit1.FFMPEG_AspectRatioW = 4;
                        VideoEdit1.FFMPEG_AspectRatioH = 3;
                        break;
                    case 3:
                        VideoEdit1.FFMPEG_AspectRatioW = 16;
                        VideoEdit1.FFMPEG_AspectRatioH = 9;
                        break;
                }

                // Maps to auto, NTSC, PAL and FILM in list order; an unmatched index leaves the TV
                // system unchanged.
                switch (cbFFConstaint.SelectedIndex)
                {
                    case 0:
                        VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ffmpeg_TVSystemAuto;
                        break;
                    case 1:
                        VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ffmpeg_TVSystemNTSC;
                        break;
                    case 2:
                        VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ffmpeg_TVSystemPAL;
                        break;
                    case 3:
                        VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ffmpeg_TVSystemFILM;
                        break;
                }

                // Width and height are passed as typed, with no scaling.
                VideoEdit1.FFMPEG_VideoWidth = Convert.ToInt32(edFFVideoWidth.Text);
                VideoEdit1.FFMPEG_VideoHeight = Convert.ToInt32(edFFVideoHeight.Text);

                // The typed bitrate is multiplied by 1000, so 2500 in the box becomes 2500000. The
                // maximum, minimum and audio bitrates are scaled the same way.
                VideoEdit1.FFMPEG_VideoBitrate = Convert.ToInt32(edFFTargetBitrate.Text) * 1000;

                VideoEdit1.FFMPEG_VideoMaxBitrate = Convert.ToInt32(edFFVideoBitrateMax.Text) * 1000;
                VideoEdit1.FFMPEG_VideoMinBitrate = Convert.ToInt32(edFFVideoBitrateMin.Text) * 1000;
                // Buffer size, channels and sample rate are passed without the factor of 1000.
                VideoEdit1.FFMPEG_VideoBufferSize = Convert.ToInt32(edFFVBVBufferSize.Text);
                VideoEdit1.FFMPEG_AudioChannels = Convert.ToInt32(cbFFAudioChannels.Text);
                VideoEdit1.FFMPEG_AudioSampleRate = Convert.ToInt32(cbFFAudioSampleRate.Text);
                VideoEdit1.FFMPEG_AudioBitrate = Convert.ToInt32(cbFFAudioBitrate.Text) * 1000;
                VideoEdit1.FFMPEG_Interlace = cbFFVideoInterlace.Checked;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofACM)
            {
                // Reads the second group of audio controls. The AVI and MKV block writes the same
                // properties from the first group, and it does not run for ACM, so there is no
                // overlap.
                VideoEdit1.Audio_Codec_Channels = Convert.ToInt32(cbChannels2.Text);
                VideoEdit1.Audio_Codec_BPS = Convert.ToInt32(cbBPS2.Text);
                VideoEdit1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate2.Text);
                VideoEdit1.Audio_Codec_Name = cbAudioCodecs2.Text;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofOggVorbis)
            {
                // As with WebM, the quality and all three bitrates are parsed in either mode, so
                // every box must hold an integer.
                VideoEdit1.Audio_OggVorbis_Quality = Convert.ToInt32(edOGGQuality.Text);

                VideoEdit1.Audio_OggVorbis_MinBitRate = Convert.ToInt32(cbOGGMinimum.Text);
                VideoEdit1.Audio_OggVorbis_MaxBitRate = Convert.ToInt32(cbOGGMaximum.Text);
                VideoEdit1.Audio_OggVorbis_AvgBitRate = Convert.ToInt32(cbOGGAverage.Text);

                if (rbOGGQuality.Checked)
                    VideoEdit1.Audio_OggVorbis_Mode = TxVFVorbisMode.vvmQuality;
                else
                    VideoEdit1.Audio_OggVorbis_Mode = TxVFVorbisMode.vvmBitRate;
            }

            if (VideoEdit1.Output_Format == TxVFOutputFormat.vfofMP3)
            {
                // Every LAME value is read whether CBR or VBR is selected. The CBR bitrate and the
                // VBR limits are all stored, together with the VBR flag set below.
                VideoEdit1.Audio_LAME_CBR_Bitrate = Convert.ToInt32(cbLameCBRBitrate.Text);
                VideoEdit1.Audio_LAME_VBR_Min_Bitrate = Convert.ToInt32(cbLameVBRMin.Text);
                VideoEdit1.Audio_LAME_VBR_Max_Bitrate = Convert.ToInt32(cbLameVBRMax.Text);
                VideoEdit1.Audio_LAME_Sample_Rate = Convert.ToInt32(cbLameSampleRate.Text);
                // Track bar values are already integers within the bars' configured ranges, so
                // they need no parsing and cannot throw.
                VideoEdit1.Audio_LAME_VBR_Quality = tbLameVBRQuality.Value;
                VideoEdit1.Audio_LAME_Encoding_Quality = tbLameEncodingQuality.Value;

                // Standard stereo, joint stereo and dual channel are tested in that order; when
                // none is checked, mono is stored.
                if (rbLameStandardStereo.Checked)
                    VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.lcmStereo;
                else if (rbLameJointStereo.Checked)
                    VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.lcmJointStereo;
                else if (rbLameDualChannels.Checked)
                    VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.lcmDualChannel;
                else
                    VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.lcmMono;

                // True only for the VBR radio, so any other selection stores false.
                VideoEdit1.Audio_LAME_VBR_Mode = rbLameVBR.Checked;

                VideoEdit1.Audio_LAME_Copyright = cbLameCopyright.Checked;
                VideoEdit1.Audio_LAME_Original = cbLameOriginal.Checked;
                VideoEdit1.Audio_LAME_CRC_Protected = cbLameCRCProtected.Checked;
                VideoEdit1.Audio_LAME_Force_Mono = cbLameForceMono.Checked;
                VideoEdit1.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = cbLameStrictlyEnforceVBRMinBitrate.Checked;
                VideoEdit1.Audio_LAME_Voice_Encoding_Mode = cbLameVoiceEncodingMode.Checked;
                VideoEdit1.Audio_LAME_Keep_All_Frequencies = cbLameKeepAllFrequences.Checked;
                VideoEdit1.Audio_LAME_Strict_ISO_Compilance = cbLameStrictISOCompilance.Checked;
                VideoEdit1.Audio_LAME_Disable_Short_Blocks = cbLameDisableShortBlocks.Checked;
                VideoEdit1.Audio_LAME_Enable_Xing_VBR_Tag = cbLameEnableXingVBRTag.Checked;
                VideoEdit1.Audio_LAME_Mode_Fixed = cbLameModeFixed.Checked;
            }

            // Both MP4 formats share the H.264 and AAC settings that follow.
            if ((VideoEdit1.Output_Format == TxVFOutputFormat.vfofMP4v2) || 
                (VideoEdit1.Output_Format == TxVFOutputFormat.vfofMP4v2HW))
            {
                // Six profiles in list order, from Baseline at index 0 to High 4:4:4 at index 5.
                // An unmatched index keeps the previous profile.
                switch (cbH264Profile.SelectedIndex)
                {
                    case 0:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfBaseLine;
                        }
                        break;
                    case 1:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfMain;
                        }
                        break;
                    case 2:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfHigh;
                        }
                        break;
                    case 3:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfHigh10;
                        }
                        break;
                    case 4:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfHigh422;
                        }
                        break;
                    case 5:
                        {
                            VideoEdit1.MP4_Video_Profile = TxVFH264Profile.prfHigh444;
                        }
                        break;
                }

                // Sixteen levels in list order, with index 0 for Level 1, index 1 for Level 1b and
                // index 15 for Level 5.1. The combo's items must stay in this exact order for the
                // mapping to hold.
                switch (cbH264Level.SelectedIndex)
                {
                    case 0:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level1;
                        }
                        break;
                    case 1:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level1_b;
                        }
                        break;
                    case 2:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level11;
                        }
                        break;
                    case 3:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level12;
                        }
                        break;
                    case 4:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level13;
                        }
                        break;
                    case 5:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level2;
                        }
                        break;
                    case 6:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level21;
                        }
                        break;
                    case 7:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level22;
                        }
                        break;
                    case 8:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level3;
                        }
                        break;
                    case 9:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level31;
                        }
                        break;
                    case 10:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level32;
                        }
                        break;
                    case 11:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level4;
                        }
                        break;
                    case 12:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level41;
                        }
                        break;
                    case 13:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level42;
                        }
                        break;
                    case 14:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level5;
                        }
                        break;
                    case 15:
                        {
                            VideoEdit1.MP4_Video_Level = TxVFH264Level.H264Level51;
                        }
                        break;
                }

                // Index 0 means no target, followed by quality, balanced and speed.
                switch (cbH264TargetUsage.SelectedIndex)
                {
                    case 0:
                        {
                            VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.tuNoTarget;
                        }
                        break;
                    case 1:
                        {
                            VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.tuQuality;
                        }
                        break;
                    case 2:
                        {
                            VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.tuBalanced;
                        }
                        break;
                    case 3:
                        {
                            VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.tuSpeed;
                        }
                        break;
                }

                // Index 0 is automatic, followed by frame, dual fields and adaptive.
                switch (cbH264PictureType.SelectedIndex)
                {
                    case 0:
                        {
                            VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.pftAuto;
                        }
                        break;
                    case 1:
                        {
                            VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.pftFrame;
                        }
                        break;
                    case 2:
                        {
                            VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.pftDualFields;
                        }
                        break;
                    case 3:
                        {
                            VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.pftAdaptive;
                        }
                        break;
                }

                // These two lines cast SelectedIndex straight to enum values, so the combo order
                // must match the enum numbering. With nothing selected the cast yields the value
                // -1.
                VideoEdit1.MP4_Video_RateControl = (TxVFH264RateControl)cbH264RateControl.SelectedIndex;
                VideoEdit1.MP4_Video_MBEncoding = (TxVFH264MBEncoding)cbH264MBEncoding.SelectedIndex;
                VideoEdit1.MP4_Video_GOP = cbH264GOP.Checked;
                VideoEdit1.MP4_Video_BitrateAuto = cbH264AutoBitrate.Checked;
                // int.TryParse sets n to 0 when the text is empty or not an integer. These three
                // fields therefore never throw and fall back to 0, unlike the Convert calls
                // elsewhere. The same n is reused for each field.
                int n;
                int.TryParse(edH264IDR.Text, out n);
                VideoEdit1.MP4_Video_IDR_Period = n;
                int.TryParse(edH264P.Text, out n);
                VideoEdit1.MP4_Video_P_Period = n;
                int.TryParse(edH264Bitrate.Text, out n);
                VideoEdit1.MP4_Video_Bitrate = n;

                // AAC settings are written only when the AAC radio is checked; otherwise the
                // component keeps its earlier AAC values.
                if (rbMP4AAC.Checked)
                {
                    // An empty or non-numeric AAC bitrate becomes 0 instead of throwing.
                    int.TryParse(cbAACBitrate.Text, out n);
                    VideoEdit1.MP4_Audio_AAC_Bitrate = n;
                    VideoEdit1.MP4_Audio_AAC_Version = (TxVFAACVersion)cbAACVersion.SelectedIndex;
                    VideoEdit1.MP4_Audio_AAC_Output = (TxVFAACOutput)cbAACOutput.SelectedIndex;
                    // The object type is offset by one: combo index 0 maps to enum value 1, and
                    // index 2 maps to value 3.
                    VideoEdit1.MP4_Audio_AAC_Object = (TxVFAACObject)(cbAACObjectType.SelectedIndex + 1);
                }
            }

            // preview enable
            VideoEdit1.Audio_Preview_Enabled = true;

            // audio settings
            VideoEdit1.Audio_Effects_Clear(-1);
            // The effects list is cleared before the flag is set, so turning effects off also
            // leaves the list empty.
            VideoEdit1.Audio_Effects_Enabled = cbAudioEffectsEnabled.Checked;
            if (VideoEdit1.Audio_Effects_Enabled)
            {
                // When effects are on, all six effects are added in this fixed order, each enabled
                // or disabled by its own checkbox. A switched-off effect is still present in the
                // list.
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.Amplify, cbAudAmplifyEnabled.Checked, -1, -1);
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.Equalizer, cbAudEqualizerEnabled.Checked, -1, -1);
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.DynamicAmplify, cbAudDynamicAmplifyEnabled.Checked, -1, -1);
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.Echo, cbAudEchoEnabled.Checked, -1, -1);
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.Sound3D, cbAudSound3DEnabled.Checked, -1, -1);
                VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.TrueBass, cbAudTrueBassEnabled.Checked, -1, -1);

                // The control handlers are called directly, with this click's sender and args,
                // only after all six effects are added. Whatever they apply from the current
                // slider and checkbox positions therefore happens now, without waiting for the
                // user to move a control.
                tbAudAmplifyAmp_Scroll(sender, e);
                tbAudDynAmp_Scroll(sender, e);
                tbAudAttack_Scroll(sender, e);
                tbAudRelease_Scroll(sender, e);
                tbAudDelay_Scroll(sender, e);
                tbAudDelayGain_Scroll(sender, e);
                cbAudKillMain_CheckedChanged(sender, e);
                cbAudEchoHighPass_CheckedChanged(sender, e);
                tbAud3DSound_Scroll(sender, e);
                tbAudTrueBass_Scroll(sender, e);

                // The ten equalizer slider handlers are called the same way, one per slider, in
                // index order.
                tbAudEq0_Scroll(sender, e);
                tbAudEq1_Scroll(sender, e);
                tbAudEq2_Scroll(sender, e);
                tbAudEq3_Scroll(sender, e);
                tbAudEq4_Scroll(sender, e);
                tbAudEq5_Scroll(sender, e);
                tbAudEq6_Scroll(sender, e);
                tbAudEq7_Scroll(sender, e);
                tbAudEq8_Scroll(sender, e);
                tbAudEq9_Scroll(sender, e);
            }

            // colors
            VideoEdit1.Video_Effects_Enabled = cbEffects.Checked;

            // Clears the video effects again, after the enabled flag is set and before any effect
            // is registered. Only the effects added below exist for this run.
            VideoEdit1.Video_Effects_Clear();

            // deinterlace
            if (cbDeinterlace.Checked)
            {
                // Deinterlacing switches video effects on even when the effects checkbox is
                // unchecked.
                VideoEdit1.Video_Effects_Enabled = true;

                // Blend is checked first, then CAVT, and the triangle method is used when neither
                // radio is checked. Blend constants are typed as integers and divided by 10.0, so
                // 7 becomes 0.7.
                if (rbDeintBlendEnabled.Checked)
                    VideoEdit1.Video_Effects_Deinterlace_Blend(
                        1, // effect #
                        0, // start time
                        0, // duration (0 - full length)
                        true, // enabled
                        Convert.ToInt32(edDeintBlendThreshold1.Text), // blendThreshold
                        Convert.ToInt32(edDeintBlendThreshold2.Text), // deinterlaceBlendThreshold
                        (Convert.ToInt32(edDeintBlendConstants1.Text) / 10.0), // blendConstant
                        (Convert.ToInt32(edDeintBlendConstants2.Text) / 10.0)); // deinterlaceBlendConstant
                else
                    if (rbDeintCAVTEnabled.Checked)
                        VideoEdit1.Video_Effects_Deinterlace_CAVT(
                            1, // effect #
                            0, //start time
                            0, // duration
                            true, // enabled
                            Convert.ToInt32(edDeintCAVTThreshold.Text)); // cavtThreshold
                    else
                        VideoEdit1.Video_Effects_Deinterlace_Triangle(
                            1, // effect #
                            0, // start time
                            0, // duration
                            true, // enabled
                            Convert.ToInt32(edDeintTriangleWeight.Text)); // weight
            }

            // denoise
            if (cbDenoise.Checked)
            {
                // Denoising also forces video effects on. CAST is used when its radio is checked
                // and the mosquito filter otherwise, both with start and duration 0.
                VideoEdit1.Video_Effects_Enabled = true;

                if (rbDenoiseCAST.Checked)
                    VideoEdit1.Video_Effects_Denoise_CAST(
                        2, // effect #
                        0, // start time
                        0, // duration (0 - full length)
                        true); // enabled
                else
                    VideoEdit1.Video_Effects_Denoise_Mosquito(
                        2, // effect #
                        0, // start time
                        0, // duration
                        true); // enabled
            }

            // brightness
            if (tbLightness.Value > 0)
                VideoEdit1.Video_Effect_Ex(11, 0, 0, true, TxVFEffectType.Brighten,
                    tbLightness.Value, String.Empty);

            // saturation
            if (tbSaturation.Value < 255)
                VideoEdit1.Video_Effect_Ex(12, 0, 0, true, TxVFEffectType.ColorSaturate,
                    tbSaturation.Value, String.Empty);

            // contrast
            if (tbContrast.Value > 0)
                VideoEdit1.Video_Effect_Ex(13, 0, 0, true, TxVFEffectType.Contrast,
                    tbContrast.Value, String.Empty);

            // darkness
            if (tbDarkness.Value > 0)
                VideoEdit1.Video_Effect_Ex(14, 0, 0, true, TxVFEffectType.Darken,
                    tbDarkness.Value, String.Empty);

            // greyscale
            if (cbGreyscale.Checked)
                VideoEdit1.Video_Effect_Ex(15, 0, 0, cbGreyscale.Checked, TxVFEffectType.Greyscale, 0,
                    String.Empty);

            // invert
            if (cbInvert.Checked)
                VideoEdit1.Video_Effect_Ex(16, 0, 0, cbInvert.Checked, TxVFEffectType.Invert, 0,
                    String.Empty);

            // logo
            if (cbGraphicLogo.Checked)
            {
                // With "show always" the logo gets 0 for both start and stop; otherwise both times
                // are parsed from their boxes. Left and top must parse as integers in either case.
                // The enabled argument is always true here because it is the checkbox tested just
                // above. The color key panel's back color is packed by Get24bColorAsUInt.
                if (cbGraphicLogoShowAlways.Checked)
                    VideoEdit1.Video_Effects_Picture_Logo_Ex(
                        edGraphicLogoFilename.Text, // filename
                        18, // effect #
                        0, // start time
                        0, // stop time
                        cbGraphicLogo.Checked, // enabled
                        Convert.ToInt32(edGraphicLogoLeft.Text), // left
                        Convert.ToInt32(edGraphicLogoTop.Text), // top
                        0, // width, 0 - original
                        tbGraphicLogoTransp.Value, // transparency
                        Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), // color key
                        cbGraphicLogoUseColorKey.Checked // use color key
                    );
                else
                    VideoEdit1.Video_Effects_Picture_Logo_Ex(
                        edGraphicLogoFilename.Text, // filename
                        18, // effect #
                        Convert.ToInt32(edGraphicLogoStartTime.Text), // start time
                        Convert.ToInt32(edGraphicLogoStopTime.Text), // stop time
                        cbGraphicLogo.Checked, // enabled
                        Convert.ToInt32(edGraphicLogoLeft.Text), // left
                        Convert.ToInt32(edGraphicLogoTop.Text), // top
                        0, // width, 0 - original
                        tbGraphicLogoTransp.Value, // transparency
                        Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), // color key
                        cbGraphicLogoUseColorKey.Checked // use color key
                    );
            }

            // text logo
            if (cbTextLogo.Checked)
                btTextLogoUpdateParams_Click(null, null);

            // chroma key
            VideoEdit1.ChromaKey_Enabled = cbChromaKeyEnabled.Checked;
            // Contrast limits and the image file name are copied whether or not chroma keying is
            // enabled.
            VideoEdit1.ChromaKey_ContrastHigh = tbChromaKeyContrastHigh.Value;
            VideoEdit1.ChromaKey_ContrastLow = tbChromaKeyContrastLow.Value;
            VideoEdit1.ChromaKey_ImageFilename = edChromaKeyImage.Text;
            // Green, then blue; red is stored when neither radio is checked.
            if (rbChromaKeyGreen.Checked)
                VideoEdit1.ChromaKey_Color = TxVFChromaColor.vfcGreen;
            else
                if (rbChromaKeyBlue.Checked)
                    VideoEdit1.ChromaKey_Color = TxVFChromaColor.vfcBlue;
                else
                    VideoEdit1.ChromaKey_Color = TxVFChromaColor.vfcRed;


            // motion detection
            VideoEdit1.MotionDetection_Enabled = cbMotDetEnabled.Checked;
            // Motion detection settings are pushed through their own button handler with null
            // sender and args, and only when detection is on.
            if (VideoEdit1.MotionDetection_Enabled)
                btMotDetUpdateSettings_Click(null, null);

            // The password is copied on every run, including when the box is empty.
            VideoEdit1.Encryption_Password = edEncryptionPinCode.Text;

            // Start is called only after every property above is set. Control changes made
            // afterwards are not applied by this handler.
            VideoEdit1.Start();

            // The transition list box is emptied after Start, so it shows only transitions added
            // later through btTransitionName_Click.
            lbTransitions.Items.Clear();
        }

        /// <summary>
        /// Stops the job and sets the progress bar back to 0.
        /// </summary>
        private void btStop_Click(object sender, EventArgs e)
        {
            VideoEdit1.Stop();
            ProgressBar1.Value = 0;
        }

        private void btTransitionName_Click(object sender, EventArgs e)
        {
            // Looks up the transition ID from the combo text, then adds the transition between the
            // typed start and stop times. Both times must be integers, or Convert throws before
            // the add. The list box entry is only a label and is not read back.
            int n = VideoEdit1.Video_Transition_GetIDFromName(cbTransitionName.Text);
            VideoEdit1.Video_Transition_Add(Convert.ToInt32(edTransStartTime.Text),
                Convert.ToInt32(edTransStopTime.Text), n);
            lbTransitions.Items.Add(cbTransitionName.Text + "(Start: " + edTransStartTime.Text + ", stop: " +
                edTransStopTime.Text + ")");

        }

        /// <summary>
        /// Opens a property page for the codec named in the second audio codec combo. The config
        /// page is used if the codec has one, else the source page, and nothing opens when it has
        /// neither.
        /// </summary>
        private void btAudioSettings2_Click(object sender, EventArgs e)
        {
            String codec = cbAudioCodecs2.Text;
            if (VideoEdit1.Audio_Codec_Has_Dialog(codec, TxVFPropertyPage.vfpConfig))
                VideoEdit1.Audio_Codec_Show_Dialog(codec, TxVFPropertyPage.vfpConfig);
            else
                if (VideoEdit1.Audio_Codec_Has_Dialog(codec, TxVFPropertyPage.vfpSource))
                    VideoEdit1.Audio_Codec_Show_Dialog(codec, TxVFPropertyPage.vfpSource);
        }
    }
}
