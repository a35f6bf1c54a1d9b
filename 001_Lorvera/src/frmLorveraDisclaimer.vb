''' <summary>
''' Shown by Module1.Main before the main window: the disclaimer, and a button that closes it.
''' </summary>
Friend Class frmLorveraDisclaimer
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDisclaimer As System.Windows.Forms.Label
    Friend WithEvents cmdAccept As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblDisclaimer = New System.Windows.Forms.Label()
        Me.cmdAccept = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.Location = New System.Drawing.Point(12, 12)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.Size = New System.Drawing.Size(416, 120)
        Me.lblDisclaimer.Text = "DISCLAIMER" & vbCrLf & vbCrLf & _
            "The Lorvera thruster is a powered linear device. Use it at your own risk, keep clear " & _
            "of its stroke while it moves, and keep the palm switch within reach to stop the motion " & _
            "at any time. Check power and cable before you connect."
        '
        'cmdAccept
        '
        Me.cmdAccept.Location = New System.Drawing.Point(176, 140)
        Me.cmdAccept.Name = "cmdAccept"
        Me.cmdAccept.Size = New System.Drawing.Size(88, 28)
        Me.cmdAccept.Text = "I AGREE"
        '
        'frmLorveraDisclaimer
        '
        Me.AcceptButton = Me.cmdAccept
        Me.ClientSize = New System.Drawing.Size(440, 180)
        Me.Controls.Add(Me.lblDisclaimer)
        Me.Controls.Add(Me.cmdAccept)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLorveraDisclaimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lorvera"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Pressing Enter also triggers this, because the form's AcceptButton is cmdAccept; closing the
    ''' form is its only action.
    ''' </summary>
    Private Sub cmdAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccept.Click
        Me.Close()
    End Sub
End Class
