Imports System.Configuration
Imports System.IO
Imports System.Net
Imports Resources

''' <summary>
''' The update logic behind UpdateForm: the two versions, and the run that fetches each counted file
''' from the update address named by the UpdateAddress setting.
''' </summary>
Module Updater

    ''' <summary>This program's version.</summary>
    Public ThisVersion As String

    ''' <summary>The text of version.txt at the update address, or why it could not be read.</summary>
    Public ServedVersion As String

    ''' <summary>Set to 1 by the cancel button: the run stops after the current file.</summary>
    Public StopRequested As Integer

    Public UpdateAddress As String = ConfigurationManager.AppSettings("UpdateAddress")

    Public Sub ReadVersions()
        ThisVersion = My.Application.Info.Version.ToString()
        Try
            Using client As New WebClient()
                ServedVersion = client.DownloadString(UpdateAddress & "version.txt")
            End Using
        Catch ex As Exception
            ServedVersion = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Replaces each file below the counted folder by the file of the same relative path under the
    ''' update address, one progress step a file.
    ''' </summary>
    Public Sub UpdateFiles()
        Dim folder As String = QrSettings.AppPath & StringDecoder.GetString415()
        UpdateForm.ProgressBar1.Maximum = CountedFiles.Total
        UpdateForm.ProgressBar1.Value = 0
        UpdateForm.ProgressBar1.Step = 1
        Using client As New WebClient()
            For Each filePath As String In Directory.GetFiles(folder, StringDecoder.GetString501(), SearchOption.AllDirectories)
                If StopRequested = 1 Then Exit For
                Dim relative As String = filePath.Substring(folder.Length + 1).Replace(Path.DirectorySeparatorChar, "/"c)
                client.DownloadFile(UpdateAddress & relative, filePath)
                UpdateForm.ProgressBar1.PerformStep()
                Application.DoEvents()
            Next
        End Using
    End Sub

End Module
