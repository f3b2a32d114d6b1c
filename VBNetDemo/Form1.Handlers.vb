Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The new progress value is copied into ProgressBar1 unchanged. A WinForms ProgressBar throws
    ''' when a value falls outside its Minimum to Maximum range, so the bar's range must cover every
    ''' value this event can report.
    ''' </summary>
    Private Sub VideoEdit1_OnProgress(ByVal sender As Object, ByVal e As AxTordaRa.IVFVideoEditXEvents_OnProgressEvent) Handles VideoEdit1.OnProgress
        ProgressBar1.Value = e.progress
    End Sub

    ''' <summary>
    ''' Each error text becomes its own line in mmLog. btStart_Click clears mmLog before every run,
    ''' so the log only holds errors raised since the last Start.
    ''' </summary>
    Private Sub VideoEdit1_OnError(ByVal sender As Object, ByVal e As AxTordaRa.IVFVideoEditXEvents_OnErrorEvent) Handles VideoEdit1.OnError
        mmLog.AppendText(e.errorText + Environment.NewLine)
    End Sub

    ' The audio effects sit where btStart adds them: Volume 0, Equalizer 1, DynamicAmplify 2, Echo 3,
    ' 3DSound 4, TrueBass 5.
    Private Sub tbAudAmplifyAmp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudAmplifyAmp.Scroll
        ' Every audio effect call in this file passes -1 as its first argument, the same value
        ' btStart_Click passes to Audio_Effects_Clear and Audio_Effects_Add. btStart_Click also
        ' calls this handler and the other effect handlers after adding the six effects, so slider
        ' positions chosen before a run are applied to it.
        VideoEdit1.Audio_Effects_Amplify(-1, 0, tbAudAmplifyAmp.Value, False)
    End Sub

    Private Sub tbAudDynAmp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudDynAmp.Scroll
        ' The dynamic amplify call takes attack, amount and release together, so a change to any
        ' one of the three sliders resends all three current positions to slot 2.
        VideoEdit1.Audio_Effects_DynamicAmplify(-1, 2, tbAudAttack.Value, tbAudDynAmp.Value, tbAudRelease.Value)
    End Sub

    Private Sub tbAudAttack_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudAttack.Scroll
        ' Attack cannot be sent on its own. It forwards to the amount handler, which reads all
        ' three sliders again, and the release handler below does the same.
        tbAudDynAmp_Scroll(sender, e)
    End Sub

    Private Sub tbAudRelease_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudRelease.Scroll
        tbAudDynAmp_Scroll(sender, e)
    End Sub

    Private Sub tbAudDelay_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudDelay.Scroll
        ' One call carries the whole echo setup: gain, delay, both checkboxes and the echo count.
        ' The count is parsed with Convert.ToInt32, so empty or non-numeric text in edAudNumEchos
        ' throws on every slider move or checkbox change routed here, and also when btStart_Click
        ' replays the handlers.
        VideoEdit1.Audio_Effects_EchoDelay(-1, 3, tbAudDelayGain.Value, tbAudDelay.Value, cbAudEchoHighPass.Checked, cbAudKillMain.Checked, Convert.ToInt32(edAudNumEchos.Text))
    End Sub

    Private Sub tbAudDelayGain_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudDelayGain.Scroll
        tbAudDelay_Scroll(sender, e)
    End Sub

    Private Sub cbAudKillMain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudKillMain.CheckedChanged
        ' Both echo checkboxes reuse the delay handler so that the full parameter set is resent.
        ' The sender and e passed through are not read there.
        tbAudDelay_Scroll(sender, e)
    End Sub

    Private Sub cbAudEchoHighPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudEchoHighPass.CheckedChanged
        tbAudDelay_Scroll(sender, e)
    End Sub

    Private Sub tbAud3DSound_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAud3DSound.Scroll
        ' The 3D sound effect in slot 4 takes a single value, straight from its slider.
        VideoEdit1.Audio_Effects_Sound3D(-1, 4, tbAud3DSound.Value)
    End Sub

    Private Sub tbAudTrueBass_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudTrueBass.Scroll
        ' Only the last argument follows a control. The 200 and the False are fixed, so moving
        ' tbAudTrueBass changes that one value and resends the other two unchanged.
        VideoEdit1.Audio_Effects_TrueBass(-1, 5, 200, False, tbAudTrueBass.Value)
    End Sub

    ''' <summary>
    ''' One helper serves all ten equalizer sliders. The index is the band number and the fixed 1 is
    ''' the equalizer slot, so tbAudEq3 at position 5 sets band 3 of slot 1 to 5.
    ''' </summary>
    Private Sub SetEqualizerBand(ByVal index As Integer, ByVal band As TrackBar)
        VideoEdit1.Audio_Effects_Equalizer_Band_Set(-1, 1, index, band.Value)
    End Sub

    ''' <summary>
    ''' Each band handler passes its own number and its own slider. The number must match the
    ''' slider, or moving it would change a different band.
    ''' </summary>
    Private Sub tbAudEq0_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq0.Scroll
        SetEqualizerBand(0, tbAudEq0)
    End Sub

    Private Sub tbAudEq1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq1.Scroll
        SetEqualizerBand(1, tbAudEq1)
    End Sub

    Private Sub tbAudEq2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq2.Scroll
        SetEqualizerBand(2, tbAudEq2)
    End Sub

    Private Sub tbAudEq3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq3.Scroll
        SetEqualizerBand(3, tbAudEq3)
    End Sub

    Private Sub tbAudEq4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq4.Scroll
        SetEqualizerBand(4, tbAudEq4)
    End Sub

    Private Sub tbAudEq5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq5.Scroll
        SetEqualizerBand(5, tbAudEq5)
    End Sub

    Private Sub tbAudEq6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq6.Scroll
        SetEqualizerBand(6, tbAudEq6)
    End Sub

    Private Sub tbAudEq7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq7.Scroll
        SetEqualizerBand(7, tbAudEq7)
    End Sub

    Private Sub tbAudEq8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq8.Scroll
        SetEqualizerBand(8, tbAudEq8)
    End Sub

    Private Sub tbAudEq9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAudEq9.Scroll
        SetEqualizerBand(9, tbAudEq9)
    End Sub

    ''' <summary>
    ''' The enable handlers only switch a slot on or off and send no parameters. The slot numbers 0
    ''' to 5 follow the order in which btStart_Click adds the effects and uses these same checkboxes
    ''' for their initial state.
    ''' </summary>
    Private Sub cbAudAmplifyEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudAmplifyEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 0, cbAudAmplifyEnabled.Checked)
    End Sub

    Private Sub cbAudEqualizerEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudEqualizerEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 1, cbAudEqualizerEnabled.Checked)
    End Sub

    Private Sub cbAudDynamicAmplifyEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudDynamicAmplifyEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 2, cbAudDynamicAmplifyEnabled.Checked)
    End Sub

    Private Sub cbAudEchoEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudEchoEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 3, cbAudEchoEnabled.Checked)
    End Sub

    Private Sub cbAudSound3DEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudSound3DEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 4, cbAudSound3DEnabled.Checked)
    End Sub

    Private Sub cbAudTrueBassEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudTrueBassEnabled.CheckedChanged
        VideoEdit1.Audio_Effects_Enable(-1, 5, cbAudTrueBassEnabled.Checked)
    End Sub

    ''' <summary>
    ''' btStart_Click calls this handler when cbTextLogo is checked, so one path serves both the
    ''' first setup of the text logo and later updates. Text_Logo_Plus comes first, then each Params
    ''' call for the same id, and Params_Update comes last.
    ''' </summary>
    Private Sub btTextLogoUpdateParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTextLogoUpdateParams.Click
        ' 17 is the text logo's effect number: deinterlace uses 1, denoise 2, colors 11 to 16, the picture logo 18.
        Const id As Integer = 17
        ' Name, size and style all come from the font the edit box currently shows. CInt rounds
        ' the size to the nearest even integer on a tie, so a size of 10.5 is sent as 10 and 11.5
        ' as 12.
        Dim font As System.Drawing.Font = edTextLogo.Font
        ' Left and top are parsed with Convert.ToInt32. Text that is not an integer throws here,
        ' before any Params call runs. Colours go through Get24bColorAsUInt, the helper
        ' btStart_Click also uses for the picture logo's colour key.
        VideoEdit1.Video_Effects_Text_Logo_Plus(id, 0, 0, True, edTextLogo.Text, Convert.ToInt32(edTextLogoLeft.Text), Convert.ToInt32(edTextLogoTop.Text), font.Name, CInt(font.Size), font.Bold, font.Italic, font.Underline, font.Strikeout, Get24bColorAsUInt(edTextLogo.ForeColor))
        ' Each combo's SelectedIndex is cast straight to its enum, so the item order in every
        ' combo must match that enum's values. With nothing selected, -1 is cast as is.
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Text(id, cbTextLogoTranspBG.Checked, Get24bColorAsUInt(pnTextLogoBGColor.BackColor), cbTextLogoVertical.Checked, cbTextLogoRightToLeft.Checked, CType(cbTextLogoAlign.SelectedIndex, TxVFTextAlign), CType(cbTextLogoAntialiasing.SelectedIndex, TxVFTextAntialiasingMode), CType(cbTextLogoDrawMode.SelectedIndex, TxVFTextDrawMode))
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Gradient(id, cbTextLogoGradientEnabled.Checked, CType(cbTextLogoGradMode.SelectedIndex, TxVFTextGradientMode), Get24bColorAsUInt(pnTextLogoGradColor1.BackColor), Get24bColorAsUInt(pnTextLogoGradColor2.BackColor))
        ' Width and height are parsed even when cbTextLogoUseRect is unchecked. If either field is
        ' not an integer, the throw skips every later Params call, including Params_Update.
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Rect(id, cbTextLogoUseRect.Checked, Convert.ToInt32(edTextLogoWidth.Text), Convert.ToInt32(edTextLogoHeight.Text))
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Effect(id, CType(cbTextLogoEffectrMode.SelectedIndex, TxVFTextEffectMode), Get24bColorAsUInt(pnTextLogoInnerColor.BackColor), Get24bColorAsUInt(pnTextLogoOuterColor.BackColor), Convert.ToInt32(edTextLogoInnerSize.Text), Convert.ToInt32(edTextLogoOuterSize.Text))

        ' Rotation stays 0 unless one of the 90, 180 or 270 buttons is checked. Choosing 180, for
        ' example, sends 2 as the rotation mode.
        Dim rotation As Integer = 0
        If rbTextLogoDegree90.Checked Then
            rotation = 1
        ElseIf rbTextLogoDegree180.Checked Then
            rotation = 2
        ElseIf rbTextLogoDegree270.Checked Then
            rotation = 3
        End If
        ' Flip works the same way: 0 when no flip button is checked, otherwise 1 for X, 2 for Y
        ' and 3 for both. The first checked button in the If chain decides the value.
        Dim flip As Integer = 0
        If rbTextLogoFlipX.Checked Then
            flip = 1
        ElseIf rbTextLogoFlipY.Checked Then
            flip = 2
        ElseIf rbTextLogoFlipXY.Checked Then
            flip = 3
        End If
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Rotate(id, CType(rotation, TxVFTextRotationMode), CType(flip, TxVFTextFlipMode))

        ' All four shape fields are parsed whether or not the shape is enabled, so each must hold
        ' an integer even when the shape is off.
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Shape(id, cbTextLogoShapeEnabled.Checked, CType(cbTextLogoShapeType.SelectedIndex, TxVFTextShapeType), Convert.ToInt32(edTextLogoShapeLeft.Text), Convert.ToInt32(edTextLogoShapeTop.Text), Convert.ToInt32(edTextLogoShapeWidth.Text), Convert.ToInt32(edTextLogoShapeHeight.Text), Get24bColorAsUInt(pnTextLogoShapeColor.BackColor))
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Transparency(id, tbTextLogoTransp.Value)
        ' The logo's shown state comes from cbTextLogo. With the box unchecked, clicking the
        ' update button still sends every parameter, but with False as the flag.
        VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Update(id, cbTextLogo.Checked)
    End Sub

    ' A settings button is enabled when its entry has a page: the config page, or else the source page.
    Private Sub EnableSettings(ByVal button As Button, ByVal name As String, ByVal hasDialog As Func(Of String, TxVFPropertyPage, Boolean))
        ' Or evaluates both sides, so both pages are always queried. The button is enabled if
        ' either query returns True, for example when only the source page exists.
        button.Enabled = hasDialog(name, TxVFPropertyPage.vfpConfig) Or hasDialog(name, TxVFPropertyPage.vfpSource)
    End Sub

    ''' <summary>
    ''' The config page takes priority over the source page. When the entry has neither page,
    ''' nothing is shown and no error is raised. Passing the check and show methods as delegates
    ''' lets one helper serve video codecs, audio codecs and DirectShow filters.
    ''' </summary>
    Private Sub ShowSettings(ByVal name As String, ByVal hasDialog As Func(Of String, TxVFPropertyPage, Boolean), ByVal showDialog As Action(Of String, TxVFPropertyPage))
        If hasDialog(name, TxVFPropertyPage.vfpConfig) Then
            showDialog(name, TxVFPropertyPage.vfpConfig)
        ElseIf hasDialog(name, TxVFPropertyPage.vfpSource) Then
            showDialog(name, TxVFPropertyPage.vfpSource)
        End If
    End Sub

    ''' <summary>
    ''' Video codec lists check with Video_Codec_Has_Dialog and audio lists with
    ''' Audio_Codec_Has_Dialog. The DirectShow filter, muxer and file writer lists check with
    ''' DirectShow_Filter_Has_Dialog.
    ''' </summary>
    Private Sub cbVideoCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbVideoCodec.SelectedIndexChanged
        EnableSettings(btVideoSettings, cbVideoCodec.Text, AddressOf VideoEdit1.Video_Codec_Has_Dialog)
    End Sub

    Private Sub cbAudioCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudioCodec.SelectedIndexChanged
        EnableSettings(btAudioSettings, cbAudioCodec.Text, AddressOf VideoEdit1.Audio_Codec_Has_Dialog)
    End Sub

    Private Sub cbAudioCodecs2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAudioCodecs2.SelectedIndexChanged
        EnableSettings(btAudioSettings2, cbAudioCodecs2.Text, AddressOf VideoEdit1.Audio_Codec_Has_Dialog)
    End Sub

    Private Sub cbCustomVideoCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomVideoCodec.SelectedIndexChanged
        EnableSettings(btCustomVideoCodecSettings, cbCustomVideoCodec.Text, AddressOf VideoEdit1.Video_Codec_Has_Dialog)
    End Sub

    Private Sub cbCustomAudioCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomAudioCodec.SelectedIndexChanged
        EnableSettings(btCustomAudioCodecSettings, cbCustomAudioCodec.Text, AddressOf VideoEdit1.Audio_Codec_Has_Dialog)
    End Sub

    Private Sub cbCustomDSFilterV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomDSFilterV.SelectedIndexChanged
        EnableSettings(btCustomDSFiltersVSettings, cbCustomDSFilterV.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog)
    End Sub

    Private Sub cbCustomDSFilterA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomDSFilterA.SelectedIndexChanged
        EnableSettings(btCustomDSFiltersASettings, cbCustomDSFilterA.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog)
    End Sub

    Private Sub cbCustomMuxer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomMuxer.SelectedIndexChanged
        EnableSettings(btCustomMuxerSettings, cbCustomMuxer.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog)
    End Sub

    Private Sub cbCustomFilewriter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCustomFilewriter.SelectedIndexChanged
        EnableSettings(btCustomFilewriterSettings, cbCustomFilewriter.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog)
    End Sub

    ''' <summary>
    ''' Each click handler pairs its Show_Dialog with the same family of Has_Dialog that its
    ''' selection handler used to enable the button, so the page that was checked is the page that
    ''' opens.
    ''' </summary>
    Private Sub btAudioSettings2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAudioSettings2.Click
        ShowSettings(cbAudioCodecs2.Text, AddressOf VideoEdit1.Audio_Codec_Has_Dialog, AddressOf VideoEdit1.Audio_Codec_Show_Dialog)
    End Sub

    Private Sub btCustomVideoCodecSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomVideoCodecSettings.Click
        ShowSettings(cbCustomVideoCodec.Text, AddressOf VideoEdit1.Video_Codec_Has_Dialog, AddressOf VideoEdit1.Video_Codec_Show_Dialog)
    End Sub

    Private Sub btCustomAudioCodecSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomAudioCodecSettings.Click
        ShowSettings(cbCustomAudioCodec.Text, AddressOf VideoEdit1.Audio_Codec_Has_Dialog, AddressOf VideoEdit1.Audio_Codec_Show_Dialog)
    End Sub

    Private Sub btCustomDSFiltersVSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomDSFiltersVSettings.Click
        ShowSettings(cbCustomDSFilterV.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog, AddressOf VideoEdit1.DirectShow_Filter_Show_Dialog)
    End Sub

    Private Sub btCustomDSFiltersASettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomDSFiltersASettings.Click
        ShowSettings(cbCustomDSFilterA.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog, AddressOf VideoEdit1.DirectShow_Filter_Show_Dialog)
    End Sub

    Private Sub btCustomMuxerSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomMuxerSettings.Click
        ShowSettings(cbCustomMuxer.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog, AddressOf VideoEdit1.DirectShow_Filter_Show_Dialog)
    End Sub

    Private Sub btCustomFilewriterSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCustomFilewriterSettings.Click
        ShowSettings(cbCustomFilewriter.Text, AddressOf VideoEdit1.DirectShow_Filter_Has_Dialog, AddressOf VideoEdit1.DirectShow_Filter_Show_Dialog)
    End Sub

    ''' <summary>
    ''' The list is cleared first so items do not pile up each time the mode changes. It is then
    ''' refilled from index 0 to count minus 1; a count of 0 leaves it empty because the loop body
    ''' never runs. No item is selected afterwards.
    ''' </summary>
    Private Sub cbWMVAudioMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWMVAudioMode.SelectedIndexChanged
        cbWMVAudioCodec.Items.Clear()
        For I As Integer = 0 To VideoEdit1.WMV_Custom_Audio_Codecs_GetCount - 1
            cbWMVAudioCodec.Items.Add(VideoEdit1.WMV_Custom_Audio_Codecs_GetItem(I))
        Next
    End Sub

    Private Sub cbWMVVideoMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWMVVideoMode.SelectedIndexChanged
        ' The video codec list is rebuilt the same way as the audio list above and is also left
        ' with no selection.
        cbWMVVideoCodec.Items.Clear()
        For I As Integer = 0 To VideoEdit1.WMV_Custom_Video_Codecs_GetCount - 1
            cbWMVVideoCodec.Items.Add(VideoEdit1.WMV_Custom_Video_Codecs_GetItem(I))
        Next
    End Sub

    ''' <summary>
    ''' The formats depend on the codec named in cbWMVAudioCodec.Text. When any exist, the first one
    ''' is selected, so a codec with 3 formats ends with items 0 to 2 and index 0 chosen.
    ''' </summary>
    Private Sub cbWMVAudioCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWMVAudioCodec.SelectedIndexChanged
        cbWMVAudioFormat.Items.Clear()
        For I As Integer = 0 To VideoEdit1.WMV_Custom_Audio_Formats_GetCount(cbWMVAudioCodec.Text) - 1
            cbWMVAudioFormat.Items.Add(VideoEdit1.WMV_Custom_Audio_Formats_GetItem(cbWMVAudioCodec.Text, I))
        Next
        If cbWMVAudioFormat.Items.Count > 0 Then
            cbWMVAudioFormat.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Screen_Update is called after each display property is set so the change shows without
    ''' restarting. btStart_Click also copies cbStretch into Screen_Stretch on each run.
    ''' </summary>
    Private Sub cbStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbStretch.CheckedChanged
        VideoEdit1.Screen_Stretch = cbStretch.Checked
        VideoEdit1.Screen_Update()
    End Sub

    Private Sub cbScreenFlipHorizontal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbScreenFlipHorizontal.CheckedChanged
        VideoEdit1.Screen_Flip_Horizontal = cbScreenFlipHorizontal.Checked
        VideoEdit1.Screen_Update()
    End Sub

    Private Sub cbScreenFlipVertical_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbScreenFlipVertical.CheckedChanged
        VideoEdit1.Screen_Flip_Vertical = cbScreenFlipVertical.Checked
        VideoEdit1.Screen_Update()
    End Sub

    ' The chosen renderer is set at once, and its deinterlace modes, where it has any, fill the list.
    Private Sub SelectRenderer(ByVal renderer As TxVFVideoRenderer)
        ' The renderer is assigned before Video_Renderer_Deinterlace_Modes_Fill is called. The
        ' combo is then rebuilt from the component's count and items, and its first entry is
        ' selected when there is one. btStart_Click copies cbDeinterlaceModes.Text only when an
        ' index is selected.
        VideoEdit1.Video_Renderer = renderer
        VideoEdit1.Video_Renderer_Deinterlace_Modes_Fill()
        cbDeinterlaceModes.Items.Clear()
        For I As Integer = 0 To VideoEdit1.Video_Renderer_Deinterlace_Modes_GetCount - 1
            cbDeinterlaceModes.Items.Add(VideoEdit1.Video_Renderer_Deinterlace_Modes_GetItem(I))
        Next
        If cbDeinterlaceModes.Items.Count > 0 Then
            cbDeinterlaceModes.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Switching radio buttons raises CheckedChanged on both the button being cleared and the one
    ''' being set. The Checked test lets only the newly set button pick its renderer. rbNone maps to
    ''' VMR7 windowless, the same renderer btStart_Click falls back to.
    ''' </summary>
    Private Sub rbNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNone.CheckedChanged
        If rbNone.Checked Then
            SelectRenderer(TxVFVideoRenderer.vrVMR7Windowless)
        End If
    End Sub

    Private Sub rbEVR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEVR.CheckedChanged
        If rbEVR.Checked Then
            SelectRenderer(TxVFVideoRenderer.vrEVR)
        End If
    End Sub

    Private Sub rbVMR9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVMR9.CheckedChanged
        If rbVMR9.Checked Then
            SelectRenderer(TxVFVideoRenderer.vrVMR9Windowless)
        End If
    End Sub
End Class
