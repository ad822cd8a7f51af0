Imports System.IO

''' <summary>
''' The group titles and text values of the settings dialog, and the store of both value sets: each
''' set lives in its own text file in the program's folder, one value a line.
''' </summary>
Public Module DefaultSettings

    Public GroupOneTitle, GroupTwoTitle, GroupThreeTitle As String

    Public Value1, Value2, Value3, Value4, Value5, Value6, Value7, Value8, Value9, Value10,
        Value11, Value12, Value13, Value14, Value15, Value16, Value17, Value18, Value19, Value20,
        Value21, Value22, Value23, Value24, Value25, Value26, Value27, Value28, Value29, Value30,
        Value31, Value32, Value33, Value34, Value35, Value36, Value37, Value38, Value39 As String

    Private ReadOnly SavedNames As String() = Enumerable.Range(1, 36).Select(Function(i) "ValueA" & i).ToArray()

    Private ReadOnly DefaultNames As String() = {NameOf(GroupOneTitle), NameOf(GroupTwoTitle), NameOf(GroupThreeTitle)}.
        Concat(Enumerable.Range(1, 39).Select(Function(i) "Value" & i)).ToArray()

    Private Const SavedFile As String = "SavedSettings.txt"

    Private Const DefaultFile As String = "DefaultSettings.txt"

    Sub New()
        ReadValues(DefaultFile, GetType(DefaultSettings), DefaultNames)
    End Sub

    Public Sub StoreSavedSettings()
        WriteValues(SavedFile, GetType(SavedSettings), SavedNames)
    End Sub

    Public Sub SaveSettings()
        WriteValues(DefaultFile, GetType(DefaultSettings), DefaultNames)
    End Sub

    Public Sub ReloadSettings()
        ReloadSavedSettings()
        ReadValues(DefaultFile, GetType(DefaultSettings), DefaultNames)
    End Sub

    Friend Sub ReloadSavedSettings()
        ReadValues(SavedFile, GetType(SavedSettings), SavedNames)
    End Sub

    ''' <summary>
    ''' Writes the named Public fields of a module to a file in the program's folder, one a line.
    ''' </summary>
    Friend Sub WriteValues(fileName As String, holder As Type, names As String())
        File.WriteAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fileName),
                           names.Select(Function(name) CStr(holder.GetField(name).GetValue(Nothing))))
    End Sub

    ''' <summary>
    ''' Reads the lines that WriteValues wrote back into the same fields; a missing file leaves them.
    ''' </summary>
    Friend Sub ReadValues(fileName As String, holder As Type, names As String())
        Dim filePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fileName)
        If Not File.Exists(filePath) Then Return
        Dim lines As String() = File.ReadAllLines(filePath)
        For i As Integer = 0 To Math.Min(names.Length, lines.Length) - 1
            Dim field = holder.GetField(names(i))
            field.SetValue(Nothing, Convert.ChangeType(lines(i), field.FieldType))
        Next
    End Sub

End Module
