' Holds the program's shared state as public globals: step arrays, position, velocity and
' acceleration strings in hex, run, pause and debounce flags, and timing values. Main shows a
' disclaimer dialog and then runs the main form. seconds_since measures elapsed time on the
' midnight-based Timer. parse_data and Calculate_LRC add checksums to command strings. parse_data
' writes its framed result into the global parsed_data rather than returning it, so callers read
' that field right after the call.
Imports System.Windows.Forms

Module Module1
    ''' <summary>
    ''' VB array bounds are upper indices, so each (100) array holds 101 elements, indexed 0 to 100.
    ''' </summary>
    Public myarray(100) As Int16

    Public Const FTID_SUCCESS As Short = 0
    Public parsed_pullback_position_array(100) As String
    Public position_array(100) As String
    Public velocity_accel_array(100) As String
    Public steptime_array(100) As Integer
    Public step_segment As Object
    Public inhibit_flag As Boolean
    Public program_inhibit_flag As Boolean
    Public ftid_Status As Integer
    Public ChipID As Integer
    Public LastChipID As Integer
    Public updateSQLRemoteUserandPassword_flag As Boolean

    Public run_once_flag As Int16
    Public system_initialized As Boolean = False
    Public selected_step As Integer = 0
    Public i As Int16
    Public run_progs_manual As Int16 '0 = stop ; 1 = run program ; 2 = manual
    Public paused As Int16
    Public flipflop As Int16
    Public velocity As String
    Public velocity_hex As String
    Public velocity_changed_flag As Int16
    Public error_count As Int16
    Public loading_file As Int16
    Public stroke_length As String
    Public current_program As String
    Public accel_hex As String
    Public accel As String
    Public moving As Int16
    Public run As Int16
    Public run_program As Int16
    Public position_hex As String
    Public parsed_position_hex As String
    Public parsed_pullback_position_hex As String
    Public zero_position_hex As String
    Public status_string_hex As String
    Public parsed_data As String
    Public x_position As Int16
    Public cycles_per_min As Int16
    Public selected_axis 'x,y, both
    Public response As String
    Public axis As String
    Public position_slider_mousedown_flag As Boolean = False
    Public TIMEFLAG As Integer
    Public COMMANDSTRING As String
    Public flg_run 'flag for run/pause/stop
    Public CancelFlag
    Public lastdata
    Public lastdata2 As Integer
    Public array_index As Int16
    Public steptime_start As Integer
    Public last_time As Double = 0
    Public pausedtime As Integer
    Public program_time_temp As Int16
    Public debounce As Int16
    Public program_debounce As Int16
    Public previous_command As String
    Public comm_type As Int16
    Public raw As Double

    Declare Function FTID_GetDeviceChipID Lib "FTChipID.DLL" (ByVal dwDeviceIndex As Int32, ByRef lpChipIDBuffer As Int32) As Int32

    Sub Main()
        run_once_flag = 0
        ' ShowDialog blocks until the disclaimer closes, so the main form starts only after it.
        My.Forms.frmLorveraDisclaimer.ShowDialog()
        Application.Run(My.Forms.frmLorveraMain)

    End Sub

    ''' <summary>
    ''' Seconds from start to now on Timer, which counts seconds since midnight: a start before
    ''' midnight and a now after it are a day apart on that count, and that day is added back.
    ''' </summary>
    Function seconds_since(ByVal start As Double) As Double
        seconds_since = DateAndTime.Timer - start
        ' Example: start 86390 and now 10 give -86380, below -43200, so adding 86400 gives 20
        ' seconds.
        If seconds_since < -43200 Then seconds_since = seconds_since + 86400
    End Function

    Sub parse_data(ByRef robocommand As String)
        Dim original As String
        Dim checksum As Int16
        Dim formatted_checksum As String
        Dim i As Int16
        original = robocommand

        checksum = 0
        ' The Int16 sum of character codes throws on overflow once it passes 32767.
        For i = 1 To Len(original)
            checksum = checksum + Asc(Mid$(original, i, 1))
        Next
        ' Not plus one negates the sum, so the sum plus the checksum has a zero low byte. For "A":
        ' 65 gives -65, Hex gives FFFFFFBF, and the next line keeps BF.
        original = Hex(Not (checksum) + 1)
        formatted_checksum = Mid$(original, Len(original) - 1, 2)

        ' The command is wrapped in STX (Chr 2) and ETX (Chr 3), with the checksum placed just
        ' before ETX.
        parsed_data = Chr(2) + robocommand + formatted_checksum + Chr(3)

    End Sub

    Public Function Calculate_LRC(ByVal command As String) As String
        Dim byteNow As String
        Dim commandNowTotal As Int16
        commandNowTotal = 0

        ' Reads the command as pairs of hex digits, one byte per pair.
        For i As Int32 = 1 To Len(command) / 2
            byteNow = Mid(command, (i * 2) - 1, 2)
            commandNowTotal = Convert.ToInt32(byteNow, 16) + commandNowTotal

        Next
        Dim lrc As Int16
        lrc = 0 - commandNowTotal
        ' Keeps the low byte of the negated total. Example: "0102" totals 3, -3 And 255 is 253,
        ' which is returned as "FD".
        lrc = lrc And 255
        Return lrc.ToString("X2")
    End Function

End Module
