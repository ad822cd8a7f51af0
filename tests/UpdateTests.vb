Imports Resources

''' <summary>
''' Runs UpdateForm against a temporary local folder that is given as the update address through a
''' file URI.
''' </summary>
Public Class UpdateTests

    Private Shared ReadOnly Names As String() = {"a.txt", "sub/b.txt", "sub/c.txt"}

    ''' <summary>
    ''' Puts the two required files and three counted files (two in a subfolder) into the program's
    ''' folder, and newer copies with a version.txt into a folder that serves as the update address.
    ''' </summary>
    Private Shared Function Prepare() As String
        File.WriteAllText(QrSettings.AppPath & StringDecoder.GetString495(), "")
        File.WriteAllText(QrSettings.AppPath & StringDecoder.GetString498(), "")
        Dim counted As String = QrSettings.AppPath & StringDecoder.GetString415()
        ' Deleting the counted folder first leaves exactly the three files from Names, so the
        ' run's count is Names.Length.
        If Directory.Exists(counted) Then Directory.Delete(counted, True)
        ' A random folder under the temp path gives each test its own fresh set of served copies.
        Dim served As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each name As String In Names
            WriteFile(Path.Combine(counted, name), "old")
            ' Each served copy holds its own name, so the final check proves that every file got
            ' its matching copy and not just any new one.
            WriteFile(Path.Combine(served, name), "new " & name)
        Next
        File.WriteAllText(Path.Combine(served, "version.txt"), "9.9")
        ' The trailing separator makes the file URI end in a slash, marking it as a folder.
        Updater.UpdateAddress = New Uri(served & Path.DirectorySeparatorChar).AbsoluteUri
        Return counted
    End Function

    Private Shared Sub WriteFile(filePath As String, text As String)
        ' Creates missing parent folders such as sub, and does nothing if they already exist.
        Directory.CreateDirectory(Path.GetDirectoryName(filePath))
        File.WriteAllText(filePath, text)
    End Sub

    <Fact>
    Public Sub TheUpdateReplacesEveryCountedFileByItsServedCopy()
        Using main As MainForm = StartMainForm()
            Dim counted As String = Prepare()
            Drive(Of UpdateForm)(main.UpdateButton,
                Sub(d)
                    Assert.EndsWith(StringDecoder.GetString50() & "9.9", d.Label1.Text)
                    d.Button1.PerformClick()
                    ' After the run, the progress bar stands at 3, one step for each counted file.
                    Assert.Equal(Names.Length, d.ProgressBar1.Value)
                    Assert.Equal(StringDecoder.GetString502(), d.Label2.Text)
                End Sub)
            Assert.Equal(Names.Select(Function(name) "new " & name), Names.Select(Function(name) File.ReadAllText(Path.Combine(counted, name))))
        End Using
    End Sub

    <Fact>
    Public Sub TheCancelButtonStopsTheRunAfterTheCurrentFile()
        Using main As MainForm = StartMainForm()
            Dim counted As String = Prepare()
            Drive(Of UpdateForm)(main.UpdateButton,
                Sub(d)
                    ' Posted now, the press is handled at the run's first chance, after the first file.
                    d.BeginInvoke(New Action(AddressOf d.Button4.PerformClick))
                    d.Button1.PerformClick()
                End Sub)
            ' A file still reading "old" was not replaced.
            Dim replaced As Integer = Names.Count(Function(name) File.ReadAllText(Path.Combine(counted, name)).StartsWith("new"))
            Assert.Equal(1, replaced)
        End Using
    End Sub

End Class
