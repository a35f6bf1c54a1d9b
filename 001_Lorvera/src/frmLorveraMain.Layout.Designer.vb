Partial Class frmLorveraMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLorveraMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.txt111 = New System.Windows.Forms.TextBox()
        Me.txtSelectedStroke = New System.Windows.Forms.TextBox()
        Me.txtChipID = New System.Windows.Forms.TextBox()
        Me.frameDebugStuff = New System.Windows.Forms.GroupBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.txt_recorded_hardware = New System.Windows.Forms.TextBox()
        Me.cmdClearData = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.LoggerList = New System.Windows.Forms.ListBox()
        Me.cmd_start_record = New System.Windows.Forms.Button()
        Me.cmd_stop_record = New System.Windows.Forms.Button()
        Me.txt_serial_number = New System.Windows.Forms.TextBox()
        Me.txt_index_number = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.txtAppPath = New System.Windows.Forms.TextBox()
        Me.frameDebugWindow = New System.Windows.Forms.GroupBox()
        Me._Text8_1 = New System.Windows.Forms.TextBox()
        Me._Text8_0 = New System.Windows.Forms.TextBox()
        Me._Text2_32 = New System.Windows.Forms.TextBox()
        Me._Text2_31 = New System.Windows.Forms.TextBox()
        Me._Text2_30 = New System.Windows.Forms.TextBox()
        Me._Text2_29 = New System.Windows.Forms.TextBox()
        Me._Text2_28 = New System.Windows.Forms.TextBox()
        Me._Text2_27 = New System.Windows.Forms.TextBox()
        Me._Text2_26 = New System.Windows.Forms.TextBox()
        Me._Text2_25 = New System.Windows.Forms.TextBox()
        Me._Text2_24 = New System.Windows.Forms.TextBox()
        Me._Text2_23 = New System.Windows.Forms.TextBox()
        Me._Text2_22 = New System.Windows.Forms.TextBox()
        Me._Text2_21 = New System.Windows.Forms.TextBox()
        Me.Text14 = New System.Windows.Forms.TextBox()
        Me._Text2_11 = New System.Windows.Forms.TextBox()
        Me._Text2_12 = New System.Windows.Forms.TextBox()
        Me._Text2_10 = New System.Windows.Forms.TextBox()
        Me._Text2_9 = New System.Windows.Forms.TextBox()
        Me._Text2_8 = New System.Windows.Forms.TextBox()
        Me._Text2_7 = New System.Windows.Forms.TextBox()
        Me._Text2_6 = New System.Windows.Forms.TextBox()
        Me._Text2_5 = New System.Windows.Forms.TextBox()
        Me._Text2_4 = New System.Windows.Forms.TextBox()
        Me._Text2_3 = New System.Windows.Forms.TextBox()
        Me._Text2_2 = New System.Windows.Forms.TextBox()
        Me._Text2_1 = New System.Windows.Forms.TextBox()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me._txtRobocommand_1 = New System.Windows.Forms.TextBox()
        Me._Command8_1 = New System.Windows.Forms.Button()
        Me._txtRobocommand_0 = New System.Windows.Forms.TextBox()
        Me._robocommand1_0 = New System.Windows.Forms.Button()
        Me._txt_accel_0 = New System.Windows.Forms.TextBox()
        Me._txt_Velocity_0 = New System.Windows.Forms.TextBox()
        Me.txt_position = New System.Windows.Forms.TextBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me._Check1_3 = New System.Windows.Forms.CheckBox()
        Me._Check1_2 = New System.Windows.Forms.CheckBox()
        Me._Check1_1 = New System.Windows.Forms.CheckBox()
        Me._Check1_0 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tmr_record_usb_hardware = New System.Windows.Forms.Timer(Me.components)
        Me.txtErrorCount = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtCycles_per_min = New System.Windows.Forms.TextBox()
        Me.frameConnections = New System.Windows.Forms.GroupBox()
        Me.ComboSelectSroke = New System.Windows.Forms.ComboBox()
        Me.txtPortNum = New System.Windows.Forms.TextBox()
        Me.cmdConnect = New System.Windows.Forms.Button()
        Me._Option1_0 = New System.Windows.Forms.RadioButton()
        Me._Option1_1 = New System.Windows.Forms.RadioButton()
        Me.selectManualPortNum = New System.Windows.Forms.ComboBox()
        Me.Command9 = New System.Windows.Forms.Button()
        Me._lblConnectionStatus_4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._lblConnectionStatus_3 = New System.Windows.Forms.Label()
        Me._lblConnectionStatus_2 = New System.Windows.Forms.Label()
        Me._lblConnectionStatus_1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSelectPort = New System.Windows.Forms.Label()
        Me.tmrAutomode = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPalmControl = New System.Windows.Forms.Timer(Me.components)
        Me.Image11 = New System.Windows.Forms.PictureBox()
        Me.program_button_rollover = New System.Windows.Forms.PictureBox()
        Me.Image10 = New System.Windows.Forms.PictureBox()
        Me.exit_rollover = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.PictureBox()
        Me.stopLED = New System.Windows.Forms.PictureBox()
        Me.btnStart = New System.Windows.Forms.PictureBox()
        Me.playActive = New System.Windows.Forms.PictureBox()
        Me.Image12 = New System.Windows.Forms.PictureBox()
        Me.ConnectStatus = New System.Windows.Forms.PictureBox()
        Me.connectionLED = New System.Windows.Forms.PictureBox()
        Me.txtPosition = New System.Windows.Forms.Label()
        Me.txtVelocity = New System.Windows.Forms.Label()
        Me.txtAccel = New System.Windows.Forms.Label()
        Me.txtPullbackPosition = New System.Windows.Forms.Label()
        Me.txtMaxPosition = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._lblConnectionStatus_0 = New System.Windows.Forms.Label()
        Me.lblErrors = New System.Windows.Forms.Label()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Image7 = New System.Windows.Forms.PictureBox()
        Me.Image8 = New System.Windows.Forms.PictureBox()
        Me.Image9 = New System.Windows.Forms.PictureBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Command8 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblConnectionStatus = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.robocommand1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.txtRobocommand = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt_Velocity = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt_accel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Max_Pos_Slider = New System.Windows.Forms.TrackBar()
        Me.Pos_Slider1 = New System.Windows.Forms.TrackBar()
        Me.pullback_pos_slider = New System.Windows.Forms.TrackBar()
        Me.Vel_Slider2 = New System.Windows.Forms.TrackBar()
        Me.Accel_Slider3 = New System.Windows.Forms.TrackBar()
        Me.txtVstroker_speed = New System.Windows.Forms.TextBox()
        Me.txtSQLStatus = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSQLGetData = New System.Windows.Forms.Timer(Me.components)
        Me.txtSQLData = New System.Windows.Forms.TextBox()
        Me.txtSQLSpeed = New System.Windows.Forms.TextBox()
        Me.txtSQLMaxStroke = New System.Windows.Forms.TextBox()
        Me.txtSQLDepth = New System.Windows.Forms.TextBox()
        Me.txtSQLMaxDepth = New System.Windows.Forms.TextBox()
        Me.txtSQLSmoothness = New System.Windows.Forms.TextBox()
        Me.txtSQLRunFlag = New System.Windows.Forms.TextBox()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.btnStop2 = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.cmdProgramPanel = New System.Windows.Forms.Button()
        Me.btnConn = New System.Windows.Forms.Button()
        Me.txtControlPassword = New System.Windows.Forms.TextBox()
        Me.txtControlUsername = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnSendPWtoSQL = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRemoteControlActive = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.radiobtnWebControl = New System.Windows.Forms.RadioButton()
        Me.radiobtnVstrokerCotrol = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtInuseMinutes = New System.Windows.Forms.Label()
        Me.lblIDNumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblInhibitActive = New System.Windows.Forms.Label()
        Me.lblDepthSettingWarning = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtResponse = New System.Windows.Forms.TextBox()
        Me.tmrTestingOnly = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NetResize1 = New Brarevia.NetResize.NetResize(Me.components)
        Me.lblMaxStrokeSettingWarning = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.frameDebugStuff.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.frameDebugWindow.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.frameConnections.SuspendLayout()
        CType(Me.Image11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.program_button_rollover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exit_rollover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playActive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConnectStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.connectionLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblConnectionStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.robocommand1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRobocommand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Velocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_accel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_Pos_Slider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pos_Slider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pullback_pos_slider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vel_Slider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accel_Slider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(89, 875)
        Me.Text3.Margin = New System.Windows.Forms.Padding(2)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(219, 38)
        Me.Text3.TabIndex = 108
        Me.Text3.Text = "Text3"
        Me.Text3.Visible = False
        '
        'txt111
        '
        Me.txt111.AcceptsReturn = True
        Me.txt111.BackColor = System.Drawing.SystemColors.Window
        Me.txt111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt111.Location = New System.Drawing.Point(261, 914)
        Me.txt111.Margin = New System.Windows.Forms.Padding(2)
        Me.txt111.MaxLength = 0
        Me.txt111.Name = "txt111"
        Me.txt111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt111.Size = New System.Drawing.Size(46, 38)
        Me.txt111.TabIndex = 84
        Me.txt111.Text = "Text3"
        Me.txt111.Visible = False
        '
        'txtSelectedStroke
        '
        Me.txtSelectedStroke.AcceptsReturn = True
        Me.txtSelectedStroke.BackColor = System.Drawing.SystemColors.Window
        Me.txtSelectedStroke.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSelectedStroke.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelectedStroke.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSelectedStroke.Location = New System.Drawing.Point(41, 914)
        Me.txtSelectedStroke.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSelectedStroke.MaxLength = 0
        Me.txtSelectedStroke.Name = "txtSelectedStroke"
        Me.txtSelectedStroke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSelectedStroke.Size = New System.Drawing.Size(212, 38)
        Me.txtSelectedStroke.TabIndex = 83
        Me.txtSelectedStroke.Text = "Text3"
        Me.txtSelectedStroke.Visible = False
        '
        'txtChipID
        '
        Me.txtChipID.AcceptsReturn = True
        Me.txtChipID.BackColor = System.Drawing.SystemColors.Window
        Me.txtChipID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChipID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChipID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChipID.Location = New System.Drawing.Point(98, -11)
        Me.txtChipID.Margin = New System.Windows.Forms.Padding(2)
        Me.txtChipID.MaxLength = 0
        Me.txtChipID.Name = "txtChipID"
        Me.txtChipID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChipID.Size = New System.Drawing.Size(70, 39)
        Me.txtChipID.TabIndex = 79
        Me.txtChipID.Text = "txtChipID"
        Me.txtChipID.Visible = False
        '
        'frameDebugStuff
        '
        Me.frameDebugStuff.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.frameDebugStuff.Controls.Add(Me.Frame2)
        Me.frameDebugStuff.Controls.Add(Me.Command3)
        Me.frameDebugStuff.Controls.Add(Me.Frame1)
        Me.frameDebugStuff.Controls.Add(Me.txtAppPath)
        Me.frameDebugStuff.Controls.Add(Me.frameDebugWindow)
        Me.frameDebugStuff.Controls.Add(Me.Frame5)
        Me.frameDebugStuff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDebugStuff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameDebugStuff.Location = New System.Drawing.Point(321, 914)
        Me.frameDebugStuff.Margin = New System.Windows.Forms.Padding(2)
        Me.frameDebugStuff.Name = "frameDebugStuff"
        Me.frameDebugStuff.Padding = New System.Windows.Forms.Padding(0)
        Me.frameDebugStuff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameDebugStuff.Size = New System.Drawing.Size(1172, 868)
        Me.frameDebugStuff.TabIndex = 17
        Me.frameDebugStuff.TabStop = False
        Me.frameDebugStuff.Text = "DebugStuff"
        Me.frameDebugStuff.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.txt_recorded_hardware)
        Me.Frame2.Controls.Add(Me.cmdClearData)
        Me.Frame2.Controls.Add(Me.Command2)
        Me.Frame2.Controls.Add(Me.LoggerList)
        Me.Frame2.Controls.Add(Me.cmd_start_record)
        Me.Frame2.Controls.Add(Me.cmd_stop_record)
        Me.Frame2.Controls.Add(Me.txt_serial_number)
        Me.Frame2.Controls.Add(Me.txt_index_number)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(225, 20)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(2)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(928, 829)
        Me.Frame2.TabIndex = 85
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Frame2"
        '
        'txt_recorded_hardware
        '
        Me.txt_recorded_hardware.AcceptsReturn = True
        Me.txt_recorded_hardware.BackColor = System.Drawing.SystemColors.Window
        Me.txt_recorded_hardware.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_recorded_hardware.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_recorded_hardware.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_recorded_hardware.Location = New System.Drawing.Point(592, 28)
        Me.txt_recorded_hardware.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_recorded_hardware.MaxLength = 0
        Me.txt_recorded_hardware.Multiline = True
        Me.txt_recorded_hardware.Name = "txt_recorded_hardware"
        Me.txt_recorded_hardware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_recorded_hardware.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_recorded_hardware.Size = New System.Drawing.Size(312, 789)
        Me.txt_recorded_hardware.TabIndex = 95
        '
        'cmdClearData
        '
        Me.cmdClearData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearData.Location = New System.Drawing.Point(15, 348)
        Me.cmdClearData.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdClearData.Name = "cmdClearData"
        Me.cmdClearData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearData.Size = New System.Drawing.Size(179, 64)
        Me.cmdClearData.TabIndex = 94
        Me.cmdClearData.Text = "Clear Data"
        Me.cmdClearData.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(10, 28)
        Me.Command2.Margin = New System.Windows.Forms.Padding(2)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(138, 64)
        Me.Command2.TabIndex = 91
        Me.Command2.Text = "Find USB Converter"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'LoggerList
        '
        Me.LoggerList.BackColor = System.Drawing.SystemColors.Window
        Me.LoggerList.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoggerList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoggerList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoggerList.ItemHeight = 32
        Me.LoggerList.Location = New System.Drawing.Point(232, 0)
        Me.LoggerList.Margin = New System.Windows.Forms.Padding(2)
        Me.LoggerList.Name = "LoggerList"
        Me.LoggerList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoggerList.Size = New System.Drawing.Size(332, 676)
        Me.LoggerList.TabIndex = 90
        '
        'cmd_start_record
        '
        Me.cmd_start_record.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_start_record.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_start_record.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_start_record.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_start_record.Location = New System.Drawing.Point(8, 232)
        Me.cmd_start_record.Margin = New System.Windows.Forms.Padding(2)
        Me.cmd_start_record.Name = "cmd_start_record"
        Me.cmd_start_record.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_start_record.Size = New System.Drawing.Size(84, 52)
        Me.cmd_start_record.TabIndex = 89
        Me.cmd_start_record.Text = "Start Capture"
        Me.cmd_start_record.UseVisualStyleBackColor = False
        '
        'cmd_stop_record
        '
        Me.cmd_stop_record.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_stop_record.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_stop_record.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_stop_record.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_stop_record.Location = New System.Drawing.Point(110, 232)
        Me.cmd_stop_record.Margin = New System.Windows.Forms.Padding(2)
        Me.cmd_stop_record.Name = "cmd_stop_record"
        Me.cmd_stop_record.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_stop_record.Size = New System.Drawing.Size(84, 52)
        Me.cmd_stop_record.TabIndex = 88
        Me.cmd_stop_record.Text = "Stop Capture"
        Me.cmd_stop_record.UseVisualStyleBackColor = False
        '
        'txt_serial_number
        '
        Me.txt_serial_number.AcceptsReturn = True
        Me.txt_serial_number.BackColor = System.Drawing.SystemColors.Window
        Me.txt_serial_number.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_serial_number.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_serial_number.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_serial_number.Location = New System.Drawing.Point(10, 195)
        Me.txt_serial_number.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_serial_number.MaxLength = 0
        Me.txt_serial_number.Name = "txt_serial_number"
        Me.txt_serial_number.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_serial_number.Size = New System.Drawing.Size(146, 38)
        Me.txt_serial_number.TabIndex = 87
        Me.txt_serial_number.Text = "20208"
        '
        'txt_index_number
        '
        Me.txt_index_number.AcceptsReturn = True
        Me.txt_index_number.BackColor = System.Drawing.SystemColors.Window
        Me.txt_index_number.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_index_number.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_index_number.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_index_number.Location = New System.Drawing.Point(10, 132)
        Me.txt_index_number.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_index_number.MaxLength = 0
        Me.txt_index_number.Name = "txt_index_number"
        Me.txt_index_number.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_index_number.Size = New System.Drawing.Size(146, 38)
        Me.txt_index_number.TabIndex = 86
        Me.txt_index_number.Text = "1"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 170)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(144, 24)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "Start Serial Number"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(12, 105)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(144, 24)
        Me.Label12.TabIndex = 92
        Me.Label12.Text = "Start Index Number"
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(290, 410)
        Me.Command3.Margin = New System.Windows.Forms.Padding(2)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(272, 62)
        Me.Command3.TabIndex = 77
        Me.Command3.Text = "random number generator"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(10, 410)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(262, 122)
        Me.Frame1.TabIndex = 70
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Frame1"
        Me.Frame1.Visible = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(10, 20)
        Me.Command1.Margin = New System.Windows.Forms.Padding(2)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(112, 72)
        Me.Command1.TabIndex = 72
        Me.Command1.Text = "Command1"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(130, 20)
        Me.Text1.Margin = New System.Windows.Forms.Padding(2)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(92, 39)
        Me.Text1.TabIndex = 71
        Me.Text1.Text = "0"
        '
        'txtAppPath
        '
        Me.txtAppPath.AcceptsReturn = True
        Me.txtAppPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtAppPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAppPath.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAppPath.Location = New System.Drawing.Point(670, 200)
        Me.txtAppPath.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAppPath.MaxLength = 0
        Me.txtAppPath.Name = "txtAppPath"
        Me.txtAppPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAppPath.Size = New System.Drawing.Size(172, 39)
        Me.txtAppPath.TabIndex = 69
        Me.txtAppPath.Text = "Application Path"
        Me.txtAppPath.Visible = False
        '
        'frameDebugWindow
        '
        Me.frameDebugWindow.BackColor = System.Drawing.SystemColors.Control
        Me.frameDebugWindow.Controls.Add(Me._Text8_1)
        Me.frameDebugWindow.Controls.Add(Me._Text8_0)
        Me.frameDebugWindow.Controls.Add(Me._Text2_32)
        Me.frameDebugWindow.Controls.Add(Me._Text2_31)
        Me.frameDebugWindow.Controls.Add(Me._Text2_30)
        Me.frameDebugWindow.Controls.Add(Me._Text2_29)
        Me.frameDebugWindow.Controls.Add(Me._Text2_28)
        Me.frameDebugWindow.Controls.Add(Me._Text2_27)
        Me.frameDebugWindow.Controls.Add(Me._Text2_26)
        Me.frameDebugWindow.Controls.Add(Me._Text2_25)
        Me.frameDebugWindow.Controls.Add(Me._Text2_24)
        Me.frameDebugWindow.Controls.Add(Me._Text2_23)
        Me.frameDebugWindow.Controls.Add(Me._Text2_22)
        Me.frameDebugWindow.Controls.Add(Me._Text2_21)
        Me.frameDebugWindow.Controls.Add(Me.Text14)
        Me.frameDebugWindow.Controls.Add(Me._Text2_11)
        Me.frameDebugWindow.Controls.Add(Me._Text2_12)
        Me.frameDebugWindow.Controls.Add(Me._Text2_10)
        Me.frameDebugWindow.Controls.Add(Me._Text2_9)
        Me.frameDebugWindow.Controls.Add(Me._Text2_8)
        Me.frameDebugWindow.Controls.Add(Me._Text2_7)
        Me.frameDebugWindow.Controls.Add(Me._Text2_6)
        Me.frameDebugWindow.Controls.Add(Me._Text2_5)
        Me.frameDebugWindow.Controls.Add(Me._Text2_4)
        Me.frameDebugWindow.Controls.Add(Me._Text2_3)
        Me.frameDebugWindow.Controls.Add(Me._Text2_2)
        Me.frameDebugWindow.Controls.Add(Me._Text2_1)
        Me.frameDebugWindow.Controls.Add(Me.Text13)
        Me.frameDebugWindow.Controls.Add(Me.Label29)
        Me.frameDebugWindow.Controls.Add(Me.Label28)
        Me.frameDebugWindow.Controls.Add(Me.Label27)
        Me.frameDebugWindow.Controls.Add(Me.Label26)
        Me.frameDebugWindow.Controls.Add(Me.Label25)
        Me.frameDebugWindow.Enabled = False
        Me.frameDebugWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDebugWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameDebugWindow.Location = New System.Drawing.Point(0, 240)
        Me.frameDebugWindow.Margin = New System.Windows.Forms.Padding(2)
        Me.frameDebugWindow.Name = "frameDebugWindow"
        Me.frameDebugWindow.Padding = New System.Windows.Forms.Padding(0)
        Me.frameDebugWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameDebugWindow.Size = New System.Drawing.Size(1132, 162)
        Me.frameDebugWindow.TabIndex = 35
        Me.frameDebugWindow.TabStop = False
        Me.frameDebugWindow.Text = "Debug Window"
        '
        '_Text8_1
        '
        Me._Text8_1.AcceptsReturn = True
        Me._Text8_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_1, CType(1, Short))
        Me._Text8_1.Location = New System.Drawing.Point(880, 70)
        Me._Text8_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Text8_1.MaxLength = 0
        Me._Text8_1.Name = "_Text8_1"
        Me._Text8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_1.Size = New System.Drawing.Size(42, 39)
        Me._Text8_1.TabIndex = 63
        Me._Text8_1.Text = "Text8"
        '
        '_Text8_0
        '
        Me._Text8_0.AcceptsReturn = True
        Me._Text8_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_0, CType(0, Short))
        Me._Text8_0.Location = New System.Drawing.Point(840, 70)
        Me._Text8_0.Margin = New System.Windows.Forms.Padding(2)
        Me._Text8_0.MaxLength = 0
        Me._Text8_0.Name = "_Text8_0"
        Me._Text8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_0.Size = New System.Drawing.Size(42, 39)
        Me._Text8_0.TabIndex = 62
        Me._Text8_0.Text = "Text8"
        '
        '_Text2_32
        '
        Me._Text2_32.AcceptsReturn = True
        Me._Text2_32.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_32, CType(32, Short))
        Me._Text2_32.Location = New System.Drawing.Point(760, 70)
        Me._Text2_32.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_32.MaxLength = 0
        Me._Text2_32.Name = "_Text2_32"
        Me._Text2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_32.Size = New System.Drawing.Size(62, 39)
        Me._Text2_32.TabIndex = 61
        Me._Text2_32.Text = "Text2"
        '
        '_Text2_31
        '
        Me._Text2_31.AcceptsReturn = True
        Me._Text2_31.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_31, CType(31, Short))
        Me._Text2_31.Location = New System.Drawing.Point(700, 70)
        Me._Text2_31.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_31.MaxLength = 0
        Me._Text2_31.Name = "_Text2_31"
        Me._Text2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_31.Size = New System.Drawing.Size(62, 39)
        Me._Text2_31.TabIndex = 60
        Me._Text2_31.Text = "Text2"
        '
        '_Text2_30
        '
        Me._Text2_30.AcceptsReturn = True
        Me._Text2_30.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_30, CType(30, Short))
        Me._Text2_30.Location = New System.Drawing.Point(640, 70)
        Me._Text2_30.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_30.MaxLength = 0
        Me._Text2_30.Name = "_Text2_30"
        Me._Text2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_30.Size = New System.Drawing.Size(62, 39)
        Me._Text2_30.TabIndex = 59
        Me._Text2_30.Text = "Text2"
        '
        '_Text2_29
        '
        Me._Text2_29.AcceptsReturn = True
        Me._Text2_29.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_29, CType(29, Short))
        Me._Text2_29.Location = New System.Drawing.Point(580, 70)
        Me._Text2_29.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_29.MaxLength = 0
        Me._Text2_29.Name = "_Text2_29"
        Me._Text2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_29.Size = New System.Drawing.Size(62, 39)
        Me._Text2_29.TabIndex = 58
        Me._Text2_29.Text = "Text2"
        '
        '_Text2_28
        '
        Me._Text2_28.AcceptsReturn = True
        Me._Text2_28.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_28, CType(28, Short))
        Me._Text2_28.Location = New System.Drawing.Point(520, 70)
        Me._Text2_28.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_28.MaxLength = 0
        Me._Text2_28.Name = "_Text2_28"
        Me._Text2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_28.Size = New System.Drawing.Size(62, 39)
        Me._Text2_28.TabIndex = 57
        Me._Text2_28.Text = "Text2"
        '
        '_Text2_27
        '
        Me._Text2_27.AcceptsReturn = True
        Me._Text2_27.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_27, CType(27, Short))
        Me._Text2_27.Location = New System.Drawing.Point(460, 70)
        Me._Text2_27.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_27.MaxLength = 0
        Me._Text2_27.Name = "_Text2_27"
        Me._Text2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_27.Size = New System.Drawing.Size(62, 39)
        Me._Text2_27.TabIndex = 56
        Me._Text2_27.Text = "Text2"
        '
        '_Text2_26
        '
        Me._Text2_26.AcceptsReturn = True
        Me._Text2_26.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_26, CType(26, Short))
        Me._Text2_26.Location = New System.Drawing.Point(400, 70)
        Me._Text2_26.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_26.MaxLength = 0
        Me._Text2_26.Name = "_Text2_26"
        Me._Text2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_26.Size = New System.Drawing.Size(62, 39)
        Me._Text2_26.TabIndex = 55
        Me._Text2_26.Text = "Text2"
        '
        '_Text2_25
        '
        Me._Text2_25.AcceptsReturn = True
        Me._Text2_25.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_25, CType(25, Short))
        Me._Text2_25.Location = New System.Drawing.Point(340, 70)
        Me._Text2_25.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_25.MaxLength = 0
        Me._Text2_25.Name = "_Text2_25"
        Me._Text2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_25.Size = New System.Drawing.Size(62, 39)
        Me._Text2_25.TabIndex = 54
        Me._Text2_25.Text = "Text2"
        '
        '_Text2_24
        '
        Me._Text2_24.AcceptsReturn = True
        Me._Text2_24.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_24, CType(24, Short))
        Me._Text2_24.Location = New System.Drawing.Point(280, 70)
        Me._Text2_24.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_24.MaxLength = 0
        Me._Text2_24.Name = "_Text2_24"
        Me._Text2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_24.Size = New System.Drawing.Size(62, 39)
        Me._Text2_24.TabIndex = 53
        Me._Text2_24.Text = "Text2"
        '
        '_Text2_23
        '
        Me._Text2_23.AcceptsReturn = True
        Me._Text2_23.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_23, CType(23, Short))
        Me._Text2_23.Location = New System.Drawing.Point(220, 70)
        Me._Text2_23.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_23.MaxLength = 0
        Me._Text2_23.Name = "_Text2_23"
        Me._Text2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_23.Size = New System.Drawing.Size(62, 39)
        Me._Text2_23.TabIndex = 52
        Me._Text2_23.Text = "Text2"
        '
        '_Text2_22
        '
        Me._Text2_22.AcceptsReturn = True
        Me._Text2_22.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_22, CType(22, Short))
        Me._Text2_22.Location = New System.Drawing.Point(160, 70)
        Me._Text2_22.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_22.MaxLength = 0
        Me._Text2_22.Name = "_Text2_22"
        Me._Text2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_22.Size = New System.Drawing.Size(62, 39)
        Me._Text2_22.TabIndex = 51
        Me._Text2_22.Text = "Text2"
        '
        '_Text2_21
        '
        Me._Text2_21.AcceptsReturn = True
        Me._Text2_21.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_21, CType(21, Short))
        Me._Text2_21.Location = New System.Drawing.Point(100, 70)
        Me._Text2_21.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_21.MaxLength = 0
        Me._Text2_21.Name = "_Text2_21"
        Me._Text2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_21.Size = New System.Drawing.Size(62, 39)
        Me._Text2_21.TabIndex = 50
        Me._Text2_21.Text = "Text2"
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(840, 30)
        Me.Text14.Margin = New System.Windows.Forms.Padding(2)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(62, 39)
        Me.Text14.TabIndex = 49
        Me.Text14.Text = "Text14"
        '
        '_Text2_11
        '
        Me._Text2_11.AcceptsReturn = True
        Me._Text2_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_11, CType(11, Short))
        Me._Text2_11.Location = New System.Drawing.Point(700, 30)
        Me._Text2_11.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_11.MaxLength = 0
        Me._Text2_11.Name = "_Text2_11"
        Me._Text2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_11.Size = New System.Drawing.Size(62, 39)
        Me._Text2_11.TabIndex = 48
        Me._Text2_11.Text = "Text2"
        '
        '_Text2_12
        '
        Me._Text2_12.AcceptsReturn = True
        Me._Text2_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_12, CType(12, Short))
        Me._Text2_12.Location = New System.Drawing.Point(760, 30)
        Me._Text2_12.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_12.MaxLength = 0
        Me._Text2_12.Name = "_Text2_12"
        Me._Text2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_12.Size = New System.Drawing.Size(62, 39)
        Me._Text2_12.TabIndex = 47
        Me._Text2_12.Text = "Text2"
        '
        '_Text2_10
        '
        Me._Text2_10.AcceptsReturn = True
        Me._Text2_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_10, CType(10, Short))
        Me._Text2_10.Location = New System.Drawing.Point(640, 30)
        Me._Text2_10.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_10.MaxLength = 0
        Me._Text2_10.Name = "_Text2_10"
        Me._Text2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_10.Size = New System.Drawing.Size(62, 39)
        Me._Text2_10.TabIndex = 46
        Me._Text2_10.Text = "Text2"
        '
        '_Text2_9
        '
        Me._Text2_9.AcceptsReturn = True
        Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_9, CType(9, Short))
        Me._Text2_9.Location = New System.Drawing.Point(580, 30)
        Me._Text2_9.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_9.MaxLength = 0
        Me._Text2_9.Name = "_Text2_9"
        Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_9.Size = New System.Drawing.Size(62, 39)
        Me._Text2_9.TabIndex = 45
        Me._Text2_9.Text = "Text2"
        '
        '_Text2_8
        '
        Me._Text2_8.AcceptsReturn = True
        Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
        Me._Text2_8.Location = New System.Drawing.Point(520, 30)
        Me._Text2_8.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_8.MaxLength = 0
        Me._Text2_8.Name = "_Text2_8"
        Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_8.Size = New System.Drawing.Size(62, 39)
        Me._Text2_8.TabIndex = 44
        Me._Text2_8.Text = "Text2"
        '
        '_Text2_7
        '
        Me._Text2_7.AcceptsReturn = True
        Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
        Me._Text2_7.Location = New System.Drawing.Point(460, 30)
        Me._Text2_7.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_7.MaxLength = 0
        Me._Text2_7.Name = "_Text2_7"
        Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_7.Size = New System.Drawing.Size(62, 39)
        Me._Text2_7.TabIndex = 43
        Me._Text2_7.Text = "Text2"
        '
        '_Text2_6
        '
        Me._Text2_6.AcceptsReturn = True
        Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
        Me._Text2_6.Location = New System.Drawing.Point(400, 30)
        Me._Text2_6.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_6.MaxLength = 0
        Me._Text2_6.Name = "_Text2_6"
        Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_6.Size = New System.Drawing.Size(62, 39)
        Me._Text2_6.TabIndex = 42
        Me._Text2_6.Text = "Text2"
        '
        '_Text2_5
        '
        Me._Text2_5.AcceptsReturn = True
        Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
        Me._Text2_5.Location = New System.Drawing.Point(340, 30)
        Me._Text2_5.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_5.MaxLength = 0
        Me._Text2_5.Name = "_Text2_5"
        Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_5.Size = New System.Drawing.Size(62, 39)
        Me._Text2_5.TabIndex = 41
        Me._Text2_5.Text = "Text2"
        '
        '_Text2_4
        '
        Me._Text2_4.AcceptsReturn = True
        Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
        Me._Text2_4.Location = New System.Drawing.Point(280, 30)
        Me._Text2_4.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_4.MaxLength = 0
        Me._Text2_4.Name = "_Text2_4"
        Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_4.Size = New System.Drawing.Size(62, 39)
        Me._Text2_4.TabIndex = 40
        Me._Text2_4.Text = "Text2"
        '
        '_Text2_3
        '
        Me._Text2_3.AcceptsReturn = True
        Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
        Me._Text2_3.Location = New System.Drawing.Point(220, 30)
        Me._Text2_3.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_3.MaxLength = 0
        Me._Text2_3.Name = "_Text2_3"
        Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_3.Size = New System.Drawing.Size(62, 39)
        Me._Text2_3.TabIndex = 39
        Me._Text2_3.Text = "Text2"
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
        Me._Text2_2.Location = New System.Drawing.Point(160, 30)
        Me._Text2_2.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(62, 39)
        Me._Text2_2.TabIndex = 38
        Me._Text2_2.Text = "Text2"
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(100, 30)
        Me._Text2_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(62, 39)
        Me._Text2_1.TabIndex = 37
        Me._Text2_1.Text = "Text2"
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(910, 120)
        Me.Text13.Margin = New System.Windows.Forms.Padding(2)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(82, 39)
        Me.Text13.TabIndex = 36
        Me.Text13.Text = "Text13"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(940, 40)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(52, 22)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "Chr$(2)"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(940, 80)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(52, 22)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "Chr$(2)"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(30, 30)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(52, 22)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "Chr$(2)"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(30, 70)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(52, 22)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Chr$(2)"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(840, 10)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(62, 22)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "BCC"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame5.Controls.Add(Me.Text4)
        Me.Frame5.Controls.Add(Me._txtRobocommand_1)
        Me.Frame5.Controls.Add(Me._Command8_1)
        Me.Frame5.Controls.Add(Me._txtRobocommand_0)
        Me.Frame5.Controls.Add(Me._robocommand1_0)
        Me.Frame5.Controls.Add(Me._txt_accel_0)
        Me.Frame5.Controls.Add(Me._txt_Velocity_0)
        Me.Frame5.Controls.Add(Me.txt_position)
        Me.Frame5.Controls.Add(Me.Frame4)
        Me.Frame5.Controls.Add(Me.Label23)
        Me.Frame5.Controls.Add(Me.Label22)
        Me.Frame5.Controls.Add(Me.Label21)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(0, 30)
        Me.Frame5.Margin = New System.Windows.Forms.Padding(2)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(662, 212)
        Me.Frame5.TabIndex = 18
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Frame5"
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(280, 30)
        Me.Text4.Margin = New System.Windows.Forms.Padding(2)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(92, 39)
        Me.Text4.TabIndex = 31
        Me.Text4.Text = "Text4"
        '
        '_txtRobocommand_1
        '
        Me._txtRobocommand_1.AcceptsReturn = True
        Me._txtRobocommand_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtRobocommand_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRobocommand_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRobocommand_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRobocommand.SetIndex(Me._txtRobocommand_1, CType(1, Short))
        Me._txtRobocommand_1.Location = New System.Drawing.Point(10, 160)
        Me._txtRobocommand_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtRobocommand_1.MaxLength = 0
        Me._txtRobocommand_1.Name = "_txtRobocommand_1"
        Me._txtRobocommand_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRobocommand_1.Size = New System.Drawing.Size(152, 39)
        Me._txtRobocommand_1.TabIndex = 30
        Me._txtRobocommand_1.Text = "0aFFFFF26A00"
        '
        '_Command8_1
        '
        Me._Command8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command8_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.SetIndex(Me._Command8_1, CType(1, Short))
        Me._Command8_1.Location = New System.Drawing.Point(170, 160)
        Me._Command8_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Command8_1.Name = "_Command8_1"
        Me._Command8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command8_1.Size = New System.Drawing.Size(132, 32)
        Me._Command8_1.TabIndex = 29
        Me._Command8_1.Text = "Command8"
        Me._Command8_1.UseVisualStyleBackColor = False
        '
        '_txtRobocommand_0
        '
        Me._txtRobocommand_0.AcceptsReturn = True
        Me._txtRobocommand_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtRobocommand_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRobocommand_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRobocommand_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRobocommand.SetIndex(Me._txtRobocommand_0, CType(0, Short))
        Me._txtRobocommand_0.Location = New System.Drawing.Point(10, 120)
        Me._txtRobocommand_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtRobocommand_0.MaxLength = 0
        Me._txtRobocommand_0.Name = "_txtRobocommand_0"
        Me._txtRobocommand_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRobocommand_0.Size = New System.Drawing.Size(152, 39)
        Me._txtRobocommand_0.TabIndex = 28
        Me._txtRobocommand_0.Text = "0o0700000000"
        '
        '_robocommand1_0
        '
        Me._robocommand1_0.BackColor = System.Drawing.SystemColors.Control
        Me._robocommand1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._robocommand1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._robocommand1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.robocommand1.SetIndex(Me._robocommand1_0, CType(0, Short))
        Me._robocommand1_0.Location = New System.Drawing.Point(170, 120)
        Me._robocommand1_0.Margin = New System.Windows.Forms.Padding(2)
        Me._robocommand1_0.Name = "_robocommand1_0"
        Me._robocommand1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._robocommand1_0.Size = New System.Drawing.Size(132, 32)
        Me._robocommand1_0.TabIndex = 27
        Me._robocommand1_0.Text = "Command8"
        Me._robocommand1_0.UseVisualStyleBackColor = False
        '
        '_txt_accel_0
        '
        Me._txt_accel_0.AcceptsReturn = True
        Me._txt_accel_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_accel_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_accel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt_accel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_accel.SetIndex(Me._txt_accel_0, CType(0, Short))
        Me._txt_accel_0.Location = New System.Drawing.Point(90, 80)
        Me._txt_accel_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txt_accel_0.MaxLength = 0
        Me._txt_accel_0.Name = "_txt_accel_0"
        Me._txt_accel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_accel_0.Size = New System.Drawing.Size(92, 39)
        Me._txt_accel_0.TabIndex = 26
        Me._txt_accel_0.Text = "50"
        '
        '_txt_Velocity_0
        '
        Me._txt_Velocity_0.AcceptsReturn = True
        Me._txt_Velocity_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_Velocity_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_Velocity_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt_Velocity_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Velocity.SetIndex(Me._txt_Velocity_0, CType(0, Short))
        Me._txt_Velocity_0.Location = New System.Drawing.Point(90, 50)
        Me._txt_Velocity_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txt_Velocity_0.MaxLength = 0
        Me._txt_Velocity_0.Name = "_txt_Velocity_0"
        Me._txt_Velocity_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_Velocity_0.Size = New System.Drawing.Size(92, 39)
        Me._txt_Velocity_0.TabIndex = 25
        Me._txt_Velocity_0.Text = "50"
        '
        'txt_position
        '
        Me.txt_position.AcceptsReturn = True
        Me.txt_position.BackColor = System.Drawing.SystemColors.Window
        Me.txt_position.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_position.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_position.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_position.Location = New System.Drawing.Point(90, 20)
        Me.txt_position.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_position.MaxLength = 0
        Me.txt_position.Name = "txt_position"
        Me.txt_position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_position.Size = New System.Drawing.Size(92, 39)
        Me.txt_position.TabIndex = 24
        Me.txt_position.Text = "50"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame4.Controls.Add(Me._Check1_3)
        Me.Frame4.Controls.Add(Me._Check1_2)
        Me.Frame4.Controls.Add(Me._Check1_1)
        Me.Frame4.Controls.Add(Me._Check1_0)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(530, 0)
        Me.Frame4.Margin = New System.Windows.Forms.Padding(2)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(132, 212)
        Me.Frame4.TabIndex = 19
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Frame4"
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Checked = True
        Me._Check1_3.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(30, 120)
        Me._Check1_3.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(92, 32)
        Me._Check1_3.TabIndex = 23
        Me._Check1_3.Text = "input 4"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Checked = True
        Me._Check1_2.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(30, 90)
        Me._Check1_2.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(92, 32)
        Me._Check1_2.TabIndex = 22
        Me._Check1_2.Text = "input 3"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Checked = True
        Me._Check1_1.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(30, 60)
        Me._Check1_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(92, 32)
        Me._Check1_1.TabIndex = 21
        Me._Check1_1.Text = "input 2"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Checked = True
        Me._Check1_0.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(30, 30)
        Me._Check1_0.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(92, 32)
        Me._Check1_0.TabIndex = 20
        Me._Check1_0.Text = "input 1"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(10, 80)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(62, 22)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Accel"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(10, 50)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(62, 22)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Velocity"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(10, 20)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(62, 22)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Position"
        '
        'tmr_record_usb_hardware
        '
        Me.tmr_record_usb_hardware.Interval = 200
        '
        'txtErrorCount
        '
        Me.txtErrorCount.AcceptsReturn = True
        Me.txtErrorCount.BackColor = System.Drawing.SystemColors.Window
        Me.txtErrorCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtErrorCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrorCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErrorCount.Location = New System.Drawing.Point(-5, 19)
        Me.txtErrorCount.Margin = New System.Windows.Forms.Padding(2)
        Me.txtErrorCount.MaxLength = 0
        Me.txtErrorCount.Name = "txtErrorCount"
        Me.txtErrorCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtErrorCount.Size = New System.Drawing.Size(96, 39)
        Me.txtErrorCount.TabIndex = 78
        Me.txtErrorCount.Text = "txtErrorCount"
        Me.txtErrorCount.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'txtCycles_per_min
        '
        Me.txtCycles_per_min.AcceptsReturn = True
        Me.txtCycles_per_min.BackColor = System.Drawing.SystemColors.Window
        Me.txtCycles_per_min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCycles_per_min.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCycles_per_min.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCycles_per_min.Location = New System.Drawing.Point(-5, -11)
        Me.txtCycles_per_min.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCycles_per_min.MaxLength = 0
        Me.txtCycles_per_min.Name = "txtCycles_per_min"
        Me.txtCycles_per_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCycles_per_min.Size = New System.Drawing.Size(96, 39)
        Me.txtCycles_per_min.TabIndex = 15
        Me.txtCycles_per_min.Text = "cycles_per_min"
        Me.txtCycles_per_min.Visible = False
        '
        'frameConnections
        '
        Me.frameConnections.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.frameConnections.Controls.Add(Me.ComboSelectSroke)
        Me.frameConnections.Controls.Add(Me.txtPortNum)
        Me.frameConnections.Controls.Add(Me.cmdConnect)
        Me.frameConnections.Controls.Add(Me._Option1_0)
        Me.frameConnections.Controls.Add(Me._Option1_1)
        Me.frameConnections.Controls.Add(Me.selectManualPortNum)
        Me.frameConnections.Controls.Add(Me.Command9)
        Me.frameConnections.Controls.Add(Me._lblConnectionStatus_4)
        Me.frameConnections.Controls.Add(Me.Label8)
        Me.frameConnections.Controls.Add(Me._lblConnectionStatus_3)
        Me.frameConnections.Controls.Add(Me._lblConnectionStatus_2)
        Me.frameConnections.Controls.Add(Me._lblConnectionStatus_1)
        Me.frameConnections.Controls.Add(Me.Label9)
        Me.frameConnections.Controls.Add(Me.Label6)
        Me.frameConnections.Controls.Add(Me.lblSelectPort)
        Me.frameConnections.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameConnections.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frameConnections.Location = New System.Drawing.Point(261, 195)
        Me.frameConnections.Margin = New System.Windows.Forms.Padding(2)
        Me.frameConnections.Name = "frameConnections"
        Me.frameConnections.Padding = New System.Windows.Forms.Padding(0)
        Me.frameConnections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameConnections.Size = New System.Drawing.Size(702, 270)
        Me.frameConnections.TabIndex = 5
        Me.frameConnections.TabStop = False
        Me.frameConnections.Visible = False
        '
        'ComboSelectSroke
        '
        Me.ComboSelectSroke.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboSelectSroke.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSelectSroke.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSelectSroke.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSelectSroke.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSelectSroke.Location = New System.Drawing.Point(390, 190)
        Me.ComboSelectSroke.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboSelectSroke.Name = "ComboSelectSroke"
        Me.ComboSelectSroke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSelectSroke.Size = New System.Drawing.Size(252, 54)
        Me.ComboSelectSroke.TabIndex = 106
        '
        'txtPortNum
        '
        Me.txtPortNum.AcceptsReturn = True
        Me.txtPortNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtPortNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPortNum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPortNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPortNum.Location = New System.Drawing.Point(388, 30)
        Me.txtPortNum.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPortNum.MaxLength = 0
        Me.txtPortNum.Name = "txtPortNum"
        Me.txtPortNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPortNum.Size = New System.Drawing.Size(142, 45)
        Me.txtPortNum.TabIndex = 11
        Me.txtPortNum.Text = """Not Detected"""
        Me.txtPortNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdConnect
        '
        Me.cmdConnect.BackColor = System.Drawing.SystemColors.Control
        Me.cmdConnect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdConnect.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConnect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdConnect.Location = New System.Drawing.Point(10, 18)
        Me.cmdConnect.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdConnect.Size = New System.Drawing.Size(162, 72)
        Me.cmdConnect.TabIndex = 10
        Me.cmdConnect.Text = "Scan for Lorvera "
        Me.cmdConnect.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Option1_0.Checked = True
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(30, 530)
        Me._Option1_0.Margin = New System.Windows.Forms.Padding(2)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(492, 32)
        Me._Option1_0.TabIndex = 9
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "AutoScan for the Lorvera "
        Me._Option1_0.UseVisualStyleBackColor = False
        Me._Option1_0.Visible = False
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Enabled = False
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(30, 570)
        Me._Option1_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(522, 38)
        Me._Option1_1.TabIndex = 8
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Manually Select the Lorvera "
        Me._Option1_1.UseVisualStyleBackColor = False
        Me._Option1_1.Visible = False
        '
        'selectManualPortNum
        '
        Me.selectManualPortNum.BackColor = System.Drawing.SystemColors.Window
        Me.selectManualPortNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.selectManualPortNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectManualPortNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.selectManualPortNum.Location = New System.Drawing.Point(40, 680)
        Me.selectManualPortNum.Margin = New System.Windows.Forms.Padding(2)
        Me.selectManualPortNum.Name = "selectManualPortNum"
        Me.selectManualPortNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.selectManualPortNum.Size = New System.Drawing.Size(192, 40)
        Me.selectManualPortNum.TabIndex = 7
        Me.selectManualPortNum.Text = "Combo1  "
        Me.selectManualPortNum.Visible = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.SystemColors.Control
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(10, 100)
        Me.Command9.Margin = New System.Windows.Forms.Padding(2)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(162, 72)
        Me.Command9.TabIndex = 6
        Me.Command9.Text = "Close "
        Me.Command9.UseVisualStyleBackColor = False
        '
        '_lblConnectionStatus_4
        '
        Me._lblConnectionStatus_4.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConnectionStatus_4.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConnectionStatus_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_4, CType(4, Short))
        Me._lblConnectionStatus_4.Location = New System.Drawing.Point(92, 195)
        Me._lblConnectionStatus_4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblConnectionStatus_4.Name = "_lblConnectionStatus_4"
        Me._lblConnectionStatus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConnectionStatus_4.Size = New System.Drawing.Size(289, 22)
        Me._lblConnectionStatus_4.TabIndex = 107
        Me._lblConnectionStatus_4.Text = "Select Your Lorvera Model:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(180, 60)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(302, 22)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "CONNECTION STATUS:"
        '
        '_lblConnectionStatus_3
        '
        Me._lblConnectionStatus_3.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConnectionStatus_3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConnectionStatus_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_3, CType(3, Short))
        Me._lblConnectionStatus_3.Location = New System.Drawing.Point(180, 152)
        Me._lblConnectionStatus_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblConnectionStatus_3.Name = "_lblConnectionStatus_3"
        Me._lblConnectionStatus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConnectionStatus_3.Size = New System.Drawing.Size(502, 22)
        Me._lblConnectionStatus_3.TabIndex = 75
        Me._lblConnectionStatus_3.Text = "Lorvera Not Connected"
        '
        '_lblConnectionStatus_2
        '
        Me._lblConnectionStatus_2.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConnectionStatus_2.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConnectionStatus_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_2, CType(2, Short))
        Me._lblConnectionStatus_2.Location = New System.Drawing.Point(180, 120)
        Me._lblConnectionStatus_2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblConnectionStatus_2.Name = "_lblConnectionStatus_2"
        Me._lblConnectionStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConnectionStatus_2.Size = New System.Drawing.Size(502, 22)
        Me._lblConnectionStatus_2.TabIndex = 74
        Me._lblConnectionStatus_2.Text = "Lorvera Not Connected"
        '
        '_lblConnectionStatus_1
        '
        Me._lblConnectionStatus_1.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConnectionStatus_1.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConnectionStatus_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_1, CType(1, Short))
        Me._lblConnectionStatus_1.Location = New System.Drawing.Point(180, 90)
        Me._lblConnectionStatus_1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblConnectionStatus_1.Name = "_lblConnectionStatus_1"
        Me._lblConnectionStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConnectionStatus_1.Size = New System.Drawing.Size(502, 22)
        Me._lblConnectionStatus_1.TabIndex = 73
        Me._lblConnectionStatus_1.Text = "Lorvera Not Connected"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(180, 30)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(239, 22)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "LORVERA PORT:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(30, 490)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(512, 52)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Select Your Connection Method"
        Me.Label6.Visible = False
        '
        'lblSelectPort
        '
        Me.lblSelectPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSelectPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectPort.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectPort.Location = New System.Drawing.Point(30, 620)
        Me.lblSelectPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSelectPort.Name = "lblSelectPort"
        Me.lblSelectPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectPort.Size = New System.Drawing.Size(512, 52)
        Me.lblSelectPort.TabIndex = 12
        Me.lblSelectPort.Text = "Select Port for Manual Connection"
        Me.lblSelectPort.Visible = False
        '
        'tmrAutomode
        '
        Me.tmrAutomode.Interval = 1
        '
        'tmrPalmControl
        '
        Me.tmrPalmControl.Interval = 1
        '
        'Image11
        '
        Me.Image11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image11.Location = New System.Drawing.Point(960, 478)
        Me.Image11.Margin = New System.Windows.Forms.Padding(2)
        Me.Image11.Name = "Image11"
        Me.Image11.Size = New System.Drawing.Size(72, 79)
        Me.Image11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image11.TabIndex = 111
        Me.Image11.TabStop = False
        Me.Image11.Visible = False
        '
        'program_button_rollover
        '
        Me.program_button_rollover.Cursor = System.Windows.Forms.Cursors.Default
        Me.program_button_rollover.Image = CType(resources.GetObject("program_button_rollover.Image"), System.Drawing.Image)
        Me.program_button_rollover.Location = New System.Drawing.Point(868, 480)
        Me.program_button_rollover.Margin = New System.Windows.Forms.Padding(2)
        Me.program_button_rollover.Name = "program_button_rollover"
        Me.program_button_rollover.Size = New System.Drawing.Size(68, 68)
        Me.program_button_rollover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.program_button_rollover.TabIndex = 112
        Me.program_button_rollover.TabStop = False
        Me.program_button_rollover.Visible = False
        '
        'Image10
        '
        Me.Image10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image10.Location = New System.Drawing.Point(698, 478)
        Me.Image10.Margin = New System.Windows.Forms.Padding(2)
        Me.Image10.Name = "Image10"
        Me.Image10.Size = New System.Drawing.Size(72, 81)
        Me.Image10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image10.TabIndex = 113
        Me.Image10.TabStop = False
        Me.Image10.Visible = False
        '
        'exit_rollover
        '
        Me.exit_rollover.Cursor = System.Windows.Forms.Cursors.Default
        Me.exit_rollover.Image = CType(resources.GetObject("exit_rollover.Image"), System.Drawing.Image)
        Me.exit_rollover.Location = New System.Drawing.Point(600, 482)
        Me.exit_rollover.Margin = New System.Windows.Forms.Padding(2)
        Me.exit_rollover.Name = "exit_rollover"
        Me.exit_rollover.Size = New System.Drawing.Size(62, 64)
        Me.exit_rollover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.exit_rollover.TabIndex = 114
        Me.exit_rollover.TabStop = False
        Me.exit_rollover.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(96, 408)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(86, 21)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "Smoothness"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(96, 338)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(86, 21)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Speed"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(96, 266)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(86, 21)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Max Stroke"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(96, 195)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(86, 21)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Depth"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(96, 126)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(86, 19)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Max Depth"
        '
        'btnStop
        '
        Me.btnStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnStop.Location = New System.Drawing.Point(418, 480)
        Me.btnStop.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(74, 72)
        Me.btnStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnStop.TabIndex = 115
        Me.btnStop.TabStop = False
        Me.btnStop.Visible = False
        '
        'stopLED
        '
        Me.stopLED.Cursor = System.Windows.Forms.Cursors.Default
        Me.stopLED.Image = CType(resources.GetObject("stopLED.Image"), System.Drawing.Image)
        Me.stopLED.Location = New System.Drawing.Point(335, 480)
        Me.stopLED.Margin = New System.Windows.Forms.Padding(2)
        Me.stopLED.Name = "stopLED"
        Me.stopLED.Size = New System.Drawing.Size(69, 68)
        Me.stopLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopLED.TabIndex = 116
        Me.stopLED.TabStop = False
        Me.stopLED.Visible = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.Transparent
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(175, 480)
        Me.btnStart.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(78, 79)
        Me.btnStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnStart.TabIndex = 117
        Me.btnStart.TabStop = False
        Me.btnStart.Tag = ""
        Me.btnStart.Visible = False
        '
        'playActive
        '
        Me.playActive.Cursor = System.Windows.Forms.Cursors.Default
        Me.playActive.Image = CType(resources.GetObject("playActive.Image"), System.Drawing.Image)
        Me.playActive.Location = New System.Drawing.Point(105, 480)
        Me.playActive.Margin = New System.Windows.Forms.Padding(2)
        Me.playActive.Name = "playActive"
        Me.playActive.Size = New System.Drawing.Size(62, 64)
        Me.playActive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playActive.TabIndex = 118
        Me.playActive.TabStop = False
        Me.playActive.Visible = False
        '
        'Image12
        '
        Me.Image12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image12.Location = New System.Drawing.Point(1140, 480)
        Me.Image12.Margin = New System.Windows.Forms.Padding(2)
        Me.Image12.Name = "Image12"
        Me.Image12.Size = New System.Drawing.Size(50, 72)
        Me.Image12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image12.TabIndex = 119
        Me.Image12.TabStop = False
        Me.Image12.Visible = False
        '
        'ConnectStatus
        '
        Me.ConnectStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConnectStatus.Image = CType(resources.GetObject("ConnectStatus.Image"), System.Drawing.Image)
        Me.ConnectStatus.Location = New System.Drawing.Point(1059, 478)
        Me.ConnectStatus.Margin = New System.Windows.Forms.Padding(2)
        Me.ConnectStatus.Name = "ConnectStatus"
        Me.ConnectStatus.Size = New System.Drawing.Size(112, 79)
        Me.ConnectStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ConnectStatus.TabIndex = 120
        Me.ConnectStatus.TabStop = False
        Me.ConnectStatus.Visible = False
        '
        'connectionLED
        '
        Me.connectionLED.BackColor = System.Drawing.Color.Transparent
        Me.connectionLED.Cursor = System.Windows.Forms.Cursors.Default
        Me.connectionLED.Image = CType(resources.GetObject("connectionLED.Image"), System.Drawing.Image)
        Me.connectionLED.Location = New System.Drawing.Point(71, 34)
        Me.connectionLED.Margin = New System.Windows.Forms.Padding(2)
        Me.connectionLED.Name = "connectionLED"
        Me.connectionLED.Size = New System.Drawing.Size(58, 46)
        Me.connectionLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.connectionLED.TabIndex = 121
        Me.connectionLED.TabStop = False
        Me.connectionLED.Visible = False
        '
        'txtPosition
        '
        Me.txtPosition.BackColor = System.Drawing.Color.Gray
        Me.txtPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtPosition.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPosition.Location = New System.Drawing.Point(1118, 208)
        Me.txtPosition.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPosition.Size = New System.Drawing.Size(59, 21)
        Me.txtPosition.TabIndex = 100
        Me.txtPosition.Text = "123"
        Me.txtPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVelocity
        '
        Me.txtVelocity.BackColor = System.Drawing.Color.Gray
        Me.txtVelocity.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtVelocity.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtVelocity.Location = New System.Drawing.Point(1118, 349)
        Me.txtVelocity.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtVelocity.Name = "txtVelocity"
        Me.txtVelocity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocity.Size = New System.Drawing.Size(59, 21)
        Me.txtVelocity.TabIndex = 99
        Me.txtVelocity.Text = "123"
        Me.txtVelocity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAccel
        '
        Me.txtAccel.BackColor = System.Drawing.Color.Gray
        Me.txtAccel.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtAccel.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAccel.Location = New System.Drawing.Point(1118, 420)
        Me.txtAccel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtAccel.Name = "txtAccel"
        Me.txtAccel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccel.Size = New System.Drawing.Size(59, 21)
        Me.txtAccel.TabIndex = 98
        Me.txtAccel.Text = "123"
        Me.txtAccel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPullbackPosition
        '
        Me.txtPullbackPosition.BackColor = System.Drawing.Color.Gray
        Me.txtPullbackPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtPullbackPosition.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPullbackPosition.ForeColor = System.Drawing.Color.Black
        Me.txtPullbackPosition.Location = New System.Drawing.Point(1118, 278)
        Me.txtPullbackPosition.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtPullbackPosition.Name = "txtPullbackPosition"
        Me.txtPullbackPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPullbackPosition.Size = New System.Drawing.Size(59, 21)
        Me.txtPullbackPosition.TabIndex = 97
        Me.txtPullbackPosition.Text = "123"
        Me.txtPullbackPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMaxPosition
        '
        Me.txtMaxPosition.BackColor = System.Drawing.Color.Gray
        Me.txtMaxPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtMaxPosition.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMaxPosition.Location = New System.Drawing.Point(1118, 136)
        Me.txtMaxPosition.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtMaxPosition.Name = "txtMaxPosition"
        Me.txtMaxPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaxPosition.Size = New System.Drawing.Size(59, 21)
        Me.txtMaxPosition.TabIndex = 96
        Me.txtMaxPosition.Text = "123"
        Me.txtMaxPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(966, 82)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(265, 18)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "SSV1.5-E1-23865-NS"
        '
        '_lblConnectionStatus_0
        '
        Me._lblConnectionStatus_0.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConnectionStatus_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConnectionStatus_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_0, CType(0, Short))
        Me._lblConnectionStatus_0.Location = New System.Drawing.Point(39, 82)
        Me._lblConnectionStatus_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblConnectionStatus_0.Name = "_lblConnectionStatus_0"
        Me._lblConnectionStatus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConnectionStatus_0.Size = New System.Drawing.Size(172, 18)
        Me._lblConnectionStatus_0.TabIndex = 16
        Me._lblConnectionStatus_0.Text = "Lorvera Not Connected"
        '
        'lblErrors
        '
        Me.lblErrors.BackColor = System.Drawing.Color.Transparent
        Me.lblErrors.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrors.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrors.Location = New System.Drawing.Point(1672, -128)
        Me.lblErrors.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrors.Size = New System.Drawing.Size(52, 22)
        Me.lblErrors.TabIndex = 4
        Me.lblErrors.Text = "0"
        Me.lblErrors.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(1095, 118)
        Me.Image4.Margin = New System.Windows.Forms.Padding(2)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(101, 59)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 122
        Me.Image4.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(1095, 401)
        Me.Image1.Margin = New System.Windows.Forms.Padding(2)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(101, 59)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 123
        Me.Image1.TabStop = False
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Image = CType(resources.GetObject("Image7.Image"), System.Drawing.Image)
        Me.Image7.Location = New System.Drawing.Point(1095, 188)
        Me.Image7.Margin = New System.Windows.Forms.Padding(2)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(101, 59)
        Me.Image7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image7.TabIndex = 124
        Me.Image7.TabStop = False
        '
        'Image8
        '
        Me.Image8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image8.Image = CType(resources.GetObject("Image8.Image"), System.Drawing.Image)
        Me.Image8.Location = New System.Drawing.Point(1095, 330)
        Me.Image8.Margin = New System.Windows.Forms.Padding(2)
        Me.Image8.Name = "Image8"
        Me.Image8.Size = New System.Drawing.Size(101, 59)
        Me.Image8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image8.TabIndex = 125
        Me.Image8.TabStop = False
        '
        'Image9
        '
        Me.Image9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image9.Image = CType(resources.GetObject("Image9.Image"), System.Drawing.Image)
        Me.Image9.Location = New System.Drawing.Point(1095, 259)
        Me.Image9.Margin = New System.Windows.Forms.Padding(2)
        Me.Image9.Name = "Image9"
        Me.Image9.Size = New System.Drawing.Size(101, 59)
        Me.Image9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image9.TabIndex = 126
        Me.Image9.TabStop = False
        '
        'Image2
        '
        Me.Image2.BackColor = System.Drawing.Color.Turquoise
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(-135, -215)
        Me.Image2.Margin = New System.Windows.Forms.Padding(2)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(1642, 1019)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 127
        Me.Image2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Location = New System.Drawing.Point(8, 73)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 56)
        Me.Button1.TabIndex = 128
        Me.Button1.Text = "Activate Remote Access"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Max_Pos_Slider
        '
        Me.Max_Pos_Slider.Location = New System.Drawing.Point(184, 119)
        Me.Max_Pos_Slider.Margin = New System.Windows.Forms.Padding(2)
        Me.Max_Pos_Slider.Maximum = 203
        Me.Max_Pos_Slider.Name = "Max_Pos_Slider"
        Me.Max_Pos_Slider.Size = New System.Drawing.Size(912, 114)
        Me.Max_Pos_Slider.TabIndex = 129
        Me.Max_Pos_Slider.Value = 100
        '
        'Pos_Slider1
        '
        Me.Pos_Slider1.Location = New System.Drawing.Point(184, 191)
        Me.Pos_Slider1.Margin = New System.Windows.Forms.Padding(2)
        Me.Pos_Slider1.Maximum = 203
        Me.Pos_Slider1.Name = "Pos_Slider1"
        Me.Pos_Slider1.Size = New System.Drawing.Size(912, 114)
        Me.Pos_Slider1.TabIndex = 130
        Me.Pos_Slider1.Value = 100
        '
        'pullback_pos_slider
        '
        Me.pullback_pos_slider.Location = New System.Drawing.Point(184, 262)
        Me.pullback_pos_slider.Margin = New System.Windows.Forms.Padding(2)
        Me.pullback_pos_slider.Maximum = 203
        Me.pullback_pos_slider.Minimum = 10
        Me.pullback_pos_slider.Name = "pullback_pos_slider"
        Me.pullback_pos_slider.Size = New System.Drawing.Size(912, 114)
        Me.pullback_pos_slider.TabIndex = 131
        Me.pullback_pos_slider.Value = 10
        '
        'Vel_Slider2
        '
        Me.Vel_Slider2.Location = New System.Drawing.Point(184, 335)
        Me.Vel_Slider2.Margin = New System.Windows.Forms.Padding(2)
        Me.Vel_Slider2.Maximum = 1000
        Me.Vel_Slider2.Name = "Vel_Slider2"
        Me.Vel_Slider2.Size = New System.Drawing.Size(912, 114)
        Me.Vel_Slider2.TabIndex = 132
        Me.Vel_Slider2.TickFrequency = 10
        Me.Vel_Slider2.Value = 10
        '
        'Accel_Slider3
        '
        Me.Accel_Slider3.Location = New System.Drawing.Point(184, 408)
        Me.Accel_Slider3.Margin = New System.Windows.Forms.Padding(2)
        Me.Accel_Slider3.Maximum = 100
        Me.Accel_Slider3.Minimum = 1
        Me.Accel_Slider3.Name = "Accel_Slider3"
        Me.Accel_Slider3.Size = New System.Drawing.Size(912, 114)
        Me.Accel_Slider3.TabIndex = 133
        Me.Accel_Slider3.Value = 1
        '
        'txtVstroker_speed
        '
        Me.txtVstroker_speed.Location = New System.Drawing.Point(402, 875)
        Me.txtVstroker_speed.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVstroker_speed.Name = "txtVstroker_speed"
        Me.txtVstroker_speed.Size = New System.Drawing.Size(114, 39)
        Me.txtVstroker_speed.TabIndex = 134
        Me.txtVstroker_speed.Visible = False
        '
        'txtSQLStatus
        '
        Me.txtSQLStatus.Location = New System.Drawing.Point(252, 103)
        Me.txtSQLStatus.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLStatus.Name = "txtSQLStatus"
        Me.txtSQLStatus.Size = New System.Drawing.Size(253, 39)
        Me.txtSQLStatus.TabIndex = 135
        '
        'tmrSQLGetData
        '
        Me.tmrSQLGetData.Interval = 500
        '
        'txtSQLData
        '
        Me.txtSQLData.Location = New System.Drawing.Point(314, 875)
        Me.txtSQLData.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLData.Name = "txtSQLData"
        Me.txtSQLData.Size = New System.Drawing.Size(70, 39)
        Me.txtSQLData.TabIndex = 136
        Me.txtSQLData.Visible = False
        '
        'txtSQLSpeed
        '
        Me.txtSQLSpeed.Location = New System.Drawing.Point(98, 361)
        Me.txtSQLSpeed.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLSpeed.Name = "txtSQLSpeed"
        Me.txtSQLSpeed.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLSpeed.TabIndex = 137
        Me.txtSQLSpeed.Visible = False
        '
        'txtSQLMaxStroke
        '
        Me.txtSQLMaxStroke.Location = New System.Drawing.Point(98, 291)
        Me.txtSQLMaxStroke.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLMaxStroke.Name = "txtSQLMaxStroke"
        Me.txtSQLMaxStroke.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLMaxStroke.TabIndex = 139
        Me.txtSQLMaxStroke.Visible = False
        '
        'txtSQLDepth
        '
        Me.txtSQLDepth.Location = New System.Drawing.Point(98, 221)
        Me.txtSQLDepth.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLDepth.Name = "txtSQLDepth"
        Me.txtSQLDepth.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLDepth.TabIndex = 140
        Me.txtSQLDepth.Visible = False
        '
        'txtSQLMaxDepth
        '
        Me.txtSQLMaxDepth.Location = New System.Drawing.Point(98, 151)
        Me.txtSQLMaxDepth.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLMaxDepth.Name = "txtSQLMaxDepth"
        Me.txtSQLMaxDepth.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLMaxDepth.TabIndex = 141
        Me.txtSQLMaxDepth.Visible = False
        '
        'txtSQLSmoothness
        '
        Me.txtSQLSmoothness.Location = New System.Drawing.Point(98, 431)
        Me.txtSQLSmoothness.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLSmoothness.Name = "txtSQLSmoothness"
        Me.txtSQLSmoothness.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLSmoothness.TabIndex = 142
        Me.txtSQLSmoothness.Visible = False
        '
        'txtSQLRunFlag
        '
        Me.txtSQLRunFlag.Location = New System.Drawing.Point(42, 478)
        Me.txtSQLRunFlag.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSQLRunFlag.Name = "txtSQLRunFlag"
        Me.txtSQLRunFlag.Size = New System.Drawing.Size(36, 39)
        Me.txtSQLRunFlag.TabIndex = 143
        Me.txtSQLRunFlag.Visible = False
        '
        'btnRun
        '
        Me.btnRun.Enabled = False
        Me.btnRun.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRun.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRun.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnRun.Location = New System.Drawing.Point(12, 22)
        Me.btnRun.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(168, 43)
        Me.btnRun.TabIndex = 144
        Me.btnRun.Text = "RUN"
        Me.btnRun.UseVisualStyleBackColor = False
        '
        'btnStop2
        '
        Me.btnStop2.Enabled = False
        Me.btnStop2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStop2.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop2.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnStop2.Location = New System.Drawing.Point(231, 22)
        Me.btnStop2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStop2.Name = "btnStop2"
        Me.btnStop2.Size = New System.Drawing.Size(168, 43)
        Me.btnStop2.TabIndex = 145
        Me.btnStop2.Text = "STOP"
        Me.btnStop2.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExit.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnExit.Location = New System.Drawing.Point(450, 22)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(168, 43)
        Me.btnExit.TabIndex = 146
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'cmdProgramPanel
        '
        Me.cmdProgramPanel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdProgramPanel.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProgramPanel.ForeColor = System.Drawing.Color.SteelBlue
        Me.cmdProgramPanel.Location = New System.Drawing.Point(669, 22)
        Me.cmdProgramPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdProgramPanel.Name = "cmdProgramPanel"
        Me.cmdProgramPanel.Size = New System.Drawing.Size(168, 43)
        Me.cmdProgramPanel.TabIndex = 147
        Me.cmdProgramPanel.Text = "PROGRAMS"
        Me.cmdProgramPanel.UseVisualStyleBackColor = False
        '
        'btnConn
        '
        Me.btnConn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnConn.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConn.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnConn.Location = New System.Drawing.Point(888, 22)
        Me.btnConn.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConn.Name = "btnConn"
        Me.btnConn.Size = New System.Drawing.Size(168, 43)
        Me.btnConn.TabIndex = 148
        Me.btnConn.Text = "CONNECT"
        Me.btnConn.UseVisualStyleBackColor = False
        '
        'txtControlPassword
        '
        Me.txtControlPassword.Location = New System.Drawing.Point(800, 103)
        Me.txtControlPassword.Margin = New System.Windows.Forms.Padding(2)
        Me.txtControlPassword.Name = "txtControlPassword"
        Me.txtControlPassword.Size = New System.Drawing.Size(152, 39)
        Me.txtControlPassword.TabIndex = 150
        Me.txtControlPassword.Text = "test"
        '
        'txtControlUsername
        '
        Me.txtControlUsername.Location = New System.Drawing.Point(640, 103)
        Me.txtControlUsername.Margin = New System.Windows.Forms.Padding(2)
        Me.txtControlUsername.Name = "txtControlUsername"
        Me.txtControlUsername.Size = New System.Drawing.Size(152, 39)
        Me.txtControlUsername.TabIndex = 149
        Me.txtControlUsername.Text = "test"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label11.Location = New System.Drawing.Point(640, 82)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(151, 24)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Remote Username"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label13.Location = New System.Drawing.Point(800, 82)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(152, 24)
        Me.Label13.TabIndex = 152
        Me.Label13.Text = "Remote Password"
        '
        'btnSendPWtoSQL
        '
        Me.btnSendPWtoSQL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSendPWtoSQL.Enabled = False
        Me.btnSendPWtoSQL.Location = New System.Drawing.Point(958, 73)
        Me.btnSendPWtoSQL.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSendPWtoSQL.Name = "btnSendPWtoSQL"
        Me.btnSendPWtoSQL.Size = New System.Drawing.Size(126, 56)
        Me.btnSendPWtoSQL.TabIndex = 153
        Me.btnSendPWtoSQL.Text = "Generate Password"
        Me.btnSendPWtoSQL.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(130, 73)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 56)
        Me.Button2.TabIndex = 154
        Me.Button2.Text = "Deactivate Remote Access"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label14.Location = New System.Drawing.Point(255, 81)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(503, 39)
        Me.Label14.TabIndex = 155
        Me.Label14.Text = "Remote User Connection Status"
        '
        'txtRemoteControlActive
        '
        Me.txtRemoteControlActive.BackColor = System.Drawing.Color.Yellow
        Me.txtRemoteControlActive.Font = New System.Drawing.Font("Arial", 16.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemoteControlActive.Location = New System.Drawing.Point(6, 132)
        Me.txtRemoteControlActive.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRemoteControlActive.Name = "txtRemoteControlActive"
        Me.txtRemoteControlActive.Size = New System.Drawing.Size(1093, 70)
        Me.txtRemoteControlActive.TabIndex = 156
        Me.txtRemoteControlActive.Text = "REMOTE CONTROL ACTIVE!"
        Me.txtRemoteControlActive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRemoteControlActive.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Turquoise
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-158, -185)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1595, 1019)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 127
        Me.PictureBox1.TabStop = False
        '
        'radiobtnWebControl
        '
        Me.radiobtnWebControl.AutoSize = True
        Me.radiobtnWebControl.BackColor = System.Drawing.Color.Transparent
        Me.radiobtnWebControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.radiobtnWebControl.Checked = True
        Me.radiobtnWebControl.ForeColor = System.Drawing.Color.DodgerBlue
        Me.radiobtnWebControl.Location = New System.Drawing.Point(272, 92)
        Me.radiobtnWebControl.Margin = New System.Windows.Forms.Padding(2)
        Me.radiobtnWebControl.Name = "radiobtnWebControl"
        Me.radiobtnWebControl.Size = New System.Drawing.Size(217, 36)
        Me.radiobtnWebControl.TabIndex = 161
        Me.radiobtnWebControl.TabStop = True
        Me.radiobtnWebControl.Text = "Web Control"
        Me.radiobtnWebControl.UseVisualStyleBackColor = False
        Me.radiobtnWebControl.Visible = False
        '
        'radiobtnVstrokerCotrol
        '
        Me.radiobtnVstrokerCotrol.AutoSize = True
        Me.radiobtnVstrokerCotrol.BackColor = System.Drawing.Color.Transparent
        Me.radiobtnVstrokerCotrol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.radiobtnVstrokerCotrol.ForeColor = System.Drawing.Color.DodgerBlue
        Me.radiobtnVstrokerCotrol.Location = New System.Drawing.Point(564, 95)
        Me.radiobtnVstrokerCotrol.Margin = New System.Windows.Forms.Padding(2)
        Me.radiobtnVstrokerCotrol.Name = "radiobtnVstrokerCotrol"
        Me.radiobtnVstrokerCotrol.Size = New System.Drawing.Size(277, 36)
        Me.radiobtnVstrokerCotrol.TabIndex = 162
        Me.radiobtnVstrokerCotrol.Text = "VStroker Control"
        Me.radiobtnVstrokerCotrol.UseVisualStyleBackColor = False
        Me.radiobtnVstrokerCotrol.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtInuseMinutes)
        Me.GroupBox1.Controls.Add(Me.lblIDNumber)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.radiobtnVstrokerCotrol)
        Me.GroupBox1.Controls.Add(Me.radiobtnWebControl)
        Me.GroupBox1.Controls.Add(Me.txtRemoteControlActive)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.btnSendPWtoSQL)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtControlPassword)
        Me.GroupBox1.Controls.Add(Me.txtControlUsername)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.txtSQLStatus)
        Me.GroupBox1.Controls.Add(Me.btnConn)
        Me.GroupBox1.Controls.Add(Me.cmdProgramPanel)
        Me.GroupBox1.Controls.Add(Me.btnExit)
        Me.GroupBox1.Controls.Add(Me.btnStop2)
        Me.GroupBox1.Controls.Add(Me.btnRun)
        Me.GroupBox1.Location = New System.Drawing.Point(91, 483)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1105, 76)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(836, 148)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(174, 18)
        Me.Label16.TabIndex = 173
        Me.Label16.Text = "Total Minutes of Use:"
        '
        'txtInuseMinutes
        '
        Me.txtInuseMinutes.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInuseMinutes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtInuseMinutes.Location = New System.Drawing.Point(1009, 148)
        Me.txtInuseMinutes.Name = "txtInuseMinutes"
        Me.txtInuseMinutes.Size = New System.Drawing.Size(84, 18)
        Me.txtInuseMinutes.TabIndex = 172
        Me.txtInuseMinutes.Text = "0"
        '
        'lblIDNumber
        '
        Me.lblIDNumber.Location = New System.Drawing.Point(514, 103)
        Me.lblIDNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(115, 39)
        Me.lblIDNumber.TabIndex = 166
        Me.lblIDNumber.Text = "0"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label15.Location = New System.Drawing.Point(512, 82)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(114, 22)
        Me.Label15.TabIndex = 165
        Me.Label15.Text = "Machine ID"
        '
        'lblInhibitActive
        '
        Me.lblInhibitActive.BackColor = System.Drawing.Color.Red
        Me.lblInhibitActive.Location = New System.Drawing.Point(0, 1)
        Me.lblInhibitActive.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblInhibitActive.Name = "lblInhibitActive"
        Me.lblInhibitActive.Size = New System.Drawing.Size(298, 100)
        Me.lblInhibitActive.TabIndex = 164
        Me.lblInhibitActive.Text = "Cycle Inhibited - Press by Palm Button to Continue Operation"
        Me.lblInhibitActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInhibitActive.Visible = False
        '
        'lblDepthSettingWarning
        '
        Me.lblDepthSettingWarning.BackColor = System.Drawing.Color.Yellow
        Me.lblDepthSettingWarning.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepthSettingWarning.Location = New System.Drawing.Point(200, 154)
        Me.lblDepthSettingWarning.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDepthSettingWarning.Name = "lblDepthSettingWarning"
        Me.lblDepthSettingWarning.Size = New System.Drawing.Size(883, 34)
        Me.lblDepthSettingWarning.TabIndex = 165
        Me.lblDepthSettingWarning.Text = "Warning! Thruster now moving to depth setting, when released, thruster will move " &
    "to retracted stroke position"
        Me.lblDepthSettingWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDepthSettingWarning.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(331, 31)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(545, 69)
        Me.Button3.TabIndex = 166
        Me.Button3.Text = "modbus scan"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'txtResponse
        '
        Me.txtResponse.Location = New System.Drawing.Point(911, 31)
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.Size = New System.Drawing.Size(252, 39)
        Me.txtResponse.TabIndex = 167
        Me.txtResponse.Visible = False
        '
        'tmrTestingOnly
        '
        Me.tmrTestingOnly.Interval = 50
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(68, 404)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(23, 39)
        Me.TextBox1.TabIndex = 170
        Me.TextBox1.Visible = False
        '
        'NetResize1
        '
        Me.NetResize1.AutoSaveLayout = True
        Me.NetResize1.ParentControl = Me
        '
        'lblMaxStrokeSettingWarning
        '
        Me.lblMaxStrokeSettingWarning.BackColor = System.Drawing.Color.Yellow
        Me.lblMaxStrokeSettingWarning.Font = New System.Drawing.Font("Arial", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxStrokeSettingWarning.Location = New System.Drawing.Point(198, 225)
        Me.lblMaxStrokeSettingWarning.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMaxStrokeSettingWarning.Name = "lblMaxStrokeSettingWarning"
        Me.lblMaxStrokeSettingWarning.Size = New System.Drawing.Size(883, 34)
        Me.lblMaxStrokeSettingWarning.TabIndex = 171
        Me.lblMaxStrokeSettingWarning.Text = "Warning! Thruster now moving to retracted stroke position (Depth - Max Stroke dist" &
    "ance)"
        Me.lblMaxStrokeSettingWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMaxStrokeSettingWarning.Visible = False
        '
        'frmLorveraMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(17.0!, 32.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1259, 557)
        Me.Controls.Add(Me.lblMaxStrokeSettingWarning)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtResponse)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.lblDepthSettingWarning)
        Me.Controls.Add(Me.lblInhibitActive)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtSQLRunFlag)
        Me.Controls.Add(Me.txtSQLSmoothness)
        Me.Controls.Add(Me.txtSQLMaxDepth)
        Me.Controls.Add(Me.txtSQLDepth)
        Me.Controls.Add(Me.txtSQLMaxStroke)
        Me.Controls.Add(Me.txtSQLData)
        Me.Controls.Add(Me.txtSQLSpeed)
        Me.Controls.Add(Me.txtVstroker_speed)
        Me.Controls.Add(Me.frameConnections)
        Me.Controls.Add(Me.Accel_Slider3)
        Me.Controls.Add(Me.Vel_Slider2)
        Me.Controls.Add(Me.pullback_pos_slider)
        Me.Controls.Add(Me.Pos_Slider1)
        Me.Controls.Add(Me.Max_Pos_Slider)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.exit_rollover)
        Me.Controls.Add(Me.txt111)
        Me.Controls.Add(Me.txtSelectedStroke)
        Me.Controls.Add(Me.txtChipID)
        Me.Controls.Add(Me.frameDebugStuff)
        Me.Controls.Add(Me.txtErrorCount)
        Me.Controls.Add(Me.txtCycles_per_min)
        Me.Controls.Add(Me.Image11)
        Me.Controls.Add(Me.program_button_rollover)
        Me.Controls.Add(Me.Image10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.stopLED)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.playActive)
        Me.Controls.Add(Me.Image12)
        Me.Controls.Add(Me.ConnectStatus)
        Me.Controls.Add(Me.connectionLED)
        Me.Controls.Add(Me.txtPosition)
        Me.Controls.Add(Me.txtVelocity)
        Me.Controls.Add(Me.txtAccel)
        Me.Controls.Add(Me.txtPullbackPosition)
        Me.Controls.Add(Me.txtMaxPosition)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._lblConnectionStatus_0)
        Me.Controls.Add(Me.lblErrors)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.Image8)
        Me.Controls.Add(Me.Image9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Image2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmLorveraMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.frameDebugStuff.ResumeLayout(False)
        Me.frameDebugStuff.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.frameDebugWindow.ResumeLayout(False)
        Me.frameDebugWindow.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.frameConnections.ResumeLayout(False)
        Me.frameConnections.PerformLayout()
        CType(Me.Image11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.program_button_rollover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exit_rollover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playActive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConnectStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.connectionLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConnectionStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.robocommand1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRobocommand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Velocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_accel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_Pos_Slider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pos_Slider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pullback_pos_slider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vel_Slider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Accel_Slider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
