' Builds a Windows Forms front end for the VideoEdit1 component. The load handler fills the codec,
' filter, profile, transition and preset lists from the component and picks default selections,
' and the button handlers pass the user's choices to it. Files added through btAddInputFile are
' sorted by extension into image, audio or video inputs and mirrored in lbFiles. btClearList and
' the OnStop handler clear lbFiles together with the component's input list, which keeps the two
' in step. Text boxes are parsed with Convert, so their contents must be numeric whenever a branch
' reads them.
Imports TordaRa
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these fields is what lets methods of this class subscribe to the controls'
    ''' events through Handles clauses.
    ''' </summary>
    Private WithEvents OpenDialog1 As System.Windows.Forms.OpenFileDialog
    Private WithEvents SaveDialog1 As System.Windows.Forms.SaveFileDialog
    Private WithEvents edOutput As System.Windows.Forms.TextBox
    Private WithEvents cbOutputVideoFormat As System.Windows.Forms.ComboBox
    Private WithEvents cbFrameRate As System.Windows.Forms.ComboBox
    Private WithEvents cbBPS As System.Windows.Forms.ComboBox
    Private WithEvents cbSampleRate As System.Windows.Forms.ComboBox
    Private WithEvents cbChannels As System.Windows.Forms.ComboBox
    Private WithEvents cbAudioCodec As System.Windows.Forms.ComboBox
    Private WithEvents cbVideoCodec As System.Windows.Forms.ComboBox
    Private WithEvents edWMVKeyFrameInterval As System.Windows.Forms.TextBox
    Private WithEvents edWMVFrameRate As System.Windows.Forms.TextBox
    Private WithEvents edWMVVideoQuality As System.Windows.Forms.TextBox
    Private WithEvents cbWMVTVFormat As System.Windows.Forms.ComboBox
    Private WithEvents edWMVVideoBitrate As System.Windows.Forms.TextBox
    Private WithEvents cbWMVSizeSameAsInput As System.Windows.Forms.CheckBox
    Private WithEvents edWMVHeight As System.Windows.Forms.TextBox
    Private WithEvents edWMVWidth As System.Windows.Forms.TextBox
    Private WithEvents cbWMVVideoEnabled As System.Windows.Forms.CheckBox
    Private WithEvents cbWMVVideoCodec As System.Windows.Forms.ComboBox
    Private WithEvents cbWMVVideoMode As System.Windows.Forms.ComboBox
    Private WithEvents cbWMVAudioEnabled As System.Windows.Forms.CheckBox
    Private WithEvents edWMVAudioPeakBitrate As System.Windows.Forms.TextBox
    Private WithEvents cbWMVAudioFormat As System.Windows.Forms.ComboBox
    Private WithEvents cbWMVAudioCodec As System.Windows.Forms.ComboBox
    Private WithEvents cbWMVAudioMode As System.Windows.Forms.ComboBox
    Private WithEvents cbWMVInternalProfile8 As System.Windows.Forms.ComboBox
    Private WithEvents rbWMVInternal8 As System.Windows.Forms.RadioButton
    Private WithEvents cbWMVInternalProfile9 As System.Windows.Forms.ComboBox
    Private WithEvents rbWMVInternal9 As System.Windows.Forms.RadioButton
    Private WithEvents rbWMVExternal As System.Windows.Forms.RadioButton
    Private WithEvents edWMVProfile As System.Windows.Forms.TextBox
    Private WithEvents cbAudioCodecs2 As System.Windows.Forms.ComboBox
    Private WithEvents cbSampleRate2 As System.Windows.Forms.ComboBox
    Private WithEvents cbBPS2 As System.Windows.Forms.ComboBox
    Private WithEvents cbChannels2 As System.Windows.Forms.ComboBox
    Private WithEvents cbLameSampleRate As System.Windows.Forms.ComboBox
    Private WithEvents cbLameVBRMax As System.Windows.Forms.ComboBox
    Private WithEvents cbLameVBRMin As System.Windows.Forms.ComboBox
    Private WithEvents cbLameCBRBitrate As System.Windows.Forms.ComboBox
    Private WithEvents cbOGGAverage As System.Windows.Forms.ComboBox
    Private WithEvents cbOGGMaximum As System.Windows.Forms.ComboBox
    Private WithEvents cbOGGMinimum As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomFilewriter As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomMuxer As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomDSFilterA As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomAudioCodec As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomDSFilterV As System.Windows.Forms.ComboBox
    Private WithEvents cbCustomVideoCodec As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoAlign As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoGradMode As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoDrawMode As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoAntialiasing As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoEffectrMode As System.Windows.Forms.ComboBox
    Private WithEvents cbTextLogoShapeType As System.Windows.Forms.ComboBox
    Private WithEvents cbTransitionName As System.Windows.Forms.ComboBox
    Private WithEvents lbTransitions As System.Windows.Forms.ListBox
    Private WithEvents cbAudEqualizerPreset As System.Windows.Forms.ComboBox
    Private WithEvents edInsertTime As System.Windows.Forms.TextBox
    Private WithEvents cbInsertAfterPreviousFile As System.Windows.Forms.CheckBox
    Private WithEvents edStopTime As System.Windows.Forms.TextBox
    Private WithEvents edStartTime As System.Windows.Forms.TextBox
    Private WithEvents cbAddFullFile As System.Windows.Forms.CheckBox
    Private WithEvents tbSpeed As System.Windows.Forms.TrackBar
    Private WithEvents lbFiles As System.Windows.Forms.ListBox
    Private WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Private WithEvents cbFFConstaint As System.Windows.Forms.ComboBox
    Private WithEvents cbFFAspectRatio As System.Windows.Forms.ComboBox
    Private WithEvents cbFFAudioBitrate As System.Windows.Forms.ComboBox
    Private WithEvents cbFFAudioChannels As System.Windows.Forms.ComboBox
    Private WithEvents cbFFAudioSampleRate As System.Windows.Forms.ComboBox
    Private WithEvents cbFFOutputFormat As System.Windows.Forms.ComboBox
    Private WithEvents cbWebMAudioAverage As System.Windows.Forms.ComboBox
    Private WithEvents cbWebMAudioMaximum As System.Windows.Forms.ComboBox
    Private WithEvents cbWebMAudioMinimum As System.Windows.Forms.ComboBox
    Private WithEvents cbWebMVideoEndUsageMode As System.Windows.Forms.ComboBox
    Private WithEvents edWebMVideoThreadCount As System.Windows.Forms.TextBox
    Private WithEvents cbH264PictureType As System.Windows.Forms.ComboBox
    Private WithEvents cbH264MBEncoding As System.Windows.Forms.ComboBox
    Private WithEvents cbH264RateControl As System.Windows.Forms.ComboBox
    Private WithEvents cbH264TargetUsage As System.Windows.Forms.ComboBox
    Private WithEvents cbH264Level As System.Windows.Forms.ComboBox
    Private WithEvents cbH264Profile As System.Windows.Forms.ComboBox
    Private WithEvents cbAACOutput As System.Windows.Forms.ComboBox
    Private WithEvents cbAACBitrate As System.Windows.Forms.ComboBox
    Private WithEvents cbAACObjectType As System.Windows.Forms.ComboBox
    Private WithEvents cbAACVersion As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' InitializeComponent runs before anything else, so the controls used by the handlers and by
    ''' Form1_Load are set up by the time the form loads.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns the text from the last dot to the end, dot included, so "clip.final.mp4" gives
    ''' ".mp4". With no dot, LastIndexOf gives -1 and the result is "". A Nothing FileName throws
    ''' NullReferenceException at the LastIndexOf call. The extension keeps its original case, which
    ''' is why callers compare it with ignoreCase.
    ''' </summary>
    Public Function GetFileExt(ByVal FileName As String) As String
        Dim i As Integer

        i = FileName.LastIndexOf(".")

        If i < 0 Then
            Return ""
        End If

        ' Length - i counts the characters from the dot onward. For "a.wav", i is 1, and 5 - 1 = 4
        ' characters give ".wav".
        Return FileName.Substring(i, FileName.Length - i)
    End Function 'GetFileExt


    ''' <summary>
    ''' Only the extension at the end of the name is replaced. With none, GetFileExt returns "" and
    ''' Ext is appended.
    ''' </summary>
    Public Function ChangeFileExt(ByVal FileName As String, ByVal Ext As String) As String
        ' Cuts off as many characters as GetFileExt returns and then appends Ext, so ("movie.avi",
        ' ".mp4") gives "movie.mp4". Ext must carry its own dot.
        Return FileName.Substring(0, FileName.Length - GetFileExt(FileName).Length) + Ext
    End Function 'ChangeFileExt


    ''' <summary>
    ''' Packs red into the low byte, green into the middle byte and blue into the high byte, and
    ''' drops alpha. Pure red gives 255, pure green 65280 and pure blue 16711680. White gives the
    ''' largest value, 16777215, so the UInteger result cannot overflow.
    ''' </summary>
    Public Function Get24bColorAsUInt(ByVal Color1 As System.Drawing.Color) As UInteger
        Return Color1.R + (CType(256, UInteger) * Color1.G) + (CType(65536, UInteger) * Color1.B)
    End Function

    ''' <summary>
    ''' Opens the codec configuration page if the selected audio codec has one, and otherwise its
    ''' driver page. A codec with neither page shows nothing. The codec is identified by its display
    ''' text in cbAudioCodec.
    ''' </summary>
    Private Sub btAudioSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAudioSettings.Click
        Dim codec_name As String

        codec_name = cbAudioCodec.Text

        If (VideoEdit1.Audio_Codec_Has_Dialog(codec_name, TxVFPropertyPage.acpCodecConfig)) Then
            VideoEdit1.Audio_Codec_Show_Dialog(codec_name, TxVFPropertyPage.acpCodecConfig)
        ElseIf (VideoEdit1.Audio_Codec_Has_Dialog(codec_name, TxVFPropertyPage.acpDriver)) Then
            VideoEdit1.Audio_Codec_Show_Dialog(codec_name, TxVFPropertyPage.acpDriver)
        End If
    End Sub

    ''' <summary>
    ''' Clears the list box and the component's input list together, so the displayed files keep
    ''' matching the inputs the component holds.
    ''' </summary>
    Private Sub btClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClearList.Click
        lbFiles.Items.Clear()
        VideoEdit1.Input_Clear_List()
    End Sub 'btClearList_Click

    ''' <summary>
    ''' Checks the radio buttons in a fixed order. The version 9 internal profile wins over version
    ''' 8, which wins over the external profile file. Custom settings apply only when none of the
    ''' three is checked. For the internal profiles, the profile name is assigned only when an entry
    ''' is selected; with SelectedIndex -1, only the mode changes.
    ''' </summary>
    Private Sub FillWMVSettings()
        If (rbWMVInternal9.Checked = True) Then
            VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileV9
            If cbWMVInternalProfile9.SelectedIndex <> -1 Then
                VideoEdit1.WMV_Internal_Profile_Name = cbWMVInternalProfile9.Text
            End If
        ElseIf (rbWMVInternal8.Checked = True) Then
            VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileV8
            If cbWMVInternalProfile8.SelectedIndex <> -1 Then
                VideoEdit1.WMV_V8_Profile_Name = cbWMVInternalProfile8.Text
            End If
        ElseIf (rbWMVExternal.Checked = True) Then
            VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileFile
            ' The profile file name is passed as typed, with no check of the path here.
            VideoEdit1.WMV_External_Profile_File_Name = edWMVProfile.Text
        Else
            ' Only this branch reads the custom fields, so its text boxes must parse.
            ' Convert.ToInt32 throws FormatException on non-numeric text and OverflowException
            ' beyond the Integer range.
            VideoEdit1.WMV_Mode = TxVFWMVMode.wmvCustom

            'WMV Audio settings
            VideoEdit1.WMV_Custom_Audio_Codec = cbWMVAudioCodec.Text
            VideoEdit1.WMV_Custom_Audio_Format = cbWMVAudioFormat.Text
            ' Peak bitrate is parsed even when the audio mode is not "VBR (Peak)", so this box
            ' must hold an integer in every custom case.
            VideoEdit1.WMV_Custom_Audio_PeakBitrate = Convert.ToInt32(edWMVAudioPeakBitrate.Text)

            ' Matches the exact item text. Any other text, including an empty box, selects
            ' wvsmQuality, and the video mode below follows the same rule.
            Select Case cbWMVAudioMode.Text
                Case "CBR"
                    VideoEdit1.WMV_Custom_Audio_Mode = TxVFWMVStreamMode.wvsmCBR
                Case "VBR"
                    VideoEdit1.WMV_Custom_Audio_Mode = TxVFWMVStreamMode.wvsmVBR
                Case "VBR (Peak)"
                    VideoEdit1.WMV_Custom_Audio_Mode = TxVFWMVStreamMode.wvsmVBRPeak
                Case Else
                    VideoEdit1.WMV_Custom_Audio_Mode = TxVFWMVStreamMode.wvsmQuality
            End Select

            VideoEdit1.WMV_Custom_Audio_StreamPresent = cbWMVAudioEnabled.Checked

            'WMV Video Settings
            VideoEdit1.WMV_Custom_Video_Codec = cbWMVVideoCodec.Text
            ' Width and height are parsed even when cbWMVSizeSameAsInput is checked, so both boxes
            ' need integers either way.
            VideoEdit1.WMV_Custom_Video_Width = Convert.ToInt32(edWMVWidth.Text)
            VideoEdit1.WMV_Custom_Video_Height = Convert.ToInt32(edWMVHeight.Text)
            VideoEdit1.WMV_Custom_Video_SizeSameAsInput = cbWMVSizeSameAsInput.Checked
            VideoEdit1.WMV_Custom_Video_FrameRate = Convert.ToDouble(edWMVFrameRate.Text)
            ' Convert.ToByte accepts only 0 to 255, here and for the quality below; "300" throws
            ' OverflowException.
            VideoEdit1.WMV_Custom_Video_KeyFrameInterval = Convert.ToByte(edWMVKeyFrameInterval.Text)
            VideoEdit1.WMV_Custom_Video_Bitrate = Convert.ToInt32(edWMVVideoBitrate.Text)
            VideoEdit1.WMV_Custom_Video_Quality = Convert.ToByte(edWMVVideoQuality.Text)

            Select Case cbWMVVideoMode.Text
                Case "CBR"
                    VideoEdit1.WMV_Custom_Video_Mode = TxVFWMVStreamMode.wvsmCBR
                Case "VBR"
                    VideoEdit1.WMV_Custom_Video_Mode = TxVFWMVStreamMode.wvsmVBR
                Case "VBR (Peak)"
                    VideoEdit1.WMV_Custom_Video_Mode = TxVFWMVStreamMode.wvsmVBRPeak
                Case Else
                    VideoEdit1.WMV_Custom_Video_Mode = TxVFWMVStreamMode.wvsmQuality
            End Select

            ' "PAL" and "NTSC" select those systems, and every other text falls through to
            ' progressive.
            If cbWMVTVFormat.Text = "PAL" Then
                VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsPAL
            ElseIf cbWMVTVFormat.Text = "NTSC" Then
                VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsNTSC
            Else
                VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsProgressive
            End If

            VideoEdit1.WMV_Custom_Video_StreamPresent = cbWMVVideoEnabled.Checked

            ' The custom profile always gets this fixed name, whatever the chosen settings.
            VideoEdit1.WMV_Custom_Profile_Name = "My_Profile_1"
        End If
    End Sub

    ''' <summary>
    ''' Returns without touching anything when the dialog is cancelled. Otherwise it sorts the file
    ''' by extension: five image extensions, four audio extensions, and everything else as video.
    ''' The audio and video branches pass tbSpeed.Value / 100, which is a Double because / in Visual
    ''' Basic is floating-point division. A trackbar at 100 gives 1.0, and one at 50 gives 0.5.
    ''' </summary>
    Private Sub btAddInputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddInputFile.Click
        If OpenDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim file As String

        file = OpenDialog1.FileName

        ' String.Compare with ignoreCase True makes ".Jpg" and ".JPG" both count as images. Or
        ' evaluates every comparison rather than stopping at the first match, which only repeats
        ' the GetFileExt calls.
        If (0 = String.Compare(GetFileExt(file), ".BMP", True) Or 0 = String.Compare(GetFileExt(file), ".JPG", True) Or 0 = String.Compare(GetFileExt(file), ".JPEG", True) Or 0 = String.Compare(GetFileExt(file), ".GIF", True) Or 0 = String.Compare(GetFileExt(file), ".PNG", True)) Then
            ' When cbAddFullFile is checked, an image gets a fixed duration of 2000, and audio
            ' and video get -1 for start and stop. When it is unchecked, the text boxes supply the
            ' times.
            If (cbAddFullFile.Checked) Then
                ' When cbInsertAfterPreviousFile is checked, -1 is passed as the insert time.
                ' Otherwise edInsertTime is parsed, and non-numeric text there throws
                ' FormatException.
                If (cbInsertAfterPreviousFile.Checked) Then
                    VideoEdit1.Input_Add_Image_File(file, 2000, -1, TxVFVideoStretchMode.vsmStretch)
                Else
                    VideoEdit1.Input_Add_Image_File(file, 2000, Convert.ToInt32(edInsertTime.Text), TxVFVideoStretchMode.vsmStretch)
                End If
            Else
                If (cbInsertAfterPreviousFile.Checked) Then
                    ' An image gets stop minus start as its duration. With start 1000 and stop
                    ' 6000, the image gets 5000; a stop below start gives a negative value.
                    VideoEdit1.Input_Add_Image_File(file, Convert.ToInt32(edStopTime.Text) - Convert.ToInt32(edStartTime.Text), -1, TxVFVideoStretchMode.vsmStretch)
                Else
                    VideoEdit1.Input_Add_Image_File(file, Convert.ToInt32(edStopTime.Text) - Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edInsertTime.Text), TxVFVideoStretchMode.vsmStretch)
                End If
            End If
        ElseIf (0 = String.Compare(GetFileExt(file), ".WAV", True) Or 0 = String.Compare(GetFileExt(file), ".MP3", True) Or 0 = String.Compare(GetFileExt(file), ".OGG", True) Or 0 = String.Compare(GetFileExt(file), ".WMA", True)) Then
            If (cbAddFullFile.Checked) Then
                If (cbInsertAfterPreviousFile.Checked) Then
                    ' Audio-only files pass "" as the fifth argument, where the video branch
                    ' passes the file name itself.
                    VideoEdit1.Input_Add_Audio_File_Ext(file, -1, -1, -1, "", 0, 0, (tbSpeed.Value / 100))
                Else
                    VideoEdit1.Input_Add_Audio_File_Ext(file, -1, -1, Convert.ToInt32(edInsertTime.Text), "", 0, 0, (tbSpeed.Value / 100))
                End If
            Else
                If (cbInsertAfterPreviousFile.Checked) Then
                    ' Unlike images, audio and video receive the start and stop values separately
                    ' instead of their difference.
                    VideoEdit1.Input_Add_Audio_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), -1, "", 0, 0, (tbSpeed.Value / 100))
                Else
                    VideoEdit1.Input_Add_Audio_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), Convert.ToInt32(edInsertTime.Text), "", 0, 0, (tbSpeed.Value / 100))
                End If
            End If
        Else
            If (cbAddFullFile.Checked) Then
                If (cbInsertAfterPreviousFile.Checked) Then
                    ' A video file goes through both Input_Add_Video_File_Ext and
                    ' Input_Add_Audio_File_Ext with the same times and speed. The audio call also
                    ' receives the file name as its fifth argument.
                    VideoEdit1.Input_Add_Video_File_Ext(file, -1, -1, -1, TxVFVideoStretchMode.vsmStretch, (tbSpeed.Value / 100))
                    VideoEdit1.Input_Add_Audio_File_Ext(file, -1, -1, -1, file, 0, 0, (tbSpeed.Value / 100))
                Else
                    VideoEdit1.Input_Add_Video_File_Ext(file, -1, -1, Convert.ToInt32(edInsertTime.Text), TxVFVideoStretchMode.vsmStretch, (tbSpeed.Value / 100))
                    VideoEdit1.Input_Add_Audio_File_Ext(file, -1, -1, Convert.ToInt32(edInsertTime.Text), file, 0, 0, (tbSpeed.Value / 100))
                End If
            Else
                If (cbInsertAfterPreviousFile.Checked) Then
                    VideoEdit1.Input_Add_Video_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), -1, TxVFVideoStretchMode.vsmStretch, (tbSpeed.Value / 100))
                    VideoEdit1.Input_Add_Audio_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), -1, file, 0, 0, (tbSpeed.Value / 100))
                Else
                    VideoEdit1.Input_Add_Video_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), Convert.ToInt32(edInsertTime.Text), TxVFVideoStretchMode.vsmStretch, (tbSpeed.Value / 100))
                    VideoEdit1.Input_Add_Audio_File_Ext(file, Convert.ToInt32(edStartTime.Text), Convert.ToInt32(edStopTime.Text), Convert.ToInt32(edInsertTime.Text), file, 0, 0, (tbSpeed.Value / 100))
                End If
            End If
        End If

        ' Runs only after the add calls return. A parse failure in a text box throws before the
        ' first add call's arguments are complete, which leaves lbFiles unchanged.
        lbFiles.Items.Add(file)
    End Sub

    ''' <summary>
    ''' The chosen path only goes into edOutput; a cancelled dialog leaves the current text as it
    ''' is.
    ''' </summary>
    Private Sub btSelectOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSelectOutput.Click
        If (SaveDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            edOutput.Text = SaveDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Uses the same fallback as for audio: the codec configuration page first, then the driver
    ''' page, looked up by the codec name in cbVideoCodec.
    ''' </summary>
    Private Sub btVideoSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVideoSettings.Click
        Dim codec_name As String

        codec_name = cbVideoCodec.Text

        If (VideoEdit1.Video_Codec_Has_Dialog(codec_name, TxVFPropertyPage.vcpCodecConfig)) Then
            VideoEdit1.Video_Codec_Show_Dialog(codec_name, TxVFPropertyPage.vcpCodecConfig)
        ElseIf (VideoEdit1.Video_Codec_Has_Dialog(codec_name, TxVFPropertyPage.vcpDriver)) Then
            VideoEdit1.Video_Codec_Show_Dialog(codec_name, TxVFPropertyPage.vcpDriver)
        End If
    End Sub

    ''' <summary>
    ''' Sets default paths and selections and fills every codec, filter, profile, transition and
    ''' preset list from the component. It then calls the selection handlers directly.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both paths are built under the user's Documents folder by string concatenation, and the
        ' debug folder keeps its trailing backslash.
        edOutput.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VisioForge\output.avi"
        VideoEdit1.Debug_Dir = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VisioForge\"
        Me.Tag = 1

        ' Each fixed index picks a position in that combo box's item list. An index at or past
        ' Items.Count throws ArgumentOutOfRangeException.
        cbFrameRate.SelectedIndex = 7

        cbChannels.SelectedIndex = 0
        cbChannels2.SelectedIndex = 0
        cbSampleRate.SelectedIndex = 0
        cbSampleRate2.SelectedIndex = 0
        cbBPS.SelectedIndex = 0
        cbBPS2.SelectedIndex = 0
        cbOutputVideoFormat.SelectedIndex = 0

        cbWMVAudioMode.SelectedIndex = 0
        cbWMVVideoMode.SelectedIndex = 0
        cbWMVTVFormat.SelectedIndex = 0

        cbOGGAverage.SelectedIndex = 6
        cbOGGMaximum.SelectedIndex = 8
        cbOGGMinimum.SelectedIndex = 5

        cbLameCBRBitrate.SelectedIndex = 10
        cbLameVBRMin.SelectedIndex = 8
        cbLameVBRMax.SelectedIndex = 10
        cbLameSampleRate.SelectedIndex = 0

        cbTextLogoAlign.SelectedIndex = 0
        cbTextLogoAntialiasing.SelectedIndex = 0
        cbTextLogoDrawMode.SelectedIndex = 0
        cbTextLogoEffectrMode.SelectedIndex = 0
        cbTextLogoGradMode.SelectedIndex = 0
        cbTextLogoShapeType.SelectedIndex = 0

        cbWebMAudioAverage.SelectedIndex = 6
        cbWebMAudioMaximum.SelectedIndex = 8
        cbWebMAudioMinimum.SelectedIndex = 5
        cbWebMVideoEndUsageMode.SelectedIndex = 0
        ' Defaults the thread count to the number of logical processors, for example "8" on a
        ' machine with eight.
        edWebMVideoThreadCount.Text = System.Environment.ProcessorCount.ToString()

        cbH264Profile.SelectedIndex = 1
        cbH264Level.SelectedIndex = 0
        cbH264RateControl.SelectedIndex = 0
        cbH264MBEncoding.SelectedIndex = 0

        cbAACOutput.SelectedIndex = 0
        cbAACVersion.SelectedIndex = 0
        cbAACObjectType.SelectedIndex = 1
        cbAACBitrate.SelectedIndex = 12


        cbH264PictureType.SelectedIndex = 0
        cbH264TargetUsage.SelectedIndex = 0

        cbFFAspectRatio.SelectedIndex = 0
        cbFFAudioBitrate.SelectedIndex = 8
        cbFFAudioChannels.SelectedIndex = 0
        cbFFAudioSampleRate.SelectedIndex = 1
        cbFFConstaint.SelectedIndex = 0
        cbFFOutputFormat.SelectedIndex = 0

        Dim I As Integer

        ' With Video_Codecs_GetCount - 1 as the upper bound, the loop runs zero times when the
        ' count is 0. Selecting index 0 afterwards assumes at least one entry was added, and the
        ' same holds for each list below.
        For I = 0 To VideoEdit1.Video_Codecs_GetCount - 1
            cbVideoCodec.Items.Add(VideoEdit1.Video_Codecs_GetItem(I))
        Next
        cbVideoCodec.SelectedIndex = 0

        For I = 0 To VideoEdit1.Audio_Codecs_GetCount - 1
            cbAudioCodec.Items.Add(VideoEdit1.Audio_Codecs_GetItem(I))
        Next
        cbAudioCodec.SelectedIndex = 0

        ' The audio codec list is copied into three combo boxes and the filter list into four, so
        ' each box keeps its own selection.
        For I = 0 To VideoEdit1.Audio_Codecs_GetCount - 1
            cbAudioCodecs2.Items.Add(VideoEdit1.Audio_Codecs_GetItem(I))
        Next
        cbAudioCodecs2.SelectedIndex = 0

        For I = 0 To VideoEdit1.Video_Codecs_GetCount - 1
            cbCustomVideoCodec.Items.Add(VideoEdit1.Video_Codecs_GetItem(I))
        Next
        cbCustomVideoCodec.SelectedIndex = 0

        For I = 0 To VideoEdit1.Audio_Codecs_GetCount - 1
            cbCustomAudioCodec.Items.Add(VideoEdit1.Audio_Codecs_GetItem(I))
        Next
        cbCustomAudioCodec.SelectedIndex = 0

        For I = 0 To VideoEdit1.DirectShow_Filters_GetCount - 1
            cbCustomDSFilterV.Items.Add(VideoEdit1.DirectShow_Filters_GetItem(I))
        Next
        cbCustomDSFilterV.SelectedIndex = 0

        For I = 0 To VideoEdit1.DirectShow_Filters_GetCount - 1
            cbCustomDSFilterA.Items.Add(VideoEdit1.DirectShow_Filters_GetItem(I))
        Next
        cbCustomDSFilterA.SelectedIndex = 0

        For I = 0 To VideoEdit1.DirectShow_Filters_GetCount - 1
            cbCustomMuxer.Items.Add(VideoEdit1.DirectShow_Filters_GetItem(I))
        Next
        cbCustomMuxer.SelectedIndex = 0

        For I = 0 To VideoEdit1.DirectShow_Filters_GetCount - 1
            cbCustomFilewriter.Items.Add(VideoEdit1.DirectShow_Filters_GetItem(I))
        Next
        cbCustomFilewriter.SelectedIndex = 0

        ' Guarded by Count because this list is not filled in this method and may be empty here.
        If (cbWMVAudioFormat.Items.Count > 0) Then
            cbWMVAudioFormat.SelectedIndex = 0
        End If

        For I = 0 To VideoEdit1.WMV_Internal_Profiles_GetCount - 1
            cbWMVInternalProfile9.Items.Add(VideoEdit1.WMV_Internal_Profiles_GetItem(I))
        Next
        cbWMVInternalProfile9.SelectedIndex = 0

        For I = 0 To VideoEdit1.WMV_V8_Profiles_GetCount - 1
            cbWMVInternalProfile8.Items.Add(VideoEdit1.WMV_V8_Profiles_GetName(I))
        Next
        cbWMVInternalProfile8.SelectedIndex = 0

        ' Calls the handlers with the load event's sender and e, so each runs here after every
        ' list is filled. This happens whether or not assigning SelectedIndex above already raised
        ' its event.
        Call cbCustomVideoCodec_SelectedIndexChanged(sender, e)
        Call cbCustomAudioCodec_SelectedIndexChanged(sender, e)
        Call cbCustomMuxer_SelectedIndexChanged(sender, e)
        Call cbCustomDSFilterA_SelectedIndexChanged(sender, e)
        Call cbCustomDSFilterV_SelectedIndexChanged(sender, e)
        Call cbCustomFilewriter_SelectedIndexChanged(sender, e)

        Call cbVideoCodec_SelectedIndexChanged(sender, e)
        Call cbAudioCodec_SelectedIndexChanged(sender, e)
        Call cbAudioCodecs2_SelectedIndexChanged(sender, e)

        Call cbWMVAudioMode_SelectedIndexChanged(sender, e)
        Call cbWMVVideoMode_SelectedIndexChanged(sender, e)

        ' cbWMVAudioCodec and cbWMVVideoCodec are not filled in this method, so index 0 is set
        ' only if they already have entries. The audio codec handler is then called directly for
        ' that selection.
        If (cbWMVAudioCodec.Items.Count > 0) Then
            cbWMVAudioCodec.SelectedIndex = 0
        End If

        If (cbWMVVideoCodec.Items.Count > 0) Then
            cbWMVVideoCodec.SelectedIndex = 0
        End If

        Call cbWMVAudioCodec_SelectedIndexChanged(sender, e)

        For I = 0 To VideoEdit1.Video_Transition_Name_List_GetCount - 1
            cbTransitionName.Items.Add(VideoEdit1.Video_Transition_Name_List_GetItem(I))
        Next
        cbTransitionName.SelectedIndex = 0

        ' No SelectedIndex is set here, so the equalizer preset box starts with no selection (-1).
        For I = 0 To VideoEdit1.Audio_Effects_Equalizer_Presets_GetCount - 1
            cbAudEqualizerPreset.Items.Add(VideoEdit1.Audio_Effects_Equalizer_Presets_GetItem(I))
        Next

        ' Replaces the index 0 default with "PCM" when the list has an exact match. IndexOf
        ' returns -1 otherwise, and the first entry stays selected. A changed SelectedIndex raises
        ' SelectedIndexChanged again.
        If cbAudioCodec.Items.IndexOf("PCM") <> -1 Then
            cbAudioCodec.SelectedIndex = cbAudioCodec.Items.IndexOf("PCM")
        End If

        ' Same override for the video codec list: the first entry stays selected when "MJPEG
        ' Compressor" is absent.
        If cbVideoCodec.Items.IndexOf("MJPEG Compressor") <> -1 Then
            cbVideoCodec.SelectedIndex = cbVideoCodec.Items.IndexOf("MJPEG Compressor")
        End If
    End Sub

    ''' <summary>
    ''' Runs when the component raises OnStop. MessageBox.Show blocks until the user dismisses it,
    ''' so the component's input list, lbFiles and lbTransitions are cleared only afterwards. The
    ''' next job then starts from empty lists.
    ''' </summary>
    Private Sub VideoEdit1_OnStop(ByVal sender As Object, ByVal e As EventArgs) Handles VideoEdit1.OnStop
        ProgressBar1.Value = 0
        MessageBox.Show("Complete", "", MessageBoxButtons.OK)
        VideoEdit1.Input_Clear_List()
        lbFiles.Items.Clear()
        lbTransitions.Items.Clear()
    End Sub

End Class
