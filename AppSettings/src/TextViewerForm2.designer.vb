Imports Obfuscated

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextViewerForm2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TextViewerForm2))
        Me.TextBoxIndex1 = New System.Windows.Forms.TextBox()
        Me.TextBoxIndex2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout
        '
        'TextBoxIndex1
        '
        Me.TextBoxIndex1.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxIndex1.Multiline = true
        Me.TextBoxIndex1.Name = StringTable.bA()
        Me.TextBoxIndex1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxIndex1.Size = New System.Drawing.Size(516, 285)
        Me.TextBoxIndex1.TabIndex = 35
        Me.TextBoxIndex1.Text = resources.GetString(StringTable.ba())
        Me.TextBoxIndex1.Visible = false
        '
        'TextBoxIndex2
        '
        Me.TextBoxIndex2.Location = New System.Drawing.Point(12, 303)
        Me.TextBoxIndex2.Multiline = true
        Me.TextBoxIndex2.Name = StringTable.bB()
        Me.TextBoxIndex2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxIndex2.Size = New System.Drawing.Size(516, 285)
        Me.TextBoxIndex2.TabIndex = 45
        Me.TextBoxIndex2.Text = StringTable.bb()
        Me.TextBoxIndex2.Visible = false
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(549, 158)
        Me.TextBox1.Multiline = true
        Me.TextBox1.Name = StringTable.bC()
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(516, 129)
        Me.TextBox1.TabIndex = 46
        Me.TextBox1.Text = resources.GetString(StringTable.bc())
        Me.TextBox1.Visible = false
        '
        'TextViewerForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1682, 714)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBoxIndex2)
        Me.Controls.Add(Me.TextBoxIndex1)
        Me.Name = StringTable.bD()
        Me.Text = StringTable.bd()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents TextBoxIndex1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIndex2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
