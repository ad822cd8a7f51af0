' Mirrors seven integer settings flags onto seven checkboxes and lets the user write them back. On
' load, each flag maps to one checkbox, and the labels of boxes 4 to 6 are rebuilt. Button1 copies
' every box back as 1 or 0, calls TEXTFILE_CONFIG_Einstellungen_Allgemein only once all seven
' flags hold their new values, then closes. Button2 closes without touching the flags.
Imports Obfuscated

Public Class OptionsForm

    Private Sub OptionsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fixes the width on every load, whatever size the form was given before.
        Width = 553

        BackgroundImage = B.BackgroundSource.Current.BackgroundImage

        ' Only an exact 1 checks a box; a stored 2 or -1 shows unchecked, and saving then rewrites
        ' it as 0.
        If VSETTING_GetImportExportReisen_Checked = 1 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        If VSETTING_GetImportExportManoeverplan_Checked = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If

        If VSETTING_GetImportExportPinnwand_Checked = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If

        If VSETTING_GetImportExportEinrichtung_Checked = 1 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If

        If VSETTING_GetImportExportStundenplan_Checked = 1 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If

        If VSETTING_GetImportExportAchteBahn_Checked = 1 Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If

        If VSETTING_GetImportExportIdeenpuzzle_Checked = 1 Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If


        ' Prepends the result of StringTable.DJ() to each file text, replacing any earlier label
        ' on every load.
        CheckBox4.Text = StringTable.DJ() + VTEXT_EinrichtungOeffnen_Datei
        CheckBox5.Text = StringTable.DJ() + VTEXT_StundenplanOeffnen_Datei
        CheckBox6.Text = StringTable.DJ() + VTEXT_AchteBahnOeffnen_Datei

    End Sub

    ''' <summary>
    ''' Nothing is written back here, so checkbox changes made since loading are dropped and the
    ''' flags keep their old values.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Reverses the load mapping box for box, so CheckBox7 feeds the Ideenpuzzle flag just as it
    ''' was filled from it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Writing 0 or 1 normalizes each flag, so any other stored value does not survive a save.
        If CheckBox1.Checked = True Then
            VSETTING_GetImportExportReisen_Checked = 1
        Else
            VSETTING_GetImportExportReisen_Checked = 0
        End If


        If CheckBox2.Checked = True Then
            VSETTING_GetImportExportManoeverplan_Checked = 1
        Else
            VSETTING_GetImportExportManoeverplan_Checked = 0
        End If


        If CheckBox3.Checked = True Then
            VSETTING_GetImportExportPinnwand_Checked = 1
        Else
            VSETTING_GetImportExportPinnwand_Checked = 0
        End If


        If CheckBox4.Checked = True Then
            VSETTING_GetImportExportEinrichtung_Checked = 1
        Else
            VSETTING_GetImportExportEinrichtung_Checked = 0
        End If


        If CheckBox5.Checked = True Then
            VSETTING_GetImportExportStundenplan_Checked = 1
        Else
            VSETTING_GetImportExportStundenplan_Checked = 0
        End If


        If CheckBox6.Checked = True Then
            VSETTING_GetImportExportAchteBahn_Checked = 1
        Else
            VSETTING_GetImportExportAchteBahn_Checked = 0
        End If

        If CheckBox7.Checked = True Then
            VSETTING_GetImportExportIdeenpuzzle_Checked = 1
        Else
            VSETTING_GetImportExportIdeenpuzzle_Checked = 0
        End If

        ' Runs only after all seven assignments above, so every flag already holds its new value
        ' when it is called.
        TEXTFILE_CONFIG_Einstellungen_Allgemein()

        ' If the call above throws, this line is skipped and the form stays open, though the flags
        ' are already changed.
        Close()
    End Sub
End Class
