Imports System.Drawing.Drawing2D
Imports System.ComponentModel


Namespace App.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FontSizeDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FontSizeDialog))
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ScaleLabel = New System.Windows.Forms.Label()
        Me.UpButton = New System.Windows.Forms.Button()
        Me.DownButton = New System.Windows.Forms.Button()
        Me.NormalPanel = New System.Windows.Forms.Panel()
        Me.ResizePanel = New System.Windows.Forms.Panel()
        Me.HoldTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'CmdClose
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CmdClose.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(66, 12)
        Me.CloseButton.Name = "CmdClose"
        Me.CloseButton.Size = New System.Drawing.Size(48, 48)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'lblScale
        '
        Me.ScaleLabel.Location = New System.Drawing.Point(66, 66)
        Me.ScaleLabel.Name = "lblScale"
        Me.ScaleLabel.Size = New System.Drawing.Size(48, 48)
        Me.ScaleLabel.TabIndex = 3
        Me.ScaleLabel.Text = "100%"
        Me.ScaleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmdUp
        '
        Me.UpButton.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.UpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpButton.Image = CType(resources.GetObject("CmdUp.Image"), System.Drawing.Image)
        Me.UpButton.Location = New System.Drawing.Point(12, 12)
        Me.UpButton.Name = "CmdUp"
        Me.UpButton.Size = New System.Drawing.Size(48, 48)
        Me.UpButton.TabIndex = 0
        Me.UpButton.UseVisualStyleBackColor = True
        '
        'CmdDw
        '
        Me.DownButton.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.DownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DownButton.Image = CType(resources.GetObject("CmdDw.Image"), System.Drawing.Image)
        Me.DownButton.Location = New System.Drawing.Point(12, 66)
        Me.DownButton.Name = "CmdDw"
        Me.DownButton.Size = New System.Drawing.Size(48, 48)
        Me.DownButton.TabIndex = 1
        Me.DownButton.UseVisualStyleBackColor = True
        '
        'lblNormal
        '
        Me.NormalPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NormalPanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NormalPanel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.NormalPanel.Location = New System.Drawing.Point(12, 117)
        Me.NormalPanel.Name = "lblNormal"
        Me.NormalPanel.Size = New System.Drawing.Size(102, 64)
        Me.NormalPanel.TabIndex = 4
        Me.NormalPanel.Text = "Normal"
        '
        'lblResize
        '
        Me.ResizePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResizePanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizePanel.ForeColor = System.Drawing.Color.DarkRed
        Me.ResizePanel.Location = New System.Drawing.Point(12, 190)
        Me.ResizePanel.Name = "lblResize"
        Me.ResizePanel.Size = New System.Drawing.Size(102, 64)
        Me.ResizePanel.TabIndex = 5
        Me.ResizePanel.Text = "Normal"
        '
        'TimerUpDw
        '
        Me.HoldTimer.Interval = 150
        '
        'NetResizeTextDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(125, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.ResizePanel)
        Me.Controls.Add(Me.NormalPanel)
        Me.Controls.Add(Me.DownButton)
        Me.Controls.Add(Me.UpButton)
        Me.Controls.Add(Me.ScaleLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NetResizeTextDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents NormalPanel As System.Windows.Forms.Panel
    Friend WithEvents ResizePanel As System.Windows.Forms.Panel
    Friend WithEvents HoldTimer As System.Windows.Forms.Timer
End Class
End Namespace
