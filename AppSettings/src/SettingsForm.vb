' Shows two blocks of editable text boxes inside a panel that a separate scroll bar slides up and
' down. One block is filled from SavedSettings (ValueA1 to ValueA36) and the other from
' DefaultSettings (Value1 to Value39, plus three group captions). Load copies the stored values
' into the boxes and sets the scroll range to fit the panel. Save copies the boxes back, hands
' each store to DefaultSettings, reloads and closes. Close writes nothing, so edits exist only in
' the text boxes until Save runs.
Imports Obfuscated

Public Class SettingsForm

    ''' <summary>
    ''' Runs once when the form opens. The panel and scroll bar are reset to the top here so that
    ''' the scroll handler's Top = -NewValue mapping starts in step with Value = 0.
    ''' </summary>
    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackgroundImage = B.BackgroundSource.Current.BackgroundImage
        ' Uses reflection to set to True the non-public instance property of MainPanel named by
        ' StringTable.DoubleBufferedName(). If no such property exists, InvokeMember throws and
        ' the rest of Load, including filling the boxes, doesn't run.
        GetType(Panel).InvokeMember(StringTable.DoubleBufferedName(), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.SetProperty, Nothing, Me.MainPanel, New Object() {True})
        Me.MainPanel.Top = 0
        Me.MainPanel.Left = 0
        Me.ContentScrollBar.Value = 0
        ' SmallChange is the step for arrow clicks and LargeChange the step for track clicks.
        ' LargeChange also feeds the Maximum formula below, so changing it shifts that value too.
        Me.ContentScrollBar.SmallChange = 10
        Me.ContentScrollBar.LargeChange = 100

        ' Scrolling is needed only when the panel is taller than the client area. Otherwise the
        ' bar is disabled and the panel stays at Top 0.
        If Me.MainPanel.Height > Me.ClientSize.Height Then
            Me.ContentScrollBar.Height = Me.ClientSize.Height
            Me.ContentScrollBar.Minimum = 0
            ' A ScrollBar's highest value the user can reach is Maximum - LargeChange + 1, so
            ' adding LargeChange - 1 makes that reachable top equal the panel's overflow. For a
            ' 900-pixel panel in a 600-pixel client area, Maximum = 900 - 600 + 100 - 1 = 399. The
            ' reachable top is then 300, so the panel's Top goes down to -300 and its bottom edge
            ' meets the client's bottom.
            Me.ContentScrollBar.Maximum = Me.MainPanel.Height - Me.ClientSize.Height + Me.ContentScrollBar.LargeChange - 1
            Me.ContentScrollBar.Enabled = True
        Else
            ' In this branch the bar's Height and range keep their designed values; only Enabled
            ' changes.
            Me.ContentScrollBar.Enabled = False
        End If

        ' Each box shows its SavedSettings value converted with CStr. Boxes pair with values by
        ' index, ValueBoxAn to ValueAn, and Save relies on the same pairing in reverse.
        ValueBoxA1.Text = CStr(SavedSettings.ValueA1)
        ValueBoxA2.Text = CStr(SavedSettings.ValueA2)
        ValueBoxA3.Text = CStr(SavedSettings.ValueA3)
        ValueBoxA4.Text = CStr(SavedSettings.ValueA4)
        ValueBoxA5.Text = CStr(SavedSettings.ValueA5)
        ValueBoxA6.Text = CStr(SavedSettings.ValueA6)
        ValueBoxA7.Text = CStr(SavedSettings.ValueA7)
        ValueBoxA8.Text = CStr(SavedSettings.ValueA8)
        ValueBoxA9.Text = CStr(SavedSettings.ValueA9)
        ValueBoxA10.Text = CStr(SavedSettings.ValueA10)
        ValueBoxA11.Text = CStr(SavedSettings.ValueA11)
        ValueBoxA12.Text = CStr(SavedSettings.ValueA12)
        ValueBoxA13.Text = CStr(SavedSettings.ValueA13)
        ValueBoxA14.Text = CStr(SavedSettings.ValueA14)
        ValueBoxA15.Text = CStr(SavedSettings.ValueA15)
        ValueBoxA16.Text = CStr(SavedSettings.ValueA16)
        ValueBoxA17.Text = CStr(SavedSettings.ValueA17)
        ValueBoxA18.Text = CStr(SavedSettings.ValueA18)
        ValueBoxA19.Text = CStr(SavedSettings.ValueA19)
        ValueBoxA20.Text = CStr(SavedSettings.ValueA20)
        ValueBoxA21.Text = CStr(SavedSettings.ValueA21)
        ValueBoxA22.Text = CStr(SavedSettings.ValueA22)
        ValueBoxA23.Text = CStr(SavedSettings.ValueA23)
        ValueBoxA24.Text = CStr(SavedSettings.ValueA24)
        ValueBoxA25.Text = CStr(SavedSettings.ValueA25)
        ValueBoxA26.Text = CStr(SavedSettings.ValueA26)
        ValueBoxA27.Text = CStr(SavedSettings.ValueA27)
        ValueBoxA28.Text = CStr(SavedSettings.ValueA28)
        ValueBoxA29.Text = CStr(SavedSettings.ValueA29)
        ValueBoxA30.Text = CStr(SavedSettings.ValueA30)
        ValueBoxA31.Text = CStr(SavedSettings.ValueA31)
        ValueBoxA32.Text = CStr(SavedSettings.ValueA32)
        ValueBoxA33.Text = CStr(SavedSettings.ValueA33)
        ValueBoxA34.Text = CStr(SavedSettings.ValueA34)
        ValueBoxA35.Text = CStr(SavedSettings.ValueA35)
        ValueBoxA36.Text = CStr(SavedSettings.ValueA36)

        ' The three group captions are read from DefaultSettings for display only; Save never
        ' writes them back.
        SettingsGroupOne.Text = DefaultSettings.GroupOneTitle
        SettingsGroupTwo.Text = DefaultSettings.GroupTwoTitle
        SettingsGroupThree.Text = DefaultSettings.GroupThreeTitle
        ' These 39 boxes pair with DefaultSettings.Value1 to Value39 by index, the same pairing
        ' Save uses.
        ValueBox1.Text = DefaultSettings.Value1
        ValueBox2.Text = DefaultSettings.Value2
        ValueBox3.Text = DefaultSettings.Value3
        ValueBox4.Text = DefaultSettings.Value4
        ValueBox5.Text = DefaultSettings.Value5
        ValueBox6.Text = DefaultSettings.Value6
        ValueBox7.Text = DefaultSettings.Value7
        ValueBox8.Text = DefaultSettings.Value8
        ValueBox9.Text = DefaultSettings.Value9
        ValueBox10.Text = DefaultSettings.Value10
        ValueBox11.Text = DefaultSettings.Value11
        ValueBox12.Text = DefaultSettings.Value12
        ValueBox13.Text = DefaultSettings.Value13
        ValueBox14.Text = DefaultSettings.Value14
        ValueBox15.Text = DefaultSettings.Value15
        ValueBox16.Text = DefaultSettings.Value16
        ValueBox17.Text = DefaultSettings.Value17
        ValueBox18.Text = DefaultSettings.Value18
        ValueBox19.Text = DefaultSettings.Value19
        ValueBox20.Text = DefaultSettings.Value20
        ValueBox21.Text = DefaultSettings.Value21
        ValueBox22.Text = DefaultSettings.Value22
        ValueBox23.Text = DefaultSettings.Value23
        ValueBox24.Text = DefaultSettings.Value24
        ValueBox25.Text = DefaultSettings.Value25
        ValueBox26.Text = DefaultSettings.Value26
        ValueBox27.Text = DefaultSettings.Value27
        ValueBox28.Text = DefaultSettings.Value28
        ValueBox29.Text = DefaultSettings.Value29
        ValueBox30.Text = DefaultSettings.Value30
        ValueBox31.Text = DefaultSettings.Value31
        ValueBox32.Text = DefaultSettings.Value32
        ValueBox33.Text = DefaultSettings.Value33
        ValueBox34.Text = DefaultSettings.Value34
        ValueBox35.Text = DefaultSettings.Value35
        ValueBox36.Text = DefaultSettings.Value36
        ValueBox37.Text = DefaultSettings.Value37
        ValueBox38.Text = DefaultSettings.Value38
        ValueBox39.Text = DefaultSettings.Value39
    End Sub

    ''' <summary>
    ''' Closes without touching either store, so any edits in the boxes are dropped along with the
    ''' form.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes SavedSettings and stores it first, then writes DefaultSettings and saves it, then
    ''' reloads and closes. If any assignment or call throws, the steps after it don't run and the
    ''' form stays open with the user's edits still in place.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        SavedSettings.ValueA1 = ValueBoxA1.Text
        SavedSettings.ValueA2 = ValueBoxA2.Text
        SavedSettings.ValueA3 = ValueBoxA3.Text
        SavedSettings.ValueA4 = ValueBoxA4.Text
        SavedSettings.ValueA5 = ValueBoxA5.Text
        SavedSettings.ValueA6 = ValueBoxA6.Text
        SavedSettings.ValueA7 = ValueBoxA7.Text
        SavedSettings.ValueA8 = ValueBoxA8.Text
        SavedSettings.ValueA9 = ValueBoxA9.Text
        SavedSettings.ValueA10 = ValueBoxA10.Text
        SavedSettings.ValueA11 = ValueBoxA11.Text
        SavedSettings.ValueA12 = ValueBoxA12.Text
        SavedSettings.ValueA13 = ValueBoxA13.Text
        SavedSettings.ValueA14 = ValueBoxA14.Text
        SavedSettings.ValueA15 = ValueBoxA15.Text
        SavedSettings.ValueA16 = ValueBoxA16.Text
        SavedSettings.ValueA17 = ValueBoxA17.Text
        SavedSettings.ValueA18 = ValueBoxA18.Text
        SavedSettings.ValueA19 = ValueBoxA19.Text
        SavedSettings.ValueA20 = ValueBoxA20.Text
        SavedSettings.ValueA21 = ValueBoxA21.Text
        SavedSettings.ValueA22 = ValueBoxA22.Text
        SavedSettings.ValueA23 = ValueBoxA23.Text
        SavedSettings.ValueA24 = ValueBoxA24.Text
        SavedSettings.ValueA25 = ValueBoxA25.Text
        SavedSettings.ValueA26 = ValueBoxA26.Text
        SavedSettings.ValueA27 = ValueBoxA27.Text
        SavedSettings.ValueA28 = ValueBoxA28.Text
        SavedSettings.ValueA29 = ValueBoxA29.Text
        SavedSettings.ValueA30 = ValueBoxA30.Text
        SavedSettings.ValueA31 = ValueBoxA31.Text
        SavedSettings.ValueA32 = ValueBoxA32.Text
        SavedSettings.ValueA33 = ValueBoxA33.Text
        SavedSettings.ValueA34 = ValueBoxA34.Text
        SavedSettings.ValueA35 = ValueBoxA35.Text
        SavedSettings.ValueA36 = ValueBoxA36.Text
        ' StoreSavedSettings runs only after all 36 ValueA assignments, so it sees the full set
        ' taken from the boxes.
        DefaultSettings.StoreSavedSettings()

        DefaultSettings.Value1 = ValueBox1.Text
        DefaultSettings.Value2 = ValueBox2.Text
        DefaultSettings.Value3 = ValueBox3.Text
        DefaultSettings.Value4 = ValueBox4.Text
        DefaultSettings.Value5 = ValueBox5.Text
        DefaultSettings.Value6 = ValueBox6.Text
        DefaultSettings.Value7 = ValueBox7.Text
        DefaultSettings.Value8 = ValueBox8.Text
        DefaultSettings.Value9 = ValueBox9.Text
        DefaultSettings.Value10 = ValueBox10.Text
        DefaultSettings.Value11 = ValueBox11.Text
        DefaultSettings.Value12 = ValueBox12.Text
        DefaultSettings.Value13 = ValueBox13.Text
        DefaultSettings.Value14 = ValueBox14.Text
        DefaultSettings.Value15 = ValueBox15.Text
        DefaultSettings.Value16 = ValueBox16.Text
        DefaultSettings.Value17 = ValueBox17.Text
        DefaultSettings.Value18 = ValueBox18.Text
        DefaultSettings.Value19 = ValueBox19.Text
        DefaultSettings.Value20 = ValueBox20.Text
        DefaultSettings.Value21 = ValueBox21.Text
        DefaultSettings.Value22 = ValueBox22.Text
        DefaultSettings.Value23 = ValueBox23.Text
        DefaultSettings.Value24 = ValueBox24.Text
        DefaultSettings.Value25 = ValueBox25.Text
        DefaultSettings.Value26 = ValueBox26.Text
        DefaultSettings.Value27 = ValueBox27.Text
        DefaultSettings.Value28 = ValueBox28.Text
        DefaultSettings.Value29 = ValueBox29.Text
        DefaultSettings.Value30 = ValueBox30.Text
        DefaultSettings.Value31 = ValueBox31.Text
        DefaultSettings.Value32 = ValueBox32.Text
        DefaultSettings.Value33 = ValueBox33.Text
        DefaultSettings.Value34 = ValueBox34.Text
        DefaultSettings.Value35 = ValueBox35.Text
        DefaultSettings.Value36 = ValueBox36.Text
        DefaultSettings.Value37 = ValueBox37.Text
        DefaultSettings.Value38 = ValueBox38.Text
        DefaultSettings.Value39 = ValueBox39.Text
        ' SaveSettings runs only after all 39 DefaultSettings values are assigned from the boxes.
        DefaultSettings.SaveSettings()

        ' ReloadSettings follows both store calls and comes before Close, so it runs after this
        ' form has handed over all its values.
        DefaultSettings.ReloadSettings()
        Me.Close()

    End Sub

    ''' <summary>
    ''' NewValue runs from 0 up to the overflow worked out in Load, so negating it moves the panel
    ''' up by exactly the amount scrolled. In the example above, at 300 the panel sits at Top -300.
    ''' </summary>
    Private Sub ContentScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ContentScrollBar.Scroll
        Me.MainPanel.Top = 0 - e.NewValue
    End Sub
End Class
