''' <summary>
''' The numeric values of the settings dialog. DefaultSettings stores them in a text file and reads
''' them back.
''' </summary>
Public Module SavedSettings

    Public ValueA1, ValueA2, ValueA3, ValueA4, ValueA5, ValueA6, ValueA7, ValueA8, ValueA9, ValueA10,
        ValueA11, ValueA12, ValueA13, ValueA14, ValueA15, ValueA16, ValueA17, ValueA18, ValueA19, ValueA20,
        ValueA21, ValueA22, ValueA23, ValueA24, ValueA25, ValueA26, ValueA27, ValueA28, ValueA29, ValueA30,
        ValueA31, ValueA32, ValueA33, ValueA34, ValueA35, ValueA36 As Integer

    Sub New()
        DefaultSettings.ReloadSavedSettings()
    End Sub

End Module
