''' <summary>
''' Declares the second text viewer form type; this body adds no members.
''' </summary>
Public Class TextViewerForm2
End Class
