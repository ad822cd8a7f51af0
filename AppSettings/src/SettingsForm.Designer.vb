Imports Obfuscated

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.SettingsGroupSeven = New System.Windows.Forms.GroupBox()
        Me.ValueBoxA36 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA35 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA34 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA33 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA32 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA31 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA25 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA26 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA27 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA30 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA28 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA29 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupSix = New System.Windows.Forms.GroupBox()
        Me.ValueBoxA24 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA23 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA22 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA21 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA20 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA19 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA13 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA14 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA15 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA18 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA16 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA17 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupFive = New System.Windows.Forms.GroupBox()
        Me.ValueBoxA12 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA11 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA10 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA9 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA8 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA7 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA1 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA2 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA3 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA6 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA4 = New System.Windows.Forms.TextBox()
        Me.ValueBoxA5 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupFour = New System.Windows.Forms.GroupBox()
        Me.ValueBox21 = New System.Windows.Forms.TextBox()
        Me.ValueBox20 = New System.Windows.Forms.TextBox()
        Me.ValueBox19 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupThree = New System.Windows.Forms.GroupBox()
        Me.ValueBox39 = New System.Windows.Forms.TextBox()
        Me.ValueBox38 = New System.Windows.Forms.TextBox()
        Me.ValueBox37 = New System.Windows.Forms.TextBox()
        Me.ValueBox36 = New System.Windows.Forms.TextBox()
        Me.ValueBox35 = New System.Windows.Forms.TextBox()
        Me.ValueBox34 = New System.Windows.Forms.TextBox()
        Me.ValueBox13 = New System.Windows.Forms.TextBox()
        Me.ValueBox14 = New System.Windows.Forms.TextBox()
        Me.ValueBox15 = New System.Windows.Forms.TextBox()
        Me.ValueBox16 = New System.Windows.Forms.TextBox()
        Me.ValueBox17 = New System.Windows.Forms.TextBox()
        Me.ValueBox18 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupTwo = New System.Windows.Forms.GroupBox()
        Me.ValueBox33 = New System.Windows.Forms.TextBox()
        Me.ValueBox32 = New System.Windows.Forms.TextBox()
        Me.ValueBox31 = New System.Windows.Forms.TextBox()
        Me.ValueBox30 = New System.Windows.Forms.TextBox()
        Me.ValueBox29 = New System.Windows.Forms.TextBox()
        Me.ValueBox28 = New System.Windows.Forms.TextBox()
        Me.ValueBox7 = New System.Windows.Forms.TextBox()
        Me.ValueBox8 = New System.Windows.Forms.TextBox()
        Me.ValueBox9 = New System.Windows.Forms.TextBox()
        Me.ValueBox10 = New System.Windows.Forms.TextBox()
        Me.ValueBox11 = New System.Windows.Forms.TextBox()
        Me.ValueBox12 = New System.Windows.Forms.TextBox()
        Me.SettingsGroupOne = New System.Windows.Forms.GroupBox()
        Me.ValueBox27 = New System.Windows.Forms.TextBox()
        Me.ValueBox26 = New System.Windows.Forms.TextBox()
        Me.ValueBox25 = New System.Windows.Forms.TextBox()
        Me.ValueBox24 = New System.Windows.Forms.TextBox()
        Me.ValueBox23 = New System.Windows.Forms.TextBox()
        Me.ValueBox22 = New System.Windows.Forms.TextBox()
        Me.ValueBox1 = New System.Windows.Forms.TextBox()
        Me.ValueBox2 = New System.Windows.Forms.TextBox()
        Me.ValueBox3 = New System.Windows.Forms.TextBox()
        Me.ValueBox6 = New System.Windows.Forms.TextBox()
        Me.ValueBox4 = New System.Windows.Forms.TextBox()
        Me.ValueBox5 = New System.Windows.Forms.TextBox()
        Me.ContentScrollBar = New System.Windows.Forms.VScrollBar()
        Me.MainPanel.SuspendLayout()
        Me.SettingsGroupSeven.SuspendLayout()
        Me.SettingsGroupSix.SuspendLayout()
        Me.SettingsGroupFive.SuspendLayout()
        Me.SettingsGroupFour.SuspendLayout()
        Me.SettingsGroupThree.SuspendLayout()
        Me.SettingsGroupTwo.SuspendLayout()
        Me.SettingsGroupOne.SuspendLayout()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font(StringTable.FontName(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(1210, 65)
        Me.CloseButton.Name = StringTable.CloseButtonName()
        Me.CloseButton.Size = New System.Drawing.Size(112, 35)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = StringTable.CloseButtonText()
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Font = New System.Drawing.Font(StringTable.FontName(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(1210, 12)
        Me.SaveButton.Name = StringTable.SaveButtonName()
        Me.SaveButton.Size = New System.Drawing.Size(112, 35)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = StringTable.SaveButtonText()
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.Transparent
        Me.MainPanel.Controls.Add(Me.SettingsGroupSeven)
        Me.MainPanel.Controls.Add(Me.SettingsGroupSix)
        Me.MainPanel.Controls.Add(Me.SettingsGroupFive)
        Me.MainPanel.Controls.Add(Me.SettingsGroupFour)
        Me.MainPanel.Controls.Add(Me.SettingsGroupThree)
        Me.MainPanel.Controls.Add(Me.SettingsGroupTwo)
        Me.MainPanel.Controls.Add(Me.SettingsGroupOne)
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = StringTable.MainPanelName()
        Me.MainPanel.Size = New System.Drawing.Size(1156, 1455)
        Me.MainPanel.TabIndex = 12
        '
        'SettingsGroupSeven
        '
        Me.SettingsGroupSeven.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA36)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA35)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA34)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA33)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA32)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA31)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA25)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA26)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA27)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA30)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA28)
        Me.SettingsGroupSeven.Controls.Add(Me.ValueBoxA29)
        Me.SettingsGroupSeven.Location = New System.Drawing.Point(782, 17)
        Me.SettingsGroupSeven.Name = StringTable.GroupSevenName()
        Me.SettingsGroupSeven.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupSeven.TabIndex = 18
        Me.SettingsGroupSeven.TabStop = False
        Me.SettingsGroupSeven.Text = StringTable.GroupSevenText()
        '
        'ValueBoxA36
        '
        Me.ValueBoxA36.Location = New System.Drawing.Point(6, 593)
        Me.ValueBoxA36.Name = StringTable.BoxA36Name()
        Me.ValueBoxA36.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA36.TabIndex = 13
        '
        'ValueBoxA35
        '
        Me.ValueBoxA35.Location = New System.Drawing.Point(6, 545)
        Me.ValueBoxA35.Name = StringTable.BoxA35Name()
        Me.ValueBoxA35.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA35.TabIndex = 12
        '
        'ValueBoxA34
        '
        Me.ValueBoxA34.Location = New System.Drawing.Point(6, 495)
        Me.ValueBoxA34.Name = StringTable.BoxA34Name()
        Me.ValueBoxA34.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA34.TabIndex = 11
        '
        'ValueBoxA33
        '
        Me.ValueBoxA33.Location = New System.Drawing.Point(6, 447)
        Me.ValueBoxA33.Name = StringTable.BoxA33Name()
        Me.ValueBoxA33.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA33.TabIndex = 10
        '
        'ValueBoxA32
        '
        Me.ValueBoxA32.Location = New System.Drawing.Point(6, 399)
        Me.ValueBoxA32.Name = StringTable.BoxA32Name()
        Me.ValueBoxA32.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA32.TabIndex = 9
        '
        'ValueBoxA31
        '
        Me.ValueBoxA31.Location = New System.Drawing.Point(6, 348)
        Me.ValueBoxA31.Name = StringTable.BoxA31Name()
        Me.ValueBoxA31.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA31.TabIndex = 8
        '
        'ValueBoxA25
        '
        Me.ValueBoxA25.Location = New System.Drawing.Point(6, 37)
        Me.ValueBoxA25.Name = StringTable.BoxA25Name()
        Me.ValueBoxA25.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA25.TabIndex = 2
        '
        'ValueBoxA26
        '
        Me.ValueBoxA26.Location = New System.Drawing.Point(6, 86)
        Me.ValueBoxA26.Name = StringTable.BoxA26Name()
        Me.ValueBoxA26.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA26.TabIndex = 3
        '
        'ValueBoxA27
        '
        Me.ValueBoxA27.Location = New System.Drawing.Point(6, 137)
        Me.ValueBoxA27.Name = StringTable.BoxA27Name()
        Me.ValueBoxA27.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA27.TabIndex = 4
        '
        'ValueBoxA30
        '
        Me.ValueBoxA30.Location = New System.Drawing.Point(6, 296)
        Me.ValueBoxA30.Name = StringTable.BoxA30Name()
        Me.ValueBoxA30.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA30.TabIndex = 7
        '
        'ValueBoxA28
        '
        Me.ValueBoxA28.Location = New System.Drawing.Point(6, 190)
        Me.ValueBoxA28.Name = StringTable.BoxA28Name()
        Me.ValueBoxA28.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA28.TabIndex = 5
        '
        'ValueBoxA29
        '
        Me.ValueBoxA29.Location = New System.Drawing.Point(6, 244)
        Me.ValueBoxA29.Name = StringTable.BoxA29Name()
        Me.ValueBoxA29.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA29.TabIndex = 6
        '
        'SettingsGroupSix
        '
        Me.SettingsGroupSix.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA24)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA23)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA22)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA21)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA20)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA19)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA13)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA14)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA15)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA18)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA16)
        Me.SettingsGroupSix.Controls.Add(Me.ValueBoxA17)
        Me.SettingsGroupSix.Location = New System.Drawing.Point(399, 17)
        Me.SettingsGroupSix.Name = StringTable.GroupSixName()
        Me.SettingsGroupSix.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupSix.TabIndex = 17
        Me.SettingsGroupSix.TabStop = False
        Me.SettingsGroupSix.Text = StringTable.GroupSixText()
        '
        'ValueBoxA24
        '
        Me.ValueBoxA24.Location = New System.Drawing.Point(6, 593)
        Me.ValueBoxA24.Name = StringTable.BoxA24Name()
        Me.ValueBoxA24.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA24.TabIndex = 13
        '
        'ValueBoxA23
        '
        Me.ValueBoxA23.Location = New System.Drawing.Point(6, 545)
        Me.ValueBoxA23.Name = StringTable.BoxA23Name()
        Me.ValueBoxA23.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA23.TabIndex = 12
        '
        'ValueBoxA22
        '
        Me.ValueBoxA22.Location = New System.Drawing.Point(6, 495)
        Me.ValueBoxA22.Name = StringTable.BoxA22Name()
        Me.ValueBoxA22.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA22.TabIndex = 11
        '
        'ValueBoxA21
        '
        Me.ValueBoxA21.Location = New System.Drawing.Point(6, 447)
        Me.ValueBoxA21.Name = StringTable.BoxA21Name()
        Me.ValueBoxA21.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA21.TabIndex = 10
        '
        'ValueBoxA20
        '
        Me.ValueBoxA20.Location = New System.Drawing.Point(6, 399)
        Me.ValueBoxA20.Name = StringTable.BoxA20Name()
        Me.ValueBoxA20.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA20.TabIndex = 9
        '
        'ValueBoxA19
        '
        Me.ValueBoxA19.Location = New System.Drawing.Point(6, 348)
        Me.ValueBoxA19.Name = StringTable.BoxA19Name()
        Me.ValueBoxA19.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA19.TabIndex = 8
        '
        'ValueBoxA13
        '
        Me.ValueBoxA13.Location = New System.Drawing.Point(6, 37)
        Me.ValueBoxA13.Name = StringTable.BoxA13Name()
        Me.ValueBoxA13.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA13.TabIndex = 2
        '
        'ValueBoxA14
        '
        Me.ValueBoxA14.Location = New System.Drawing.Point(6, 86)
        Me.ValueBoxA14.Name = StringTable.BoxA14Name()
        Me.ValueBoxA14.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA14.TabIndex = 3
        '
        'ValueBoxA15
        '
        Me.ValueBoxA15.Location = New System.Drawing.Point(6, 137)
        Me.ValueBoxA15.Name = StringTable.BoxA15Name()
        Me.ValueBoxA15.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA15.TabIndex = 4
        '
        'ValueBoxA18
        '
        Me.ValueBoxA18.Location = New System.Drawing.Point(6, 296)
        Me.ValueBoxA18.Name = StringTable.BoxA18Name()
        Me.ValueBoxA18.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA18.TabIndex = 7
        '
        'ValueBoxA16
        '
        Me.ValueBoxA16.Location = New System.Drawing.Point(6, 190)
        Me.ValueBoxA16.Name = StringTable.BoxA16Name()
        Me.ValueBoxA16.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA16.TabIndex = 5
        '
        'ValueBoxA17
        '
        Me.ValueBoxA17.Location = New System.Drawing.Point(6, 244)
        Me.ValueBoxA17.Name = StringTable.BoxA17Name()
        Me.ValueBoxA17.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA17.TabIndex = 6
        '
        'SettingsGroupFive
        '
        Me.SettingsGroupFive.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA12)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA11)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA10)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA9)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA8)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA7)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA1)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA2)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA3)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA6)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA4)
        Me.SettingsGroupFive.Controls.Add(Me.ValueBoxA5)
        Me.SettingsGroupFive.Location = New System.Drawing.Point(16, 17)
        Me.SettingsGroupFive.Name = StringTable.GroupFiveName()
        Me.SettingsGroupFive.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupFive.TabIndex = 16
        Me.SettingsGroupFive.TabStop = False
        Me.SettingsGroupFive.Text = StringTable.GroupFiveText()
        '
        'ValueBoxA12
        '
        Me.ValueBoxA12.Location = New System.Drawing.Point(6, 593)
        Me.ValueBoxA12.Name = StringTable.BoxA12Name()
        Me.ValueBoxA12.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA12.TabIndex = 13
        '
        'ValueBoxA11
        '
        Me.ValueBoxA11.Location = New System.Drawing.Point(6, 545)
        Me.ValueBoxA11.Name = StringTable.BoxA11Name()
        Me.ValueBoxA11.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA11.TabIndex = 12
        '
        'ValueBoxA10
        '
        Me.ValueBoxA10.Location = New System.Drawing.Point(6, 495)
        Me.ValueBoxA10.Name = StringTable.BoxA10Name()
        Me.ValueBoxA10.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA10.TabIndex = 11
        '
        'ValueBoxA9
        '
        Me.ValueBoxA9.Location = New System.Drawing.Point(6, 447)
        Me.ValueBoxA9.Name = StringTable.BoxA9Name()
        Me.ValueBoxA9.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA9.TabIndex = 10
        '
        'ValueBoxA8
        '
        Me.ValueBoxA8.Location = New System.Drawing.Point(6, 399)
        Me.ValueBoxA8.Name = StringTable.BoxA8Name()
        Me.ValueBoxA8.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA8.TabIndex = 9
        '
        'ValueBoxA7
        '
        Me.ValueBoxA7.Location = New System.Drawing.Point(6, 348)
        Me.ValueBoxA7.Name = StringTable.BoxA7Name()
        Me.ValueBoxA7.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA7.TabIndex = 8
        '
        'ValueBoxA1
        '
        Me.ValueBoxA1.Location = New System.Drawing.Point(6, 37)
        Me.ValueBoxA1.Name = StringTable.BoxA1Name()
        Me.ValueBoxA1.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA1.TabIndex = 2
        '
        'ValueBoxA2
        '
        Me.ValueBoxA2.Location = New System.Drawing.Point(6, 86)
        Me.ValueBoxA2.Name = StringTable.BoxA2Name()
        Me.ValueBoxA2.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA2.TabIndex = 3
        '
        'ValueBoxA3
        '
        Me.ValueBoxA3.Location = New System.Drawing.Point(6, 137)
        Me.ValueBoxA3.Name = StringTable.BoxA3Name()
        Me.ValueBoxA3.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA3.TabIndex = 4
        '
        'ValueBoxA6
        '
        Me.ValueBoxA6.Location = New System.Drawing.Point(6, 296)
        Me.ValueBoxA6.Name = StringTable.BoxA6Name()
        Me.ValueBoxA6.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA6.TabIndex = 7
        '
        'ValueBoxA4
        '
        Me.ValueBoxA4.Location = New System.Drawing.Point(6, 190)
        Me.ValueBoxA4.Name = StringTable.BoxA4Name()
        Me.ValueBoxA4.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA4.TabIndex = 5
        '
        'ValueBoxA5
        '
        Me.ValueBoxA5.Location = New System.Drawing.Point(6, 244)
        Me.ValueBoxA5.Name = StringTable.BoxA5Name()
        Me.ValueBoxA5.Size = New System.Drawing.Size(331, 26)
        Me.ValueBoxA5.TabIndex = 6
        '
        'SettingsGroupFour
        '
        Me.SettingsGroupFour.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupFour.Controls.Add(Me.ValueBox21)
        Me.SettingsGroupFour.Controls.Add(Me.ValueBox20)
        Me.SettingsGroupFour.Controls.Add(Me.ValueBox19)
        Me.SettingsGroupFour.Location = New System.Drawing.Point(16, 1341)
        Me.SettingsGroupFour.Name = StringTable.GroupFourName()
        Me.SettingsGroupFour.Size = New System.Drawing.Size(1114, 85)
        Me.SettingsGroupFour.TabIndex = 15
        Me.SettingsGroupFour.TabStop = False
        Me.SettingsGroupFour.Text = StringTable.GroupFourText()
        '
        'ValueBox21
        '
        Me.ValueBox21.Location = New System.Drawing.Point(772, 38)
        Me.ValueBox21.Name = StringTable.Box21Name()
        Me.ValueBox21.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox21.TabIndex = 10
        '
        'ValueBox20
        '
        Me.ValueBox20.Location = New System.Drawing.Point(389, 38)
        Me.ValueBox20.Name = StringTable.Box20Name()
        Me.ValueBox20.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox20.TabIndex = 9
        '
        'ValueBox19
        '
        Me.ValueBox19.Location = New System.Drawing.Point(6, 38)
        Me.ValueBox19.Name = StringTable.Box19Name()
        Me.ValueBox19.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox19.TabIndex = 8
        '
        'SettingsGroupThree
        '
        Me.SettingsGroupThree.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox39)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox38)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox37)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox36)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox35)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox34)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox13)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox14)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox15)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox16)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox17)
        Me.SettingsGroupThree.Controls.Add(Me.ValueBox18)
        Me.SettingsGroupThree.Location = New System.Drawing.Point(782, 688)
        Me.SettingsGroupThree.Name = StringTable.GroupThreeName()
        Me.SettingsGroupThree.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupThree.TabIndex = 14
        Me.SettingsGroupThree.TabStop = False
        '
        'ValueBox39
        '
        Me.ValueBox39.Location = New System.Drawing.Point(6, 593)
        Me.ValueBox39.Name = StringTable.Box39Name()
        Me.ValueBox39.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox39.TabIndex = 13
        '
        'ValueBox38
        '
        Me.ValueBox38.Location = New System.Drawing.Point(6, 545)
        Me.ValueBox38.Name = StringTable.Box38Name()
        Me.ValueBox38.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox38.TabIndex = 12
        '
        'ValueBox37
        '
        Me.ValueBox37.Location = New System.Drawing.Point(6, 495)
        Me.ValueBox37.Name = StringTable.Box37Name()
        Me.ValueBox37.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox37.TabIndex = 11
        '
        'ValueBox36
        '
        Me.ValueBox36.Location = New System.Drawing.Point(6, 447)
        Me.ValueBox36.Name = StringTable.Box36Name()
        Me.ValueBox36.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox36.TabIndex = 10
        '
        'ValueBox35
        '
        Me.ValueBox35.Location = New System.Drawing.Point(6, 399)
        Me.ValueBox35.Name = StringTable.Box35Name()
        Me.ValueBox35.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox35.TabIndex = 9
        '
        'ValueBox34
        '
        Me.ValueBox34.Location = New System.Drawing.Point(6, 348)
        Me.ValueBox34.Name = StringTable.Box34Name()
        Me.ValueBox34.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox34.TabIndex = 8
        '
        'ValueBox13
        '
        Me.ValueBox13.Location = New System.Drawing.Point(6, 37)
        Me.ValueBox13.Name = StringTable.Box13Name()
        Me.ValueBox13.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox13.TabIndex = 2
        '
        'ValueBox14
        '
        Me.ValueBox14.Location = New System.Drawing.Point(6, 86)
        Me.ValueBox14.Name = StringTable.Box14Name()
        Me.ValueBox14.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox14.TabIndex = 3
        '
        'ValueBox15
        '
        Me.ValueBox15.Location = New System.Drawing.Point(6, 137)
        Me.ValueBox15.Name = StringTable.Box15Name()
        Me.ValueBox15.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox15.TabIndex = 4
        '
        'ValueBox16
        '
        Me.ValueBox16.Location = New System.Drawing.Point(6, 190)
        Me.ValueBox16.Name = StringTable.Box16Name()
        Me.ValueBox16.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox16.TabIndex = 5
        '
        'ValueBox17
        '
        Me.ValueBox17.Location = New System.Drawing.Point(6, 244)
        Me.ValueBox17.Name = StringTable.Box17Name()
        Me.ValueBox17.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox17.TabIndex = 6
        '
        'ValueBox18
        '
        Me.ValueBox18.Location = New System.Drawing.Point(6, 296)
        Me.ValueBox18.Name = StringTable.Box18Name()
        Me.ValueBox18.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox18.TabIndex = 7
        '
        'SettingsGroupTwo
        '
        Me.SettingsGroupTwo.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox33)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox32)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox31)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox30)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox29)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox28)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox7)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox8)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox9)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox10)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox11)
        Me.SettingsGroupTwo.Controls.Add(Me.ValueBox12)
        Me.SettingsGroupTwo.Location = New System.Drawing.Point(399, 688)
        Me.SettingsGroupTwo.Name = StringTable.GroupTwoName()
        Me.SettingsGroupTwo.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupTwo.TabIndex = 13
        Me.SettingsGroupTwo.TabStop = False
        '
        'ValueBox33
        '
        Me.ValueBox33.Location = New System.Drawing.Point(6, 593)
        Me.ValueBox33.Name = StringTable.Box33Name()
        Me.ValueBox33.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox33.TabIndex = 13
        '
        'ValueBox32
        '
        Me.ValueBox32.Location = New System.Drawing.Point(6, 545)
        Me.ValueBox32.Name = StringTable.Box32Name()
        Me.ValueBox32.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox32.TabIndex = 12
        '
        'ValueBox31
        '
        Me.ValueBox31.Location = New System.Drawing.Point(6, 495)
        Me.ValueBox31.Name = StringTable.Box31Name()
        Me.ValueBox31.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox31.TabIndex = 11
        '
        'ValueBox30
        '
        Me.ValueBox30.Location = New System.Drawing.Point(6, 447)
        Me.ValueBox30.Name = StringTable.Box30Name()
        Me.ValueBox30.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox30.TabIndex = 10
        '
        'ValueBox29
        '
        Me.ValueBox29.Location = New System.Drawing.Point(6, 399)
        Me.ValueBox29.Name = StringTable.Box29Name()
        Me.ValueBox29.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox29.TabIndex = 9
        '
        'ValueBox28
        '
        Me.ValueBox28.Location = New System.Drawing.Point(6, 348)
        Me.ValueBox28.Name = StringTable.Box28Name()
        Me.ValueBox28.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox28.TabIndex = 8
        '
        'ValueBox7
        '
        Me.ValueBox7.Location = New System.Drawing.Point(6, 37)
        Me.ValueBox7.Name = StringTable.Box7Name()
        Me.ValueBox7.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox7.TabIndex = 2
        '
        'ValueBox8
        '
        Me.ValueBox8.Location = New System.Drawing.Point(6, 86)
        Me.ValueBox8.Name = StringTable.Box8Name()
        Me.ValueBox8.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox8.TabIndex = 3
        '
        'ValueBox9
        '
        Me.ValueBox9.Location = New System.Drawing.Point(6, 137)
        Me.ValueBox9.Name = StringTable.Box9Name()
        Me.ValueBox9.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox9.TabIndex = 4
        '
        'ValueBox10
        '
        Me.ValueBox10.Location = New System.Drawing.Point(6, 190)
        Me.ValueBox10.Name = StringTable.Box10Name()
        Me.ValueBox10.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox10.TabIndex = 5
        '
        'ValueBox11
        '
        Me.ValueBox11.Location = New System.Drawing.Point(6, 244)
        Me.ValueBox11.Name = StringTable.Box11Name()
        Me.ValueBox11.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox11.TabIndex = 6
        '
        'ValueBox12
        '
        Me.ValueBox12.Location = New System.Drawing.Point(6, 298)
        Me.ValueBox12.Name = StringTable.Box12Name()
        Me.ValueBox12.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox12.TabIndex = 7
        '
        'SettingsGroupOne
        '
        Me.SettingsGroupOne.BackColor = System.Drawing.Color.Transparent
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox27)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox26)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox25)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox24)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox23)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox22)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox1)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox2)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox3)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox6)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox4)
        Me.SettingsGroupOne.Controls.Add(Me.ValueBox5)
        Me.SettingsGroupOne.Location = New System.Drawing.Point(16, 688)
        Me.SettingsGroupOne.Name = StringTable.GroupOneName()
        Me.SettingsGroupOne.Size = New System.Drawing.Size(348, 636)
        Me.SettingsGroupOne.TabIndex = 12
        Me.SettingsGroupOne.TabStop = False
        '
        'ValueBox27
        '
        Me.ValueBox27.Location = New System.Drawing.Point(6, 593)
        Me.ValueBox27.Name = StringTable.Box27Name()
        Me.ValueBox27.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox27.TabIndex = 13
        '
        'ValueBox26
        '
        Me.ValueBox26.Location = New System.Drawing.Point(6, 545)
        Me.ValueBox26.Name = StringTable.Box26Name()
        Me.ValueBox26.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox26.TabIndex = 12
        '
        'ValueBox25
        '
        Me.ValueBox25.Location = New System.Drawing.Point(6, 495)
        Me.ValueBox25.Name = StringTable.Box25Name()
        Me.ValueBox25.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox25.TabIndex = 11
        '
        'ValueBox24
        '
        Me.ValueBox24.Location = New System.Drawing.Point(6, 447)
        Me.ValueBox24.Name = StringTable.Box24Name()
        Me.ValueBox24.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox24.TabIndex = 10
        '
        'ValueBox23
        '
        Me.ValueBox23.Location = New System.Drawing.Point(6, 399)
        Me.ValueBox23.Name = StringTable.Box23Name()
        Me.ValueBox23.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox23.TabIndex = 9
        '
        'ValueBox22
        '
        Me.ValueBox22.Location = New System.Drawing.Point(6, 348)
        Me.ValueBox22.Name = StringTable.Box22Name()
        Me.ValueBox22.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox22.TabIndex = 8
        '
        'ValueBox1
        '
        Me.ValueBox1.Location = New System.Drawing.Point(6, 37)
        Me.ValueBox1.Name = StringTable.Box1Name()
        Me.ValueBox1.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox1.TabIndex = 2
        '
        'ValueBox2
        '
        Me.ValueBox2.Location = New System.Drawing.Point(6, 86)
        Me.ValueBox2.Name = StringTable.Box2Name()
        Me.ValueBox2.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox2.TabIndex = 3
        '
        'ValueBox3
        '
        Me.ValueBox3.Location = New System.Drawing.Point(6, 137)
        Me.ValueBox3.Name = StringTable.Box3Name()
        Me.ValueBox3.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox3.TabIndex = 4
        '
        'ValueBox6
        '
        Me.ValueBox6.Location = New System.Drawing.Point(6, 296)
        Me.ValueBox6.Name = StringTable.Box6Name()
        Me.ValueBox6.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox6.TabIndex = 7
        '
        'ValueBox4
        '
        Me.ValueBox4.Location = New System.Drawing.Point(6, 190)
        Me.ValueBox4.Name = StringTable.Box4Name()
        Me.ValueBox4.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox4.TabIndex = 5
        '
        'ValueBox5
        '
        Me.ValueBox5.Location = New System.Drawing.Point(6, 244)
        Me.ValueBox5.Name = StringTable.Box5Name()
        Me.ValueBox5.Size = New System.Drawing.Size(331, 26)
        Me.ValueBox5.TabIndex = 6
        '
        'ContentScrollBar
        '
        Me.ContentScrollBar.Location = New System.Drawing.Point(1162, 1)
        Me.ContentScrollBar.Name = StringTable.ScrollBarName()
        Me.ContentScrollBar.Size = New System.Drawing.Size(29, 533)
        Me.ContentScrollBar.SmallChange = 10
        Me.ContentScrollBar.TabIndex = 13
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 750)
        Me.ControlBox = False
        Me.Controls.Add(Me.ContentScrollBar)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Font = New System.Drawing.Font(StringTable.FontName(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringTable.IconKey()), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = StringTable.FormName()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = StringTable.FormTitle()
        Me.MainPanel.ResumeLayout(False)
        Me.SettingsGroupSeven.ResumeLayout(False)
        Me.SettingsGroupSeven.PerformLayout()
        Me.SettingsGroupSix.ResumeLayout(False)
        Me.SettingsGroupSix.PerformLayout()
        Me.SettingsGroupFive.ResumeLayout(False)
        Me.SettingsGroupFive.PerformLayout()
        Me.SettingsGroupFour.ResumeLayout(False)
        Me.SettingsGroupFour.PerformLayout()
        Me.SettingsGroupThree.ResumeLayout(False)
        Me.SettingsGroupThree.PerformLayout()
        Me.SettingsGroupTwo.ResumeLayout(False)
        Me.SettingsGroupTwo.PerformLayout()
        Me.SettingsGroupOne.ResumeLayout(False)
        Me.SettingsGroupOne.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CloseButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents MainPanel As Panel
    Friend WithEvents SettingsGroupFive As GroupBox
    Friend WithEvents ValueBoxA12 As TextBox
    Friend WithEvents ValueBoxA11 As TextBox
    Friend WithEvents ValueBoxA10 As TextBox
    Friend WithEvents ValueBoxA9 As TextBox
    Friend WithEvents ValueBoxA8 As TextBox
    Friend WithEvents ValueBoxA7 As TextBox
    Friend WithEvents ValueBoxA1 As TextBox
    Friend WithEvents ValueBoxA2 As TextBox
    Friend WithEvents ValueBoxA3 As TextBox
    Friend WithEvents ValueBoxA6 As TextBox
    Friend WithEvents ValueBoxA4 As TextBox
    Friend WithEvents ValueBoxA5 As TextBox
    Friend WithEvents SettingsGroupFour As GroupBox
    Friend WithEvents ValueBox21 As TextBox
    Friend WithEvents ValueBox20 As TextBox
    Friend WithEvents ValueBox19 As TextBox
    Friend WithEvents SettingsGroupThree As GroupBox
    Friend WithEvents ValueBox39 As TextBox
    Friend WithEvents ValueBox38 As TextBox
    Friend WithEvents ValueBox37 As TextBox
    Friend WithEvents ValueBox36 As TextBox
    Friend WithEvents ValueBox35 As TextBox
    Friend WithEvents ValueBox34 As TextBox
    Friend WithEvents ValueBox13 As TextBox
    Friend WithEvents ValueBox14 As TextBox
    Friend WithEvents ValueBox15 As TextBox
    Friend WithEvents ValueBox16 As TextBox
    Friend WithEvents ValueBox17 As TextBox
    Friend WithEvents ValueBox18 As TextBox
    Friend WithEvents SettingsGroupTwo As GroupBox
    Friend WithEvents ValueBox33 As TextBox
    Friend WithEvents ValueBox32 As TextBox
    Friend WithEvents ValueBox31 As TextBox
    Friend WithEvents ValueBox30 As TextBox
    Friend WithEvents ValueBox29 As TextBox
    Friend WithEvents ValueBox28 As TextBox
    Friend WithEvents ValueBox7 As TextBox
    Friend WithEvents ValueBox8 As TextBox
    Friend WithEvents ValueBox9 As TextBox
    Friend WithEvents ValueBox10 As TextBox
    Friend WithEvents ValueBox11 As TextBox
    Friend WithEvents ValueBox12 As TextBox
    Friend WithEvents SettingsGroupOne As GroupBox
    Friend WithEvents ValueBox27 As TextBox
    Friend WithEvents ValueBox26 As TextBox
    Friend WithEvents ValueBox25 As TextBox
    Friend WithEvents ValueBox24 As TextBox
    Friend WithEvents ValueBox23 As TextBox
    Friend WithEvents ValueBox22 As TextBox
    Friend WithEvents ValueBox1 As TextBox
    Friend WithEvents ValueBox2 As TextBox
    Friend WithEvents ValueBox3 As TextBox
    Friend WithEvents ValueBox6 As TextBox
    Friend WithEvents ValueBox4 As TextBox
    Friend WithEvents ValueBox5 As TextBox
    Friend WithEvents SettingsGroupSeven As GroupBox
    Friend WithEvents ValueBoxA36 As TextBox
    Friend WithEvents ValueBoxA35 As TextBox
    Friend WithEvents ValueBoxA34 As TextBox
    Friend WithEvents ValueBoxA33 As TextBox
    Friend WithEvents ValueBoxA32 As TextBox
    Friend WithEvents ValueBoxA31 As TextBox
    Friend WithEvents ValueBoxA25 As TextBox
    Friend WithEvents ValueBoxA26 As TextBox
    Friend WithEvents ValueBoxA27 As TextBox
    Friend WithEvents ValueBoxA30 As TextBox
    Friend WithEvents ValueBoxA28 As TextBox
    Friend WithEvents ValueBoxA29 As TextBox
    Friend WithEvents SettingsGroupSix As GroupBox
    Friend WithEvents ValueBoxA24 As TextBox
    Friend WithEvents ValueBoxA23 As TextBox
    Friend WithEvents ValueBoxA22 As TextBox
    Friend WithEvents ValueBoxA21 As TextBox
    Friend WithEvents ValueBoxA20 As TextBox
    Friend WithEvents ValueBoxA19 As TextBox
    Friend WithEvents ValueBoxA13 As TextBox
    Friend WithEvents ValueBoxA14 As TextBox
    Friend WithEvents ValueBoxA15 As TextBox
    Friend WithEvents ValueBoxA18 As TextBox
    Friend WithEvents ValueBoxA16 As TextBox
    Friend WithEvents ValueBoxA17 As TextBox
    Friend WithEvents ContentScrollBar As VScrollBar
End Class
