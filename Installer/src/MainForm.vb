Imports Resources
Imports ZXing
Imports ZXing.QrCode

''' <summary>
''' The main window: the text to encode, the QR code made from it, and a button for each dialog.
''' </summary>
Public Class MainForm

    Public Shared Instance As MainForm

    Private QrCode As Bitmap

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        Instance = Me
    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        App.Settings.B.BackgroundSource.Current = Me
    End Sub

    Public Sub GenerateQrCode()
        Dim writer As New BarcodeWriter With {
            .Format = BarcodeFormat.QR_CODE,
            .Options = New QrCodeEncodingOptions With {.ErrorCorrection = QrSettings.ErrorLevel, .Width = 300, .Height = 300}}
        QrCode = writer.Write(TextToEncodeBox.Text)
    End Sub

    ''' <summary>
    ''' Draws the saved logo over the middle fifth of the code.
    ''' </summary>
    Public Sub AddLogo()
        Using logo As Image = Image.FromFile(QrSettings.AppPath & StringDecoder.GetString82()), canvas As Graphics = Graphics.FromImage(QrCode)
            Dim side As Integer = QrCode.Width \ 5
            canvas.DrawImage(logo, (QrCode.Width - side) \ 2, (QrCode.Height - side) \ 2, side, side)
        End Using
    End Sub

    Public Sub ShowQrCode()
        QrCodePictureBox.Image = QrCode
    End Sub

    Private Sub OpenDialog(Of T As {Form, New})()
        Using dialog As New T()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub QrSettingsButton_Click(sender As Object, e As EventArgs) Handles QrSettingsButton.Click
        OpenDialog(Of QrSettingsForm)()
    End Sub

    Private Sub UpdateButton_Click(sender As Object, e As EventArgs) Handles UpdateButton.Click
        ' The default instance, because module Updater drives its progress bar.
        UpdateForm.ShowDialog(Me)
    End Sub

    Private Sub BrowserButton_Click(sender As Object, e As EventArgs) Handles BrowserButton.Click
        OpenDialog(Of BrowserForm)()
    End Sub

    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click
        OpenDialog(Of SettingsForm)()
    End Sub

    Private Sub OptionsButton_Click(sender As Object, e As EventArgs) Handles OptionsButton.Click
        OpenDialog(Of OptionsForm)()
    End Sub

    Private Sub AboutButton_Click(sender As Object, e As EventArgs) Handles AboutButton.Click
        OpenDialog(Of AboutForm)()
    End Sub

    Private Sub NotesButton_Click(sender As Object, e As EventArgs) Handles NotesButton.Click
        OpenDialog(Of NotesForm)()
    End Sub

End Class
