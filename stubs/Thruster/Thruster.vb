' Stand-in for the thruster's controller, a device that is not here. socat makes a pty pair: one
' end is linked as /dev/ttyUSB<n> for Lorvera, the other is read and written here. It speaks the
' protocol chosen when it starts: 1 (STX, 12 characters, two checksum digits, ETX) or 2 (Modbus
' ASCII with LRC). It checks each checksum or LRC, moves toward the commanded position at the
' commanded speed, so that status reads "moving" and then "complete", keeps a palm switch that a
' person or a test presses and releases, and logs each command with its position.
Imports System.IO
Imports System.Text
Imports System.Threading

Public Class Thruster
    Implements IDisposable

    ''' <summary>Protocol 1 counts from the retracted end: 800 / 12 counts to a slider unit.</summary>
    Public Const CountsPerUnit As Double = 800 / 12
    ''' <summary>The controller's time to answer, so the reply follows the program's send.</summary>
    Private Const ReplyDelay As Integer = 5

    Private ReadOnly protocol As Integer
    Private ReadOnly portLink As String
    Private ReadOnly deviceLink As String
    Private ReadOnly socat As Process
    Private ReadOnly line As FileStream
    Private ReadOnly gate As New Object
    Private positionUnits As Double
    Private targetUnits As Double
    Private speedUnits As Double = 10
    Private lastUpdate As DateTime = DateTime.UtcNow
    Private ReadOnly targetLog As New List(Of Double)

    ''' <summary>Held down while True.</summary>
    Public Property PalmPressed As Boolean

    Public Sub New(ByVal portNumber As Integer, ByVal protocol As Integer)
        Me.protocol = protocol
        portLink = "/dev/ttyUSB" & portNumber
        deviceLink = Path.Combine(Path.GetTempPath(), "lorvera-thruster-" & portNumber)
        RemoveLinks()
        socat = Process.Start(New ProcessStartInfo("socat", String.Format("pty,raw,echo=0,link={0} pty,raw,echo=0,link={1}", portLink, deviceLink)) With {.UseShellExecute = False})
        Dim waited As Integer = 0
        Do Until File.Exists(portLink) AndAlso File.Exists(deviceLink)
            If waited > 5000 Then Throw New IOException("socat made no pty pair at " & portLink)
            Thread.Sleep(20)
            waited += 20
        Loop
        line = New FileStream(deviceLink, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Dim reader As New Thread(AddressOf Listen)
        reader.IsBackground = True
        reader.Start()
        Record("on " & portLink & ", protocol " & protocol)
    End Sub

    ''' <summary>Slider units from the retracted end.</summary>
    Public ReadOnly Property Position As Double
        Get
            SyncLock gate
                Advance()
                Return positionUnits
            End SyncLock
        End Get
    End Property

    ''' <summary>Slider units a second.</summary>
    Public ReadOnly Property Speed As Double
        Get
            Return speedUnits
        End Get
    End Property

    ''' <summary>Every position commanded so far, in slider units.</summary>
    Public Function Targets() As List(Of Double)
        SyncLock gate
            Return New List(Of Double)(targetLog)
        End SyncLock
    End Function

    Private Sub Advance()
        Dim now As DateTime = DateTime.UtcNow
        Dim reach As Double = speedUnits * (now - lastUpdate).TotalSeconds
        lastUpdate = now
        If Math.Abs(targetUnits - positionUnits) <= reach Then
            positionUnits = targetUnits
        Else
            positionUnits += Math.Sign(targetUnits - positionUnits) * reach
        End If
    End Sub

    Private Sub MoveTo(ByVal units As Double)
        targetUnits = units
        targetLog.Add(units)
    End Sub

    Private Sub Record(ByVal text As String)
        Console.WriteLine("{0:HH:mm:ss.fff} {1}  position {2:0.00}", DateTime.Now, text, positionUnits)
    End Sub

    Private Sub Listen()
        Dim frame As New StringBuilder
        Dim buffer(255) As Byte
        Try
            Do
                Dim count As Integer = line.Read(buffer, 0, buffer.Length)
                If count <= 0 Then Exit Do
                For index As Integer = 0 To count - 1
                    Dim c As Char = Chr(buffer(index))
                    If c = vbCr OrElse c = vbLf Then
                        If frame.Length > 0 Then Answer(frame.ToString())
                        frame.Clear()
                    Else
                        frame.Append(c)
                    End If
                Next
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Answer(ByVal frame As String)
        Dim reply As String
        SyncLock gate
            Advance()
            reply = If(protocol = 1, AnswerProtocol1(frame), AnswerProtocol2(frame))
            Record(frame.Replace(Chr(2), "<STX>").Replace(Chr(3), "<ETX>") & If(reply Is Nothing, "  ignored", ""))
        End SyncLock
        If reply Is Nothing Then Return
        Thread.Sleep(ReplyDelay)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(reply)
        line.Write(bytes, 0, bytes.Length)
        line.Flush()
    End Sub

    ''' <summary>
    ''' STX, a 12-character command, two checksum digits, ETX: "0a" moves to 65535 less the count
    ''' in characters 7 to 10, "0v" sets the speed in counts a second from characters 4 to 7, "0n"
    ''' reads the status. Every reply is the status: palm switch in character 9, "F" in character
    ''' 10 once the move is complete.
    ''' </summary>
    Private Function AnswerProtocol1(ByVal frame As String) As String
        If frame.Length <> 16 OrElse frame(0) <> Chr(2) OrElse frame(15) <> Chr(3) Then Return Nothing
        Dim command As String = frame.Substring(1, 12)
        If frame.Substring(13, 2) <> Checksum(command) Then Return Nothing
        Select Case command.Substring(0, 2)
            Case "0a"
                MoveTo((65535 - Convert.ToInt32(command.Substring(6, 4), 16)) / CountsPerUnit)
            Case "0v"
                speedUnits = Convert.ToInt32(command.Substring(3, 4), 16) / CountsPerUnit
            Case "0n"
            Case Else
                Return Nothing
        End Select
        Dim status As String = "0n" & CInt(65535 - positionUnits * CountsPerUnit).ToString("X4") & "00" &
            If(PalmPressed, "1", "0") & If(positionUnits = targetUnits, "F", "0") & "00"
        Return Chr(2) & status & Checksum(status) & Chr(3) & vbCrLf
    End Function

    ''' <summary>The low byte of Not(sum + 1), as the program's parse_data makes it.</summary>
    Private Shared Function Checksum(ByVal command As String) As String
        Dim sum As Integer = 0
        For Each c As Char In command
            sum += AscW(c)
        Next
        Return ((Not (sum + 1)) And &HFF).ToString("X2")
    End Function

    ''' <summary>
    ''' Modbus ASCII for slave 01: function 03 reads registers (9003 holds the palm switch, 9005
    ''' holds 8 once the move is complete), function 10 writes them (9900: position in hundredths
    ''' of a slider unit; 9904: speed in hundredths a second, then acceleration), function 05
    ''' writes a coil and is echoed.
    ''' </summary>
    Private Function AnswerProtocol2(ByVal frame As String) As String
        If frame.Length < 9 OrElse frame(0) <> ":"c OrElse frame.Length Mod 2 = 0 Then Return Nothing
        Dim body As String = frame.Substring(1, frame.Length - 3)
        If frame.Substring(frame.Length - 2) <> Lrc(body) OrElse Not body.StartsWith("01") Then Return Nothing
        Dim address As Integer = Convert.ToInt32(body.Substring(4, 4), 16)
        Select Case body.Substring(2, 2)
            Case "03"
                Dim count As Integer = Convert.ToInt32(body.Substring(8, 4), 16)
                Dim data As New StringBuilder("0103" & (count * 2).ToString("X2"))
                For register As Integer = address To address + count - 1
                    Dim value As Integer = 0
                    If register = &H9003 AndAlso PalmPressed Then value = 1
                    If register = &H9005 AndAlso positionUnits = targetUnits Then value = 8
                    data.Append(value.ToString("X4"))
                Next
                Return ":" & data.ToString() & Lrc(data.ToString()) & vbCrLf
            Case "10"
                Dim value As Long = Convert.ToInt64(body.Substring(14, 8), 16)
                If address = &H9900 Then MoveTo(value / 100)
                If address = &H9904 Then speedUnits = value / 100
                Return ":" & body.Substring(0, 12) & Lrc(body.Substring(0, 12)) & vbCrLf
            Case "05"
                Return ":" & body & Lrc(body) & vbCrLf
        End Select
        Return Nothing
    End Function

    Private Shared Function Lrc(ByVal body As String) As String
        Dim sum As Integer = 0
        For index As Integer = 0 To body.Length - 2 Step 2
            sum += Convert.ToInt32(body.Substring(index, 2), 16)
        Next
        Return ((-sum) And &HFF).ToString("X2")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not socat.HasExited Then socat.Kill()
        socat.WaitForExit()
        line.Dispose()
        RemoveLinks()
    End Sub

    ''' <summary>Links left by a stand-in that did not end cleanly would take the new pair's place.</summary>
    Private Sub RemoveLinks()
        For Each link As String In {portLink, deviceLink}
            If File.Exists(link) Then File.Delete(link)
        Next
    End Sub
End Class

Module Program
    ''' <summary>
    ''' Thruster.exe [n] [protocol]: the stand-in on /dev/ttyUSB&lt;n&gt; (0 unless given), speaking
    ''' protocol 1 or 2 (1 unless given). Type p to press the palm switch, r to release it, q to quit.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim portNumber As Integer = If(args.Length > 0, CInt(args(0)), 0)
        Dim protocol As Integer = If(args.Length > 1, CInt(args(1)), 1)
        Using device As New Thruster(portNumber, protocol)
            Console.WriteLine("p presses the palm switch, r releases it, q quits")
            Do
                Dim typed As String = Console.ReadLine()
                If typed Is Nothing Then Thread.Sleep(Timeout.Infinite)
                Select Case typed.Trim().ToLowerInvariant()
                    Case "p"
                        device.PalmPressed = True
                    Case "r"
                        device.PalmPressed = False
                    Case "q"
                        Exit Do
                End Select
            Loop
        End Using
    End Sub
End Module
