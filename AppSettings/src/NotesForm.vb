''' <summary>
''' Declares the notes form type; this body adds no members or handlers.
''' </summary>
Public Class NotesForm

End Class
