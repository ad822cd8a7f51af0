''' <summary>
''' Declares the form class but adds no members or handlers here.
''' </summary>
Public Class BrowserForm

End Class
