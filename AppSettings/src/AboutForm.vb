''' <summary>
''' Declares the about form type; this body adds no members or handlers.
''' </summary>
Public Class AboutForm
End Class
