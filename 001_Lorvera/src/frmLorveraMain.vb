' Declares the state of the program's main window: WinForms text boxes, buttons, sliders, check
' boxes, radio buttons and timers, plus fields for a serial port, a database connection string and
' the form's run state. Every control is held in a WithEvents field, so event handlers can attach
' through Handles clauses instead of AddHandler. The connection string is read by a field
' initializer, so it is looked up each time a form instance is constructed. A config with no
' "Lorvera" entry makes that construction throw. A Win32 Sleep import is declared for blocking
' pauses.
Imports System.Drawing.Color
Imports System.Drawing
Imports System
Imports System.Data.DataTable
Imports System.Data.DataRow
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmLorveraMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Public while the controls are Friend, so code holding a reference to the form can reach this
	''' tooltip; ToolTip2 is a second tooltip with Friend access.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	#Region "Windows Form Designer generated code "
	''' <summary>
	''' Holds non-visual components such as the timers and tooltips under the usual WinForms
	''' pattern, so they can be disposed together with the form.
	''' </summary>
	Private components As System.ComponentModel.IContainer 'Required by the Windows Form Designer
	Friend WithEvents Text3 As System.Windows.Forms.TextBox
	Friend WithEvents txt111 As System.Windows.Forms.TextBox
	Friend WithEvents txtSelectedStroke As System.Windows.Forms.TextBox
	Friend WithEvents txtChipID As System.Windows.Forms.TextBox
	Friend WithEvents cmdClearData As System.Windows.Forms.Button
	Friend WithEvents Command2 As System.Windows.Forms.Button
	''' <summary>
	''' One of five Timer fields, alongside Timer1, Timer2, tmrSQLGetData and tmrTestingOnly; a
	''' WinForms Timer raises Tick on the UI thread, so its handlers can touch these controls
	''' directly without Invoke.
	''' </summary>
	Friend WithEvents tmr_record_usb_hardware As System.Windows.Forms.Timer
	Friend WithEvents cmd_start_record As System.Windows.Forms.Button
	Friend WithEvents cmd_stop_record As System.Windows.Forms.Button
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
	Friend WithEvents Command3 As System.Windows.Forms.Button
	Friend WithEvents Command1 As System.Windows.Forms.Button
	Friend WithEvents Text1 As System.Windows.Forms.TextBox
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents txtAppPath As System.Windows.Forms.TextBox
	Friend WithEvents _Text8_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text8_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _Text2_ boxes carry indices 1 to 12 and 21 to 32, with none from 13 to 20, so a loop
	''' over one continuous index range would not match these fields.
	''' </summary>
	Friend WithEvents _Text2_32 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_31 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_30 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_29 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_28 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_27 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_26 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_25 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_24 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_23 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_22 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_21 As System.Windows.Forms.TextBox
	Friend WithEvents Text14 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_11 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_12 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_10 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Friend WithEvents Text13 As System.Windows.Forms.TextBox
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents frameDebugWindow As System.Windows.Forms.GroupBox
	Friend WithEvents _txtRobocommand_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Command8_1 As System.Windows.Forms.Button
	Friend WithEvents _txtRobocommand_0 As System.Windows.Forms.TextBox
	Friend WithEvents _robocommand1_0 As System.Windows.Forms.Button
	Friend WithEvents _txt_accel_0 As System.Windows.Forms.TextBox
	Friend WithEvents _txt_Velocity_0 As System.Windows.Forms.TextBox
	Friend WithEvents txt_position As System.Windows.Forms.TextBox
	Friend WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents frameDebugStuff As System.Windows.Forms.GroupBox
	Friend WithEvents txtErrorCount As System.Windows.Forms.TextBox
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents Button1 As System.Windows.Forms.Button
	''' <summary>
	''' The five TrackBars hold Integer values kept within their Minimum and Maximum properties, so
	''' any Value read from them already lies in that range.
	''' </summary>
	Friend WithEvents Max_Pos_Slider As System.Windows.Forms.TrackBar
	Friend WithEvents Pos_Slider1 As System.Windows.Forms.TrackBar
	Friend WithEvents pullback_pos_slider As System.Windows.Forms.TrackBar
	Friend WithEvents Vel_Slider2 As System.Windows.Forms.TrackBar
	Friend WithEvents Accel_Slider3 As System.Windows.Forms.TrackBar
	Friend WithEvents txtVstroker_speed As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLStatus As System.Windows.Forms.TextBox
	Friend WithEvents Timer2 As System.Windows.Forms.Timer
	Friend WithEvents txtSQLData As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLSpeed As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLMaxStroke As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLDepth As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLMaxDepth As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLSmoothness As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLRunFlag As System.Windows.Forms.TextBox
	Friend WithEvents btnRun As System.Windows.Forms.Button
	Friend WithEvents btnStop2 As System.Windows.Forms.Button
	Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents cmdProgramPanel As System.Windows.Forms.Button
	Friend WithEvents btnConn As System.Windows.Forms.Button
	Friend WithEvents txtControlPassword As System.Windows.Forms.TextBox
	Friend WithEvents txtControlUsername As System.Windows.Forms.TextBox
	Friend WithEvents btnSendPWtoSQL As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents tmrSQLGetData As System.Windows.Forms.Timer
	Friend WithEvents txtRemoteControlActive As System.Windows.Forms.TextBox
	''' <summary>
	''' Radio buttons sharing one parent container are mutually exclusive, so when these two share a
	''' parent such as GroupBox1, checking one clears the other.
	''' </summary>
	Friend WithEvents radiobtnWebControl As System.Windows.Forms.RadioButton
	Friend WithEvents radiobtnVstrokerCotrol As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents lblIDNumber As System.Windows.Forms.TextBox
	Friend WithEvents lblInhibitActive As System.Windows.Forms.Label
	Friend WithEvents lblDepthSettingWarning As System.Windows.Forms.Label
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents txtResponse As System.Windows.Forms.TextBox
	Friend WithEvents tmrTestingOnly As System.Windows.Forms.Timer
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents NetResize1 As Brarevia.NetResize.NetResize
	Friend WithEvents lblMaxStrokeSettingWarning As System.Windows.Forms.Label
	Friend WithEvents txtInuseMinutes As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
#End Region

	''' <summary>
	''' Stays Nothing until assigned; a SerialPort must be opened before Read or Write, which
	''' otherwise throw InvalidOperationException.
	''' </summary>
	Private myComPort As System.IO.Ports.SerialPort
	''' <summary>
	''' The remote-access database, from the "Lorvera" connection string in the program's config.
	''' </summary>
	Private myConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("Lorvera").ConnectionString
	''' <summary>
	''' Both Integer flags start at 0 until assigned, so before any assignment the two hold the same
	''' value.
	''' </summary>
	Private sql_last_run_flag As Integer
	Private sql_run_flag As Integer
	''' <summary>
	''' Nothing until assigned, and separate from the txtAppPath text box, so setting one does not
	''' update the other.
	''' </summary>
	Private AppPath As String
	''' <summary>
	''' Public on a Friend class, so any code in the same assembly can read or set it; False by
	''' default.
	''' </summary>
	Public runFlag As Boolean

	''' <summary>
	''' Win32 Sleep takes a 32-bit millisecond count and blocks the calling thread. Called on the UI
	''' thread, it stops the form from repainting and from handling timers and input for that long;
	''' for example, Sleep(500) freezes the window for half a second.
	''' </summary>
	Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
End Class
