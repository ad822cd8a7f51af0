''' <summary>
''' Checks that three main-window buttons each open their own dialog, in button order, and that
''' three preset-text forms can be built and shown.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub AboutNotesAndBrowserOpenFromTheMainWindow()
        Using main As MainForm = StartMainForm()
            Dim opened As New List(Of String)
            Drive(Of AboutForm)(main.AboutButton, Sub(d) opened.Add(d.GetType().Name))
            Drive(Of NotesForm)(main.NotesButton, Sub(d) opened.Add(d.GetType().Name))
            Drive(Of BrowserForm)(main.BrowserButton, Sub(d) opened.Add(d.GetType().Name))
            Assert.Equal({"AboutForm", "NotesForm", "BrowserForm"}, opened)
        End Using
    End Sub

    <Fact>
    Public Sub PresetTextFormsConstructAndShow()
        ' Each form is disposed by its Using block right after the check, so none stays open into
        ' the next test.
        For Each form As Form In {New IndexForm(), New TextViewerForm(), New TextViewerForm2()}
            Using form
                form.Show()
                Assert.True(form.Visible)
            End Using
        Next
    End Sub

End Class
