' Handles serial traffic with the Lorvera device for the main form. send writes a CRLF-terminated
' command and blocks until it has drained. receive then waits up to 0.07 s for a reply of more
' than 15 bytes and stores it in the shared response field. set_low_vel builds a frame, sends it
' and calls receive, so send must come before receive. receive counts consecutive failures in
' error_count; a reply without Chr(3) or ':', or more than 50 timeouts in a row, closes the port,
' stops the auto and palm timers and resets the connection controls on this form and the programs
' form.
Imports System               'need to use "Timer"



Partial Class frmLorveraMain
    Inherits System.Windows.Forms.Form

    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label15 As System.Windows.Forms.Label

    ''' <summary>
    ''' Discards pending input before writing, so leftover bytes are not read back as the reply to
    ''' this command.
    ''' </summary>
    Sub send(ByRef COMMANDSTRING As String)


        On Error Resume Next

        If Err.Number <> 0 Then

            MsgBox("COMPORT: not available. Change the CommPort property to another port.")

        Else

            ' A closed port makes the call a silent no-op, so a caller that then calls receive
            ' sees only its timeout.
            If myComPort.IsOpen = False Then
                Exit Sub
            End If
            myComPort.DiscardInBuffer()
            myComPort.Write(COMMANDSTRING + ControlChars.CrLf)

            ' Blocks until the output buffer has drained, so the reply window in receive starts
            ' after the whole command has gone out. It stops waiting if the port closes or fails.
            Do While (myComPort.BytesToWrite > 0)
                If myComPort.IsOpen = False Or Err.Number <> 0 Then
                    Exit Do
                End If
            Loop

        End If

    End Sub


    ''' <summary>
    ''' True while the serial port is open.
    ''' </summary>
    Private Function port_open() As Boolean
        Return myComPort IsNot Nothing AndAlso myComPort.IsOpen
    End Function

    ''' <summary>
    ''' Frames a protocol 1 command with parse_data and sends the frame.
    ''' </summary>
    Sub parse_n_send(ByVal command As String)
        parse_data(command)
        send(parsed_data)
    End Sub

    ''' <summary>
    ''' The protocol 2 counterpart of the fixed protocol 1 frame "0v2035200010": velocity &H352 is
    ''' slider 34 (&H352 / 25), written here as 34 * 60 = &H7F8 to 9904, with acceleration 1.
    ''' </summary>
    Sub set_low_vel()
        Dim low_velocity As String = "011099040003" & "06" & "000007F8" & "0001"
        ' The frame is ':' plus the hex payload plus Calculate_LRC computed over the payload
        ' alone, and receive is called at once so the reply window starts right after the write.
        send(":" & low_velocity & Calculate_LRC(low_velocity))
        receive()
    End Sub

    ''' <summary>
    ''' Leaves the reply in the shared response field; on a timeout or a bad reply it sets response
    ''' to twelve '0' characters instead.
    ''' </summary>
    Sub receive()
        Dim rtn As String
        On Error Resume Next
        If Err.Number <> 0 Then
            MsgBox("COMPORT: not available. Change the CommPort property to another port.")
        Else
            myComPort.DiscardInBuffer()
            response = ""

            Dim TimeOut As Object
            ' The window is 70 ms, measured from starttime through seconds_since.
            TimeOut = 0.07 'waiting TimeOut seconds for new inputs

            Dim starttime As Object = Timer

            Text3.Text = Timer


            While seconds_since(starttime) < TimeOut
                ' Nothing is read until more than 15 bytes are buffered, so a shorter reply that
                ' arrives within the window still counts as a timeout; ReadExisting then takes
                ' everything buffered at once.
                If myComPort.BytesToRead > 15 Then
                    rtn = myComPort.ReadExisting()
                    ' InStr returns a position or 0, and Or-ing the two positions gives a nonzero
                    ' value when either marker appears: for ":0110..." it is 1 Or 0 = 1, so the
                    ' reply is accepted; for text with neither marker it is 0 Or 0 = 0.
                    If (InStr(rtn, Chr(3)) Or InStr(rtn, ":")) Then
                        response = rtn
                        error_count = 0
                        txtErrorCount.Text = error_count
                        Exit While
                    Else
                        ' A buffered reply with neither marker disconnects at once, whereas
                        ' timeouts only disconnect after more than 50 in a row.
                        response = "000000000000"
                        error_count = error_count + 1
                        txtErrorCount.Text = error_count

                        tmrAutomode.Enabled = False

                        tmrPalmControl.Enabled = False

                        If myComPort.IsOpen Then
                            myComPort.Close()
                        End If

                        txtCycles_per_min.Text = "error parsing data"
                        lblConnectionStatus(0).Text = "Lorvera Not Connected"


                        lblConnectionStatus(1).Text = "LORVERA NOT FOUND - STATUS = " & ftid_Status
                        lblConnectionStatus(2).Text = "CHECK POWER AND CABLE"
                        lblConnectionStatus(3).Text = "LORVERA NOT CONNECTED"

                        'LORVERA DUPLICHECH IN PROGRAMS FORM

                        frmLorveraPrograms.lblConnectionStatus(0).Text = "Lorvera Not Connected"


                        cmdConnect.Text = "Scan for Lorvera"

                        tmrAutomode.Enabled = False

                        tmrPalmControl.Enabled = False

                        btnStart.Enabled = False
                        btnRun.Enabled = False
                        btnStop.Visible = False
                        btnStop2.Enabled = False


                        connectionLED.Visible = False


                    End If
                End If
            End While


            ' Each window that ends without an accepted reply adds one, so the 51st consecutive
            ' timeout, at least 51 × 0.07 = 3.57 s of waiting, closes the port.
            If seconds_since(starttime) >= TimeOut Then
                error_count = error_count + 1
                txtErrorCount.Text = error_count
                response = "000000000000"
                If error_count > 50 Then

                    txtCycles_per_min.Text = "error count exceeded"

                    If myComPort.IsOpen Then
                        myComPort.Close()
                    End If

                    lblConnectionStatus(0).Text = "Lorvera Not Connected"
                    lblConnectionStatus(2).Text = "THRUSTER NOT RESPONDING" & ftid_Status
                    lblConnectionStatus(3).Text = "CHECK POWER TO LORVERA"

                    'LORVERA DUPLICHECH IN PROGRAMS FORM

                    frmLorveraPrograms.lblConnectionStatus(0).Text = "Lorvera Not Connected"


                    cmdConnect.Text = "Scan for Lorvera"

                    tmrAutomode.Enabled = False

                    tmrPalmControl.Enabled = False

                    btnStart.Enabled = False
                    btnRun.Enabled = False
                    btnStop.Visible = False
                    btnStop2.Enabled = False
                    connectionLED.Visible = False

                End If

            Else
                ' An accepted reply clears the count, so only consecutive failures lead to a
                ' disconnect.
                error_count = 0
                txtErrorCount.Text = error_count
            End If
        End If


    End Sub



End Class
