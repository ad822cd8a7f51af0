Imports Obfuscated

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsForm))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = true
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(21, 23)
        Me.CheckBox1.Name = StringTable.CZ()
        Me.CheckBox1.Size = New System.Drawing.Size(163, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = StringTable.DC()
        Me.CheckBox1.UseVisualStyleBackColor = false
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = true
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(21, 53)
        Me.CheckBox2.Name = StringTable.ca()
        Me.CheckBox2.Size = New System.Drawing.Size(163, 24)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = StringTable.Dc()
        Me.CheckBox2.UseVisualStyleBackColor = false
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = true
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Location = New System.Drawing.Point(21, 83)
        Me.CheckBox3.Name = StringTable.DD()
        Me.CheckBox3.Size = New System.Drawing.Size(189, 24)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = StringTable.Dd()
        Me.CheckBox3.UseVisualStyleBackColor = false
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = true
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Location = New System.Drawing.Point(21, 113)
        Me.CheckBox4.Name = StringTable.DE()
        Me.CheckBox4.Size = New System.Drawing.Size(186, 24)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = StringTable.De()
        Me.CheckBox4.UseVisualStyleBackColor = false
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = true
        Me.CheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox5.Location = New System.Drawing.Point(21, 143)
        Me.CheckBox5.Name = StringTable.DF()
        Me.CheckBox5.Size = New System.Drawing.Size(186, 24)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = StringTable.Df()
        Me.CheckBox5.UseVisualStyleBackColor = false
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = true
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.Location = New System.Drawing.Point(21, 173)
        Me.CheckBox6.Name = StringTable.DG()
        Me.CheckBox6.Size = New System.Drawing.Size(186, 24)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = StringTable.Dg()
        Me.CheckBox6.UseVisualStyleBackColor = false
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = true
        Me.CheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox7.Location = New System.Drawing.Point(21, 214)
        Me.CheckBox7.Name = StringTable.DH()
        Me.CheckBox7.Size = New System.Drawing.Size(232, 24)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = StringTable.Dh()
        Me.CheckBox7.UseVisualStyleBackColor = false
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(347, 23)
        Me.Button1.Name = StringTable.be()
        Me.Button1.Size = New System.Drawing.Size(160, 43)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = StringTable.T()
        Me.Button1.UseVisualStyleBackColor = false
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(347, 73)
        Me.Button2.Name = StringTable.bf()
        Me.Button2.Size = New System.Drawing.Size(160, 43)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = StringTable.cA()
        Me.Button2.UseVisualStyleBackColor = false
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font(StringTable.bE(), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox1.Location = New System.Drawing.Point(663, 14)
        Me.TextBox1.Multiline = true
        Me.TextBox1.Name = StringTable.bC()
        Me.TextBox1.Size = New System.Drawing.Size(646, 224)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = resources.GetString(StringTable.bc())
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 20!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 267)
        Me.ControlBox = false
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Font = New System.Drawing.Font(StringTable.bE(), 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType((resources.GetObject(StringTable.CX())),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = StringTable.DI()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = StringTable.Di()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
