Imports Lorvera

''' <summary>
''' The main window against the thruster stand-in on /dev/ttyUSB7, through the program's own
''' handlers and timers.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>The program's default instances of its windows (My.Forms).</summary>
    Private Shared ReadOnly Program As Global.Lorvera.My.MyProject.MyForms = Global.Lorvera.My.MyProject.Forms
    Private ReadOnly main As frmLorveraMain
    Private device As Thruster

    Public Sub New()
        main = Program.frmLorveraMain
        main.Show()
        Pump(50)
    End Sub

    ''' <summary>EXIT first, so that the window lets go of the line before the device goes.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not main.IsDisposed Then main.btnExit.PerformClick()
        If device IsNot Nothing Then device.Dispose()
        Program.frmLorveraMain = Nothing
        Program.frmLorveraPrograms = Nothing
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

    ''' <summary>Starts the stand-in and presses CONNECT.</summary>
    Friend Sub Connect(ByVal protocol As Integer)
        device = New Thruster(7, protocol)
        main.btnConn.PerformClick()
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
    End Sub
End Class
