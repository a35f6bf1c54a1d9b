Partial Friend Class frmLorveraPrograms
    Inherits System.Windows.Forms.Form

    Dim LabelArray(15) As System.Windows.Forms.Label
    Dim control_array_count As Integer = 15
    Dim lblSequenceArray(control_array_count) As System.Windows.Forms.Label
    Dim Pos_SliderArray(control_array_count) As System.Windows.Forms.TrackBar
    Dim Max_Stroke_SliderArray(control_array_count) As System.Windows.Forms.TrackBar
    Dim Vel_SliderArray(control_array_count) As System.Windows.Forms.TrackBar
    Dim Accel_SliderArray(control_array_count) As System.Windows.Forms.TrackBar
    Dim StepTimeArray(control_array_count) As System.Windows.Forms.TextBox
    Dim StepEnabledArray(control_array_count) As System.Windows.Forms.CheckBox
    Dim PositionLabelArray(control_array_count) As System.Windows.Forms.Label
    Dim MaxStrokeLabelArray(control_array_count) As System.Windows.Forms.Label
    Dim VelocityLabelArray(control_array_count) As System.Windows.Forms.Label
    Dim SmoothnessLabelArray(control_array_count) As System.Windows.Forms.Label
    Dim IsCreated(99) As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        load_control_arrays()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents _chkStepEnabled_0 As System.Windows.Forms.CheckBox
    Public WithEvents cmdCancelOpen As System.Windows.Forms.Button
    Public WithEvents File1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents cmdCancelDelete As System.Windows.Forms.Button
    Public WithEvents File2 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents Timermanual As System.Windows.Forms.Timer
    Public WithEvents tmrAutoMode As System.Windows.Forms.Timer
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents txtProgramName As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents frmSaveFile As System.Windows.Forms.GroupBox
    Public WithEvents _txtSteptime_0 As System.Windows.Forms.TextBox
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents txtArrayIndex As System.Windows.Forms.TextBox
    Public WithEvents txtArrayItem As System.Windows.Forms.TextBox
    Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents connectionLED As System.Windows.Forms.PictureBox
    Public WithEvents cmdSaveFile As System.Windows.Forms.Label
    Public WithEvents cmdDeleteFile As System.Windows.Forms.Label
    Public WithEvents cmdOpenFile As System.Windows.Forms.Label
    Public WithEvents cmdClose As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _txtVelocity_0 As System.Windows.Forms.Label
    Public WithEvents _txtAccel_0 As System.Windows.Forms.Label
    Public WithEvents _txtMaxStroke_0 As System.Windows.Forms.Label
    Public WithEvents _txtPosition_0 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblTime As System.Windows.Forms.Label
    Public WithEvents lblStep As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _lblConnectionStatus_0 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblProgramName As System.Windows.Forms.Label
    Public WithEvents _lblSequence_0 As System.Windows.Forms.Label
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents chkStepEnabled As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents lblConnectionStatus As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblSequence As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAccel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtPosition As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtPullbackPosition As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtSteptime As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVelocity As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
