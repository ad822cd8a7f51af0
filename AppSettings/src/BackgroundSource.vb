Namespace B

    ''' <summary>
    ''' The window whose background image the settings dialogs copy; the main window sets itself here
    ''' when it loads.
    ''' </summary>
    Public Class BackgroundSource

        Public Shared Current As Form

    End Class

End Namespace
