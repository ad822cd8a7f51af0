<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal dialogs the way a user does: a click opens the dialog, the script runs
''' on it once it shows, and what it leaves open is closed. Message boxes are closed as they open and
''' their captions collected.
''' </summary>
Module Ui

    Function Drive(Of T As Form)(opener As Button, script As Action(Of T)) As List(Of String)
        Dim captions As New List(Of String)
        Dim failure As Exception = Nothing
        Dim justClosed As Boolean = False
        Using closer As New Timer With {.Interval = 50}, runner As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(AddressOf IsMessageBox).ToList()
                        If box.Visible Then
                            captions.Add(box.Text)
                            box.Close()
                            justClosed = True
                        End If
                    Next
                End Sub
            AddHandler runner.Tick,
                Sub()
                    ' A message box that the dialog opens while it loads is closed, and its loop left, first.
                    Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                    Dim waiting As Boolean = justClosed OrElse Application.OpenForms.Cast(Of Form)().Any(AddressOf IsMessageBox)
                    justClosed = False
                    If dialog Is Nothing OrElse waiting Then Return
                    runner.Stop()
                    Try
                        script(dialog)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    If Not dialog.IsDisposed AndAlso dialog.Visible Then dialog.Close()
                End Sub
            closer.Start()
            runner.Start()
            opener.PerformClick()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return captions
    End Function

    Private Function IsMessageBox(form As Form) As Boolean
        Return form.GetType().DeclaringType Is GetType(MessageBox)
    End Function

    ''' <summary>
    ''' Clicks the browse button and, in the file dialog that it opens, enters the file's name and
    ''' accepts it.
    ''' </summary>
    Sub PickFile(browse As Button, fileName As String)
        Using answer As New Timer With {.Interval = 50}
            AddHandler answer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().DeclaringType Is GetType(CommonDialog))
                    If dialog Is Nothing Then Return
                    answer.Stop()
                    dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    dialog.AcceptButton.PerformClick()
                End Sub
            answer.Start()
            browse.PerformClick()
        End Using
    End Sub

    ''' <summary>A shown main window, as the program starts it.</summary>
    Function StartMainForm() As MainForm
        Dim main As New MainForm()
        main.Show()
        Return main
    End Function

End Module
