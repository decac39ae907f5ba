Option Strict Off
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Binds each config record to the label and control its ConfigIndex names, shows that
    ''' control's setup tab, and applies the label text, box style, list items or numeric limits.
    ''' Does nothing when ConfigRecords is Nothing.
    ''' </summary>
    Private Sub ConfigureComboBoxes()
        Dim I As Integer
        Dim CurrentLabel As Label
        ' These two variables are reassigned only by the cases for their own kind of control, so
        ' each keeps the control chosen by an earlier record. A record's ObjectStyle must
        ' therefore match its index range: 0 or 2 for indexes 1 to 98, and 3 or 4 for indexes of
        ' 200 and up.
        Dim CurrentComboBox As ComboBox = ComboBox1
        Dim CurrentNumericUpDown As NumericUpDown = NumericUpDown200
        Dim J As Integer
        If ConfigRecords Is Nothing Then Exit Sub

        'This subroutine will configure the Data Entry Name, Minimum Data Range and Maximum Data Value for each Data Entry field
        For I = 0 To ConfigRecords.GetUpperBound(0)
            ' Indexes 1 to 98 pair lblSetupN with ComboBoxN. Indexes 200 and up pair
            ' NumericUpDownN with LabelN, and only the fifteen values listed below are accepted.
            Select Case ConfigRecords(I).ConfigIndex 'Config Item Index for this item
                Case 1 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup1
                    CurrentComboBox = ComboBox1
                Case 2 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup2
                    CurrentComboBox = ComboBox2
                Case 3 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup3
                    CurrentComboBox = ComboBox3
                Case 4 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup4
                    CurrentComboBox = ComboBox4
                Case 5 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup5
                    CurrentComboBox = ComboBox5
                Case 6 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup6
                    CurrentComboBox = ComboBox6
                Case 7 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup7
                    CurrentComboBox = ComboBox7
                Case 8 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup8
                    CurrentComboBox = ComboBox8
                Case 9 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup9
                    CurrentComboBox = ComboBox9
                Case 10 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup10
                    CurrentComboBox = ComboBox10
                Case 11 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup11
                    CurrentComboBox = ComboBox11
                Case 12 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup12
                    CurrentComboBox = ComboBox12
                Case 13 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup13
                    CurrentComboBox = ComboBox13
                Case 14 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup14
                    CurrentComboBox = ComboBox14
                Case 15 'Connects configuration data with the text box that the user will be entering data into for editing the Data Entry Parameter for this MUX modules on the Setup Tab
                    CurrentLabel = lblSetup15
                    CurrentComboBox = ComboBox15
                Case 16
                    CurrentLabel = lblSetup16
                    CurrentComboBox = ComboBox16
                Case 17
                    CurrentLabel = lblSetup17
                    CurrentComboBox = ComboBox17
                Case 18
                    CurrentLabel = lblSetup18
                    CurrentComboBox = ComboBox18
                Case 19
                    CurrentLabel = lblSetup19
                    CurrentComboBox = ComboBox19
                Case 20
                    CurrentLabel = lblSetup20
                    CurrentComboBox = ComboBox20
                Case 21
                    CurrentLabel = lblSetup21
                    CurrentComboBox = ComboBox21
                Case 22
                    CurrentLabel = lblSetup22
                    CurrentComboBox = ComboBox22
                Case 23
                    CurrentLabel = lblSetup23
                    CurrentComboBox = ComboBox23
                Case 24
                    CurrentLabel = lblSetup24
                    CurrentComboBox = ComboBox24
                Case 25
                    CurrentLabel = lblSetup25
                    CurrentComboBox = ComboBox25
                Case 26
                    CurrentLabel = lblSetup26
                    CurrentComboBox = ComboBox26
                Case 27
                    CurrentLabel = lblSetup27
                    CurrentComboBox = ComboBox27
                Case 28
                    CurrentLabel = lblSetup28
                    CurrentComboBox = ComboBox28
                Case 29
                    CurrentLabel = lblSetup29
                    CurrentComboBox = ComboBox29
                Case 30
                    CurrentLabel = lblSetup30
                    CurrentComboBox = ComboBox30
                Case 31
                    CurrentLabel = lblSetup31
                    CurrentComboBox = ComboBox31
                Case 32
                    CurrentLabel = lblSetup32
                    CurrentComboBox = ComboBox32
                Case 33
                    CurrentLabel = lblSetup33
                    CurrentComboBox = ComboBox33
                Case 34
                    CurrentLabel = lblSetup34
                    CurrentComboBox = ComboBox34
                Case 35
                    CurrentLabel = lblSetup35
                    CurrentComboBox = ComboBox35
                Case 36
                    CurrentLabel = lblSetup36
                    CurrentComboBox = ComboBox36
                Case 37
                    CurrentLabel = lblSetup37
                    CurrentComboBox = ComboBox37
                Case 38
                    CurrentLabel = lblSetup38
                    CurrentComboBox = ComboBox38
                Case 39
                    CurrentLabel = lblSetup39
                    CurrentComboBox = ComboBox39
                Case 40
                    CurrentLabel = lblSetup40
                    CurrentComboBox = ComboBox40
                Case 41
                    CurrentLabel = lblSetup41
                    CurrentComboBox = ComboBox41
                Case 42
                    CurrentLabel = lblSetup42
                    CurrentComboBox = ComboBox42
                Case 43
                    CurrentLabel = lblSetup43
                    CurrentComboBox = ComboBox43
                Case 44
                    CurrentLabel = lblSetup44
                    CurrentComboBox = ComboBox44
                Case 45
                    CurrentLabel = lblSetup45
                    CurrentComboBox = ComboBox45
                Case 46
                    CurrentLabel = lblSetup46
                    CurrentComboBox = ComboBox46
                Case 47
                    CurrentLabel = lblSetup47
                    CurrentComboBox = ComboBox47
                Case 48
                    CurrentLabel = lblSetup48
                    CurrentComboBox = ComboBox48
                Case 49
                    CurrentLabel = lblSetup49
                    CurrentComboBox = ComboBox49
                Case 50
                    CurrentLabel = lblSetup50
                    CurrentComboBox = ComboBox50
                Case 51
                    CurrentLabel = lblSetup51
                    CurrentComboBox = ComboBox51
                Case 52
                    CurrentLabel = lblSetup52
                    CurrentComboBox = ComboBox52
                Case 53
                    CurrentLabel = lblSetup53
                    CurrentComboBox = ComboBox53
                Case 54
                    CurrentLabel = lblSetup54
                    CurrentComboBox = ComboBox54
                Case 55
                    CurrentLabel = lblSetup55
                    CurrentComboBox = ComboBox55
                Case 56
                    CurrentLabel = lblSetup56
                    CurrentComboBox = ComboBox56
                Case 57
                    CurrentLabel = lblSetup57
                    CurrentComboBox = ComboBox57
                Case 58
                    CurrentLabel = lblSetup58
                    CurrentComboBox = ComboBox58
                Case 59
                    CurrentLabel = lblSetup59
                    CurrentComboBox = ComboBox59
                Case 60
                    CurrentLabel = lblSetup60
                    CurrentComboBox = ComboBox60
                Case 61
                    CurrentLabel = lblSetup61
                    CurrentComboBox = ComboBox61
                Case 62
                    CurrentLabel = lblSetup62
                    CurrentComboBox = ComboBox62
                Case 63
                    CurrentLabel = lblSetup63
                    CurrentComboBox = ComboBox63
                Case 64
                    CurrentLabel = lblSetup64
                    CurrentComboBox = ComboBox64
                Case 65
                    CurrentLabel = lblSetup65
                    CurrentComboBox = ComboBox65
                Case 66
                    CurrentLabel = lblSetup66
                    CurrentComboBox = ComboBox66
                Case 67
                    CurrentLabel = lblSetup67
                    CurrentComboBox = ComboBox67
                Case 68
                    CurrentLabel = lblSetup68
                    CurrentComboBox = ComboBox68
                Case 69
                    CurrentLabel = lblSetup69
                    CurrentComboBox = ComboBox69
                Case 70
                    CurrentLabel = lblSetup70
                    CurrentComboBox = ComboBox70
                Case 71
                    CurrentLabel = lblSetup71
                    CurrentComboBox = ComboBox71
                Case 72
                    CurrentLabel = lblSetup72
                    CurrentComboBox = ComboBox72
                Case 73
                    CurrentLabel = lblSetup73
                    CurrentComboBox = ComboBox73
                Case 74
                    CurrentLabel = lblSetup74
                    CurrentComboBox = ComboBox74
                Case 75
                    CurrentLabel = lblSetup75
                    CurrentComboBox = ComboBox75
                Case 76
                    CurrentLabel = lblSetup76
                    CurrentComboBox = ComboBox76
                Case 77
                    CurrentLabel = lblSetup77
                    CurrentComboBox = ComboBox77
                Case 78
                    CurrentLabel = lblSetup78
                    CurrentComboBox = ComboBox78
                Case 79
                    CurrentLabel = lblSetup79
                    CurrentComboBox = ComboBox79
                Case 80
                    CurrentLabel = lblSetup80
                    CurrentComboBox = ComboBox80
                Case 81
                    CurrentLabel = lblSetup81
                    CurrentComboBox = ComboBox81
                Case 82
                    CurrentLabel = lblSetup82
                    CurrentComboBox = ComboBox82
                Case 83
                    CurrentLabel = lblSetup83
                    CurrentComboBox = ComboBox83
                Case 84
                    CurrentLabel = lblSetup84
                    CurrentComboBox = ComboBox84
                Case 85
                    CurrentLabel = lblSetup85
                    CurrentComboBox = ComboBox85
                Case 86
                    CurrentLabel = lblSetup86
                    CurrentComboBox = ComboBox86
                Case 87
                    CurrentLabel = lblSetup87
                    CurrentComboBox = ComboBox87
                Case 88
                    CurrentLabel = lblSetup88
                    CurrentComboBox = ComboBox88
                Case 89
                    CurrentLabel = lblSetup89
                    CurrentComboBox = ComboBox89
                Case 90
                    CurrentLabel = lblSetup90
                    CurrentComboBox = ComboBox90
                Case 91
                    CurrentLabel = lblSetup91
                    CurrentComboBox = ComboBox91
                Case 92
                    CurrentLabel = lblSetup92
                    CurrentComboBox = ComboBox92
                Case 93
                    CurrentLabel = lblSetup93
                    CurrentComboBox = ComboBox93
                Case 94
                    CurrentLabel = lblSetup94
                    CurrentComboBox = ComboBox94
                Case 95
                    CurrentLabel = lblSetup95
                    CurrentComboBox = ComboBox95
                Case 96
                    CurrentLabel = lblSetup96
                    CurrentComboBox = ComboBox96
                Case 97
                    CurrentLabel = lblSetup97
                    CurrentComboBox = ComboBox97
                Case 98
                    CurrentLabel = lblSetup98
                    CurrentComboBox = ComboBox98
                Case 200
                    CurrentNumericUpDown = NumericUpDown200
                    CurrentLabel = Label200
                Case 201
                    CurrentNumericUpDown = NumericUpDown201
                    CurrentLabel = Label201
                Case 202
                    CurrentNumericUpDown = NumericUpDown202
                    CurrentLabel = Label202
                Case 210
                    CurrentNumericUpDown = NumericUpDown210
                    CurrentLabel = Label210
                Case 211
                    CurrentNumericUpDown = NumericUpDown211
                    CurrentLabel = Label211
                Case 212
                    CurrentNumericUpDown = NumericUpDown212
                    CurrentLabel = Label212
                Case 220
                    CurrentNumericUpDown = NumericUpDown220
                    CurrentLabel = Label220
                Case 221
                    CurrentNumericUpDown = NumericUpDown221
                    CurrentLabel = Label221
                Case 222
                    CurrentNumericUpDown = NumericUpDown222
                    CurrentLabel = Label222
                Case 230
                    CurrentNumericUpDown = NumericUpDown230
                    CurrentLabel = Label230
                Case 231
                    CurrentNumericUpDown = NumericUpDown231
                    CurrentLabel = Label231
                Case 232
                    CurrentNumericUpDown = NumericUpDown232
                    CurrentLabel = Label232
                Case 240
                    CurrentNumericUpDown = NumericUpDown240
                    CurrentLabel = Label240
                Case 241
                    CurrentNumericUpDown = NumericUpDown241
                    CurrentLabel = Label241
                Case 242
                    CurrentNumericUpDown = NumericUpDown242
                    CurrentLabel = Label242
                ' This skips only this record, which stays unbound; the records after it are
                ' still bound.
                Case Else
                    MsgBox("Invalid Config File Index Value for User Interface Data Entry Items", MsgBoxStyle.Critical)
                    Continue For
            End Select
            ' Setup tabs hold fourteen entries each: 1 to 14 on TabSetup1, 15 to 28 on TabSetup2,
            ' and so on up to 85 to 98 on TabSetup7. For example, index 30 is not below 29 but is
            ' below 43, so it shows TabSetup3. Indexes of 200 and up match no branch and show no
            ' tab.
            If ConfigRecords(I).ConfigIndex < 15 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup1)
            ElseIf ConfigRecords(I).ConfigIndex < 29 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup2)
            ElseIf ConfigRecords(I).ConfigIndex < 43 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup3)
            ElseIf ConfigRecords(I).ConfigIndex < 57 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup4)
            ElseIf ConfigRecords(I).ConfigIndex < 71 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup5)
            ElseIf ConfigRecords(I).ConfigIndex < 85 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup6)
            ElseIf ConfigRecords(I).ConfigIndex < 99 Then
                Mytabs.Show(clsMyTabs.TabNames.TabSetup7)
            End If

            ' Only styles 0, 2, 3 and 4 bind controls. Any other style leaves ObjectCtrl and
            ' LabelCtrl unset for this record.
            Select Case ConfigRecords(I).ObjectStyle 'Control Style
                Case 0 'Combo Box (Dropdown Combo)
                    ConfigRecords(I).ObjectCtrl = CurrentComboBox
                    ConfigRecords(I).LabelCtrl = CurrentLabel
                    CurrentComboBox.Visible = True  'Assign the name to the combo box/label combination on the form here
                    CurrentLabel.Visible = True
                    CurrentLabel.Text = ConfigRecords(I).LabelName
                    CurrentComboBox.MaxLength = ConfigRecords(I).MaxLengthText
                    ' ObjectStyle is converted straight to ComboBoxStyle, where 0 is Simple, 1 is
                    ' DropDown and 2 is DropDownList. So style 0 gives an editable box with no
                    ' drop-down arrow, and only that style gets the range check in the LostFocus
                    ' handler.
                    CurrentComboBox.DropDownStyle = ConfigRecords(I).ObjectStyle
                Case 2 'Combo Box (Dropdown List)
                    ConfigRecords(I).ObjectCtrl = CurrentComboBox
                    ConfigRecords(I).LabelCtrl = CurrentLabel
                    CurrentComboBox.Visible = True    'Assign the name to the combo box/label combination on the form here
                    CurrentLabel.Visible = True
                    CurrentLabel.Text = ConfigRecords(I).LabelName
                    CurrentComboBox.MaxLength = ConfigRecords(I).MaxLengthText
                    CurrentComboBox.DropDownStyle = ConfigRecords(I).ObjectStyle
                    'Add list members to the display combo box list
                    For J = 0 To ConfigRecords(I).ListItems.GetUpperBound(0)
                        CurrentComboBox.Items.Add(ConfigRecords(I).ListItems(J))
                    Next J
                Case 3 To 4 'Numeric Up Down Control
                    ' Unlike the combo styles, this branch sets no LabelCtrl and makes neither
                    ' control visible. The focus and key handlers skip records of style 3 and
                    ' above, so they never read these fields.
                    CurrentLabel.Text = ConfigRecords(I).LabelName
                    ConfigRecords(I).ObjectCtrl = CurrentNumericUpDown
                    ' CInt rounds to the nearest whole number and sends halves to the even side,
                    ' so a limit of 2.5 becomes 2 and 3.5 becomes 4. Fractional limits are lost.
                    CurrentNumericUpDown.Minimum = CInt(ConfigRecords(I).MinLimit)
                    ' Minimum is set first. NumericUpDown raises Maximum when Minimum is set above
                    ' it, and lowers Minimum when Maximum is set below it. With MinLimit 10 and
                    ' MaxLimit 5, the range ends up as 5 to 5.
                    CurrentNumericUpDown.Maximum = CInt(ConfigRecords(I).MaxLimit)
            End Select
        Next I
    End Sub
    ''' <summary>
    ''' Binds each monitor record by ConfigIndex 101 to 127 to a name label and a value label, and
    ''' shows the matching monitor tab. Only the name label gets text here. Does nothing when
    ''' ConfigMonitors is Nothing.
    ''' </summary>
    Private Sub ConfigureMonitors()
        Dim I As Integer
        Dim CurrentMonitorNameLabel As Label
        Dim CurrentMonitorValueLabel As Label
        If ConfigMonitors Is Nothing Then Exit Sub
        'This subroutine will configure the Configuration Monitor Names to each Monitor Field
        For I = 0 To ConfigMonitors.GetUpperBound(0)
            'This case statement assigns the label name on the form to the index here
            Select Case ConfigMonitors(I).ConfigIndex 'Config Item Index for this item
                Case 101
                    CurrentMonitorNameLabel = LabelMonitor1
                    CurrentMonitorValueLabel = lblMonitor1
                Case 102
                    CurrentMonitorNameLabel = LabelMonitor2
                    CurrentMonitorValueLabel = lblMonitor2
                Case 103
                    CurrentMonitorNameLabel = LabelMonitor3
                    CurrentMonitorValueLabel = lblMonitor3
                Case 104
                    CurrentMonitorNameLabel = LabelMonitor4
                    CurrentMonitorValueLabel = lblMonitor4
                Case 105
                    CurrentMonitorNameLabel = LabelMonitor5
                    CurrentMonitorValueLabel = lblMonitor5
                Case 106
                    CurrentMonitorNameLabel = LabelMonitor6
                    CurrentMonitorValueLabel = lblMonitor6
                Case 107
                    CurrentMonitorNameLabel = LabelMonitor7
                    CurrentMonitorValueLabel = lblMonitor7
                Case 108
                    CurrentMonitorNameLabel = LabelMonitor8
                    CurrentMonitorValueLabel = lblMonitor8
                Case 109
                    CurrentMonitorNameLabel = LabelMonitor9
                    CurrentMonitorValueLabel = lblMonitor9
                Case 110
                    CurrentMonitorNameLabel = LabelMonitor10
                    CurrentMonitorValueLabel = lblMonitor10
                Case 111
                    CurrentMonitorNameLabel = LabelMonitor11
                    CurrentMonitorValueLabel = lblMonitor11
                Case 112
                    CurrentMonitorNameLabel = LabelMonitor12
                    CurrentMonitorValueLabel = lblMonitor12
                Case 113
                    CurrentMonitorNameLabel = LabelMonitor13
                    CurrentMonitorValueLabel = lblMonitor13
                Case 114
                    CurrentMonitorNameLabel = LabelMonitor14
                    CurrentMonitorValueLabel = lblMonitor14
                Case 115
                    CurrentMonitorNameLabel = LabelMonitor15
                    CurrentMonitorValueLabel = lblMonitor15
                Case 116
                    CurrentMonitorNameLabel = LabelMonitor16
                    CurrentMonitorValueLabel = lblMonitor16
                Case 117
                    CurrentMonitorNameLabel = LabelMonitor17
                    CurrentMonitorValueLabel = lblMonitor17
                Case 118
                    CurrentMonitorNameLabel = LabelMonitor18
                    CurrentMonitorValueLabel = lblMonitor18
                Case 119
                    CurrentMonitorNameLabel = LabelMonitor19
                    CurrentMonitorValueLabel = lblMonitor19
                Case 120
                    CurrentMonitorNameLabel = LabelMonitor20
                    CurrentMonitorValueLabel = lblMonitor20
                Case 121
                    CurrentMonitorNameLabel = LabelMonitor21
                    CurrentMonitorValueLabel = lblMonitor21
                Case 122
                    CurrentMonitorNameLabel = LabelMonitor22
                    CurrentMonitorValueLabel = lblMonitor22
                Case 123
                    CurrentMonitorNameLabel = LabelMonitor23
                    CurrentMonitorValueLabel = lblMonitor23
                Case 124
                    CurrentMonitorNameLabel = LabelMonitor24
                    CurrentMonitorValueLabel = lblMonitor24
                Case 125
                    CurrentMonitorNameLabel = LabelMonitor25
                    CurrentMonitorValueLabel = lblMonitor25
                Case 126
                    CurrentMonitorNameLabel = LabelMonitor26
                    CurrentMonitorValueLabel = lblMonitor26
                Case 127
                    CurrentMonitorNameLabel = LabelMonitor27
                    CurrentMonitorValueLabel = lblMonitor27
                ' An unknown index reuses monitor 1's labels, so its name replaces monitor 1's
                ' name, and the last such record wins.
                Case Else
                    CurrentMonitorNameLabel = LabelMonitor1
                    CurrentMonitorValueLabel = lblMonitor1
            End Select
            ConfigMonitors(I).LabelNameCtrl = CurrentMonitorNameLabel
            ConfigMonitors(I).LabelCtrl = CurrentMonitorValueLabel
            ' Monitor tabs hold nine entries each: 101 to 109 on TabMonitor1, 110 to 118 on
            ' TabMonitor2 and 119 to 127 on TabMonitor3. For example, 115 shows TabMonitor2. An
            ' unknown index below 101 shows TabMonitor1, and one above 127 shows no tab.
            If ConfigMonitors(I).ConfigIndex < 110 Then
                Mytabs.Show(clsMyTabs.TabNames.TabMonitor1)
            ElseIf ConfigMonitors(I).ConfigIndex < 119 Then
                Mytabs.Show(clsMyTabs.TabNames.TabMonitor2)
            ElseIf ConfigMonitors(I).ConfigIndex < 128 Then
                Mytabs.Show(clsMyTabs.TabNames.TabMonitor3)
            End If
            ConfigMonitors(I).LabelNameCtrl.Visible = True
            ConfigMonitors(I).LabelCtrl.Visible = True
            ConfigMonitors(I).LabelNameCtrl.Text = ConfigMonitors(I).LabelName
        Next I
    End Sub
    ''' <summary>
    ''' Binds indexes 151 to 155 to btn1 through btn5, then sets each button's text and makes it
    ''' visible. Does nothing when ConfigButtons is Nothing.
    ''' </summary>
    Private Sub ConfigureButtons()
        Dim I As Integer
        Dim CurrentButtonCtrl As Button
        If ConfigButtons Is Nothing Then Exit Sub
        For I = 0 To ConfigButtons.GetUpperBound(0)
            'This case statement assigns the button on the form to the index here
            Select Case ConfigButtons(I).ConfigIndex 'Config Item Index for this item
                Case 151
                    CurrentButtonCtrl = btn1
                Case 152
                    CurrentButtonCtrl = btn2
                Case 153
                    CurrentButtonCtrl = btn3
                Case 154
                    CurrentButtonCtrl = btn4
                Case 155
                    CurrentButtonCtrl = btn5
                ' An unknown index falls back to btn1, so that button takes the name of the last
                ' such record.
                Case Else
                    CurrentButtonCtrl = btn1
            End Select
            ConfigButtons(I).ButtonCtrl = CurrentButtonCtrl
            ConfigButtons(I).ButtonCtrl.Text = ConfigButtons(I).ButtonName
            ConfigButtons(I).ButtonCtrl.Visible = True
        Next I
    End Sub

    ''' <summary>
    ''' Only ComboBox1 through ComboBox89 are wired to this handler, as they are to the LostFocus
    ''' and KeyPress handlers. ComboBox90 to ComboBox98 get no highlighting, range check or key
    ''' filtering. ConfigRecords must be set before any of these boxes takes focus.
    ''' </summary>
    Private Sub ComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus, ComboBox2.GotFocus, ComboBox3.GotFocus, ComboBox4.GotFocus, ComboBox5.GotFocus, ComboBox6.GotFocus, ComboBox7.GotFocus, ComboBox8.GotFocus, ComboBox9.GotFocus, ComboBox10.GotFocus, ComboBox11.GotFocus, ComboBox12.GotFocus, ComboBox13.GotFocus, ComboBox14.GotFocus, ComboBox15.GotFocus, ComboBox16.GotFocus, ComboBox17.GotFocus, ComboBox18.GotFocus, ComboBox19.GotFocus, ComboBox20.GotFocus, ComboBox21.GotFocus, ComboBox22.GotFocus, ComboBox23.GotFocus, ComboBox24.GotFocus, ComboBox25.GotFocus, ComboBox26.GotFocus, ComboBox27.GotFocus, ComboBox28.GotFocus, ComboBox29.GotFocus, ComboBox30.GotFocus, ComboBox31.GotFocus, ComboBox32.GotFocus, ComboBox33.GotFocus, ComboBox34.GotFocus, ComboBox35.GotFocus, ComboBox36.GotFocus, ComboBox37.GotFocus, ComboBox38.GotFocus, ComboBox39.GotFocus, ComboBox40.GotFocus, ComboBox41.GotFocus, ComboBox42.GotFocus, ComboBox43.GotFocus, ComboBox44.GotFocus, ComboBox45.GotFocus, ComboBox46.GotFocus, ComboBox47.GotFocus, ComboBox48.GotFocus, ComboBox49.GotFocus, ComboBox50.GotFocus, ComboBox51.GotFocus, ComboBox52.GotFocus, ComboBox53.GotFocus, ComboBox54.GotFocus, ComboBox55.GotFocus, ComboBox56.GotFocus, ComboBox57.GotFocus, ComboBox58.GotFocus, ComboBox59.GotFocus, ComboBox60.GotFocus, ComboBox61.GotFocus, ComboBox62.GotFocus, ComboBox63.GotFocus, ComboBox64.GotFocus, ComboBox65.GotFocus, ComboBox66.GotFocus, ComboBox67.GotFocus, ComboBox68.GotFocus, ComboBox69.GotFocus, ComboBox70.GotFocus, ComboBox71.GotFocus, ComboBox72.GotFocus, ComboBox73.GotFocus, ComboBox74.GotFocus, ComboBox75.GotFocus, ComboBox76.GotFocus, ComboBox77.GotFocus, ComboBox78.GotFocus, ComboBox79.GotFocus, ComboBox80.GotFocus, ComboBox81.GotFocus, ComboBox82.GotFocus, ComboBox83.GotFocus, ComboBox84.GotFocus, ComboBox85.GotFocus, ComboBox86.GotFocus, ComboBox87.GotFocus, ComboBox88.GotFocus, ComboBox89.GotFocus
        Dim I As Integer
        Dim CurrentBox As ComboBox

        ' Only yellow boxes are turned back to white. A box left red by a failed range check stays
        ' red until it takes focus itself.
        For I = 0 To ConfigRecords.GetUpperBound(0)
            If ConfigRecords(I).ObjectStyle < 3 AndAlso ConfigRecords(I).ObjectCtrl IsNot Nothing Then
                If ConfigRecords(I).ObjectCtrl.BackColor = Color.Yellow Then
                    ConfigRecords(I).ObjectCtrl.BackColor = Color.White
                End If
                ConfigRecords(I).LabelCtrl.BackColor = Color.Transparent
            End If
        Next
        'reset the Earlier selected color back to White and transparent

        CurrentBox = CType(sender, ComboBox)
        For I = 0 To ConfigRecords.GetUpperBound(0)
            If ConfigRecords(I).ObjectStyle < 3 AndAlso ConfigRecords(I).ObjectCtrl IsNot Nothing Then
                ' Records are matched to the sender by control Name, and the first match wins.
                If ConfigRecords(I).ObjectCtrl.Name = CurrentBox.Name Then
                    ConfigRecords(I).LabelCtrl.BackColor = Color.Yellow
                    ' If no record matches this box, DownloadSingleParam keeps the value set for
                    ' the previous box.
                    DownloadSingleParam = ConfigRecords(I).Parameter
                    Exit For
                End If
            End If
        Next I
        'set the new object to the Color Yellow
        CurrentBox.BackColor = Color.Yellow
        ' Black text undoes the white text left by a failed range check, and the next line clears
        ' that check's error text.
        CurrentBox.ForeColor = Color.Black
        ErrorProvider1.SetError(CurrentBox, "")
    End Sub
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus, ComboBox2.LostFocus, ComboBox3.LostFocus, ComboBox4.LostFocus, ComboBox5.LostFocus, ComboBox6.LostFocus, ComboBox7.LostFocus, ComboBox8.LostFocus, ComboBox9.LostFocus, ComboBox10.LostFocus, ComboBox11.LostFocus, ComboBox12.LostFocus, ComboBox13.LostFocus, ComboBox14.LostFocus, ComboBox15.LostFocus, ComboBox16.LostFocus, ComboBox17.LostFocus, ComboBox18.LostFocus, ComboBox19.LostFocus, ComboBox20.LostFocus, ComboBox21.LostFocus, ComboBox22.LostFocus, ComboBox23.LostFocus, ComboBox24.LostFocus, ComboBox25.LostFocus, ComboBox26.LostFocus, ComboBox27.LostFocus, ComboBox28.LostFocus, ComboBox29.LostFocus, ComboBox30.LostFocus, ComboBox31.LostFocus, ComboBox32.LostFocus, ComboBox33.LostFocus, ComboBox34.LostFocus, ComboBox35.LostFocus, ComboBox36.LostFocus, ComboBox37.LostFocus, ComboBox38.LostFocus, ComboBox39.LostFocus, ComboBox40.LostFocus, ComboBox41.LostFocus, ComboBox42.LostFocus, ComboBox43.LostFocus, ComboBox44.LostFocus, ComboBox45.LostFocus, ComboBox46.LostFocus, ComboBox47.LostFocus, ComboBox48.LostFocus, ComboBox49.LostFocus, ComboBox50.LostFocus, ComboBox51.LostFocus, ComboBox52.LostFocus, ComboBox53.LostFocus, ComboBox54.LostFocus, ComboBox55.LostFocus, ComboBox56.LostFocus, ComboBox57.LostFocus, ComboBox58.LostFocus, ComboBox59.LostFocus, ComboBox60.LostFocus, ComboBox61.LostFocus, ComboBox62.LostFocus, ComboBox63.LostFocus, ComboBox64.LostFocus, ComboBox65.LostFocus, ComboBox66.LostFocus, ComboBox67.LostFocus, ComboBox68.LostFocus, ComboBox69.LostFocus, ComboBox70.LostFocus, ComboBox71.LostFocus, ComboBox72.LostFocus, ComboBox73.LostFocus, ComboBox74.LostFocus, ComboBox75.LostFocus, ComboBox76.LostFocus, ComboBox77.LostFocus, ComboBox78.LostFocus, ComboBox79.LostFocus, ComboBox80.LostFocus, ComboBox81.LostFocus, ComboBox82.LostFocus, ComboBox83.LostFocus, ComboBox84.LostFocus, ComboBox85.LostFocus, ComboBox86.LostFocus, ComboBox87.LostFocus, ComboBox88.LostFocus, ComboBox89.LostFocus
        Dim CurrentBox As ComboBox
        Dim MinValue As Single, MaxValue As Single
        Dim Param As String = ""
        Dim value As Single

        ' If no record matches this box, MinValue and MaxValue stay 0 and Param stays empty, so
        ' any nonzero number is then flagged as out of range.
        CurrentBox = CType(sender, ComboBox)
        'This code retrieves the current box limit properties for the current textbox used by the index to locate params information in the table

        For I As Integer = 0 To ConfigRecords.GetUpperBound(0)
            If ConfigRecords(I).ObjectStyle < 3 AndAlso ConfigRecords(I).ObjectCtrl IsNot Nothing Then
                If ConfigRecords(I).ObjectCtrl.Name = CurrentBox.Name Then
                    MinValue = ConfigRecords(I).MinLimit
                    MaxValue = ConfigRecords(I).MaxLimit
                    Param = ConfigRecords(I).DataType
                    Exit For
                End If
            End If
        Next I

        ' Only Simple-style boxes (ObjectStyle 0) are checked. Other styles are never
        ' range-checked and never update DownloadSingleData here.
        If CurrentBox.DropDownStyle = ComboBoxStyle.Simple Then
            ' An empty box is accepted without any marking and leaves DownloadSingleData
            ' unchanged.
            If CurrentBox.Text = "" Then Exit Sub
            ' A DataType of "S", in either case, skips the numeric check. Any other type,
            ' including an empty one, is parsed as a number.
            If UCase(Param) <> "S" Then
                ' Text that does not parse as a number, such as a lone "." that the key filter lets
                ' through, fails the check below like an out-of-range number.
                If IsNumeric(CurrentBox.Text) Then value = CType(CurrentBox.Text, Single)
                ' DownloadSingleData takes the typed text before the range test, so an
                ' out-of-range entry is still stored. The red box and the error text are the only
                ' result of a failed check.
                DownloadSingleData = CurrentBox.Text
                ' Both limits are inclusive. With MinLimit 0 and MaxLimit 100, typing 150 turns
                ' the box red with white text and shows "Number must be between 0 and 100". Typing
                ' 100 passes.
                If Not IsNumeric(CurrentBox.Text) Or value > MaxValue Or value < MinValue Then
                    CurrentBox.BackColor = Color.Red
                    CurrentBox.ForeColor = Color.White
                    ErrorProvider1.SetError(CurrentBox, "Number must be between " & MinValue & " and " & MaxValue)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Filters typed characters by the record's DataType. Types other than "I" and "F", including
    ''' "S", accept every key, and so does a box that matches no record.
    ''' </summary>
    Private Sub ConfigureKeypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress, ComboBox2.KeyPress, ComboBox3.KeyPress, ComboBox4.KeyPress, ComboBox5.KeyPress, ComboBox6.KeyPress, ComboBox7.KeyPress, ComboBox8.KeyPress, ComboBox9.KeyPress, ComboBox10.KeyPress, ComboBox11.KeyPress, ComboBox12.KeyPress, ComboBox13.KeyPress, ComboBox14.KeyPress, ComboBox15.KeyPress, ComboBox16.KeyPress, ComboBox17.KeyPress, ComboBox18.KeyPress, ComboBox19.KeyPress, ComboBox20.KeyPress, ComboBox21.KeyPress, ComboBox22.KeyPress, ComboBox23.KeyPress, ComboBox24.KeyPress, ComboBox25.KeyPress, ComboBox26.KeyPress, ComboBox27.KeyPress, ComboBox28.KeyPress, ComboBox29.KeyPress, ComboBox30.KeyPress, ComboBox31.KeyPress, ComboBox32.KeyPress, ComboBox33.KeyPress, ComboBox34.KeyPress, ComboBox35.KeyPress, ComboBox36.KeyPress, ComboBox37.KeyPress, ComboBox38.KeyPress, ComboBox39.KeyPress, ComboBox40.KeyPress, ComboBox41.KeyPress, ComboBox42.KeyPress, ComboBox43.KeyPress, ComboBox44.KeyPress, ComboBox45.KeyPress, ComboBox46.KeyPress, ComboBox47.KeyPress, ComboBox48.KeyPress, ComboBox49.KeyPress, ComboBox50.KeyPress, ComboBox51.KeyPress, ComboBox52.KeyPress, ComboBox53.KeyPress, ComboBox54.KeyPress, ComboBox55.KeyPress, ComboBox56.KeyPress, ComboBox57.KeyPress, ComboBox58.KeyPress, ComboBox59.KeyPress, ComboBox60.KeyPress, ComboBox61.KeyPress, ComboBox62.KeyPress, ComboBox63.KeyPress, ComboBox64.KeyPress, ComboBox65.KeyPress, ComboBox66.KeyPress, ComboBox67.KeyPress, ComboBox68.KeyPress, ComboBox69.KeyPress, ComboBox70.KeyPress, ComboBox71.KeyPress, ComboBox72.KeyPress, ComboBox73.KeyPress, ComboBox74.KeyPress, ComboBox75.KeyPress, ComboBox76.KeyPress, ComboBox77.KeyPress, ComboBox78.KeyPress, ComboBox79.KeyPress, ComboBox80.KeyPress, ComboBox81.KeyPress, ComboBox82.KeyPress, ComboBox83.KeyPress, ComboBox84.KeyPress, ComboBox85.KeyPress, ComboBox86.KeyPress, ComboBox87.KeyPress, ComboBox88.KeyPress, ComboBox89.KeyPress
        Dim key As Short = Asc(e.KeyChar)
        Dim Param As Char
        Dim CurrentBox As ComboBox

        CurrentBox = CType(sender, ComboBox)
        'This code retrieves the current box parameter type for the current textbox used by the index to locate params information in the table
        For I As Integer = 0 To ConfigRecords.GetUpperBound(0)
            If ConfigRecords(I).ObjectStyle < 3 AndAlso ConfigRecords(I).ObjectCtrl IsNot Nothing Then
                If ConfigRecords(I).ObjectCtrl.Name = CurrentBox.Name Then
                    ' Assigning the upper-cased DataType to a Char keeps only its first character,
                    ' so "Float" is treated as "F" and "int" as "I".
                    Param = UCase(ConfigRecords(I).DataType)
                    Exit For
                End If
            End If
        Next I

        'If data type is of type float but the number has a "." and you hit a "." then make it data type integer to stop the insertion of a second "."
        If Param = "F" And InStr(CurrentBox.Text, ".", CompareMethod.Text) <> 0 Then
            ' Once the text holds a dot, a float box is filtered as an integer box, so a second
            ' "." is refused while digits and backspace still pass. The test looks at the whole
            ' text, so a dot inside a selected span still counts even when the key press would
            ' replace it.
            Param = "I"c
        End If

        'Set rules for acceptable characters typed for a given data type
        If Param = "I" Then  'Integer Data Typed
            ' 8 is backspace. Only digits and backspace pass here. The minus sign is refused, so
            ' negative values cannot be typed into integer or float boxes.
            If ((key < Asc("0")) Or (key > Asc("9"))) And (key <> 8) Then
                key = 0
            End If
        ElseIf Param = "F" And InStr(CurrentBox.Text, ".", CompareMethod.Text) = 0 Then  'Float Data Typed
            ' 46 is ".". This branch is reached only while the text has no dot yet.
            If ((key < Asc("0")) Or (key > Asc("9"))) And (key <> 8) And (key <> 46) Then
                key = 0
            End If
        End If
        'Set actual key press value here
        e.KeyChar = Chr(key)
        ' Putting Chr(0) into KeyChar does not by itself stop the character; setting Handled is
        ' what keeps the key out of the box.
        If key = 0 Then
            e.Handled = True
        Else
            e.KeyChar = Chr(key)
        End If
    End Sub
    Private Sub ComboBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SerialPortToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialPortToolStripMenuItem1.Click
        Mytabs.Show(clsMyTabs.TabNames.TabComSetup)
        Mytabs.SelectTab(clsMyTabs.TabNames.TabComSetup)
    End Sub
    Private Sub ConfigInformationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigInformationToolStripMenuItem.Click
        Mytabs.Show(clsMyTabs.TabNames.TabConfig)
        Mytabs.SelectTab(clsMyTabs.TabNames.TabConfig)
    End Sub
    Private Sub cboComPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboComPort.SelectedIndexChanged
        clsCommunications.ComPort = cboComPort.Text
    End Sub
    Private Sub cboBaud_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBaud.SelectedIndexChanged
        clsCommunications.BaudRate = cboBaud.Text
    End Sub

    Public Sub DataReceived(ByVal RxMessageType As clsCommunications.CommMessage, ByVal RxMessage() As Byte)
        ' RxMessageType is not examined; every message is appended to txtTest the same way.
        txtTest.AppendText(ByteToAscii(RxMessage))
    End Sub

End Class
