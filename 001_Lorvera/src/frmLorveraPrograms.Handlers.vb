Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmLorveraPrograms
	Inherits System.Windows.Forms.Form

	Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        Dim first_index As Short = array_index
        If array_index < control_array_count Then
            array_index = array_index + 1
        Else
            array_index = 0
        End If
        ' With no step checked, the loop comes back round to the step it started from and stays
        ' there.
        While StepEnabledArray(array_index).CheckState = System.Windows.Forms.CheckState.Unchecked
            If array_index = first_index Then Exit Sub
            array_index = array_index + 1
            txtStepDisplay.Text = CStr(array_index + 1)
            If array_index > control_array_count Then
                array_index = 0
                txtStepDisplay.Text = CStr(array_index + 1)
            End If
        End While
        Highlight_Control_Row(array_index)
        txtStepDisplay.Text = CStr(array_index + 1)
        step_segment = 1
        ' Busy-waits 0.2 s on the UI thread. Timer counts seconds since midnight.
        Dim Delay, starttime
        Delay = 0.2
        starttime = Timer
        While seconds_since(starttime) < Delay
        End While
        ' In manual mode a fixed "0v" command is sent. In auto mode the step's own velocity string
        ' is sent and the step timing restarts.
        If (tmrAutoMode.Enabled = False) Then
            If comm_type = 1 Then
                frmLorveraMain.parse_n_send("0v2035200010")
                frmLorveraMain.receive()
            Else
                frmLorveraMain.set_low_vel()
            End If
        Else
            COMMANDSTRING = velocity_accel_array(array_index)
            frmLorveraMain.send(COMMANDSTRING)
            frmLorveraMain.receive()
            steptime_start = Timer
        End If
	End Sub
	
	Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
        Call enable_all_controls()
        cmdStop.Enabled = 0
        cmdPlay.Enabled = 1
        cmdClose.Enabled = 1
        cmdOpenFile.Enabled = 1
        cmdSaveFile.Enabled = 1
        cmdDeleteFile.Enabled = 1
        ' Auto playback stops and control passes back to the manual timer.
        tmrAutoMode.Enabled = 0
        Max_Pos_Slider.Enabled = True
        paused = 0
        cmdPause.Text = "Pause"
        connectionLED.Visible = 0

        ' Full retract: position 0, which protocol 1 counts as 65535.
        If comm_type = 1 Then
            frmLorveraMain.parse_n_send("0aFFFFFFFF00")
        Else
            position_hex = "011099000002040000" & "0000"
            frmLorveraMain.send(":" & position_hex & Calculate_LRC(position_hex))
        End If
        frmLorveraMain.receive()

        Timermanual.Enabled = True
    End Sub
	
	''' <summary>
	''' Builds the per-step command strings for every step from 0 to control_array_count. comm_type
	''' 1 uses the "0a"/"0v" string format passed through parse_data; any other value builds
	''' ":"-framed hex frames ending in Calculate_LRC of the body.
	''' </summary>
	Private Sub load_motion_arrays()
		
		Dim index, i As Short
		Dim position, accel_ms, velocity_msms As Double
		Dim accel_ms_str, velocity_msms_str As String
		
		If comm_type = 1 Then
			For index = 0 To control_array_count
				'first byte is command, 5 bytes of position, 4 bytes of velocity, 3 bytes of acceleration
                position = 65535.0# - Pos_SliderArray(index).Value * 800 / 12
				position_hex = "0aFFFF" & Hex(position) & "00"
                parse_data((position_hex))
				parsed_position_hex = parsed_data
				
				position_array(index) = parsed_data
				
				' A pullback is only produced when the position exceeds the stroke by more than 5.
				' Otherwise it falls back to 65535, the same value a position of 0 produces.
				If Pos_SliderArray(index).Value - Max_Stroke_SliderArray(index).Value > 5 Then
                    position = 65535.0# - (Pos_SliderArray(index).Value - Max_Stroke_SliderArray(index).Value) * 800 / 12
				Else
					position = 65535
				End If
				
				position_hex = "0aFFFF" & Hex(position) & "00"
                parse_data((position_hex))
				parsed_pullback_position_array(index) = parsed_data
				
				
				' For example, smoothness 50 gives 0.5 * 5883.99 / 12 = 245.17, which Hex rounds
				' to "F5" and pads to "00F5".
				accel_ms = (Accel_SliderArray(index).Value * 0.01) * 5883.99 / 12
				accel_ms_str = Hex(accel_ms)
				' Left-pads to 4 hex digits. Longer values are kept whole, which lengthens the
				' command.
				For i = Len(accel_ms_str) + 1 To 4
					accel_ms_str = "0" & accel_ms_str
				Next i
				accel = accel_ms_str
				
				' For example, velocity 120 gives 120 * 300 / 12 = 3000, which becomes "BB8" and
				' then "0BB8".
				velocity_msms = (Vel_SliderArray(index).Value * (300) / 12)
				velocity_msms_str = Hex(velocity_msms)
				For i = Len(velocity_msms_str) + 1 To 4
					velocity_msms_str = "0" & velocity_msms_str
				Next i
				velocity = velocity_msms_str
				' The layout is "0v2", then 4 velocity digits, then 4 acceleration digits, then
				' "0".
				velocity_hex = "0v2" & velocity & accel & "0"
				
				parse_data((velocity_hex))
				velocity_accel_array(index) = parsed_data
				
				' The step time is kept as the raw text. It is not parsed here.
				steptime_array(index) = StepTimeArray(index).Text
			Next index
		Else
			For index = 0 To control_array_count
				
                ' For example, slider 120 gives 12000, which is "2EE0". X4 pads to at least 4
                ' digits.
                Dim position_value As Integer = Pos_SliderArray(index).Value * 100
				position_hex = "011099000002040000" & position_value.ToString("X4")
				
				parsed_position_hex = ":" & position_hex & Calculate_LRC(position_hex)
				position_array(index) = ":" & position_hex & Calculate_LRC(position_hex)
				
				If Pos_SliderArray(index).Value - Max_Stroke_SliderArray(index).Value > 5 Then
                    position_value = (Pos_SliderArray(index).Value - Max_Stroke_SliderArray(index).Value) * 100
				Else
					' In this format the pullback fallback is 0, not 65535.
					position_value = 0
				End If
				
				position_hex = "011099000002040000" & position_value.ToString("X4")
				parsed_pullback_position_array(index) = ":" & position_hex & Calculate_LRC(position_hex)
				
				' For example, velocity 120 gives 4800, written as "000012C0". Smoothness 50 gives
				' CInt(30) = 30, written as "001E".
				Dim velocity_value As Integer = Vel_SliderArray(index).Value * 40
				Dim accel_value As Integer = CInt(Accel_SliderArray(index).Value * 0.6)
				
				velocity_hex = "01109904000306" & velocity_value.ToString("X8") & accel_value.ToString("X4")
				velocity_accel_array(index) = ":" & velocity_hex & Calculate_LRC(velocity_hex)
				
				steptime_array(index) = StepTimeArray(index).Text
				
			Next index
		End If
		
	End Sub
	
	Private Sub cmdPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrevious.Click
        Dim first_index As Short = array_index
        If array_index > 0 Then
            array_index = array_index - 1
            txtStepDisplay.Text = CStr(array_index + 1)
        Else
            ' Going back from step 0 wraps to the last step.
            array_index = control_array_count
        End If
        While StepEnabledArray(array_index).CheckState = System.Windows.Forms.CheckState.Unchecked
            If array_index = first_index Then Exit Sub
            array_index = array_index - 1
            txtStepDisplay.Text = CStr(array_index + 1)
            If array_index < 0 Then
                array_index = control_array_count
                txtStepDisplay.Text = CStr(array_index + 1)
            End If
        End While

        Highlight_Control_Row(array_index)
        txtStepDisplay.Text = CStr(array_index + 1)

        step_segment = 1

        Dim Delay, starttime
        Delay = 0.2
        starttime = Timer
        While seconds_since(starttime) < Delay
        End While

        ' Unlike Next, this always sends the step's own velocity string and resets steptime_start,
        ' whether or not auto mode is running.
        COMMANDSTRING = velocity_accel_array(array_index)
        frmLorveraMain.send(COMMANDSTRING)
        frmLorveraMain.receive()
        steptime_start = Timer
	End Sub
	
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		
		Dim index As Short
		
		' OpenMode.Output replaces any existing file with the same name.
		FileOpen(1, File1.Path & "\" & txtProgramName.Text & ".ss2", OpenMode.Output)
        For index = 0 To control_array_count
			' Writes one record per step. Each record repeats Max_Pos_Slider.Value first.
			' LoadProgramFile reads the fields in this order.
			WriteLine(1, Max_Pos_Slider.Value, Pos_SliderArray(index).Value, Max_Stroke_SliderArray(index).Value, Vel_SliderArray(index).Value, Accel_SliderArray(index).Value, StepTimeArray(index).Text, StepEnabledArray(index).CheckState) ' Save to file
		Next index
		FileClose(1)
		frmSaveFile.Visible = False
		lblProgramName.Text = txtProgramName.Text
		frmSaveFile.Visible = False
		frameOverwriteFile.Visible = False
	End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		' Shows the stored position command at the typed index, then advances the index and wraps
		' after the last step.
		txtArrayItem.Text = position_array(CInt(txtArrayIndex.Text))
		txtArrayIndex.Text = CStr(CDbl(txtArrayIndex.Text) + 1)
		If CDbl(txtArrayIndex.Text) > control_array_count Then txtArrayIndex.Text = CStr(0)
		
	End Sub
	
	Public Sub LoadProgramFile(ByRef tempProgram As String)
		
		
		Dim index As Short
		
		Dim max_depth, depth, max_stroke, speed, smoothness, step_time, step_enabled As String
		
		max_depth = ""
		depth = ""
		max_stroke = ""
		speed = ""
		smoothness = ""
		step_time = ""
		step_enabled = ""
		
		
		If tempProgram = "" Then Exit Sub
		
        ' Drops the last 4 characters, which assumes a ".ss2" extension.
        txtProgramName.Text = Mid(tempProgram, 1, Len(tempProgram) - 4)
		lblProgramName.Text = Mid(tempProgram, 1, Len(tempProgram) - 4)
		
		FileOpen(1, File1.Path & "\" & tempProgram, OpenMode.Input)
		
        ' Reads exactly control_array_count + 1 records, in the order the comment below gives. A
        ' short or bad file still lets go of file 1.
        Try
        For index = 0 To control_array_count
			Input(1, max_depth)
			Input(1, depth)
			Input(1, max_stroke)
			Input(1, speed)
			Input(1, smoothness)
			Input(1, step_time)
            Input(1, step_enabled)
            'Save file, in order, is:
			'Max_Pos_Slider.Value, Pos_SliderArray(index).Value, Max_Stroke_SliderArray(index).Value, Vel_SliderArray(index).Value, Accel_SliderArray(index).Value, StepTimeArray(index).Text, StepEnabledArray(index).CheckState)
			If CInt(max_depth) > Max_Pos_Slider.Maximum Then
				MsgBox("The program you are loading exceeds the maximum stroke of your Lorvera System")
				max_depth = Max_Pos_Slider.Maximum
				If CInt(depth) > Max_Pos_Slider.Maximum Then depth = Max_Pos_Slider.Maximum
				If CInt(max_stroke) > Max_Pos_Slider.Maximum Then max_stroke = Max_Pos_Slider.Maximum
			End If
			Max_Pos_Slider.Value = CInt(max_depth)
			Pos_SliderArray(index).Value = CInt(depth)
            Max_Stroke_SliderArray(index).Value = CInt(max_stroke)
			Vel_SliderArray(index).Value = CInt(speed)
			Accel_SliderArray(index).Value = CInt(smoothness)
			StepTimeArray(index).Text = step_time
            ' The stored value is the numeric CheckState (0, 1 or 2).
            StepEnabledArray(index).CheckState = CShort(step_enabled)
        Next index
        Finally
		FileClose(1)
        End Try
		File1.Visible = False
		cmdCancelOpen.Visible = False
	End Sub
	
    Private Sub File1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.SelectedIndexChanged
		' loading_file is 1 only while LoadProgramFile runs.
		loading_file = 1 'open program file
		LoadProgramFile((File1.FileName))
		loading_file = 0
		Call update_sliders_and_labels()
	End Sub
	
    Private Sub File1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles File1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
	
    Private Sub File2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File2.SelectedIndexChanged
        frameConfirmDelete.Visible = True
        File2.Visible = True
        cmdCancelDelete.Visible = True
    End Sub
	
	''' <summary>
	''' Marks the step row being played. Every other row gets back the colours kept in the
	''' *_default_color fields.
	''' </summary>
	Private Sub Highlight_Control_Row(ByVal index As Integer)
		Dim row As Integer
		For row = 0 To control_array_count
			Dim marked As Boolean = (row = index)
			Pos_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Pos_SliderArray_default_color)
			Max_Stroke_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Max_Stroke_SliderArray_default_color)
			Vel_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Vel_SliderArray_default_color)
			Accel_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Accel_SliderArray_default_color)
			StepTimeArray(row).BackColor = If(marked, System.Drawing.Color.Olive, StepTimeArray_default_color)
		Next row
	End Sub

	''' <summary>
	''' Gives the step controls back to the user after playback.
	''' </summary>
	Private Sub enable_all_controls()
		Dim row As Integer
		For row = 0 To control_array_count
			Pos_SliderArray(row).Enabled = True
			Max_Stroke_SliderArray(row).Enabled = True
			Vel_SliderArray(row).Enabled = True
			Accel_SliderArray(row).Enabled = True
			StepTimeArray(row).Enabled = True
			StepEnabledArray(row).Enabled = True
		Next row
	End Sub

	Private Sub update_sliders_and_labels() Handles Me.Shown, Max_Pos_Slider.Scroll
        Dim index As Integer
        ' Any error, such as a value outside a slider's range, is skipped and the loop continues.
        On Error Resume Next
        For index = 0 To control_array_count
            Pos_SliderArray(index).Maximum = _Pos_Slider1_0.Maximum
            Max_Stroke_SliderArray(index).Maximum = _Max_Stroke_Slider_0.Maximum
            ' A step position is never left above the maximum position.
            If Pos_SliderArray(index).Value > Max_Pos_Slider.Value Then Pos_SliderArray(index).Value = Max_Pos_Slider.Value
            ' Dividing by 25.4 shows slider units as inches, e.g. 254 becomes 10.00.
            PositionLabelArray(index).Text = VB6.Format(Pos_SliderArray(index).Value / 25.4, "###0.00")
            MaxStrokeLabelArray(index).Text = VB6.Format(Max_Stroke_SliderArray(index).Value / 25.4, "###0.00")
            VelocityLabelArray(index).Text = CStr(Vel_SliderArray(index).Value / 10)
            SmoothnessLabelArray(index).Text = CStr(Accel_SliderArray(index).Value)
            TXTMaxPosition.Text = VB6.Format(Max_Pos_Slider.Value / 25.4, "###0.00")
        Next index
        Timermanual.Enabled = True
        tmrAutoMode.Enabled = False

    End Sub

	''' <summary>
	''' Gathers the _..._0 to _..._15 controls of the step rows into the step arrays, has their
	''' sliders update the labels, and keeps the colours Highlight_Control_Row gives back.
	''' </summary>
	Private Sub load_control_arrays()
		Dim index As Integer
		For index = 0 To control_array_count
			lblSequenceArray(index) = Controls("_lblSequence_" & index)
			StepEnabledArray(index) = Controls("_chkStepEnabled_" & index)
			StepTimeArray(index) = Controls("_txtSteptime_" & index)
			Pos_SliderArray(index) = Controls("_Pos_Slider1_" & index)
			Max_Stroke_SliderArray(index) = Controls("_Max_Stroke_Slider_" & index)
			Vel_SliderArray(index) = Controls("_Vel_Slider2_" & index)
			Accel_SliderArray(index) = Controls("_Accel_Slider3_" & index)
			PositionLabelArray(index) = Controls("_txtPosition_" & index)
			MaxStrokeLabelArray(index) = Controls("_txtMaxStroke_" & index)
			VelocityLabelArray(index) = Controls("_txtVelocity_" & index)
			SmoothnessLabelArray(index) = Controls("_txtAccel_" & index)
			AddHandler Pos_SliderArray(index).Scroll, AddressOf update_sliders_and_labels
			AddHandler Max_Stroke_SliderArray(index).Scroll, AddressOf update_sliders_and_labels
			AddHandler Vel_SliderArray(index).Scroll, AddressOf update_sliders_and_labels
			AddHandler Accel_SliderArray(index).Scroll, AddressOf update_sliders_and_labels
		Next index
		Pos_SliderArray_default_color = _Pos_Slider1_0.BackColor
		Max_Stroke_SliderArray_default_color = _Max_Stroke_Slider_0.BackColor
		Vel_SliderArray_default_color = _Vel_Slider2_0.BackColor
		Accel_SliderArray_default_color = _Accel_Slider3_0.BackColor
		StepTimeArray_default_color = _txtSteptime_0.BackColor
	End Sub

	''' <summary>
	''' Shown comes only the first time, so a window opened again from the main window takes the
	''' thruster back here.
	''' </summary>
	Private Sub frmLorveraPrograms_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.VisibleChanged
		If Visible Then Call update_sliders_and_labels()
	End Sub

	Private Sub cmdSaveFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveFile.Click
		frmSaveFile.Visible = True
		txtProgramName.Focus()
	End Sub

	''' <summary>
	''' Saves under the typed name; a program of that name is only replaced through
	''' frameOverwriteFile (Command8).
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		If System.IO.File.Exists(File1.Path & "\" & txtProgramName.Text & ".ss2") Then
			frameOverwriteFile.Visible = True
		Else
			Call Command8_Click(Command3, eventArgs)
		End If
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click, Command10.Click
		frmSaveFile.Visible = False
		frameOverwriteFile.Visible = False
	End Sub

	Private Sub cmdOpenFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenFile.Click
		File1.Refresh()
		File1.Visible = True
		cmdCancelOpen.Visible = True
	End Sub

	Private Sub cmdCancelOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelOpen.Click
		File1.Visible = False
		cmdCancelOpen.Visible = False
	End Sub

	Private Sub cmdDeleteFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDeleteFile.Click
		File2.Refresh()
		File2.Visible = True
		cmdCancelDelete.Visible = True
	End Sub

	Private Sub cmdConfirmDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdConfirmDelete.Click
		System.IO.File.Delete(File2.Path & "\" & File2.FileName)
		File1.Refresh()
		File2.Refresh()
		Call cmdCancelDelete_Click(cmdConfirmDelete, eventArgs)
	End Sub

	Private Sub cmdCancelDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelDelete.Click, cmdCancelDeleteFIle.Click
		frameConfirmDelete.Visible = False
		File2.Visible = False
		cmdCancelDelete.Visible = False
	End Sub

	''' <summary>
	''' The mirror of Stop: playback from the first enabled step, with its velocity sent, while
	''' the step controls and file buttons wait. With no step enabled there is nothing to play.
	''' </summary>
	Private Sub cmdPlay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPlay.Click
		Dim row As Integer
		array_index = 0
		While StepEnabledArray(array_index).CheckState = System.Windows.Forms.CheckState.Unchecked
			If array_index = control_array_count Then Exit Sub
			array_index = array_index + 1
		End While
		Call load_motion_arrays()
		For row = 0 To control_array_count
			Pos_SliderArray(row).Enabled = False
			Max_Stroke_SliderArray(row).Enabled = False
			Vel_SliderArray(row).Enabled = False
			Accel_SliderArray(row).Enabled = False
			StepTimeArray(row).Enabled = False
			StepEnabledArray(row).Enabled = False
		Next row
		cmdStop.Enabled = 1
		cmdPlay.Enabled = 0
		cmdClose.Enabled = 0
		cmdOpenFile.Enabled = 0
		cmdSaveFile.Enabled = 0
		cmdDeleteFile.Enabled = 0
		Timermanual.Enabled = False
		Max_Pos_Slider.Enabled = False
		paused = 0
		connectionLED.Visible = 1

		Highlight_Control_Row(array_index)
		txtStepDisplay.Text = CStr(array_index + 1)
		lblStep.Text = CStr(array_index + 1)
		step_segment = 1
		COMMANDSTRING = velocity_accel_array(array_index)
		frmLorveraMain.send(COMMANDSTRING)
		frmLorveraMain.receive()
		steptime_start = Timer
		tmrAutoMode.Enabled = True
	End Sub

	''' <summary>
	''' Pause keeps the seconds the step has run in pausedtime, Resume starts the step's time
	''' again from there.
	''' </summary>
	Private Sub cmdPause_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPause.Click
		If paused = 0 And tmrAutoMode.Enabled = True Then
			tmrAutoMode.Enabled = False
			paused = 1
			pausedtime = seconds_since(steptime_start)
			cmdPause.Text = "Resume"
		ElseIf paused = 1 Then
			paused = 0
			steptime_start = Timer - pausedtime
			tmrAutoMode.Enabled = True
			cmdPause.Text = "Pause"
		End If
	End Sub

	''' <summary>
	''' The run of the main window (tmrAutomode_Tick) for the current step: segment 1 sends its
	''' retract position, 2 waits for the move to complete, 3 sends its depth, 4 waits again. Once
	''' the step's time is up, playback goes on to the next enabled step as Next does. The palm
	''' switch inhibits and resumes it.
	''' </summary>
	Private Sub tmrAutoMode_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrAutoMode.Tick
		On Error Resume Next
		If program_inhibit_flag = False Then
			If seconds_since(steptime_start) >= steptime_array(array_index) Then
				Call cmdNext_Click(cmdNext, eventArgs)
				lblStep.Text = CStr(array_index + 1)
			End If
			lblTime.Text = CStr(CInt(steptime_array(array_index) - seconds_since(steptime_start)))

			If step_segment = 1 Then
				COMMANDSTRING = parsed_pullback_position_array(array_index)
				frmLorveraMain.send(COMMANDSTRING)
				frmLorveraMain.receive()
				step_segment = 2
			End If
			If step_segment = 2 Then
				If move_complete() Then step_segment = 3
			End If
			If step_segment = 3 Then
				COMMANDSTRING = position_array(array_index)
				frmLorveraMain.send(COMMANDSTRING)
				frmLorveraMain.receive()
				step_segment = 4
			End If
			If step_segment = 4 Then
				If move_complete() Then step_segment = 1
			End If
		End If
		' Protocol 2 asks for the switch. Protocol 1 has it in every reply, and asks while
		' playback is inhibited, as nothing else is sent then.
		If comm_type = 2 Then
			frmLorveraMain.send(":01039003000267")
			frmLorveraMain.receive()
		ElseIf program_inhibit_flag = True Then
			frmLorveraMain.send(status_string_hex)
			frmLorveraMain.receive()
		End If
		Call read_palm_switch()
	End Sub

	''' <summary>
	''' Reads the thruster's status: "F" in character 11 (protocol 1), or "8" or "9" in character
	''' 11 of the 9005 read (protocol 2), once the move is complete.
	''' </summary>
	Private Function move_complete() As Boolean
		If comm_type = 1 Then
			frmLorveraMain.send(status_string_hex)
			frmLorveraMain.receive()
			Return Mid(response, 11, 1) = "F"
		End If
		frmLorveraMain.send(":01039005000265")
		frmLorveraMain.receive()
		Return Mid(response, 11, 1) = "8" Or Mid(response, 11, 1) = "9"
	End Function

	''' <summary>
	''' The palm switch in the last reply: character 10 in protocol 1, 11 in protocol 2. Held on
	''' two ticks in a row, it flips the inhibit against lblProgramInhibitActive, which follows on
	''' release, so each press toggles once. During playback the inhibit sends the step's retract
	''' position.
	''' </summary>
	Private Sub read_palm_switch()
		If Len(response) > 10 Then
			If Mid(response, If(comm_type = 1, 10, 11), 1) = "1" Then
				program_debounce = program_debounce + 1
				If program_debounce > 1 Then
					If lblProgramInhibitActive.Visible = True Then
						program_inhibit_flag = False
					Else
						program_inhibit_flag = True
						If tmrAutoMode.Enabled = True Then
							If comm_type = 2 Then
								frmLorveraMain.send(":0105042CFF00CB")
								frmLorveraMain.receive()
							End If
							COMMANDSTRING = parsed_pullback_position_array(array_index)
							frmLorveraMain.send(COMMANDSTRING)
							frmLorveraMain.receive()
							step_segment = 2
						End If
					End If
				End If
			Else
				program_debounce = 0
				lblProgramInhibitActive.Visible = program_inhibit_flag
			End If
		End If
	End Sub

	''' <summary>
	''' While nothing plays, holds the thruster at the selected step's retract position and reads
	''' the palm switch, as the main window's palm timer (tmrPalmControl_Tick) does with its sliders.
	''' </summary>
	Private Sub Timermanual_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timermanual.Tick
		Dim final_val As Integer
		On Error Resume Next
		If system_initialized = True Then
			final_val = Pos_SliderArray(array_index).Value - Max_Stroke_SliderArray(array_index).Value
			If final_val < 0 Then final_val = 0
			If comm_type = 1 Then
				raw = 65535 - (final_val * 800) / 12
				frmLorveraMain.parse_n_send("0aFFFF" & Hex(raw) & "00")
			Else
				position_hex = "011099000002040000" & (final_val * 100).ToString("X4")
				frmLorveraMain.send(":" & position_hex & Calculate_LRC(position_hex))
			End If
			frmLorveraMain.receive()
			step_segment = 1
			program_inhibit_flag = False
			If comm_type = 1 Then
				frmLorveraMain.parse_n_send("0n0000000000")
			Else
				frmLorveraMain.send(":01039003000267")
			End If
			frmLorveraMain.receive()
			Call read_palm_switch()
		End If
	End Sub

	''' <summary>
	''' Ends playback, hides this window and gives the thruster back to the main window's palm
	''' timer when connected.
	''' </summary>
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		tmrAutoMode.Enabled = False
		Timermanual.Enabled = False
		Me.Hide()
		frmLorveraMain.Show()
		frmLorveraMain.tmrPalmControl.Enabled = system_initialized
	End Sub
End Class
