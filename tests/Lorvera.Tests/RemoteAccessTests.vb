Imports System.Reflection
Imports Lorvera

''' <summary>
''' Remote access against the MariaDB database that the program's config names (.ci/run sets it
''' up), through a row of the tests' own for the window's machine id.
''' </summary>
Public Class RemoteAccessTests
    Implements IDisposable

    Private Shared ReadOnly Program As Global.Lorvera.My.MyProject.MyForms = Global.Lorvera.My.MyProject.Forms
    ''' <summary>
    ''' This reads the connection string named "Lorvera" from the application's config.
    ''' </summary>
    Private Shared ReadOnly Database As String = Configuration.ConfigurationManager.ConnectionStrings("Lorvera").ConnectionString
    ''' <summary>
    ''' This is the machine id of the tests' own row, written into lblIDNumber before the window is
    ''' shown.
    ''' </summary>
    Private Const MachineID As Integer = 9005
    Private ReadOnly main As frmLorveraMain

    Public Sub New()
        ' Deleting and then inserting leaves exactly one row for the id, with 42 in use minutes,
        ' at the start of each test.
        Sql("DELETE FROM remote_access WHERE machine_id = @id")
        Sql("INSERT INTO remote_access (machine_id, inuse_minutes) VALUES (@id, @value)", 42)
        main = Program.frmLorveraMain
        main.lblIDNumber.Text = MachineID.ToString()
        main.Show()
        Pump(50)
    End Sub

    ''' <summary>Deactivate, and time for the worker's last turn, before the window goes.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Button2 deactivates remote access; the pump gives the worker its last turn before the
        ' default instance is dropped and the row deleted.
        main.Button2.PerformClick()
        Pump(1000)
        Program.frmLorveraMain = Nothing
        Sql("DELETE FROM remote_access WHERE machine_id = @id")
    End Sub

    ''' <summary>Runs one statement on the tests' row (@id), with @value.</summary>
    Private Shared Function Sql(ByVal statement As String, Optional ByVal value As Object = Nothing) As Object
        ' Each call opens its own connection. ExecuteScalar returns the first column of the first
        ' row, so SELECT, UPDATE and DELETE all go through the same helper.
        Using conn As New MySqlConnection(Database)
            conn.Open()
            Dim command As New MySqlCommand(statement, conn)
            command.Parameters.AddWithValue("@id", MachineID)
            command.Parameters.AddWithValue("@value", value)
            Return command.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub TheSpeedSliderFollowsTheRowUntilDeactivate()
        ' The row's speed of 250 must reach the slider after Button1 activates, and the label
        ' shows a tenth of it, "25.0".
        Sql("UPDATE remote_access SET speed = @value WHERE machine_id = @id", 250)
        main.Button1.PerformClick()
        Assert.True(main.txtRemoteControlActive.Visible)
        Assert.True(PumpUntil(Function() main.Vel_Slider2.Value = 250))
        Assert.Equal("25.0", main.txtVelocity.Text)
        Assert.Equal("42", main.txtInuseMinutes.Text)

        ' The password the window sends must land in the row, and the clipboard must hold the
        ' username and password line.
        main.btnSendPWtoSQL.PerformClick()
        Assert.True(PumpUntil(Function() main.txtControlPassword.Text.Equals(Sql("SELECT password FROM remote_access WHERE machine_id = @id"))))
        Assert.Equal(main.txtControlUsername.Text, Sql("SELECT username FROM remote_access WHERE machine_id = @id"))
        Assert.Equal("Username: test   Password: " & main.txtControlPassword.Text, Clipboard.GetText())

        main.Button2.PerformClick()
        Pump(1000)
        ' After deactivating, the new speed of 400 must be ignored: both the SQL speed label and
        ' the slider stay at 250.
        Sql("UPDATE remote_access SET speed = @value WHERE machine_id = @id", 400)
        Pump(1500)
        Assert.Equal("250", main.txtSQLSpeed.Text)
        Assert.Equal(250, main.Vel_Slider2.Value)
    End Sub

    <Fact>
    Public Sub AnUnreachableDatabaseShowsInTheStatus()
        ' Only the port changes to 1; reflection puts the resulting string into the window's
        ' private myConnectionString field.
        Dim nowhere As New MySqlConnectionStringBuilder(Database) With {.Port = 1}
        GetType(frmLorveraMain).GetField("myConnectionString", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(main, nowhere.ConnectionString)
        main.Button1.PerformClick()
        ' The failure must show in the status text while the window stays open.
        Assert.True(PumpUntil(Function() main.txtSQLStatus.Text.StartsWith("Unable to connect")))
        Assert.True(main.Visible)
        main.Button2.PerformClick()
        ' Deactivating after the failure enables Button1 again.
        Assert.True(main.Button1.Enabled)
    End Sub
End Class
