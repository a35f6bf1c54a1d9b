Imports System.Runtime.InteropServices
Imports Brarevia.NetResize

Namespace App.Dialogs
<System.Security.SuppressUnmanagedCodeSecurity()> _
Friend Class WindowNative
    'constants
    Public Const GetRectMessage As Integer = 178
    Public Const SetRectMessage As Integer = 179
    Public Const SetRectNoPaintMessage As Integer = 180
    Public Const LeftMarginFlag As Integer = 1
    Public Const RightMarginFlag As Integer = 2
    Public Const LowWordMask As Integer = 65535
    Public Const SetMarginsMessage As Integer = 211
    Public Const GetMarginsMessage As Integer = 212
    Public Const RedrawErase As Integer = 4
    Public Const RedrawFrame As Integer = 1024
    Public Const RedrawInvalidate As Integer = 1
    Public Const RedrawAllChildren As Integer = 128
    Public Const RedrawUpdateNow As Integer = 256

    'RedrawWindow-Konstanten
    Public Const RedrawFlags As Integer = 1413
    Public Const SetRedrawMessage As Integer = 11
    Public Const ShowRestoreCommand As Integer = 9

    ''' <summary>
    ''' Redraws a Window with pure Win32
    ''' </summary>
    ''' <param name="hwnd">Handle auf das zu aktualisierende fenster</param>
    <DllImport("user32", EntryPoint:="RedrawWindow", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function RedrawWindow(ByVal hwnd As IntPtr, ByVal lprcUpdate As IntPtr, ByVal hrgnupdate As IntPtr, ByVal Flags As Integer) As Boolean
    End Function

    ''' <summary>
    ''' <para>SendMessage: Function to send messages to a given Handle</para>
    ''' </summary>
    ''' <param name="hWnd">Handle of the message recipient</param>
    ''' <param name="msg">Message to send</param>
    ''' <param name="wParam">First msg-Parameter</param>
    ''' <param name="lParam">Second msg Parameter</param>
    ''' <returns>message dependent: Msg result, success feedback or information</returns>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Int32
    End Function

    ''' <summary>
    ''' <para>SendMessage: Function to send messages to a given Handle</para>
    ''' </summary>
    ''' <param name="hWnd">Handle of the message recipient</param>
    ''' <param name="msg">Message to send</param>
    ''' <param name="wParam">First msg-Parameter</param>
    ''' <param name="lParam">Second msg Parameter. The needed data-object is a reference type here instead of IntPtr (that would be the case for SendMessage)!</param>
    ''' <returns>message dependent: Msg result, success feedback or information</returns>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SendMessageRef(ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wParam As IntPtr, ByRef lParam As NativeRect) As Int32
    End Function

    ''' <summary>
    ''' sets the visibility state of a window or control
    ''' </summary>
    ''' <param name="hWnd">Handle of the window/control</param>
    ''' <param name="nCmdShow">Command of the process that handles the visibility state</param>
    ''' <returns>Success of the action</returns>
    <DllImport("user32.dll", EntryPoint:="ShowWindow", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Int32) As Boolean
    End Function

    ''' <summary>
    ''' Provides the hWnd of the systems desktop window
    ''' </summary>
    ''' <returns>Handle to the systems desktop window</returns>
    <DllImport("user32", EntryPoint:="GetDesktopWindow", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function GetDesktopWindow() As IntPtr
    End Function

    'Releases the mouse capture
    <DllImport("user32", EntryPoint:="ReleaseCapture", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    'Props & Style
    '*************
    <DllImport("user32", EntryPoint:="SetProp", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetProp(ByVal hWnd As IntPtr, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpString As String, ByVal hData As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' <para>sets both low and high word of a long by two integers
    ''' that are going to be glued together, corresponds to the macro MAKELONG</para>
    ''' </summary>
    Public Shared Function MakeLong(ByVal wLow As Integer, ByVal wHigh As Integer) As Integer
        ' Shift binds tighter than And, and And tighter than Or, so this is (wHigh << 16) Or (wLow
        ' And 65535). Masking keeps a negative wLow from filling the high word. Example:
        ' MakeLong(3, 2) = 131072 Or 3 = 131075.
        Return wHigh << 16 Or wLow And LowWordMask
    End Function

    ''' <summary>
    ''' Gets the dpi setting of the system
    ''' </summary>
    Public Shared Function GetScreenDpi() As Integer

        'GETTING dpi
        '*********
        Using g As Graphics = Graphics.FromHwnd(GetDesktopWindow())
            If Not g Is Nothing Then
                ' CInt rounds the smaller of the horizontal and vertical DPI.
                Return CInt(Math.Min(g.DpiX, g.DpiY))
            Else
                ' 0 means no DPI was read, so callers must not use it as a divisor.
                Return 0
            End If
        End Using

    End Function

    ''' <summary>
    ''' Checks the type of a certain control against the settings of the resize component
    ''' </summary>
    Public Shared Function IsChildrenResizeAllowed(ByVal resizer As NetResize, ByVal ctrl As Control) As Boolean
        If Not ctrl Is Nothing Then
            ' The key is the full type name, including the namespace.
            Return resizer.IsPropertyChildrenResizeAllowed(ctrl.GetType.FullName)
        Else
            ' A Nothing control returns False without asking the component.
            Return False
        End If
    End Function

    ''' <summary>
    ''' Completely causes the given Form (or UserControl) to redraw itself
    ''' </summary>
    Public Shared Sub ForceRedraw(ByVal wndHandle As IntPtr)
        ' Passing null for both the rectangle and the region applies the flags to the whole
        ' window. The result is ignored, so a failed redraw is silent.
        RedrawWindow(wndHandle, IntPtr.Zero, IntPtr.Zero, RedrawFlags)
    End Sub

    ''' <summary>
    ''' Provides the MDI client control of a given Form
    ''' </summary>
    Public Shared Function FindMdiClient(ByVal frm As Form) As MdiClient
        If Not frm Is Nothing Then
            Dim p As Form = Nothing
            ' An MDI child searches its parent and a container searches itself. Any other form
            ' finds nothing.
            If frm.IsMdiChild Then
                p = frm.MdiParent
            ElseIf frm.IsMdiContainer Then
                p = frm
            End If
            If Not p Is Nothing Then
                ' Only direct children are searched, and the first MdiClient found is returned.
                For Each c As Control In p.Controls
                    If TypeOf c Is MdiClient Then
                        Return DirectCast(c, MdiClient)
                    End If
                Next
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Rounds a double value upward.
    ''' </summary>
    Public Shared Function CeilingToInt(ByVal DoubleValue As Double) As Integer
        Dim exact As Double = Math.Truncate(DoubleValue)
        If DoubleValue - exact > 0.0 Then
            exact += 1
        End If
        ' Example: 2.3 truncates to 2 and has a fraction, so it becomes 3. 4.0 stays 4, and -2.3
        ' truncates upward to -2 already. CInt throws OverflowException for NaN or for values
        ' outside the Integer range.
        Return CInt(exact)
    End Function

    'structs
    ''' <summary>
    ''' Win32-native RECT structure with Integer members
    ''' </summary>
    Public Structure NativeRect
        ''' <summary>
        ''' The field order must match the native RECT layout, because SendMessageRef passes this
        ''' structure by reference to native code.
        ''' </summary>
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer

        ''' <summary>
        ''' Rectangle.Right and Bottom are X + Width and Y + Height, the same exclusive edges that
        ''' RECT uses.
        ''' </summary>
        Public Sub New(ByVal r As Rectangle)
            Left = r.Left
            Top = r.Top
            Right = r.Right
            Bottom = r.Bottom
        End Sub

        ''' <summary>
        ''' Checks whether a RECT equals with an other RECT
        ''' </summary>
        Public Function HasSameBounds(ByVal r As NativeRect) As Boolean

            ' All four edges must match. Any single difference makes the result False.
            If Left <> r.Left OrElse Top <> r.Top OrElse Right <> r.Right OrElse Bottom <> r.Bottom Then
                'any difference in at least one value -> RECT's aren't equal
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' ToString()-override for more convenient use.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' This prints left, top, width and height, not right and bottom. Example: Left 10 and
            ' Right 110 print as "10   ...   100".
            Return Left.ToString & "   " & Top.ToString & "   " & (Right - Left).ToString & "   " & (Bottom - Top).ToString

        End Function
    End Structure

End Class
End Namespace
