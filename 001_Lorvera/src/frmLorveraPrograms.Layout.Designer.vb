Partial Friend Class frmLorveraPrograms
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLorveraPrograms))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._chkStepEnabled_0 = New System.Windows.Forms.CheckBox()
        Me.cmdCancelOpen = New System.Windows.Forms.Button()
        Me.File1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.cmdCancelDelete = New System.Windows.Forms.Button()
        Me.File2 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.Timermanual = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAutoMode = New System.Windows.Forms.Timer(Me.components)
        Me.frmSaveFile = New System.Windows.Forms.GroupBox()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.txtProgramName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._txtSteptime_0 = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Command9 = New System.Windows.Forms.Button()
        Me.txtArrayIndex = New System.Windows.Forms.TextBox()
        Me.txtArrayItem = New System.Windows.Forms.TextBox()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me._Text1_7 = New System.Windows.Forms.TextBox()
        Me._Text1_6 = New System.Windows.Forms.TextBox()
        Me._Text1_5 = New System.Windows.Forms.TextBox()
        Me._Text1_4 = New System.Windows.Forms.TextBox()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me.connectionLED = New System.Windows.Forms.PictureBox()
        Me.cmdSaveFile = New System.Windows.Forms.Label()
        Me.cmdDeleteFile = New System.Windows.Forms.Label()
        Me.cmdOpenFile = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._txtVelocity_0 = New System.Windows.Forms.Label()
        Me._txtAccel_0 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_0 = New System.Windows.Forms.Label()
        Me._txtPosition_0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblStep = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._lblConnectionStatus_0 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me._lblSequence_0 = New System.Windows.Forms.Label()
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.chkStepEnabled = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.lblConnectionStatus = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblSequence = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtAccel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtPosition = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtPullbackPosition = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtSteptime = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtVelocity = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Command8 = New System.Windows.Forms.Button()
        Me.Command10 = New System.Windows.Forms.Button()
        Me.frameOverwriteFile = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmdCancelDeleteFIle = New System.Windows.Forms.Button()
        Me.cmdConfirmDelete = New System.Windows.Forms.Button()
        Me.frameConfirmDelete = New System.Windows.Forms.GroupBox()
        Me._Pos_Slider1_0 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_0 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_0 = New System.Windows.Forms.TrackBar()
        Me._Accel_Slider3_0 = New System.Windows.Forms.TrackBar()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Max_Pos_Slider = New System.Windows.Forms.TrackBar()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.txtStepDisplay = New System.Windows.Forms.TextBox()
        Me.TXTMaxPosition = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._txtVelocity_1 = New System.Windows.Forms.Label()
        Me._txtAccel_1 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_1 = New System.Windows.Forms.Label()
        Me._txtPosition_1 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_1 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_1 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_1 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_1 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_1 = New System.Windows.Forms.TextBox()
        Me._lblSequence_1 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_1 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_3 = New System.Windows.Forms.Label()
        Me._txtAccel_3 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_3 = New System.Windows.Forms.Label()
        Me._txtPosition_3 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_3 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_3 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_3 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_3 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_3 = New System.Windows.Forms.TextBox()
        Me._lblSequence_3 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_3 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_2 = New System.Windows.Forms.Label()
        Me._txtAccel_2 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_2 = New System.Windows.Forms.Label()
        Me._txtPosition_2 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_2 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_2 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_2 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_2 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_2 = New System.Windows.Forms.TextBox()
        Me._lblSequence_2 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_2 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_7 = New System.Windows.Forms.Label()
        Me._txtAccel_7 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_7 = New System.Windows.Forms.Label()
        Me._txtPosition_7 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_7 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_7 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_7 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_7 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_7 = New System.Windows.Forms.TextBox()
        Me._lblSequence_7 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_7 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_6 = New System.Windows.Forms.Label()
        Me._txtAccel_6 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_6 = New System.Windows.Forms.Label()
        Me._txtPosition_6 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_6 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_6 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_6 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_6 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_6 = New System.Windows.Forms.TextBox()
        Me._lblSequence_6 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_6 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_5 = New System.Windows.Forms.Label()
        Me._txtAccel_5 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_5 = New System.Windows.Forms.Label()
        Me._txtPosition_5 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_5 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_5 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_5 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_5 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_5 = New System.Windows.Forms.TextBox()
        Me._lblSequence_5 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_5 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_4 = New System.Windows.Forms.Label()
        Me._txtAccel_4 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_4 = New System.Windows.Forms.Label()
        Me._txtPosition_4 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_4 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_4 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_4 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_4 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_4 = New System.Windows.Forms.TextBox()
        Me._lblSequence_4 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_4 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_11 = New System.Windows.Forms.Label()
        Me._txtAccel_11 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_11 = New System.Windows.Forms.Label()
        Me._txtPosition_11 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_11 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_11 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_11 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_11 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_11 = New System.Windows.Forms.TextBox()
        Me._lblSequence_11 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_11 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_10 = New System.Windows.Forms.Label()
        Me._txtAccel_10 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_10 = New System.Windows.Forms.Label()
        Me._txtPosition_10 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_10 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_10 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_10 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_10 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_10 = New System.Windows.Forms.TextBox()
        Me._lblSequence_10 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_10 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_9 = New System.Windows.Forms.Label()
        Me._txtAccel_9 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_9 = New System.Windows.Forms.Label()
        Me._txtPosition_9 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_9 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_9 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_9 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_9 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_9 = New System.Windows.Forms.TextBox()
        Me._lblSequence_9 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_9 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_8 = New System.Windows.Forms.Label()
        Me._txtAccel_8 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_8 = New System.Windows.Forms.Label()
        Me._txtPosition_8 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_8 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_8 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_8 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_8 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_8 = New System.Windows.Forms.TextBox()
        Me._lblSequence_8 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_8 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_15 = New System.Windows.Forms.Label()
        Me._txtAccel_15 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_15 = New System.Windows.Forms.Label()
        Me._txtPosition_15 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_15 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_15 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_15 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_15 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_15 = New System.Windows.Forms.TextBox()
        Me._lblSequence_15 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_15 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_14 = New System.Windows.Forms.Label()
        Me._txtAccel_14 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_14 = New System.Windows.Forms.Label()
        Me._txtPosition_14 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_14 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_14 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_14 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_14 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_14 = New System.Windows.Forms.TextBox()
        Me._lblSequence_14 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_14 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_13 = New System.Windows.Forms.Label()
        Me._txtAccel_13 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_13 = New System.Windows.Forms.Label()
        Me._txtPosition_13 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_13 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_13 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_13 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_13 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_13 = New System.Windows.Forms.TextBox()
        Me._lblSequence_13 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_13 = New System.Windows.Forms.TrackBar()
        Me._txtVelocity_12 = New System.Windows.Forms.Label()
        Me._txtAccel_12 = New System.Windows.Forms.Label()
        Me._txtMaxStroke_12 = New System.Windows.Forms.Label()
        Me._txtPosition_12 = New System.Windows.Forms.Label()
        Me._Accel_Slider3_12 = New System.Windows.Forms.TrackBar()
        Me._Vel_Slider2_12 = New System.Windows.Forms.TrackBar()
        Me._Max_Stroke_Slider_12 = New System.Windows.Forms.TrackBar()
        Me._chkStepEnabled_12 = New System.Windows.Forms.CheckBox()
        Me._txtSteptime_12 = New System.Windows.Forms.TextBox()
        Me._lblSequence_12 = New System.Windows.Forms.Label()
        Me._Pos_Slider1_12 = New System.Windows.Forms.TrackBar()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.cmdPlay = New System.Windows.Forms.Button()
        Me.cmdPause = New System.Windows.Forms.Button()
        Me.lblProgramInhibitActive = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NetResize1 = New Brarevia.NetResize.NetResize(Me.components)
        Me.frmSaveFile.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.connectionLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStepEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblConnectionStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSequence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPullbackPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSteptime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frameOverwriteFile.SuspendLayout()
        Me.frameConfirmDelete.SuspendLayout()
        CType(Me._Pos_Slider1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_Pos_Slider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Accel_Slider3_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Vel_Slider2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Max_Stroke_Slider_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Pos_Slider1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_chkStepEnabled_0
        '
        resources.ApplyResources(Me._chkStepEnabled_0, "_chkStepEnabled_0")
        Me._chkStepEnabled_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkStepEnabled.SetIndex(Me._chkStepEnabled_0, CType(0, Short))
        Me._chkStepEnabled_0.Name = "_chkStepEnabled_0"
        Me._chkStepEnabled_0.Tag = "0"
        Me._chkStepEnabled_0.UseVisualStyleBackColor = False
        '
        'cmdCancelOpen
        '
        Me.cmdCancelOpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdCancelOpen.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdCancelOpen, "cmdCancelOpen")
        Me.cmdCancelOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelOpen.Name = "cmdCancelOpen"
        Me.cmdCancelOpen.UseVisualStyleBackColor = False
        '
        'File1
        '
        Me.File1.BackColor = System.Drawing.Color.DimGray
        Me.File1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.File1, "File1")
        Me.File1.ForeColor = System.Drawing.Color.Black
        Me.File1.FormattingEnabled = True
        Me.File1.Hidden = True
        Me.File1.Name = "File1"
        Me.File1.Pattern = "*.ss2"
        Me.File1.System = True
        '
        'cmdCancelDelete
        '
        Me.cmdCancelDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdCancelDelete.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdCancelDelete, "cmdCancelDelete")
        Me.cmdCancelDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelDelete.Name = "cmdCancelDelete"
        Me.HelpProvider1.SetShowHelp(Me.cmdCancelDelete, CType(resources.GetObject("cmdCancelDelete.ShowHelp"), Boolean))
        Me.cmdCancelDelete.UseVisualStyleBackColor = False
        '
        'File2
        '
        Me.File2.BackColor = System.Drawing.Color.DimGray
        Me.File2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.File2, "File2")
        Me.File2.ForeColor = System.Drawing.Color.Black
        Me.File2.FormattingEnabled = True
        Me.File2.Hidden = True
        Me.File2.Name = "File2"
        Me.File2.Pattern = "*.ss2"
        Me.File2.System = True
        '
        'tmrAutoMode
        '
        Me.tmrAutoMode.Interval = 10
        '
        'frmSaveFile
        '
        Me.frmSaveFile.BackColor = System.Drawing.Color.Black
        Me.frmSaveFile.Controls.Add(Me.Command4)
        Me.frmSaveFile.Controls.Add(Me.Command3)
        Me.frmSaveFile.Controls.Add(Me.txtProgramName)
        Me.frmSaveFile.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.frmSaveFile, "frmSaveFile")
        Me.frmSaveFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.frmSaveFile.Name = "frmSaveFile"
        Me.frmSaveFile.TabStop = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command4, "Command4")
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Name = "Command4"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command3, "Command3")
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Name = "Command3"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'txtProgramName
        '
        Me.txtProgramName.AcceptsReturn = True
        Me.txtProgramName.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtProgramName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProgramName.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtProgramName, "txtProgramName")
        Me.txtProgramName.ForeColor = System.Drawing.Color.Black
        Me.txtProgramName.HideSelection = False
        Me.txtProgramName.Name = "txtProgramName"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        '_txtSteptime_0
        '
        Me._txtSteptime_0.AcceptsReturn = True
        Me._txtSteptime_0.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_0.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_0, "_txtSteptime_0")
        Me._txtSteptime_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSteptime.SetIndex(Me._txtSteptime_0, CType(0, Short))
        Me._txtSteptime_0.Name = "_txtSteptime_0"
        Me._txtSteptime_0.Tag = "0"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Command9)
        Me.Frame1.Controls.Add(Me.txtArrayIndex)
        Me.Frame1.Controls.Add(Me.txtArrayItem)
        Me.Frame1.Controls.Add(Me._Text1_3)
        Me.Frame1.Controls.Add(Me._Text1_7)
        Me.Frame1.Controls.Add(Me._Text1_6)
        Me.Frame1.Controls.Add(Me._Text1_5)
        Me.Frame1.Controls.Add(Me._Text1_4)
        Me.Frame1.Controls.Add(Me._Text1_2)
        Me.Frame1.Controls.Add(Me._Text1_1)
        Me.Frame1.Controls.Add(Me._Text1_0)
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Name = "Frame1"
        Me.Frame1.TabStop = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.SystemColors.Control
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command9, "Command9")
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Name = "Command9"
        Me.Command9.UseVisualStyleBackColor = False
        '
        'txtArrayIndex
        '
        Me.txtArrayIndex.AcceptsReturn = True
        Me.txtArrayIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtArrayIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtArrayIndex, "txtArrayIndex")
        Me.txtArrayIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArrayIndex.Name = "txtArrayIndex"
        '
        'txtArrayItem
        '
        Me.txtArrayItem.AcceptsReturn = True
        Me.txtArrayItem.BackColor = System.Drawing.SystemColors.Window
        Me.txtArrayItem.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtArrayItem, "txtArrayItem")
        Me.txtArrayItem.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArrayItem.Name = "txtArrayItem"
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_3, "_Text1_3")
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Name = "_Text1_3"
        '
        '_Text1_7
        '
        Me._Text1_7.AcceptsReturn = True
        Me._Text1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_7, "_Text1_7")
        Me._Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_7, CType(7, Short))
        Me._Text1_7.Name = "_Text1_7"
        '
        '_Text1_6
        '
        Me._Text1_6.AcceptsReturn = True
        Me._Text1_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_6, "_Text1_6")
        Me._Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_6, CType(6, Short))
        Me._Text1_6.Name = "_Text1_6"
        '
        '_Text1_5
        '
        Me._Text1_5.AcceptsReturn = True
        Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_5, "_Text1_5")
        Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
        Me._Text1_5.Name = "_Text1_5"
        '
        '_Text1_4
        '
        Me._Text1_4.AcceptsReturn = True
        Me._Text1_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_4, "_Text1_4")
        Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
        Me._Text1_4.Name = "_Text1_4"
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_2, "_Text1_2")
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Name = "_Text1_2"
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_1, "_Text1_1")
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Name = "_Text1_1"
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._Text1_0, "_Text1_0")
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Name = "_Text1_0"
        '
        'connectionLED
        '
        Me.connectionLED.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.connectionLED, "connectionLED")
        Me.connectionLED.Name = "connectionLED"
        Me.connectionLED.TabStop = False
        '
        'cmdSaveFile
        '
        Me.cmdSaveFile.BackColor = System.Drawing.Color.Transparent
        Me.cmdSaveFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmdSaveFile.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdSaveFile, "cmdSaveFile")
        Me.cmdSaveFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSaveFile.Name = "cmdSaveFile"
        '
        'cmdDeleteFile
        '
        Me.cmdDeleteFile.BackColor = System.Drawing.Color.Transparent
        Me.cmdDeleteFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmdDeleteFile.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdDeleteFile, "cmdDeleteFile")
        Me.cmdDeleteFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdDeleteFile.Name = "cmdDeleteFile"
        '
        'cmdOpenFile
        '
        Me.cmdOpenFile.BackColor = System.Drawing.Color.Transparent
        Me.cmdOpenFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmdOpenFile.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdOpenFile, "cmdOpenFile")
        Me.cmdOpenFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOpenFile.Name = "cmdOpenFile"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Transparent
        Me.cmdClose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdClose, "cmdClose")
        Me.cmdClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose.Name = "cmdClose"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Name = "Label9"
        '
        '_txtVelocity_0
        '
        Me._txtVelocity_0.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_0, "_txtVelocity_0")
        Me._txtVelocity_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVelocity.SetIndex(Me._txtVelocity_0, CType(0, Short))
        Me._txtVelocity_0.Name = "_txtVelocity_0"
        Me._txtVelocity_0.Tag = "0"
        '
        '_txtAccel_0
        '
        Me._txtAccel_0.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_0, "_txtAccel_0")
        Me._txtAccel_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAccel.SetIndex(Me._txtAccel_0, CType(0, Short))
        Me._txtAccel_0.Name = "_txtAccel_0"
        Me._txtAccel_0.Tag = "0"
        '
        '_txtMaxStroke_0
        '
        Me._txtMaxStroke_0.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_0, "_txtMaxStroke_0")
        Me._txtMaxStroke_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPullbackPosition.SetIndex(Me._txtMaxStroke_0, CType(0, Short))
        Me._txtMaxStroke_0.Name = "_txtMaxStroke_0"
        Me._txtMaxStroke_0.Tag = "0"
        '
        '_txtPosition_0
        '
        Me._txtPosition_0.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_0, "_txtPosition_0")
        Me._txtPosition_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPosition.SetIndex(Me._txtPosition_0, CType(0, Short))
        Me._txtPosition_0.Name = "_txtPosition_0"
        Me._txtPosition_0.Tag = "0"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblTime, "lblTime")
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTime.Name = "lblTime"
        '
        'lblStep
        '
        Me.lblStep.BackColor = System.Drawing.Color.Transparent
        Me.lblStep.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblStep, "lblStep")
        Me.lblStep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStep.Name = "lblStep"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        '_lblConnectionStatus_0
        '
        Me._lblConnectionStatus_0.BackColor = System.Drawing.Color.Transparent
        Me._lblConnectionStatus_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblConnectionStatus_0, "_lblConnectionStatus_0")
        Me._lblConnectionStatus_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblConnectionStatus.SetIndex(Me._lblConnectionStatus_0, CType(0, Short))
        Me._lblConnectionStatus_0.Name = "_lblConnectionStatus_0"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        '
        'lblProgramName
        '
        Me.lblProgramName.BackColor = System.Drawing.Color.Transparent
        Me.lblProgramName.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblProgramName, "lblProgramName")
        Me.lblProgramName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblProgramName.Name = "lblProgramName"
        '
        '_lblSequence_0
        '
        Me._lblSequence_0.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_0, "_lblSequence_0")
        Me._lblSequence_0.ForeColor = System.Drawing.Color.White
        Me.lblSequence.SetIndex(Me._lblSequence_0, CType(0, Short))
        Me._lblSequence_0.Name = "_lblSequence_0"
        Me._lblSequence_0.Tag = "0"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Name = "Label10"
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command8, "Command8")
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Name = "Command8"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command10, "Command10")
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Name = "Command10"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'frameOverwriteFile
        '
        Me.frameOverwriteFile.BackColor = System.Drawing.Color.Black
        Me.frameOverwriteFile.Controls.Add(Me.Command10)
        Me.frameOverwriteFile.Controls.Add(Me.Command8)
        Me.frameOverwriteFile.Controls.Add(Me.Label10)
        Me.frameOverwriteFile.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.frameOverwriteFile, "frameOverwriteFile")
        Me.frameOverwriteFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.frameOverwriteFile.Name = "frameOverwriteFile"
        Me.HelpProvider1.SetShowHelp(Me.frameOverwriteFile, CType(resources.GetObject("frameOverwriteFile.ShowHelp"), Boolean))
        Me.frameOverwriteFile.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Name = "Label11"
        '
        'cmdCancelDeleteFIle
        '
        Me.cmdCancelDeleteFIle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancelDeleteFIle.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdCancelDeleteFIle, "cmdCancelDeleteFIle")
        Me.cmdCancelDeleteFIle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelDeleteFIle.Name = "cmdCancelDeleteFIle"
        Me.cmdCancelDeleteFIle.UseVisualStyleBackColor = False
        '
        'cmdConfirmDelete
        '
        Me.cmdConfirmDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdConfirmDelete.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdConfirmDelete, "cmdConfirmDelete")
        Me.cmdConfirmDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdConfirmDelete.Name = "cmdConfirmDelete"
        Me.cmdConfirmDelete.UseVisualStyleBackColor = False
        '
        'frameConfirmDelete
        '
        Me.frameConfirmDelete.BackColor = System.Drawing.Color.Black
        Me.frameConfirmDelete.Controls.Add(Me.cmdConfirmDelete)
        Me.frameConfirmDelete.Controls.Add(Me.cmdCancelDeleteFIle)
        Me.frameConfirmDelete.Controls.Add(Me.Label11)
        resources.ApplyResources(Me.frameConfirmDelete, "frameConfirmDelete")
        Me.frameConfirmDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.frameConfirmDelete.Name = "frameConfirmDelete"
        Me.frameConfirmDelete.TabStop = False
        '
        '_Pos_Slider1_0
        '
        resources.ApplyResources(Me._Pos_Slider1_0, "_Pos_Slider1_0")
        Me._Pos_Slider1_0.Maximum = 200
        Me._Pos_Slider1_0.Name = "_Pos_Slider1_0"
        Me._Pos_Slider1_0.Tag = "0"
        Me._Pos_Slider1_0.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_0
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_0, "_Max_Stroke_Slider_0")
        Me._Max_Stroke_Slider_0.Maximum = 200
        Me._Max_Stroke_Slider_0.Name = "_Max_Stroke_Slider_0"
        Me._Max_Stroke_Slider_0.Tag = "0"
        Me._Max_Stroke_Slider_0.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_0
        '
        resources.ApplyResources(Me._Vel_Slider2_0, "_Vel_Slider2_0")
        Me._Vel_Slider2_0.Maximum = 1000
        Me._Vel_Slider2_0.Name = "_Vel_Slider2_0"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_0, CType(resources.GetObject("_Vel_Slider2_0.ShowHelp"), Boolean))
        Me._Vel_Slider2_0.Tag = "0"
        Me._Vel_Slider2_0.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Accel_Slider3_0
        '
        resources.ApplyResources(Me._Accel_Slider3_0, "_Accel_Slider3_0")
        Me._Accel_Slider3_0.Maximum = 100
        Me._Accel_Slider3_0.Name = "_Accel_Slider3_0"
        Me._Accel_Slider3_0.Tag = "0"
        Me._Accel_Slider3_0.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Max_Pos_Slider
        '
        resources.ApplyResources(Me.Max_Pos_Slider, "Max_Pos_Slider")
        Me.Max_Pos_Slider.Maximum = 200
        Me.Max_Pos_Slider.Name = "Max_Pos_Slider"
        Me.HelpProvider1.SetShowHelp(Me.Max_Pos_Slider, CType(resources.GetObject("Max_Pos_Slider.ShowHelp"), Boolean))
        Me.Max_Pos_Slider.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdNext, "cmdNext")
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Name = "cmdNext"
        Me.HelpProvider1.SetShowHelp(Me.cmdNext, CType(resources.GetObject("cmdNext.ShowHelp"), Boolean))
        Me.cmdNext.UseVisualStyleBackColor = False
        '
        'cmdPrevious
        '
        Me.cmdPrevious.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPrevious.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdPrevious, "cmdPrevious")
        Me.cmdPrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.HelpProvider1.SetShowHelp(Me.cmdPrevious, CType(resources.GetObject("cmdPrevious.ShowHelp"), Boolean))
        Me.cmdPrevious.UseVisualStyleBackColor = False
        '
        'txtStepDisplay
        '
        Me.txtStepDisplay.AcceptsReturn = True
        Me.txtStepDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStepDisplay.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtStepDisplay, "txtStepDisplay")
        Me.txtStepDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStepDisplay.Name = "txtStepDisplay"
        Me.HelpProvider1.SetShowHelp(Me.txtStepDisplay, CType(resources.GetObject("txtStepDisplay.ShowHelp"), Boolean))
        '
        'TXTMaxPosition
        '
        Me.TXTMaxPosition.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TXTMaxPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXTMaxPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.TXTMaxPosition, "TXTMaxPosition")
        Me.TXTMaxPosition.Name = "TXTMaxPosition"
        Me.HelpProvider1.SetShowHelp(Me.TXTMaxPosition, CType(resources.GetObject("TXTMaxPosition.ShowHelp"), Boolean))
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        '
        '_txtVelocity_1
        '
        Me._txtVelocity_1.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_1, "_txtVelocity_1")
        Me._txtVelocity_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_1.Name = "_txtVelocity_1"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_1, CType(resources.GetObject("_txtVelocity_1.ShowHelp"), Boolean))
        Me._txtVelocity_1.Tag = "0"
        '
        '_txtAccel_1
        '
        Me._txtAccel_1.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_1, "_txtAccel_1")
        Me._txtAccel_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_1.Name = "_txtAccel_1"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_1, CType(resources.GetObject("_txtAccel_1.ShowHelp"), Boolean))
        Me._txtAccel_1.Tag = "0"
        '
        '_txtMaxStroke_1
        '
        Me._txtMaxStroke_1.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_1, "_txtMaxStroke_1")
        Me._txtMaxStroke_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_1.Name = "_txtMaxStroke_1"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_1, CType(resources.GetObject("_txtMaxStroke_1.ShowHelp"), Boolean))
        Me._txtMaxStroke_1.Tag = "0"
        '
        '_txtPosition_1
        '
        Me._txtPosition_1.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_1, "_txtPosition_1")
        Me._txtPosition_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_1.Name = "_txtPosition_1"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_1, CType(resources.GetObject("_txtPosition_1.ShowHelp"), Boolean))
        Me._txtPosition_1.Tag = "0"
        '
        '_Accel_Slider3_1
        '
        resources.ApplyResources(Me._Accel_Slider3_1, "_Accel_Slider3_1")
        Me._Accel_Slider3_1.Maximum = 100
        Me._Accel_Slider3_1.Name = "_Accel_Slider3_1"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_1, CType(resources.GetObject("_Accel_Slider3_1.ShowHelp"), Boolean))
        Me._Accel_Slider3_1.Tag = "0"
        Me._Accel_Slider3_1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_1
        '
        resources.ApplyResources(Me._Vel_Slider2_1, "_Vel_Slider2_1")
        Me._Vel_Slider2_1.Maximum = 1000
        Me._Vel_Slider2_1.Name = "_Vel_Slider2_1"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_1, CType(resources.GetObject("_Vel_Slider2_1.ShowHelp"), Boolean))
        Me._Vel_Slider2_1.Tag = "0"
        Me._Vel_Slider2_1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_1
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_1, "_Max_Stroke_Slider_1")
        Me._Max_Stroke_Slider_1.Maximum = 200
        Me._Max_Stroke_Slider_1.Name = "_Max_Stroke_Slider_1"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_1, CType(resources.GetObject("_Max_Stroke_Slider_1.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_1.Tag = "0"
        Me._Max_Stroke_Slider_1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_1
        '
        resources.ApplyResources(Me._chkStepEnabled_1, "_chkStepEnabled_1")
        Me._chkStepEnabled_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_1.Name = "_chkStepEnabled_1"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_1, CType(resources.GetObject("_chkStepEnabled_1.ShowHelp"), Boolean))
        Me._chkStepEnabled_1.Tag = "0"
        Me._chkStepEnabled_1.UseVisualStyleBackColor = False
        '
        '_txtSteptime_1
        '
        Me._txtSteptime_1.AcceptsReturn = True
        Me._txtSteptime_1.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_1.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_1, "_txtSteptime_1")
        Me._txtSteptime_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_1.Name = "_txtSteptime_1"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_1, CType(resources.GetObject("_txtSteptime_1.ShowHelp"), Boolean))
        Me._txtSteptime_1.Tag = "0"
        '
        '_lblSequence_1
        '
        Me._lblSequence_1.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_1, "_lblSequence_1")
        Me._lblSequence_1.ForeColor = System.Drawing.Color.White
        Me._lblSequence_1.Name = "_lblSequence_1"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_1, CType(resources.GetObject("_lblSequence_1.ShowHelp"), Boolean))
        Me._lblSequence_1.Tag = "0"
        '
        '_Pos_Slider1_1
        '
        resources.ApplyResources(Me._Pos_Slider1_1, "_Pos_Slider1_1")
        Me._Pos_Slider1_1.Maximum = 200
        Me._Pos_Slider1_1.Name = "_Pos_Slider1_1"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_1, CType(resources.GetObject("_Pos_Slider1_1.ShowHelp"), Boolean))
        Me._Pos_Slider1_1.Tag = "0"
        Me._Pos_Slider1_1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_3
        '
        Me._txtVelocity_3.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_3, "_txtVelocity_3")
        Me._txtVelocity_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_3.Name = "_txtVelocity_3"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_3, CType(resources.GetObject("_txtVelocity_3.ShowHelp"), Boolean))
        Me._txtVelocity_3.Tag = "0"
        '
        '_txtAccel_3
        '
        Me._txtAccel_3.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_3, "_txtAccel_3")
        Me._txtAccel_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_3.Name = "_txtAccel_3"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_3, CType(resources.GetObject("_txtAccel_3.ShowHelp"), Boolean))
        Me._txtAccel_3.Tag = "0"
        '
        '_txtMaxStroke_3
        '
        Me._txtMaxStroke_3.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_3, "_txtMaxStroke_3")
        Me._txtMaxStroke_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_3.Name = "_txtMaxStroke_3"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_3, CType(resources.GetObject("_txtMaxStroke_3.ShowHelp"), Boolean))
        Me._txtMaxStroke_3.Tag = "0"
        '
        '_txtPosition_3
        '
        Me._txtPosition_3.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_3, "_txtPosition_3")
        Me._txtPosition_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_3.Name = "_txtPosition_3"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_3, CType(resources.GetObject("_txtPosition_3.ShowHelp"), Boolean))
        Me._txtPosition_3.Tag = "0"
        '
        '_Accel_Slider3_3
        '
        resources.ApplyResources(Me._Accel_Slider3_3, "_Accel_Slider3_3")
        Me._Accel_Slider3_3.Maximum = 100
        Me._Accel_Slider3_3.Name = "_Accel_Slider3_3"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_3, CType(resources.GetObject("_Accel_Slider3_3.ShowHelp"), Boolean))
        Me._Accel_Slider3_3.Tag = "0"
        Me._Accel_Slider3_3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_3
        '
        resources.ApplyResources(Me._Vel_Slider2_3, "_Vel_Slider2_3")
        Me._Vel_Slider2_3.Maximum = 1000
        Me._Vel_Slider2_3.Name = "_Vel_Slider2_3"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_3, CType(resources.GetObject("_Vel_Slider2_3.ShowHelp"), Boolean))
        Me._Vel_Slider2_3.Tag = "0"
        Me._Vel_Slider2_3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_3
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_3, "_Max_Stroke_Slider_3")
        Me._Max_Stroke_Slider_3.Maximum = 200
        Me._Max_Stroke_Slider_3.Name = "_Max_Stroke_Slider_3"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_3, CType(resources.GetObject("_Max_Stroke_Slider_3.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_3.Tag = "0"
        Me._Max_Stroke_Slider_3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_3
        '
        resources.ApplyResources(Me._chkStepEnabled_3, "_chkStepEnabled_3")
        Me._chkStepEnabled_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_3.Name = "_chkStepEnabled_3"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_3, CType(resources.GetObject("_chkStepEnabled_3.ShowHelp"), Boolean))
        Me._chkStepEnabled_3.Tag = "0"
        Me._chkStepEnabled_3.UseVisualStyleBackColor = False
        '
        '_txtSteptime_3
        '
        Me._txtSteptime_3.AcceptsReturn = True
        Me._txtSteptime_3.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_3.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_3, "_txtSteptime_3")
        Me._txtSteptime_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_3.Name = "_txtSteptime_3"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_3, CType(resources.GetObject("_txtSteptime_3.ShowHelp"), Boolean))
        Me._txtSteptime_3.Tag = "0"
        '
        '_lblSequence_3
        '
        Me._lblSequence_3.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_3, "_lblSequence_3")
        Me._lblSequence_3.ForeColor = System.Drawing.Color.White
        Me._lblSequence_3.Name = "_lblSequence_3"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_3, CType(resources.GetObject("_lblSequence_3.ShowHelp"), Boolean))
        Me._lblSequence_3.Tag = "0"
        '
        '_Pos_Slider1_3
        '
        resources.ApplyResources(Me._Pos_Slider1_3, "_Pos_Slider1_3")
        Me._Pos_Slider1_3.Maximum = 200
        Me._Pos_Slider1_3.Name = "_Pos_Slider1_3"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_3, CType(resources.GetObject("_Pos_Slider1_3.ShowHelp"), Boolean))
        Me._Pos_Slider1_3.Tag = "0"
        Me._Pos_Slider1_3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_2
        '
        Me._txtVelocity_2.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_2, "_txtVelocity_2")
        Me._txtVelocity_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_2.Name = "_txtVelocity_2"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_2, CType(resources.GetObject("_txtVelocity_2.ShowHelp"), Boolean))
        Me._txtVelocity_2.Tag = "0"
        '
        '_txtAccel_2
        '
        Me._txtAccel_2.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_2, "_txtAccel_2")
        Me._txtAccel_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_2.Name = "_txtAccel_2"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_2, CType(resources.GetObject("_txtAccel_2.ShowHelp"), Boolean))
        Me._txtAccel_2.Tag = "0"
        '
        '_txtMaxStroke_2
        '
        Me._txtMaxStroke_2.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_2, "_txtMaxStroke_2")
        Me._txtMaxStroke_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_2.Name = "_txtMaxStroke_2"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_2, CType(resources.GetObject("_txtMaxStroke_2.ShowHelp"), Boolean))
        Me._txtMaxStroke_2.Tag = "0"
        '
        '_txtPosition_2
        '
        Me._txtPosition_2.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_2, "_txtPosition_2")
        Me._txtPosition_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_2.Name = "_txtPosition_2"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_2, CType(resources.GetObject("_txtPosition_2.ShowHelp"), Boolean))
        Me._txtPosition_2.Tag = "0"
        '
        '_Accel_Slider3_2
        '
        resources.ApplyResources(Me._Accel_Slider3_2, "_Accel_Slider3_2")
        Me._Accel_Slider3_2.Maximum = 100
        Me._Accel_Slider3_2.Name = "_Accel_Slider3_2"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_2, CType(resources.GetObject("_Accel_Slider3_2.ShowHelp"), Boolean))
        Me._Accel_Slider3_2.Tag = "0"
        Me._Accel_Slider3_2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_2
        '
        resources.ApplyResources(Me._Vel_Slider2_2, "_Vel_Slider2_2")
        Me._Vel_Slider2_2.Maximum = 1000
        Me._Vel_Slider2_2.Name = "_Vel_Slider2_2"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_2, CType(resources.GetObject("_Vel_Slider2_2.ShowHelp"), Boolean))
        Me._Vel_Slider2_2.Tag = "0"
        Me._Vel_Slider2_2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_2
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_2, "_Max_Stroke_Slider_2")
        Me._Max_Stroke_Slider_2.Maximum = 200
        Me._Max_Stroke_Slider_2.Name = "_Max_Stroke_Slider_2"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_2, CType(resources.GetObject("_Max_Stroke_Slider_2.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_2.Tag = "0"
        Me._Max_Stroke_Slider_2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_2
        '
        resources.ApplyResources(Me._chkStepEnabled_2, "_chkStepEnabled_2")
        Me._chkStepEnabled_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_2.Name = "_chkStepEnabled_2"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_2, CType(resources.GetObject("_chkStepEnabled_2.ShowHelp"), Boolean))
        Me._chkStepEnabled_2.Tag = "0"
        Me._chkStepEnabled_2.UseVisualStyleBackColor = False
        '
        '_txtSteptime_2
        '
        Me._txtSteptime_2.AcceptsReturn = True
        Me._txtSteptime_2.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_2.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_2, "_txtSteptime_2")
        Me._txtSteptime_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_2.Name = "_txtSteptime_2"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_2, CType(resources.GetObject("_txtSteptime_2.ShowHelp"), Boolean))
        Me._txtSteptime_2.Tag = "0"
        '
        '_lblSequence_2
        '
        Me._lblSequence_2.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_2, "_lblSequence_2")
        Me._lblSequence_2.ForeColor = System.Drawing.Color.White
        Me._lblSequence_2.Name = "_lblSequence_2"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_2, CType(resources.GetObject("_lblSequence_2.ShowHelp"), Boolean))
        Me._lblSequence_2.Tag = "0"
        '
        '_Pos_Slider1_2
        '
        resources.ApplyResources(Me._Pos_Slider1_2, "_Pos_Slider1_2")
        Me._Pos_Slider1_2.Maximum = 200
        Me._Pos_Slider1_2.Name = "_Pos_Slider1_2"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_2, CType(resources.GetObject("_Pos_Slider1_2.ShowHelp"), Boolean))
        Me._Pos_Slider1_2.Tag = "0"
        Me._Pos_Slider1_2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_7
        '
        Me._txtVelocity_7.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_7, "_txtVelocity_7")
        Me._txtVelocity_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_7.Name = "_txtVelocity_7"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_7, CType(resources.GetObject("_txtVelocity_7.ShowHelp"), Boolean))
        Me._txtVelocity_7.Tag = "0"
        '
        '_txtAccel_7
        '
        Me._txtAccel_7.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_7, "_txtAccel_7")
        Me._txtAccel_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_7.Name = "_txtAccel_7"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_7, CType(resources.GetObject("_txtAccel_7.ShowHelp"), Boolean))
        Me._txtAccel_7.Tag = "0"
        '
        '_txtMaxStroke_7
        '
        Me._txtMaxStroke_7.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_7, "_txtMaxStroke_7")
        Me._txtMaxStroke_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_7.Name = "_txtMaxStroke_7"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_7, CType(resources.GetObject("_txtMaxStroke_7.ShowHelp"), Boolean))
        Me._txtMaxStroke_7.Tag = "0"
        '
        '_txtPosition_7
        '
        Me._txtPosition_7.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_7, "_txtPosition_7")
        Me._txtPosition_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_7.Name = "_txtPosition_7"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_7, CType(resources.GetObject("_txtPosition_7.ShowHelp"), Boolean))
        Me._txtPosition_7.Tag = "0"
        '
        '_Accel_Slider3_7
        '
        resources.ApplyResources(Me._Accel_Slider3_7, "_Accel_Slider3_7")
        Me._Accel_Slider3_7.Maximum = 100
        Me._Accel_Slider3_7.Name = "_Accel_Slider3_7"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_7, CType(resources.GetObject("_Accel_Slider3_7.ShowHelp"), Boolean))
        Me._Accel_Slider3_7.Tag = "0"
        Me._Accel_Slider3_7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_7
        '
        resources.ApplyResources(Me._Vel_Slider2_7, "_Vel_Slider2_7")
        Me._Vel_Slider2_7.Maximum = 1000
        Me._Vel_Slider2_7.Name = "_Vel_Slider2_7"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_7, CType(resources.GetObject("_Vel_Slider2_7.ShowHelp"), Boolean))
        Me._Vel_Slider2_7.Tag = "0"
        Me._Vel_Slider2_7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_7
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_7, "_Max_Stroke_Slider_7")
        Me._Max_Stroke_Slider_7.Maximum = 200
        Me._Max_Stroke_Slider_7.Name = "_Max_Stroke_Slider_7"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_7, CType(resources.GetObject("_Max_Stroke_Slider_7.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_7.Tag = "0"
        Me._Max_Stroke_Slider_7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_7
        '
        resources.ApplyResources(Me._chkStepEnabled_7, "_chkStepEnabled_7")
        Me._chkStepEnabled_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_7.Name = "_chkStepEnabled_7"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_7, CType(resources.GetObject("_chkStepEnabled_7.ShowHelp"), Boolean))
        Me._chkStepEnabled_7.Tag = "0"
        Me._chkStepEnabled_7.UseVisualStyleBackColor = False
        '
        '_txtSteptime_7
        '
        Me._txtSteptime_7.AcceptsReturn = True
        Me._txtSteptime_7.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_7.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_7, "_txtSteptime_7")
        Me._txtSteptime_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_7.Name = "_txtSteptime_7"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_7, CType(resources.GetObject("_txtSteptime_7.ShowHelp"), Boolean))
        Me._txtSteptime_7.Tag = "0"
        '
        '_lblSequence_7
        '
        Me._lblSequence_7.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_7, "_lblSequence_7")
        Me._lblSequence_7.ForeColor = System.Drawing.Color.White
        Me._lblSequence_7.Name = "_lblSequence_7"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_7, CType(resources.GetObject("_lblSequence_7.ShowHelp"), Boolean))
        Me._lblSequence_7.Tag = "0"
        '
        '_Pos_Slider1_7
        '
        resources.ApplyResources(Me._Pos_Slider1_7, "_Pos_Slider1_7")
        Me._Pos_Slider1_7.Maximum = 200
        Me._Pos_Slider1_7.Name = "_Pos_Slider1_7"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_7, CType(resources.GetObject("_Pos_Slider1_7.ShowHelp"), Boolean))
        Me._Pos_Slider1_7.Tag = "0"
        Me._Pos_Slider1_7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_6
        '
        Me._txtVelocity_6.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_6, "_txtVelocity_6")
        Me._txtVelocity_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_6.Name = "_txtVelocity_6"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_6, CType(resources.GetObject("_txtVelocity_6.ShowHelp"), Boolean))
        Me._txtVelocity_6.Tag = "0"
        '
        '_txtAccel_6
        '
        Me._txtAccel_6.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_6, "_txtAccel_6")
        Me._txtAccel_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_6.Name = "_txtAccel_6"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_6, CType(resources.GetObject("_txtAccel_6.ShowHelp"), Boolean))
        Me._txtAccel_6.Tag = "0"
        '
        '_txtMaxStroke_6
        '
        Me._txtMaxStroke_6.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_6, "_txtMaxStroke_6")
        Me._txtMaxStroke_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_6.Name = "_txtMaxStroke_6"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_6, CType(resources.GetObject("_txtMaxStroke_6.ShowHelp"), Boolean))
        Me._txtMaxStroke_6.Tag = "0"
        '
        '_txtPosition_6
        '
        Me._txtPosition_6.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_6, "_txtPosition_6")
        Me._txtPosition_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_6.Name = "_txtPosition_6"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_6, CType(resources.GetObject("_txtPosition_6.ShowHelp"), Boolean))
        Me._txtPosition_6.Tag = "0"
        '
        '_Accel_Slider3_6
        '
        resources.ApplyResources(Me._Accel_Slider3_6, "_Accel_Slider3_6")
        Me._Accel_Slider3_6.Maximum = 100
        Me._Accel_Slider3_6.Name = "_Accel_Slider3_6"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_6, CType(resources.GetObject("_Accel_Slider3_6.ShowHelp"), Boolean))
        Me._Accel_Slider3_6.Tag = "0"
        Me._Accel_Slider3_6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_6
        '
        resources.ApplyResources(Me._Vel_Slider2_6, "_Vel_Slider2_6")
        Me._Vel_Slider2_6.Maximum = 1000
        Me._Vel_Slider2_6.Name = "_Vel_Slider2_6"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_6, CType(resources.GetObject("_Vel_Slider2_6.ShowHelp"), Boolean))
        Me._Vel_Slider2_6.Tag = "0"
        Me._Vel_Slider2_6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_6
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_6, "_Max_Stroke_Slider_6")
        Me._Max_Stroke_Slider_6.Maximum = 200
        Me._Max_Stroke_Slider_6.Name = "_Max_Stroke_Slider_6"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_6, CType(resources.GetObject("_Max_Stroke_Slider_6.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_6.Tag = "0"
        Me._Max_Stroke_Slider_6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_6
        '
        resources.ApplyResources(Me._chkStepEnabled_6, "_chkStepEnabled_6")
        Me._chkStepEnabled_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_6.Name = "_chkStepEnabled_6"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_6, CType(resources.GetObject("_chkStepEnabled_6.ShowHelp"), Boolean))
        Me._chkStepEnabled_6.Tag = "0"
        Me._chkStepEnabled_6.UseVisualStyleBackColor = False
        '
        '_txtSteptime_6
        '
        Me._txtSteptime_6.AcceptsReturn = True
        Me._txtSteptime_6.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_6.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_6, "_txtSteptime_6")
        Me._txtSteptime_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_6.Name = "_txtSteptime_6"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_6, CType(resources.GetObject("_txtSteptime_6.ShowHelp"), Boolean))
        Me._txtSteptime_6.Tag = "0"
        '
        '_lblSequence_6
        '
        Me._lblSequence_6.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_6, "_lblSequence_6")
        Me._lblSequence_6.ForeColor = System.Drawing.Color.White
        Me._lblSequence_6.Name = "_lblSequence_6"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_6, CType(resources.GetObject("_lblSequence_6.ShowHelp"), Boolean))
        Me._lblSequence_6.Tag = "0"
        '
        '_Pos_Slider1_6
        '
        resources.ApplyResources(Me._Pos_Slider1_6, "_Pos_Slider1_6")
        Me._Pos_Slider1_6.Maximum = 200
        Me._Pos_Slider1_6.Name = "_Pos_Slider1_6"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_6, CType(resources.GetObject("_Pos_Slider1_6.ShowHelp"), Boolean))
        Me._Pos_Slider1_6.Tag = "0"
        Me._Pos_Slider1_6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_5
        '
        Me._txtVelocity_5.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_5, "_txtVelocity_5")
        Me._txtVelocity_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_5.Name = "_txtVelocity_5"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_5, CType(resources.GetObject("_txtVelocity_5.ShowHelp"), Boolean))
        Me._txtVelocity_5.Tag = "0"
        '
        '_txtAccel_5
        '
        Me._txtAccel_5.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_5, "_txtAccel_5")
        Me._txtAccel_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_5.Name = "_txtAccel_5"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_5, CType(resources.GetObject("_txtAccel_5.ShowHelp"), Boolean))
        Me._txtAccel_5.Tag = "0"
        '
        '_txtMaxStroke_5
        '
        Me._txtMaxStroke_5.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_5, "_txtMaxStroke_5")
        Me._txtMaxStroke_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_5.Name = "_txtMaxStroke_5"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_5, CType(resources.GetObject("_txtMaxStroke_5.ShowHelp"), Boolean))
        Me._txtMaxStroke_5.Tag = "0"
        '
        '_txtPosition_5
        '
        Me._txtPosition_5.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_5, "_txtPosition_5")
        Me._txtPosition_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_5.Name = "_txtPosition_5"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_5, CType(resources.GetObject("_txtPosition_5.ShowHelp"), Boolean))
        Me._txtPosition_5.Tag = "0"
        '
        '_Accel_Slider3_5
        '
        resources.ApplyResources(Me._Accel_Slider3_5, "_Accel_Slider3_5")
        Me._Accel_Slider3_5.Maximum = 100
        Me._Accel_Slider3_5.Name = "_Accel_Slider3_5"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_5, CType(resources.GetObject("_Accel_Slider3_5.ShowHelp"), Boolean))
        Me._Accel_Slider3_5.Tag = "0"
        Me._Accel_Slider3_5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_5
        '
        resources.ApplyResources(Me._Vel_Slider2_5, "_Vel_Slider2_5")
        Me._Vel_Slider2_5.Maximum = 1000
        Me._Vel_Slider2_5.Name = "_Vel_Slider2_5"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_5, CType(resources.GetObject("_Vel_Slider2_5.ShowHelp"), Boolean))
        Me._Vel_Slider2_5.Tag = "0"
        Me._Vel_Slider2_5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_5
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_5, "_Max_Stroke_Slider_5")
        Me._Max_Stroke_Slider_5.Maximum = 200
        Me._Max_Stroke_Slider_5.Name = "_Max_Stroke_Slider_5"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_5, CType(resources.GetObject("_Max_Stroke_Slider_5.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_5.Tag = "0"
        Me._Max_Stroke_Slider_5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_5
        '
        resources.ApplyResources(Me._chkStepEnabled_5, "_chkStepEnabled_5")
        Me._chkStepEnabled_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_5.Name = "_chkStepEnabled_5"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_5, CType(resources.GetObject("_chkStepEnabled_5.ShowHelp"), Boolean))
        Me._chkStepEnabled_5.Tag = "0"
        Me._chkStepEnabled_5.UseVisualStyleBackColor = False
        '
        '_txtSteptime_5
        '
        Me._txtSteptime_5.AcceptsReturn = True
        Me._txtSteptime_5.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_5.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_5, "_txtSteptime_5")
        Me._txtSteptime_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_5.Name = "_txtSteptime_5"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_5, CType(resources.GetObject("_txtSteptime_5.ShowHelp"), Boolean))
        Me._txtSteptime_5.Tag = "0"
        '
        '_lblSequence_5
        '
        Me._lblSequence_5.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_5, "_lblSequence_5")
        Me._lblSequence_5.ForeColor = System.Drawing.Color.White
        Me._lblSequence_5.Name = "_lblSequence_5"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_5, CType(resources.GetObject("_lblSequence_5.ShowHelp"), Boolean))
        Me._lblSequence_5.Tag = "0"
        '
        '_Pos_Slider1_5
        '
        resources.ApplyResources(Me._Pos_Slider1_5, "_Pos_Slider1_5")
        Me._Pos_Slider1_5.Maximum = 200
        Me._Pos_Slider1_5.Name = "_Pos_Slider1_5"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_5, CType(resources.GetObject("_Pos_Slider1_5.ShowHelp"), Boolean))
        Me._Pos_Slider1_5.Tag = "0"
        Me._Pos_Slider1_5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_4
        '
        Me._txtVelocity_4.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_4, "_txtVelocity_4")
        Me._txtVelocity_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_4.Name = "_txtVelocity_4"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_4, CType(resources.GetObject("_txtVelocity_4.ShowHelp"), Boolean))
        Me._txtVelocity_4.Tag = "0"
        '
        '_txtAccel_4
        '
        Me._txtAccel_4.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_4, "_txtAccel_4")
        Me._txtAccel_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_4.Name = "_txtAccel_4"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_4, CType(resources.GetObject("_txtAccel_4.ShowHelp"), Boolean))
        Me._txtAccel_4.Tag = "0"
        '
        '_txtMaxStroke_4
        '
        Me._txtMaxStroke_4.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_4, "_txtMaxStroke_4")
        Me._txtMaxStroke_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_4.Name = "_txtMaxStroke_4"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_4, CType(resources.GetObject("_txtMaxStroke_4.ShowHelp"), Boolean))
        Me._txtMaxStroke_4.Tag = "0"
        '
        '_txtPosition_4
        '
        Me._txtPosition_4.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_4, "_txtPosition_4")
        Me._txtPosition_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_4.Name = "_txtPosition_4"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_4, CType(resources.GetObject("_txtPosition_4.ShowHelp"), Boolean))
        Me._txtPosition_4.Tag = "0"
        '
        '_Accel_Slider3_4
        '
        resources.ApplyResources(Me._Accel_Slider3_4, "_Accel_Slider3_4")
        Me._Accel_Slider3_4.Maximum = 100
        Me._Accel_Slider3_4.Name = "_Accel_Slider3_4"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_4, CType(resources.GetObject("_Accel_Slider3_4.ShowHelp"), Boolean))
        Me._Accel_Slider3_4.Tag = "0"
        Me._Accel_Slider3_4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_4
        '
        resources.ApplyResources(Me._Vel_Slider2_4, "_Vel_Slider2_4")
        Me._Vel_Slider2_4.Maximum = 1000
        Me._Vel_Slider2_4.Name = "_Vel_Slider2_4"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_4, CType(resources.GetObject("_Vel_Slider2_4.ShowHelp"), Boolean))
        Me._Vel_Slider2_4.Tag = "0"
        Me._Vel_Slider2_4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_4
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_4, "_Max_Stroke_Slider_4")
        Me._Max_Stroke_Slider_4.Maximum = 200
        Me._Max_Stroke_Slider_4.Name = "_Max_Stroke_Slider_4"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_4, CType(resources.GetObject("_Max_Stroke_Slider_4.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_4.Tag = "0"
        Me._Max_Stroke_Slider_4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_4
        '
        resources.ApplyResources(Me._chkStepEnabled_4, "_chkStepEnabled_4")
        Me._chkStepEnabled_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_4.Name = "_chkStepEnabled_4"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_4, CType(resources.GetObject("_chkStepEnabled_4.ShowHelp"), Boolean))
        Me._chkStepEnabled_4.Tag = "0"
        Me._chkStepEnabled_4.UseVisualStyleBackColor = False
        '
        '_txtSteptime_4
        '
        Me._txtSteptime_4.AcceptsReturn = True
        Me._txtSteptime_4.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_4.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_4, "_txtSteptime_4")
        Me._txtSteptime_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_4.Name = "_txtSteptime_4"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_4, CType(resources.GetObject("_txtSteptime_4.ShowHelp"), Boolean))
        Me._txtSteptime_4.Tag = "0"
        '
        '_lblSequence_4
        '
        Me._lblSequence_4.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_4, "_lblSequence_4")
        Me._lblSequence_4.ForeColor = System.Drawing.Color.White
        Me._lblSequence_4.Name = "_lblSequence_4"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_4, CType(resources.GetObject("_lblSequence_4.ShowHelp"), Boolean))
        Me._lblSequence_4.Tag = "0"
        '
        '_Pos_Slider1_4
        '
        resources.ApplyResources(Me._Pos_Slider1_4, "_Pos_Slider1_4")
        Me._Pos_Slider1_4.Maximum = 200
        Me._Pos_Slider1_4.Name = "_Pos_Slider1_4"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_4, CType(resources.GetObject("_Pos_Slider1_4.ShowHelp"), Boolean))
        Me._Pos_Slider1_4.Tag = "0"
        Me._Pos_Slider1_4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_11
        '
        Me._txtVelocity_11.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_11, "_txtVelocity_11")
        Me._txtVelocity_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_11.Name = "_txtVelocity_11"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_11, CType(resources.GetObject("_txtVelocity_11.ShowHelp"), Boolean))
        Me._txtVelocity_11.Tag = "0"
        '
        '_txtAccel_11
        '
        Me._txtAccel_11.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_11, "_txtAccel_11")
        Me._txtAccel_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_11.Name = "_txtAccel_11"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_11, CType(resources.GetObject("_txtAccel_11.ShowHelp"), Boolean))
        Me._txtAccel_11.Tag = "0"
        '
        '_txtMaxStroke_11
        '
        Me._txtMaxStroke_11.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_11, "_txtMaxStroke_11")
        Me._txtMaxStroke_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_11.Name = "_txtMaxStroke_11"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_11, CType(resources.GetObject("_txtMaxStroke_11.ShowHelp"), Boolean))
        Me._txtMaxStroke_11.Tag = "0"
        '
        '_txtPosition_11
        '
        Me._txtPosition_11.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_11, "_txtPosition_11")
        Me._txtPosition_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_11.Name = "_txtPosition_11"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_11, CType(resources.GetObject("_txtPosition_11.ShowHelp"), Boolean))
        Me._txtPosition_11.Tag = "0"
        '
        '_Accel_Slider3_11
        '
        resources.ApplyResources(Me._Accel_Slider3_11, "_Accel_Slider3_11")
        Me._Accel_Slider3_11.Maximum = 100
        Me._Accel_Slider3_11.Name = "_Accel_Slider3_11"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_11, CType(resources.GetObject("_Accel_Slider3_11.ShowHelp"), Boolean))
        Me._Accel_Slider3_11.Tag = "0"
        Me._Accel_Slider3_11.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_11
        '
        resources.ApplyResources(Me._Vel_Slider2_11, "_Vel_Slider2_11")
        Me._Vel_Slider2_11.Maximum = 1000
        Me._Vel_Slider2_11.Name = "_Vel_Slider2_11"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_11, CType(resources.GetObject("_Vel_Slider2_11.ShowHelp"), Boolean))
        Me._Vel_Slider2_11.Tag = "0"
        Me._Vel_Slider2_11.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_11
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_11, "_Max_Stroke_Slider_11")
        Me._Max_Stroke_Slider_11.Maximum = 200
        Me._Max_Stroke_Slider_11.Name = "_Max_Stroke_Slider_11"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_11, CType(resources.GetObject("_Max_Stroke_Slider_11.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_11.Tag = "0"
        Me._Max_Stroke_Slider_11.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_11
        '
        resources.ApplyResources(Me._chkStepEnabled_11, "_chkStepEnabled_11")
        Me._chkStepEnabled_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_11.Name = "_chkStepEnabled_11"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_11, CType(resources.GetObject("_chkStepEnabled_11.ShowHelp"), Boolean))
        Me._chkStepEnabled_11.Tag = "0"
        Me._chkStepEnabled_11.UseVisualStyleBackColor = False
        '
        '_txtSteptime_11
        '
        Me._txtSteptime_11.AcceptsReturn = True
        Me._txtSteptime_11.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_11.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_11, "_txtSteptime_11")
        Me._txtSteptime_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_11.Name = "_txtSteptime_11"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_11, CType(resources.GetObject("_txtSteptime_11.ShowHelp"), Boolean))
        Me._txtSteptime_11.Tag = "0"
        '
        '_lblSequence_11
        '
        Me._lblSequence_11.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_11, "_lblSequence_11")
        Me._lblSequence_11.ForeColor = System.Drawing.Color.White
        Me._lblSequence_11.Name = "_lblSequence_11"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_11, CType(resources.GetObject("_lblSequence_11.ShowHelp"), Boolean))
        Me._lblSequence_11.Tag = "0"
        '
        '_Pos_Slider1_11
        '
        resources.ApplyResources(Me._Pos_Slider1_11, "_Pos_Slider1_11")
        Me._Pos_Slider1_11.Maximum = 200
        Me._Pos_Slider1_11.Name = "_Pos_Slider1_11"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_11, CType(resources.GetObject("_Pos_Slider1_11.ShowHelp"), Boolean))
        Me._Pos_Slider1_11.Tag = "0"
        Me._Pos_Slider1_11.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_10
        '
        Me._txtVelocity_10.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_10, "_txtVelocity_10")
        Me._txtVelocity_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_10.Name = "_txtVelocity_10"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_10, CType(resources.GetObject("_txtVelocity_10.ShowHelp"), Boolean))
        Me._txtVelocity_10.Tag = "0"
        '
        '_txtAccel_10
        '
        Me._txtAccel_10.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_10, "_txtAccel_10")
        Me._txtAccel_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_10.Name = "_txtAccel_10"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_10, CType(resources.GetObject("_txtAccel_10.ShowHelp"), Boolean))
        Me._txtAccel_10.Tag = "0"
        '
        '_txtMaxStroke_10
        '
        Me._txtMaxStroke_10.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_10, "_txtMaxStroke_10")
        Me._txtMaxStroke_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_10.Name = "_txtMaxStroke_10"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_10, CType(resources.GetObject("_txtMaxStroke_10.ShowHelp"), Boolean))
        Me._txtMaxStroke_10.Tag = "0"
        '
        '_txtPosition_10
        '
        Me._txtPosition_10.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_10, "_txtPosition_10")
        Me._txtPosition_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_10.Name = "_txtPosition_10"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_10, CType(resources.GetObject("_txtPosition_10.ShowHelp"), Boolean))
        Me._txtPosition_10.Tag = "0"
        '
        '_Accel_Slider3_10
        '
        resources.ApplyResources(Me._Accel_Slider3_10, "_Accel_Slider3_10")
        Me._Accel_Slider3_10.Maximum = 100
        Me._Accel_Slider3_10.Name = "_Accel_Slider3_10"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_10, CType(resources.GetObject("_Accel_Slider3_10.ShowHelp"), Boolean))
        Me._Accel_Slider3_10.Tag = "0"
        Me._Accel_Slider3_10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_10
        '
        resources.ApplyResources(Me._Vel_Slider2_10, "_Vel_Slider2_10")
        Me._Vel_Slider2_10.Maximum = 1000
        Me._Vel_Slider2_10.Name = "_Vel_Slider2_10"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_10, CType(resources.GetObject("_Vel_Slider2_10.ShowHelp"), Boolean))
        Me._Vel_Slider2_10.Tag = "0"
        Me._Vel_Slider2_10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_10
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_10, "_Max_Stroke_Slider_10")
        Me._Max_Stroke_Slider_10.Maximum = 200
        Me._Max_Stroke_Slider_10.Name = "_Max_Stroke_Slider_10"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_10, CType(resources.GetObject("_Max_Stroke_Slider_10.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_10.Tag = "0"
        Me._Max_Stroke_Slider_10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_10
        '
        resources.ApplyResources(Me._chkStepEnabled_10, "_chkStepEnabled_10")
        Me._chkStepEnabled_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_10.Name = "_chkStepEnabled_10"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_10, CType(resources.GetObject("_chkStepEnabled_10.ShowHelp"), Boolean))
        Me._chkStepEnabled_10.Tag = "0"
        Me._chkStepEnabled_10.UseVisualStyleBackColor = False
        '
        '_txtSteptime_10
        '
        Me._txtSteptime_10.AcceptsReturn = True
        Me._txtSteptime_10.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_10.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_10, "_txtSteptime_10")
        Me._txtSteptime_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_10.Name = "_txtSteptime_10"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_10, CType(resources.GetObject("_txtSteptime_10.ShowHelp"), Boolean))
        Me._txtSteptime_10.Tag = "0"
        '
        '_lblSequence_10
        '
        Me._lblSequence_10.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_10, "_lblSequence_10")
        Me._lblSequence_10.ForeColor = System.Drawing.Color.White
        Me._lblSequence_10.Name = "_lblSequence_10"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_10, CType(resources.GetObject("_lblSequence_10.ShowHelp"), Boolean))
        Me._lblSequence_10.Tag = "0"
        '
        '_Pos_Slider1_10
        '
        resources.ApplyResources(Me._Pos_Slider1_10, "_Pos_Slider1_10")
        Me._Pos_Slider1_10.Maximum = 200
        Me._Pos_Slider1_10.Name = "_Pos_Slider1_10"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_10, CType(resources.GetObject("_Pos_Slider1_10.ShowHelp"), Boolean))
        Me._Pos_Slider1_10.Tag = "0"
        Me._Pos_Slider1_10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_9
        '
        Me._txtVelocity_9.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_9, "_txtVelocity_9")
        Me._txtVelocity_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_9.Name = "_txtVelocity_9"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_9, CType(resources.GetObject("_txtVelocity_9.ShowHelp"), Boolean))
        Me._txtVelocity_9.Tag = "0"
        '
        '_txtAccel_9
        '
        Me._txtAccel_9.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_9, "_txtAccel_9")
        Me._txtAccel_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_9.Name = "_txtAccel_9"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_9, CType(resources.GetObject("_txtAccel_9.ShowHelp"), Boolean))
        Me._txtAccel_9.Tag = "0"
        '
        '_txtMaxStroke_9
        '
        Me._txtMaxStroke_9.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_9, "_txtMaxStroke_9")
        Me._txtMaxStroke_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_9.Name = "_txtMaxStroke_9"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_9, CType(resources.GetObject("_txtMaxStroke_9.ShowHelp"), Boolean))
        Me._txtMaxStroke_9.Tag = "0"
        '
        '_txtPosition_9
        '
        Me._txtPosition_9.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_9, "_txtPosition_9")
        Me._txtPosition_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_9.Name = "_txtPosition_9"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_9, CType(resources.GetObject("_txtPosition_9.ShowHelp"), Boolean))
        Me._txtPosition_9.Tag = "0"
        '
        '_Accel_Slider3_9
        '
        resources.ApplyResources(Me._Accel_Slider3_9, "_Accel_Slider3_9")
        Me._Accel_Slider3_9.Maximum = 100
        Me._Accel_Slider3_9.Name = "_Accel_Slider3_9"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_9, CType(resources.GetObject("_Accel_Slider3_9.ShowHelp"), Boolean))
        Me._Accel_Slider3_9.Tag = "0"
        Me._Accel_Slider3_9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_9
        '
        resources.ApplyResources(Me._Vel_Slider2_9, "_Vel_Slider2_9")
        Me._Vel_Slider2_9.Maximum = 1000
        Me._Vel_Slider2_9.Name = "_Vel_Slider2_9"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_9, CType(resources.GetObject("_Vel_Slider2_9.ShowHelp"), Boolean))
        Me._Vel_Slider2_9.Tag = "0"
        Me._Vel_Slider2_9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_9
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_9, "_Max_Stroke_Slider_9")
        Me._Max_Stroke_Slider_9.Maximum = 200
        Me._Max_Stroke_Slider_9.Name = "_Max_Stroke_Slider_9"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_9, CType(resources.GetObject("_Max_Stroke_Slider_9.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_9.Tag = "0"
        Me._Max_Stroke_Slider_9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_9
        '
        resources.ApplyResources(Me._chkStepEnabled_9, "_chkStepEnabled_9")
        Me._chkStepEnabled_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_9.Name = "_chkStepEnabled_9"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_9, CType(resources.GetObject("_chkStepEnabled_9.ShowHelp"), Boolean))
        Me._chkStepEnabled_9.Tag = "0"
        Me._chkStepEnabled_9.UseVisualStyleBackColor = False
        '
        '_txtSteptime_9
        '
        Me._txtSteptime_9.AcceptsReturn = True
        Me._txtSteptime_9.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_9.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_9, "_txtSteptime_9")
        Me._txtSteptime_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_9.Name = "_txtSteptime_9"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_9, CType(resources.GetObject("_txtSteptime_9.ShowHelp"), Boolean))
        Me._txtSteptime_9.Tag = "0"
        '
        '_lblSequence_9
        '
        Me._lblSequence_9.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_9, "_lblSequence_9")
        Me._lblSequence_9.ForeColor = System.Drawing.Color.White
        Me._lblSequence_9.Name = "_lblSequence_9"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_9, CType(resources.GetObject("_lblSequence_9.ShowHelp"), Boolean))
        Me._lblSequence_9.Tag = "0"
        '
        '_Pos_Slider1_9
        '
        resources.ApplyResources(Me._Pos_Slider1_9, "_Pos_Slider1_9")
        Me._Pos_Slider1_9.Maximum = 200
        Me._Pos_Slider1_9.Name = "_Pos_Slider1_9"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_9, CType(resources.GetObject("_Pos_Slider1_9.ShowHelp"), Boolean))
        Me._Pos_Slider1_9.Tag = "0"
        Me._Pos_Slider1_9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_8
        '
        Me._txtVelocity_8.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_8, "_txtVelocity_8")
        Me._txtVelocity_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_8.Name = "_txtVelocity_8"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_8, CType(resources.GetObject("_txtVelocity_8.ShowHelp"), Boolean))
        Me._txtVelocity_8.Tag = "0"
        '
        '_txtAccel_8
        '
        Me._txtAccel_8.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_8, "_txtAccel_8")
        Me._txtAccel_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_8.Name = "_txtAccel_8"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_8, CType(resources.GetObject("_txtAccel_8.ShowHelp"), Boolean))
        Me._txtAccel_8.Tag = "0"
        '
        '_txtMaxStroke_8
        '
        Me._txtMaxStroke_8.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_8, "_txtMaxStroke_8")
        Me._txtMaxStroke_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_8.Name = "_txtMaxStroke_8"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_8, CType(resources.GetObject("_txtMaxStroke_8.ShowHelp"), Boolean))
        Me._txtMaxStroke_8.Tag = "0"
        '
        '_txtPosition_8
        '
        Me._txtPosition_8.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_8, "_txtPosition_8")
        Me._txtPosition_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_8.Name = "_txtPosition_8"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_8, CType(resources.GetObject("_txtPosition_8.ShowHelp"), Boolean))
        Me._txtPosition_8.Tag = "0"
        '
        '_Accel_Slider3_8
        '
        resources.ApplyResources(Me._Accel_Slider3_8, "_Accel_Slider3_8")
        Me._Accel_Slider3_8.Maximum = 100
        Me._Accel_Slider3_8.Name = "_Accel_Slider3_8"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_8, CType(resources.GetObject("_Accel_Slider3_8.ShowHelp"), Boolean))
        Me._Accel_Slider3_8.Tag = "0"
        Me._Accel_Slider3_8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_8
        '
        resources.ApplyResources(Me._Vel_Slider2_8, "_Vel_Slider2_8")
        Me._Vel_Slider2_8.Maximum = 1000
        Me._Vel_Slider2_8.Name = "_Vel_Slider2_8"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_8, CType(resources.GetObject("_Vel_Slider2_8.ShowHelp"), Boolean))
        Me._Vel_Slider2_8.Tag = "0"
        Me._Vel_Slider2_8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_8
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_8, "_Max_Stroke_Slider_8")
        Me._Max_Stroke_Slider_8.Maximum = 200
        Me._Max_Stroke_Slider_8.Name = "_Max_Stroke_Slider_8"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_8, CType(resources.GetObject("_Max_Stroke_Slider_8.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_8.Tag = "0"
        Me._Max_Stroke_Slider_8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_8
        '
        resources.ApplyResources(Me._chkStepEnabled_8, "_chkStepEnabled_8")
        Me._chkStepEnabled_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_8.Name = "_chkStepEnabled_8"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_8, CType(resources.GetObject("_chkStepEnabled_8.ShowHelp"), Boolean))
        Me._chkStepEnabled_8.Tag = "0"
        Me._chkStepEnabled_8.UseVisualStyleBackColor = False
        '
        '_txtSteptime_8
        '
        Me._txtSteptime_8.AcceptsReturn = True
        Me._txtSteptime_8.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_8.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_8, "_txtSteptime_8")
        Me._txtSteptime_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_8.Name = "_txtSteptime_8"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_8, CType(resources.GetObject("_txtSteptime_8.ShowHelp"), Boolean))
        Me._txtSteptime_8.Tag = "0"
        '
        '_lblSequence_8
        '
        Me._lblSequence_8.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_8, "_lblSequence_8")
        Me._lblSequence_8.ForeColor = System.Drawing.Color.White
        Me._lblSequence_8.Name = "_lblSequence_8"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_8, CType(resources.GetObject("_lblSequence_8.ShowHelp"), Boolean))
        Me._lblSequence_8.Tag = "0"
        '
        '_Pos_Slider1_8
        '
        resources.ApplyResources(Me._Pos_Slider1_8, "_Pos_Slider1_8")
        Me._Pos_Slider1_8.Maximum = 200
        Me._Pos_Slider1_8.Name = "_Pos_Slider1_8"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_8, CType(resources.GetObject("_Pos_Slider1_8.ShowHelp"), Boolean))
        Me._Pos_Slider1_8.Tag = "0"
        Me._Pos_Slider1_8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_15
        '
        Me._txtVelocity_15.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_15, "_txtVelocity_15")
        Me._txtVelocity_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_15.Name = "_txtVelocity_15"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_15, CType(resources.GetObject("_txtVelocity_15.ShowHelp"), Boolean))
        Me._txtVelocity_15.Tag = "0"
        '
        '_txtAccel_15
        '
        Me._txtAccel_15.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_15, "_txtAccel_15")
        Me._txtAccel_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_15.Name = "_txtAccel_15"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_15, CType(resources.GetObject("_txtAccel_15.ShowHelp"), Boolean))
        Me._txtAccel_15.Tag = "0"
        '
        '_txtMaxStroke_15
        '
        Me._txtMaxStroke_15.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_15, "_txtMaxStroke_15")
        Me._txtMaxStroke_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_15.Name = "_txtMaxStroke_15"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_15, CType(resources.GetObject("_txtMaxStroke_15.ShowHelp"), Boolean))
        Me._txtMaxStroke_15.Tag = "0"
        '
        '_txtPosition_15
        '
        Me._txtPosition_15.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_15, "_txtPosition_15")
        Me._txtPosition_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_15.Name = "_txtPosition_15"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_15, CType(resources.GetObject("_txtPosition_15.ShowHelp"), Boolean))
        Me._txtPosition_15.Tag = "0"
        '
        '_Accel_Slider3_15
        '
        resources.ApplyResources(Me._Accel_Slider3_15, "_Accel_Slider3_15")
        Me._Accel_Slider3_15.Maximum = 100
        Me._Accel_Slider3_15.Name = "_Accel_Slider3_15"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_15, CType(resources.GetObject("_Accel_Slider3_15.ShowHelp"), Boolean))
        Me._Accel_Slider3_15.Tag = "0"
        Me._Accel_Slider3_15.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_15
        '
        resources.ApplyResources(Me._Vel_Slider2_15, "_Vel_Slider2_15")
        Me._Vel_Slider2_15.Maximum = 1000
        Me._Vel_Slider2_15.Name = "_Vel_Slider2_15"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_15, CType(resources.GetObject("_Vel_Slider2_15.ShowHelp"), Boolean))
        Me._Vel_Slider2_15.Tag = "0"
        Me._Vel_Slider2_15.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_15
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_15, "_Max_Stroke_Slider_15")
        Me._Max_Stroke_Slider_15.Maximum = 200
        Me._Max_Stroke_Slider_15.Name = "_Max_Stroke_Slider_15"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_15, CType(resources.GetObject("_Max_Stroke_Slider_15.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_15.Tag = "0"
        Me._Max_Stroke_Slider_15.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_15
        '
        resources.ApplyResources(Me._chkStepEnabled_15, "_chkStepEnabled_15")
        Me._chkStepEnabled_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_15.Name = "_chkStepEnabled_15"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_15, CType(resources.GetObject("_chkStepEnabled_15.ShowHelp"), Boolean))
        Me._chkStepEnabled_15.Tag = "0"
        Me._chkStepEnabled_15.UseVisualStyleBackColor = False
        '
        '_txtSteptime_15
        '
        Me._txtSteptime_15.AcceptsReturn = True
        Me._txtSteptime_15.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_15.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_15, "_txtSteptime_15")
        Me._txtSteptime_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_15.Name = "_txtSteptime_15"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_15, CType(resources.GetObject("_txtSteptime_15.ShowHelp"), Boolean))
        Me._txtSteptime_15.Tag = "0"
        '
        '_lblSequence_15
        '
        Me._lblSequence_15.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_15, "_lblSequence_15")
        Me._lblSequence_15.ForeColor = System.Drawing.Color.White
        Me._lblSequence_15.Name = "_lblSequence_15"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_15, CType(resources.GetObject("_lblSequence_15.ShowHelp"), Boolean))
        Me._lblSequence_15.Tag = "0"
        '
        '_Pos_Slider1_15
        '
        resources.ApplyResources(Me._Pos_Slider1_15, "_Pos_Slider1_15")
        Me._Pos_Slider1_15.Maximum = 200
        Me._Pos_Slider1_15.Name = "_Pos_Slider1_15"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_15, CType(resources.GetObject("_Pos_Slider1_15.ShowHelp"), Boolean))
        Me._Pos_Slider1_15.Tag = "0"
        Me._Pos_Slider1_15.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_14
        '
        Me._txtVelocity_14.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_14, "_txtVelocity_14")
        Me._txtVelocity_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_14.Name = "_txtVelocity_14"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_14, CType(resources.GetObject("_txtVelocity_14.ShowHelp"), Boolean))
        Me._txtVelocity_14.Tag = "0"
        '
        '_txtAccel_14
        '
        Me._txtAccel_14.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_14, "_txtAccel_14")
        Me._txtAccel_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_14.Name = "_txtAccel_14"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_14, CType(resources.GetObject("_txtAccel_14.ShowHelp"), Boolean))
        Me._txtAccel_14.Tag = "0"
        '
        '_txtMaxStroke_14
        '
        Me._txtMaxStroke_14.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_14, "_txtMaxStroke_14")
        Me._txtMaxStroke_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_14.Name = "_txtMaxStroke_14"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_14, CType(resources.GetObject("_txtMaxStroke_14.ShowHelp"), Boolean))
        Me._txtMaxStroke_14.Tag = "0"
        '
        '_txtPosition_14
        '
        Me._txtPosition_14.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_14, "_txtPosition_14")
        Me._txtPosition_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_14.Name = "_txtPosition_14"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_14, CType(resources.GetObject("_txtPosition_14.ShowHelp"), Boolean))
        Me._txtPosition_14.Tag = "0"
        '
        '_Accel_Slider3_14
        '
        resources.ApplyResources(Me._Accel_Slider3_14, "_Accel_Slider3_14")
        Me._Accel_Slider3_14.Maximum = 100
        Me._Accel_Slider3_14.Name = "_Accel_Slider3_14"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_14, CType(resources.GetObject("_Accel_Slider3_14.ShowHelp"), Boolean))
        Me._Accel_Slider3_14.Tag = "0"
        Me._Accel_Slider3_14.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_14
        '
        resources.ApplyResources(Me._Vel_Slider2_14, "_Vel_Slider2_14")
        Me._Vel_Slider2_14.Maximum = 1000
        Me._Vel_Slider2_14.Name = "_Vel_Slider2_14"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_14, CType(resources.GetObject("_Vel_Slider2_14.ShowHelp"), Boolean))
        Me._Vel_Slider2_14.Tag = "0"
        Me._Vel_Slider2_14.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_14
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_14, "_Max_Stroke_Slider_14")
        Me._Max_Stroke_Slider_14.Maximum = 200
        Me._Max_Stroke_Slider_14.Name = "_Max_Stroke_Slider_14"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_14, CType(resources.GetObject("_Max_Stroke_Slider_14.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_14.Tag = "0"
        Me._Max_Stroke_Slider_14.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_14
        '
        resources.ApplyResources(Me._chkStepEnabled_14, "_chkStepEnabled_14")
        Me._chkStepEnabled_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_14.Name = "_chkStepEnabled_14"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_14, CType(resources.GetObject("_chkStepEnabled_14.ShowHelp"), Boolean))
        Me._chkStepEnabled_14.Tag = "0"
        Me._chkStepEnabled_14.UseVisualStyleBackColor = False
        '
        '_txtSteptime_14
        '
        Me._txtSteptime_14.AcceptsReturn = True
        Me._txtSteptime_14.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_14.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_14, "_txtSteptime_14")
        Me._txtSteptime_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_14.Name = "_txtSteptime_14"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_14, CType(resources.GetObject("_txtSteptime_14.ShowHelp"), Boolean))
        Me._txtSteptime_14.Tag = "0"
        '
        '_lblSequence_14
        '
        Me._lblSequence_14.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_14, "_lblSequence_14")
        Me._lblSequence_14.ForeColor = System.Drawing.Color.White
        Me._lblSequence_14.Name = "_lblSequence_14"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_14, CType(resources.GetObject("_lblSequence_14.ShowHelp"), Boolean))
        Me._lblSequence_14.Tag = "0"
        '
        '_Pos_Slider1_14
        '
        resources.ApplyResources(Me._Pos_Slider1_14, "_Pos_Slider1_14")
        Me._Pos_Slider1_14.Maximum = 200
        Me._Pos_Slider1_14.Name = "_Pos_Slider1_14"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_14, CType(resources.GetObject("_Pos_Slider1_14.ShowHelp"), Boolean))
        Me._Pos_Slider1_14.Tag = "0"
        Me._Pos_Slider1_14.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_13
        '
        Me._txtVelocity_13.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_13, "_txtVelocity_13")
        Me._txtVelocity_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_13.Name = "_txtVelocity_13"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_13, CType(resources.GetObject("_txtVelocity_13.ShowHelp"), Boolean))
        Me._txtVelocity_13.Tag = "0"
        '
        '_txtAccel_13
        '
        Me._txtAccel_13.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_13, "_txtAccel_13")
        Me._txtAccel_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_13.Name = "_txtAccel_13"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_13, CType(resources.GetObject("_txtAccel_13.ShowHelp"), Boolean))
        Me._txtAccel_13.Tag = "0"
        '
        '_txtMaxStroke_13
        '
        Me._txtMaxStroke_13.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_13, "_txtMaxStroke_13")
        Me._txtMaxStroke_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_13.Name = "_txtMaxStroke_13"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_13, CType(resources.GetObject("_txtMaxStroke_13.ShowHelp"), Boolean))
        Me._txtMaxStroke_13.Tag = "0"
        '
        '_txtPosition_13
        '
        Me._txtPosition_13.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_13, "_txtPosition_13")
        Me._txtPosition_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_13.Name = "_txtPosition_13"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_13, CType(resources.GetObject("_txtPosition_13.ShowHelp"), Boolean))
        Me._txtPosition_13.Tag = "0"
        '
        '_Accel_Slider3_13
        '
        resources.ApplyResources(Me._Accel_Slider3_13, "_Accel_Slider3_13")
        Me._Accel_Slider3_13.Maximum = 100
        Me._Accel_Slider3_13.Name = "_Accel_Slider3_13"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_13, CType(resources.GetObject("_Accel_Slider3_13.ShowHelp"), Boolean))
        Me._Accel_Slider3_13.Tag = "0"
        Me._Accel_Slider3_13.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_13
        '
        resources.ApplyResources(Me._Vel_Slider2_13, "_Vel_Slider2_13")
        Me._Vel_Slider2_13.Maximum = 1000
        Me._Vel_Slider2_13.Name = "_Vel_Slider2_13"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_13, CType(resources.GetObject("_Vel_Slider2_13.ShowHelp"), Boolean))
        Me._Vel_Slider2_13.Tag = "0"
        Me._Vel_Slider2_13.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_13
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_13, "_Max_Stroke_Slider_13")
        Me._Max_Stroke_Slider_13.Maximum = 200
        Me._Max_Stroke_Slider_13.Name = "_Max_Stroke_Slider_13"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_13, CType(resources.GetObject("_Max_Stroke_Slider_13.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_13.Tag = "0"
        Me._Max_Stroke_Slider_13.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_13
        '
        resources.ApplyResources(Me._chkStepEnabled_13, "_chkStepEnabled_13")
        Me._chkStepEnabled_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_13.Name = "_chkStepEnabled_13"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_13, CType(resources.GetObject("_chkStepEnabled_13.ShowHelp"), Boolean))
        Me._chkStepEnabled_13.Tag = "0"
        Me._chkStepEnabled_13.UseVisualStyleBackColor = False
        '
        '_txtSteptime_13
        '
        Me._txtSteptime_13.AcceptsReturn = True
        Me._txtSteptime_13.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_13.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_13, "_txtSteptime_13")
        Me._txtSteptime_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_13.Name = "_txtSteptime_13"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_13, CType(resources.GetObject("_txtSteptime_13.ShowHelp"), Boolean))
        Me._txtSteptime_13.Tag = "0"
        '
        '_lblSequence_13
        '
        Me._lblSequence_13.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_13, "_lblSequence_13")
        Me._lblSequence_13.ForeColor = System.Drawing.Color.White
        Me._lblSequence_13.Name = "_lblSequence_13"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_13, CType(resources.GetObject("_lblSequence_13.ShowHelp"), Boolean))
        Me._lblSequence_13.Tag = "0"
        '
        '_Pos_Slider1_13
        '
        resources.ApplyResources(Me._Pos_Slider1_13, "_Pos_Slider1_13")
        Me._Pos_Slider1_13.Maximum = 200
        Me._Pos_Slider1_13.Name = "_Pos_Slider1_13"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_13, CType(resources.GetObject("_Pos_Slider1_13.ShowHelp"), Boolean))
        Me._Pos_Slider1_13.Tag = "0"
        Me._Pos_Slider1_13.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_txtVelocity_12
        '
        Me._txtVelocity_12.BackColor = System.Drawing.Color.Transparent
        Me._txtVelocity_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtVelocity_12, "_txtVelocity_12")
        Me._txtVelocity_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtVelocity_12.Name = "_txtVelocity_12"
        Me.HelpProvider1.SetShowHelp(Me._txtVelocity_12, CType(resources.GetObject("_txtVelocity_12.ShowHelp"), Boolean))
        Me._txtVelocity_12.Tag = "0"
        '
        '_txtAccel_12
        '
        Me._txtAccel_12.BackColor = System.Drawing.Color.Transparent
        Me._txtAccel_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtAccel_12, "_txtAccel_12")
        Me._txtAccel_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtAccel_12.Name = "_txtAccel_12"
        Me.HelpProvider1.SetShowHelp(Me._txtAccel_12, CType(resources.GetObject("_txtAccel_12.ShowHelp"), Boolean))
        Me._txtAccel_12.Tag = "0"
        '
        '_txtMaxStroke_12
        '
        Me._txtMaxStroke_12.BackColor = System.Drawing.Color.Transparent
        Me._txtMaxStroke_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtMaxStroke_12, "_txtMaxStroke_12")
        Me._txtMaxStroke_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtMaxStroke_12.Name = "_txtMaxStroke_12"
        Me.HelpProvider1.SetShowHelp(Me._txtMaxStroke_12, CType(resources.GetObject("_txtMaxStroke_12.ShowHelp"), Boolean))
        Me._txtMaxStroke_12.Tag = "0"
        '
        '_txtPosition_12
        '
        Me._txtPosition_12.BackColor = System.Drawing.Color.Transparent
        Me._txtPosition_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._txtPosition_12, "_txtPosition_12")
        Me._txtPosition_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtPosition_12.Name = "_txtPosition_12"
        Me.HelpProvider1.SetShowHelp(Me._txtPosition_12, CType(resources.GetObject("_txtPosition_12.ShowHelp"), Boolean))
        Me._txtPosition_12.Tag = "0"
        '
        '_Accel_Slider3_12
        '
        resources.ApplyResources(Me._Accel_Slider3_12, "_Accel_Slider3_12")
        Me._Accel_Slider3_12.Maximum = 100
        Me._Accel_Slider3_12.Name = "_Accel_Slider3_12"
        Me.HelpProvider1.SetShowHelp(Me._Accel_Slider3_12, CType(resources.GetObject("_Accel_Slider3_12.ShowHelp"), Boolean))
        Me._Accel_Slider3_12.Tag = "0"
        Me._Accel_Slider3_12.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Vel_Slider2_12
        '
        resources.ApplyResources(Me._Vel_Slider2_12, "_Vel_Slider2_12")
        Me._Vel_Slider2_12.Maximum = 1000
        Me._Vel_Slider2_12.Name = "_Vel_Slider2_12"
        Me.HelpProvider1.SetShowHelp(Me._Vel_Slider2_12, CType(resources.GetObject("_Vel_Slider2_12.ShowHelp"), Boolean))
        Me._Vel_Slider2_12.Tag = "0"
        Me._Vel_Slider2_12.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_Max_Stroke_Slider_12
        '
        resources.ApplyResources(Me._Max_Stroke_Slider_12, "_Max_Stroke_Slider_12")
        Me._Max_Stroke_Slider_12.Maximum = 200
        Me._Max_Stroke_Slider_12.Name = "_Max_Stroke_Slider_12"
        Me.HelpProvider1.SetShowHelp(Me._Max_Stroke_Slider_12, CType(resources.GetObject("_Max_Stroke_Slider_12.ShowHelp"), Boolean))
        Me._Max_Stroke_Slider_12.Tag = "0"
        Me._Max_Stroke_Slider_12.TickStyle = System.Windows.Forms.TickStyle.None
        '
        '_chkStepEnabled_12
        '
        resources.ApplyResources(Me._chkStepEnabled_12, "_chkStepEnabled_12")
        Me._chkStepEnabled_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._chkStepEnabled_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkStepEnabled_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkStepEnabled_12.Name = "_chkStepEnabled_12"
        Me.HelpProvider1.SetShowHelp(Me._chkStepEnabled_12, CType(resources.GetObject("_chkStepEnabled_12.ShowHelp"), Boolean))
        Me._chkStepEnabled_12.Tag = "0"
        Me._chkStepEnabled_12.UseVisualStyleBackColor = False
        '
        '_txtSteptime_12
        '
        Me._txtSteptime_12.AcceptsReturn = True
        Me._txtSteptime_12.BackColor = System.Drawing.Color.Black
        Me._txtSteptime_12.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me._txtSteptime_12, "_txtSteptime_12")
        Me._txtSteptime_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._txtSteptime_12.Name = "_txtSteptime_12"
        Me.HelpProvider1.SetShowHelp(Me._txtSteptime_12, CType(resources.GetObject("_txtSteptime_12.ShowHelp"), Boolean))
        Me._txtSteptime_12.Tag = "0"
        '
        '_lblSequence_12
        '
        Me._lblSequence_12.BackColor = System.Drawing.Color.Transparent
        Me._lblSequence_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblSequence_12, "_lblSequence_12")
        Me._lblSequence_12.ForeColor = System.Drawing.Color.White
        Me._lblSequence_12.Name = "_lblSequence_12"
        Me.HelpProvider1.SetShowHelp(Me._lblSequence_12, CType(resources.GetObject("_lblSequence_12.ShowHelp"), Boolean))
        Me._lblSequence_12.Tag = "0"
        '
        '_Pos_Slider1_12
        '
        resources.ApplyResources(Me._Pos_Slider1_12, "_Pos_Slider1_12")
        Me._Pos_Slider1_12.Maximum = 200
        Me._Pos_Slider1_12.Name = "_Pos_Slider1_12"
        Me.HelpProvider1.SetShowHelp(Me._Pos_Slider1_12, CType(resources.GetObject("_Pos_Slider1_12.ShowHelp"), Boolean))
        Me._Pos_Slider1_12.Tag = "0"
        Me._Pos_Slider1_12.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.cmdStop, "cmdStop")
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.UseVisualStyleBackColor = False
        '
        'cmdPlay
        '
        Me.cmdPlay.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.cmdPlay, "cmdPlay")
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.UseVisualStyleBackColor = False
        '
        'cmdPause
        '
        Me.cmdPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.cmdPause, "cmdPause")
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.UseVisualStyleBackColor = False
        '
        'lblProgramInhibitActive
        '
        Me.lblProgramInhibitActive.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblProgramInhibitActive, "lblProgramInhibitActive")
        Me.lblProgramInhibitActive.Name = "lblProgramInhibitActive"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Name = "Label12"
        '
        'NetResize1
        '
        Me.NetResize1.AutoSaveLayout = True
        Me.NetResize1.ParentControl = Me
        '
        'frmLorveraPrograms
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Controls.Add(Me.frameOverwriteFile)
        Me.Controls.Add(Me.frameConfirmDelete)
        Me.Controls.Add(Me.frmSaveFile)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblProgramInhibitActive)
        Me.Controls.Add(Me.cmdPause)
        Me.Controls.Add(Me.cmdPlay)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.txtStepDisplay)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdSaveFile)
        Me.Controls.Add(Me.cmdDeleteFile)
        Me.Controls.Add(Me.cmdOpenFile)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXTMaxPosition)
        Me.Controls.Add(Me.Max_Pos_Slider)
        Me.Controls.Add(Me.cmdCancelDelete)
        Me.Controls.Add(Me.cmdCancelOpen)
        Me.Controls.Add(Me.File1)
        Me.Controls.Add(Me.File2)
        Me.Controls.Add(Me._txtVelocity_15)
        Me.Controls.Add(Me._txtAccel_15)
        Me.Controls.Add(Me._txtMaxStroke_15)
        Me.Controls.Add(Me._txtPosition_15)
        Me.Controls.Add(Me._Accel_Slider3_15)
        Me.Controls.Add(Me._Vel_Slider2_15)
        Me.Controls.Add(Me._Max_Stroke_Slider_15)
        Me.Controls.Add(Me._chkStepEnabled_15)
        Me.Controls.Add(Me._txtSteptime_15)
        Me.Controls.Add(Me._lblSequence_15)
        Me.Controls.Add(Me._Pos_Slider1_15)
        Me.Controls.Add(Me._txtVelocity_14)
        Me.Controls.Add(Me._txtAccel_14)
        Me.Controls.Add(Me._txtMaxStroke_14)
        Me.Controls.Add(Me._txtPosition_14)
        Me.Controls.Add(Me._Accel_Slider3_14)
        Me.Controls.Add(Me._Vel_Slider2_14)
        Me.Controls.Add(Me._Max_Stroke_Slider_14)
        Me.Controls.Add(Me._chkStepEnabled_14)
        Me.Controls.Add(Me._txtSteptime_14)
        Me.Controls.Add(Me._lblSequence_14)
        Me.Controls.Add(Me._Pos_Slider1_14)
        Me.Controls.Add(Me._txtVelocity_13)
        Me.Controls.Add(Me._txtAccel_13)
        Me.Controls.Add(Me._txtMaxStroke_13)
        Me.Controls.Add(Me._txtPosition_13)
        Me.Controls.Add(Me._Accel_Slider3_13)
        Me.Controls.Add(Me._Vel_Slider2_13)
        Me.Controls.Add(Me._Max_Stroke_Slider_13)
        Me.Controls.Add(Me._chkStepEnabled_13)
        Me.Controls.Add(Me._txtSteptime_13)
        Me.Controls.Add(Me._lblSequence_13)
        Me.Controls.Add(Me._Pos_Slider1_13)
        Me.Controls.Add(Me._txtVelocity_12)
        Me.Controls.Add(Me._txtAccel_12)
        Me.Controls.Add(Me._txtMaxStroke_12)
        Me.Controls.Add(Me._txtPosition_12)
        Me.Controls.Add(Me._Accel_Slider3_12)
        Me.Controls.Add(Me._Vel_Slider2_12)
        Me.Controls.Add(Me._Max_Stroke_Slider_12)
        Me.Controls.Add(Me._chkStepEnabled_12)
        Me.Controls.Add(Me._txtSteptime_12)
        Me.Controls.Add(Me._lblSequence_12)
        Me.Controls.Add(Me._Pos_Slider1_12)
        Me.Controls.Add(Me._txtVelocity_11)
        Me.Controls.Add(Me._txtAccel_11)
        Me.Controls.Add(Me._txtMaxStroke_11)
        Me.Controls.Add(Me._txtPosition_11)
        Me.Controls.Add(Me._Accel_Slider3_11)
        Me.Controls.Add(Me._Vel_Slider2_11)
        Me.Controls.Add(Me._Max_Stroke_Slider_11)
        Me.Controls.Add(Me._chkStepEnabled_11)
        Me.Controls.Add(Me._txtSteptime_11)
        Me.Controls.Add(Me._lblSequence_11)
        Me.Controls.Add(Me._Pos_Slider1_11)
        Me.Controls.Add(Me._txtVelocity_10)
        Me.Controls.Add(Me._txtAccel_10)
        Me.Controls.Add(Me._txtMaxStroke_10)
        Me.Controls.Add(Me._txtPosition_10)
        Me.Controls.Add(Me._Accel_Slider3_10)
        Me.Controls.Add(Me._Vel_Slider2_10)
        Me.Controls.Add(Me._Max_Stroke_Slider_10)
        Me.Controls.Add(Me._chkStepEnabled_10)
        Me.Controls.Add(Me._txtSteptime_10)
        Me.Controls.Add(Me._lblSequence_10)
        Me.Controls.Add(Me._Pos_Slider1_10)
        Me.Controls.Add(Me._txtVelocity_9)
        Me.Controls.Add(Me._txtAccel_9)
        Me.Controls.Add(Me._txtMaxStroke_9)
        Me.Controls.Add(Me._txtPosition_9)
        Me.Controls.Add(Me._Accel_Slider3_9)
        Me.Controls.Add(Me._Vel_Slider2_9)
        Me.Controls.Add(Me._Max_Stroke_Slider_9)
        Me.Controls.Add(Me._chkStepEnabled_9)
        Me.Controls.Add(Me._txtSteptime_9)
        Me.Controls.Add(Me._lblSequence_9)
        Me.Controls.Add(Me._Pos_Slider1_9)
        Me.Controls.Add(Me._txtVelocity_8)
        Me.Controls.Add(Me._txtAccel_8)
        Me.Controls.Add(Me._txtMaxStroke_8)
        Me.Controls.Add(Me._txtPosition_8)
        Me.Controls.Add(Me._Accel_Slider3_8)
        Me.Controls.Add(Me._Vel_Slider2_8)
        Me.Controls.Add(Me._Max_Stroke_Slider_8)
        Me.Controls.Add(Me._chkStepEnabled_8)
        Me.Controls.Add(Me._txtSteptime_8)
        Me.Controls.Add(Me._lblSequence_8)
        Me.Controls.Add(Me._Pos_Slider1_8)
        Me.Controls.Add(Me._txtVelocity_7)
        Me.Controls.Add(Me._txtAccel_7)
        Me.Controls.Add(Me._txtMaxStroke_7)
        Me.Controls.Add(Me._txtPosition_7)
        Me.Controls.Add(Me._Accel_Slider3_7)
        Me.Controls.Add(Me._Vel_Slider2_7)
        Me.Controls.Add(Me._Max_Stroke_Slider_7)
        Me.Controls.Add(Me._chkStepEnabled_7)
        Me.Controls.Add(Me._txtSteptime_7)
        Me.Controls.Add(Me._lblSequence_7)
        Me.Controls.Add(Me._Pos_Slider1_7)
        Me.Controls.Add(Me._txtVelocity_6)
        Me.Controls.Add(Me._txtAccel_6)
        Me.Controls.Add(Me._txtMaxStroke_6)
        Me.Controls.Add(Me._txtPosition_6)
        Me.Controls.Add(Me._Accel_Slider3_6)
        Me.Controls.Add(Me._Vel_Slider2_6)
        Me.Controls.Add(Me._Max_Stroke_Slider_6)
        Me.Controls.Add(Me._chkStepEnabled_6)
        Me.Controls.Add(Me._txtSteptime_6)
        Me.Controls.Add(Me._lblSequence_6)
        Me.Controls.Add(Me._Pos_Slider1_6)
        Me.Controls.Add(Me._txtVelocity_5)
        Me.Controls.Add(Me._txtAccel_5)
        Me.Controls.Add(Me._txtMaxStroke_5)
        Me.Controls.Add(Me._txtPosition_5)
        Me.Controls.Add(Me._Accel_Slider3_5)
        Me.Controls.Add(Me._Vel_Slider2_5)
        Me.Controls.Add(Me._Max_Stroke_Slider_5)
        Me.Controls.Add(Me._chkStepEnabled_5)
        Me.Controls.Add(Me._txtSteptime_5)
        Me.Controls.Add(Me._lblSequence_5)
        Me.Controls.Add(Me._Pos_Slider1_5)
        Me.Controls.Add(Me._txtVelocity_4)
        Me.Controls.Add(Me._txtAccel_4)
        Me.Controls.Add(Me._txtMaxStroke_4)
        Me.Controls.Add(Me._txtPosition_4)
        Me.Controls.Add(Me._Accel_Slider3_4)
        Me.Controls.Add(Me._Vel_Slider2_4)
        Me.Controls.Add(Me._Max_Stroke_Slider_4)
        Me.Controls.Add(Me._chkStepEnabled_4)
        Me.Controls.Add(Me._txtSteptime_4)
        Me.Controls.Add(Me._lblSequence_4)
        Me.Controls.Add(Me._Pos_Slider1_4)
        Me.Controls.Add(Me._txtVelocity_3)
        Me.Controls.Add(Me._txtAccel_3)
        Me.Controls.Add(Me._txtMaxStroke_3)
        Me.Controls.Add(Me._txtPosition_3)
        Me.Controls.Add(Me._Accel_Slider3_3)
        Me.Controls.Add(Me._Vel_Slider2_3)
        Me.Controls.Add(Me._Max_Stroke_Slider_3)
        Me.Controls.Add(Me._chkStepEnabled_3)
        Me.Controls.Add(Me._txtSteptime_3)
        Me.Controls.Add(Me._lblSequence_3)
        Me.Controls.Add(Me._Pos_Slider1_3)
        Me.Controls.Add(Me._txtVelocity_2)
        Me.Controls.Add(Me._txtAccel_2)
        Me.Controls.Add(Me._txtMaxStroke_2)
        Me.Controls.Add(Me._txtPosition_2)
        Me.Controls.Add(Me._Accel_Slider3_2)
        Me.Controls.Add(Me._Vel_Slider2_2)
        Me.Controls.Add(Me._Max_Stroke_Slider_2)
        Me.Controls.Add(Me._chkStepEnabled_2)
        Me.Controls.Add(Me._txtSteptime_2)
        Me.Controls.Add(Me._lblSequence_2)
        Me.Controls.Add(Me._Pos_Slider1_2)
        Me.Controls.Add(Me._txtVelocity_1)
        Me.Controls.Add(Me._txtAccel_1)
        Me.Controls.Add(Me._txtMaxStroke_1)
        Me.Controls.Add(Me._txtPosition_1)
        Me.Controls.Add(Me._Accel_Slider3_1)
        Me.Controls.Add(Me._Vel_Slider2_1)
        Me.Controls.Add(Me._Max_Stroke_Slider_1)
        Me.Controls.Add(Me._chkStepEnabled_1)
        Me.Controls.Add(Me._txtSteptime_1)
        Me.Controls.Add(Me._lblSequence_1)
        Me.Controls.Add(Me._Pos_Slider1_1)
        Me.Controls.Add(Me._txtVelocity_0)
        Me.Controls.Add(Me._txtAccel_0)
        Me.Controls.Add(Me._txtMaxStroke_0)
        Me.Controls.Add(Me._txtPosition_0)
        Me.Controls.Add(Me._Accel_Slider3_0)
        Me.Controls.Add(Me._Vel_Slider2_0)
        Me.Controls.Add(Me._Max_Stroke_Slider_0)
        Me.Controls.Add(Me._chkStepEnabled_0)
        Me.Controls.Add(Me._txtSteptime_0)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.connectionLED)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblStep)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._lblConnectionStatus_0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblProgramName)
        Me.Controls.Add(Me._lblSequence_0)
        Me.Controls.Add(Me._Pos_Slider1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.MinimizeBox = False
        Me.Name = "frmLorveraPrograms"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.frmSaveFile.ResumeLayout(False)
        Me.frmSaveFile.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.connectionLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStepEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConnectionStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSequence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPullbackPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSteptime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frameOverwriteFile.ResumeLayout(False)
        Me.frameConfirmDelete.ResumeLayout(False)
        CType(Me._Pos_Slider1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_Pos_Slider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Accel_Slider3_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Vel_Slider2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Max_Stroke_Slider_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Pos_Slider1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
