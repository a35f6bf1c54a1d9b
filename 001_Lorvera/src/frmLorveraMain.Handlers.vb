' Drives a thruster over a serial port in one of two frame protocols, which Connect detects and
' stores in comm_type. Slider handlers turn the depth, retract (pullback), speed and acceleration
' settings into ready-built frames kept in shared fields such as parsed_position_hex,
' parsed_pullback_position_hex and velocity_hex. velocity_changed_flag marks a speed frame that
' still has to be sent. While idle, tmrPalmControl holds the retract position and reads the input;
' during a run, tmrAutomode steps a stroke cycle through step_segment 1 to 4, and Run, Stop,
' Connect and the program panel switch between these timers. A background thread polls a MySQL row
' and feeds remote speed back through Invoke and tmrSQLGetData.
Partial Friend Class frmLorveraMain
    Inherits System.Windows.Forms.Form
#Region "Declarations"

    ''' <summary>
    ''' The worker thread passes this signature to Invoke so that SetText_speed,
    ''' SetText_inuse_minutes and the status lambda run on the window's thread.
    ''' </summary>
    Public Delegate Sub SetTextCallback(ByVal text As String)

    ''' <summary>
    ''' Grows by one "index, serial, chip ID" line each time tmr_record_usb_hardware sees a
    ''' different chip.
    ''' </summary>
    Public WithEvents txt_recorded_hardware As System.Windows.Forms.TextBox
    Public WithEvents LoggerList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The text is incremented as a number after each record, so it has to stay numeric.
    ''' </summary>
    Public WithEvents txt_serial_number As System.Windows.Forms.TextBox
    Public WithEvents txt_index_number As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows the protocol 1 retract count in hex each time that count is rebuilt.
    ''' </summary>
    Public WithEvents Text4 As System.Windows.Forms.TextBox

#End Region
#Region "Form Events"
    ''' <summary>
    ''' The labels from the sliders' starting values, before any slider moves.
    ''' </summary>
    Private Sub frmLorveraMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Positions are shown divided by 25.4 with two decimals, speed divided by 10, and
        ' acceleration as is. For example, a slider value of 254 shows 10.00.
        txtMaxPosition.Text = Format(Max_Pos_Slider.Value / 25.4, "###0.00")
        txtPosition.Text = Format(Pos_Slider1.Value / 25.4, "###0.00")
        txtPullbackPosition.Text = Format(pullback_pos_slider.Value / 25.4, "###0.00")
        txtVelocity.Text = Format(Vel_Slider2.Value / 10, "###0.0")
        txtAccel.Text = Format(Accel_Slider3.Value, "###0.0")
        ' Starting at step 1 makes the first run begin with the retract stroke.
        step_segment = 1
    End Sub
    ''' <summary>
    ''' CONNECT: tries each serial port with a protocol 1 status read, then a protocol 2 one, and
    ''' stays on the first port that answers; the palm timer then holds the retract position.
    ''' </summary>
    Private Sub btnConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConn.Click, cmdConnect.Click
        ' All three timers stop first, so that no tick sends on the port while it is being closed
        ' and replaced.
        tmrAutomode.Enabled = False
        tmrPalmControl.Enabled = False
        Timer1.Enabled = False
        If port_open() Then myComPort.Close()
        ' The palm timer acts only once system_initialized is True, and comm_type 0 means no
        ' protocol has been found yet.
        system_initialized = False
        comm_type = 0
        ' The protocol 1 status frame is built once here; run mode polls with status_string_hex in
        ' steps 2 and 4.
        parse_data("0n0000000000")
        status_string_hex = parsed_data
        ' Ports are tried in the order GetPortNames returns them, each at 9600 baud with the other
        ' settings left at their defaults.
        For Each portName As String In System.IO.Ports.SerialPort.GetPortNames()
            myComPort = New System.IO.Ports.SerialPort(portName, 9600)
            Try
                myComPort.Open()
            Catch ex As Exception
                ' A port that fails to open, for example because it is in use, is skipped without
                ' any frame being sent.
                Continue For
            End Try
            error_count = 0
            send(status_string_hex)
            receive()
            ' Protocol 1 is accepted when the reply holds Chr(3) anywhere. InStr returns its
            ' position, and any nonzero position counts as True.
            If InStr(response, Chr(3)) Then
                comm_type = 1
                Exit For
            End If
            ' The second frame is tried on the same port only after the protocol 1 test fails. A
            ' reply containing ":" selects protocol 2.
            send(":01039003000267")
            receive()
            If InStr(response, ":") Then
                comm_type = 2
                Exit For
            End If
            ' A port that gave neither answer is closed before the next one is tried. On success
            ' the loop exits with the port still open in myComPort.
            If port_open() Then myComPort.Close()
        Next
        connectionLED.Visible = comm_type <> 0
        ' When no port answered, the method stops here with Run, Start and the palm timer still
        ' off. The status shown is the last value the hardware timer stored.
        If comm_type = 0 Then
            lblConnectionStatus(0).Text = "Lorvera Not Connected"
            lblConnectionStatus(1).Text = "LORVERA NOT FOUND - STATUS = " & ftid_Status
            lblConnectionStatus(2).Text = "CHECK POWER AND CABLE"
            lblConnectionStatus(3).Text = "LORVERA NOT CONNECTED"
            frmLorveraPrograms.lblConnectionStatus(0).Text = "Lorvera Not Connected"
            Exit Sub
        End If
        txtPortNum.Text = myComPort.PortName
        lblConnectionStatus(0).Text = "Lorvera Connected"
        lblConnectionStatus(1).Text = "LORVERA FOUND ON " & myComPort.PortName
        lblConnectionStatus(2).Text = "PROTOCOL " & comm_type
        lblConnectionStatus(3).Text = "LORVERA CONNECTED"
        frmLorveraPrograms.lblConnectionStatus(0).Text = "Lorvera Connected"
        ' The frames of the speed and depth sliders, in the protocol found.
        Call Accel_Slider3_Scroll(btnConn, e)
        Call Vel_Slider2_scroll(btnConn, e)
        ' parsed_position_hex has to exist before step 3 of a protocol 1 run sends it.
        set_depth_frame()
        system_initialized = True
        btnRun.Enabled = True
        btnStart.Enabled = True
        ' The palm timer starts last, after system_initialized is set, so its first tick already
        ' sees a complete state.
        tmrPalmControl.Enabled = True
    End Sub
    ''' <summary>
    ''' The protocol 1 depth frame that the run sends: the position counts down from 65535, 800 / 12
    ''' counts to a slider unit.
    ''' </summary>
    Private Sub set_depth_frame()
        ' A larger slider value gives a smaller count. For example, value 12 gives 12*800/12 =
        ' 800, then 65535 - 800 = 64735, which is "FCDF", so the frame body is "0aFFFFFCDF00". A
        ' value of 0 gives FFFF.
        position_hex = "0aFFFF" & Hex(65535 - (Pos_Slider1.Value * 800) / 12) & "00"
        parse_data(position_hex)
        parsed_position_hex = parsed_data
    End Sub
    Private Sub Pos_Slider1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pos_Slider1.Scroll
        ' Depth is clamped to the maximum before the frame is built, so neither the display nor
        ' the frame ever exceeds it.
        If Pos_Slider1.Value > Max_Pos_Slider.Value Then
            Pos_Slider1.Value = Max_Pos_Slider.Value
        End If
        txtPosition.Text = Format((Pos_Slider1.Value) / 25.4, "###0.00")
        set_depth_frame()
        ' Outside Run Mode the thruster moves to the depth; the run takes it on its next stroke.
        If tmrAutomode.Enabled = False And port_open() Then
            If comm_type = 1 Then
                send(parsed_position_hex)
            Else
                ' Protocol 2 depth is the slider value times 100, written as at least four hex
                ' digits. For example, 120 gives 12000, which is "2EE0". The frame is ":" plus the
                ' body plus Calculate_LRC of the body.
                position_hex = "011099000002" & "04" & "0000" & (Pos_Slider1.Value * 100).ToString("X4")
                send(":" & position_hex & Calculate_LRC(position_hex))
            End If
            receive()
        End If
    End Sub
    ''' <summary>
    ''' While the depth slider is held, the palm timer leaves the thruster at the depth.
    ''' </summary>
    Private Sub Pos_Slider1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pos_Slider1.MouseDown
        ' The flag stops the palm timer from resending the retract position on each tick, so the
        ' thruster stays at the depth sent by Scroll. After MouseUp, the next palm tick sends the
        ' retract position again.
        position_slider_mousedown_flag = True
        If tmrAutomode.Enabled = False Then
            lblDepthSettingWarning.Text = "Warning! Thruster now moving to depth setting, when released, thruster will move to retracted stroke position"
        Else
            lblDepthSettingWarning.Text = "Warning! New depth setting takes effect on the next stroke in Run Mode"
        End If
        lblDepthSettingWarning.Visible = True
    End Sub
    Private Sub Pos_Slider1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pos_Slider1.MouseUp
        position_slider_mousedown_flag = False
        lblDepthSettingWarning.Visible = False
    End Sub
    ''' <summary>
    ''' RUN: the palm timer hands the thruster to the stroke cycle of tmrAutomode from its first
    ''' step, and Timer1 shows the cycles a minute.
    ''' </summary>
    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click, btnStart.Click
        ' The palm timer is switched off so that only tmrAutomode uses the port during the run.
        tmrPalmControl.Enabled = False
        ' The speed frame from this window's sliders, which a played program may have replaced.
        Call Accel_Slider3_Scroll(btnRun, e)
        Call Vel_Slider2_scroll(btnRun, e)
        ' The cycle always restarts at step 1, and the per-tick stroke count starts from zero.
        step_segment = 1
        cycles_per_min = 0
        tmrAutomode.Enabled = True
        Timer1.Enabled = True
        btnRun.Enabled = False
        btnStart.Enabled = False
        btnStop2.Enabled = True
        btnStop.Visible = True
        playActive.Visible = True
        stopLED.Visible = False
    End Sub
    ''' <summary>
    ''' EXIT: stops the motion at the retract position, closes the port and ends the program.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Stop ends the run and sends the retract position. When the port is open, Stop also turns
        ' the palm timer back on, which is why it is disabled again here before the port closes.
        Call btnStop_Click(btnExit, e)
        tmrPalmControl.Enabled = False
        If port_open() Then myComPort.Close()
        Me.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Shows the strokes counted since the last tick multiplied by six, then restarts the
        ' count. For example, 5 strokes show as 30.
        txtCycles_per_min.Text = cycles_per_min * 6
        cycles_per_min = 0
    End Sub
    Private Sub tmrPalmControl_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrPalmControl.Tick
        ' Any failing statement is skipped and the tick carries on. A failure is counted once at
        ' the end through Err.
        On Error Resume Next

        If system_initialized = True Then
            If comm_type = 1 Then
                ' The protocol 1 speed frame goes out only once per change, because the flag is
                ' cleared before sending.
                If velocity_changed_flag = 1 Then
                    velocity_changed_flag = 0
                    parse_n_send(velocity_hex)
                    receive()
                End If

                If system_initialized = True And position_slider_mousedown_flag = False Then

                    ' The retract target is depth minus pullback, and a zero or negative gap gives
                    ' FFFF. For example, depth 120 and pullback 60 give 60*800/12 = 4000, then
                    ' 61535, which is "F05F".
                    If Pos_Slider1.Value - pullback_pos_slider.Value > 0 Then
                        raw = 65535 - (((Pos_Slider1.Value - pullback_pos_slider.Value) * 800) / 12)
                    Else
                        raw = 65535
                    End If
                    Text4.Text = Hex(raw)
                    position_hex = "0aFFFF" & Hex(raw) & "00"

                    parse_data(position_hex)
                    parsed_pullback_position_hex = parsed_data
                    receive()
                    ' Every idle tick resets the step to 1 and clears inhibit_flag, so a later run
                    ' starts at the retract step with inhibit off.
                    step_segment = 1
                    inhibit_flag = False

                    COMMANDSTRING = parsed_pullback_position_hex
                    ' While idle and while the depth slider is not held, the retract frame is
                    ' resent on every tick.
                    send(COMMANDSTRING)
                    receive()
                End If
                parse_n_send("0n0000000000")     'read home switch status
                receive()
                ' The reply must be longer than 11 characters. The input is read at character 10
                ' (counting from 1) in protocol 1 and at character 11 in protocol 2.
                If Len(response) > 11 Then
                    If Mid(response, 10, 1) = "1" Then
                        Check1(0).CheckState = 1
                        ' The input must read on for two ticks in a row (debounce above 1) before
                        ' inhibit_flag is set from the label. It becomes True if the label is
                        ' hidden and False if the label is shown.
                        debounce = debounce + 1
                        If debounce > 1 Then
                            If lblInhibitActive.Visible = True Then
                                inhibit_flag = False
                            Else
                                inhibit_flag = True
                            End If

                        End If
                    Else

                        ' A reading of off resets debounce and makes the label mirror
                        ' inhibit_flag.
                        debounce = 0
                        If inhibit_flag = False Then
                            lblInhibitActive.Visible = False
                        Else
                            lblInhibitActive.Visible = True
                        End If

                        Check1(0).CheckState = 0

                    End If
                End If


            Else
                If velocity_changed_flag = 1 Then
                    velocity_changed_flag = 0
                    ' The protocol 2 speed frame already carries ":" and its LRC, so it goes
                    ' through send rather than parse_n_send.
                    send(velocity_hex)
                    receive()
                End If

                If system_initialized = True And position_slider_mousedown_flag = False Then
                    Dim final_val As Integer
                    ' The retract target is (depth - pullback) * 100, floored at 0. For example,
                    ' 120 - 60 gives 6000, which is "1770".
                    final_val = (Pos_Slider1.Value - pullback_pos_slider.Value) * 100
                    If final_val < 0 Then   'if the final_val comes up negative then go to full retract. 
                        final_val = 0
                    End If
                    position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                    COMMANDSTRING = ":" & position_hex & Calculate_LRC(position_hex)
                    send(COMMANDSTRING)
                    receive()
                    step_segment = 1
                    inhibit_flag = False

                End If


                COMMANDSTRING = "010390030002" 'read home switch status
                ' The input read is framed like the position frames, with ":" and Calculate_LRC of
                ' the body.
                send(":" & COMMANDSTRING & Calculate_LRC(COMMANDSTRING))
                receive()
                If Len(response) > 11 Then
                    If Mid(response, 11, 1) = "1" Then
                        Check1(0).CheckState = 1
                        debounce = debounce + 1
                        If debounce > 1 Then
                            If lblInhibitActive.Visible = True Then
                                inhibit_flag = False
                            Else
                                inhibit_flag = True
                            End If

                        End If
                    Else

                        debounce = 0
                        If inhibit_flag = False Then
                            lblInhibitActive.Visible = False
                        Else
                            lblInhibitActive.Visible = True
                        End If

                        Check1(0).CheckState = 0

                    End If
                End If
            End If
        End If
        ' The label text is treated as a number, and one is added for each tick that raised an
        ' error.
        If Err.Number <> 0 Then
            lblErrors.Text = lblErrors.Text + 1
        End If
    End Sub
    Private Sub tmrAutomode_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrAutomode.Tick
        ' holdvel is the number of seconds to wait before a changed speed frame is sent.
        Dim holdvel As Double = 0
        On Error Resume Next
        Dim wait_start As Object
        If comm_type = 1 Then
            ' Protocol 1 resends the speed frame at the start of every tick, whatever the step.
            parse_n_send(velocity_hex)
            receive()

            If inhibit_flag = False Then
                ' The steps are separate Ifs rather than ElseIf, so one tick can pass through
                ' several of them. For example, step 2 seeing "F" sends the depth frame of step 3
                ' in the same tick.
                If step_segment = 1 Then   'get the remote moving by setting the velocity
                    If velocity_changed_flag = 1 Then
                        velocity_changed_flag = 0
                        ' With acceleration below 15 the tick waits 0.1 s, and below 3 it waits
                        ' 0.2 s. At 15 or more there is no wait. The loop spins on the window's
                        ' thread until seconds_since(wait_start) reaches holdvel.
                        If Accel_Slider3.Value < 15 Then
                            holdvel = 0.1
                            If Accel_Slider3.Value < 3 Then
                                holdvel = 0.2
                            End If
                            wait_start = Timer
                            Do While seconds_since(wait_start) < holdvel
                                'do nothing!
                            Loop
                        End If
                        parse_n_send(velocity_hex)
                        receive()
                    Else
                        ' When no speed change is pending, step 1 sends the retract frame and
                        ' moves on to waiting.
                        COMMANDSTRING = parsed_pullback_position_hex
                        send(COMMANDSTRING)
                        receive()
                        step_segment = 2
                    End If
                End If
                ' The step stays at 2 until character 11 of the status reply is "F".
                If step_segment = 2 Then  'check thruster until it is at zero speed
                    COMMANDSTRING = status_string_hex
                    send(COMMANDSTRING)
                    receive()
                    If Mid(response, 11, 1) = "F" Then
                        step_segment = 3
                    End If
                End If

                ' Sends the frame built by set_depth_frame, which the depth slider handlers keep
                ' current.
                If step_segment = 3 Then
                    COMMANDSTRING = parsed_position_hex
                    send(COMMANDSTRING)
                    receive()
                    step_segment = 4
                End If

                If step_segment = 4 Then
                    COMMANDSTRING = status_string_hex
                    send(COMMANDSTRING)
                    receive()
                    ' Each completed out-and-back cycle adds one to the count that Timer1 shows.
                    If Mid(response, 11, 1) = "F" Then
                        step_segment = 1
                        cycles_per_min = cycles_per_min + 1
                    End If
                End If

            End If


            ' There is no separate input read here; the bit is taken from whichever reply arrived
            ' last in this tick, which needs a length above 10.
            If Len(response) > 10 Then
                If Mid(response, 10, 1) = "1" Then
                    Check1(0).CheckState = 1
                    debounce = debounce + 1
                    ' Inhibit toggles once per press, because the label changes only on release.
                    ' When a press turns inhibit on, the retract frame is sent and the step set to
                    ' 2. With inhibit True the step chain is skipped, so the thruster waits
                    ' retracted until the next press clears inhibit and polling resumes at step 2.
                    If debounce > 1 Then
                        If lblInhibitActive.Visible = True Then
                            inhibit_flag = False
                        Else
                            inhibit_flag = True
                            COMMANDSTRING = parsed_pullback_position_hex
                            send(COMMANDSTRING)
                            receive()
                            step_segment = 2
                        End If

                    End If
                Else

                    ' On release, the label mirrors inhibit_flag, which the next press reads in
                    ' order to flip it.
                    debounce = 0
                    If inhibit_flag = False Then
                        lblInhibitActive.Visible = False
                    Else
                        lblInhibitActive.Visible = True
                    End If
                    Check1(0).CheckState = 0

                End If
            End If


        End If
        ' Unlike protocol 1, protocol 2 sends the speed frame only when it has changed.
        If comm_type = 2 Then
            Dim final_val As Integer
            If inhibit_flag = False Then
                If step_segment = 1 Then   'get the remote moving by setting the velocity
                    If velocity_changed_flag = 1 Then
                        velocity_changed_flag = 0
                        If Accel_Slider3.Value < 15 Then
                            holdvel = 0.1
                            If Accel_Slider3.Value < 3 Then
                                holdvel = 0.2
                            End If
                            wait_start = Timer
                            Do While seconds_since(wait_start) < holdvel
                                'do nothing!
                            Loop
                        End If
                        COMMANDSTRING = velocity_hex
                        send(COMMANDSTRING)
                        receive()
                    Else
                        ' Uses the same retract calculation as the palm timer, recomputed from the
                        ' sliders on each stroke.
                        final_val = (Pos_Slider1.Value - pullback_pos_slider.Value) * 100
                        If final_val < 0 Then   'if the final_val comes up negative then go to full retract. 
                            final_val = 0
                        End If
                        position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                        COMMANDSTRING = ":" & position_hex & Calculate_LRC(position_hex)

                        send(COMMANDSTRING)
                        receive()
                        step_segment = 2
                    End If
                End If
                ' Step 2 polls with its own status frame, and the wait ends when character 11 is
                ' "8" or "9".
                If step_segment = 2 Then  'check thruster until it is at zero speed
                    COMMANDSTRING = ":01039005000265"
                    send(COMMANDSTRING)
                    receive()

                    If Mid(response, 11, 1) = "8" Or Mid(response, 11, 1) = "9" Then
                        step_segment = 3
                    End If
                End If

                If step_segment = 3 Then
                    ' Depth is read straight from the slider on every stroke, so a new depth takes
                    ' effect on the next stroke without rebuilding a stored frame.
                    final_val = (Pos_Slider1.Value) * 100
                    If final_val < 0 Then   'if the final_val comes up negative then go to full retract. 
                        final_val = 0
                    End If
                    position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                    COMMANDSTRING = ":" & position_hex & Calculate_LRC(position_hex)
                    send(COMMANDSTRING)
                    receive()
                    step_segment = 4
                End If

                If step_segment = 4 Then
                    COMMANDSTRING = ":01039005000265"
                    send(COMMANDSTRING)

                    receive()

                    If Mid(response, 11, 1) = "8" Or Mid(response, 11, 1) = "9" Then
                        step_segment = 1
                        cycles_per_min = cycles_per_min + 1
                    End If
                End If

            End If
            ' The input is read with a dedicated frame on every tick, including ticks spent
            ' inhibited, at character 11.
            COMMANDSTRING = ":01039003000267"
            send(COMMANDSTRING)
            receive()
            If Len(response) > 10 Then
                If Mid(response, 11, 1) = "1" Then
                    Check1(0).CheckState = 1
                    debounce = debounce + 1
                    If debounce > 1 Then
                        If lblInhibitActive.Visible = True Then
                            inhibit_flag = False
                        Else
                            inhibit_flag = True
                            ' Entering inhibit first sends a fixed frame and sleeps briefly, then
                            ' sends the retract target and waits at step 2.
                            COMMANDSTRING = ":0105042CFF00CB"
                            send(COMMANDSTRING)
                            receive()
                            Sleep(1)
                            final_val = (Pos_Slider1.Value - pullback_pos_slider.Value) * 100
                            If final_val < 0 Then   'if the final_val comes up negative then go to full retract. 
                                final_val = 0
                            End If
                            position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                            COMMANDSTRING = ":" & position_hex & Calculate_LRC(position_hex)

                            send(COMMANDSTRING)
                            receive()
                            step_segment = 2
                        End If

                    End If
                Else

                    debounce = 0
                    If inhibit_flag = False Then
                        lblInhibitActive.Visible = False
                    Else
                        lblInhibitActive.Visible = True
                    End If

                    Check1(0).CheckState = 0

                End If
            End If


        End If
        If Err.Number <> 0 Then
            lblErrors.Text = lblErrors.Text + 1
        End If

    End Sub
    Private Sub Toolbar1_ButtonClick(ByVal Button As System.Windows.Forms.ToolStripButton)

    End Sub
    ''' <summary>
    ''' Runs independently of the serial port. A status other than FTID_SUCCESS records nothing, but
    ''' the value stays in ftid_Status for Connect's message.
    ''' </summary>
    Private Sub tmr_record_usb_hardware_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmr_record_usb_hardware.Tick
        'Verify that there is an FTDI USB-RS422 connection
        ftid_Status = FTID_GetDeviceChipID(0, ChipID)
        If ftid_Status <> FTID_SUCCESS Then

            'Board is disconnected

            Exit Sub
        End If
        ' A record is made only when the chip ID differs from the last one seen. For example,
        ' boards A, B, A in turn give three records, while A left connected gives one.
        If LastChipID = ChipID Then
            'Board is still the same, no changes
        Else
            'Board is a new board
            LoggerList.Items.Add(txt_index_number.Text & ", " & txt_serial_number.Text & ", " & ChipID)
            txt_recorded_hardware.Text = txt_recorded_hardware.Text & txt_index_number.Text & ", " & txt_serial_number.Text & ", " & ChipID & vbCrLf
            ' Text plus 1 is evaluated as numeric addition, so "7" becomes 8.
            txt_index_number.Text = txt_index_number.Text + 1
            txt_serial_number.Text = txt_serial_number.Text + 1
            LastChipID = ChipID
        End If
    End Sub
    Private Sub txt_start_serial_number_Change()

    End Sub
    Private Sub Vel_Slider2_scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Vel_Slider2.Scroll
        txtVelocity.Text = Microsoft.VisualBasic.Compatibility.VB6.Format((Vel_Slider2.Value / 10), "###0.0")
        txt_Velocity(0).Text = Vel_Slider2.Value
        Dim velocity_raw As Short
        Dim final_val As Integer
        ' The protocol 1 raw speed is value*300/12, which is value*25. For example, 40 gives 1000,
        ' padded to "03E8", so velocity_hex becomes "0v2" + "03E8" + accel + "0". CShort throws
        ' OverflowException above 32767.
        velocity_raw = CShort(Vel_Slider2.Value * 300 / 12)
        final_val = Pos_Slider1.Value * 100

        Dim TempString As String
        Dim i As Object

        If comm_type = 1 Then
            TempString = Hex(velocity_raw)

            ' Left-pads the hex with zeros to four digits; a longer string is left unchanged.
            For i = Len(TempString) + 1 To 4
                TempString = "0" & TempString
            Next i
            velocity = TempString
            velocity_hex = "0v2" & velocity & accel & "0"
            velocity_changed_flag = 1
        Else
            ' Protocol 2 writes speed times 60 as eight hex digits and acceleration times 0.6,
            ' rounded to a whole number, as four. For example, speed 40 and acceleration 50 give
            ' "00000960" and "001E".
            Dim velValue As Integer = Vel_Slider2.Value * 60
            Dim accelValue As Integer = Accel_Slider3.Value * 0.6
            velocity = "011099040003" & "06" & velValue.ToString("X8") & accelValue.ToString("X4")

            velocity_hex = ":" & velocity & Calculate_LRC(velocity)

            velocity_changed_flag = 1
        End If

    End Sub
    Private Sub connectionLED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connectionLED.Click

    End Sub
    Private Sub Max_Pos_Slider_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max_Pos_Slider.Scroll
        ' Clamps depth to the new maximum and rebuilds the protocol 1 depth frame, but sends
        ' nothing.
        txtMaxPosition.Text = Format((Max_Pos_Slider.Value / 25.4), "###0.00")
        If Pos_Slider1.Value > Max_Pos_Slider.Value Then
            Pos_Slider1.Value = Max_Pos_Slider.Value
        End If
        txtPosition.Text = Format((Pos_Slider1.Value) / 25.4, "###0.00")
        set_depth_frame()


    End Sub
    Private Sub Accel_Slider3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Accel_Slider3.Scroll
        Dim TempString As String
        Dim accel_raw As Short
        Dim i As Object
        If comm_type = 1 Then
            txtAccel.Text = Format(Accel_Slider3.Value, "###0.0")
            txt_accel(0).Text = Accel_Slider3.Value
            ' Raw acceleration is value*0.01*5883.99/12, rounded by CShort. For example, 50 gives
            ' 245.17, then 245, which is "00F5".
            accel_raw = CShort(Accel_Slider3.Value * 0.01 * 5883.99 / 12)
            TempString = Hex(accel_raw)

            For i = Len(TempString) + 1 To 4
                TempString = "0" & TempString
            Next i
            accel = TempString
            ' The frame is rebuilt with the stored velocity string, so both halves of the frame
            ' reflect the most recent handler runs.
            velocity_hex = "0v2" & velocity & accel & "0"
            velocity_changed_flag = 1
        Else

            txtAccel.Text = Format(Accel_Slider3.Value, "###0.0")
            txt_accel(0).Text = Accel_Slider3.Value
            Dim velValue As Integer = Vel_Slider2.Value * 60
            Dim accelValue As Integer = Accel_Slider3.Value * 0.6
            ' TextBox1 shows the protocol 2 acceleration value before it is written as hex.
            TextBox1.Text = accelValue
            velocity = "011099040003" & "06" & velValue.ToString("X8") & accelValue.ToString("X4")

            velocity_hex = ":" & velocity & Calculate_LRC(velocity)

            velocity_changed_flag = 1
        End If

    End Sub
    Private Sub pullback_pos_slider_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pullback_pos_slider.MouseDown
        If tmrAutomode.Enabled = False Then
            lblMaxStrokeSettingWarning.Text = "Warning! Thruster now moving to retracted stroke position (Depth - Max Stroke distance)"
            lblMaxStrokeSettingWarning.Visible = True
        Else
            lblMaxStrokeSettingWarning.Text = "Warning! Thruster will not move to retracted stroke position if the speed is very low in local or remote control in Run Mode"
        End If
        lblMaxStrokeSettingWarning.Visible = True

    End Sub
    Private Sub pullback_pos_slider_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pullback_pos_slider.MouseUp
        lblMaxStrokeSettingWarning.Visible = False
    End Sub
    Private Sub pullback_pos_slider_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pullback_pos_slider.Scroll
        txtPullbackPosition.Text = Format((pullback_pos_slider.Value / 25.4), "###0.00")

        ' Outside a run, a pullback change moves the thruster at once.
        If tmrAutomode.Enabled = False Then
            If comm_type = 1 Then
                ' This handler requires a gap above 5 before computing a count, so a gap of 1 to 5
                ' also gives FFFF.
                If Pos_Slider1.Value - pullback_pos_slider.Value > 5 Then
                    raw = 65535 - (((Pos_Slider1.Value - pullback_pos_slider.Value) * 800) / 12)
                Else
                    raw = 65535
                End If

                Text4.Text = Hex(raw)
                position_hex = "0aFFFF" & Hex(raw) & "00"

                parse_data(position_hex)
                parsed_pullback_position_hex = parsed_data

                ' In protocol 1, a fixed speed frame goes out before the retract frame.
                parse_n_send("0v2035200010")
                receive()

                COMMANDSTRING = parsed_pullback_position_hex
                send(COMMANDSTRING)
                receive()
            Else
                Dim final_val As Integer
                final_val = (Pos_Slider1.Value - pullback_pos_slider.Value) * 100
                If final_val < 0 Then   'if the final_val comes up negative then go to full retract. 
                    final_val = 0
                End If
                ' Protocol 2 calls set_low_vel before sending the retract target.
                Call set_low_vel()
                position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                COMMANDSTRING = ":" & position_hex & Calculate_LRC(position_hex)

                send(COMMANDSTRING)
                receive()
            End If

        Else
            ' During a run, protocol 1 only rebuilds the retract frame, which step 1 sends on the
            ' next stroke. Protocol 2 needs nothing here, because the run recomputes the retract
            ' target from the sliders.
            If comm_type = 1 Then
                If Pos_Slider1.Value - pullback_pos_slider.Value > 5 Then
                    raw = 65535 - (((Pos_Slider1.Value - pullback_pos_slider.Value) * 800) / 12)
                Else
                    raw = 65535
                End If

                Text4.Text = Hex(raw)
                position_hex = "0aFFFF" & Hex(raw) & "00"

                parse_data(position_hex)
                parsed_pullback_position_hex = parsed_data

            End If
        End If
    End Sub
    Private Sub tmrSQLGetData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSQLGetData.Tick
        ' Remote speed goes through the slider and its Scroll handler, so velocity_hex and the
        ' flag update exactly as for a manual move. CInt throws on non-numeric text, and the
        ' TrackBar throws on a value outside its Minimum to Maximum range.
        If txtSQLSpeed.Text <> "" Then
            Vel_Slider2.Value = CInt(txtSQLSpeed.Text)
            Call Vel_Slider2_scroll(0, e)
        End If

    End Sub
    ''' <summary>
    ''' Builds a string of digits only. The length comes from SecureNext(min, max), whose upper
    ''' bound is exclusive, and equal bounds return min, so (5, 5) always gives five digits. The
    ''' Static generator is shared across calls.
    ''' </summary>
    Public Function RandomString(ByVal minCharacters As Integer, ByVal maxCharacters As Integer) As String

        Static randomizer As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim randomFrom As String = "0123456789"


        Dim length As Integer = SecureNext(randomizer, minCharacters, maxCharacters)
        Dim result As New System.Text.StringBuilder
        Dim index As Integer

        For n As Integer = 1 To length
            ' An index from 0 to 9 picks one digit.
            index = SecureNext(randomizer, 0, randomFrom.Length)
            result.Append(randomFrom.Substring(index, 1))
        Next

        Return result.ToString

    End Function
    Private Shared Function SecureNext(ByVal rng As System.Security.Cryptography.RandomNumberGenerator, ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        ' When max is not above min, min is returned without drawing any bytes.
        If maxValue <= minValue Then Return minValue
        Dim buffer(3) As Byte
        rng.GetBytes(buffer)
        ' The range is held in a Long, so max - min cannot overflow Integer. Four random bytes
        ' read as an unsigned value, mod range, are added to min. For example, with min 0 and max
        ' 10, 4000000007 gives 7.
        Dim range As Long = CLng(maxValue) - minValue
        Return CInt(minValue + (BitConverter.ToUInt32(buffer, 0) Mod range))
    End Function
    Private Sub btnSendPWtoSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSendPWtoSQL.Click
        ' Makes a new five-digit password, copies both credentials to the clipboard, and flags the
        ' worker to write them on its next pass.
        txtControlPassword.Text = RandomString(5, 5)
        My.Computer.Clipboard.SetText("Username: " & txtControlUsername.Text & "   Password: " & txtControlPassword.Text)
        updateSQLRemoteUserandPassword_flag = True
    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
    End Sub
    Private Sub txtSQLRunFlag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSQLRunFlag.TextChanged

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The worker checks runFlag at the top of its loop, so it finishes its current pass and
        ' sleep before ending and closing its connection. Stopping tmrSQLGetData stops remote
        ' speed from being applied.
        runFlag = False
        tmrSQLGetData.Enabled = False
        txtSQLStatus.Text = "Remote Connection Deactivated"
        btnSendPWtoSQL.Enabled = False
        txtRemoteControlActive.Visible = False
        Button2.Enabled = False
        Button1.Enabled = True

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        runFlag = True
        tmrSQLGetData.Enabled = True
        txtSQLStatus.Text = "Remote Connection Activated"
        btnSendPWtoSQL.Enabled = True
        txtRemoteControlActive.Visible = True
        Button2.Enabled = True
        Button1.Enabled = False
        ' A background thread does not keep the process alive. Start passes the ID label's text
        ' through as machineID.
        Dim worker As New System.Threading.Thread(AddressOf SQLWorker)
        worker.IsBackground = True
        worker.Start(lblIDNumber.Text)

    End Sub
    ''' <summary>
    ''' The remote-access worker, on its own thread until Deactivate clears runFlag: every 500 ms
    ''' it reads this machine's row and hands speed and minutes of use to the window's thread;
    ''' after Generate Password it writes the username and password to the row. A database that
    ''' cannot be reached ends it, with the error in txtSQLStatus.
    ''' </summary>
    Private Sub SQLWorker(ByVal machineID As Object)
        Try
            ' One connection serves the worker's whole life, and Using closes it when the loop
            ' ends or an exception leaves the block.
            Using conn As New MySqlConnector.MySqlConnection(myConnectionString)
                conn.Open()
                ' The parameterized read is built once and reused on each pass.
                Dim read As New MySqlConnector.MySqlCommand("SELECT speed, inuse_minutes FROM remote_access WHERE machine_id = @id", conn)
                read.Parameters.AddWithValue("@id", machineID)
                Do While runFlag
                    Using reader As MySqlConnector.MySqlDataReader = read.ExecuteReader()
                        ' When no row matches the ID, that pass changes nothing.
                        If reader.Read() Then
                            ' Invoke waits for the window's thread. The speed then reaches the
                            ' thruster through txtSQLSpeed and tmrSQLGetData.
                            Invoke(New SetTextCallback(AddressOf SetText_speed), reader("speed").ToString())
                            Invoke(New SetTextCallback(AddressOf SetText_inuse_minutes), reader("inuse_minutes").ToString())
                        End If
                    End Using
                    ' The flag is cleared before the write, so a click that arrives during the
                    ' write schedules another one.
                    If updateSQLRemoteUserandPassword_flag Then
                        updateSQLRemoteUserandPassword_flag = False
                        Dim write As New MySqlConnector.MySqlCommand("UPDATE remote_access SET username = @username, password = @password WHERE machine_id = @id", conn)
                        ' Both text boxes are read on the window's thread through Invoke, and the
                        ' Object each call returns is used as the parameter value.
                        write.Parameters.AddWithValue("@username", Invoke(New Func(Of String)(Function() txtControlUsername.Text)))
                        write.Parameters.AddWithValue("@password", Invoke(New Func(Of String)(Function() txtControlPassword.Text)))
                        write.Parameters.AddWithValue("@id", machineID)
                        write.ExecuteNonQuery()
                    End If
                    Sleep(500)
                Loop
            End Using
        Catch ex As Exception
            ' After the message is shown the worker ends. runFlag stays True and the buttons stay
            ' as Activate left them.
            Invoke(New SetTextCallback(Sub(text) txtSQLStatus.Text = text), ex.Message)
        End Try

    End Sub
    Private Sub SetText_speed(ByVal [text] As String)
        'sets the speed based on the SQL value

        txtSQLSpeed.Text = [text]


    End Sub
    Private Sub SetText_inuse_minutes(ByVal [text] As String)

        ' Shows the minutes-of-use value the worker read from the row.
        txtInuseMinutes.Text = [text]


    End Sub
    Private Sub cmdStopThread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        runFlag = False

    End Sub
    Private Sub lblIDNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the framed status read in txtResponse without sending it.
        COMMANDSTRING = "010390050002"
        txtResponse.Text = ":" & COMMANDSTRING & Calculate_LRC(COMMANDSTRING)

    End Sub
    Private Sub tmrTestingOnly_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTestingOnly.Tick
        Dim testCommand As String
        testCommand = "010390030002"
        ' Each tick sends the protocol 2 input read and shows the reply, marked "on" or "off" from
        ' character 11.
        send(":" & testCommand & Calculate_LRC(testCommand))
        receive()
        txtResponse.Text = response
        If Mid(response, 11, 1) = "1" Then
            txtResponse.Text = response & " on"
        Else
            txtResponse.Text = response & "off"
        End If
    End Sub
    ''' <summary>
    ''' STOP: ends the run and its cycle count, sends the retract position and, while connected,
    ''' hands the device back to the palm timer.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click, btnStop2.Click
        ' The port state is read before anything else, so the Run and Start buttons follow it.
        Dim connected As Boolean = port_open()
        tmrAutomode.Enabled = False
        Timer1.Enabled = False
        If connected Then
            If comm_type = 1 Then
                ' Protocol 1 sends the stored retract frame, while protocol 2 computes the target
                ' from the sliders, floored at 0 by Math.Max.
                send(parsed_pullback_position_hex)
            Else
                Dim final_val As Integer = Math.Max((Pos_Slider1.Value - pullback_pos_slider.Value) * 100, 0)
                position_hex = "011099000002" & "04" & "0000" & final_val.ToString("X4")
                send(":" & position_hex & Calculate_LRC(position_hex))
            End If
            receive()
            ' The palm timer resumes only when the port is open; otherwise Run and Start stay
            ' disabled until Connect succeeds.
            tmrPalmControl.Enabled = True
        End If
        btnStop.Visible = False
        btnStop2.Enabled = False
        stopLED.Visible = True
        playActive.Visible = False
        btnStart.Enabled = connected
        btnRun.Enabled = connected
    End Sub
    Private Sub cmdProgramPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProgramPanel.Click
        ' Stop runs first and re-enables the palm timer, so both timers are switched off
        ' afterwards. The window is hidden rather than closed, which keeps the port and settings
        ' for the programs form.
        Call btnStop_Click(btnStop2, New System.EventArgs())
        tmrAutomode.Enabled = False
        tmrPalmControl.Enabled = False

        Me.Hide()
        frmLorveraPrograms.Show()

    End Sub

    Private Sub txtSQLSmoothness_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSQLSmoothness.TextChanged

    End Sub

#End Region

    Private Sub lblInhibitActive_Click(sender As Object, e As EventArgs) Handles lblInhibitActive.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

End Class
