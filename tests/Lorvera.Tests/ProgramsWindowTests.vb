Imports System.IO
Imports Lorvera

''' <summary>
''' The programs window, opened with PROGRAMS, through its own handlers and timers, against the
''' thruster stand-in on /dev/ttyUSB7 where a device is needed. Programs go to a folder of their own.
''' </summary>
Public Class ProgramsWindowTests
    Implements IDisposable

    ''' <summary>
    ''' These are the program's default form instances. EndProgram sets them to Nothing, so the next
    ''' test gets new windows.
    ''' </summary>
    Private Shared ReadOnly Program As Global.Lorvera.My.MyProject.MyForms = Global.Lorvera.My.MyProject.Forms
    Private ReadOnly main As frmLorveraMain
    ''' <summary>
    ''' This is a random folder under the temp path, created in the constructor and deleted with its
    ''' contents in Dispose.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' It stays Nothing until Open runs, and Dispose closes the window only if it was opened.
    ''' </summary>
    Private programs As frmLorveraPrograms
    ''' <summary>
    ''' It is set only when Open gets a protocol above 0, and EndProgram disposes it only if it was
    ''' set.
    ''' </summary>
    Private device As Thruster

    Public Sub New()
        ' The program's globals outlive a window: no device and no playback left from another test.
        system_initialized = False
        paused = 0
        program_inhibit_flag = False
        ' Saved programs go only to this folder, so the file lists start empty apart from what a
        ' test writes.
        Directory.CreateDirectory(folder)
        ' After an earlier test's EndProgram this is a new main window.
        main = Program.frmLorveraMain
        main.Show()
        Pump(50)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The programs window is closed through its own handler first, which stops Timermanual and
        ' turns main's palm timer back on, before EXIT runs.
        If programs IsNot Nothing Then Raise(programs.cmdClose, "OnClick", EventArgs.Empty)
        EndProgram(main, device)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>CONNECT to the stand-in speaking protocol 1 or 2 (none for 0), then PROGRAMS.</summary>
    Private Sub Open(ByVal protocol As Integer)
        If protocol > 0 Then
            ' The device is made before CONNECT is clicked, so something answers when the window
            ' opens the line.
            device = New Thruster(7, protocol)
            main.btnConn.PerformClick()
        End If
        main.cmdProgramPanel.PerformClick()
        programs = Program.frmLorveraPrograms
        ' Both file lists point at the tests' folder, so saving, opening and deleting see only
        ' these files.
        programs.File1.Path = folder
        programs.File2.Path = folder
        Pump(50)
    End Sub

    Private Function Slider(ByVal column As String, ByVal index As Integer) As TrackBar
        ' Step controls are named "_" & column & "_" & index; for example, Slider("Pos_Slider1",
        ' 2) finds "_Pos_Slider1_2", with indices 0 to 15.
        Return CType(programs.Controls("_" & column & "_" & index), TrackBar)
    End Function

    ''' <summary>
    ''' The four sliders go through Slide so that their Scroll handlers update the labels, and then
    ''' the step's time text and enabled box are set.
    ''' </summary>
    Private Sub SetStep(ByVal index As Integer, ByVal depth As Integer, ByVal maxStroke As Integer, ByVal speed As Integer, ByVal smoothness As Integer, ByVal seconds As String, ByVal enabled As Boolean)
        Slide(Slider("Pos_Slider1", index), depth)
        Slide(Slider("Max_Stroke_Slider", index), maxStroke)
        Slide(Slider("Vel_Slider2", index), speed)
        Slide(Slider("Accel_Slider3", index), smoothness)
        programs.Controls("_txtSteptime_" & index).Text = seconds
        CType(programs.Controls("_chkStepEnabled_" & index), CheckBox).Checked = enabled
    End Sub

    Private Sub Save(ByVal name As String)
        ' cmdSaveFile opens the save frame, the name is typed in, and Command3 commits the save.
        Raise(programs.cmdSaveFile, "OnClick", EventArgs.Empty)
        programs.txtProgramName.Text = name
        programs.Command3.PerformClick()
    End Sub

    <Fact>
    Public Sub MovingAStepSliderOrMaxDepthUpdatesTheLabels()
        Open(0)
        Slide(programs.Max_Pos_Slider, 200)
        Slide(Slider("Pos_Slider1", 2), 127)
        Slide(Slider("Vel_Slider2", 2), 455)
        ' With a maximum of 200, a depth of 127 reads "5.00", and a speed of 455 reads "45.5", a
        ' tenth of the value.
        Assert.Equal("5.00", programs._txtPosition_2.Text)
        Assert.Equal("45.5", programs._txtVelocity_2.Text)
        ' Lowering the maximum to 100 pulls step 2's depth down from 127 to 100, and its label now
        ' matches the maximum's "3.94".
        Slide(programs.Max_Pos_Slider, 100)
        Assert.Equal("3.94", programs.TXTMaxPosition.Text)
        Assert.Equal(100, Slider("Pos_Slider1", 2).Value)
        Assert.Equal("3.94", programs._txtPosition_2.Text)
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesBackEveryStep()
        Open(0)
        Slide(programs.Max_Pos_Slider, 200)
        For index As Integer = 0 To 15
            ' Step i gets depth 10i, stroke 5i, speed 60i, smoothness 6i and i + 1 seconds; the
            ' steps whose index is divisible by 3 (0, 3, 6, 9, 12 and 15) are left unticked.
            SetStep(index, 10 * index, 5 * index, 60 * index, 6 * index, CStr(index + 1), index Mod 3 <> 0)
        Next
        Save("walk")
        Assert.False(programs.frmSaveFile.Visible)
        For index As Integer = 0 To 15
            ' Every step is cleared and the maximum is set to 50, so any value read back must come
            ' from the file.
            SetStep(index, 0, 0, 0, 0, "", False)
        Next
        Slide(programs.Max_Pos_Slider, 50)
        Raise(programs.cmdOpenFile, "OnClick", EventArgs.Empty)
        Assert.True(programs.File1.Visible)
        ' Selecting the file is what loads it and hides the list.
        programs.File1.SelectedIndex = programs.File1.Items.IndexOf("walk.ss2")
        Assert.False(programs.File1.Visible)
        Assert.Equal("walk", programs.lblProgramName.Text)
        Assert.Equal(200, programs.Max_Pos_Slider.Value)
        For index As Integer = 0 To 15
            Assert.Equal({10 * index, 5 * index, 60 * index, 6 * index}, {Slider("Pos_Slider1", index).Value, Slider("Max_Stroke_Slider", index).Value, Slider("Vel_Slider2", index).Value, Slider("Accel_Slider3", index).Value})
            Assert.Equal(CStr(index + 1), programs.Controls("_txtSteptime_" & index).Text)
            Assert.Equal(index Mod 3 <> 0, CType(programs.Controls("_chkStepEnabled_" & index), CheckBox).Checked)
        Next
        ' Step 15 has depth 150 under a maximum of 200.
        Assert.Equal("5.91", programs._txtPosition_15.Text)
    End Sub

    <Fact>
    Public Sub OverwriteAsksFirst()
        Dim walk As String = Path.Combine(folder, "walk.ss2")
        Open(0)
        Slide(programs.Max_Pos_Slider, 200)
        Save("walk")
        ' The first save's text is kept to prove that the second save writes nothing until the
        ' overwrite is confirmed.
        Dim saved As String = File.ReadAllText(walk)
        Slide(Slider("Pos_Slider1", 0), 120)
        Save("walk")
        Assert.True(programs.frameOverwriteFile.Visible)
        Assert.Equal(saved, File.ReadAllText(walk))
        ' Command10 declines the overwrite: both frames close, and the file still holds the first
        ' save.
        programs.Command10.PerformClick()
        Assert.False(programs.frameOverwriteFile.Visible)
        Assert.False(programs.frmSaveFile.Visible)
        Assert.Equal(saved, File.ReadAllText(walk))
        Save("walk")
        ' Command8 accepts the overwrite, and the file now starts with the maximum of 200 followed
        ' by step 0's new depth of 120.
        programs.Command8.PerformClick()
        Assert.False(programs.frameOverwriteFile.Visible)
        Assert.StartsWith("200,120,", File.ReadAllText(walk))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheFile()
        ' An empty file is enough for it to be listed.
        File.WriteAllText(Path.Combine(folder, "old.ss2"), "")
        Open(0)
        ' Delete shows File2; selecting a file only asks for confirmation, and the file goes only
        ' when cmdConfirmDelete is clicked.
        Raise(programs.cmdDeleteFile, "OnClick", EventArgs.Empty)
        programs.File2.SelectedIndex = programs.File2.Items.IndexOf("old.ss2")
        Assert.True(programs.frameConfirmDelete.Visible)
        Assert.True(File.Exists(Path.Combine(folder, "old.ss2")))
        programs.cmdConfirmDelete.PerformClick()
        Assert.False(File.Exists(Path.Combine(folder, "old.ss2")))
        Assert.False(programs.File2.Visible)
        ' Both lists end up empty because the folder held no other file.
        Assert.Empty(programs.File1.Items)
        Assert.Empty(programs.File2.Items)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub PlayRunsTheEnabledStepsInOrderEachForItsTime(ByVal protocol As Integer)
        Open(protocol)
        Slide(programs.Max_Pos_Slider, 200)
        ' Step 0 runs depth 40 with stroke 30 for 1 s, step 1 is unticked, and step 2 runs depth
        ' 120 with stroke 30 for 3 s.
        SetStep(0, 40, 30, 1000, 50, "1", True)
        SetStep(1, 80, 30, 1000, 50, "1", False)
        SetStep(2, 120, 30, 1000, 50, "3", True)
        ' Targets sent before Play are counted so that only playback's targets are checked.
        Dim before As Integer = device.Targets().Count
        programs.cmdPlay.PerformClick()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' Each change of the step display is recorded with its time; the wait ends at four
        ' entries, the start plus three changes.
        Dim shown As New List(Of String) From {programs.txtStepDisplay.Text}
        Dim since As New List(Of Long) From {0}
        Assert.True(PumpUntil(Function()
                                  If programs.txtStepDisplay.Text <> shown.Last() Then
                                      shown.Add(programs.txtStepDisplay.Text)
                                      since.Add(watch.ElapsedMilliseconds)
                                  End If
                                  Return shown.Count = 4
                              End Function))
        ' Step "2" is skipped, and playback wraps from step 3 back to step 1.
        Assert.Equal({"1", "3", "1", "3"}, shown)
        ' Step times count whole seconds from a rounded start, and Next waits 0.2 s.
        Assert.InRange(since(1) - since(0), 400, 1900)
        ' The 3 s step must last 2.4 to 3.9 s, and the 1 s steps 0.4 to 1.9 s.
        Assert.InRange(since(2) - since(1), 2400, 3900)
        Assert.InRange(since(3) - since(2), 400, 1900)
        ' Each played step must send its depth and its depth less the stroke: 40 and 10, and 120
        ' and 90. Step 1's 80 and 50 must never appear.
        Dim targets As List(Of Double) = device.Targets().Skip(before).ToList()
        Assert.Contains(targets, Function(target) Math.Abs(target - 10) < 0.1)
        Assert.Contains(targets, Function(target) Math.Abs(target - 40) < 0.1)
        Assert.Contains(targets, Function(target) Math.Abs(target - 90) < 0.1)
        Assert.Contains(targets, Function(target) Math.Abs(target - 120) < 0.1)
        Assert.DoesNotContain(targets, Function(target) Math.Abs(target - 50) < 0.1 OrElse Math.Abs(target - 80) < 0.1)
    End Sub

    <Fact>
    Public Sub PauseHoldsTheTimeLeft()
        Open(1)
        Slide(programs.Max_Pos_Slider, 200)
        ' A 6 s step leaves time to pause after 1.2 s and still have seconds on the clock.
        SetStep(0, 60, 30, 1000, 50, "6", True)
        programs.cmdPlay.PerformClick()
        Pump(1200)
        programs.cmdPause.PerformClick()
        Assert.Equal("Resume", programs.cmdPause.Text)
        ' lblTime holds the whole seconds left.
        Dim left As Integer = CInt(programs.lblTime.Text)
        Dim sent As Integer = device.Targets().Count
        Pump(2500)
        ' No target may be sent during the 2.5 s of pause.
        Assert.Equal(sent, device.Targets().Count)
        programs.cmdPause.PerformClick()
        Assert.Equal("Pause", programs.cmdPause.Text)
        Pump(300)
        ' After resuming, the time left is within a second of the paused value, so the pause held
        ' the countdown.
        Assert.InRange(CInt(programs.lblTime.Text), left - 1, left + 1)
        Assert.True(PumpUntil(Function() device.Targets().Count > sent))
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub StopReturnsToFullRetract(ByVal protocol As Integer)
        Open(protocol)
        Slide(programs.Max_Pos_Slider, 200)
        ' Step 0 has depth 150 and stroke 50 and lasts 10 s, so Stop lands in the middle of the
        ' step.
        SetStep(0, 150, 50, 1000, 50, "10", True)
        programs.cmdPlay.PerformClick()
        Assert.False(Slider("Pos_Slider1", 0).Enabled)
        ' Passing 120 shows that the device is moving toward the depth of 150.
        Assert.True(PumpUntil(Function() device.Position > 120))
        programs.cmdStop.PerformClick()
        ' Stop must send a last target of 0, compared to one decimal place.
        Assert.Equal(0, device.Targets().Last(), 1)
        Assert.False(programs.tmrAutoMode.Enabled)
        Assert.True(programs.cmdPlay.Enabled)
        Assert.True(Slider("Pos_Slider1", 0).Enabled)
        ' Then the manual timer holds the selected step at its retract position, 150 less 50.
        Assert.True(PumpUntil(Function() Math.Abs(device.Targets().Last() - 100) < 0.1))
    End Sub

    <Fact>
    Public Sub NextAndPreviousWrapAndSkipDisabledSteps()
        Open(0)
        ' With no step ticked, Next and Previous stay where they are.
        array_index = 0
        programs.cmdNext.PerformClick()
        programs.cmdPrevious.PerformClick()
        Assert.Equal("1", programs.txtStepDisplay.Text)
        ' Steps "2", "5" and "15" are ticked.
        For Each index As Integer In {1, 4, 14}
            CType(programs.Controls("_chkStepEnabled_" & index), CheckBox).Checked = True
        Next
        array_index = 0
        Dim shown As New List(Of String)
        ' Four Next clicks go 2, 5, 15 and wrap to 2; three Previous clicks wrap back to 15, then
        ' 5 and 2.
        For Each button As Button In {programs.cmdNext, programs.cmdNext, programs.cmdNext, programs.cmdNext, programs.cmdPrevious, programs.cmdPrevious, programs.cmdPrevious}
            button.PerformClick()
            shown.Add(programs.txtStepDisplay.Text)
        Next
        Assert.Equal({"2", "5", "15", "2", "15", "5", "2"}, shown)
        ' The selected step, index 1, is marked Olive, and the step left behind is not.
        Assert.Equal(Color.Olive, Slider("Vel_Slider2", 1).BackColor)
        Assert.NotEqual(Color.Olive, Slider("Vel_Slider2", 4).BackColor)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub APalmPressInhibitsPlaybackAndASecondPressResumesIt(ByVal protocol As Integer)
        Open(protocol)
        Slide(programs.Max_Pos_Slider, 200)
        ' Depth 100 and stroke 50 give a retract position of 50; 30 s keeps the same step running
        ' for the whole check.
        SetStep(0, 100, 50, 1000, 50, "30", True)
        programs.cmdPlay.PerformClick()
        AssertAPressInhibitsAndASecondResumes(device, programs.lblProgramInhibitActive, 50, 100)
    End Sub

    <Fact>
    Public Sub CloseReturnsToTheMainWindow()
        ' PROGRAMS hides main and moves control from main's palm timer to the programs window's
        ' manual timer; Close reverses this, and reopening starts the manual timer again.
        Open(1)
        Assert.False(main.Visible)
        Assert.False(main.tmrPalmControl.Enabled)
        Assert.True(programs.Timermanual.Enabled)
        Raise(programs.cmdClose, "OnClick", EventArgs.Empty)
        Assert.False(programs.Visible)
        Assert.True(main.Visible)
        Assert.True(main.tmrPalmControl.Enabled)
        Assert.False(programs.Timermanual.Enabled)
        main.cmdProgramPanel.PerformClick()
        Assert.True(programs.Visible)
        Assert.True(programs.Timermanual.Enabled)
    End Sub
End Class
