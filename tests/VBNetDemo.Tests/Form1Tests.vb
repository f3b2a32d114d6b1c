<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for every test and disposes it afterwards, so each test gets its own
''' form, output path and dialog timer.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New VB.Net_Demo.Form1()
    ''' <summary>
    ''' GetTempFileName creates the file, and the constructor deletes it again, so File.Exists in
    ''' RunJob only turns true once the job has written its report there.
    ''' </summary>
    Private ReadOnly output As String = IO.Path.GetTempFileName()
    ''' <summary>
    ''' A WinForms timer ticks through the message loop, so it also fires while a ShowDialog call is
    ''' blocking the test inside PerformClick; every 50 ms it looks for a modal dialog to answer.
    ''' </summary>
    Private ReadOnly answerer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' This is the path the next open dialog receives. AddFile sets it just before its click, and
    ''' AnswerDialogs resets it to Nothing once used, so one AddFile answers one dialog.
    ''' </summary>
    Private fileToOpen As String

    ''' <summary>
    ''' The timer must run before any click can open a modal dialog, and edOutput gets the path
    ''' before the file behind it is deleted.
    ''' </summary>
    Public Sub New()
        AddHandler answerer.Tick, AddressOf AnswerDialogs
        answerer.Start()
        form.Show()
        [Get](Of TextBox)("edOutput").Text = output
        IO.File.Delete(output)
    End Sub

    ''' <summary>
    ''' Disposing the timer stops dialog answering. The open forms are copied to an array first
    ''' because closing a form changes Application.OpenForms during the loop.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            open.Close()
        Next
    End Sub

    ' Answers the modal dialogs as a user would: the open dialog with fileToOpen, "Complete" with OK.
    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        ' The snapshot keeps the loop stable if a dialog closes while it runs.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            ' Message boxes are recognised by type name, and setting DialogResult on a modal form
            ' ends its ShowDialog with that result.
            If open.Modal AndAlso open.GetType().Name = "MessageBoxForm" Then
                open.DialogResult = DialogResult.OK
            ElseIf open.Modal AndAlso fileToOpen IsNot Nothing Then
                ' The one editable (DropDown style) ComboBox is the file name field. Single throws
                ' if there are none or several, which fails the test.
                All(open).OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileToOpen
                ' This is cleared before the click so the next tick does not type the path into
                ' the dialog again.
                fileToOpen = Nothing
                ' The click is posted with BeginInvoke, so it runs from the dialog's message loop
                ' after this Tick handler returns, not inside it.
                open.BeginInvoke(New Action(AddressOf All(open).OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick))
            End If
        Next
    End Sub

    ''' <summary>
    ''' This is a recursive depth-first walk in which each control comes before its own descendants,
    ''' so controls nested in panels and tab pages are found. A control with no children gives an
    ''' empty sequence.
    ''' </summary>
    Private Shared Function All(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    Private Function [Get](Of T)(ByVal name As String) As T
        ' Find searches all descendants, and Single throws when the name is missing or appears
        ' twice. CObj is needed so the conversion to the generic T compiles.
        Return CType(CObj(form.Controls.Find(name, True).Single()), T)
    End Function

    ''' <summary>
    ''' This pumps messages until done is true or 10 seconds pass. A timeout returns silently and
    ''' leaves the caller's reads and asserts to show the failure.
    ''' </summary>
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim endTime As DateTime = DateTime.Now.AddSeconds(10)
        While Not done() AndAlso DateTime.Now < endTime
            Application.DoEvents()
        End While
    End Sub

    ' A user clicks a button on the page that shows it.
    Private Sub Click(ByVal name As String)
        Dim button As Button = [Get](Of Button)(name)
        ' Only a button whose grandparent is a TabPage, as with a button inside a container on the
        ' page, gets its page selected first. A button placed directly on a page has the
        ' TabControl as its grandparent and is clicked without switching.
        Dim page As TabPage = TryCast(button.Parent.Parent, TabPage)
        If page IsNot Nothing Then
            CType(page.Parent, TabControl).SelectedTab = page
        End If
        button.PerformClick()
    End Sub

    Private Sub AddFile(ByVal file As String)
        fileToOpen = file
        Click("btAddInputFile")
    End Sub

    ''' <summary>
    ''' duringJob runs right after Start, while the job may still be going. The method then waits
    ''' until both the report exists and lbFiles is empty, so callers see the list as left after the
    ''' job.
    ''' </summary>
    Private Function RunJob(Optional ByVal duringJob As Action = Nothing) As String
        Click("btStart")
        If duringJob IsNot Nothing Then
            duringJob()
        End If
        PumpUntil(Function() IO.File.Exists(output) AndAlso [Get](Of ListBox)("lbFiles").Items.Count = 0)
        Return IO.File.ReadAllText(output)
    End Function

    Private Shared Function NewFile(ByVal name As String) As String
        ' Each file gets its own random temp folder, so fixed names like a.jpg never clash. The
        ' files are empty.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim file As String = IO.Path.Combine(folder, name)
        IO.File.WriteAllText(file, "")
        Return file
    End Function

    ''' <summary>
    ''' Setting Value alone does not raise Scroll, so the protected OnScroll is invoked through
    ''' reflection to raise it as a user drag would.
    ''' </summary>
    Private Shared Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TheWindowLoadsWithTheEnginesListsAndTheDefaultsSelected()
        Assert.Equal("MJPEG Compressor", [Get](Of ComboBox)("cbVideoCodec").Text)
        Assert.Equal("PCM", [Get](Of ComboBox)("cbAudioCodec").Text)
        Assert.Equal(4, [Get](Of ComboBox)("cbCustomFilewriter").Items.Count)
        Assert.Equal("AVI", [Get](Of ComboBox)("cbOutputVideoFormat").Text)
        Assert.Equal("25", [Get](Of ComboBox)("cbFrameRate").Text)
        Assert.Equal("Windows Media Audio 9", [Get](Of ComboBox)("cbWMVAudioCodec").Text)
        Assert.Equal("64 kbps, 44 kHz, stereo", [Get](Of ComboBox)("cbWMVAudioFormat").Text)
        Assert.Equal(4, [Get](Of ComboBox)("cbAudEqualizerPreset").Items.Count)
        Assert.Equal(-1, [Get](Of ComboBox)("cbAudEqualizerPreset").SelectedIndex)
    End Sub

    <Fact>
    Public Sub AddedFilesReachTheEngineWithTheirOptionsAndStopClearsTheLists()
        Dim image As String = NewFile("a.jpg"), sound As String = NewFile("b.wav"), video As String = NewFile("c.avi")
        [Get](Of CheckBox)("cbAddFullFile").Checked = False
        [Get](Of TextBox)("edStartTime").Text = "1000"
        AddFile(image)
        ' Mono's file dialog deadlocks closing on a folder that holds a picture, so the picture goes once added.
        IO.File.Delete(image)
        [Get](Of CheckBox)("cbAddFullFile").Checked = True
        [Get](Of CheckBox)("cbInsertAfterPreviousFile").Checked = False
        [Get](Of TextBox)("edInsertTime").Text = "500"
        ' The speed of 150 shows up as 1.5 in the audio and video calls below, and the insert time
        ' of 500 shows up as their fourth argument.
        [Get](Of TrackBar)("tbSpeed").Value = 150
        AddFile(sound)
        AddFile(video)
        ' The list keeps the order of adding and still shows the image, even though its file was
        ' deleted.
        Assert.Equal(New Object() {image, sound, video}, [Get](Of ListBox)("lbFiles").Items.Cast(Of Object)())

        Dim report As String = RunJob()

        Assert.Contains("Output_Format = " & TxVFOutputFormat.ofAVI.ToString(), report)
        Assert.Contains("Video_Codec_Name = MJPEG Compressor", report)
        Assert.Contains("Input_Add_Image_File(" & image & ", 4000, -1, vsmStretch)", report)
        Assert.Contains("Input_Add_Audio_File_Ext(" & sound & ", -1, -1, 500, , 0, 0, 1.5)", report)
        Assert.Contains("Input_Add_Video_File_Ext(" & video & ", -1, -1, 500, vsmStretch, 1.5)", report)
        ' The video file yields two calls: a video call and an audio call that names the video
        ' itself as the audio source.
        Assert.Contains("Input_Add_Audio_File_Ext(" & video & ", -1, -1, 500, " & video & ", 0, 0, 1.5)", report)
        Assert.Empty([Get](Of ListBox)("lbFiles").Items)
    End Sub

    <Fact>
    Public Sub ClearListEmptiesBothLists()
        AddFile(NewFile("d.avi"))

        ' Clearing before Start leaves the job with no inputs, so the report holds no Input_Add
        ' call at all.
        Click("btClearList")
        Dim report As String = RunJob()

        Assert.Empty([Get](Of ListBox)("lbFiles").Items)
        Assert.DoesNotContain("Input_Add", report)
    End Sub

    <Fact>
    Public Sub StartWithFLVWritesItsLAMESettings()
        [Get](Of ComboBox)("cbOutputVideoFormat").Text = "FLV"
        [Get](Of RadioButton)("rbLameJointStereo").Checked = True

        Dim report As String = RunJob()

        Assert.Contains("Output_Format = " & TxVFOutputFormat.ofFLV.ToString(), report)
        Assert.Contains("Audio_LAME_CBR_Bitrate = 192", report)
        Assert.Contains("Audio_LAME_Channels_Mode = " & TxVFLameChannelsMode.cmJointStereo.ToString(), report)
        ' The line ends right after the equals sign, meaning the video codec name is empty for
        ' FLV.
        Assert.Contains("Video_Codec_Name = " & Environment.NewLine, report)
    End Sub

    <Fact>
    Public Sub AnAudioSliderAnEnableCheckAndTheTextLogoReachTheEngine()
        ' Effects are enabled before Start, while the slider, the 3D check and the logo are
        ' changed while the job runs.
        [Get](Of CheckBox)("cbAudioEffectsEnabled").Checked = True

        Dim report As String = RunJob(Sub()
                                          Scroll([Get](Of TrackBar)("tbAudTrueBass"), 700)
                                          [Get](Of CheckBox)("cbAudSound3DEnabled").Checked = True
                                          [Get](Of TextBox)("edTextLogo").Text = "Caption"
                                          Click("btTextLogoUpdateParams")
                                      End Sub)

        ' Lines are split on LF and trimmed to drop CR. The last TrueBass line is taken because
        ' the report may hold more than one.
        Assert.Equal("Audio_Effects_TrueBass(-1, 5, 200, False, 700)", report.Split(ChrW(10)).Select(Function(l) l.Trim()).Last(Function(l) l.StartsWith("Audio_Effects_TrueBass")))
        Assert.Contains("Audio_Effects_Enable(-1, 4, True)", report)
        Assert.Contains("Video_Effects_Text_Logo_Plus(17, 0, 0, True, Caption, 10, 10,", report)
        Assert.Contains("Video_Effects_Text_Logo_Plus_Params_Transparency(17, 255)", report)
    End Sub

    <Fact>
    Public Sub TheWMVListsFollowModeAndCodec()
        Dim codecs As ComboBox = [Get](Of ComboBox)("cbWMVAudioCodec")
        ' The items are emptied so the asserts show that the mode and codec selections refill both
        ' lists.
        codecs.Items.Clear()

        [Get](Of ComboBox)("cbWMVAudioMode").SelectedIndex = 1
        codecs.SelectedIndex = 1

        Assert.Equal(New Object() {"Windows Media Audio 9", "Windows Media Audio Voice 9"}, codecs.Items.Cast(Of Object)())
        Assert.Equal(New Object() {"16 kbps, 16 kHz, mono"}, [Get](Of ComboBox)("cbWMVAudioFormat").Items.Cast(Of Object)())
        Assert.Equal("16 kbps, 16 kHz, mono", [Get](Of ComboBox)("cbWMVAudioFormat").Text)
    End Sub

    <Fact>
    Public Sub ACodecSettingsButtonOpensTheEnginesPageWhereItHasOne()
        [Get](Of ComboBox)("cbCustomMuxer").Text = "File writer"
        ' With "File writer" chosen the settings button is disabled.
        Assert.False([Get](Of Button)("btCustomMuxerSettings").Enabled)
        [Get](Of ComboBox)("cbCustomMuxer").Text = "AVI Mux"
        Click("btCustomMuxerSettings")
        [Get](Of ComboBox)("cbAudioCodecs2").Text = "PCM"
        Click("btAudioSettings2")

        ' This collects the titles of all forms except the main one, in the order they were
        ' opened.
        Dim pages As String() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).Select(Function(f) f.Text).ToArray()
        Assert.Equal(New String() {"AVI Mux - config page", "PCM - source page"}, pages)
    End Sub

    <Fact>
    Public Sub StretchAFlipAndARendererReachTheEngine()
        ' The engine control is read back directly instead of through a report file.
        Dim engine As AxTordaRa.AxVFVideoEditX = [Get](Of AxTordaRa.AxVFVideoEditX)("VideoEdit1")

        [Get](Of CheckBox)("cbStretch").Checked = True
        [Get](Of CheckBox)("cbScreenFlipVertical").Checked = True
        [Get](Of RadioButton)("rbEVR").Checked = True

        Assert.True(engine.Screen_Stretch)
        Assert.True(engine.Screen_Flip_Vertical)
        Assert.Equal(TxVFVideoRenderer.vrEVR, engine.Video_Renderer)
        Assert.Equal("Bob vertical stretch", [Get](Of ComboBox)("cbDeinterlaceModes").Text)

        [Get](Of RadioButton)("rbNone").Checked = True

        Assert.Equal(TxVFVideoRenderer.vrVMR7Windowless, engine.Video_Renderer)
        Assert.Empty([Get](Of ComboBox)("cbDeinterlaceModes").Items)
    End Sub

    <Fact>
    Public Sub AnEmptyOutputNamePutsTheEnginesErrorIntoTheLog()
        ' No report is awaited here; the engine's error is read from the log box right after
        ' Start.
        [Get](Of TextBox)("edOutput").Text = ""

        Click("btStart")

        Assert.Equal("Output file name is empty", [Get](Of TextBox)("mmLog").Text.Trim())
    End Sub
End Class
