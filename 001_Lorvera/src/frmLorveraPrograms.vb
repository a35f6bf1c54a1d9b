' Declares the control fields of a Windows Forms dialog whose class is split across partial files,
' in designer-generated style that imports the VB6 compatibility namespace. The controls come in
' sets keyed by a trailing number from 4 to 7. Each set pairs TrackBar sliders for position,
' maximum stroke, velocity and acceleration with labels, a step-enabled check box, a step-time
' text box and a sequence label. Declaring them WithEvents lets handlers in other parts of the
' class bind through Handles clauses. The private Object fields after the region hold default
' colours for the slider and step-time groups.
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmLorveraPrograms
    Inherits System.Windows.Forms.Form

#Region "VB6 Designer Support Code"
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The field is Public, but the class itself is Friend, so the tooltip can still be reached
    ''' only from within the assembly.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The numeric suffix ties each control to its set. Any code that pairs a slider with its
    ''' label, check box or text box by index depends on these suffixes staying matched across the
    ''' names.
    ''' </summary>
    Friend WithEvents _txtAccel_7 As System.Windows.Forms.Label
    Friend WithEvents _txtMaxStroke_7 As System.Windows.Forms.Label
    Friend WithEvents _txtPosition_7 As System.Windows.Forms.Label
    Friend WithEvents _Accel_Slider3_7 As System.Windows.Forms.TrackBar
    Friend WithEvents _Vel_Slider2_7 As System.Windows.Forms.TrackBar
    Friend WithEvents _Max_Stroke_Slider_7 As System.Windows.Forms.TrackBar
    Friend WithEvents _chkStepEnabled_7 As System.Windows.Forms.CheckBox
    Friend WithEvents _txtSteptime_7 As System.Windows.Forms.TextBox
    Friend WithEvents _lblSequence_7 As System.Windows.Forms.Label
    Friend WithEvents _Pos_Slider1_7 As System.Windows.Forms.TrackBar
    Friend WithEvents _txtVelocity_6 As System.Windows.Forms.Label
    Friend WithEvents _txtAccel_6 As System.Windows.Forms.Label
    Friend WithEvents _txtMaxStroke_6 As System.Windows.Forms.Label
    Friend WithEvents _txtPosition_6 As System.Windows.Forms.Label
    Friend WithEvents _Accel_Slider3_6 As System.Windows.Forms.TrackBar
    Friend WithEvents _Vel_Slider2_6 As System.Windows.Forms.TrackBar
    Friend WithEvents _Max_Stroke_Slider_6 As System.Windows.Forms.TrackBar
    Friend WithEvents _chkStepEnabled_6 As System.Windows.Forms.CheckBox
    Friend WithEvents _txtSteptime_6 As System.Windows.Forms.TextBox
    Friend WithEvents _lblSequence_6 As System.Windows.Forms.Label
    Friend WithEvents _Pos_Slider1_6 As System.Windows.Forms.TrackBar
    Friend WithEvents _txtVelocity_5 As System.Windows.Forms.Label
    Friend WithEvents _txtAccel_5 As System.Windows.Forms.Label
    Friend WithEvents _txtMaxStroke_5 As System.Windows.Forms.Label
    Friend WithEvents _txtPosition_5 As System.Windows.Forms.Label
    Friend WithEvents _Accel_Slider3_5 As System.Windows.Forms.TrackBar
    Friend WithEvents _Vel_Slider2_5 As System.Windows.Forms.TrackBar
    Friend WithEvents _Max_Stroke_Slider_5 As System.Windows.Forms.TrackBar
    Friend WithEvents _chkStepEnabled_5 As System.Windows.Forms.CheckBox
    Friend WithEvents _txtSteptime_5 As System.Windows.Forms.TextBox
    Friend WithEvents _lblSequence_5 As System.Windows.Forms.Label
    Friend WithEvents _Pos_Slider1_5 As System.Windows.Forms.TrackBar
    Friend WithEvents _txtVelocity_4 As System.Windows.Forms.Label
    Friend WithEvents _txtAccel_4 As System.Windows.Forms.Label
    Friend WithEvents _txtMaxStroke_4 As System.Windows.Forms.Label
    Friend WithEvents _txtPosition_4 As System.Windows.Forms.Label
    Friend WithEvents _Accel_Slider3_4 As System.Windows.Forms.TrackBar
    Friend WithEvents _Vel_Slider2_4 As System.Windows.Forms.TrackBar
    Friend WithEvents _Max_Stroke_Slider_4 As System.Windows.Forms.TrackBar
    Friend WithEvents _chkStepEnabled_4 As System.Windows.Forms.CheckBox
    Friend WithEvents _txtSteptime_4 As System.Windows.Forms.TextBox
    Friend WithEvents _lblSequence_4 As System.Windows.Forms.Label
    Friend WithEvents _Pos_Slider1_4 As System.Windows.Forms.TrackBar
    Friend WithEvents lblProgramInhibitActive As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the controls, this is declared WithEvents, so its events can also be handled through
    ''' Handles clauses in the class.
    ''' </summary>
    Friend WithEvents NetResize1 As Brarevia.NetResize.NetResize
#End Region 'VB6 Designer Support Code

    ''' <summary>
    ''' These fields are typed As Object, so a stored colour is boxed. It must be converted back,
    ''' for example with CType to Color, before it is assigned to a control's colour property.
    ''' </summary>
    Private Pos_SliderArray_default_color As Object
    Private Max_Stroke_SliderArray_default_color As Object
    Private Vel_SliderArray_default_color As Object
    Private Accel_SliderArray_default_color As Object
    Private StepTimeArray_default_color As Object

End Class
