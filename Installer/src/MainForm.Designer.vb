<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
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
        Me.TextToEncodeBox = New System.Windows.Forms.TextBox()
        Me.QrCodePictureBox = New System.Windows.Forms.PictureBox()
        Me.QrSettingsButton = New System.Windows.Forms.Button()
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.BrowserButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.OptionsButton = New System.Windows.Forms.Button()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.NotesButton = New System.Windows.Forms.Button()
        CType(Me.QrCodePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextToEncodeBox
        '
        Me.TextToEncodeBox.Location = New System.Drawing.Point(12, 12)
        Me.TextToEncodeBox.Name = "TextToEncodeBox"
        Me.TextToEncodeBox.Size = New System.Drawing.Size(460, 20)
        Me.TextToEncodeBox.TabIndex = 0
        '
        'QrCodePictureBox
        '
        Me.QrCodePictureBox.Location = New System.Drawing.Point(172, 44)
        Me.QrCodePictureBox.Name = "QrCodePictureBox"
        Me.QrCodePictureBox.Size = New System.Drawing.Size(300, 300)
        Me.QrCodePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.QrCodePictureBox.TabIndex = 1
        Me.QrCodePictureBox.TabStop = False
        '
        'QrSettingsButton
        '
        Me.QrSettingsButton.Location = New System.Drawing.Point(12, 44)
        Me.QrSettingsButton.Name = "QrSettingsButton"
        Me.QrSettingsButton.Size = New System.Drawing.Size(140, 32)
        Me.QrSettingsButton.TabIndex = 2
        Me.QrSettingsButton.Text = "QR code"
        Me.QrSettingsButton.UseVisualStyleBackColor = True
        '
        'UpdateButton
        '
        Me.UpdateButton.Location = New System.Drawing.Point(12, 84)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(140, 32)
        Me.UpdateButton.TabIndex = 3
        Me.UpdateButton.Text = "Update"
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'BrowserButton
        '
        Me.BrowserButton.Location = New System.Drawing.Point(12, 124)
        Me.BrowserButton.Name = "BrowserButton"
        Me.BrowserButton.Size = New System.Drawing.Size(140, 32)
        Me.BrowserButton.TabIndex = 4
        Me.BrowserButton.Text = "Browser"
        Me.BrowserButton.UseVisualStyleBackColor = True
        '
        'SettingsButton
        '
        Me.SettingsButton.Location = New System.Drawing.Point(12, 164)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(140, 32)
        Me.SettingsButton.TabIndex = 5
        Me.SettingsButton.Text = "Settings"
        Me.SettingsButton.UseVisualStyleBackColor = True
        '
        'OptionsButton
        '
        Me.OptionsButton.Location = New System.Drawing.Point(12, 204)
        Me.OptionsButton.Name = "OptionsButton"
        Me.OptionsButton.Size = New System.Drawing.Size(140, 32)
        Me.OptionsButton.TabIndex = 6
        Me.OptionsButton.Text = "Options"
        Me.OptionsButton.UseVisualStyleBackColor = True
        '
        'AboutButton
        '
        Me.AboutButton.Location = New System.Drawing.Point(12, 244)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(140, 32)
        Me.AboutButton.TabIndex = 7
        Me.AboutButton.Text = "About"
        Me.AboutButton.UseVisualStyleBackColor = True
        '
        'NotesButton
        '
        Me.NotesButton.Location = New System.Drawing.Point(12, 284)
        Me.NotesButton.Name = "NotesButton"
        Me.NotesButton.Size = New System.Drawing.Size(140, 32)
        Me.NotesButton.TabIndex = 8
        Me.NotesButton.Text = "Notes"
        Me.NotesButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 356)
        Me.Controls.Add(Me.NotesButton)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.OptionsButton)
        Me.Controls.Add(Me.SettingsButton)
        Me.Controls.Add(Me.BrowserButton)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.QrSettingsButton)
        Me.Controls.Add(Me.QrCodePictureBox)
        Me.Controls.Add(Me.TextToEncodeBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Installer"
        CType(Me.QrCodePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextToEncodeBox As System.Windows.Forms.TextBox
    Friend WithEvents QrCodePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents QrSettingsButton As System.Windows.Forms.Button
    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents BrowserButton As System.Windows.Forms.Button
    Friend WithEvents SettingsButton As System.Windows.Forms.Button
    Friend WithEvents OptionsButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents NotesButton As System.Windows.Forms.Button
End Class
