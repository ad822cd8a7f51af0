' Runs the update screen: loading forces TLS 1.2, reads versions through Updater and ends the
' program if either of two required files is missing. Button1 prepares the progress state and runs
' Updater.UpdateFiles, while Button4 sets the shared Updater.StopRequested flag to ask for a stop.
Imports System.Net
Imports System.IO
Imports Resources

Public Class UpdateForm
    Private Sub UpdateForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Call Updater.ReadVersions()
        ' End terminates the whole application at once, so the form never shows without this file.
        If My.Computer.FileSystem.FileExists(QrSettings.AppPath & StringDecoder.GetString495()) = False Then
            MsgBox(StringDecoder.GetString496(), MsgBoxStyle.Critical, StringDecoder.GetString497())
            End
        End If
        If My.Computer.FileSystem.FileExists(QrSettings.AppPath & StringDecoder.GetString498()) = False Then
            MsgBox(StringDecoder.GetString499(), MsgBoxStyle.Critical, StringDecoder.GetString497())
            End
        End If
        Label1.Text = My.Application.Info.DirectoryPath & StringDecoder.GetString500() & Updater.ThisVersion & StringDecoder.GetString50() & Updater.ServedVersion
        Label2.Text = StringDecoder.GetString0()
        ProgressBar1.Visible = False
        Button4.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Unlike Button1, this runs without recounting files or clearing the stop flag.
        Call Updater.UpdateFiles()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Stored in shared CountedFiles before updating; the count includes matching files in all
        ' subfolders.
        CountedFiles.Total = Directory.GetFiles(QrSettings.AppPath & StringDecoder.GetString415(), StringDecoder.GetString501(), SearchOption.AllDirectories).Length
        Updater.StopRequested = 0
        ProgressBar1.Visible = True
        Button4.Visible = True
        Call Updater.UpdateFiles()
        Label2.Text = StringDecoder.GetString502()
        Button4.Visible = False
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Call MainForm.Instance.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Updater.StopRequested = 1
    End Sub
End Class
