Imports System.IO

Public Class QrSettingsForm

    ''' <summary>
    ''' Radio buttons are set before the logo box, so the stored logo flag is applied after the
    ''' level handlers have run. Setting a radio raises its CheckedChanged handler, which can
    ''' uncheck or disable the logo box. Setting the box to checked then raises its own handler,
    ''' which unchecks it again if the logo file is absent.
    ''' </summary>
    Private Sub QrSettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BackgroundImage = MainForm.Instance.BackgroundImage

        ' At most one of these four comparisons matches the stored level name. If none matches, no
        ' radio is checked here.
        If QrSettings.LevelName = Resources.StringDecoder.GetString78() Then
            LevelLRadio.Checked = True
        End If

        If QrSettings.LevelName = Resources.StringDecoder.GetString79() Then
            LevelMRadio.Checked = True
        End If

        If QrSettings.LevelName = Resources.StringDecoder.GetString80() Then
            LevelQRadio.Checked = True
        End If

        If QrSettings.LevelName = Resources.StringDecoder.GetString81() Then
            LevelHRadio.Checked = True
        End If

        ' Any nonzero UseLogo value counts as on. OkButton only ever stores 0 or 1.
        If QrSettings.UseLogo = 0 Then
            LogoCheckBox.Checked = False
        Else
            LogoCheckBox.Checked = True
        End If

        ' The logo folder and file path are built the same way in BrowseButton_Click, so the
        ' preview shows the file that Browse overwrites.
        Dim logoFolder As String = Path.Combine(QrSettings.AppPath, Resources.StringDecoder.GetString0())
        Dim logoPath As String = Path.Combine(logoFolder, Resources.StringDecoder.GetString478())
        If (System.IO.File.Exists(logoPath)) Then

            Try
                ' The loaded image is copied into a new Bitmap and the original is disposed at End
                ' Using. This releases the lock Image.FromFile holds on the file, so a later
                ' File.Copy onto this path can succeed.
                Using img = Image.FromFile(logoPath)
                    PreviewPictureBox.Image = New Bitmap(img)

                End Using

                PreviewPictureBox.SizeMode = PictureBoxSizeMode.Zoom

            Catch fx As Exception
                ' A load failure only warns. The form still opens with an empty preview.
                MessageBox.Show(Resources.StringDecoder.GetString479() & fx.Message, Resources.StringDecoder.GetString480(), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        End If

        GenerateButton.Enabled = True

    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

        Me.Close()

    End Sub

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click

        ' Generation runs only when the form matches what is stored in QrSettings. A changed logo
        ' box or a changed level radio that has not been saved with OK shows the same error
        ' instead.
        If LogoCheckBox.Checked And QrSettings.UseLogo = 0 Then
            MsgBox(Resources.StringDecoder.GetString481(), MsgBoxStyle.Critical, Resources.StringDecoder.GetString476())
        ElseIf LogoCheckBox.Checked = False And QrSettings.UseLogo = 1 Then
            MsgBox(Resources.StringDecoder.GetString481(), MsgBoxStyle.Critical, Resources.StringDecoder.GetString476())

        ElseIf QrSettings.LevelName <> Resources.StringDecoder.GetString78() And LevelLRadio.Checked Or
            QrSettings.LevelName <> Resources.StringDecoder.GetString79() And LevelMRadio.Checked Or
            QrSettings.LevelName <> Resources.StringDecoder.GetString80() And LevelQRadio.Checked Or
            QrSettings.LevelName <> Resources.StringDecoder.GetString81() And LevelHRadio.Checked Then
            MsgBox(Resources.StringDecoder.GetString481(), MsgBoxStyle.Critical, Resources.StringDecoder.GetString476())

        Else
            ' The order matters: the code is generated first, the logo is added onto it only when
            ' the saved flag is 1, and then the result is shown.
            MainForm.Instance.GenerateQrCode()

            If QrSettings.UseLogo = 1 Then
                MainForm.Instance.AddLogo()

            End If
            MainForm.Instance.ShowQrCode()

        End If

    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click

        ' Each checked radio overwrites LevelName in turn. If no radio is checked, the previously
        ' stored name is kept and goes through the Select below.
        If LevelLRadio.Checked = True Then
            QrSettings.LevelName = Resources.StringDecoder.GetString78()

        End If

        If LevelMRadio.Checked = True Then
            QrSettings.LevelName = Resources.StringDecoder.GetString79()

        End If

        If LevelQRadio.Checked = True Then
            QrSettings.LevelName = Resources.StringDecoder.GetString80()

        End If

        If LevelHRadio.Checked = True Then
            QrSettings.LevelName = Resources.StringDecoder.GetString81()

        End If

        Select Case QrSettings.LevelName

            Case Resources.StringDecoder.GetString78()
                QrSettings.ErrorLevel = ZXing.QrCode.Internal.ErrorCorrectionLevel.L

            Case Resources.StringDecoder.GetString79()
                QrSettings.ErrorLevel = ZXing.QrCode.Internal.ErrorCorrectionLevel.M

            Case Resources.StringDecoder.GetString80()
                QrSettings.ErrorLevel = ZXing.QrCode.Internal.ErrorCorrectionLevel.Q

            Case Resources.StringDecoder.GetString81()
                QrSettings.ErrorLevel = ZXing.QrCode.Internal.ErrorCorrectionLevel.H

            ' An unrecognised stored name falls back to level M and rewrites the name. For
            ' example, an empty LevelName with no radio checked ends up saved as M.
            Case Else
                QrSettings.ErrorLevel = ZXing.QrCode.Internal.ErrorCorrectionLevel.M
                QrSettings.LevelName = Resources.StringDecoder.GetString79()

        End Select

        If LogoCheckBox.Checked Then
            QrSettings.UseLogo = 1

        Else
            QrSettings.UseLogo = 0

        End If

        ' This check runs after the checkbox value is copied, so a missing logo file forces
        ' UseLogo to 0 even when the box was ticked.
        If (System.IO.File.Exists(QrSettings.AppPath & Resources.StringDecoder.GetString82()) = False) Then
            QrSettings.UseLogo = 0

        End If

        ' Settings are persisted before the form closes. Cancel closes without saving, so
        ' QrSettings keeps its earlier values.
        QrSettings.Save()

        Me.Close()

    End Sub

    Private Sub BrowseButton_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click

        Dim logoFolder As String = Path.Combine(QrSettings.AppPath, Resources.StringDecoder.GetString0())

        Dim logoPath As String = Path.Combine(logoFolder, Resources.StringDecoder.GetString478())

        Using OFD As New OpenFileDialog()

            With OFD

                .InitialDirectory = QrSettings.AppPath
                .Filter = Resources.StringDecoder.GetString482()
                .FilterIndex = 1
                .RestoreDirectory = True

                If .ShowDialog() = DialogResult.OK Then

                    Dim pickedFile As String = .FileName

                    ' The previous preview bitmap is disposed before it is replaced, so repeated
                    ' browsing does not keep old images alive.
                    If (Not PreviewPictureBox.Image Is Nothing) Then
                        PreviewPictureBox.Image.Dispose()
                        PreviewPictureBox.Image = Nothing
                    End If

                    Try
                        ' Loading the picked file first acts as a check that it is a readable
                        ' image before anything is written to the logo folder.
                        Using img = Image.FromFile(pickedFile)

                            PreviewPictureBox.Image = New Bitmap(img)

                        End Using

                        PreviewPictureBox.SizeMode = PictureBoxSizeMode.Zoom

                    Catch fx As Exception

                        MessageBox.Show(Resources.StringDecoder.GetString483() & fx.Message, Resources.StringDecoder.GetString480(), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' A file that is no image is not copied over the stored logo.
                        Exit Sub

                    End Try

                    ' The folder is created on demand because File.Copy does not create missing
                    ' directories.
                    If Not System.IO.Directory.Exists(logoFolder) Then

                        System.IO.Directory.CreateDirectory(logoFolder)

                    End If

                    Try

                        ' Overwrite is true, so an existing logo is replaced. Failures such as
                        ' access errors are reported, and the preview keeps showing the new
                        ' picture.
                        File.Copy(pickedFile, logoPath, True)

                        MessageBox.Show(Resources.StringDecoder.GetString484() & logoPath, Resources.StringDecoder.GetString485(), MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Catch fx As Exception

                        MessageBox.Show(Resources.StringDecoder.GetString486() & fx.Message, Resources.StringDecoder.GetString133(), MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End Try

                End If

            End With

        End Using

    End Sub

    Private Sub LogoCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles LogoCheckBox.CheckedChanged

        If (Not System.IO.File.Exists(QrSettings.AppPath & Resources.StringDecoder.GetString82())) And _
            LogoCheckBox.Checked = True Then
            MsgBox(Resources.StringDecoder.GetString487(), MsgBoxStyle.Critical, Resources.StringDecoder.GetString488())
            LogoCheckBox.Checked = False

        End If

    End Sub

    Private Sub LevelLRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LevelLRadio.CheckedChanged

        ' Choosing L, M or Q clears and disables the logo option. Only H re-enables it.
        If LevelLRadio.Checked = True Then
            LogoCheckBox.Checked = False
            LogoCheckBox.Enabled = False

        End If

    End Sub

    Private Sub LevelMRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LevelMRadio.CheckedChanged

        If LevelMRadio.Checked = True Then
            LogoCheckBox.Checked = False
            LogoCheckBox.Enabled = False

        End If

    End Sub

    Private Sub LevelQRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LevelQRadio.CheckedChanged

        If LevelQRadio.Checked = True Then
            LogoCheckBox.Checked = False
            LogoCheckBox.Enabled = False

        End If

    End Sub

    Private Sub LevelHRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LevelHRadio.CheckedChanged

        If LevelHRadio.Checked = True Then
            ' Level H only enables the box and leaves it unchecked, so the user has to tick it
            ' again.
            LogoCheckBox.Enabled = True

        End If

    End Sub

End Class
