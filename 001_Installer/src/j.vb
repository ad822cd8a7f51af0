''' <summary>
''' The number of files that the update dialog counted before a run.
''' </summary>
Module j

    Public mv As Integer

End Module
