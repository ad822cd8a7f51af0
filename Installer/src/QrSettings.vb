Imports System.IO
Imports ZXing.QrCode.Internal

''' <summary>
''' The saved QR code choices. Save writes them to a small text file in the program's folder, and
''' they are read back when the class is first used; with no file the level is M and no logo.
''' </summary>
Public Class QrSettings

    Public Shared AppPath As String = My.Application.Info.DirectoryPath

    Public Shared LevelName As String = Resources.StringDecoder.GetString79()

    Public Shared ErrorLevel As ErrorCorrectionLevel = ErrorCorrectionLevel.M

    Public Shared UseLogo As Integer = 0

    Private Const SettingsFile As String = "QrSettings.txt"

    Shared Sub New()
        Dim filePath As String = Path.Combine(AppPath, SettingsFile)
        If File.Exists(filePath) Then
            Dim lines As String() = File.ReadAllLines(filePath)
            LevelName = lines(0)
            ErrorLevel = ErrorCorrectionLevel.forBits(CInt(lines(1)))
            UseLogo = CInt(lines(2))
        End If
    End Sub

    Public Shared Sub Save()
        File.WriteAllLines(Path.Combine(AppPath, SettingsFile), {LevelName, CStr(ErrorLevel.Bits), CStr(UseLogo)})
    End Sub

End Class
