Imports Lorvera

''' <summary>
''' The main window against the thruster stand-in on /dev/ttyUSB7, through the program's own
''' handlers and timers.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>The program's default instances of its windows (My.Forms).</summary>
    Private Shared ReadOnly Program As Global.Lorvera.My.MyProject.MyForms = Global.Lorvera.My.MyProject.Forms
    ''' <summary>
    ''' This is the shared default instance from My.Forms, so each test works on the same window
    ''' object that Module1.Main shows.
    ''' </summary>
    Private ReadOnly main As frmLorveraMain
    Private device As Thruster

    Public Sub New()
        main = Program.frmLorveraMain
        main.Show()
        Pump(50)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndProgram(main, device)
    End Sub

    ''' <summary>Starts the stand-in, presses CONNECT and lets the palm timer take the thruster.</summary>
    Friend Sub Connect(ByVal protocol As Integer)
        device = New Thruster(7, protocol)
        main.btnConn.PerformClick()
        Pump(300)
    End Sub

    <Fact>
    Public Sub StartShowsTheDisclaimerThenRunsTheMainWindowUntilExit()
        Dim shown As New List(Of String)
        ' Module1.Main does not return until the main window exits, so this timer's ticks answer
        ' the disclaimer and then press EXIT; the order of the entries in shown proves the
        ' disclaimer came first.
        Using user As New Timer With {.Interval = 100}
            AddHandler user.Tick, Sub()
                                      If Program.frmLorveraDisclaimer.Visible Then
                                          shown.Add("disclaimer")
                                          Program.frmLorveraDisclaimer.cmdAccept.PerformClick()
                                      ElseIf main.Visible Then
                                          shown.Add("main")
                                          ' Stopped before EXIT is pressed, so no later tick can
                                          ' find a window visible and press a button again.
                                          user.Stop()
                                          main.btnExit.PerformClick()
                                      End If
                                  End Sub
            user.Start()
            Module1.Main()
        End Using
        Assert.Equal({"disclaimer", "main"}, shown)
    End Sub

    <Fact>
    Public Sub ConnectReportsAMissingDevice()
        main.btnConn.PerformClick()
        Assert.Equal("LORVERA NOT CONNECTED", main.lblConnectionStatus(3).Text)
        Assert.False(main.connectionLED.Visible)
        Assert.False(main.btnRun.Enabled)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub ConnectFindsTheThrusterAndTellsItsProtocol(ByVal protocol As Integer)
        Connect(protocol)
        Assert.Equal(protocol, comm_type)
        Assert.Equal("/dev/ttyUSB7", main.txtPortNum.Text)
        Assert.Equal("LORVERA CONNECTED", main.lblConnectionStatus(3).Text)
        Assert.Equal("Lorvera Connected", Program.frmLorveraPrograms.lblConnectionStatus(0).Text)
        Assert.True(main.connectionLED.Visible)
        Assert.True(main.btnRun.Enabled)
        ' The palm timer's ticks ran without an error.
        Assert.Equal("0", main.lblErrors.Text)
    End Sub
    <Theory, InlineData(1), InlineData(2)>
    Public Sub DepthAndMaxStrokeMoveTheThrusterByHand(ByVal protocol As Integer)
        Connect(protocol)
        ' The palm timer holds the retract position: Depth 100 less Max Stroke 10.
        Assert.True(PumpUntil(Function() device.Targets().LastOrDefault() = 90))
        Slide(main.Max_Pos_Slider, 203)
        ' The mouse is held down on the slider here so the drag can be checked: the depth warning
        ' shows while it is held and hides after the mouse-up.
        Raise(main.Pos_Slider1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Slide(main.Pos_Slider1, 150)
        Assert.True(main.lblDepthSettingWarning.Visible)
        Pump(300)
        ' xUnit's precision argument rounds both values to one decimal place, so 150 must match
        ' the commanded slider units to within about a twentieth.
        Assert.Equal(150, device.Targets().Last(), 1)
        Raise(main.Pos_Slider1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.False(main.lblDepthSettingWarning.Visible)
        Slide(main.pullback_pos_slider, 50)
        Assert.Equal("1.97", main.txtPullbackPosition.Text)
        Assert.True(PumpUntil(Function() Math.Abs(device.Targets().Last() - 100) < 0.1 AndAlso device.Position = device.Targets().Last()))
    End Sub

    ''' <summary>
    ''' These are the same top speed in each protocol's scale: 375 slider units a second is 25000
    ''' counts in a protocol 1 "0v" command (375 × 800 / 12), and 600 is 60000 hundredths written to
    ''' register 9904 in protocol 2.
    ''' </summary>
    <Theory, InlineData(1, 375), InlineData(2, 600)>
    Public Sub RunCyclesBetweenRetractAndDepthAndStopEndsAtTheRetract(ByVal protocol As Integer, ByVal unitsASecond As Double)
        Connect(protocol)
        Slide(main.Vel_Slider2, 1000)
        ' Only the targets commanded after Run are compared, because the palm timer has already
        ' sent several retract targets.
        Dim ranFrom As Integer = device.Targets().Count
        main.btnRun.PerformClick()
        Assert.True(PumpUntil(Function() device.Targets().Count >= ranFrom + 4))
        Assert.Equal(unitsASecond, device.Speed, 0)
        ' Rounding drops small slider-unit remainders, so the run is seen to alternate between the
        ' retract (90) and the depth (100).
        Assert.Equal({90.0, 100.0, 90.0, 100.0}, device.Targets().Skip(ranFrom).Take(4).Select(Function(target) Math.Round(target)))
        ' Timer1's tick is raised by hand so the cycle rate is worked out at once instead of after
        ' the timer's interval.
        Raise(main.Timer1, "OnTick", EventArgs.Empty)
        Assert.NotEqual("0", main.txtCycles_per_min.Text)
        main.btnStop2.PerformClick()
        Assert.True(main.btnRun.Enabled)
        ' After Stop the run must settle at the retract, and the next check confirms no other
        ' position is commanded for a further 300 ms.
        Assert.True(PumpUntil(Function() Math.Abs(device.Position - 90) < 0.1))
        Dim stoppedAt As Integer = device.Targets().Count
        Pump(300)
        Assert.True(device.Targets().Skip(stoppedAt).All(Function(target) Math.Abs(target - 90) < 0.1))
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub APalmPressInhibitsTheRunAndASecondPressResumesIt(ByVal protocol As Integer)
        Connect(protocol)
        Slide(main.Vel_Slider2, 1000)
        main.btnRun.PerformClick()
        ' 90 and 100 are the retract and the depth that the palm-switch checks expect the run to
        ' move between.
        AssertAPressInhibitsAndASecondResumes(device, main.lblInhibitActive, 90, 100)
    End Sub

    <Fact>
    Public Sub ExitStopsAtTheRetractAndClosesTheWindow()
        Connect(1)
        Slide(main.Max_Pos_Slider, 203)
        Slide(main.Pos_Slider1, 150)
        Pump(300)
        main.btnExit.PerformClick()
        Assert.True(main.IsDisposed)
        ' 140 is the retract for a depth of 150, ten below it, just as 90 is ten below a depth of
        ' 100.
        Assert.Equal(140, device.Targets().Last(), 1)
    End Sub

    <Fact>
    Public Sub ALostThrusterDisconnectsTheWindow()
        Connect(1)
        ' Disposing kills socat and deletes both links, so the port disappears while the program
        ' is still connected to it.
        device.Dispose()
        ' Cleared so Dispose does not hand EndProgram a thruster that is already disposed.
        device = Nothing
        Assert.True(PumpUntil(Function() Not main.connectionLED.Visible))
        Assert.Equal("Lorvera Not Connected", main.lblConnectionStatus(0).Text)
        Assert.False(main.btnRun.Enabled)
    End Sub
End Class
