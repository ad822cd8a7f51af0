''' <summary>
''' Checks that the settings and options dialogs, opened from a shown main window through Drive,
''' save what the user enters and show it again when reopened. To act out a restart, the persistence
''' tests overwrite the in-memory values and then rerun the shared constructors of SavedSettings,
''' DefaultSettings or GeneralSettings by reflection, so the reopened dialog can only show the saved
''' values if they are read back from the files. The tests share these static fields and the stored
''' files in the base directory.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Builds the path of a stored file in the application's base directory, where the save tests
    ''' look for the settings files.
    ''' </summary>
    Private Shared Function StoredFile(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    <Fact>
    Public Sub SaveStoresBothSetsAndReopeningShowsThem()
        Using main As MainForm = StartMainForm()
            Drive(Of SettingsForm)(main.SettingsButton,
                Sub(d)
                    d.ValueBoxA1.Text = "42"
                    d.ValueBox5.Text = "fifth"
                    d.SaveButton.PerformClick()
                    ' A successful save hides the dialog, so Drive finds it no longer visible and
                    ' does not close it.
                    Assert.False(d.Visible)
                End Sub)
            ' A restart reads both sets back from their files.
            SavedSettings.ValueA1 = 0
            ' Both fields are cleared first, so the later assertions pass only if the initializers
            ' reload them.
            DefaultSettings.Value5 = ""
            ' Invoking the type initializer by reflection reruns a shared constructor that a
            ' normal run executes only once per type.
            GetType(SavedSettings).TypeInitializer.Invoke(Nothing, Nothing)
            GetType(DefaultSettings).TypeInitializer.Invoke(Nothing, Nothing)
            Drive(Of SettingsForm)(main.SettingsButton,
                Sub(d)
                    Assert.Equal("42", d.ValueBoxA1.Text)
                    Assert.Equal("fifth", d.ValueBox5.Text)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TheScrollBarMovesThePanelToItsNewPosition()
        Using main As MainForm = StartMainForm()
            Drive(Of SettingsForm)(main.SettingsButton,
                Sub(d)
                    ' The bar raises Scroll with the new position before it takes it as its Value.
                    GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d.ContentScrollBar, {New ScrollEventArgs(ScrollEventType.ThumbTrack, 300)})
                    ' The thumb position of 300 must move the panel's Top to -300, the negated
                    ' position taken from the event.
                    Assert.Equal(-300, d.MainPanel.Top)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ABoxAThatIsNoNumberMakesSaveThrowBeforeAnythingIsStored()
        Using main As MainForm = StartMainForm()
            ' Deleting both files first lets the final checks show that the failed save wrote
            ' neither of them.
            File.Delete(StoredFile("SavedSettings.txt"))
            File.Delete(StoredFile("DefaultSettings.txt"))
            Drive(Of SettingsForm)(main.SettingsButton,
                Sub(d)
                    d.ValueBoxA2.Text = "no number"
                    ' Converting A2's text to a number must throw InvalidCastException, and the
                    ' dialog must stay open with the text intact.
                    Assert.Throws(Of InvalidCastException)(Sub() d.SaveButton.PerformClick())
                    Assert.True(d.Visible)
                    Assert.Equal("no number", d.ValueBoxA2.Text)
                End Sub)
            Assert.False(File.Exists(StoredFile("SavedSettings.txt")))
            Assert.False(File.Exists(StoredFile("DefaultSettings.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub OkStoresTheChoicesAndReopeningShowsThem()
        Using main As MainForm = StartMainForm()
            Drive(Of OptionsForm)(main.OptionsButton,
                Sub(d)
                    ' Every box except CheckBox2 is ticked, so the reload is checked for both the
                    ' ticked and the unticked state.
                    For Each box As CheckBox In {d.CheckBox1, d.CheckBox3, d.CheckBox4, d.CheckBox5, d.CheckBox6, d.CheckBox7}
                        box.Checked = True
                    Next
                    d.CheckBox2.Checked = False
                    d.Button1.PerformClick()
                End Sub)
            ' A restart reads the choices back from the general config file.
            VSETTING_GetImportExportReisen_Checked = 0
            ' Both fields are overwritten in memory, so the reopened boxes match the saved choices
            ' only if GeneralSettings reloads them from the file.
            VSETTING_GetImportExportManoeverplan_Checked = 1
            GetType(GeneralSettings).TypeInitializer.Invoke(Nothing, Nothing)
            Drive(Of OptionsForm)(main.OptionsButton,
                Sub(d)
                    Assert.True(d.CheckBox1.Checked)
                    Assert.False(d.CheckBox2.Checked)
                    Assert.True(d.CheckBox7.Checked)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AStoredValueOtherThanOneLeavesItsBoxUnticked()
        Using main As MainForm = StartMainForm()
            ' Only the value 1 may tick CheckBox1, so a value of 2 must leave it clear even though
            ' it is nonzero.
            VSETTING_GetImportExportReisen_Checked = 2
            Drive(Of OptionsForm)(main.OptionsButton, Sub(d) Assert.False(d.CheckBox1.Checked))
        End Using
    End Sub

End Class
