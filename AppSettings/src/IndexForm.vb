Public Class IndexForm
    ''' <summary>
    ''' Template texts exist in the boxes only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

End Class
