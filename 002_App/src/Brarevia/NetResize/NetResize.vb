Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms
Imports App.Dialogs

Namespace Brarevia.NetResize

  ''' <summary>
  ''' Component to automatically resize the font size and position of controls when the parent
  ''' Form or Control hosting the controls is resized.
  ''' </summary>
  ''' <remarks>
  ''' The usual way of using this component is to simply drop it onto the design-surface of 
  '''   the Form holding all the controls you want resized. 
  ''' Alternately you can pass the Form (and optionally the form size) to the constructor
  ''' to use the component at runtime.
  '''  Dim oResize as New NetResize(Me.FindForm(),500,1000)
  ''' </remarks>
  <DefaultEvent("BeforeControlResize"), DefaultProperty("Enabled"), System.Drawing.ToolboxBitmap(GetType(NetResize), "NetResize.bmp"), ProvideProperty("ResizeControl", GetType(Control)), ProvideProperty("ResizeChildren", GetType(Control)), ProvideProperty("ResizeFont", GetType(Control)), ProvideProperty("ResizeTextBoxMultiline", GetType(TextBox))> _
  Public Class NetResize
    Inherits Component
    Implements ISupportInitialize
    Implements IExtenderProvider

#Region "Private member variables"

    Private components As System.ComponentModel.IContainer
    Private _bAutoSaveLayout As Boolean = False
    Private _dicProperty As Dictionary(Of Control, TextBoxAutoResizer) = New Dictionary(Of Control, TextBoxAutoResizer)
    ''' <summary>
    ''' The original client rectangle minus docked children. Every form-level ratio is measured
    ''' against it.
    ''' </summary>
    Private _rectOrgFormClientAdapted As Rectangle = Rectangle.Empty
    Private _sngScaleRatio As Single = 1.0!
    Private _sngScaleRatioY As Single = 1.0!
    Private _sngScaleRatioX As Single = 1.0!
    Private _bDataGridViewAutoResize As Boolean = False
    Private _enDataGridViewAutoResizeCols As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    Private _bDataGridViewAutoResizeHeaders As Boolean = True
    Private _enDataGridViewAutoResizeRows As DataGridViewAutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
    Private _bDisposed As Boolean = False
    Private _bDPIAutoResize As Boolean = True
    Private _iDPIDesignValue As Integer = 96
    ''' <summary>
    ''' Design DPI over screen DPI. It is multiplied into every scaled font size while DPIAutoResize
    ''' is on.
    ''' </summary>
    Private _sngDPIFontFactor As Single = 1.0!
    Private _bEnabled As Boolean = True
    Private _dicExcludedCtrl As List(Of Control) = New List(Of Control)
    Private _dicExcludedFont As List(Of Control) = New List(Of Control)
    Private _dicCustomCtrlProperties As Dictionary(Of String, OptionSet) = New Dictionary(Of String, OptionSet)
    ''' <summary>
    ''' Scaled fonts shared between controls and keyed by their attributes. They are disposed only
    ''' after the component is disposed.
    ''' </summary>
    Private _dicCustomFonts As Dictionary(Of String, Font) = New Dictionary(Of String, Font)
    Private _bFontScaleEnabled As Boolean = True
    Private _bFontScaleGlassed As Boolean = True
    Private _iFontScalePercent As Integer = 100
    Private _bFontScaleSaveRestore As Boolean = True
    Private _enumKeyCode As Keys = Keys.Z Or Keys.Shift Or Keys.Control
    Private _bFormEffectEnabled As Boolean = False
    Private _iFormEffectSpeed As Integer = 15
    Private _bFormGradientEnabled As Boolean = False
    Private _enumGradientEndColor As Color = SystemColors.Control
    Private _enumGradientMode As LinearGradientMode = LinearGradientMode.Vertical
    Private _enumGradientStartColor As Color = SystemColors.ControlLightLight
    Private _bInitializing As Boolean = False
    Private _bInitialized As Boolean = False
    Private _bCtrlResize As Boolean = False
    Private _bFormLoaded As Boolean = False
    Private _bLabelsAutoEllipse As Boolean = True
    ''' <summary>
    ''' Ratios of the last pass; Resize skips a pass when the new ratios match these.
    ''' </summary>
    Private _sngLastScaleRatio As Single = 1.0!
    Private _sngLastScaleRatioY As Single = 1.0!
    Private _sngLastScaleRatioX As Single = 1.0!
    Private _rectOrgFormClientRect As Rectangle = Rectangle.Empty
    Private _iFormOriginalHeight As Integer = 0
    Private _iFormOriginalLeft As Integer = 0
    Private _bFormStateStored As Boolean = False
    Private _iFormOriginalTop As Integer = 0
    Private _iFormOriginalWidth As Integer = 0
    Private _enFormOriginalState As FormWindowState = FormWindowState.Normal
    Private _bOriginalMinimumSize As Boolean = False
    Private _originalParent As System.Windows.Forms.ContainerControl = Nothing
    Private WithEvents m_ParentForm As Form = Nothing
    Private _bCustomPropertiesResized As Boolean = False
    Private _arrFontProperties() As ControlPropertyEntry = New ControlPropertyEntry() {}
    Private _arrHeightProperties() As ControlPropertyEntry = New ControlPropertyEntry() {}
    Private _arrWidthProperties() As ControlPropertyEntry = New ControlPropertyEntry() {}
    Private _bResizeFont As Boolean = True
    Private _enResizeMode As ResizeModeEnum = ResizeModeEnum.rmAdvanced
    Private _bResizing As Boolean = False

    ''' <summary>
    ''' Enumeration constants of resizing method used by the component
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Enumeration constants of resizing method used by the component")> _
    Public Enum ResizeModeEnum
      <Description("The component use a standard resizing method")> rmStandard = 0
      <Description("The component uses an advanced resizing method more faster than Standard method")> rmAdvanced = 1
    End Enum

    ''' <summary>
    ''' Holds a property registered with AddControlProperty*. ScaleValue is the base the resize
    ''' multiplies: font size × 100 for font entries, and the original integer for height and width
    ''' entries. A ScaleValue of 0 disables the entry.
    ''' </summary>
    Private Structure ControlPropertyEntry
      Dim Target As Object
      Dim PropertyName As String
      Dim ScaleValue As Integer
    End Structure

    ''' <summary>
    ''' Enumeration constants of excluded control resize
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Enumeration constants of excluded control resize")> _
    Public Enum ExcludedResizeEnum
      <Description("The control and its children is not included in the resize process")> erAll = 0
      <Description("The control's children are not included in the resize process")> erChildren = 1
    End Enum

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
      MyClass.New()
      If (container IsNot Nothing) Then
        container.Add(Me)
      End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
      MyBase.New()
      Me.LoadPropertySettings()
      'Required for the Component Designer
      InitializeComponent()
    End Sub

    ''' <summary>
    ''' This constructor can be used to host specified Form object at runtime.
    ''' </summary>
    ''' <param name="oForm">The Form object to resize </param>
    ''' <remarks></remarks>
    <Description("This constructor can be used to host specified Form object at runtime.")> _
    Public Sub New(ByVal oForm As Form)
      Me.New(oForm, 0, 0)
    End Sub

    ''' <summary>
    ''' This constructor can be used to host specified Form object at runtime. Sets the size of the Form if parameters are greater than 0
    ''' </summary>
    ''' <param name="oForm">The Form object to resize</param>
    ''' <param name="iWidth">The new width of Form</param>
    ''' <param name="iHeight">The new height of Form</param>
    ''' <remarks></remarks>
    <Description("This constructor can be used to host specified Form object at runtime.")> _
    Public Sub New(ByVal oForm As Form, ByVal iWidth As Integer, ByVal iHeight As Integer)
      MyClass.New()
      ' The WithEvents assignment hooks the Handles routines for this form. Unlike the
      ' ParentControl setter, it does not set KeyPreview.
      Me.m_ParentForm = oForm
      AddHandler m_ParentForm.Disposed, AddressOf Me.OnSourceControlDisposed
      ' The size is applied only when both values are above 0. It is applied before the original
      ' state is captured below, so the new size becomes the reference.
      If iWidth > 0 AndAlso iHeight > 0 Then Me.m_ParentForm.Size = New Size(iWidth, iHeight)
      ' No designer calls BeginInit or EndInit on this path, so both flags are set here and the
      ' EndInit sequence is repeated with a forced resize.
      Me._bInitializing = True
      Me._bInitialized = True
      Me.CalculateDPIFontFactor()
      Me.ResizeStart(True)
      Me.Resize(True)
    End Sub

    ''' <summary>
    ''' Code added to correctly implement the disposable pattern for classes
    ''' deriving from Component.
    ''' </summary>
    ''' <param name="disposing">Indicates if called by Dispose() 
    '''   or by runtime when object is being finalized</param>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      Try
        If disposing Then
          If Not (Me.components Is Nothing) Then
            ' Dispose components
            Me.components.Dispose()
          End If
        End If
      Finally
        MyBase.Dispose(disposing)
      End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container
    End Sub

#Region "Events"

    ''' <summary>
    ''' Called after a Control is resized.
    ''' </summary>
    ''' <remarks></remarks>
    <Description("This event is fired after a control is resized")> _
    Public Event AfterControlResize(ByVal oControl As Control, ByVal bCtrlResized As Boolean, ByVal bFontResized As Boolean)

    ''' <summary>
    ''' Called after a form is resized.
    ''' </summary>
    ''' <remarks></remarks>
    <Description("This event is fired after a Form is resized.")> _
    Public Event AfterFormResize()

    ''' <summary>
    ''' Called before a Control is resized
    ''' </summary>
    ''' <remarks></remarks>
    <Description("This event is fired before a control need to be resized.")> _
    Public Event BeforeControlResize(ByVal oControl As Control, ByRef bCtrlResize As Boolean, ByRef bFontResize As Boolean)

    ''' <summary>
    ''' Called before a Form will be resized.
    ''' </summary>
    ''' <remarks></remarks>
    <Description("This event is fired before a Form will be resized.")> _
    Public Event BeforeFormResize()

#End Region

    ''' <summary>
    ''' Returns the client area of a control not covered by its docked children
    ''' </summary>
    ''' <param name="oControl">The container control</param>
    ''' <param name="rctBounds">The bounds to start from</param>
    ''' <returns>The free client area</returns>
    ''' <remarks></remarks>
    Friend Function GetFreeClientArea(ByVal oControl As Control, ByVal rctBounds As Rectangle) As Rectangle

      ' Docked children are subtracted from the given rectangle. A 400 × 300 area with a 50 wide
      ' Left dock and a 24 high Top dock gives X 50, Y 24, size 350 × 276. Fill and undocked
      ' children are ignored, and Nothing returns the rectangle unchanged.
      Dim rectResult = New Rectangle(rctBounds.Location, rctBounds.Size)

      If Not oControl Is Nothing Then
        If TypeOf (oControl) Is Form AndAlso CType(oControl, Form).Menu IsNot Nothing Then
          rectResult.Y += SystemInformation.MenuHeight
        End If
        For Each oCtrl As Control In oControl.Controls
          Select Case oCtrl.Dock
            Case DockStyle.Left
              rectResult.X += oCtrl.Width
              rectResult.Width -= oCtrl.Width
            Case DockStyle.Right
              rectResult.Width -= oCtrl.Width
            Case DockStyle.Top
              rectResult.Y += oCtrl.Height
              rectResult.Height -= oCtrl.Height
            Case DockStyle.Bottom
              rectResult.Height -= oCtrl.Height
          End Select
        Next

      End If
      Return rectResult

    End Function

    ''' <summary>
    ''' Specifies which controls is extended by NetResize control
    ''' </summary>
    ''' <param name="extendee"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
      ' Every Control qualifies. Asking also registers the control, so the designer's queries fill
      ' _dicProperty.
      If (TypeOf (extendee) Is Control) Then
        Dim ctrlExtended = DirectCast(extendee, Control)
        AddObjectInfo(ctrlExtended)
        Return True
      End If
      Return False
    End Function

    ''' <summary>
    ''' Returns a new font object resized and scaled by specified font size
    ''' </summary>
    ''' <param name="fontSource">Original font object to be scaled</param>
    ''' <param name="sngFontSize">The new font size</param>
    ''' <returns>The new font object resized</returns>
    ''' <remarks></remarks>
    Friend Function ScaleFont(ByVal fontSource As Font, ByVal sngFontSize As Single) As Font
      ' Nothing means "leave the font alone". It is returned for a size of 0 or less, and when the
      ' scaled size equals the current size. With DPIAutoResize on, the size is multiplied by
      ' DPIFontFactor: 12 at a factor of 0.8 gives 9.6.
      If sngFontSize > 0 Then
        Dim newFontSize As Single = sngFontSize
        If _bDPIAutoResize Then
          newFontSize *= _sngDPIFontFactor
        End If

        If fontSource.Size <> newFontSize Then

          ' Fonts are cached under a key of family, size, unit, charset, vertical flag and style,
          ' so every control asking for the same font shares one instance. Keep the key in step
          ' with the Font constructor arguments below.
          Dim newFontKey As String = String.Format(CultureInfo.CurrentCulture, _
                                         ResourceStrings.GetString(1901) _
                                         , fontSource.FontFamily.Name _
                                         , newFontSize _
                                         , CInt(fontSource.Unit) _
                                         , fontSource.GdiCharSet _
                                         , fontSource.GdiVerticalFont _
                                         , fontSource.Style)
          ' Checking before Add keeps a repeated key from throwing in Dictionary.Add.
          If _dicCustomFonts.ContainsKey(newFontKey) Then
            Return _dicCustomFonts.Item(newFontKey)
          End If
          Dim newFont = New Font(fontSource.FontFamily, newFontSize, fontSource.Style, fontSource.Unit, fontSource.GdiCharSet, fontSource.GdiVerticalFont)
          _dicCustomFonts.Add(newFontKey, newFont)
          Return newFont
        End If
        Return Nothing
      End If
      Return Nothing
    End Function

    ''' <summary>
    ''' Returns the scaled value of reference value using specified ratio
    ''' </summary>
    ''' <param name="sngSourceValue">Source value to be scaled</param>
    ''' <param name="sngRatio">The scaling ratio value</param>
    ''' <returns>Scaled value</returns>
    ''' <remarks></remarks>
    Friend Function ScaleFontSize(ByVal sngSourceValue As Single, ByVal sngRatio As Single) As Single
      ' Only growth is damped. With FontScalePercent 50, a ratio of 1.4 becomes 1 + 0.4 × 50 / 100
      ' = 1.2, so a source of 10 gives 12. Ratios of 1 or less pass through unchanged, and the
      ' result is rounded to two decimals.
      If _iFontScalePercent >= 0 Then
        If _iFontScalePercent <> 100 AndAlso sngRatio > 1 Then
          sngRatio = 1 + (sngRatio - 1) * _iFontScalePercent / 100
        End If
      End If
      Return CSng(Math.Round(sngSourceValue * sngRatio, 2))
    End Function

    ''' <summary>
    ''' Specifies if children controls can be resized.
    ''' </summary>
    ''' <param name="oControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("NetResize"), DefaultValue(True), Description("Gets/Sets if children control can be resized.")> _
    Public Function GetResizeChildren(ByVal oControl As Control) As Boolean
      Dim oInfo = GetObjectInfo(oControl)
      Return oInfo Is Nothing OrElse oInfo._resizeChildren
    End Function

    ''' <summary>
    ''' Specifies if specified control can be resized.
    ''' </summary>
    ''' <param name="oControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("NetResize"), DefaultValue(True), Description("Gets/Sets if control can be resized.")> _
    Public Function GetResizeControl(ByVal oControl As Control) As Boolean
      Dim oInfo = GetObjectInfo(oControl)
      If oInfo IsNot Nothing Then
        ' Returns False only when both _resizeLocation and _resizeSize are off. Unregistered
        ' controls count as resizable.
        If Not oInfo._resizeLocation AndAlso Not oInfo._resizeSize Then
          Return False
        End If
        Return True
      End If
      Return True
    End Function

    ''' <summary>
    ''' Specifies if specified control font can be resized.
    ''' </summary>
    ''' <param name="oControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("Gets/Sets if control font can be resized."), Category("NetResize"), DefaultValue(True)> _
    Public Function GetResizeFont(ByVal oControl As Control) As Boolean
      Dim oInfo = GetObjectInfo(oControl)
      Return oInfo Is Nothing OrElse oInfo._resizeFont
    End Function

    ''' <summary>
    ''' Specifies if a TextBox control can hosts multi-line text.
    ''' </summary>
    ''' <param name="oTextBox"></param>
    ''' <returns></returns>
    ''' <remarks>For TextBox control you must set Multiline and WordWrap properties to True, 
    ''' and ScrollBars property to Vertical or Both to show multi-line text.</remarks>
    <Description("Gets/Sets if TextBox control multiline text is allowed."), DefaultValue(False), Category("NetResize")> _
    Public Function GetResizeTextBoxMultiline(ByVal oTextBox As TextBox) As Boolean
      Dim oInfo As TextBoxAutoResizer = GetObjectInfo(oTextBox)
      ' Unregistered text boxes return False, matching DefaultValue(False).
      Return oInfo IsNot Nothing AndAlso oInfo._allowMultiline
    End Function

    ''' <summary>
    ''' Adds an object to internal list if it does not exist yet.
    ''' </summary>
    ''' <param name="oControl">The control to extend</param>
    ''' <returns>The object added to list</returns>
    ''' <remarks></remarks>
    Private Function AddObjectInfo(ByVal oControl As Control) As TextBoxAutoResizer

      Dim oInfo = GetObjectInfo(oControl)
      If oInfo Is Nothing Then
        oInfo = New TextBoxAutoResizer(Me, oControl)
        _dicProperty.Add(oControl, oInfo)
      End If

      Return oInfo
    End Function

    ''' <summary>
    ''' Gets an object from list if exists else returns Nothing
    ''' </summary>
    ''' <param name="oControl">The control to extend</param>
    ''' <returns>Object concerning the control</returns>
    ''' <remarks></remarks>
    Private Function GetObjectInfo(ByVal oControl As Control) As TextBoxAutoResizer
      If _dicProperty.ContainsKey(oControl) Then
        Return _dicProperty.Item(oControl)
      End If
      Return Nothing
    End Function

    ''' <summary>
    ''' Checks if the children of a control must be processed
    ''' </summary>
    ''' <param name="oControl">The control to check</param>
    ''' <returns>True if the children must be processed</returns>
    ''' <remarks></remarks>
    Private Function ShouldProcessChildren(ByVal oControl As Control) As Boolean
      ' Children are walked only when WindowNative.IsChildrenResizeAllowed returns True for the
      ' control and the control has at least one child. Every recursive add, remove and exclusion
      ' routine depends on this answer.
      If WindowNative.IsChildrenResizeAllowed(Me, oControl) Then
        If oControl.Controls Is Nothing OrElse oControl.Controls.Count <= 0 Then
          Return False
        End If
        Return True
      End If
      Return False
    End Function

    ''' <summary>
    ''' Returns an integer value from floating-point value
    ''' </summary>
    ''' <param name="dblSourceValue">Source value to be converted to integer value</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertToIntValue(ByVal dblSourceValue As Double) As Integer
      ' Truncates toward zero: 12.9 gives 12, and −3.7 gives −3. Values beyond the Integer range
      ' throw OverflowException.
      Return CInt(Math.Truncate(dblSourceValue))
    End Function

    ''' <summary>
    ''' Returns property value of a PropertyName string delimited by point.
    ''' </summary>
    ''' <param name="ctrlObj">Source object value</param>
    ''' <param name="sPropertyName">Name of one or more cascaded properties delimited by point</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetCascadedProperty(ByVal ctrlObj As Object, ByVal sPropertyName As String) As Object
      ' Walks a delimited chain: every part but the last is read as an intermediate object, and
      ' the last is read from that object. Split always returns at least one part, so iLast is
      ' never below 0. A Nothing anywhere in the chain yields Nothing.
      Dim sParts As String() = New String() {}
      Dim iLast = -1
      Dim oCurObj As Object = Nothing
      Try
        sParts = Split(sPropertyName, ResourceStrings.GetString(2045))
        iLast = sParts.GetUpperBound(0)
        oCurObj = ctrlObj
        If iLast > -1 Then
          For iCont As Integer = 0 To iLast - 1
            oCurObj = Me.GetProperty(oCurObj, sParts(iCont))
          Next
        End If
        Return Me.GetProperty(oCurObj, sParts(iLast))
      Finally
        If Not oCurObj Is Nothing Then
          oCurObj = Nothing
        End If
      End Try
    End Function

    ''' <summary>
    ''' Returns the property of the specified object
    ''' </summary>
    ''' <param name="oCurrentObj">Current object</param>
    ''' <param name="SPropertyName">Property name</param>
    ''' <returns>The property's value</returns>
    ''' <remarks></remarks>
    Private Function GetProperty(ByVal oCurrentObj As Object, ByVal SPropertyName As String) As Object

      Dim iParams As Integer
      Dim arrParams As Object()
      Dim oPropertyValue As Object = Nothing
      arrParams = New Object() {}
      Dim sPropName As String
      Dim arrProps As String() = New String() {}
      sPropName = ""
      iParams = 0
      Dim sLastPropString As String = ""
      Dim sCurrentParam As String = ""
      ' A Nothing object or an empty name yields Nothing.
      If Not oCurrentObj Is Nothing Then

        If SPropertyName.Length > 0 Then
          Dim iStart As Integer = SPropertyName.IndexOf(ResourceStrings.GetString(2048))
          Dim iEnd As Integer = SPropertyName.IndexOf(ResourceStrings.GetString(2051))

          ' The text between the two argument markers is split into arguments. Quoted parts lose
          ' their first and last character and become strings, numeric parts become Integer, and
          ' anything else stays a string.
          If iStart > -1 And iEnd > -1 Then
            sPropName = SPropertyName.Substring(iStart + 1, iEnd - iStart - 1).Replace(ResourceStrings.GetString(2054), "")
            arrProps = Split(sPropName, ResourceStrings.GetString(2057))
            iParams = arrProps.GetUpperBound(0)
            ReDim arrParams(iParams)
            For i As Integer = 0 To iParams
              sCurrentParam = arrProps(i)
              If sCurrentParam.StartsWith(ResourceStrings.GetString(2060)) And sCurrentParam.EndsWith(ResourceStrings.GetString(2060)) Then
                arrParams(i) = sCurrentParam.Substring(1, sCurrentParam.Length - 2)
              ElseIf sCurrentParam.Length > 0 Then
                If IsNumeric(sCurrentParam) Then
                  ' CInt rounds half to even, so an argument written as 2.5 arrives as 2, and 3.5
                  ' arrives as 4.
                  arrParams(i) = CInt(sCurrentParam)
                Else
                  arrParams(i) = sCurrentParam
                End If
              Else
                arrParams(i) = sCurrentParam
              End If
            Next
            sLastPropString = SPropertyName.Substring(0, iStart).Trim
          Else
            sLastPropString = SPropertyName
          End If
          ' Without argument markers, arrParams stays empty and a plain property get is made.
          Return CallByName(oCurrentObj, sLastPropString, CallType.Get, arrParams)

        End If
      End If
      Return oPropertyValue
    End Function

    ''' <summary>
    ''' The designer writes FontScaleShortcutKeys only when it differs from Ctrl+Shift+Z. Keep this
    ''' value in step with the field initializer.
    ''' </summary>
    Protected Function ShouldSerializeFontScaleShortcutKeys() As Boolean
      Return Not _enumKeyCode.Equals(Keys.Z Or Keys.Shift Or Keys.Control)
    End Function

    ''' <summary>
    ''' Add an item to keep in count when the font size of a control property has changed
    ''' </summary>
    ''' <param name="oControl">Control object (not Control type) having the property to scale</param>
    ''' <param name="sPropertyName">The name of the property, with its cascaded properties and arguments.</param>
    ''' <remarks></remarks>
    <Description("This method can be used to add automatic font resize of controls properties other than standard ""Font"" property.")> _
    Public Sub AddControlPropertyFont(ByVal oControl As Object, ByVal sPropertyName As String)

      Dim iCount As Integer
      Dim fontInfo As Font = Nothing
      Dim newCustProperty As ControlPropertyEntry
      iCount = 0
      Try
        fontInfo = CType(GetCascadedProperty(oControl, sPropertyName), Font)

        newCustProperty = New ControlPropertyEntry
        newCustProperty.Target = oControl
        newCustProperty.PropertyName = sPropertyName
        ' The font size is stored × 100 as an Integer, keeping two decimals: 8.25 becomes 825. A
        ' property that yields Nothing throws here, and nothing is added.
        newCustProperty.ScaleValue = CInt(fontInfo.Size * 100)
        iCount = _arrFontProperties.Length
        ' Each call appends, so the same property registered twice is kept twice.
        ReDim Preserve _arrFontProperties(iCount)
        _arrFontProperties(iCount) = newCustProperty
      Finally
        If fontInfo IsNot Nothing Then
          fontInfo = Nothing
        End If
      End Try

    End Sub

    ''' <summary>
    ''' Add an item to keep in count when the height of a control property has changed
    ''' </summary>
    ''' <param name="oControl">Control object (not Control type) having the property to scale</param>
    ''' <param name="sPropertyName">The name of the property, with its cascaded properties and arguments.</param>
    ''' <remarks></remarks>
    <Description("This method can be used to add automatic vertical resize of controls properties other than standard ""Height"" property.")> _
    Public Sub AddControlPropertyHeight(ByVal oControl As Object, ByVal sPropertyName As String)

      Dim iCount As Integer
      Dim newCustProperty As ControlPropertyEntry
      iCount = 0

      newCustProperty = New ControlPropertyEntry
      newCustProperty.Target = oControl
      newCustProperty.PropertyName = sPropertyName
      ' The current value becomes the base. CInt throws when the property is not numeric, and a
      ' value of 0 is skipped during resizing.
      newCustProperty.ScaleValue = CInt(GetCascadedProperty(oControl, sPropertyName))
      iCount = _arrHeightProperties.Length
      ReDim Preserve _arrHeightProperties(iCount)
      _arrHeightProperties(iCount) = newCustProperty

    End Sub

    ''' <summary>
    ''' Add an item to keep in count when the width of a control property has changed
    ''' </summary>
    ''' <param name="oControl">Control object (not Control type) having the property to scale</param>
    ''' <param name="sPropertyName">The name of the property, with its cascaded properties and arguments.</param>
    ''' <remarks></remarks>
    <Description("This method can be used to add automatic horizontal resize of controls properties other than standard ""Width"" property.")> _
    Public Sub AddControlPropertyWidth(ByVal oControl As Object, ByVal sPropertyName As String)

      Dim iCount As Integer
      Dim newCustProperty As ControlPropertyEntry
      iCount = 0

      newCustProperty = New ControlPropertyEntry
      newCustProperty.Target = oControl
      newCustProperty.PropertyName = sPropertyName
      ' Same rules as the height entries: the current value is the base, and 0 is skipped.
      newCustProperty.ScaleValue = CInt(GetCascadedProperty(oControl, sPropertyName))
      iCount = _arrWidthProperties.Length
      ReDim Preserve _arrWidthProperties(iCount)
      _arrWidthProperties(iCount) = newCustProperty

    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
      ' Control registration and resizing stay off until this flag is set.
      _bInitializing = True
    End Sub

    ''' <summary>
    ''' If control can be resized extends it
    ''' </summary>
    ''' <param name="oControl">Control to be extended</param>
    ''' <remarks></remarks>
    Friend Sub ResizeAddedControl(ByVal oControl As Control)
      ' Ignored until ResizeStart has run and both init flags are set. The control is registered
      ' first, then its children if ShouldProcessChildren allows.
      If _bCtrlResize AndAlso _bInitializing Then
        If _bInitialized Then
          AddObjectInfo(oControl)
          If ShouldProcessChildren(oControl) Then
            AddControls(oControl.Controls)
          End If
        End If
      End If
    End Sub

    Friend Sub ForgetControlResize(ByVal oControl As Control)
      If _bCtrlResize Then
        RemoveObjectInfo(oControl)
        If ShouldProcessChildren(oControl) Then
          RemoveControls(oControl.Controls)
        End If
      End If
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
      ' Order matters. The DPI factor must exist before any font is scaled, and ResizeStart must
      ' capture the original state and register controls before Resize reads them.
      _bInitialized = True
      Me.CalculateDPIFontFactor()
      Me.ResizeStart(True)
      Me.Resize(False)
    End Sub

#Region "FormEvent"

    ''' <summary>
    ''' Restores the font scale percent saved for the form, if FontScaleSaveRestore property is True.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RestoreFontScalePercent()
      If _bFontScaleSaveRestore AndAlso Not m_ParentForm Is Nothing Then

        Dim sAppName = Path.GetFileNameWithoutExtension _
                       (System.Reflection.Assembly.GetAssembly(m_ParentForm.GetType).Location)
        Dim sFormName = m_ParentForm.Name
        If sAppName.Length > 0 Then
          If sFormName.Length > 0 Then
            ' Val reads non-numeric text as 0, which the FontScalePercent setter accepts. Values
            ' outside 0 to 100 are ignored by the setter, and any change triggers Refresh.
            Me.FontScalePercent = CInt(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2063), ResourceStrings.GetString(2110))))
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' Saves application data string for FontScalePercent setting
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveFontScalePercent()
      If _bFontScaleSaveRestore Then
        If Not m_ParentForm Is Nothing Then
          With m_ParentForm
            Dim sAppName = Path.GetFileNameWithoutExtension _
                           (System.Reflection.Assembly.GetAssembly(m_ParentForm.GetType).Location)
            Dim sFormName = m_ParentForm.Name
            If sAppName.Length > 0 Then
              If sFormName.Length > 0 Then
                SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2063), _iFontScalePercent.ToString)
              End If
            End If
          End With
        End If
      End If

    End Sub

#End Region

    ''' <summary>
    ''' Show the Font Scale Dialog to adjust the Font Scale percent.
    ''' </summary>
    ''' <remarks></remarks>
    <Category("NetResize"), Description("Display the Font Scale Adjust dialog.")> _
    Public Sub FontScaleShowDialog()
      If Not m_ParentForm Is Nothing Then
        Using fScaleAdj As New FontSizeDialog

          If _bFontScaleGlassed Then
            fScaleAdj.Opacity = 0.9
          End If

          ' The dialog reaches this component through _resizer. It is owned by the parent form and
          ' disposed when it closes.
          fScaleAdj._resizer = Me
          fScaleAdj.ShowDialog(m_ParentForm)
        End Using
      End If
    End Sub

    ''' <summary>
    ''' Center the attached Form over the Desktop or MDI Parent
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Center the attached Form over the Desktop or MDI Parent")> _
    Public Sub FormCenter()

      Dim pnt As New Point
      Dim rectScreen As New Rectangle
      If m_ParentForm IsNot Nothing Then
        If m_ParentForm.WindowState <> FormWindowState.Minimized Then
          pnt = New Point
          If m_ParentForm.IsMdiChild Then
            ' MDI children center on the outer size of their parent; other forms center on the
            ' primary screen's working area. A 1920 × 1040 area with an 800 × 600 form gives (560,
            ' 220).
            pnt.Y = CInt(Math.Round(m_ParentForm.MdiParent.Height / 2.0! - m_ParentForm.Height / 2.0!))
            pnt.X = CInt(Math.Round(m_ParentForm.MdiParent.Width / 2.0! - m_ParentForm.Width / 2.0!))
          Else
            rectScreen = Screen.PrimaryScreen.WorkingArea
            pnt.Y = CInt(Math.Round(rectScreen.Height / 2.0! - m_ParentForm.Height / 2.0!))
            pnt.X = CInt(Math.Round(rectScreen.Width / 2.0! - m_ParentForm.Width / 2.0!))
          End If
          m_ParentForm.Location = pnt
        End If
      End If

    End Sub

    ''' <summary>
    ''' Fade in the form into a view
    ''' </summary>
    ''' <remarks>Best used after a form is loaded</remarks>
    <Description("Display and fade form into view")> _
    Public Sub FormFadeIn()

      If Not m_ParentForm Is Nothing AndAlso Not DesignMode Then

        Dim dblOp As Double = 0
        'Set opacity to Zero
        m_ParentForm.Opacity = 0
        'Display Form
        m_ParentForm.Visible = True
        'Refresh
        m_ParentForm.Refresh()
        'Increment Opacity level by 5% with delay
        dblOp = 0
        ' This loop blocks the calling thread for about 21 steps of 0.05, so the default 15 ms
        ' speed takes roughly 0.3 s plus drawing time. Afterwards, opacity is set to exactly 1,
        ' since the accumulated steps may end slightly off.
        Do
          m_ParentForm.Opacity = dblOp
          System.Threading.Thread.Sleep(_iFormEffectSpeed)
          dblOp += 0.05
        Loop Until dblOp > 1
        'Set opacity to full
        m_ParentForm.Opacity = 1
        m_ParentForm.Invalidate(True)

      End If
    End Sub

    ''' <summary>
    ''' Fade out the form from a view
    ''' </summary>
    ''' <remarks>Best used before a form is closed</remarks>
    <Description("Hide and fade form out of view.")> _
    Public Sub FormFadeOut()

      If Not m_ParentForm Is Nothing Then
        If Not DesignMode AndAlso m_ParentForm.Visible Then

          Dim dblOp As Double = 0
          'set opacity level to full (100%)
          dblOp = 1
          Do
            'change form opacity level
            m_ParentForm.Opacity = dblOp
            'Set small delay so effect can be seen
            System.Threading.Thread.Sleep(_iFormEffectSpeed)
            'decrement opacity level
            dblOp += -0.05
          Loop Until dblOp < 0
          'Hide main form
          m_ParentForm.Visible = False
          ' Opacity is set back to 1 after hiding, so a later Show is not invisible.
          m_ParentForm.Opacity = 1

        End If
      End If

    End Sub

    ''' <summary>
    ''' Restore the original position, size and window state of the attached Form
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Restore the original posizion, size and window state of the attached Form")> _
    Public Sub FormRestore()

      If Not m_ParentForm Is Nothing Then
        With m_ParentForm
          .WindowState = _enFormOriginalState
          ' Position and size are applied only when the restored state is not Minimized.
          If Not .WindowState = FormWindowState.Minimized Then
            .Left = _iFormOriginalLeft
            .Top = _iFormOriginalTop
            .Width = _iFormOriginalWidth
            .Height = _iFormOriginalHeight
          End If
        End With
      End If

    End Sub

    ''' <summary>
    ''' Restores window state, position and size of form saved 
    ''' by the LayoutSave method.
    ''' This function is called if the AutoSaveLayout property is true.
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Restore state, position and size of form previously saved with LayoutSave method")> _
    Public Sub LayoutRestore()

      If Not m_ParentForm Is Nothing Then

        Dim sAppName = Path.GetFileNameWithoutExtension _
                       (System.Reflection.Assembly.GetAssembly(m_ParentForm.GetType).Location)
        Dim sFormName = m_ParentForm.Name
        If sAppName.Length > 0 Then
          If sFormName.Length > 0 Then

            ' Only a saved layout is applied; without the marker, the form keeps its designed
            ' placement.
            If GetSetting(sAppName, sFormName, ResourceStrings.GetString(2117), ResourceStrings.GetString(1533)) = ResourceStrings.GetString(2150) Then

              ' Val turns non-numeric text into 0, which is FormWindowState.Normal.
              Dim wState = CType(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2153), ResourceStrings.GetString(1533))), FormWindowState)

              If wState = FormWindowState.Normal Then
                With m_ParentForm
                  Dim screenTop As Integer = Screen.PrimaryScreen.WorkingArea.Top
                  Dim screenLeft As Integer = Screen.PrimaryScreen.WorkingArea.Left
                  Dim screenBottom As Integer = Screen.PrimaryScreen.WorkingArea.Bottom
                  Dim screenRight As Integer = Screen.PrimaryScreen.WorkingArea.Right

                  ' The bounds are the union of the working areas of all screens, starting from
                  ' the primary one.
                  For Each scr As Screen In Screen.AllScreens
                    screenTop = Math.Min(screenTop, scr.WorkingArea.Top)
                    screenLeft = Math.Min(screenLeft, scr.WorkingArea.Left)
                    screenBottom = Math.Max(screenBottom, scr.WorkingArea.Bottom)
                    screenRight = Math.Max(screenRight, scr.WorkingArea.Right)
                  Next scr
                  ' Only the top-left corner is checked, and the right and bottom edges are
                  ' exclusive. A saved left of 4000, with screens spanning 0 to 3840, falls back
                  ' to 0.
                  Dim iLeft = CInt(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2184), .Left.ToString())))
                  Dim iTop = CInt(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2213), .Top.ToString())))

                  'Keep the form inside the available screens
                  If iLeft < screenLeft OrElse iLeft >= screenRight Then iLeft = screenLeft
                  If iTop < screenTop OrElse iTop >= screenBottom Then iTop = screenTop

                  .Location = New Point(iLeft, iTop)

                  ' Size is restored only for sizable borders. A stored 0 keeps the current
                  ' dimension.
                  If .FormBorderStyle = FormBorderStyle.Sizable Or .FormBorderStyle = FormBorderStyle.SizableToolWindow Then
                    Dim iWidth = CInt(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2240), .Width.ToString())))
                    Dim iHeight = CInt(Val(GetSetting(sAppName, sFormName, ResourceStrings.GetString(2271), .Height.ToString())))

                    'set form to default size if no size is saved.
                    If iWidth = 0 Then iWidth = .Width
                    If iHeight = 0 Then iHeight = .Height
                    .Size = New Size(iWidth, iHeight)
                  End If

                End With

              ElseIf wState = FormWindowState.Maximized Then
                ' Any other stored state leaves the form as it is.
                m_ParentForm.WindowState = FormWindowState.Maximized
              End If
            End If
          End If
        End If

      End If

    End Sub

    ''' <summary>
    ''' Save the actual form window state, position and size of form to be restored with 
    ''' the LayoutRestore method.
    ''' This function is called when the form closes, when the AutoSaveLayout property 
    ''' is True.
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Save the actual form window state, position and size of form to be restored with the LayoutRestore method.")> _
    Public Sub LayoutSave()

      If Not m_ParentForm Is Nothing Then

        With m_ParentForm
          Dim sAppName = Path.GetFileNameWithoutExtension _
                        (System.Reflection.Assembly.GetAssembly(m_ParentForm.GetType).Location)
          Dim sFormName = m_ParentForm.Name
          ' Both parts of the registry path must be non-empty, or nothing is written.
          If sAppName.Length > 0 Then
            If sFormName.Length > 0 Then

              If .WindowState = FormWindowState.Minimized Then
                ' When a form is minimized it loses its normal coordinates,
                ' so restore it first
                WindowNative.ShowWindow(.Handle, WindowNative.ShowRestoreCommand)
              End If

              ' LayoutRestore ignores the other keys unless it reads this marker back.
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2117), ResourceStrings.GetString(2150))
              ' WindowState is stored as its integer value.
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2153), CInt(.WindowState).ToString())
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2184), .Left.ToString())
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2213), .Top.ToString())
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2240), .Width.ToString())
              SaveSetting(sAppName, sFormName, ResourceStrings.GetString(2271), .Height.ToString())

            End If
          End If
        End With
      End If

    End Sub

    ''' <summary>
    ''' Resizes the controls when the client size of the form changes
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnParentFormClientSizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_ParentForm.ClientSizeChanged
      If Not m_ParentForm Is Nothing Then
        If Not DesignMode Then
          ' ResizeStart runs first, so the first size change after attaching performs the initial
          ' setup before any scaling.
          Me.ResizeStart(False)
          Me.Resize(False)
        End If
      End If
    End Sub

    ''' <summary>
    ''' Extend added control
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnFormControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs) Handles m_ParentForm.ControlAdded
      If Not m_ParentForm Is Nothing Then
        ' The name is upper-cased before the comparison, so the test ignores case.
        If e.Control.Name.ToUpper <> ResourceStrings.GetString(2304) AndAlso Not DesignMode Then
          Me.ResizeAddedControl(e.Control)
        End If
      End If
    End Sub

    Private Sub OnFormControlRemoved(ByVal sender As Object, ByVal e As ControlEventArgs) Handles m_ParentForm.ControlRemoved
      If Not m_ParentForm Is Nothing Then
        If Not DesignMode Then
          Me.ForgetControlResize(e.Control)
        End If
      End If
    End Sub

    ''' <summary>
    ''' Releases the cached fonts when the parent form is disposed
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OnSourceControlDisposed(ByVal sender As Object, ByVal e As EventArgs)
      If sender IsNot Nothing Then
        If TypeOf sender Is Form Then
          RemoveHandler CType(sender, Form).Disposed, AddressOf OnSourceControlDisposed
        End If
      End If
      ' Cached fonts are shared by controls, so they are disposed only once the component itself
      ' is disposed.
      If _bDisposed AndAlso Not _dicCustomFonts Is Nothing Then
        For Each cusfont As Font In _dicCustomFonts.Values
          cusfont.Dispose()
        Next
        _dicCustomFonts.Clear()
      End If

    End Sub

    Private Sub OnFormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles m_ParentForm.FormClosed
      ' All registrations and the started and loaded flags are cleared, so later events start from
      ' a clean state.
      Me.ResetContainers(True, True)
    End Sub

    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles m_ParentForm.FormClosing
      ' Nothing is saved when an earlier handler has cancelled the close. The fade-out runs last,
      ' after both settings are written.
      If Not Me.DesignMode Then
        'Do not save if closing is cancelled
        If Not e.Cancel Then
          'Save form size and position into registry if AutoSaveLayout property is True
          If _bAutoSaveLayout Then
            Me.LayoutSave()
          End If
          'Save font scale value to registry
          Me.SaveFontScalePercent()

          'Fade Out if FormFadeEffect property is True
          If _bFormEffectEnabled Then
            Me.FormFadeOut()
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' Stores the enabled state on the form window when its handle is created.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnFormHandleCreated(ByVal sender As Object, ByVal e As EventArgs) Handles m_ParentForm.HandleCreated
      ' Window properties belong to a handle, so the Enabled flag (1 or 0) is written again each
      ' time the handle is created. The Enabled and ParentControl setters write it when a handle
      ' already exists.
      Dim hWnd As IntPtr = m_ParentForm.Handle
      Dim hData As IntPtr
      Dim sPropName As String = ResourceStrings.GetString(2329)
      hData = New IntPtr(If(_bEnabled, 1, 0))
      WindowNative.SetProp(hWnd, sPropName, hData)
    End Sub

    ''' <summary>
    ''' Display Font Scale Dialog
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnFormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles m_ParentForm.KeyDown
      If _bFontScaleEnabled Then
        ' KeyData includes modifiers, so the match is exact: with the default Ctrl+Shift+Z,
        ' pressing Ctrl+Alt+Shift+Z does not open the dialog.
        If e.KeyData = _enumKeyCode Then
          Me.FontScaleShowDialog()
        End If
      End If
    End Sub

    ''' <summary>
    ''' Restores layout and font scale of the form when it is loaded
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>Calls LayoutRestore, RestoreFontScalePercent and FormFadeIn.</remarks>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles m_ParentForm.Load
      If Not DesignMode Then
        ' This is set first so OnLocationChanged stops tracking before LayoutRestore moves the
        ' form. From now on, Resize may also suspend redraw.
        _bFormLoaded = True
        If _bAutoSaveLayout Then
          Me.LayoutRestore()
        End If
        'Restores font scale percent value from registry
        Me.RestoreFontScalePercent()
        If _bFormEffectEnabled Then
          ' FormFadeIn makes the form visible and blocks until it is fully opaque.
          Me.FormFadeIn()
        End If
      End If
    End Sub

    ''' <summary>
    ''' Keeps the original position of the form until it is loaded
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnLocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ParentForm.LocationChanged
      If m_ParentForm IsNot Nothing Then
        ' Until Load, every move updates the position that FormRestore returns to.
        If Not _bFormLoaded Then
          _iFormOriginalLeft = m_ParentForm.Left
          _iFormOriginalTop = m_ParentForm.Top
        End If
      End If
    End Sub

    Private Sub OnFormPaint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles m_ParentForm.Paint

      If Not Me.DesignMode AndAlso _bFormGradientEnabled Then
        Dim paintRect As Rectangle
        Dim formRect = m_ParentForm.ClientRectangle
        paintRect = New Rectangle(formRect.Location, m_ParentForm.ClientRectangle.Size)
        ' LinearGradientBrush rejects an empty rectangle, so a zero-sized client area paints
        ' nothing.
        If paintRect.Width > 0 AndAlso paintRect.Height > 0 Then
          ' The rectangle is enlarged by 2 pixels on each side so the brush's tiling does not show
          ' along the edges.
          paintRect.Inflate(2, 2)
          e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
          Using br As New LinearGradientBrush(paintRect, _enumGradientStartColor, _enumGradientEndColor, _enumGradientMode)
            e.Graphics.FillRectangle(br, paintRect)
          End Using
        End If
      End If
    End Sub

    Private Sub OnFormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ParentForm.Shown
      License.OnFocused()
    End Sub

    Private Sub OnFormStyleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ParentForm.StyleChanged
      ' With bReset False, the original state is captured only until it has been stored once, and
      ' only before EndInit.
      Me.SaveOriginalFormState(False, False)
    End Sub

    ''' <summary>
    ''' Releases internal lists when the component is disposed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnToolDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
      ' The flag makes repeated Disposed notifications harmless.
      If Not Me._bDisposed Then
        Me._bDisposed = True
        ResetContainers(True, False)
        If _arrFontProperties IsNot Nothing Then
          _arrFontProperties = Nothing
        End If
        If _arrHeightProperties IsNot Nothing Then
          _arrHeightProperties = Nothing
        End If
        If _arrWidthProperties IsNot Nothing Then
          _arrWidthProperties = Nothing
        End If
        If _dicProperty IsNot Nothing Then
          ' ResetContainers recreates the dictionary when it is Nothing, so it must run before the
          ' field is cleared, never after.
          ResetContainers(True, True)
          _dicProperty = Nothing
        End If
        If m_ParentForm IsNot Nothing Then
          m_ParentForm = Nothing
        End If
        If _originalParent IsNot Nothing Then
          _originalParent = Nothing
        End If

        If _dicExcludedCtrl IsNot Nothing Then
          _dicExcludedCtrl.Clear()
          _dicExcludedCtrl = Nothing
        End If
        If _dicExcludedFont IsNot Nothing Then
          _dicExcludedFont.Clear()
          _dicExcludedFont = Nothing
        End If
        If _dicCustomCtrlProperties IsNot Nothing Then
          _dicCustomCtrlProperties.Clear()
          _dicCustomCtrlProperties = Nothing
        End If
      End If

    End Sub

#Region "Resize Routine"

    ''' <summary>
    ''' Removes a control from the exclusion lists
    ''' </summary>
    ''' <param name="oControl">The control to remove</param>
    ''' <remarks></remarks>
    Private Sub RemoveObjectInfo(ByVal oControl As Control)
      ' Only the exclusion lists change. The entry in _dicProperty stays until ResetContainers
      ' clears the dictionary.
      Dim oObjInfo As TextBoxAutoResizer = GetObjectInfo(oControl)
      If oObjInfo IsNot Nothing Then

        If _dicExcludedCtrl IsNot Nothing _
          AndAlso _dicExcludedCtrl.Contains(oControl) Then
          _dicExcludedCtrl.Remove(oControl)
        End If

        If _dicExcludedFont IsNot Nothing Then
          If _dicExcludedFont.Contains(oControl) Then
            _dicExcludedFont.Remove(oControl)
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' Adds all controls of the collection to the internal list
    ''' </summary>
    ''' <param name="ctrlCollection">Controls collection to add</param>
    ''' <remarks></remarks>
    Private Sub AddControls(ByVal ctrlCollection As Control.ControlCollection)
      For Each oControl As Control In ctrlCollection
        AddObjectInfo(oControl)
        If ShouldProcessChildren(oControl) Then
          AddControls(oControl.Controls)
        End If
      Next
    End Sub

    ''' <summary>
    ''' Clears the registrations when either flag is set, and recreates the dictionary if it was
    ''' released. bResetProperty also clears the started and loaded flags, so the next ResizeStart
    ''' repeats its first-time setup.
    ''' </summary>
    Private Sub ResetContainers(ByVal bResetProperty As Boolean, _
                                 ByVal bResetFormVariables As Boolean)
      If Not _dicProperty Is Nothing Then
        If bResetProperty OrElse bResetFormVariables Then
          _dicProperty.Clear()
        End If
      Else
        _dicProperty = New Dictionary(Of Control, TextBoxAutoResizer)
      End If

      If bResetProperty Then
        _bCtrlResize = False
        _bFormLoaded = False
      End If

    End Sub

    ''' <summary>
    ''' Removes the controls of a collection from the exclusion lists
    ''' </summary>
    ''' <param name="ctrlCollection">Controls collection</param>
    ''' <remarks></remarks>
    Private Sub RemoveControls(ByVal ctrlCollection As Control.ControlCollection)
      For Each oControl As Control In ctrlCollection
        RemoveObjectInfo(oControl)
        If ShouldProcessChildren(oControl) Then
          RemoveControls(oControl.Controls)
        End If
      Next
    End Sub

    ''' <summary>
    ''' Walks the direct children of oControl, scaling the location, size and font of each
    ''' registered child, then recurses into containers using ratios of their own. rctOriginal and
    ''' rctCurrent are the parent's free client areas before and after. When bKeepHorizontal is
    ''' True, nested controls keep their horizontal position; when bKeepVertical is True, they keep
    ''' their vertical position and their font.
    ''' </summary>
    Private Sub ResizeControlBounds(ByVal oControl As Control, ByVal sngRatioY As Single, ByVal sngRatioX As Single, _
                                    ByVal sngRatioFont As Single, _
                                    ByVal rctOriginal As Rectangle, ByVal rctCurrent As Rectangle, _
                                    ByVal bKeepHorizontal As Boolean, ByVal bKeepVertical As Boolean)

      For Each oCtrl As Control In oControl.Controls

        Dim oInfo As TextBoxAutoResizer = GetObjectInfo(oCtrl)

        ' Only controls registered with this same control as HostControl are touched; anything
        ' else is left where the layout engine puts it.
        If (oInfo IsNot Nothing) AndAlso (oInfo.HostControl Is oCtrl) Then

          Dim RzControlLocation As Boolean = oInfo._resizeLocation
          Dim RzControlSize As Boolean = oInfo._resizeSize

          ' The control moves or resizes unless both _resizeLocation and _resizeSize are False.
          Dim ResizeControl As Boolean = (Not (RzControlLocation = False AndAlso RzControlSize = False))
          ' Font scaling needs _resizeFont and a stored _fontSize other than 0.
          Dim ResizeFont As Boolean = (Not (oInfo._resizeFont = False OrElse oInfo._fontSize = 0.0!))

          ' These are local copies, so flags set for this child do not leak to its siblings.
          Dim bKeepHorizontalChild As Boolean = bKeepHorizontal
          Dim bKeepVerticalChild As Boolean = bKeepVertical

          Dim fontNew As Font = Nothing
          Dim sngFontSize As Single = 0
          Dim sngScale As Single = 0
          Dim iTop As Integer = 0
          Dim iLeft As Integer = 0
          Dim iWidth As Integer = 0
          Dim iHeight As Integer = 0
          Dim iHorizontalScrollBar As Integer
          Dim iVerticalScrollBar As Integer

          oCtrl.SuspendLayout()

          If Not oCtrl.Parent Is Nothing Then
            ' Inside a TableLayoutPanel, a child in a non-Percent column keeps its horizontal
            ' position. A child in a non-Percent row keeps its vertical position and its font.
            If TypeOf oCtrl.Parent Is TableLayoutPanel Then
              Dim tlpParent As TableLayoutPanel = CType(oCtrl.Parent, TableLayoutPanel)
              Dim iCol As Integer = tlpParent.GetColumn(oCtrl)
              If iCol > -1 Then
                If tlpParent.ColumnStyles.Item(iCol).SizeType <> SizeType.Percent Then
                  bKeepHorizontalChild = True
                End If
              End If

              Dim iRow As Integer = tlpParent.GetRow(oCtrl)
              If iRow > -1 Then
                If tlpParent.RowStyles.Item(iRow).SizeType <> SizeType.Percent Then
                  bKeepVerticalChild = True
                End If
              End If
            End If
          End If

          ' Undocked controls are skipped when they are in the exclusion list or marked
          ' _suspended.
          If oCtrl.Dock = DockStyle.None Then
            If _dicExcludedCtrl.Contains(oCtrl) _
            OrElse oInfo._suspended Then
              ResizeControl = False
            End If
          ElseIf Not oInfo._hasShapes Then
            ResizeControl = False
            Select Case oCtrl.Dock
              Case DockStyle.Fill
              Case DockStyle.Top, DockStyle.Bottom
                bKeepVerticalChild = True
              Case DockStyle.Left, DockStyle.Right
                bKeepHorizontalChild = True
            End Select
          End If

          'If font resize is disabled reset ResizeFont as False
          If Not _bResizeFont Then
            ResizeFont = False
          ElseIf bKeepVerticalChild Then
            ResizeFont = False
          ElseIf _dicExcludedFont.Contains(oCtrl) Then
            ResizeFont = False
          ElseIf TypeOf oCtrl Is DataGridView Then
            'If DataGrid resize is disabled reset ResizeFont as False
            ResizeFont = _bDataGridViewAutoResize
          End If

          ' Handlers may change both flags ByRef; the values left after the event are the ones
          ' applied.
          RaiseEvent BeforeControlResize(oCtrl, ResizeControl, ResizeFont)

          'CHECK FONT SIZE RESIZING
          If ResizeFont AndAlso Not oCtrl.Font Is Nothing Then
            ' This is the size before scaling. The ToolStrip branch uses it to work out how much
            ' the font grew.
            sngFontSize = oCtrl.Font.Size
            ' Scaling starts from the stored _fontSize, not the current font, so repeated resizes
            ' never compound: 8 at a ratio of 1.5 always gives 12.
            sngScale = ScaleFontSize(oInfo._fontSize, sngRatioFont)
            fontNew = ScaleFont(oCtrl.Font, sngScale)

            If Not fontNew Is Nothing Then
              oInfo.SaveSelectionState()
              oCtrl.Font = fontNew
              oInfo.RestoreSelectionState()
            End If

            ' Tab headers follow the larger of the font ratio and the axis ratio, so they never
            ' scale below the font ratio. Negative results are clamped to 0.
            If TypeOf oCtrl Is TabControl Then
              Dim sngRatioWCtrl As Single = Math.Max(sngRatioFont, sngRatioX)
              Dim sngRatioHCtrl As Single = Math.Max(sngRatioFont, sngRatioY)
              Dim iWidthItem As Integer = CInt(oInfo._originalSize.Width * sngRatioWCtrl)
              Dim iHeightItem As Integer = CInt(oInfo._originalSize.Height * sngRatioHCtrl)
              If iWidthItem < 0 Then iWidthItem = 0
              If iHeightItem < 0 Then iHeightItem = 0
              Dim iXItem As Integer = WindowNative.CeilingToInt(oInfo._originalLocation.X * sngRatioWCtrl)
              Dim iYItem As Integer = CInt(oInfo._originalLocation.Y * sngRatioHCtrl)
              If iXItem < 0 Then iXItem = 0
              If iYItem < 0 Then iYItem = 0
              Dim ctrlTab = CType(oCtrl, TabControl)
              ctrlTab.ItemSize = New Size(iWidthItem, iHeightItem)
              ' TCM_SETPADDING needs a window handle; until one exists only ItemSize is applied.
              ' CShort throws OverflowException for padding above 32767.
              If ctrlTab.IsHandleCreated Then
                Const TCM_SETPADDING As Integer = &H132B
                WindowNative.SendMessage(ctrlTab.Handle, TCM_SETPADDING, IntPtr.Zero, New IntPtr(WindowNative.MakeLong(CShort(iXItem), CShort(iYItem))))
              End If

            ElseIf TypeOf oCtrl Is DataGridView AndAlso _bDataGridViewAutoResize Then
              'DataGridView Autoresize of FONT and Headers
              Dim dgv = CType(oCtrl, DataGridView)
              ' The cell, column header and row header fonts scale from their recorded sizes times
              ' the font ratio, rounded to two decimals.
              fontNew = ScaleFont(dgv.DefaultCellStyle.Font, CSng(Math.Round(oInfo._cellFontSize * sngRatioFont, 2)))
              If Not fontNew Is Nothing Then
                dgv.DefaultCellStyle.Font = fontNew
                ' An open editor gets the same font, so the cell being edited matches the rest of
                ' the grid.
                If dgv.EditingControl IsNot Nothing Then
                  dgv.EditingControl.Font = fontNew
                End If
              End If

              fontNew = ScaleFont(dgv.ColumnHeadersDefaultCellStyle.Font, CSng(Math.Round(oInfo._columnHeaderFontSize * sngRatioFont, 2)))
              If Not fontNew Is Nothing Then
                dgv.ColumnHeadersDefaultCellStyle.Font = fontNew
              End If

              fontNew = ScaleFont(dgv.RowHeadersDefaultCellStyle.Font, CSng(Math.Round(oInfo._rowHeaderFontSize * sngRatioFont, 2)))
              If Not fontNew Is Nothing Then
                dgv.RowHeadersDefaultCellStyle.Font = fontNew
              End If

              If _bDataGridViewAutoResizeHeaders Then
                dgv.AutoResizeColumnHeadersHeight()
              End If

              If _enDataGridViewAutoResizeRows <> DataGridViewAutoSizeRowsMode.None Then
                dgv.AutoResizeRows(_enDataGridViewAutoResizeRows)
              End If

              If _enDataGridViewAutoResizeCols <> DataGridViewAutoSizeColumnsMode.None Then
                dgv.AutoResizeColumns(_enDataGridViewAutoResizeCols)
              End If

              dgv = Nothing

            End If
          End If

          'If ScrollBars are visible subtract their 
          'value to top and left control position
          iHorizontalScrollBar = 0
          iVerticalScrollBar = 0
          If TypeOf oCtrl Is ScrollableControl Then
            Dim ctrlScroll As ScrollableControl = CType(oCtrl, ScrollableControl)
            If ctrlScroll.AutoScroll Then
              If m_ParentForm.HorizontalScroll IsNot Nothing Then
                iHorizontalScrollBar = ctrlScroll.HorizontalScroll.Value - ctrlScroll.HorizontalScroll.Minimum
              End If
              If m_ParentForm.VerticalScroll IsNot Nothing Then
                iVerticalScrollBar = ctrlScroll.VerticalScroll.Value - ctrlScroll.VerticalScroll.Minimum
              End If
            End If
          End If

          'Start CHECK LOCATION AND SIZE RESIZE ROUTINE
          If ResizeControl Then
            If oCtrl.Dock = DockStyle.None Then
              'Calculate new location coordinates
              iLeft = oInfo._originalLeft
              iTop = oInfo._originalTop
              iWidth = oInfo._originalWidth
              iHeight = oInfo._originalHeight
              ' Direct children of the form always move on both axes; the two child flags only
              ' freeze nested controls.
              If oCtrl.Parent Is m_ParentForm Then
                ' The position is the offset from the original free area, scaled, then shifted by
                ' the current free area. Left 50 with original X 0, ratio 2 and a 24 pixel left
                ' dock now gives 50 × 2 + 24 = 124. The result is truncated, not rounded.
                iLeft = ConvertToIntValue((iLeft - rctOriginal.Left) * sngRatioX + rctCurrent.Left)
                iTop = ConvertToIntValue((iTop - rctOriginal.Top) * sngRatioY + rctCurrent.Top)
              Else
                If Not bKeepHorizontalChild Then
                  iLeft = ConvertToIntValue((iLeft - rctOriginal.Left) * sngRatioX + rctCurrent.Left)
                End If
                If Not bKeepVerticalChild Then
                  iTop = ConvertToIntValue((iTop - rctOriginal.Top) * sngRatioY + rctCurrent.Top)
                End If
              End If

              ' Size scales from the stored size, also truncated: a height of 75 at ratio 1.5
              ' gives 112.5, which becomes 112.
              iHeight = ConvertToIntValue(iHeight * sngRatioY)
              iWidth = ConvertToIntValue(iWidth * sngRatioX)

              iLeft -= iHorizontalScrollBar
              iTop -= iVerticalScrollBar

              'Set location and dimension once
              Dim bsSpec As BoundsSpecified = BoundsSpecified.None

              ' The move and resize are combined into one SetBounds call carrying only the changed
              ' parts. Location is applied only when _resizeLocation is set, and size only when
              ' _resizeSize is set.
              If oCtrl.Left <> iLeft OrElse oCtrl.Top <> iTop Then
                If RzControlLocation Then bsSpec = BoundsSpecified.Location
              End If

              If oCtrl.Width <> iWidth OrElse oCtrl.Height <> iHeight Then
                If RzControlSize Then bsSpec = bsSpec Or BoundsSpecified.Size
              End If

              ' When nothing differs, SetBounds is skipped, so an unchanged control is not laid
              ' out again.
              If bsSpec <> BoundsSpecified.None Then
                oInfo.SaveSelectionState()
                oCtrl.SetBounds(iLeft, iTop, iWidth, iHeight, bsSpec)
                oInfo.RestoreSelectionState()
              End If
            End If

            If TypeOf oCtrl Is TextBox Then
              oInfo.UpdateEditBoxLayout()
            ElseIf TypeOf oCtrl Is ToolStrip Then
              If sngFontSize > 0.0! Then
                ' This is the growth relative to the size before scaling. A font going from 8 to
                ' 12 gives (12 − 8) × 100 / 8 = 50, so a factor of 1.5 is applied to the items.
                Dim sngScaledFromDesigner As Single = (oCtrl.Font.Size - sngFontSize) * 100 / sngFontSize
                sngScaledFromDesigner = (100 + sngScaledFromDesigner) / 100
                ScaleToolStripFonts(oCtrl.Font, CType(oCtrl, ToolStrip).Items, sngScaledFromDesigner)
              End If
            ElseIf oInfo._hasShapes Then
              ' Items are reached by late binding through resource-named members and are scaled
              ' from the stored values of their bindings.
              Dim oObjHost As Object = oCtrl
              For iItem As Integer = 0 To CInt(CallByName(CallByName(oObjHost, ResourceStrings.GetString(96), CallType.Get), ResourceStrings.GetString(109), CallType.Get) - 1)
                Dim oBinding As ControlBinding = oInfo.FindBinding(CallByName(CallByName(oObjHost, ResourceStrings.GetString(96), CallType.Get), ResourceStrings.GetString(120), CallType.Get, iItem))
                If Not oBinding Is Nothing Then
                  iLeft = oBinding._originalLeft
                  iTop = oBinding._originalTop
                  iWidth = oBinding._originalWidth
                  iHeight = oBinding._originalHeight

                  ' CInt on a Single rounds half to even, unlike the truncation used for controls
                  ' above: 12.5 becomes 12 and 13.5 becomes 14.
                  If Not bKeepHorizontalChild Then
                    iLeft = CInt(iLeft * sngRatioX)
                    iWidth = CInt(iWidth * sngRatioX)
                  End If

                  If Not bKeepVerticalChild Then
                    iTop = CInt(iTop * sngRatioY)
                    iHeight = CInt(iHeight * sngRatioY)
                  End If

                  If TypeName(oBinding._targetObject) = ResourceStrings.GetString(201) Then
                    Dim objPoint As Object = oBinding._targetObject
                    CallByName(objPoint, ResourceStrings.GetString(220), CallType.Set, iLeft - iHorizontalScrollBar)
                    CallByName(objPoint, ResourceStrings.GetString(225), CallType.Set, iTop - iVerticalScrollBar)
                    CallByName(objPoint, ResourceStrings.GetString(230), CallType.Set, iWidth)
                    CallByName(objPoint, ResourceStrings.GetString(235), CallType.Set, iHeight)
                    objPoint = Nothing
                  Else
                    Dim objBounds As Object = oBinding._targetObject
                    'Resize Point Position
                    If CInt(CallByName(objBounds, ResourceStrings.GetString(240), CallType.Get)) <> iLeft _
                      OrElse CInt(CallByName(objBounds, ResourceStrings.GetString(249), CallType.Get)) <> iTop Then
                      CallByName(objBounds, ResourceStrings.GetString(2368), CallType.Set, New Point(iLeft - iHorizontalScrollBar, iTop - iVerticalScrollBar))
                    End If
                    'Resize Size Dimensions
                    If CInt(CallByName(objBounds, ResourceStrings.GetString(256), CallType.Get)) <> iWidth _
                      OrElse CInt(CallByName(objBounds, ResourceStrings.GetString(267), CallType.Get)) <> iHeight Then
                      CallByName(objBounds, ResourceStrings.GetString(2385), CallType.Set, New Size(iWidth, iHeight))
                    End If
                    objBounds = Nothing
                  End If

                End If
              Next
              oObjHost = Nothing
            End If

          End If

          'Custom properties are resized once for each form resize
          If Not _bCustomPropertiesResized Then
            _bCustomPropertiesResized = True
            For iFont As Integer = 0 To _arrFontProperties.Length - 1
              If _arrFontProperties(iFont).ScaleValue <> 0 Then
                ' Font entries store size × 100. A stored 975 at ratio 1.2 gives 9.75 × 1.2 =
                ' 11.7.
                sngScale = CSng(_arrFontProperties(iFont).ScaleValue / 100)
                sngScale = CSng(Math.Round(sngScale * sngRatioFont, 2))
                fontNew = CType(GetCascadedProperty(_arrFontProperties(iFont).Target, _arrFontProperties(iFont).PropertyName), Font)
                SetCascadedPropertyObject(_arrFontProperties(iFont).Target, _arrFontProperties(iFont).PropertyName, ScaleFont(fontNew, sngScale))
              End If
            Next
            If Not bKeepVerticalChild Then
              For iProp As Integer = 0 To _arrHeightProperties.Length - 1
                If _arrHeightProperties(iProp).ScaleValue <> 0 Then
                  iHeight = _arrHeightProperties(iProp).ScaleValue
                  ' Math.Round uses banker's rounding here: 205 × 1.5 = 307.5 gives 308.
                  iHeight = CInt(Math.Round(iHeight * sngRatioY))
                  SetCascadedPropertyValue(_arrHeightProperties(iProp).Target, _arrHeightProperties(iProp).PropertyName, iHeight)
                End If
              Next
            End If
            If Not bKeepHorizontalChild Then
              For iProp As Integer = 0 To _arrWidthProperties.Length - 1
                If _arrWidthProperties(iProp).ScaleValue <> 0 Then
                  iWidth = _arrWidthProperties(iProp).ScaleValue
                  iWidth = CInt(Math.Round(iWidth * sngRatioX))
                  SetCascadedPropertyValue(_arrWidthProperties(iProp).Target, _arrWidthProperties(iProp).PropertyName, iWidth)
                End If
              Next
            End If
          End If

          RaiseEvent AfterControlResize(oCtrl, ResizeControl, ResizeFont)

          ' Layout resumes before recursing, so the free client area read below reflects this
          ' control's new size.
          oCtrl.ResumeLayout()
          If ResizeControl OrElse ResizeFont Then
            ' Children are visited only when _resizeChildren is set and there is at least one
            ' child.
            Dim bResizeChildren As Boolean = oInfo._resizeChildren
            If bResizeChildren Then
              bResizeChildren = Not (oCtrl.Controls Is Nothing OrElse oCtrl.Controls.Count <= 0)
            End If
            If bResizeChildren Then
              ' A hidden tab page is given the selected page's size, so its children get the same
              ' ratios as those on the visible page.
              If TypeOf oCtrl Is TabPage Then
                'Fix to auto resize tab page in mdi forms.
                If Not oCtrl.Parent Is Nothing Then
                  Dim page = CType(oCtrl, TabPage)
                  Dim selected = CType(oCtrl.Parent, TabControl).SelectedTab
                  If selected IsNot Nothing AndAlso selected IsNot page Then
                    page.Size = New Size(selected.Width, selected.Height)
                  End If
                End If
              End If

              ' The ratio parameters are reused for the recursion and restored afterwards, because
              ' later siblings still need the parent's ratios.
              Dim sngRatioYCtrlTemp = sngRatioY
              Dim sngRatioXCtrlTemp = sngRatioX
              Dim sngRatioCtrlTemp = sngRatioFont
              Dim rectCtrlTemp = Me.GetFreeClientArea(oCtrl, oCtrl.ClientRectangle)

              ' Each container gets its own ratios: its free client area now over its
              ' _originalClientArea. A stored dimension of 0 gives a ratio of 0.
              If oInfo._originalClientArea.Height <> 0 Then
                sngRatioY = CSng(rectCtrlTemp.Height / oInfo._originalClientArea.Height)
              Else
                sngRatioY = 0
              End If
              If oInfo._originalClientArea.Width <> 0 Then
                sngRatioX = CSng(rectCtrlTemp.Width / oInfo._originalClientArea.Width)
              Else
                sngRatioX = 0
              End If
              sngRatioFont = System.Math.Min(sngRatioY, sngRatioX)

              ResizeControlBounds(oCtrl, sngRatioY, sngRatioX, sngRatioFont, oInfo._originalClientArea, rectCtrlTemp, bKeepHorizontalChild, bKeepVerticalChild)

              sngRatioY = sngRatioYCtrlTemp
              sngRatioX = sngRatioXCtrlTemp
              sngRatioFont = sngRatioCtrlTemp
            End If
          End If

          If TypeOf oCtrl Is ScrollableControl Then
            Dim ctrlAutoScroll As ScrollableControl = CType(oCtrl, ScrollableControl)
            If ctrlAutoScroll.AutoScroll Then
              ' A non-public method named by a resource string is invoked with True. If the method
              ' is missing, GetMethod returns Nothing and the resulting error is swallowed by the
              ' empty Catch.
              Try
                Dim ctrlType As Type = oCtrl.GetType()
                Dim flags As System.Reflection.BindingFlags = System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic
                Dim methodInfo As System.Reflection.MethodInfo = ctrlType.GetMethod(ResourceStrings.GetString(2394), flags)
                Dim parameters As Object() = New Object() {True}
                methodInfo.Invoke(oCtrl, parameters)
              Catch
              End Try
            End If
          End If

        End If

      Next
    End Sub

#End Region

    ''' <summary>
    ''' Calculates the DPI scale factor for fonts
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalculateDPIFontFactor()
      ' The factor is design DPI over current DPI: designed at 96 and shown at 120 gives 0.8. A
      ' reading of 0 falls back to the design value, which gives a factor of 1.
      Dim iNewDPI As Integer = WindowNative.GetScreenDpi()
      If iNewDPI = 0 Then iNewDPI = _iDPIDesignValue
      ' This branch is reached only when DPIDesignValue is also 0. It keeps the division from
      ' producing an infinite factor.
      If iNewDPI = 0 Then
        _sngDPIFontFactor = 1
      Else
        _sngDPIFontFactor = CSng(_iDPIDesignValue / iNewDPI)
      End If
    End Sub

    ''' <summary>
    ''' Add a control to exclusion list
    ''' </summary>
    ''' <param name="dicCtrl">The exclusion list</param>
    ''' <param name="oControl">Control to add</param>
    ''' <param name="excludeType">Indicates if the Control is excluded for all or just the children</param>
    ''' <remarks></remarks>
    Private Sub AddExcludedControl(ByVal dicCtrl As List(Of Control), ByVal oControl As Control, ByVal excludeType As ExcludedResizeEnum)
      If excludeType = ExcludedResizeEnum.erAll Then
        If Not dicCtrl.Contains(oControl) Then
          dicCtrl.Add(oControl)
        End If
      End If

      If ShouldProcessChildren(oControl) Then
        For Each ctrlChild As Control In oControl.Controls
          Me.AddExcludedControl(dicCtrl, ctrlChild, ExcludedResizeEnum.erAll)
        Next
      End If
    End Sub

    ''' <summary>
    ''' Remove a control from exclusion list
    ''' </summary>
    ''' <param name="dicCtrl">The exclusion list</param>
    ''' <param name="oControl"></param>
    ''' <remarks></remarks>
    Private Sub RemoveCtrl(ByVal dicCtrl As List(Of Control), ByVal oControl As Control)
      If dicCtrl.Contains(oControl) Then
        dicCtrl.Remove(oControl)
      End If
      If ShouldProcessChildren(oControl) Then
        For Each ctrlChild As Control In oControl.Controls
          Me.RemoveCtrl(dicCtrl, ctrlChild)
        Next
      End If
    End Sub

    ''' <summary>
    ''' Starts the resizing process and extends the form controls
    ''' </summary>
    ''' <param name="bInitial">If True extends the controls of the form</param>
    ''' <remarks></remarks>
    Private Sub ResizeStart(ByVal bInitial As Boolean)
      If Not Me.DesignMode Then
        If Not m_ParentForm Is Nothing Then
          ' This runs on the first start only. WinForms autoscaling is turned off so it does not
          ' scale on top of this component, AutoScroll is turned off, and pending layout is
          ' performed so the captured client rectangle is final.
          If Not _bCtrlResize Then
            _bCtrlResize = True
            Me.ResetContainers(False, False)
            With m_ParentForm
              .AutoScaleMode = AutoScaleMode.None
              .AutoScroll = False
              .ResumeLayout(False)
              .PerformLayout()
            End With
            SaveOriginalFormState(True, False)
          Else
            ' After EndInit, a later start recaptures the original state only when bInitial is
            ' True.
            SaveOriginalFormState(True, bInitial)
          End If

          ' Controls are registered only on an initial start after both init flags are set.
          If _bCtrlResize AndAlso _bInitializing AndAlso _bInitialized Then
            If bInitial Then
              'Suspend form layout here
              m_ParentForm.SuspendLayout()
              'Extends the control with current form controls
              For Each ctrl As Control In m_ParentForm.Controls
                Me.ResizeAddedControl(ctrl)
              Next
              'Resume form layout here
              m_ParentForm.ResumeLayout()
            End If
          End If
        End If
      End If

    End Sub

    ''' <summary>
    ''' Resizes the controls of the form to the current client size
    ''' </summary>
    ''' <param name="bForce">If True resizes even when the ratios are unchanged</param>
    ''' <remarks></remarks>
    Private Sub Resize(ByVal bForce As Boolean)
      Const WM_SETREDRAW As Integer = 11
      Dim bLayoutSuspended As Boolean = False
      Dim bRedrawOff As Boolean = False
      Dim rectCurrent As Rectangle
      Try
        ' Nothing happens without a form, a started resize (ResizeStart), and both init flags.
        ' Those flags are set by BeginInit and EndInit, or by the form constructor.
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize OrElse Not _bInitializing OrElse Not _bInitialized Then
          Exit Sub
        End If
        ' A minimized form has an empty client area, which would give ratios of 0 and collapse
        ' every control.
        If m_ParentForm.WindowState = FormWindowState.Minimized OrElse DesignMode Then
          Exit Sub
        End If

        ' Redraw is switched off only in rmAdvanced mode, after Load, on the form's own thread,
        ' and with a visible form that has a handle.
        bRedrawOff = Not (_enResizeMode <> ResizeModeEnum.rmAdvanced OrElse Not _bFormLoaded OrElse m_ParentForm.InvokeRequired OrElse Not m_ParentForm.IsHandleCreated OrElse Not m_ParentForm.Visible)

        ' The original rectangle, adjusted for docked areas, is computed on the first pass after
        ' each capture of the original and reused after that.
        If _rectOrgFormClientAdapted.IsEmpty Then
          _rectOrgFormClientAdapted = Me.GetFreeClientArea(m_ParentForm, _rectOrgFormClientRect)
        End If
        rectCurrent = Me.GetFreeClientArea(m_ParentForm, m_ParentForm.ClientRectangle)
        ' Each ratio is current free area over original free area. Growing 400 × 300 to 800 × 450
        ' gives X 2.0, Y 1.5, and a font ratio of 1.5 (the smaller of the two). A zero original
        ' dimension gives a ratio of 0.
        _sngScaleRatioY = If(_rectOrgFormClientAdapted.Height <> 0, CSng(rectCurrent.Height / _rectOrgFormClientAdapted.Height), 0.0!)
        _sngScaleRatioX = If(_rectOrgFormClientAdapted.Width <> 0, CSng(rectCurrent.Width / _rectOrgFormClientAdapted.Width), 0.0!)
        _sngScaleRatio = Math.Min(_sngScaleRatioY, _sngScaleRatioX)
        ' Clearing this flag lets ResizeControlBounds rescale the AddControlProperty entries once
        ' in this pass.
        _bCustomPropertiesResized = False

        ' Unchanged ratios skip the pass unless bForce is set.
        If bForce OrElse _sngScaleRatioY <> _sngLastScaleRatioY OrElse _sngScaleRatioX <> _sngLastScaleRatioX OrElse _sngScaleRatio <> _sngLastScaleRatio Then
          If _bEnabled Then
            RaiseEvent BeforeFormResize()
            m_ParentForm.SuspendLayout()
            bLayoutSuspended = True
            If bRedrawOff Then
              Dim hWndOff As IntPtr = m_ParentForm.Handle
              ' WM_SETREDRAW with 0 stops painting while controls move. It must always be paired
              ' with the enabling call below, or with the one in Finally.
              WindowNative.SendMessage(hWndOff, WM_SETREDRAW, IntPtr.Zero, IntPtr.Zero)
            End If
            If m_ParentForm.Controls IsNot Nothing AndAlso m_ParentForm.Controls.Count > 0 Then
              _bResizing = True
              ResizeControlBounds(m_ParentForm, _sngScaleRatioY, _sngScaleRatioX, _sngScaleRatio, _rectOrgFormClientAdapted, rectCurrent, False, False)
            End If
          End If
          ' The last ratios are recorded even when Enabled is False, so after re-enabling only a
          ' forced Resize (Refresh) brings the controls up to date.
          _sngLastScaleRatioY = _sngScaleRatioY
          _sngLastScaleRatioX = _sngScaleRatioX
          _sngLastScaleRatio = _sngScaleRatio
          If bLayoutSuspended Then
            m_ParentForm.ResumeLayout(False)
            If bRedrawOff Then
              Dim hWndOn As IntPtr = m_ParentForm.Handle
              WindowNative.SendMessage(hWndOn, WM_SETREDRAW, New IntPtr(1), IntPtr.Zero)
              WindowNative.ForceRedraw(hWndOn)
            End If
            ' Clearing the flag before the event keeps the Finally block from resuming layout and
            ' raising AfterFormResize a second time.
            bLayoutSuspended = False
            RaiseEvent AfterFormResize()
          End If
        End If
      Finally
        _bResizing = False
        ' The flag is still set here only when an exception left the form suspended. Redraw and
        ' layout are restored before the exception propagates.
        If m_ParentForm IsNot Nothing Then
          If bLayoutSuspended Then
            If bRedrawOff Then
              Dim hWndFinal As IntPtr = m_ParentForm.Handle
              WindowNative.SendMessage(hWndFinal, WM_SETREDRAW, New IntPtr(1), IntPtr.Zero)
              WindowNative.ForceRedraw(hWndFinal)
            End If
            m_ParentForm.ResumeLayout()
            bLayoutSuspended = False
            RaiseEvent AfterFormResize()
          End If
        End If
      End Try
    End Sub

    ''' <summary>
    ''' Stores the original position, size and state of the form
    ''' </summary>
    ''' <param name="bReset">If True the values are stored again</param>
    ''' <param name="bInitial">If True the values are stored also after initialization</param>
    ''' <remarks></remarks>
    Private Sub SaveOriginalFormState(ByVal bReset As Boolean, ByVal bInitial As Boolean)
      ' Captures the reference position, size, state and client rectangle of the form. It also
      ' resets every ratio to 1, so later ratios are measured from this state.
      If m_ParentForm IsNot Nothing AndAlso _bCtrlResize Then
        If _bInitializing Then
          If Not _bFormStateStored OrElse bReset Then
            If Not _bInitialized OrElse bInitial Then
              ' A capture with bReset False happens only once, before EndInit. A reset capture
              ' does not set that mark.
              If Not bReset Then
                _bFormStateStored = True
              End If
              With m_ParentForm
                _iFormOriginalLeft = .Left
                _iFormOriginalTop = .Top
                ' RestoreBounds gives the normal-state size even while the form is maximized.
                _iFormOriginalWidth = .RestoreBounds.Width
                _iFormOriginalHeight = .RestoreBounds.Height
                _enFormOriginalState = .WindowState
                _rectOrgFormClientRect = m_ParentForm.ClientRectangle
                _rectOrgFormClientAdapted = Rectangle.Empty
                _sngLastScaleRatio = 1
                _sngLastScaleRatioY = 1
                _sngLastScaleRatioX = 1
                _sngScaleRatio = 1
                _sngScaleRatioY = 1
                _sngScaleRatioX = 1
                If _bOriginalMinimumSize Then
                  .MinimumSize = New Size(_iFormOriginalWidth, _iFormOriginalHeight)
                Else
                  .MinimumSize = New Size(0, 0)
                End If
                ' A size of 0, 0 means no limit.
                .MaximumSize = New Size(0, 0)
              End With
            End If
          End If
        End If
      End If
    End Sub

    Private Sub SetCascadedPropertyValue(ByVal ctrlObj As Object, ByVal sPropertyName As String, ByVal oValue As Object)
      Dim sParts As String() = New String() {}
      Dim iLast = -1
      Dim oCurObj As Object = Nothing
      Try
        sParts = Split(sPropertyName, ResourceStrings.GetString(2045))
        iLast = sParts.GetUpperBound(0)
        oCurObj = ctrlObj
        If iLast > -1 Then
          For iCont As Integer = 0 To iLast - 1
            oCurObj = Me.GetProperty(oCurObj, sParts(iCont))
          Next
        End If
        CallByName(oCurObj, sParts(iLast), CallType.Let, oValue)
      Finally
        If Not oCurObj Is Nothing Then
          oCurObj = Nothing
        End If
      End Try
    End Sub

    Private Sub SetCascadedPropertyObject(ByVal ctrlObj As Object, ByVal sPropertyName As String, ByVal oValue As Object)
      Dim sParts As String() = New String() {}
      Dim iLast = -1
      Dim oCurObj As Object = Nothing
      Try
        sParts = Split(sPropertyName, ResourceStrings.GetString(2045))
        iLast = sParts.GetUpperBound(0)
        oCurObj = ctrlObj
        If iLast > -1 Then
          For iCont As Integer = 0 To iLast - 1
            oCurObj = Me.GetProperty(oCurObj, sParts(iCont))
          Next
        End If
        CallByName(oCurObj, sParts(iLast), CallType.Set, oValue)
      Finally
        If Not oCurObj Is Nothing Then
          oCurObj = Nothing
        End If
      End Try
    End Sub

    ''' <summary>
    ''' Scales the fonts of the items of a ToolStrip
    ''' </summary>
    ''' <param name="fontParent">The font of the ToolStrip</param>
    ''' <param name="items">The items to scale</param>
    ''' <param name="sngFactor">The scaling factor</param>
    ''' <remarks></remarks>
    Private Sub ScaleToolStripFonts(ByVal fontParent As Font, ByVal items As ToolStripItemCollection, ByVal sngFactor As Single)
      ' Only these item types are scaled. Items sharing the strip's font are skipped, since the
      ' strip's own font has already changed. Drop-down items of split and drop-down buttons are
      ' scaled recursively with the same factor.
      For Each item As ToolStripItem In items
        If TypeOf item Is ToolStripButton OrElse TypeOf item Is ToolStripLabel _
          OrElse TypeOf item Is ToolStripSplitButton OrElse TypeOf item Is ToolStripDropDownButton _
          OrElse TypeOf item Is ToolStripComboBox OrElse TypeOf item Is ToolStripTextBox Then

          If item.Font IsNot Nothing Then
            If Not item.Font.Equals(fontParent) Then
              Dim sngSize As Single = CSng(Math.Round(item.Font.Size * sngFactor, 2))
              Dim fontNew As Font = ScaleFont(item.Font, sngSize)
              If fontNew IsNot Nothing Then
                item.Font = fontNew
              End If
            End If
          End If

          If TypeOf item Is ToolStripSplitButton Then
            ScaleToolStripFonts(fontParent, CType(item, ToolStripSplitButton).DropDownItems, sngFactor)
          ElseIf TypeOf item Is ToolStripDropDownButton Then
            ScaleToolStripFonts(fontParent, CType(item, ToolStripDropDownButton).DropDownItems, sngFactor)
          End If
        End If
      Next
    End Sub

    ''' <summary>
    ''' Force a resize refresh of controls in the form
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Force a resize refresh of controls in the form")> _
    Public Sub Refresh()
      If m_ParentForm IsNot Nothing Then
        ' Does nothing before ResizeStart has run.
        If _bCtrlResize Then
          Me.Resize(True)
        End If
      End If
    End Sub

    <Description("This method is for internal use only")> _
    Public Sub SetResizeChildren(ByVal oControl As Control, ByVal bResizeChildren As Boolean)
      AddObjectInfo(oControl)._resizeChildren = bResizeChildren
    End Sub

    <Description("This method is for internal use only")> _
    Public Sub SetResizeControl(ByVal oControl As Control, ByVal bResize As Boolean)
      Dim oInfo As TextBoxAutoResizer = AddObjectInfo(oControl)
      ' One switch sets both the location flag and the size flag. At design time, with a form
      ' attached, it also sets the children and font flags.
      oInfo._resizeLocation = bResize
      oInfo._resizeSize = bResize
      If m_ParentForm IsNot Nothing Then
        If DesignMode Then
          oInfo._resizeChildren = bResize
          oInfo._resizeFont = bResize
        End If
      End If
    End Sub

    <Description("This method is for internal use only")> _
    Public Sub SetResizeFont(ByVal oControl As Control, ByVal bResize As Boolean)
      AddObjectInfo(oControl)._resizeFont = bResize
    End Sub

    <Description("This method is for internal use only")> _
    Public Sub SetResizeTextBoxMultiline(ByVal oTextBox As Control, ByVal bAllowMultiline As Boolean)
      AddObjectInfo(oTextBox)._allowMultiline = bAllowMultiline
    End Sub

    ''' <summary>
    ''' Shows a form, avoiding flicker of the MDI client when the form is an MDI child
    ''' </summary>
    ''' <param name="oForm">The form to show</param>
    ''' <remarks></remarks>
    Public Shared Sub ShowForm(ByVal oForm As Form)
      Const WM_SETREDRAW As Integer = 11
      ' Painting of the MDI client is suspended during Show, so the new child does not flicker
      ' into place. Without a client handle, the form is shown normally.
      If oForm.IsMdiChild Then
        Dim oMdiClient As MdiClient = WindowNative.FindMdiClient(oForm)
        If oMdiClient IsNot Nothing AndAlso oMdiClient.IsHandleCreated Then
          Dim hWnd As IntPtr = oMdiClient.Handle
          WindowNative.SendMessage(hWnd, WM_SETREDRAW, IntPtr.Zero, IntPtr.Zero)
          oForm.Show()
          WindowNative.SendMessage(hWnd, WM_SETREDRAW, New IntPtr(1), IntPtr.Zero)
          WindowNative.ForceRedraw(hWnd)
        Else
          oForm.Show()
        End If
      Else
        oForm.Show()
      End If
    End Sub

    ''' <summary>
    ''' Gets/Sets automatic save and restore of form state and position
    ''' </summary>
    <Description("Gets/Sets automatic save and restore of form state and position"), Category("NetResize"), DefaultValue(False)> _
    Public Property AutoSaveLayout() As Boolean
      Get
        Return _bAutoSaveLayout
      End Get
      Set(ByVal value As Boolean)
        _bAutoSaveLayout = value
      End Set
    End Property

    <Category("NetResize"), Browsable(False), Description("Gets the current ratio resolution used to resize Font of controls")> _
    Public ReadOnly Property CurrentRatioFont() As Single
      Get
        Return _sngScaleRatio
      End Get
    End Property

    <Description("Gets the current vertical ratio resolution used to resize Height of controls"), Category("NetResize"), Browsable(False)> _
    Public ReadOnly Property CurrentRatioHeight() As Single
      Get
        Return _sngScaleRatioY
      End Get
    End Property

    <Browsable(False), Category("NetResize"), Description("Gets the current horizontal ratio resolution used to resize Widht of controls")> _
    Public ReadOnly Property CurrentRatioWidth() As Single
      Get
        Return _sngScaleRatioX
      End Get
    End Property

    ''' <summary>
    ''' Gets/Sets if NetResize control apply font resize and call automatically AutoResizeRows and AutoResizeColumnHeadersHeight
    ''' methods of DataGridView control when resized.
    ''' </summary>
    <DefaultValue(False), Category("NetResize"), Description("Gets/Sets if NetResize control apply font resize and call automatically AutoResizeRows and AutoResizeColumnHeadersHeight methods of DataGridView control when resized.")> _
    Public Property DataGridViewAutoResize() As Boolean
      Get
        Return _bDataGridViewAutoResize
      End Get
      Set(ByVal value As Boolean)
        If _bDataGridViewAutoResize = value Then Exit Property
        _bDataGridViewAutoResize = value
        If DesignMode Then Exit Property
        ' At design time, or before resizing has started, the value is only stored.
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if NetResize must adjust the width of all columns to fit the contents of their cells when DataGridView control
    ''' will resized
    ''' </summary>
    <Description("Gets/Sets if NetResize must adjusts the width of all columns to fit the contents of their cells when DataGridView control will resized"), Category("NetResize"), DefaultValue(GetType(DataGridViewAutoSizeColumnsMode), "AllCells")> _
    Public Property DataGridViewAutoResizeCols() As DataGridViewAutoSizeColumnsMode
      Get
        Return _enDataGridViewAutoResizeCols
      End Get
      Set(ByVal value As DataGridViewAutoSizeColumnsMode)
        If _enDataGridViewAutoResizeCols = value Then Exit Property
        _enDataGridViewAutoResizeCols = value
        If DesignMode Then Exit Property
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if NetResize must adjust the height of the column headers to fit the header contents
    ''' when DataGridView control will resized
    ''' </summary>
    <DefaultValue(True), Description("Gets/Sets if NetResize must adjusts the height of the column headers to fit the header contents when DataGridView control will resized"), Category("NetResize")> _
    Public Property DataGridViewAutoResizeHeaders() As Boolean
      Get
        Return _bDataGridViewAutoResizeHeaders
      End Get
      Set(ByVal value As Boolean)
        If _bDataGridViewAutoResizeHeaders = value Then Exit Property
        _bDataGridViewAutoResizeHeaders = value
        If DesignMode Then Exit Property
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if NetResize must adjust the heights of some or all rows to fit their contents
    ''' when DataGridView control will resized
    ''' </summary>
    <Description("Gets/Sets if NetResize must adjusts the heights of some or all rows to fit their contents when DataGridView control will resized"), DefaultValue(GetType(DataGridViewAutoSizeRowsMode), "AllCellsExceptHeaders"), Category("NetResize")> _
    Public Property DataGridViewAutoResizeRows() As DataGridViewAutoSizeRowsMode
      Get
        Return _enDataGridViewAutoResizeRows
      End Get
      Set(ByVal value As DataGridViewAutoSizeRowsMode)
        If _enDataGridViewAutoResizeRows = value Then Exit Property
        _enDataGridViewAutoResizeRows = value
        If DesignMode Then Exit Property
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if font size will be scaled when run-time DPI resolution is different 
    ''' from design-time DPI resolution (DPIDesignValue property).
    ''' </summary>
    <Category("NetResize"), Description("Gets/Sets if font size will be scaled when run-time DPI resolution is different from design-time DPI resolution (DPIDesignValue property)."), DefaultValue(True)> _
    Public Property DPIAutoResize() As Boolean
      Get
        Return _bDPIAutoResize
      End Get
      Set(ByVal value As Boolean)
        If value = _bDPIAutoResize Then Exit Property
        _bDPIAutoResize = value
        ' Resize ignores this call in design mode and before initialisation.
        Me.Resize(True)
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets Design-Time DPI resolution.
    ''' </summary>
    <DefaultValue(96), Description("Gets/Sets Design-Time DPI resolution."), RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), DesignOnly(True), EditorBrowsable(EditorBrowsableState.Never), Category("NetResize")> _
    Public Property DPIDesignValue() As Integer
      Get
        Return _iDPIDesignValue
      End Get
      Set(ByVal value As Integer)
        If value = _iDPIDesignValue Then Exit Property
        _iDPIDesignValue = value
        ' The factor is recomputed before the forced resize that uses it.
        CalculateDPIFontFactor()
        Me.Resize(True)
      End Set
    End Property

    ''' <summary>
    ''' Gets the DPI font factor value used to reduce or increase the Font size when DPIAutoResize is enabled.
    ''' </summary>
    <Description("Gets the DPI factor value used to reduce or increase  Font size when DPIAutoReize is enabled."), Category("NetResize"), Browsable(False)> _
    Public ReadOnly Property DPIFontFactor() As Single
      Get
        Return _sngDPIFontFactor
      End Get
    End Property

    ''' <summary>
    ''' Gets/Sets if controls resize of the form is enabled
    ''' </summary>
    <Description("Gets/Sets if controls resize of the form is enabled"), DefaultValue(True), Category("NetResize")> _
    Public Property Enabled() As Boolean
      Get
        Return _bEnabled
      End Get
      Set(ByVal value As Boolean)
        If value = _bEnabled Then Exit Property
        _bEnabled = value
        If DesignMode Then Exit Property
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        ' The window property mirrors Enabled. Refresh then forces a resize, because the ratios
        ' kept updating while resizing was disabled.
        If m_ParentForm IsNot Nothing Then
          If m_ParentForm.IsHandleCreated Then
            Dim hWnd As IntPtr = m_ParentForm.Handle
            Dim hData As IntPtr
            Dim sPropName As String = ResourceStrings.GetString(2329)
            hData = New IntPtr(If(_bEnabled, 1, 0))
            WindowNative.SetProp(hWnd, sPropName, hData)
          End If
        End If
        Refresh()
      End Set
    End Property

#Region "Filter Ctrl Optimization"
    ''' <summary>
    ''' Gets/Sets if specified control is excluded from resize of both size and font
    ''' </summary>
    ''' <param name="oControl">The object to exclude/include</param>
    ''' <value>True to exclude control</value>
    ''' <returns>True if control is excluded from both size and font resize</returns>
    ''' <remarks>This property is best used at RunTime.</remarks>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Gets/Sets if specified control is excluded from resize of both size and font")> _
    Default Public Property ExcludedResize(ByVal oControl As Control, ByVal Children As ExcludedResizeEnum) As Boolean
      Get
        ' Returns True only when the control is in both lists.
        Return _dicExcludedCtrl.Contains(oControl) And _
                _dicExcludedFont.Contains(oControl)
      End Get
      Set(ByVal value As Boolean)
        ' Only erAll adds the control itself. Descendants are visited when ShouldProcessChildren
        ' allows.
        If value Then
          AddExcludedControl(_dicExcludedCtrl, oControl, Children)
          AddExcludedControl(_dicExcludedFont, oControl, Children)
        Else
          RemoveCtrl(_dicExcludedCtrl, oControl)
          RemoveCtrl(_dicExcludedFont, oControl)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if specified control is excluded.
    ''' Only size resize of the specified control is excluded.
    ''' </summary>
    ''' <param name="oControl">The object to exclude/include</param>
    ''' <param name="Children">Specify erAll to exclude the control</param>
    ''' <value> True to exclude control</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property ExcludedResizeCtrl(ByVal oControl As Control, ByVal Children As ExcludedResizeEnum) As Boolean
      Get
        Return _dicExcludedCtrl.Contains(oControl)
      End Get
      Set(ByVal value As Boolean)
        If value Then
          AddExcludedControl(_dicExcludedCtrl, oControl, Children)
        Else
          RemoveCtrl(_dicExcludedCtrl, oControl)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if specified control is excluded.
    ''' Only font resize of specified control is excluded.
    ''' </summary>
    ''' <param name="oControl">The object to exclude/include</param>
    ''' <param name="Children">Specify erAll to exclude the control</param>
    ''' <value>True to exclude control</value>
    ''' <returns>True if control font is excluded</returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property ExcludedResizeFont(ByVal oControl As Control, ByVal Children As ExcludedResizeEnum) As Boolean
      Get
        Return _dicExcludedFont.Contains(oControl)
      End Get
      Set(ByVal value As Boolean)
        If value Then
          AddExcludedControl(_dicExcludedFont, oControl, Children)
        Else
          RemoveCtrl(_dicExcludedFont, oControl)
        End If
      End Set
    End Property

#End Region

    ''' <summary>
    ''' Gets/Sets if Font Scale Dialog must be displayed when user 
    ''' press font scale dialog shortcut keys (see FontScaleShortcutKeys property).
    ''' </summary>
    <DefaultValue(True), Category("NetResize"), Description("Gets/Sets if Font Scale Dialog must be displayed when user press font scale dialog shortcut keys (see FontScaleShortcutKeys property).")> _
    Public Property FontScaleDialogEnabled() As Boolean
      Get
        Return _bFontScaleEnabled
      End Get
      Set(ByVal value As Boolean)
        _bFontScaleEnabled = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if Font Scale Dialog must be displayed using a glassed effect.
    ''' </summary>
    <Category("NetResize"), DefaultValue(True), Description("Gets/Sets if Font Scale Dialog must be displayed using a glassed effect.")> _
    Public Property FontScaleDialogGlassed() As Boolean
      Get
        Return _bFontScaleGlassed
      End Get
      Set(ByVal value As Boolean)
        _bFontScaleGlassed = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the percentage of scale to decrease calculated Font size during controls resizing.
    ''' Default value is 100 (standard Font resize)
    ''' </summary>
    ''' <returns> Font Scale value from 0 to 100</returns>
    <Description("Gets/Sets the percentage of scale to decrease calculated Font size during controls resizing. Default value is 100 (standard Font resize)"), Category("NetResize"), DefaultValue(100)> _
    Public Property FontScalePercent() As Integer
      Get
        Return _iFontScalePercent
      End Get
      Set(ByVal value As Integer)
        ' Values outside 0 to 100 are dropped without error; any change forces a resize.
        If value < 0 OrElse value > 100 Then Exit Property
        If _iFontScalePercent = value Then Exit Property
        _iFontScalePercent = value
        Me.Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if Font Scale percent must be saved/restored into registry.
    ''' </summary>
    <Category("NetResize"), DefaultValue(True), Description("Gets/Sets if Font Scale percent must be saved/restored into registry.")> _
    Public Property FontScaleSaveRestore() As Boolean
      Get
        Return _bFontScaleSaveRestore
      End Get
      Set(ByVal value As Boolean)
        _bFontScaleSaveRestore = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the shortcut keys with which the user can display Font Scale Dialog.
    ''' </summary>
    <Description("Gets/Sets the shortcut keys with witch the user can display Font Scale Dialog."), Category("NetResize")> _
    Public Property FontScaleShortcutKeys() As Keys
      Get
        Return _enumKeyCode
      End Get
      Set(ByVal value As Keys)
        _enumKeyCode = value
      End Set
    End Property

    ''' <summary>
    ''' Enable/Disable Fade In/Out Form effect into view.
    ''' </summary>
    <Description("Enable/Disable Fade In/Out Form effect into view."), DefaultValue(False)> _
    Public Property FormFadeEffect() As Boolean
      Get
        Return _bFormEffectEnabled
      End Get
      Set(ByVal value As Boolean)
        _bFormEffectEnabled = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets interval speed of fadein/fadeout effect in milliseconds.
    ''' </summary>
    <DefaultValue(15), Description("Gets/Sets interval speed of fadein/fadeout effect in milliseconds.")> _
    Public Property FormFadeSpeed() As Integer
      Get
        Return _iFormEffectSpeed
      End Get
      Set(ByVal value As Integer)
        ' Each fade step waits at least 1 ms.
        If value < 1 Then value = 1
        _iFormEffectSpeed = value
      End Set
    End Property

    ''' <summary>
    ''' Enable/Disable background gradient effect of form
    ''' </summary>
    <Description("Enable/Disable background gradient effect of fotm"), Category("NetResize"), DefaultValue(False)> _
    Public Property GradientEnabled() As Boolean
      Get
        Return _bFormGradientEnabled
      End Get
      Set(ByVal value As Boolean)
        If _bFormGradientEnabled = value Then Exit Property
        _bFormGradientEnabled = value
        If Not m_ParentForm Is Nothing Then m_ParentForm.Invalidate()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the background gradient end colour of form
    ''' </summary>
    <Category("NetResize"), Description("Gets/Sets the background gradient end colour of form"), DefaultValue(GetType(Color), "Control")> _
    Public Property GradientEndColor() As Color
      Get
        Return Me._enumGradientEndColor
      End Get
      Set(ByVal value As Color)
        If Me._enumGradientEndColor = value Then Exit Property
        Me._enumGradientEndColor = value
        If Not Me.m_ParentForm Is Nothing Then m_ParentForm.Invalidate()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets background gradient effect direction of form
    ''' </summary>
    <Description("Gets/Sets background gradient effect direction of form"), DefaultValue(GetType(LinearGradientMode), "Vertical"), Category("NetResize")> _
    Public Property GradientMode() As LinearGradientMode
      Get
        Return _enumGradientMode
      End Get
      Set(ByVal value As LinearGradientMode)
        If Me._enumGradientMode = value Then Exit Property
        Me._enumGradientMode = value
        If Not Me.m_ParentForm Is Nothing Then m_ParentForm.Invalidate()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the background gradient start colour of form
    ''' </summary>
    <DefaultValue(GetType(Color), "ControlLightLight"), Category("NetResize"), Description("Gets/Sets the background gradient start colour of form")> _
    Public Property GradientStartColor() As Color
      Get
        Return Me._enumGradientStartColor
      End Get
      Set(ByVal value As Color)
        If Me._enumGradientStartColor = value Then Exit Property
        Me._enumGradientStartColor = value
        If Not Me.m_ParentForm Is Nothing Then m_ParentForm.Invalidate()
      End Set
    End Property

    ''' <summary>
    ''' Gets an internal value indicating if the Resize of Form is started.
    ''' </summary>
    Friend ReadOnly Property ResizeStarted() As Boolean
      Get
        Return _bCtrlResize
      End Get
    End Property

    ''' <summary>
    ''' Gets an internal value indicating if the Form has been loaded.
    ''' </summary>
    Friend ReadOnly Property FormLoaded() As Boolean
      Get
        Return _bFormLoaded
      End Get
    End Property

    Friend ReadOnly Property IsDesignMode() As Boolean
      Get
        Return Me.DesignMode
      End Get
    End Property

    ''' <summary>
    ''' Gets an internal value indicating if the Component is disposed
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property IsDisposed() As Boolean
      Get
        Return _bDisposed
      End Get
    End Property

    Friend ReadOnly Property IsTornDown() As Boolean
      Get
        Return _bDisposed
      End Get
    End Property

    Friend ReadOnly Property IsResizing() As Boolean
      Get
        Return _bResizing
      End Get
    End Property

    ''' <summary>
    ''' Gets/Sets if AutoEllipse property of all Label controls must be set to True when resized.
    ''' </summary>
    <Description("Gets/Sets if AutoEllipse property of all Label controls must sets to True when resized."), DefaultValue(True), Category("NetResize")> _
    Public Property LabelsAutoEllipse() As Boolean
      Get
        Return _bLabelsAutoEllipse
      End Get
      Set(ByVal value As Boolean)
        _bLabelsAutoEllipse = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/sets the maximum size the form can be resized to.
    ''' </summary>
    <Description("Gets/sets the maximum size the form can be resized to."), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public Property MaximumSize() As Size
      Get
        If m_ParentForm IsNot Nothing Then
          Return m_ParentForm.MaximumSize
        End If
        Return New Size()
      End Get
      Set(ByVal Value As Size)
        If Not m_ParentForm Is Nothing Then m_ParentForm.MaximumSize = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the minimum size the form can be resized to.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Gets/Sets the minimum size the form can be resized to.")> _
    Public Property MinimumSize() As Size
      Get
        If m_ParentForm IsNot Nothing Then
          Return m_ParentForm.MinimumSize
        End If
        Return New Size()
      End Get
      Set(ByVal Value As Size)
        If Not m_ParentForm Is Nothing Then m_ParentForm.MinimumSize = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets the original Location of the Control.
    ''' </summary>
    ''' <param name="oControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False), Description("Gets/Sets the original Location Of a control")> _
    Public ReadOnly Property OriginalControlLocation(ByVal oControl As Control) As Point
      Get
        Dim oInfo = GetObjectInfo(oControl)
        If oInfo IsNot Nothing Then
          Return New Point(oInfo._originalLeft, oInfo._originalTop)
        End If
        Return Point.Empty
      End Get
    End Property

    ''' <summary>
    ''' Gets the original Size of the Control.
    ''' </summary>
    ''' <param name="oControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False), Description("Gets/Sets the original Size Of a control")> _
    Public ReadOnly Property OriginalControlSize(ByVal oControl As Control) As Size
      Get
        Dim oInfo = GetObjectInfo(oControl)
        If Not oInfo Is Nothing Then
          Return New Size(oInfo._originalWidth, oInfo._originalHeight)
        End If
        Return Size.Empty
      End Get
    End Property

    ''' <summary>
    ''' Get or set the original ClientRectangle of the Form at runtime.
    ''' </summary>
    <Description("Get the original client rectangle of the Form at runtime"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public Property OriginalFormClientRectangle() As Rectangle
      Get
        Return _rectOrgFormClientRect
      End Get
      Set(ByVal Value As Rectangle)
        ' The assigned value is not stored. Instead, the form's current client rectangle is
        ' captured as the new original, and a forced resize follows.
        If Not m_ParentForm Is Nothing Then
          SaveOriginalFormState(True, _bInitialized)
          Me.Resize(True)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Gets the original Height of the Form.
    ''' </summary>
    <Browsable(False), Description("Gets/Sets the original Height of the Form"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property OriginalFormHeight() As Integer
      Get
        Return _iFormOriginalHeight
      End Get
      Set(ByVal Value As Integer)
        _iFormOriginalHeight = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets the original Left Position of the Form.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Get/Sets the original Left position of the Form"), Browsable(False)> _
    Public Property OriginalFormLeft() As Integer
      Get
        Return _iFormOriginalLeft
      End Get
      Set(ByVal Value As Integer)
        _iFormOriginalLeft = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets the original Top Position of the Form.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Gets/Sets the original Top position of the Form"), Browsable(False)> _
    Public Property OriginalFormTop() As Integer
      Get
        Return _iFormOriginalTop
      End Get
      Set(ByVal Value As Integer)
        _iFormOriginalTop = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets the original Width of the Form.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Gets/Sets the original Width of the Form")> _
    Public Property OriginalFormWidth() As Integer
      Get
        Return _iFormOriginalWidth
      End Get
      Set(ByVal Value As Integer)
        _iFormOriginalWidth = Value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets if MinimumSize property of form must be set to original design time Size.
    ''' </summary>
    <DefaultValue(False), Description("Gets/Sets if MinimumSize property of form must be sets to original design time Size."), Category("NetResize")> _
    Public Property OriginalMinimumSize() As Boolean
      Get
        Return _bOriginalMinimumSize
      End Get
      Set(ByVal value As Boolean)
        _bOriginalMinimumSize = value
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets parent container control.
    ''' This property is for internal use only. 
    ''' Don't use this property.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <DefaultValue(CType(Nothing, String)), Description("Gets/Sets parent container control. This property is for internal use only. Don't use this property."), Browsable(False)> _
    Public Property ParentControl() As System.Windows.Forms.ContainerControl
      Get
        Return _originalParent
      End Get
      Set(ByVal Value As System.Windows.Forms.ContainerControl)
        If _originalParent Is Value Then Exit Property

        ' The first assignment keeps existing registrations. Replacing a parent clears them, along
        ' with the started and loaded flags.
        If _originalParent Is Nothing Then
          ResetContainers(False, False)
        Else
          ResetContainers(True, False)
        End If
        _originalParent = Value
        ' At design time only the parent is stored; no form is attached.
        If Me.DesignMode Then Exit Property

        If _originalParent IsNot Nothing Then
          If m_ParentForm IsNot Nothing Then
            ' The Disposed handler is moved from the old form to the new one, so it is never
            ' attached twice.
            RemoveHandler m_ParentForm.Disposed, AddressOf Me.OnSourceControlDisposed
          End If
          m_ParentForm = _originalParent.FindForm()
          If m_ParentForm IsNot Nothing AndAlso m_ParentForm.IsHandleCreated Then
            Dim hWnd As IntPtr = m_ParentForm.Handle
            Dim hData As IntPtr
            Dim sPropName As String = ResourceStrings.GetString(2329)
            hData = New IntPtr(If(_bEnabled, 1, 0))
            WindowNative.SetProp(hWnd, sPropName, hData)
          End If
          If m_ParentForm IsNot Nothing Then
            AddHandler m_ParentForm.Disposed, AddressOf Me.OnSourceControlDisposed
            ' KeyPreview lets the form see the font scale shortcut before the focused control
            ' does.
            m_ParentForm.KeyPreview = True
          End If
        Else
          m_ParentForm = Nothing
        End If
      End Set
    End Property

    ''' <summary>
    ''' Gets the Form object attached to a NetResize object.
    ''' </summary>
    <Browsable(False), Description("Gets the Form object attached to a NetResize object.")> _
    Public ReadOnly Property ParentForm() As Form
      Get
        Return m_ParentForm
      End Get
    End Property

    ''' <summary>
    ''' Gets/Sets if font resize of the controls is enabled
    ''' </summary>
    <Description("Gets/Sets if font resize  of the controls is enabled"), DefaultValue(True), Category("NetResize")> _
    Public Property ResizeFont() As Boolean
      Get
        Return _bResizeFont
      End Get
      Set(ByVal value As Boolean)
        If value = _bResizeFont Then Exit Property
        _bResizeFont = value
        If Me.DesignMode Then Exit Property
        If m_ParentForm Is Nothing OrElse Not _bCtrlResize Then Exit Property
        Refresh()
      End Set
    End Property

    ''' <summary>
    ''' Gets/Sets resizing method used by component.
    ''' Default is Advanced mode.
    ''' </summary>
    <Category("NetResize"), DefaultValue(GetType(ResizeModeEnum), "rmAdvanced"), Description("Gets/Sets resizing method used by component. Default is Advanced mode.")> _
    Public Property ResizeMode() As ResizeModeEnum
      Get
        Return _enResizeMode
      End Get
      Set(ByVal value As ResizeModeEnum)
        ' The new mode is read at the next Resize, where it decides whether redraw is suspended.
        _enResizeMode = value
      End Set
    End Property

    <Browsable(False), _
    Description("Gets/Ses the ISite of the Component. This property is for internal use only. Don't use this property.")> _
    Public Overrides Property Site() As System.ComponentModel.ISite
      Get
        Return MyBase.Site
      End Get
      Set(ByVal Value As System.ComponentModel.ISite)
        MyBase.Site = Value
        If Value IsNot Nothing Then
          ' On a design surface, the root component becomes the parent when it is a
          ' ContainerControl; if that assignment fails, the parent is left empty. Removing the
          ' site detaches the component.
          Dim oDesigner As IDesignerHost = TryCast(Value.GetService(GetType(IDesignerHost)), IDesignerHost)
          If oDesigner IsNot Nothing Then
            Dim oBaseComponent As IComponent = oDesigner.RootComponent
            If TypeOf oBaseComponent Is ContainerControl Then
              Try
                ParentControl = DirectCast(oBaseComponent, ContainerControl)
              Catch ex As Exception
                ParentControl = Nothing
              End Try
            End If
          End If
        Else
          ParentControl = Nothing
        End If
      End Set
    End Property

    ''' <summary>
    ''' Registers the resize settings of the properties of known controls
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadPropertySettings()
      ' These are built-in defaults per name. The arguments are horizontal, vertical, children and
      ' font resizing, and a later duplicate name overwrites an earlier one.
      AddCustomProperty(ResourceStrings.GetString(2435), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2494), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2551), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2610), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2661), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2722), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2789), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2858), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(2925), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(2986), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3047), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3104), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3169), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3230), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3305), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3370), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3427), True, True, True, False)
      AddCustomProperty(ResourceStrings.GetString(3514), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(3531), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(3578), False, False, True, True)
      AddCustomProperty(ResourceStrings.GetString(3639), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(3702), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(3779), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(3852), False, False, True, True)
      AddCustomProperty(ResourceStrings.GetString(3939), False, False, True, True)
      AddCustomProperty(ResourceStrings.GetString(4026), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(4069), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(4116), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(4163), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4238), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(4301), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4368), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4431), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4510), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4579), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4664), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4729), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4818), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4883), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(4956), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5019), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5090), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5169), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5242), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5311), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5374), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5449), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5522), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5585), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5660), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5751), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(5818), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5891), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(5972), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6037), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6122), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6209), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6280), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6355), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6422), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6519), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6582), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6649), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6710), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6789), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6854), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(6923), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(6992), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7075), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7142), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7213), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7292), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7365), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7428), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7491), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7554), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7625), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7702), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7781), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(7864), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(7931), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8016), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8075), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8116), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8169), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8220), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8277), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8330), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8381), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8440), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8491), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8558), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(8665), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8748), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8837), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8902), False, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(8983), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9054), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9129), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9184), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9267), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9332), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9403), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(9484), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9547), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(9616), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9685), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(9760), True, True, False, True)
      AddCustomProperty(ResourceStrings.GetString(9837), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9908), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(9981), True, True, False, False)
      AddCustomProperty(ResourceStrings.GetString(10054), False, True, True, True)
    End Sub

    ''' <summary>
    ''' Each of these reads one option of the settings registered for a type name. A name without
    ''' settings is allowed.
    ''' </summary>
    Friend Function IsPropertyHorzResizeAllowed(ByVal sPropertyName As String) As Boolean
      Dim oSettings = GetCustomPropertySettings(sPropertyName)
      Return oSettings Is Nothing OrElse oSettings.ResizeControlHorz
    End Function

    Friend Function IsPropertyVertResizeAllowed(ByVal sPropertyName As String) As Boolean
      Dim oSettings = GetCustomPropertySettings(sPropertyName)
      Return oSettings Is Nothing OrElse oSettings.ResizeControlVert
    End Function

    Friend Function IsPropertyFontResizeAllowed(ByVal sPropertyName As String) As Boolean
      Dim oSettings = GetCustomPropertySettings(sPropertyName)
      Return oSettings Is Nothing OrElse oSettings.ResizeFont
    End Function

    Friend Function IsPropertyChildrenResizeAllowed(ByVal sPropertyName As String) As Boolean
      Dim oSettings = GetCustomPropertySettings(sPropertyName)
      Return oSettings Is Nothing OrElse oSettings.ResizeChildren
    End Function

    Private Function GetCustomPropertySettings(ByVal sPropertyName As String) As OptionSet

      ' An exact name wins. Otherwise, dotted prefixes are tried from longest to shortest with a
      ' resource suffix appended: for A.B.C, A.B is tried first, then A. No match returns Nothing,
      ' which the IsProperty*Allowed functions treat as allowed.
      If _dicCustomCtrlProperties.ContainsKey(sPropertyName) Then
        Return _dicCustomCtrlProperties(sPropertyName)
      End If

      While True
        Dim iDot = sPropertyName.LastIndexOf("."c)
        If iDot = -1 Then Exit While
        sPropertyName = sPropertyName.Substring(0, iDot)
        Dim key As String = sPropertyName & ResourceStrings.GetString(10165)
        If _dicCustomCtrlProperties.ContainsKey(key) Then
          Return _dicCustomCtrlProperties(key)
        End If
      End While

      Return Nothing
    End Function

    Private Sub AddCustomProperty(ByVal sPropertyName As String, ByVal bResizeControlHorz As Boolean, ByVal bResizeControlVert As Boolean, ByVal bResizeChildren As Boolean, ByVal bResizeFont As Boolean)

      ' Registering a name again overwrites all four of its options.
      If _dicCustomCtrlProperties.ContainsKey(sPropertyName) Then
        Dim oSettings = _dicCustomCtrlProperties(sPropertyName)
        oSettings.ResizeControlHorz = bResizeControlHorz
        oSettings.ResizeControlVert = bResizeControlVert
        oSettings.ResizeChildren = bResizeChildren
        oSettings.ResizeFont = bResizeFont
        oSettings = Nothing
      Else
        _dicCustomCtrlProperties.Add(sPropertyName, _
                                     New OptionSet _
                                     (bResizeControlHorz, _
                                      bResizeControlVert, _
                                      bResizeChildren, _
                                      bResizeFont))
      End If
    End Sub

  End Class
End Namespace
