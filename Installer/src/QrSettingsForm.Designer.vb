<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QrSettingsForm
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
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.LevelLRadio = New System.Windows.Forms.RadioButton()
        Me.LevelGroup = New System.Windows.Forms.GroupBox()
        Me.LevelHRadio = New System.Windows.Forms.RadioButton()
        Me.LevelQRadio = New System.Windows.Forms.RadioButton()
        Me.LevelMRadio = New System.Windows.Forms.RadioButton()
        Me.GenerateButton = New System.Windows.Forms.Button()
        Me.PreviewGroup = New System.Windows.Forms.GroupBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.LogoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PreviewPictureBox = New System.Windows.Forms.PictureBox()
        Me.LevelGroup.SuspendLayout()
        Me.PreviewGroup.SuspendLayout()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkButton.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Location = New System.Drawing.Point(747, 12)
        Me.OkButton.Name = Resources.StringDecoder.GetString118()
        Me.OkButton.Size = New System.Drawing.Size(112, 35)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = Resources.StringDecoder.GetString38()
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(747, 53)
        Me.CancelButton.Name = Resources.StringDecoder.GetString116()
        Me.CancelButton.Size = New System.Drawing.Size(112, 35)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = Resources.StringDecoder.GetString182()
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'LevelLRadio
        '
        Me.LevelLRadio.AutoSize = True
        Me.LevelLRadio.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLRadio.Location = New System.Drawing.Point(29, 51)
        Me.LevelLRadio.Name = Resources.StringDecoder.GetString466()
        Me.LevelLRadio.Size = New System.Drawing.Size(288, 24)
        Me.LevelLRadio.TabIndex = 3
        Me.LevelLRadio.TabStop = True
        Me.LevelLRadio.Text = Resources.StringDecoder.GetString467()
        Me.LevelLRadio.UseVisualStyleBackColor = True
        '
        'LevelGroup
        '
        Me.LevelGroup.BackColor = System.Drawing.Color.Transparent
        Me.LevelGroup.Controls.Add(Me.LevelHRadio)
        Me.LevelGroup.Controls.Add(Me.LevelQRadio)
        Me.LevelGroup.Controls.Add(Me.LevelMRadio)
        Me.LevelGroup.Controls.Add(Me.LevelLRadio)
        Me.LevelGroup.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelGroup.Location = New System.Drawing.Point(12, 12)
        Me.LevelGroup.Name = Resources.StringDecoder.GetString249()
        Me.LevelGroup.Size = New System.Drawing.Size(703, 240)
        Me.LevelGroup.TabIndex = 4
        Me.LevelGroup.TabStop = False
        Me.LevelGroup.Text = Resources.StringDecoder.GetString346()
        '
        'LevelHRadio
        '
        Me.LevelHRadio.AutoSize = True
        Me.LevelHRadio.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelHRadio.Location = New System.Drawing.Point(29, 185)
        Me.LevelHRadio.Name = Resources.StringDecoder.GetString468()
        Me.LevelHRadio.Size = New System.Drawing.Size(650, 24)
        Me.LevelHRadio.TabIndex = 6
        Me.LevelHRadio.TabStop = True
        Me.LevelHRadio.Text = Resources.StringDecoder.GetString469()
        Me.LevelHRadio.UseVisualStyleBackColor = True
        '
        'LevelQRadio
        '
        Me.LevelQRadio.AutoSize = True
        Me.LevelQRadio.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelQRadio.Location = New System.Drawing.Point(29, 139)
        Me.LevelQRadio.Name = Resources.StringDecoder.GetString470()
        Me.LevelQRadio.Size = New System.Drawing.Size(326, 24)
        Me.LevelQRadio.TabIndex = 5
        Me.LevelQRadio.TabStop = True
        Me.LevelQRadio.Text = Resources.StringDecoder.GetString471()
        Me.LevelQRadio.UseVisualStyleBackColor = True
        '
        'LevelMRadio
        '
        Me.LevelMRadio.AutoSize = True
        Me.LevelMRadio.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelMRadio.Location = New System.Drawing.Point(29, 94)
        Me.LevelMRadio.Name = Resources.StringDecoder.GetString472()
        Me.LevelMRadio.Size = New System.Drawing.Size(469, 24)
        Me.LevelMRadio.TabIndex = 4
        Me.LevelMRadio.TabStop = True
        Me.LevelMRadio.Text = Resources.StringDecoder.GetString473()
        Me.LevelMRadio.UseVisualStyleBackColor = True
        '
        'GenerateButton
        '
        Me.GenerateButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GenerateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GenerateButton.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateButton.Location = New System.Drawing.Point(747, 180)
        Me.GenerateButton.Name = Resources.StringDecoder.GetString124()
        Me.GenerateButton.Size = New System.Drawing.Size(112, 72)
        Me.GenerateButton.TabIndex = 5
        Me.GenerateButton.Text = Resources.StringDecoder.GetString125()
        Me.GenerateButton.UseVisualStyleBackColor = False
        '
        'PreviewGroup
        '
        Me.PreviewGroup.BackColor = System.Drawing.Color.Transparent
        Me.PreviewGroup.Controls.Add(Me.BrowseButton)
        Me.PreviewGroup.Controls.Add(Me.LogoCheckBox)
        Me.PreviewGroup.Controls.Add(Me.PreviewPictureBox)
        Me.PreviewGroup.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewGroup.Location = New System.Drawing.Point(24, 264)
        Me.PreviewGroup.Name = Resources.StringDecoder.GetString255()
        Me.PreviewGroup.Size = New System.Drawing.Size(692, 258)
        Me.PreviewGroup.TabIndex = 6
        Me.PreviewGroup.TabStop = False
        Me.PreviewGroup.Text = Resources.StringDecoder.GetString474()
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton.Font = New System.Drawing.Font(Resources.StringDecoder.GetString115(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(17, 39)
        Me.BrowseButton.Name = Resources.StringDecoder.GetString126()
        Me.BrowseButton.Size = New System.Drawing.Size(112, 35)
        Me.BrowseButton.TabIndex = 14
        Me.BrowseButton.Text = Resources.StringDecoder.GetString475()
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'LogoCheckBox
        '
        Me.LogoCheckBox.AutoSize = True
        Me.LogoCheckBox.Location = New System.Drawing.Point(235, 39)
        Me.LogoCheckBox.Name = Resources.StringDecoder.GetString121()
        Me.LogoCheckBox.Size = New System.Drawing.Size(153, 24)
        Me.LogoCheckBox.TabIndex = 1
        Me.LogoCheckBox.Text = Resources.StringDecoder.GetString476()
        Me.LogoCheckBox.UseVisualStyleBackColor = True
        '
        'PreviewPictureBox
        '
        Me.PreviewPictureBox.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PreviewPictureBox.Location = New System.Drawing.Point(17, 39)
        Me.PreviewPictureBox.Name = Resources.StringDecoder.GetString188()
        Me.PreviewPictureBox.Size = New System.Drawing.Size(200, 200)
        Me.PreviewPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PreviewPictureBox.TabIndex = 0
        Me.PreviewPictureBox.TabStop = False
        '
        'QrSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 538)
        Me.ControlBox = False
        Me.Controls.Add(Me.PreviewGroup)
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.LevelGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = Resources.StringDecoder.GetString477()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = Resources.StringDecoder.GetString477()
        Me.LevelGroup.ResumeLayout(False)
        Me.LevelGroup.PerformLayout()
        Me.PreviewGroup.ResumeLayout(False)
        Me.PreviewGroup.PerformLayout()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents LevelLRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LevelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LevelMRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LevelHRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LevelQRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GenerateButton As System.Windows.Forms.Button
    Friend WithEvents PreviewGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LogoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
End Class
