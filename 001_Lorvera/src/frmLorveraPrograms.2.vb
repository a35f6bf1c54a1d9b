Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmLorveraPrograms
	Inherits System.Windows.Forms.Form

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        If array_index < control_array_count Then
            array_index = array_index + 1
        Else
            array_index = 0
        End If
        ' At least one step must be checked, because this loop has no other exit. It wraps at 15,
        ' not at control_array_count.
        While StepEnabledArray(array_index).CheckState = System.Windows.Forms.CheckState.Unchecked
            array_index = array_index + 1
            txtStepDisplay.Text = CStr(array_index + 1)
            If array_index > 15 Then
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
        While Timer < (starttime + Delay)
        End While
        ' In manual mode a fixed "0v" command is sent. In auto mode the step's own velocity string
        ' is sent and the step timing restarts.
        If (tmrAutoMode.Enabled = False) Then
            frmLorveraMain.parse_n_send("0v2035200010")
            frmLorveraMain.receive()
        Else
            COMMANDSTRING = velocity_accel_array(array_index)
            frmLorveraMain.send(COMMANDSTRING)
            frmLorveraMain.receive()
            steptime_start = Timer
        End If
	End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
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

        frmLorveraMain.parse_n_send("0aFFFFFFFF00")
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
				accel_ms = (Accel_SliderArrayl(index).Value * 0.01) * 5883.99 / 12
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
				Dim accel_value As Integer = CInt(Accel_SliderArrayl(index).Value * 0.6)
				
				velocity_hex = "01109904000306" & velocity_value.ToString("X8") & accel_value.ToString("X4")
				velocity_accel_array(index) = ":" & velocity_hex & Calculate_LRC(velocity_hex)
				
				steptime_array(index) = StepTimeArray(index).Text
				
			Next index
		End If
		
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrevious.Click
        If array_index > 0 Then
            array_index = array_index - 1
            txtStepDisplay.Text = CStr(array_index + 1)
        Else
            ' Going back from step 0 wraps to the last step.
            array_index = control_array_count
        End If
        While StepEnabledArray(array_index).CheckState = System.Windows.Forms.CheckState.Unchecked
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
        While Timer < (starttime + Delay)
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
			WriteLine(1, Max_Pos_Slider.Value, Pos_SliderArray(index).Value, Max_Stroke_SliderArray(index).Value, Vel_SliderArray(index).Value, Accel_SliderArrayl(index).Value, StepTimeArray(index).Text, StepEnabledArray(index).CheckState) ' Save to file
		Next index
		FileClose(1)
		frmSaveFile.Visible = False
		lblProgramName.Text = txtProgramName.Text
		frmSaveFile.Visible = False
		frameOverwriteFile.Visible = False
	End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		' Shows the stored position command at the typed index, then advances the index and wraps
		' after 15.
		txtArrayItem.Text = position_array(CInt(txtArrayIndex.Text))
		txtArrayIndex.Text = CStr(CDbl(txtArrayIndex.Text) + 1)
		If CDbl(txtArrayIndex.Text) > 15 Then txtArrayIndex.Text = CStr(0)
		
	End Sub
	
	Public Sub LoadProgramFile(ByRef tempProgram As String)
		
		
		Dim index As Short
		
		Dim Pos, SlideSpeed, speed, SlideDelay, steptime_milliseconds, enabled, NeuValue As String
		
		Pos = ""
		SlideSpeed = ""
		speed = ""
		SlideDelay = ""
		steptime_milliseconds = ""
		enabled = ""
		NeuValue = ""
		
		
		If tempProgram = "" Then Exit Sub
		
        ' Drops the last 4 characters, which assumes a ".ss2" extension.
        txtProgramName.Text = Mid(tempProgram, 1, Len(tempProgram) - 4)
		lblProgramName.Text = Mid(tempProgram, 1, Len(tempProgram) - 4)
		
		FileOpen(1, File1.Path & "\" & tempProgram, OpenMode.Input)
		
        ' Reads exactly control_array_count + 1 records. The local names do not match the fields;
        ' the comment below gives the real order.
        For index = 0 To control_array_count
			Input(1, Pos)
			Input(1, SlideSpeed)
			Input(1, speed)
			Input(1, SlideDelay)
			Input(1, steptime_milliseconds)
			Input(1, enabled)
            Input(1, NeuValue)
            'Save file, in order, is:
			'Max_Pos_Slider.Value, Pos_SliderArray(index).Value, Max_Stroke_SliderArray(index).Value, Vel_SliderArray(index).Value, Accel_SliderArrayl(index).Value, StepTimeArray(index).Text, StepEnabledArray(index).CheckState)
			If CInt(Pos) > Max_Pos_Slider.Maximum Then
				MsgBox("The program you are loading exceeds the maximum stroke of your Lorvera System")
				Pos = Max_Pos_Slider.Maximum
				SlideSpeed = Max_Pos_Slider.Maximum
				speed = Max_Pos_Slider.Maximum
			End If
			Max_Pos_Slider.Value = CInt(Pos)
			Pos_SliderArray(index).Value = CInt(SlideSpeed)
            Max_Stroke_SliderArray(index).Value = CInt(speed)
			Vel_SliderArray(index).Value = CInt(SlideDelay)
			Accel_SliderArrayl(index).Value = CInt(steptime_milliseconds)
			StepTimeArray(index).Text = enabled
            ' The stored value is the numeric CheckState (0, 1 or 2).
            StepEnabledArray(index).CheckState = CShort(NeuValue)
        Next index
		
		FileClose(1)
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
			Max_Stroke_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Max_Stroke_SliderArrayy_default_color)
			Vel_SliderArray(row).BackColor = If(marked, System.Drawing.Color.Olive, Vel_SliderArray_default_color)
			Accel_SliderArrayl(row).BackColor = If(marked, System.Drawing.Color.Olive, Accel_SliderArrayl_default_color)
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
			Accel_SliderArrayl(row).Enabled = True
			StepTimeArray(row).Enabled = True
			StepEnabledArray(row).Enabled = True
		Next row
	End Sub

	Private Sub update_sliders_and_labels() Handles Me.Shown
        Dim index As Integer
        ' Any error, such as a value outside a slider's range, is skipped and the loop continues.
        On Error Resume Next
        For index = 0 To CInt(control_array_count)
            Pos_SliderArray(index).Maximum = _Pos_Slider1_0.Maximum
            Max_Stroke_SliderArray(index).Maximum = _Max_Stroke_Slider_0.Maximum
            ' A step position is never left above the maximum position.
            If Pos_SliderArray(index).Value > Max_Pos_Slider.Value Then Pos_SliderArray(index).Value = Max_Pos_Slider.Value
            ' Dividing by 25.4 shows slider units as inches, e.g. 254 becomes 10.00.
            PositionLabelArray(index).Text = VB6.Format(Pos_SliderArray(index).Value / 25.4, "###0.00")
            MaxStrokeLabelArray(index).Text = VB6.Format(Max_Stroke_SliderArray(index).Value / 25.4, "###0.00")
            VelocityLabelArray(index).Text = CStr(Vel_SliderArray(index).Value / 10)
            SmoothnessLabelArray(index).Text = CStr(Accel_SliderArrayl(index).Value)
            TXTMaxPosition.Text = VB6.Format(Max_Pos_Slider.Value / 25.4, "###0.00")
        Next index
        Timermanual.Enabled = True
        tmrAutoMode.Enabled = False

    End Sub
End Class
