' Keeps the state a Brarevia.NetResize.NetResize resizer needs for one control: the bounds, font
' sizes and nested item bounds the control had before scaling. SetControlAndDependencies and
' TrackControlBounds record this state at construction, and again when the host is moved, resized
' or refonted outside a resize. Handlers on the host pass added and removed children to the
' resizer. When the host is a TextBox, handlers on that box recompute its text margins or
' formatting rectangle through Win32 edit messages in UpdateEditBoxLayout. ReformatTextbox turns a
' single-line, non-password box into a multiline one of the same height, and SaveSelectionState
' must run before RestoreSelectionState to bring a list control's selection back.
Namespace App.Dialogs
Partial Friend Class TextBoxAutoResizer

  ''' <summary>
  ''' The control whose events are followed; reassigning it in SetControlAndDependencies moves every
  ''' HostControl handler to the new control.
  ''' </summary>
  Friend WithEvents HostControl As Control
  Friend _originalClientArea As Rectangle
  Friend _textBoxBounds As Rectangle
  Friend _fontSize As Single
  Friend _columnHeaderFontSize As Single
  Friend _cellFontSize As Single
  Friend _rowHeaderFontSize As Single
  Friend _originalHeight As Integer
  Friend _originalSize As Size
  Friend _originalLeft As Integer
  Friend _originalLocation As Point
  ''' <summary>
  ''' Filled by TrackControlBounds only when the host exposes the collection property, one entry per
  ''' item in enumeration order; otherwise it keeps whatever value it had before.
  ''' </summary>
  Friend _bindings As List(Of ControlBinding)
  Friend _originalTop As Integer
  Friend _originalWidth As Integer
  Friend _resizeLocation As Boolean = True
  Friend _resizeSize As Boolean = True
  Friend _resizeChildren As Boolean = True
  Friend _resizeFont As Boolean = True
  ''' <summary>
  ''' When True, Enter is not swallowed, WordWrap is left alone and the multiline layout uses the
  ''' full rectangle instead of a vertically centred one.
  ''' </summary>
  Friend _allowMultiline As Boolean = False
  Friend _hasShapes As Boolean = False
  Friend _suspended As Boolean = False

  ''' <summary>
  ''' Nothing unless the host is a TextBox, so the m_TextBox handlers below fire only for TextBox
  ''' hosts.
  ''' </summary>
  Private WithEvents m_TextBox As TextBox
  Private m_NetResize As Brarevia.NetResize.NetResize
  Private m_SelectedItemText As String = String.Empty
  ''' <summary>
  ''' -1 means no selection, so restoring before any save clears the selection of a list host.
  ''' </summary>
  Private m_SelectedIndex As Integer = -1
  Private m_SelectionStart As Integer = 0
  Private m_SelectionLength As Integer = 0
  Private m_IsListBasedControl As Boolean = False
  ''' <summary>
  ''' Re-entrancy guard for ReformatTextbox, whose own Multiline change raises MultilineChanged
  ''' again.
  ''' </summary>
  Private m_FixingTextbox As Boolean = False

  ''' <summary>
  ''' All recording happens in SetControlAndDependencies, so a new instance and a later re-bind
  ''' start from the same state.
  ''' </summary>
  Sub New(ByVal parent As Brarevia.NetResize.NetResize, ByVal control As Control)
    MyBase.new()
    Me.SetControlAndDependencies(parent, control)
  End Sub

  ''' <summary>
  ''' Linear search by reference identity, not equality; returns Nothing when no bindings were
  ''' recorded or no binding targets the object.
  ''' </summary>
  Public Function FindBinding(ByVal reference As Object) As ControlBinding
    If Me._bindings IsNot Nothing Then
      For Each item In Me._bindings
        If item.Target Is reference Then
          Return item
        End If

      Next
    End If

    Return Nothing
  End Function

  ''' <summary>
  ''' ReformatTextbox switches a box to multiline only when this returns True, so any box with a
  ''' password character, custom or system, stays single-line.
  ''' </summary>
  Private Function CanApplyTextboxFix() As Boolean
    If Not Me.m_TextBox.PasswordChar.Equals(Char.MinValue) OrElse Me.m_TextBox.UseSystemPasswordChar Then
      Return False
    End If

    Return True
  End Function

  ''' <summary>
  ''' While the resizer has no parent form, every client size change is taken as the new original
  ''' state, because nothing is being scaled yet.
  ''' </summary>
  Private Sub HostControl_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HostControl.ClientSizeChanged
    If m_NetResize IsNot Nothing Then
      If Not m_NetResize.IsTornDown Then
        If m_NetResize.ParentForm Is Nothing Then
          Me.SetControlAndDependencies(m_NetResize, Me.HostControl)
        End If
      End If
    End If
  End Sub

  Private Sub HostControl_ControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs) Handles HostControl.ControlAdded
    If m_NetResize IsNot Nothing Then
      If Not m_NetResize.IsDisposed Then
        ' A newly added child is scaled only when this check passes and ResizeChildren is on.
        If WindowNative.IsChildrenResizeAllowed(m_NetResize, Me.HostControl) AndAlso Me._resizeChildren Then
          m_NetResize.ResizeAddedControl(e.Control)
        End If

      End If

    End If

  End Sub

  ''' <summary>
  ''' Lets the resizer drop whatever it holds for a child that has left the host, so it no longer
  ''' scales it.
  ''' </summary>
  Private Sub HostControl_ControlRemoved(ByVal sender As Object, ByVal e As ControlEventArgs) Handles HostControl.ControlRemoved
    If m_NetResize IsNot Nothing Then
      If Not m_NetResize.IsDisposed Then
        m_NetResize.ForgetControlResize(e.Control)
      End If

    End If

  End Sub

  ''' <summary>
  ''' A control with no font records 0 rather than keeping the previous size.
  ''' </summary>
  Private Sub TrackFontSize(ByVal c As Control)
    'Keeps track of our font size

    If c.Font IsNot Nothing Then
      Me._fontSize = c.Font.Size
    Else
      Me._fontSize = 0
    End If
  End Sub

  ''' <summary>
  ''' Only ComboBox and ListBox hosts (CheckedListBox derives from ListBox) are saved; other hosts
  ''' leave the stored values unchanged.
  ''' </summary>
  Public Sub SaveSelectionState()
    If Me.m_IsListBasedControl Then
      If TypeOf Me.HostControl Is ComboBox Then
        With DirectCast(Me.HostControl, ComboBox)
          Me.m_SelectedItemText = .Text
          Me.m_SelectionStart = .SelectionStart
          Me.m_SelectionLength = .SelectionLength
          Me.m_SelectedIndex = .SelectedIndex
        End With
      ElseIf TypeOf Me.HostControl Is ListBox Then
        With DirectCast(Me.HostControl, ListBox)
          Me.m_SelectedIndex = .SelectedIndex
        End With
      ElseIf TypeOf Me.HostControl Is CheckedListBox Then
        With DirectCast(Me.HostControl, CheckedListBox)
          Me.m_SelectedIndex = .SelectedIndex
        End With
      End If
    End If
  End Sub

  ''' <summary>
  ''' Each property is written only when it differs, so unchanged selections raise no change events.
  ''' For a ComboBox the index is set first, because setting it replaces Text, and the saved text
  ''' and caret range are reapplied after it.
  ''' </summary>
  Public Sub RestoreSelectionState()
    If Me.m_IsListBasedControl Then
      If TypeOf Me.HostControl Is ComboBox Then
        With DirectCast(Me.HostControl, ComboBox)
          Try
            If .SelectedIndex <> Me.m_SelectedIndex Then
              .SelectedIndex = Me.m_SelectedIndex
            End If
            ' A DropDownList ComboBox has no editable text, so only its index is restored.
            If .DropDownStyle <> ComboBoxStyle.DropDownList Then
              If .Text <> Me.m_SelectedItemText Then
                .Text = Me.m_SelectedItemText
              End If
              ' With a saved start of 3 and length 2, characters 3 and 4 are selected again; an
              ' empty text is skipped so there is nothing to select into.
              If Me.m_SelectionStart > -1 AndAlso (Me.m_SelectionStart + Me.m_SelectionLength) > -1 Then
                If .Text <> String.Empty Then
                  .Select(Me.m_SelectionStart, Me.m_SelectionLength)
                End If

              End If
            End If
          Finally
          End Try
        End With
      ElseIf TypeOf Me.HostControl Is ListBox Then
        With DirectCast(Me.HostControl, ListBox)
          If .SelectedIndex <> Me.m_SelectedIndex Then
            .SelectedIndex = Me.m_SelectedIndex
          End If
        End With
      ElseIf TypeOf Me.HostControl Is CheckedListBox Then
        With DirectCast(Me.HostControl, CheckedListBox)
          If .SelectedIndex <> Me.m_SelectedIndex Then
            .SelectedIndex = Me.m_SelectedIndex
          End If
        End With
      End If
    End If
  End Sub

  ''' <summary>
  ''' Children docked inside the box take horizontal room from the text, so any add or remove
  ''' recomputes the margins or rectangle.
  ''' </summary>
  Private Sub m_TextBox_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles m_TextBox.ControlAdded
    If Me.m_NetResize IsNot Nothing Then
      If Not Me.m_NetResize.IsTornDown Then
        If sender Is Me.m_TextBox Then
          If Not Me.m_TextBox.IsDisposed Then
            If Not Me.m_TextBox.Disposing Then
              Me.UpdateEditBoxLayout()
            End If

          End If
        End If
      End If
    End If
  End Sub

  Private Sub m_TextBox_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles m_TextBox.ControlRemoved
    If Me.m_NetResize IsNot Nothing Then
      If Not Me.m_NetResize.IsTornDown Then
        If sender Is Me.m_TextBox Then
          If Not Me.m_TextBox.IsDisposed Then
            If Not Me.m_TextBox.Disposing Then
              Me.UpdateEditBoxLayout()
            End If

          End If
        End If

      End If
    End If
  End Sub

  ''' <summary>
  ''' Runs only for a multiline TextBox host with no scroll bars, the layout ReformatTextbox
  ''' produces from a single-line box.
  ''' </summary>
  Private Sub m_TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles m_TextBox.KeyDown
    If Me.m_NetResize IsNot Nothing Then
      If Not Me.m_NetResize.IsTornDown Then
        If sender Is Me.m_TextBox Then
          If Me.m_TextBox.Multiline Then
            If Me.m_TextBox.ScrollBars = ScrollBars.None Then
              If Not Me.m_TextBox.IsDisposed Then
                If Not Me.m_TextBox.Disposing Then
                  ' Without scroll bars or multiline text allowed, a multiline box is being shown
                  ' as a single line, so a plain Enter is swallowed to keep it to one line.
                  ' Alt+Enter and Shift+Enter still pass through.
                  If Not Me._allowMultiline Then
                    If Not e.Alt Then
                      If Not e.Shift Then
                        If e.KeyCode = Keys.Enter Then
                          e.SuppressKeyPress = True
                          e.Handled = True
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
      End If

    End If
  End Sub

  ''' <summary>
  ''' Handled only while visible; a hidden box is laid out later through VisibleChanged.
  ''' </summary>
  Private Sub m_TextBox_MultilineChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TextBox.MultilineChanged
    If Me.m_NetResize IsNot Nothing Then
      If Not Me.m_NetResize.IsTornDown Then
        If sender Is Me.m_TextBox Then
          If Me.m_TextBox.Visible Then
            If Not Me.m_TextBox.IsDisposed Then
              If Not Me.m_TextBox.Disposing Then
                Me.ReformatTextbox()
              End If

            End If
          End If
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' UpdateEditBoxLayout does nothing for a hidden box, so showing the box is when the deferred
  ''' layout is applied.
  ''' </summary>
  Private Sub m_TextBox_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TextBox.VisibleChanged
    If Me.m_NetResize IsNot Nothing Then
      If Not Me.m_NetResize.IsTornDown Then
        If sender Is Me.m_TextBox Then
          If Not Me.m_TextBox.IsDisposed Then
            If Not Me.m_TextBox.Disposing Then
              Me.UpdateEditBoxLayout()
            End If
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' The guard flag is always cleared at the end, even when a check fails partway, so later calls
  ''' are not blocked.
  ''' </summary>
  Private Sub ReformatTextbox()
    If Not Me.m_FixingTextbox Then
      Me.m_FixingTextbox = True
      If Me.m_NetResize IsNot Nothing Then
        If Not Me.m_NetResize.IsTornDown Then
          If Me.m_TextBox IsNot Nothing Then
            If Not Me.m_TextBox.IsDisposed Then
              If Not Me.m_TextBox.Disposing Then
                ' Handle and visibility are read before Multiline is changed, because that change
                ' can alter both.
                Dim hasHandle As Boolean = Me.m_TextBox.IsHandleCreated
                Dim isVisible As Boolean = Me.m_TextBox.Visible
                If Not Me.m_TextBox.Multiline Then
                  If Me.CanApplyTextboxFix() Then
                    If Not Me.m_TextBox.Multiline Then
                      ' Switching to multiline lets the height differ from the font-based
                      ' single-line height, so the old height is written back to keep the box's
                      ' size on screen.
                      Dim currentHeight As Integer = Me.m_TextBox.Height
                      Me.m_TextBox.Multiline = True
                      If Me.m_TextBox.Height <> currentHeight Then
                        Me.m_TextBox.Height = currentHeight
                      End If
                    End If
                  End If

                End If
                If Me.m_TextBox.Multiline AndAlso Not hasHandle AndAlso Not isVisible AndAlso Not Me._allowMultiline Then
                  If Me.m_TextBox.ScrollBars = ScrollBars.None Then
                    'Set the WordWrap = False so no horizontal scroll bar is added
                    If Me.m_TextBox.WordWrap Then
                      Me.m_TextBox.WordWrap = False
                    End If
                  End If
                End If
                ' Called whether or not the box was converted, so margins and rectangle always
                ' match the current mode.
                Me.UpdateEditBoxLayout()
              End If

            End If

          End If

        End If

      End If
      Me.m_FixingTextbox = False
    End If
  End Sub

  ''' <summary>
  ''' Needs a created handle and a visible box, because both the Win32 messages and the measured
  ''' client rectangle depend on them.
  ''' </summary>
  Friend Sub UpdateEditBoxLayout()

    If Me.m_TextBox IsNot Nothing Then
      If Me.m_TextBox.IsHandleCreated Then
        If Me.m_TextBox.Visible Then
          Const EM_SETMARGINS As Integer = &HD3
          Const EC_LEFTMARGIN As Integer = &H1
          Const EC_RIGHTMARGIN As Integer = &H2
          Const EM_GETMARGINS As Integer = &HD4
          Const EM_GETRECT As Integer = &HB2
          Const EM_SETRECT As Integer = &HB3
          Dim textBoxHandle As System.IntPtr = Me.m_TextBox.Handle
          Dim LeftAdjustment As Integer = 0
          Dim RightAdjustment As Integer = 0
          ' Visible children docked Left or Right add their widths, plus 2 pixels per side that
          ' has any. For example, one 20-pixel child docked Left gives a left adjustment of 22.
          If Me.m_TextBox.Controls.Count > 0 Then
            For Each child As Control In Me.m_TextBox.Controls
              If child.Visible Then
                If child.Dock = DockStyle.Left Then
                  LeftAdjustment += child.Width
                ElseIf child.Dock = DockStyle.Right Then
                  RightAdjustment += child.Width
                End If
              End If
            Next
            If LeftAdjustment > 0 Then
              LeftAdjustment += 2
            End If
            If RightAdjustment > 0 Then
              RightAdjustment += 2
            End If
          End If

          If Me.m_TextBox.Multiline = False Then
            Dim ret As Integer
            Dim mLong As Integer
            ' A wParam of 0xFFFF (EC_USEFONTINFO) first resets the margins to the font's defaults.
            ' EM_GETMARGINS then returns the left margin in the low word and the right margin in
            ' the high word, and these are added to the child widths.
            WindowNative.SendMessage(textBoxHandle, EM_SETMARGINS, New IntPtr(&HFFFF), IntPtr.Zero)
            ret = WindowNative.SendMessage(Me.m_TextBox.Handle, EM_GETMARGINS, IntPtr.Zero, IntPtr.Zero)
            LeftAdjustment = LeftAdjustment + (ret And WindowNative.LowWordMask)
            RightAdjustment = RightAdjustment + (ret >> 16 And WindowNative.LowWordMask)

            Dim flags As Integer = 0
            mLong = 0
            If LeftAdjustment > 0 OrElse RightAdjustment > 0 Then
              If LeftAdjustment > 0 Then flags = flags Or EC_LEFTMARGIN
              If RightAdjustment > 0 Then flags = flags Or EC_RIGHTMARGIN
              ' With a left total of 23 and a right total of 1, both flags are set and the message
              ' carries (1 << 16) Or 23, the right margin in the high word.
              mLong = (RightAdjustment << 16) Or (LeftAdjustment And WindowNative.LowWordMask)
            Else
              ' With no adjustment on either side, the font-based default margins are requested
              ' again.
              flags = &HFFFF
            End If
            ret = WindowNative.SendMessage(textBoxHandle, EM_SETMARGINS, New IntPtr(flags), New IntPtr(mLong))

          Else
            ' Multiline boxes ignore margins for this purpose, so the formatting rectangle is
            ' narrowed instead. A 100-pixel client width with a 22-pixel left adjustment becomes X
            ' 22, width 78.
            Dim mRectangle As Rectangle = Me.m_TextBox.ClientRectangle
            If LeftAdjustment > 0 Then
              mRectangle.X += LeftAdjustment
              If mRectangle.Width > LeftAdjustment Then
                mRectangle.Width -= LeftAdjustment
              Else
                'If we let the width be 0 or negative the IME mode monitor will throw an error, keeping it as 1 prevents this errors without 
                'any perceptive change
                mRectangle.Width = 1
              End If
            End If
            If RightAdjustment > 0 Then
              If mRectangle.Width > RightAdjustment Then
                mRectangle.Width -= RightAdjustment
              Else
                mRectangle.Width = 1
              End If
            End If

            If Me.m_TextBox.ScrollBars <> ScrollBars.None OrElse Me._allowMultiline Then
              'If the textbox's multiline property is set to true
              'and its scrollbars are set to anything other than none
              'you have to use EM_SETRECT, not EM_SETRECTNP
              'to set the client area of the textbox.
              Dim mRectangleClass As New WindowNative.NativeRect(mRectangle)
              WindowNative.SendMessageRef(textBoxHandle, EM_SETRECT, IntPtr.Zero, mRectangleClass)

            Else
              Dim rect As New WindowNative.NativeRect
              Dim mRectangleNoBounds As New WindowNative.NativeRect
              Dim textHeight As Integer
              WindowNative.SendMessageRef(textBoxHandle, EM_GETRECT, IntPtr.Zero, rect)

              ' The height of one line of text in the box's font is rounded up to an even number,
              ' so that halving it splits evenly.
              textHeight = TextRenderer.MeasureText("w", Me.m_TextBox.Font, mRectangle.Size, TextFormatFlags.TextBoxControl).Height
              If textHeight Mod 2 > 0 Then
                textHeight += 1
              End If
              ' Centres one text line vertically. A 30-pixel client height with a 15-pixel text
              ' height (rounded to 16) gives Top 7 and Bottom 23, inset 1 pixel at each side.
              mRectangleNoBounds.Top = mRectangle.Height \ 2 - textHeight \ 2
              mRectangleNoBounds.Bottom = mRectangleNoBounds.Top + textHeight
              mRectangleNoBounds.Left = mRectangle.Left + 1
              mRectangleNoBounds.Right = mRectangle.Right - 1
              ' The rectangle is sent only when it differs from the current one, because setting
              ' it makes the control redraw.
              If Not rect.HasSameBounds(mRectangleNoBounds) Then
                WindowNative.SendMessageRef(textBoxHandle, EM_SETRECT, IntPtr.Zero, mRectangleNoBounds)
              End If
            End If
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Font changes made by the resizer during a resize are skipped, so the scaled size does not
  ''' replace the recorded original.
  ''' </summary>
  Private Sub HostControl_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HostControl.FontChanged
    If sender Is Me.HostControl Then
      If Not Me.HostControl.IsDisposed Then
        If Not Me.HostControl.Disposing AndAlso m_NetResize IsNot Nothing AndAlso Not m_NetResize.IsTornDown Then
          If m_NetResize.ParentForm Is Nothing OrElse Not m_NetResize.IsResizing Then
            Me.TrackFontSize(Me.HostControl)
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Moves made by the resizer itself during a resize are skipped, so the scaled position does not
  ''' become the new original.
  ''' </summary>
  Private Sub HostControl_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HostControl.LocationChanged
    If sender Is Me.HostControl Then
      If Not Me.HostControl.IsDisposed Then
        If Not Me.HostControl.Disposing AndAlso m_NetResize IsNot Nothing Then
          If Not m_NetResize.IsTornDown Then
            If m_NetResize.ParentForm Is Nothing OrElse Not m_NetResize.IsResizing Then
              Me.TrackControlBounds(m_NetResize, Me.HostControl)
            End If
          End If

        End If

      End If

    End If

  End Sub

  ''' <summary>
  ''' As with moves, only size changes made outside a resize by the parent form are recorded as
  ''' originals.
  ''' </summary>
  Private Sub HostControl_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HostControl.SizeChanged
    If sender Is Me.HostControl Then
      If Not Me.HostControl.IsDisposed Then
        If Not Me.HostControl.Disposing AndAlso m_NetResize IsNot Nothing Then
          If Not m_NetResize.IsTornDown Then
            If m_NetResize.ParentForm Is Nothing OrElse Not m_NetResize.IsResizing Then
              Me.TrackControlBounds(m_NetResize, Me.HostControl)
            End If
          End If

        End If

      End If

    End If

  End Sub

  ''' <summary>
  ''' Records the resizer and the host control with what the resize reads of it. The WithEvents
  ''' fields are set here, so the Handles routines above follow the host and its TextBox.
  ''' </summary>
  Friend Sub SetControlAndDependencies(ByVal parent As Brarevia.NetResize.NetResize, ByVal control As Control)
    ' Assigning the WithEvents fields detaches the handlers from any previous host or TextBox and
    ' attaches them to the new ones.
    Me.m_NetResize = parent
    Me.HostControl = control
    Me.m_TextBox = TryCast(control, TextBox)
    ' CheckedListBox derives from ListBox, so it is counted as list-based here too.
    Me.m_IsListBasedControl = TypeOf control Is ComboBox OrElse TypeOf control Is ListBox
    Me.TrackFontSize(control)
    Me.TrackControlBounds(parent, control)
  End Sub

  ''' <summary>
  ''' Stores the left, top, width and height, the free client area the children are scaled
  ''' against, a TabControl's item size and padding, a DataGridView's font sizes, and the bounds of
  ''' each item of a host that has a Shapes collection.
  ''' </summary>
  Friend Sub TrackControlBounds(ByVal parent As Brarevia.NetResize.NetResize, ByVal control As Control)
    Me._originalLeft = control.Left
    Me._originalTop = control.Top
    Me._originalWidth = control.Width
    Me._originalHeight = control.Height
    Me._originalLocation = control.Location
    Me._originalSize = control.Size
    ' The resizer decides which part of the client rectangle counts as free; that area is what the
    ' children are scaled against.
    Me._originalClientArea = parent.GetFreeClientArea(control, control.ClientRectangle)
    If TypeOf control Is TabControl Then
      With DirectCast(control, TabControl)
        ' For a TabControl these two fields hold ItemSize and Padding, replacing the size and
        ' location recorded just above.
        Me._originalSize = .ItemSize
        Me._originalLocation = New Point(.Padding.X, .Padding.Y)
      End With
    ElseIf TypeOf control Is DataGridView Then
      With DirectCast(control, DataGridView)
        ' Assumes every default style has a font; only the sizes are kept, not the font objects.
        Me._cellFontSize = .DefaultCellStyle.Font.Size
        Me._columnHeaderFontSize = .ColumnHeadersDefaultCellStyle.Font.Size
        Me._rowHeaderFontSize = .RowHeadersDefaultCellStyle.Font.Size
      End With
    End If
    ' The property is found through reflection on the runtime type, so any control type that has
    ' it is handled the same way.
    Me._hasShapes = control.GetType().GetProperty(ResourceStrings.GetString(96)) IsNot Nothing
    If Me._hasShapes Then
      ' A fresh list on every call, so re-tracking replaces the old bindings instead of appending
      ' to them.
      Me._bindings = New List(Of ControlBinding)
      For Each item As Object In CType(CallByName(control, ResourceStrings.GetString(96), CallType.Get), IEnumerable)
        Dim binding As New ControlBinding
        binding.Target = item
        binding._targetObject = item
        ' Each item is read late-bound through CallByName and converted with CInt, so an item
        ' without these properties or with a non-numeric value throws here.
        binding._originalLeft = CInt(CallByName(item, ResourceStrings.GetString(240), CallType.Get))
        binding._originalTop = CInt(CallByName(item, ResourceStrings.GetString(249), CallType.Get))
        binding._originalWidth = CInt(CallByName(item, ResourceStrings.GetString(256), CallType.Get))
        binding._originalHeight = CInt(CallByName(item, ResourceStrings.GetString(267), CallType.Get))
        Me._bindings.Add(binding)
      Next
    End If
  End Sub

End Class
End Namespace
