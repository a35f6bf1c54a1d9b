' Lets the user step a font scale percent between 0 and 100, writes it into _resizer, and redraws
' a sample panel at the resulting size next to an unscaled one. Load reads the starting percent
' and starts HoldTimer. Each Up or Down click moves CurrScale by one, and while the left mouse
' button is held the mouse-down flags make every timer tick repeat that click. DisplayUpDw is the
' shared step: it sets button enablement, optionally writes the percent back, rescales
' ResizePanel's font and refreshes the label and panels. Pressing the left button on the form
' itself drags the window.
Imports System.Drawing.Drawing2D


Namespace App.Dialogs
''' <summary>
''' Font scale dialog for NetResize library
''' </summary>
Friend Class FontSizeDialog
    ''' <summary>
    ''' The caller sets this before the form loads; while it is Nothing both buttons stay disabled
    ''' and no font is rescaled.
    ''' </summary>
    Friend _resizer As Brarevia.NetResize.NetResize = Nothing
    Private Const MinBar As Integer = 0
    Private Const MaxBar As Integer = 100
    Private Const StepBar As Integer = 1
    ''' <summary>
    ''' Kept within MinBar..MaxBar by the click handlers, so the label always shows a value from 0%
    ''' to 100%.
    ''' </summary>
    Private CurrScale As Integer = MaxBar
    ''' <summary>
    ''' The mouse handlers set at most one of these two flags at a time, and each HoldTimer tick
    ''' reads them.
    ''' </summary>
    Private isDownDw As Boolean = False
    Private isDownUp As Boolean = False
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' Class Constructor
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub CmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    Private Sub CmdUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click

        'Manage background bar for font scale percent
        CurrScale = CurrScale + StepBar
        ' Example: at 100 a click gives 101, which is clamped back to 100, so held repeats at the
        ' top change nothing.
        If (CurrScale > MaxBar) Then
            CurrScale = MaxBar
        End If
        DisplayUpDw(True)

    End Sub

    Private Sub CmdDw_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownButton.Click

        'Manage background bar for font scale percent
        CurrScale = CurrScale - StepBar
        ' At 0 a click gives -1, which is clamped back to 0.
        If (CurrScale < MinBar) Then
            CurrScale = MinBar
        End If
        DisplayUpDw(True)

    End Sub

    ''' <summary>
    ''' Stopping the timer here keeps ticks from firing the click handlers after the dialog has
    ''' closed.
    ''' </summary>
    Private Sub NetResizeTextDialog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'Stop the Timer Down/Up
        HoldTimer.Enabled = False

    End Sub

    Private Sub NetResizeTextDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Initialize Current scale
        If _resizer IsNot Nothing Then
            ' The dialog opens at the resizer's current percent rather than at the default of 100.
            CurrScale = _resizer.FontScalePercent
        End If

        'Display the current Up/Dw scale
        DisplayUpDw(False)

        'Start the Timer Down/Up
        HoldTimer.Enabled = True

    End Sub

    Private Sub DisplayUpDw(ByVal ApplyFontScale As Boolean)

        If _resizer IsNot Nothing Then

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Can we enable Up/Down buttons
            If ((_resizer.CurrentRatioFont = 1.0F) AndAlso (CurrScale = MaxBar)) Then
                ' A ratio of exactly 1.0 together with 100% disables both buttons.
                UpButton.Enabled = False
                DownButton.Enabled = False
            Else
                ' Otherwise each button is disabled only at its own end: Up at 100, Down at 0.
                UpButton.Enabled = (Not (CurrScale = MaxBar))
                DownButton.Enabled = (Not (CurrScale = MinBar))
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Set the font scale value
            If ApplyFontScale Then
                ' Load passes False, so opening the dialog never writes the percent back to the
                ' resizer.
                _resizer.FontScalePercent = CurrScale
            End If

            ' The unscaled panel's size is scaled by the resizer's current ratio, and ResizePanel
            ' gets a font of that size. A Nothing result keeps the old font.
            Dim CurrNormSize As Single = _resizer.ScaleFontSize(NormalPanel.Font.Size, _resizer.CurrentRatioFont)
            Dim CurrResize As Font = _resizer.ScaleFont(ResizePanel.Font, CurrNormSize)
            If CurrResize IsNot Nothing Then
                ResizePanel.Font = CurrResize
            End If

        Else

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Can we enable Up/Down buttons
            UpButton.Enabled = False
            DownButton.Enabled = False

        End If

        'Show Scale value
        ScaleLabel.Text = CurrScale.ToString & "%"

        ' Update paints any pending invalid area now, so each held-button step shows without
        ' waiting for the message queue.
        ScaleLabel.Update()
        NormalPanel.Update()
        ResizePanel.Update()

    End Sub

    Private Sub DrawStringText(ByVal Labl As Panel, ByVal e As Graphics)

        'normalize bounding rectangle
        Dim r As Rectangle = Labl.ClientRectangle
        Dim bounds As New Rectangle(r.Location, Labl.ClientRectangle.Size)
        ' Inflate takes horizontal then vertical amounts, so the left padding trims the left and
        ' right edges and the right padding trims the top and bottom.
        bounds.Inflate(-Me.Padding.Left, -Me.Padding.Right)

        'define centered formatting
        Using sf As New StringFormat(StringFormat.GenericTypographic)
            sf.Alignment = StringAlignment.Center
            ' Text stays on one line and is centered both ways inside the trimmed bounds.
            sf.FormatFlags = StringFormatFlags.NoWrap
            sf.LineAlignment = StringAlignment.Center
            sf.Trimming = StringTrimming.Word

            Using brush As New SolidBrush(Labl.ForeColor)
                'draw string in label
                e.DrawString(Labl.Text, Labl.Font, brush, bounds, sf)
            End Using
        End Using

    End Sub

    Private Sub lblNormal_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles NormalPanel.Paint

        DrawStringText(NormalPanel, e.Graphics)

    End Sub

    Private Sub lblResize_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ResizePanel.Paint

        DrawStringText(ResizePanel, e.Graphics)

    End Sub

    Private Sub CmdUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UpButton.MouseDown

        ' Only the left button arms the repeat, and pressing one button clears the other's flag.
        isDownUp = (e.Button = Windows.Forms.MouseButtons.Left)
        isDownDw = False

    End Sub

    Private Sub CmdUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UpButton.MouseUp

        isDownUp = False
        isDownDw = False

    End Sub

    Private Sub CmdDw_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DownButton.MouseDown

        isDownDw = (e.Button = Windows.Forms.MouseButtons.Left)
        isDownUp = False

    End Sub

    Private Sub CmdDw_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DownButton.MouseUp

        isDownUp = False
        isDownDw = False

    End Sub

    Private Sub TimerUpDw_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoldTimer.Tick

        ' Up is checked first, but the MouseDown handlers already keep both flags from being true
        ' together.
        If isDownUp = True Then
            CmdUp_Click(UpButton, EventArgs.Empty)
        Else
            If isDownDw = True Then
                CmdDw_Click(DownButton, EventArgs.Empty)
            End If
        End If

    End Sub

    Private Sub NetResizeTextDialog_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Releasing capture and then sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows
            ' treat the press as a press on the title bar, which starts a window move.
            WindowNative.ReleaseCapture()
            WindowNative.SendMessage(Me.Handle, WM_NCLBUTTONDOWN, CType(HTCAPTION, IntPtr), IntPtr.Zero)
        End If

    End Sub

End Class
End Namespace
