Namespace App.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class AboutBox
    Inherits System.Windows.Forms.Form

    ' Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' 為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ' 注意: 以下為 Windows Form 設計工具所需的程序
    ' 可以使用 Windows Form 設計工具進行修改。
    ' 請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.IconPicture = New System.Windows.Forms.PictureBox()
        Me.ProductLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.MailLink = New System.Windows.Forms.Label()
        Me.WebLink = New System.Windows.Forms.Label()
        CType(Me.IconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IconPicture
        '
        Me.IconPicture.Image = CType(resources.GetObject("PicIco.Image"), System.Drawing.Image)
        Me.IconPicture.Location = New System.Drawing.Point(12, 9)
        Me.IconPicture.Name = "IconPicture"
        Me.IconPicture.Size = New System.Drawing.Size(32, 32)
        Me.IconPicture.TabIndex = 0
        Me.IconPicture.TabStop = False
        '
        'ProductLabel
        '
        Me.ProductLabel.AutoSize = True
        Me.ProductLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ProductLabel.Location = New System.Drawing.Point(53, 9)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.Size = New System.Drawing.Size(169, 13)
        Me.ProductLabel.TabIndex = 1
        Me.ProductLabel.Text = "驗證軟體"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!)
        Me.VersionLabel.Location = New System.Drawing.Point(53, 75)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(116, 13)
        Me.VersionLabel.TabIndex = 2
        Me.VersionLabel.Text = "System Version:"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(156, 125)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(96, 24)
        Me.OkButton.TabIndex = 0
        Me.OkButton.Text = "關閉視窗(&O)"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!)
        Me.MessageLabel.Location = New System.Drawing.Point(53, 97)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(170, 13)
        Me.MessageLabel.TabIndex = 4
        Me.MessageLabel.Text = "All Rights Reserved"
        '
        'MailLink
        '
        Me.MailLink.AutoSize = True
        Me.MailLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MailLink.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Underline)
        Me.MailLink.ForeColor = System.Drawing.Color.Blue
        Me.MailLink.Location = New System.Drawing.Point(54, 53)
        Me.MailLink.Name = "MailLink"
        Me.MailLink.Size = New System.Drawing.Size(115, 13)
        Me.MailLink.TabIndex = 9
        Me.MailLink.Text = "support@vendor.example"
        '
        'WebLink
        '
        Me.WebLink.AutoSize = True
        Me.WebLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebLink.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Underline)
        Me.WebLink.ForeColor = System.Drawing.Color.Blue
        Me.WebLink.Location = New System.Drawing.Point(54, 31)
        Me.WebLink.Name = "WebLink"
        Me.WebLink.Size = New System.Drawing.Size(169, 13)
        Me.WebLink.TabIndex = 8
        Me.WebLink.Text = "http://www.vendor.example"
        '
        'AboutBox
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(264, 159)
        Me.ControlBox = False
        Me.Controls.Add(Me.MailLink)
        Me.Controls.Add(Me.WebLink)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.ProductLabel)
        Me.Controls.Add(Me.IconPicture)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "驗證軟體"
        Me.TopMost = True
        CType(Me.IconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ProductLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents MailLink As System.Windows.Forms.Label
    Friend WithEvents WebLink As System.Windows.Forms.Label

End Class
End Namespace
