Imports Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrowserForm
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(BrowserForm))
        Me.WebBrowser1 = New WebBrowser()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = DockStyle.Fill
        Me.WebBrowser1.Location = New Point(0, 0)
        Me.WebBrowser1.MinimumSize = New Size(20, 20)
        Me.WebBrowser1.Name = StringDecoder.GetString489()
        Me.WebBrowser1.Size = New Size(660, 753)
        Me.WebBrowser1.TabIndex = 0
        '
        'BrowserForm
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(660, 753)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject(StringDecoder.GetString128()), Icon)
        Me.MinimizeBox = False
        Me.Name = StringDecoder.GetString490()
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = StringDecoder.GetString490()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WebBrowser1 As WebBrowser
End Class
