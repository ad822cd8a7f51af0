Imports Resources
Imports ZXing
Imports ZXing.QrCode.Internal

Public Class QrSettingsTests

    ''' <summary>
    ''' Sets the shared fields directly, as OK would, but does not call Save, so only memory changes
    ''' and not the settings file.
    ''' </summary>
    Private Shared Sub SaveChoice(levelName As String, level As ErrorCorrectionLevel, useLogo As Integer)
        QrSettings.LevelName = levelName
        QrSettings.ErrorLevel = level
        QrSettings.UseLogo = useLogo
    End Sub

    ''' <summary>
    ''' A 40 by 40 solid red PNG at the path AddLogo reads and OK checks; when it is drawn, the
    ''' code's centre pixel turns red.
    ''' </summary>
    Private Shared Sub PutLogo()
        Using logo As New Bitmap(40, 40)
            Using canvas As Graphics = Graphics.FromImage(logo)
                canvas.Clear(Color.Red)
            End Using
            logo.Save(QrSettings.AppPath & StringDecoder.GetString82(), Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>
    ''' AddLogo centres a square one fifth of the width: for a 300-pixel code, side is 60 at 120 to
    ''' 180, so pixel (150, 150) lies inside any drawn logo.
    ''' </summary>
    Private Shared Function CentreColour(main As MainForm) As Color
        Dim code As Bitmap = main.QrCodePictureBox.Image
        Return code.GetPixel(code.Width \ 2, code.Height \ 2)
    End Function

    <Fact>
    Public Sub OkSavesTheLevelAndGenerateMakesACodeAtThatLevel()
        Using main As MainForm = StartMainForm()
            SaveChoice(StringDecoder.GetString79(), ErrorCorrectionLevel.M, 0)
            main.TextToEncodeBox.Text = "hello world"

            Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    ' Checking Q also clears and disables the logo box through
                    ' LevelQRadio_CheckedChanged, so OK saves Q with UseLogo 0.
                    d.LevelQRadio.Checked = True
                    d.OkButton.PerformClick()
                End Sub)
            ' A restart reads the saved choice back.
            SaveChoice(StringDecoder.GetString79(), ErrorCorrectionLevel.M, 0)
            ' Rerunning the type initializer reads the file OK wrote and replaces the M values
            ' just put back, so the asserts prove the file held Q.
            GetType(QrSettings).TypeInitializer.Invoke(Nothing, Nothing)
            Assert.Equal(StringDecoder.GetString80(), QrSettings.LevelName)
            Assert.Equal(ErrorCorrectionLevel.Q, QrSettings.ErrorLevel)

            Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    ' Load set this radio from the saved name; screen and saved choice match, so
                    ' Generate passes all three checks.
                    Assert.True(d.LevelQRadio.Checked)
                    d.GenerateButton.PerformClick()
                End Sub)
            Dim result As Result = New BarcodeReader().Decode(CType(main.QrCodePictureBox.Image, Bitmap))
            Assert.Equal("hello world", result.Text)
            Assert.Equal("Q", result.ResultMetadata(ResultMetadataType.ERROR_CORRECTION_LEVEL))
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownSavedNameFallsBackToM()
        Using main As MainForm = StartMainForm()
            ' No radio matches this name, so OK keeps it, and Select Case falls to Case Else,
            ' which sets M despite the saved H.
            SaveChoice("unknown", ErrorCorrectionLevel.H, 0)
            Drive(Of QrSettingsForm)(main.QrSettingsButton, Sub(d) d.OkButton.PerformClick())
            Assert.Equal(StringDecoder.GetString79(), QrSettings.LevelName)
            Assert.Equal(ErrorCorrectionLevel.M, QrSettings.ErrorLevel)
        End Using
    End Sub

    <Fact>
    Public Sub TheLogoIsDrawnOnlyWhenSavedSoAndOnlyWhileItsFileExists()
        Using main As MainForm = StartMainForm()
            ' With no file, Load's tick of the box (UseLogo is 1) is undone by its CheckedChanged
            ' handler, which shows one message, and OK then saves 0.
            File.Delete(QrSettings.AppPath & StringDecoder.GetString82())
            main.TextToEncodeBox.Text = "hello world"
            SaveChoice(StringDecoder.GetString81(), ErrorCorrectionLevel.H, 1)
            Dim captions = Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    Assert.False(d.LogoCheckBox.Checked)
                    d.OkButton.PerformClick()
                End Sub)
            Assert.Equal({StringDecoder.GetString488()}, captions)
            Assert.Equal(0, QrSettings.UseLogo)

            ' The file is back but UseLogo is 0, so Generate skips AddLogo and the centre is not
            ' red.
            PutLogo()
            Drive(Of QrSettingsForm)(main.QrSettingsButton, Sub(d) d.GenerateButton.PerformClick())
            Assert.NotEqual(Color.Red.ToArgb(), CentreColour(main).ToArgb())

            Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    ' The saved level H leaves the box enabled, and with the file present the tick
                    ' stays, so OK saves 1.
                    d.LogoCheckBox.Checked = True
                    d.OkButton.PerformClick()
                End Sub)
            Drive(Of QrSettingsForm)(main.QrSettingsButton, Sub(d) d.GenerateButton.PerformClick())
            Assert.Equal(Color.Red.ToArgb(), CentreColour(main).ToArgb())
            ' The logo covers a twenty-fifth of the area and the code was made at level H, and the
            ' test shows the text still reads back.
            Assert.Equal("hello world", New BarcodeReader().Decode(CType(main.QrCodePictureBox.Image, Bitmap)).Text)
        End Using
    End Sub

    <Fact>
    Public Sub BrowseCopiesAnImageAsTheLogoAndKeepsTheLogoForAFileThatIsNoImage()
        Using main As MainForm = StartMainForm()
            Dim picked As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Using image As New Bitmap(30, 30)
                image.Save(picked, Imaging.ImageFormat.Png)
            End Using
            ' The expected caption is the success title of BrowseButton_Click, and the copy must
            ' match the picked bytes.
            File.Delete(QrSettings.AppPath & StringDecoder.GetString82())
            Dim imageCaptions = Drive(Of QrSettingsForm)(main.QrSettingsButton, Sub(d) PickFile(d.BrowseButton, picked))
            Assert.Equal({StringDecoder.GetString485()}, imageCaptions)
            Assert.Equal(File.ReadAllBytes(picked), File.ReadAllBytes(QrSettings.AppPath & StringDecoder.GetString82()))

            ' Image.FromFile now throws; the handler shows its error caption and exits before
            ' File.Copy, so the stored logo keeps the first pick's 30-pixel width.
            File.WriteAllText(picked, "no image")
            Dim textCaptions = Drive(Of QrSettingsForm)(main.QrSettingsButton, Sub(d) PickFile(d.BrowseButton, picked))
            Assert.Equal({StringDecoder.GetString480()}, textCaptions)
            Using logo As New Bitmap(QrSettings.AppPath & StringDecoder.GetString82())
                Assert.Equal(30, logo.Width)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GenerateIsRefusedWhileTheScreenDiffersFromTheSavedChoice()
        Using main As MainForm = StartMainForm()
            ' The logo file exists, so ticking the box later is not undone.
            PutLogo()
            SaveChoice(StringDecoder.GetString81(), ErrorCorrectionLevel.H, 0)
            Dim levelCaptions = Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    ' L differs from the saved H, so the third check refuses.
                    d.LevelLRadio.Checked = True
                    d.GenerateButton.PerformClick()
                End Sub)
            Dim logoCaptions = Drive(Of QrSettingsForm)(main.QrSettingsButton,
                Sub(d)
                    ' Nothing was saved by the first dialog, so H loads again; the tick against a
                    ' saved 0 hits the first check.
                    d.LogoCheckBox.Checked = True
                    d.GenerateButton.PerformClick()
                End Sub)
            Assert.Equal({StringDecoder.GetString476()}, levelCaptions)
            Assert.Equal({StringDecoder.GetString476()}, logoCaptions)
            ' Both runs were refused, so no code reached the picture box.
            Assert.Null(main.QrCodePictureBox.Image)
        End Using
    End Sub

End Class
