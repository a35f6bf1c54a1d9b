Imports System.Reflection

''' <summary>
''' Drives the program's windows the way the message loop would: runs it for a while, and raises
''' a control's events through its protected On... methods.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' A message loop of its own: under Mono, DoEvents does not return while a 1 ms timer that
    ''' takes longer than that to tick is always due.
    ''' </summary>
    Friend Sub Pump(ByVal milliseconds As Integer)
        Using context As New ApplicationContext, stopper As New Timer With {.Interval = milliseconds}
            AddHandler stopper.Tick, Sub() context.ExitThread()
            stopper.Start()
            Application.Run(context)
        End Using
    End Sub

    ''' <summary>Runs the message loop until the condition holds, for ten seconds at most.</summary>
    Friend Function PumpUntil(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > 10000 Then Return False
            Pump(5)
        Loop
        Return True
    End Function

    Friend Sub Raise(ByVal source As Object, ByVal onEvent As String, ByVal e As EventArgs)
        source.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(source, {e})
    End Sub

    ''' <summary>
    ''' EXIT before the device goes, so that the window lets go of the line first; then the
    ''' program's windows are dropped.
    ''' </summary>
    Friend Sub EndProgram(ByVal main As Lorvera.frmLorveraMain, ByVal device As Thruster)
        If Not main.IsDisposed Then main.btnExit.PerformClick()
        If device IsNot Nothing Then device.Dispose()
        Global.Lorvera.My.MyProject.Forms.frmLorveraMain = Nothing
        Global.Lorvera.My.MyProject.Forms.frmLorveraPrograms = Nothing
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

    ''' <summary>Holds the palm switch long enough for two reads, then lets go.</summary>
    Friend Sub Press(ByVal device As Thruster)
        device.PalmPressed = True
        Pump(400)
        device.PalmPressed = False
    End Sub

    ''' <summary>
    ''' Once the cycle runs: a palm press shows the inhibit label and holds the thruster at the
    ''' retract position, and a second press hides it and sends the depth again.
    ''' </summary>
    Friend Sub AssertAPressInhibitsAndASecondResumes(ByVal device As Thruster, ByVal inhibitActive As Label, ByVal retract As Double, ByVal depth As Double)
        Assert.True(PumpUntil(Function() device.Targets().Count >= 4))
        Press(device)
        Assert.True(PumpUntil(Function() inhibitActive.Visible))
        Assert.True(PumpUntil(Function() Math.Abs(device.Position - retract) < 0.1))
        Dim inhibitedAt As Integer = device.Targets().Count
        Pump(500)
        Assert.True(device.Targets().Skip(inhibitedAt).All(Function(target) Math.Abs(target - retract) < 0.1))
        Press(device)
        Assert.True(PumpUntil(Function() Not inhibitActive.Visible))
        Assert.True(PumpUntil(Function() device.Targets().Skip(inhibitedAt).Any(Function(target) Math.Abs(target - depth) < 0.1)))
    End Sub

    ''' <summary>Moves a slider the way a user does: the value, then its Scroll event.</summary>
    Friend Sub Slide(ByVal slider As TrackBar, ByVal value As Integer)
        slider.Value = value
        Raise(slider, "OnScroll", EventArgs.Empty)
    End Sub
End Module
