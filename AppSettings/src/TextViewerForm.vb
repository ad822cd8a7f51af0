''' <summary>
''' Declares a public class whose body defines no members here.
''' </summary>
Public Class TextViewerForm
End Class
