<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IndexForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IndexForm))
        Me.IndexBlankBox = New System.Windows.Forms.TextBox()
        Me.UpperGroup1Box = New System.Windows.Forms.TextBox()
        Me.UpperGroup2Box = New System.Windows.Forms.TextBox()
        Me.MiddleGroup1Box = New System.Windows.Forms.TextBox()
        Me.MiddleGroup2Box = New System.Windows.Forms.TextBox()
        Me.UpperGroup2NoEnglishBox = New System.Windows.Forms.TextBox()
        Me.UpperGroup2NoFrenchBox = New System.Windows.Forms.TextBox()
        Me.MiddleGroup2NoEnglishBox = New System.Windows.Forms.TextBox()
        Me.MiddleGroup2NoFrenchBox = New System.Windows.Forms.TextBox()
        Me.MiddleGroup2NoLanguagesBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'IndexBlankBox
        '
        Me.IndexBlankBox.Location = New System.Drawing.Point(12, 12)
        Me.IndexBlankBox.Multiline = True
        Me.IndexBlankBox.Name = "TextBoxIndexBausteinLeer"
        Me.IndexBlankBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.IndexBlankBox.Size = New System.Drawing.Size(516, 129)
        Me.IndexBlankBox.TabIndex = 34
        Me.IndexBlankBox.Text = resources.GetString("TextBoxIndexBausteinLeer.Text")
        Me.IndexBlankBox.Visible = False
        '
        'UpperGroup1Box
        '
        Me.UpperGroup1Box.Location = New System.Drawing.Point(534, 12)
        Me.UpperGroup1Box.Multiline = True
        Me.UpperGroup1Box.Name = "TextBoxIndexOG1"
        Me.UpperGroup1Box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UpperGroup1Box.Size = New System.Drawing.Size(516, 129)
        Me.UpperGroup1Box.TabIndex = 35
        Me.UpperGroup1Box.Text = "<index tagcode=\P4\><index_begin id=2701 icon=2 title=0 /></index>"
        Me.UpperGroup1Box.Visible = False
        '
        'UpperGroup2Box
        '
        Me.UpperGroup2Box.Location = New System.Drawing.Point(534, 147)
        Me.UpperGroup2Box.Multiline = True
        Me.UpperGroup2Box.Name = "TextBoxIndexOG2"
        Me.UpperGroup2Box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UpperGroup2Box.Size = New System.Drawing.Size(516, 129)
        Me.UpperGroup2Box.TabIndex = 36
        Me.UpperGroup2Box.Text = resources.GetString("TextBoxIndexOG2.Text")
        Me.UpperGroup2Box.Visible = False
        '
        'MiddleGroup1Box
        '
        Me.MiddleGroup1Box.Location = New System.Drawing.Point(1066, 12)
        Me.MiddleGroup1Box.Multiline = True
        Me.MiddleGroup1Box.Name = "TextBoxIndexMG1"
        Me.MiddleGroup1Box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MiddleGroup1Box.Size = New System.Drawing.Size(516, 129)
        Me.MiddleGroup1Box.TabIndex = 37
        Me.MiddleGroup1Box.Text = "<index tagcode=\P4\><index_begin id=2701 icon=2 title=0 /></index>"
        Me.MiddleGroup1Box.Visible = False
        '
        'MiddleGroup2Box
        '
        Me.MiddleGroup2Box.Location = New System.Drawing.Point(1066, 147)
        Me.MiddleGroup2Box.Multiline = True
        Me.MiddleGroup2Box.Name = "TextBoxIndexMG2"
        Me.MiddleGroup2Box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MiddleGroup2Box.Size = New System.Drawing.Size(516, 129)
        Me.MiddleGroup2Box.TabIndex = 38
        Me.MiddleGroup2Box.Text = resources.GetString("TextBoxIndexMG2.Text")
        Me.MiddleGroup2Box.Visible = False
        '
        'UpperGroup2NoEnglishBox
        '
        Me.UpperGroup2NoEnglishBox.Location = New System.Drawing.Point(534, 479)
        Me.UpperGroup2NoEnglishBox.Multiline = True
        Me.UpperGroup2NoEnglishBox.Name = "TextBoxIndexOG2OhneEnglisch"
        Me.UpperGroup2NoEnglishBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UpperGroup2NoEnglishBox.Size = New System.Drawing.Size(516, 129)
        Me.UpperGroup2NoEnglishBox.TabIndex = 39
        Me.UpperGroup2NoEnglishBox.Text = resources.GetString("TextBoxIndexOG2OhneEnglisch.Text")
        Me.UpperGroup2NoEnglishBox.Visible = False
        '
        'UpperGroup2NoFrenchBox
        '
        Me.UpperGroup2NoFrenchBox.Location = New System.Drawing.Point(534, 624)
        Me.UpperGroup2NoFrenchBox.Multiline = True
        Me.UpperGroup2NoFrenchBox.Name = "TextBoxIndexOG2OhneFranzösisch"
        Me.UpperGroup2NoFrenchBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UpperGroup2NoFrenchBox.Size = New System.Drawing.Size(516, 129)
        Me.UpperGroup2NoFrenchBox.TabIndex = 40
        Me.UpperGroup2NoFrenchBox.Text = resources.GetString("TextBoxIndexOG2OhneFranzösisch.Text")
        Me.UpperGroup2NoFrenchBox.Visible = False
        '
        'MiddleGroup2NoEnglishBox
        '
        Me.MiddleGroup2NoEnglishBox.Location = New System.Drawing.Point(1066, 479)
        Me.MiddleGroup2NoEnglishBox.Multiline = True
        Me.MiddleGroup2NoEnglishBox.Name = "TextBoxIndexMG2OhneEnglisch"
        Me.MiddleGroup2NoEnglishBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MiddleGroup2NoEnglishBox.Size = New System.Drawing.Size(516, 129)
        Me.MiddleGroup2NoEnglishBox.TabIndex = 41
        Me.MiddleGroup2NoEnglishBox.Text = resources.GetString("TextBoxIndexMG2OhneEnglisch.Text")
        Me.MiddleGroup2NoEnglishBox.Visible = False
        '
        'MiddleGroup2NoFrenchBox
        '
        Me.MiddleGroup2NoFrenchBox.Location = New System.Drawing.Point(1066, 624)
        Me.MiddleGroup2NoFrenchBox.Multiline = True
        Me.MiddleGroup2NoFrenchBox.Name = "TextBoxIndexMG2OhneFranzösisch"
        Me.MiddleGroup2NoFrenchBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MiddleGroup2NoFrenchBox.Size = New System.Drawing.Size(516, 129)
        Me.MiddleGroup2NoFrenchBox.TabIndex = 42
        Me.MiddleGroup2NoFrenchBox.Text = resources.GetString("TextBoxIndexMG2OhneFranzösisch.Text")
        Me.MiddleGroup2NoFrenchBox.Visible = False
        '
        'MiddleGroup2NoLanguagesBox
        '
        Me.MiddleGroup2NoLanguagesBox.Location = New System.Drawing.Point(1066, 311)
        Me.MiddleGroup2NoLanguagesBox.Multiline = True
        Me.MiddleGroup2NoLanguagesBox.Name = "TextBoxIndexMG2OhneSprachen"
        Me.MiddleGroup2NoLanguagesBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MiddleGroup2NoLanguagesBox.Size = New System.Drawing.Size(516, 129)
        Me.MiddleGroup2NoLanguagesBox.TabIndex = 43
        Me.MiddleGroup2NoLanguagesBox.Text = resources.GetString("TextBoxIndexMG2OhneSprachen.Text")
        Me.MiddleGroup2NoLanguagesBox.Visible = False
        '
        'IndexForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1617, 833)
        Me.Controls.Add(Me.MiddleGroup2NoLanguagesBox)
        Me.Controls.Add(Me.MiddleGroup2NoFrenchBox)
        Me.Controls.Add(Me.MiddleGroup2NoEnglishBox)
        Me.Controls.Add(Me.UpperGroup2NoFrenchBox)
        Me.Controls.Add(Me.UpperGroup2NoEnglishBox)
        Me.Controls.Add(Me.MiddleGroup2Box)
        Me.Controls.Add(Me.MiddleGroup1Box)
        Me.Controls.Add(Me.UpperGroup2Box)
        Me.Controls.Add(Me.UpperGroup1Box)
        Me.Controls.Add(Me.IndexBlankBox)
        Me.Name = "Testpanel"
        Me.Text = "Testdaten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents IndexBlankBox As TextBox
    Friend WithEvents UpperGroup1Box As TextBox
    Friend WithEvents UpperGroup2Box As TextBox
    Friend WithEvents MiddleGroup1Box As TextBox
    Friend WithEvents MiddleGroup2Box As TextBox
    Friend WithEvents UpperGroup2NoEnglishBox As TextBox
    Friend WithEvents UpperGroup2NoFrenchBox As TextBox
    Friend WithEvents MiddleGroup2NoEnglishBox As TextBox
    Friend WithEvents MiddleGroup2NoFrenchBox As TextBox
    Friend WithEvents MiddleGroup2NoLanguagesBox As TextBox
End Class
