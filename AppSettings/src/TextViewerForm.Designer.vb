<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextViewerForm
    Inherits System.Windows.Forms.Form

    'Abzuleitenden Formulare müssen den Löschvorgang überschreiben, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TextViewerForm))
        Me.TextBoxIndex1BausteinLeer1 = New System.Windows.Forms.TextBox()
        Me.TextBoxIndex1BausteinLeer2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBoxIndex1BausteinLeer1
        '
        Me.TextBoxIndex1BausteinLeer1.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxIndex1BausteinLeer1.Multiline = True
        Me.TextBoxIndex1BausteinLeer1.Name = "TextBoxIndex1BausteinLeer1"
        Me.TextBoxIndex1BausteinLeer1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxIndex1BausteinLeer1.Size = New System.Drawing.Size(516, 285)
        Me.TextBoxIndex1BausteinLeer1.TabIndex = 35
        Me.TextBoxIndex1BausteinLeer1.Text = resources.GetString("TextBoxIndex1BausteinLeer1.Text")
        Me.TextBoxIndex1BausteinLeer1.Visible = False
        '
        'TextBoxIndex1BausteinLeer2
        '
        Me.TextBoxIndex1BausteinLeer2.Location = New System.Drawing.Point(12, 303)
        Me.TextBoxIndex1BausteinLeer2.Multiline = True
        Me.TextBoxIndex1BausteinLeer2.Name = "TextBoxIndex1BausteinLeer2"
        Me.TextBoxIndex1BausteinLeer2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxIndex1BausteinLeer2.Size = New System.Drawing.Size(516, 285)
        Me.TextBoxIndex1BausteinLeer2.TabIndex = 45
        Me.TextBoxIndex1BausteinLeer2.Text = ""
        Me.TextBoxIndex1BausteinLeer2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(549, 158)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(516, 129)
        Me.TextBox1.TabIndex = 46
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Visible = False
        '
        'MatrixDiff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1992, 714)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBoxIndex1BausteinLeer2)
        Me.Controls.Add(Me.TextBoxIndex1BausteinLeer1)
        Me.Name = "MatrixDiff"
        Me.Text = "Form21"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxIndex1BausteinLeer1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIndex1BausteinLeer2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
