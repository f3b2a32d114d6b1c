' Reads the form's controls, copies their values into the VideoEdit1 component in one pass, and
' then calls Start when the Start button is clicked. The order is general settings (mode, resize,
' frame rate, renderer), then the output format, then one settings branch picked from the format
' just stored, then audio effects, video effects, logos and the password, with Start last. Most
' numeric fields go through Convert.ToInt32, so bad text throws before Start is reached. Many
' lists are mapped by SelectedIndex, so each list's item order must match the case numbers or enum
' values used here.
Imports TordaRa

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub btStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStart.Click
        ' The log is emptied first, so only messages from this run stay visible.
        mmLog.Clear()
        VideoEdit1.Debug_Mode = cbDebugMode.Checked
        ' The video effect list is cleared again further down, after Video_Effects_Enabled is set,
        ' and is rebuilt from the checkboxes there.
        VideoEdit1.Video_Effects_Clear()

        ' Convert mode is used only when its radio button is checked; every other state falls back
        ' to edit mode.
        If rbConvert.Checked Then
            VideoEdit1.Mode = TxVFMode.vfmConvert
        Else
            VideoEdit1.Mode = TxVFMode.vfmEdit
        End If

        VideoEdit1.Video_Resize = cbResize.Checked

        If VideoEdit1.Video_Resize Then
            ' Width and height are parsed only when resizing is on. Non-numeric text throws
            ' FormatException and stops the handler before Start.
            VideoEdit1.Video_Resize_Width = Convert.ToInt32(edWidth.Text)
            VideoEdit1.Video_Resize_Height = Convert.ToInt32(edHeight.Text)
        End If

        VideoEdit1.Video_FrameRate = Convert.ToDouble(cbFrameRate.Text)

        ' The radio buttons are tested in the order VMR9, EVR, then the plain renderer. When none
        ' of these is checked, VMR7 windowless is used.
        If rbVMR9.Checked Then
            VideoEdit1.Video_Renderer = TxVFVideoRenderer.vrVMR9Windowless
        Else
            If rbEVR.Checked Then
                VideoEdit1.Video_Renderer = TxVFVideoRenderer.vrEVR
            Else
                If rbVR.Checked Then
                    VideoEdit1.Video_Renderer = TxVFVideoRenderer.vrVideoRenderer
                Else
                    VideoEdit1.Video_Renderer = TxVFVideoRenderer.vrVMR7Windowless
                End If
            End If
        End If

        VideoEdit1.Screen_Stretch = cbStretch.Checked

        VideoEdit1.Video_Renderer_Deinterlace_UseDefault = cbDeinterlaceUseDefault.Checked

        ' A SelectedIndex of -1 means nothing is selected, and the deinterlace mode then keeps
        ' whatever value the component already holds.
        If cbDeinterlaceModes.SelectedIndex <> -1 Then
            VideoEdit1.Video_Renderer_Deinterlace_Mode = cbDeinterlaceModes.Text
        End If

        VideoEdit1.Output_Filename = edOutput.Text

        ' Each case number is the position of an item in the format list. An index outside 0 to
        ' 12, such as -1, matches no case and leaves Output_Format unchanged. WMV (2) and
        ' MP4_MPEG4 (6) also call FillWMVSettings.
        Select Case cbOutputVideoFormat.SelectedIndex

            Case 0
                VideoEdit1.Output_Format = TxVFOutputFormat.ofAVI
            Case 1
                VideoEdit1.Output_Format = TxVFOutputFormat.ofMKV
            Case 2
                VideoEdit1.Output_Format = TxVFOutputFormat.ofWMV
                FillWMVSettings()
            Case 3
                VideoEdit1.Output_Format = TxVFOutputFormat.ofDV
            Case 4
                VideoEdit1.Output_Format = TxVFOutputFormat.ofMPEG
            Case 5
                VideoEdit1.Output_Format = TxVFOutputFormat.ofFLV
            Case 6
                VideoEdit1.Output_Format = TxVFOutputFormat.ofMP4_MPEG4
                FillWMVSettings()
            Case 7
                VideoEdit1.Output_Format = TxVFOutputFormat.ofOGG
            Case 8
                VideoEdit1.Output_Format = TxVFOutputFormat.ofResave
            Case 9
                VideoEdit1.Output_Format = TxVFOutputFormat.ofWebM
            Case 10
                VideoEdit1.Output_Format = TxVFOutputFormat.ofTS
            Case 11
                VideoEdit1.Output_Format = TxVFOutputFormat.ofMP4_H264
            Case 12
                VideoEdit1.Output_Format = TxVFOutputFormat.ofMXF

        End Select

        ' The branch is chosen by reading back Output_Format, not from the list index. If no case
        ' above matched, the settings for the format already stored are applied.
        If VideoEdit1.Output_Format = TxVFOutputFormat.ofAVI Or VideoEdit1.Output_Format = TxVFOutputFormat.ofMKV Then
            ' AVI and MKV share one group of audio codec controls and also set the video codec
            ' name and the LAME-in-AVI flag.
            VideoEdit1.Audio_Codec_Name = cbAudioCodec.Text
            VideoEdit1.Audio_Codec_Channels = Convert.ToInt32(cbChannels.Text)
            VideoEdit1.Audio_Codec_BPS = Convert.ToInt32(cbBPS.Text)
            VideoEdit1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate.Text)
            VideoEdit1.Video_Codec_Name = cbVideoCodec.Text
            VideoEdit1.Audio_LAME_UseInAVI = cbUseLameInAVI.Checked
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofMP4_MPEG4 Then
            ' MP4_MPEG4 takes its profile file from the WMV profile field, together with the
            ' FillWMVSettings call made when the format was picked.
            VideoEdit1.WMV_External_Profile_File_Name = edWMVProfile.Text
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofDV Then
            VideoEdit1.DV_Audio_Channels = Convert.ToInt32(cbDVChannels.Text)
            VideoEdit1.DV_Audio_SampleRate = Convert.ToInt32(cbDVSampleRate.Text)
            ' PAL is used only when its radio button is checked; any other state gives NTSC.
            If rbDVPAL.Checked Then
                VideoEdit1.DV_Video_Format = TxVFDVVideoFormat.vfPAL
            Else
                VideoEdit1.DV_Video_Format = TxVFDVVideoFormat.vfNTSC
            End If
            VideoEdit1.DV_Type2 = rbDVType2.Checked
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofResave Then
            ' When the codec-list radio button is checked, the name comes from the codec list and
            ' the filters-category flag is False. Otherwise the name comes from the filter list
            ' and the flag is True. The audio side below follows the same rule.
            If rbCustomUseVideoCodecsCat.Checked Then
                VideoEdit1.Custom_Output_Video_Codec = cbCustomVideoCodec.Text
                VideoEdit1.Custom_Output_Video_Codec_Use_Filters_Category = False
            Else
                VideoEdit1.Custom_Output_Video_Codec = cbCustomDSFilterV.Text
                VideoEdit1.Custom_Output_Video_Codec_Use_Filters_Category = True
            End If
            If rbCustomUseAudioCodecsCat.Checked Then
                VideoEdit1.Custom_Output_Audio_Codec = cbCustomAudioCodec.Text
                VideoEdit1.Custom_Output_Audio_Codec_Use_Filters_Category = False
            Else
                VideoEdit1.Custom_Output_Audio_Codec = cbCustomDSFilterA.Text
                VideoEdit1.Custom_Output_Audio_Codec_Use_Filters_Category = True
            End If
            VideoEdit1.Custom_Output_Mux_Filter_Name = cbCustomMuxer.Text
            VideoEdit1.Custom_Output_Special_FileWriter_Needed = cbUseSpecialFilewriter.Checked
            ' The filewriter name is assigned even when the special-filewriter checkbox is off.
            VideoEdit1.Custom_Output_Special_FileWriter_Filter_Name = cbCustomFilewriter.Text
            VideoEdit1.Custom_Output_Mux_Filter_Is_Encoder = cbCustomMuxFilterIsEncoder.Checked
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofWebM Then
            ' All four WebM audio numbers are parsed whatever the mode. Bad text in a field the
            ' chosen mode does not use still throws.
            VideoEdit1.WebM_Audio_Quality = Convert.ToInt32(edWebMAudioQuality.Text)
            VideoEdit1.WebM_Audio_MinBitRate = Convert.ToInt32(cbWebMAudioMinimum.Text)
            VideoEdit1.WebM_Audio_MaxBitRate = Convert.ToInt32(cbWebMAudioMaximum.Text)
            VideoEdit1.WebM_Audio_AvgBitRate = Convert.ToInt32(cbWebMAudioAverage.Text)
            If rbWebMAudioQuality.Checked Then
                VideoEdit1.WebM_Audio_Mode = TxVFVorbisMode.vmQuality
            Else
                VideoEdit1.WebM_Audio_Mode = TxVFVorbisMode.vmBitRate
            End If
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofTS Then
            ' In the TS branch the container is picked from a separate list, so this one output
            ' format can produce MKV, MP4, FLV, TS, WebM, AVI, OGV or MOV. An index of -1 leaves
            ' the previous value.
            Select Case cbFFOutputFormat.SelectedIndex
                Case 0
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMKV
                Case 1
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMP4
                Case 2
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofFLV
                Case 3
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofTS
                Case 4
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofWebM
                Case 5
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofAVI
                Case 6
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofOGV
                Case 7
                    VideoEdit1.FFMPEG_OutputFormat = TxVFFFMPEGOutputFormat.ofMOV
            End Select

            ' Index 0 writes width 0 and height 1, which is different from the 1:1 written at
            ' index 1. Indices 2 and 3 give 4:3 and 16:9.
            Select Case cbFFAspectRatio.SelectedIndex
                Case 0
                    VideoEdit1.FFMPEG_AspectRatioW = 0
                    VideoEdit1.FFMPEG_AspectRatioH = 1
                Case 1
                    VideoEdit1.FFMPEG_AspectRatioW = 1
                    VideoEdit1.FFMPEG_AspectRatioH = 1
                Case 2
                    VideoEdit1.FFMPEG_AspectRatioW = 4
                    VideoEdit1.FFMPEG_AspectRatioH = 3
                Case 3
                    VideoEdit1.FFMPEG_AspectRatioW = 16
                    VideoEdit1.FFMPEG_AspectRatioH = 9
            End Select

            ' The TV system follows the list order Custom, PAL, NTSC, FILM.
            Select Case cbFFConstaint.SelectedIndex
                Case 0
                    VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ts_Custom
                Case 1
                    VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ts_PAL
                Case 2
                    VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ts_NTSC
                Case 3
                    VideoEdit1.FFMPEG_TVSystem = TxVFFFMPEGTVSystem.ts_FILM
            End Select

            VideoEdit1.FFMPEG_VideoWidth = Convert.ToInt32(edFFVideoWidth.Text)
            VideoEdit1.FFMPEG_VideoHeight = Convert.ToInt32(edFFVideoHeight.Text)

            ' The fields are in kbit/s and the component takes bit/s, so 2000 becomes 2,000,000.
            ' The multiply is Integer arithmetic, so any entry above 2,147,483 overflows and
            ' throws.
            VideoEdit1.FFMPEG_VideoBitrate = Convert.ToInt32(edFFTargetBitrate.Text) * 1000
            VideoEdit1.FFMPEG_VideoMaxBitrate = Convert.ToInt32(edFFVideoBitrateMax.Text) * 1000
            VideoEdit1.FFMPEG_VideoMinBitrate = Convert.ToInt32(edFFVideoBitrateMin.Text) * 1000
            ' The buffer size is passed exactly as typed. Unlike the three bitrates above it, it
            ' is not multiplied by 1000.
            VideoEdit1.FFMPEG_VideoBufferSize = Convert.ToInt32(edFFVBVBufferSize.Text)

            VideoEdit1.FFMPEG_AudioChannels = Convert.ToInt32(cbFFAudioChannels.Text)
            VideoEdit1.FFMPEG_AudioSampleRate = Convert.ToInt32(cbFFAudioSampleRate.Text)
            ' The audio bitrate is entered in kbit/s as well, so 128 becomes 128000.
            VideoEdit1.FFMPEG_AudioBitrate = Convert.ToInt32(cbFFAudioBitrate.Text) * 1000

            VideoEdit1.FFMPEG_Interlace = cbFFVideoInterlace.Checked

        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofMPEG Then ' MPEG

            ' MPEG uses a second set of audio controls (the "2" fields) but writes to the same
            ' Audio_Codec_* properties as the AVI/MKV branch. No video codec name is set here.
            VideoEdit1.Audio_Codec_Channels = Convert.ToInt32(cbChannels2.Text)
            VideoEdit1.Audio_Codec_BPS = Convert.ToInt32(cbBPS2.Text)
            VideoEdit1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate2.Text)
            VideoEdit1.Audio_Codec_Name = cbAudioCodecs2.Text

        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofOGG Then

            ' OGG follows the WebM pattern. All four numbers are parsed, and the radio button only
            ' picks whether quality or bitrate mode applies.
            VideoEdit1.Audio_OggVorbis_Quality = Convert.ToInt32(edOGGQuality.Text)
            VideoEdit1.Audio_OggVorbis_MinBitRate = Convert.ToInt32(cbOGGMinimum.Text)
            VideoEdit1.Audio_OggVorbis_MaxBitRate = Convert.ToInt32(cbOGGMaximum.Text)
            VideoEdit1.Audio_OggVorbis_AvgBitRate = Convert.ToInt32(cbOGGAverage.Text)

            If rbOGGQuality.Checked Then
                VideoEdit1.Audio_OggVorbis_Mode = TxVFVorbisMode.vmQuality
            Else
                VideoEdit1.Audio_OggVorbis_Mode = TxVFVorbisMode.vmBitRate
            End If

        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofFLV Then
            ' The FLV branch configures LAME audio. The two quality values are taken straight from
            ' the trackbars, so they always fall within the trackbars' ranges.
            VideoEdit1.Audio_LAME_CBR_Bitrate = Convert.ToInt32(cbLameCBRBitrate.Text)
            VideoEdit1.Audio_LAME_VBR_Min_Bitrate = Convert.ToInt32(cbLameVBRMin.Text)
            VideoEdit1.Audio_LAME_VBR_Max_Bitrate = Convert.ToInt32(cbLameVBRMax.Text)
            VideoEdit1.Audio_LAME_Sample_Rate = Convert.ToInt32(cbLameSampleRate.Text)
            VideoEdit1.Audio_LAME_VBR_Quality = tbLameVBRQuality.Value
            VideoEdit1.Audio_LAME_Encoding_Quality = tbLameEncodingQuality.Value
            ' The radio buttons are tested as standard stereo, joint stereo, then dual channel.
            ' Any other state falls through to mono.
            If rbLameStandardStereo.Checked Then
                VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.cmStereo
            ElseIf rbLameJointStereo.Checked Then
                VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.cmJointStereo
            ElseIf rbLameDualChannels.Checked Then
                VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.cmDualChannel
            Else
                VideoEdit1.Audio_LAME_Channels_Mode = TxVFLameChannelsMode.cmMono
            End If
            ' VBR mode is on only when the VBR radio button is checked; otherwise the CBR bitrate
            ' above is the one that applies.
            VideoEdit1.Audio_LAME_VBR_Mode = rbLameVBR.Checked
            VideoEdit1.Audio_LAME_Copyright = cbLameCopyright.Checked
            VideoEdit1.Audio_LAME_Original = cbLameOriginal.Checked
            VideoEdit1.Audio_LAME_CRC_Protected = cbLameCRCProtected.Checked
            VideoEdit1.Audio_LAME_Force_Mono = cbLameForceMono.Checked
            VideoEdit1.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = cbLameStrictlyEnforceVBRMinBitrate.Checked
            VideoEdit1.Audio_LAME_Voice_Encoding_Mode = cbLameVoiceEncodingMode.Checked
            VideoEdit1.Audio_LAME_Keep_All_Frequencies = cbLameKeepAllFrequences.Checked
            VideoEdit1.Audio_LAME_Strict_ISO_Compilance = cbLameStrictISOCompilance.Checked
            VideoEdit1.Audio_LAME_Disable_Short_Blocks = cbLameDisableShortBlocks.Checked
            VideoEdit1.Audio_LAME_Enable_Xing_VBR_Tag = cbLameEnableXingVBRTag.Checked
            VideoEdit1.Audio_LAME_Mode_Fixed = cbLameModeFixed.Checked
        ElseIf VideoEdit1.Output_Format = TxVFOutputFormat.ofMP4_H264 Or VideoEdit1.Output_Format = TxVFOutputFormat.ofMXF Then
            ' The variable i is reused for every TryParse below. TryParse sets it to 0 when
            ' parsing fails, so text such as "abc" gives 0 instead of throwing as Convert.ToInt32
            ' does elsewhere.
            Dim i As Integer = 0
            ' H264 and MXF share these settings. For each list, an index of -1 matches no case and
            ' leaves the property unchanged.
            Select Case cbH264Profile.SelectedIndex
                Case 0
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_None
                Case 1
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_Baseline
                Case 2
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_Extended
                Case 3
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_Main
                Case 4
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_High
                Case 5
                    VideoEdit1.MP4_Video_Profile = TxVFH264Profile.eh264p_High444
            End Select
            ' Cases 0 to 15 follow the level list from None up to 5. Case 2 is the 1b level, which
            ' sits between 1 and 1.1.
            Select Case cbH264Level.SelectedIndex
                Case 0
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_None
                Case 1
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_1
                Case 2
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_1_b
                Case 3
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_1_1
                Case 4
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_1_2
                Case 5
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_1_3
                Case 6
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_2
                Case 7
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_2_1
                Case 8
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_2_2
                Case 9
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_3
                Case 10
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_3_1
                Case 11
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_3_2
                Case 12
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_4
                Case 13
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_4_1
                Case 14
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_4_2
                Case 15
                    VideoEdit1.MP4_Video_Level = TxVFH264Level.eh264l_5
            End Select
            Select Case cbH264TargetUsage.SelectedIndex
                Case 0
                    VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.eh264tu_Best
                Case 1
                    VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.eh264tu_Balance
                Case 2
                    VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.eh264tu_Fast
                Case 3
                    VideoEdit1.MP4_Video_Target_Usage = TxVFH264TargetUsage.eh264tu_Fastest
            End Select
            Select Case cbH264PictureType.SelectedIndex
                Case 0
                    VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.eh264pt_Frame
                Case 1
                    VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.eh264pt_Field_Top
                Case 2
                    VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.eh264pt_Field_Bottom
                Case 3
                    VideoEdit1.MP4_Video_PictureType = TxVFH264PictureType.eh264pt_Field_Both
            End Select
            ' These casts turn the list position directly into the enum value, so the list order
            ' must match the enum's numbers. An index of -1 becomes enum value -1 with no check.
            VideoEdit1.MP4_Video_RateControl = CType(cbH264RateControl.SelectedIndex, TxVFH264RateControl)
            VideoEdit1.MP4_Video_MBEncoding = CType(cbH264MBEncoding.SelectedIndex, TxVFH264MBEncoding)
            VideoEdit1.MP4_Video_GOP = cbH264GOP.Checked
            VideoEdit1.MP4_Video_BitrateAuto = cbH264AutoBitrate.Checked
            ' IDR period, P period and bitrate each take the parse result or 0. Each parse
            ' overwrites i, so no value carries over from the previous field.
            Integer.TryParse(edH264IDR.Text, i)
            VideoEdit1.MP4_Video_IDR_Period = i
            Integer.TryParse(edH264P.Text, i)
            VideoEdit1.MP4_Video_P_Period = i
            Integer.TryParse(edH264Bitrate.Text, i)
            VideoEdit1.MP4_Video_Bitrate = i

            Integer.TryParse(cbAACBitrate.Text, i)
            VideoEdit1.MP4_Audio_AAC_Bitrate = i
            VideoEdit1.MP4_Audio_AAC_Version = CType(cbAACVersion.SelectedIndex, TxVFAACVersion)
            VideoEdit1.MP4_Audio_AAC_Output = CType(cbAACOutput.SelectedIndex, TxVFAACOutput)
            ' The object type is offset by one, so list index 0 maps to enum value 1 and index 2
            ' maps to 3.
            VideoEdit1.MP4_Audio_AAC_Object = CType(cbAACObjectType.SelectedIndex + 1, TxVFAACObject)
        End If

        ' Audio preview is turned on for every run, whatever the chosen format.
        VideoEdit1.Audio_Preview_Enabled = True

        ' The audio effect list is cleared and then rebuilt in a fixed order. All six effects are
        ' added whenever audio effects are enabled, and each one's checkbox sets only its enabled
        ' flag.
        VideoEdit1.Audio_Effects_Clear(-1)
        VideoEdit1.Audio_Effects_Enabled = cbAudioEffectsEnabled.Checked
        If VideoEdit1.Audio_Effects_Enabled Then
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfaeVolume, cbAudAmplifyEnabled.Checked, -1, -1)
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfaeEqualizer, cbAudEqualizerEnabled.Checked, -1, -1)
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfaeDynamicsProcessing, cbAudDynamicAmplifyEnabled.Checked, -1, -1)
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfaeEcho, cbAudEchoEnabled.Checked, -1, -1)
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfae3DSound, cbAudSound3DEnabled.Checked, -1, -1)
            VideoEdit1.Audio_Effects_Add(-1, TxVFAudioEffectType.vfaeTrueBass, cbAudTrueBassEnabled.Checked, -1, -1)

            ' The slider and checkbox handlers are called with this method's own sender and e.
            ' They run after the six Add calls and only when audio effects are enabled.
            tbAudAmplifyAmp_Scroll(sender, e)
            tbAudDynAmp_Scroll(sender, e)
            tbAudAttack_Scroll(sender, e)
            tbAudRelease_Scroll(sender, e)
            tbAudDelay_Scroll(sender, e)
            tbAudDelayGain_Scroll(sender, e)
            cbAudKillMain_CheckedChanged(sender, e)
            cbAudEchoHighPass_CheckedChanged(sender, e)
            tbAud3DSound_Scroll(sender, e)
            tbAudTrueBass_Scroll(sender, e)
            tbAudEq0_Scroll(sender, e)
            tbAudEq1_Scroll(sender, e)
            tbAudEq2_Scroll(sender, e)
            tbAudEq3_Scroll(sender, e)
            tbAudEq4_Scroll(sender, e)
            tbAudEq5_Scroll(sender, e)
            tbAudEq6_Scroll(sender, e)
            tbAudEq7_Scroll(sender, e)
            tbAudEq8_Scroll(sender, e)
            tbAudEq9_Scroll(sender, e)

        End If

        ' The master video-effects flag starts from its checkbox. Deinterlace and denoise below
        ' force it to True, while the colour adjustments do not change it.
        VideoEdit1.Video_Effects_Enabled = cbEffects.Checked
        VideoEdit1.Video_Effects_Clear()

        If cbDeinterlace.Checked Then
            VideoEdit1.Video_Effects_Enabled = True
            If rbDeintBlendEnabled.Checked Then
                ' The blend constants are entered as integers and divided by 10.0, so an entry of
                ' 15 becomes 1.5. Integer text that cannot be parsed throws.
                VideoEdit1.Video_Effects_Deinterlace_Blend(1, 0, 0, True, Convert.ToInt32(edDeintBlendThreshold1.Text), Convert.ToInt32(edDeintBlendThreshold2.Text), Convert.ToInt32(edDeintBlendConstants1.Text) / 10.0, Convert.ToInt32(edDeintBlendConstants2.Text) / 10.0)
            ElseIf rbDeintCAVTEnabled.Checked Then
                ' CAVT is chosen when its radio button is checked. When neither blend nor CAVT is
                ' checked, triangle deinterlacing is used with its weight field.
                VideoEdit1.Video_Effects_Deinterlace_CAVT(1, 0, 0, True, Convert.ToInt32(edDeintCAVTThreshold.Text))
            Else
                VideoEdit1.Video_Effects_Deinterlace_Triangle(1, 0, 0, True, Convert.ToInt32(edDeintTriangleWeight.Text))
            End If
        End If

        If cbDenoise.Checked Then
            VideoEdit1.Video_Effects_Enabled = True
            If rbDenoiseCAST.Checked Then
                ' CAST is used when its radio button is checked; otherwise the mosquito filter is
                ' applied.
                VideoEdit1.Video_Effects_Denoise_CAST(2, 0, 0, True)
            Else
                VideoEdit1.Video_Effects_Denoise_Mosquito(2, 0, 0, True)
            End If
        End If

        ' An adjustment is added only when its slider is away from its neutral end. Lightness,
        ' contrast and darkness need a value above 0, and saturation needs a value below 255, so a
        ' saturation of 200 is added and 255 adds nothing.
        If tbLightness.Value > 0 Then
            VideoEdit1.Video_Effect_Ex(11, 0, 0, True, TxVFEffectType.Brightness, tbLightness.Value, "")
        End If
        If tbSaturation.Value < 255 Then
            VideoEdit1.Video_Effect_Ex(12, 0, 0, True, TxVFEffectType.Color, tbSaturation.Value, "")
        End If
        If tbContrast.Value > 0 Then
            VideoEdit1.Video_Effect_Ex(13, 0, 0, True, TxVFEffectType.Contrast, tbContrast.Value, "")
        End If
        If tbDarkness.Value > 0 Then
            VideoEdit1.Video_Effect_Ex(14, 0, 0, True, TxVFEffectType.Gamma, tbDarkness.Value, "")
        End If
        If cbGreyscale.Checked Then
            ' Inside this If the checkbox is always True, so the enabled argument is always True
            ' here. The same holds for invert below.
            VideoEdit1.Video_Effect_Ex(15, 0, 0, cbGreyscale.Checked, TxVFEffectType.Grayscale, 0, "")
        End If
        If cbInvert.Checked Then
            VideoEdit1.Video_Effect_Ex(16, 0, 0, cbInvert.Checked, TxVFEffectType.Invert, 0, "")
        End If

        If cbGraphicLogo.Checked Then
            ' With show-always checked, the start and stop times are passed as 0. Otherwise both
            ' are parsed from the time fields. The colour key comes from the panel's back colour
            ' through Get24bColorAsUInt.
            If cbGraphicLogoShowAlways.Checked Then
                VideoEdit1.Video_Effects_Picture_Logo_Ex(edGraphicLogoFilename.Text, 18, 0, 0, cbGraphicLogo.Checked, Convert.ToInt32(edGraphicLogoLeft.Text), Convert.ToInt32(edGraphicLogoTop.Text), 0, tbGraphicLogoTransp.Value, Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), cbGraphicLogoUseColorKey.Checked)
            Else
                VideoEdit1.Video_Effects_Picture_Logo_Ex(edGraphicLogoFilename.Text, 18, Convert.ToInt32(edGraphicLogoStartTime.Text), Convert.ToInt32(edGraphicLogoStopTime.Text), cbGraphicLogo.Checked, Convert.ToInt32(edGraphicLogoLeft.Text), Convert.ToInt32(edGraphicLogoTop.Text), 0, tbGraphicLogoTransp.Value, Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), cbGraphicLogoUseColorKey.Checked)
            End If

        End If

        If cbTextLogo.Checked Then
            ' The text logo is applied by calling the update button's handler, with the same
            ' sender and e as this handler.
            btTextLogoUpdateParams_Click(sender, e)
        End If

        ' The encryption password is copied as typed, including when the field is empty.
        VideoEdit1.Encryption_Password = edEncryptionPinCode.Text

        ' Start runs only after every property above has been set. Any exception thrown earlier in
        ' this method means Start is never called.
        VideoEdit1.Start()

        ' The transitions list is cleared after Start returns.
        lbTransitions.Items.Clear()

    End Sub


End Class
