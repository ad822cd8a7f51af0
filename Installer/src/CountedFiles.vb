''' <summary>
''' The number of files that the update dialog counted before a run.
''' </summary>
Module CountedFiles

    Public Total As Integer

End Module
