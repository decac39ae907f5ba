Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TabSetup3.Controls.Add(Me.lblSetup29)
        Me.TabSetup3.Controls.Add(Me.lblSetupPage3)
        Me.TabSetup3.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup3.Name = "TabSetup3"
        Me.TabSetup3.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup3.TabIndex = 6
        Me.TabSetup3.Text = "Setup 3"
        Me.TabSetup3.UseVisualStyleBackColor = True
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Location = New System.Drawing.Point(182, 410)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox42.TabIndex = 144
        Me.ComboBox42.Visible = False
        '
        'lblSetup42
        '
        Me.lblSetup42.AutoSize = True
        Me.lblSetup42.Location = New System.Drawing.Point(40, 413)
        Me.lblSetup42.Name = "lblSetup42"
        Me.lblSetup42.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup42.TabIndex = 143
        Me.lblSetup42.Text = "Label42"
        Me.lblSetup42.UseWaitCursor = True
        Me.lblSetup42.Visible = False
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Location = New System.Drawing.Point(182, 383)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox41.TabIndex = 142
        Me.ComboBox41.Visible = False
        '
        'lblSetup41
        '
        Me.lblSetup41.AutoSize = True
        Me.lblSetup41.Location = New System.Drawing.Point(40, 386)
        Me.lblSetup41.Name = "lblSetup41"
        Me.lblSetup41.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup41.TabIndex = 141
        Me.lblSetup41.Text = "Label41"
        Me.lblSetup41.UseWaitCursor = True
        Me.lblSetup41.Visible = False
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Location = New System.Drawing.Point(182, 356)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox40.TabIndex = 140
        Me.ComboBox40.Visible = False
        '
        'lblSetup40
        '
        Me.lblSetup40.AutoSize = True
        Me.lblSetup40.Location = New System.Drawing.Point(40, 359)
        Me.lblSetup40.Name = "lblSetup40"
        Me.lblSetup40.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup40.TabIndex = 139
        Me.lblSetup40.Text = "Label40"
        Me.lblSetup40.UseWaitCursor = True
        Me.lblSetup40.Visible = False
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Location = New System.Drawing.Point(182, 329)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox39.TabIndex = 138
        Me.ComboBox39.Visible = False
        '
        'lblSetup39
        '
        Me.lblSetup39.AutoSize = True
        Me.lblSetup39.Location = New System.Drawing.Point(40, 332)
        Me.lblSetup39.Name = "lblSetup39"
        Me.lblSetup39.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup39.TabIndex = 137
        Me.lblSetup39.Text = "Label39"
        Me.lblSetup39.UseWaitCursor = True
        Me.lblSetup39.Visible = False
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Location = New System.Drawing.Point(182, 302)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox38.TabIndex = 136
        Me.ComboBox38.Visible = False
        '
        'lblSetup38
        '
        Me.lblSetup38.AutoSize = True
        Me.lblSetup38.Location = New System.Drawing.Point(40, 305)
        Me.lblSetup38.Name = "lblSetup38"
        Me.lblSetup38.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup38.TabIndex = 135
        Me.lblSetup38.Text = "Label38"
        Me.lblSetup38.UseWaitCursor = True
        Me.lblSetup38.Visible = False
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Location = New System.Drawing.Point(182, 275)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox37.TabIndex = 134
        Me.ComboBox37.Visible = False
        '
        'lblSetup37
        '
        Me.lblSetup37.AutoSize = True
        Me.lblSetup37.Location = New System.Drawing.Point(40, 278)
        Me.lblSetup37.Name = "lblSetup37"
        Me.lblSetup37.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup37.TabIndex = 133
        Me.lblSetup37.Text = "Label37"
        Me.lblSetup37.UseWaitCursor = True
        Me.lblSetup37.Visible = False
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Location = New System.Drawing.Point(182, 248)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox36.TabIndex = 132
        Me.ComboBox36.Visible = False
        '
        'lblSetup36
        '
        Me.lblSetup36.AutoSize = True
        Me.lblSetup36.Location = New System.Drawing.Point(40, 251)
        Me.lblSetup36.Name = "lblSetup36"
        Me.lblSetup36.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup36.TabIndex = 131
        Me.lblSetup36.Text = "Label36"
        Me.lblSetup36.UseWaitCursor = True
        Me.lblSetup36.Visible = False
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Location = New System.Drawing.Point(182, 221)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox35.TabIndex = 130
        Me.ComboBox35.Visible = False
        '
        'lblSetup35
        '
        Me.lblSetup35.AutoSize = True
        Me.lblSetup35.Location = New System.Drawing.Point(40, 224)
        Me.lblSetup35.Name = "lblSetup35"
        Me.lblSetup35.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup35.TabIndex = 129
        Me.lblSetup35.Text = "Label35"
        Me.lblSetup35.UseWaitCursor = True
        Me.lblSetup35.Visible = False
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Location = New System.Drawing.Point(182, 194)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox34.TabIndex = 128
        Me.ComboBox34.Visible = False
        '
        'lblSetup34
        '
        Me.lblSetup34.AutoSize = True
        Me.lblSetup34.Location = New System.Drawing.Point(40, 197)
        Me.lblSetup34.Name = "lblSetup34"
        Me.lblSetup34.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup34.TabIndex = 127
        Me.lblSetup34.Text = "Label34"
        Me.lblSetup34.UseWaitCursor = True
        Me.lblSetup34.Visible = False
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Location = New System.Drawing.Point(182, 167)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox33.TabIndex = 126
        Me.ComboBox33.Visible = False
        '
        'lblSetup33
        '
        Me.lblSetup33.AutoSize = True
        Me.lblSetup33.Location = New System.Drawing.Point(40, 170)
        Me.lblSetup33.Name = "lblSetup33"
        Me.lblSetup33.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup33.TabIndex = 125
        Me.lblSetup33.Text = "Label33"
        Me.lblSetup33.UseWaitCursor = True
        Me.lblSetup33.Visible = False
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(182, 140)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox32.TabIndex = 124
        Me.ComboBox32.Visible = False
        '
        'lblSetup32
        '
        Me.lblSetup32.AutoSize = True
        Me.lblSetup32.Location = New System.Drawing.Point(40, 143)
        Me.lblSetup32.Name = "lblSetup32"
        Me.lblSetup32.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup32.TabIndex = 123
        Me.lblSetup32.Text = "Label32"
        Me.lblSetup32.UseWaitCursor = True
        Me.lblSetup32.Visible = False
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(182, 113)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox31.TabIndex = 122
        Me.ComboBox31.Visible = False
        '
        'lblSetup31
        '
        Me.lblSetup31.AutoSize = True
        Me.lblSetup31.Location = New System.Drawing.Point(40, 116)
        Me.lblSetup31.Name = "lblSetup31"
        Me.lblSetup31.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup31.TabIndex = 121
        Me.lblSetup31.Text = "Label31"
        Me.lblSetup31.UseWaitCursor = True
        Me.lblSetup31.Visible = False
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(182, 86)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox30.TabIndex = 120
        Me.ComboBox30.Visible = False
        '
        'lblSetup30
        '
        Me.lblSetup30.AutoSize = True
        Me.lblSetup30.Location = New System.Drawing.Point(40, 89)
        Me.lblSetup30.Name = "lblSetup30"
        Me.lblSetup30.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup30.TabIndex = 119
        Me.lblSetup30.Text = "Label30"
        Me.lblSetup30.UseWaitCursor = True
        Me.lblSetup30.Visible = False
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(182, 59)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox29.TabIndex = 118
        Me.ComboBox29.Visible = False
        '
        'lblSetup29
        '
        Me.lblSetup29.AutoSize = True
        Me.lblSetup29.Location = New System.Drawing.Point(40, 62)
        Me.lblSetup29.Name = "lblSetup29"
        Me.lblSetup29.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup29.TabIndex = 117
        Me.lblSetup29.Text = "Label29"
        Me.lblSetup29.UseWaitCursor = True
        Me.lblSetup29.Visible = False
        '
        'lblSetupPage3
        '
        Me.lblSetupPage3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage3.Location = New System.Drawing.Point(0, 16)
        Me.lblSetupPage3.Name = "lblSetupPage3"
        Me.lblSetupPage3.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage3.TabIndex = 46
        Me.lblSetupPage3.Text = "Setup Parameters Page 3"
        Me.lblSetupPage3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabSetup4
        '
        Me.TabSetup4.Controls.Add(Me.ComboBox56)
        Me.TabSetup4.Controls.Add(Me.lblSetup56)
        Me.TabSetup4.Controls.Add(Me.ComboBox55)
        Me.TabSetup4.Controls.Add(Me.lblSetup55)
        Me.TabSetup4.Controls.Add(Me.ComboBox54)
        Me.TabSetup4.Controls.Add(Me.lblSetup54)
        Me.TabSetup4.Controls.Add(Me.ComboBox53)
        Me.TabSetup4.Controls.Add(Me.lblSetup53)
        Me.TabSetup4.Controls.Add(Me.ComboBox52)
        Me.TabSetup4.Controls.Add(Me.lblSetup52)
        Me.TabSetup4.Controls.Add(Me.ComboBox51)
        Me.TabSetup4.Controls.Add(Me.lblSetup51)
        Me.TabSetup4.Controls.Add(Me.ComboBox50)
        Me.TabSetup4.Controls.Add(Me.lblSetup50)
        Me.TabSetup4.Controls.Add(Me.ComboBox49)
        Me.TabSetup4.Controls.Add(Me.lblSetup49)
        Me.TabSetup4.Controls.Add(Me.ComboBox48)
        Me.TabSetup4.Controls.Add(Me.lblSetup48)
        Me.TabSetup4.Controls.Add(Me.ComboBox47)
        Me.TabSetup4.Controls.Add(Me.lblSetup47)
        Me.TabSetup4.Controls.Add(Me.ComboBox46)
        Me.TabSetup4.Controls.Add(Me.lblSetup46)
        Me.TabSetup4.Controls.Add(Me.ComboBox45)
        Me.TabSetup4.Controls.Add(Me.lblSetup45)
        Me.TabSetup4.Controls.Add(Me.ComboBox44)
        Me.TabSetup4.Controls.Add(Me.lblSetup44)
        Me.TabSetup4.Controls.Add(Me.ComboBox43)
        Me.TabSetup4.Controls.Add(Me.lblSetup43)
        Me.TabSetup4.Controls.Add(Me.lblSetupPage4)
        Me.TabSetup4.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup4.Name = "TabSetup4"
        Me.TabSetup4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSetup4.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup4.TabIndex = 11
        Me.TabSetup4.Text = "Setup 4"
        Me.TabSetup4.UseVisualStyleBackColor = True
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Location = New System.Drawing.Point(182, 410)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox56.TabIndex = 173
        Me.ComboBox56.Visible = False
        '
        'lblSetup56
        '
        Me.lblSetup56.AutoSize = True
        Me.lblSetup56.Location = New System.Drawing.Point(40, 413)
        Me.lblSetup56.Name = "lblSetup56"
        Me.lblSetup56.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup56.TabIndex = 172
        Me.lblSetup56.Text = "Label56"
        Me.lblSetup56.UseWaitCursor = True
        Me.lblSetup56.Visible = False
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Location = New System.Drawing.Point(182, 383)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox55.TabIndex = 171
        Me.ComboBox55.Visible = False
        '
        'lblSetup55
        '
        Me.lblSetup55.AutoSize = True
        Me.lblSetup55.Location = New System.Drawing.Point(40, 386)
        Me.lblSetup55.Name = "lblSetup55"
        Me.lblSetup55.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup55.TabIndex = 170
        Me.lblSetup55.Text = "Label55"
        Me.lblSetup55.UseWaitCursor = True
        Me.lblSetup55.Visible = False
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Location = New System.Drawing.Point(182, 356)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox54.TabIndex = 169
        Me.ComboBox54.Visible = False
        '
        'lblSetup54
        '
        Me.lblSetup54.AutoSize = True
        Me.lblSetup54.Location = New System.Drawing.Point(40, 359)
        Me.lblSetup54.Name = "lblSetup54"
        Me.lblSetup54.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup54.TabIndex = 168
        Me.lblSetup54.Text = "Label54"
        Me.lblSetup54.UseWaitCursor = True
        Me.lblSetup54.Visible = False
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Location = New System.Drawing.Point(182, 329)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox53.TabIndex = 167
        Me.ComboBox53.Visible = False
        '
        'lblSetup53
        '
        Me.lblSetup53.AutoSize = True
        Me.lblSetup53.Location = New System.Drawing.Point(40, 332)
        Me.lblSetup53.Name = "lblSetup53"
        Me.lblSetup53.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup53.TabIndex = 166
        Me.lblSetup53.Text = "Label53"
        Me.lblSetup53.UseWaitCursor = True
        Me.lblSetup53.Visible = False
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Location = New System.Drawing.Point(182, 302)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox52.TabIndex = 165
        Me.ComboBox52.Visible = False
        '
        'lblSetup52
        '
        Me.lblSetup52.AutoSize = True
        Me.lblSetup52.Location = New System.Drawing.Point(40, 305)
        Me.lblSetup52.Name = "lblSetup52"
        Me.lblSetup52.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup52.TabIndex = 164
        Me.lblSetup52.Text = "Label52"
        Me.lblSetup52.UseWaitCursor = True
        Me.lblSetup52.Visible = False
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Location = New System.Drawing.Point(182, 275)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox51.TabIndex = 163
        Me.ComboBox51.Visible = False
        '
        'lblSetup51
        '
        Me.lblSetup51.AutoSize = True
        Me.lblSetup51.Location = New System.Drawing.Point(40, 278)
        Me.lblSetup51.Name = "lblSetup51"
        Me.lblSetup51.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup51.TabIndex = 162
        Me.lblSetup51.Text = "Label51"
        Me.lblSetup51.UseWaitCursor = True
        Me.lblSetup51.Visible = False
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Location = New System.Drawing.Point(182, 248)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox50.TabIndex = 161
        Me.ComboBox50.Visible = False
        '
        'lblSetup50
        '
        Me.lblSetup50.AutoSize = True
        Me.lblSetup50.Location = New System.Drawing.Point(40, 251)
        Me.lblSetup50.Name = "lblSetup50"
        Me.lblSetup50.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup50.TabIndex = 160
        Me.lblSetup50.Text = "Label50"
        Me.lblSetup50.UseWaitCursor = True
        Me.lblSetup50.Visible = False
        '
        'ComboBox49
        '
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Location = New System.Drawing.Point(182, 221)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox49.TabIndex = 159
        Me.ComboBox49.Visible = False
        '
        'lblSetup49
        '
        Me.lblSetup49.AutoSize = True
        Me.lblSetup49.Location = New System.Drawing.Point(40, 224)
        Me.lblSetup49.Name = "lblSetup49"
        Me.lblSetup49.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup49.TabIndex = 158
        Me.lblSetup49.Text = "Label49"
        Me.lblSetup49.UseWaitCursor = True
        Me.lblSetup49.Visible = False
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Location = New System.Drawing.Point(182, 194)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox48.TabIndex = 157
        Me.ComboBox48.Visible = False
        '
        'lblSetup48
        '
        Me.lblSetup48.AutoSize = True
        Me.lblSetup48.Location = New System.Drawing.Point(40, 197)
        Me.lblSetup48.Name = "lblSetup48"
        Me.lblSetup48.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup48.TabIndex = 156
        Me.lblSetup48.Text = "Label48"
        Me.lblSetup48.UseWaitCursor = True
        Me.lblSetup48.Visible = False
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Location = New System.Drawing.Point(182, 167)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox47.TabIndex = 155
        Me.ComboBox47.Visible = False
        '
        'lblSetup47
        '
        Me.lblSetup47.AutoSize = True
        Me.lblSetup47.Location = New System.Drawing.Point(40, 170)
        Me.lblSetup47.Name = "lblSetup47"
        Me.lblSetup47.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup47.TabIndex = 154
        Me.lblSetup47.Text = "Label47"
        Me.lblSetup47.UseWaitCursor = True
        Me.lblSetup47.Visible = False
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Location = New System.Drawing.Point(182, 140)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox46.TabIndex = 153
        Me.ComboBox46.Visible = False
        '
        'lblSetup46
        '
        Me.lblSetup46.AutoSize = True
        Me.lblSetup46.Location = New System.Drawing.Point(40, 143)
        Me.lblSetup46.Name = "lblSetup46"
        Me.lblSetup46.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup46.TabIndex = 152
        Me.lblSetup46.Text = "Label46"
        Me.lblSetup46.UseWaitCursor = True
        Me.lblSetup46.Visible = False
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Location = New System.Drawing.Point(182, 113)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox45.TabIndex = 151
        Me.ComboBox45.Visible = False
        '
        'lblSetup45
        '
        Me.lblSetup45.AutoSize = True
        Me.lblSetup45.Location = New System.Drawing.Point(40, 116)
        Me.lblSetup45.Name = "lblSetup45"
        Me.lblSetup45.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup45.TabIndex = 150
        Me.lblSetup45.Text = "Label45"
        Me.lblSetup45.UseWaitCursor = True
        Me.lblSetup45.Visible = False
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Location = New System.Drawing.Point(182, 86)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox44.TabIndex = 149
        Me.ComboBox44.Visible = False
        '
        'lblSetup44
        '
        Me.lblSetup44.AutoSize = True
        Me.lblSetup44.Location = New System.Drawing.Point(40, 89)
        Me.lblSetup44.Name = "lblSetup44"
        Me.lblSetup44.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup44.TabIndex = 148
        Me.lblSetup44.Text = "Label44"
        Me.lblSetup44.UseWaitCursor = True
        Me.lblSetup44.Visible = False
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Location = New System.Drawing.Point(182, 59)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox43.TabIndex = 147
        Me.ComboBox43.Visible = False
        '
        'lblSetup43
        '
        Me.lblSetup43.AutoSize = True
        Me.lblSetup43.Location = New System.Drawing.Point(40, 62)
        Me.lblSetup43.Name = "lblSetup43"
        Me.lblSetup43.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup43.TabIndex = 146
        Me.lblSetup43.Text = "Label43"
        Me.lblSetup43.UseWaitCursor = True
        Me.lblSetup43.Visible = False
        '
        'lblSetupPage4
        '
        Me.lblSetupPage4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage4.Location = New System.Drawing.Point(0, 16)
        Me.lblSetupPage4.Name = "lblSetupPage4"
        Me.lblSetupPage4.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage4.TabIndex = 145
        Me.lblSetupPage4.Text = "Setup Parameters Page 4"
        Me.lblSetupPage4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabComSetup
        '
        Me.TabComSetup.Controls.Add(Me.GroupBox3)
        Me.TabComSetup.Controls.Add(Me.lblComSetupPage)
        Me.TabComSetup.Location = New System.Drawing.Point(4, 58)
        Me.TabComSetup.Name = "TabComSetup"
        Me.TabComSetup.Size = New System.Drawing.Size(383, 422)
        Me.TabComSetup.TabIndex = 2
        Me.TabComSetup.Text = "Com Setup"
        Me.TabComSetup.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnRefresh)
        Me.GroupBox3.Controls.Add(Me.btnComSetupExit)
        Me.GroupBox3.Controls.Add(Me.cboBaud)
        Me.GroupBox3.Controls.Add(Me.lblBaud)
        Me.GroupBox3.Controls.Add(Me.cboComPort)
        Me.GroupBox3.Controls.Add(Me.lblComPort)
        Me.GroupBox3.Location = New System.Drawing.Point(29, 54)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 372)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Com Port Settings"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(195, 70)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(102, 21)
        Me.btnRefresh.TabIndex = 48
        Me.btnRefresh.Text = "Refresh Com List"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnComSetupExit
        '
        Me.btnComSetupExit.Location = New System.Drawing.Point(195, 313)
        Me.btnComSetupExit.Name = "btnComSetupExit"
        Me.btnComSetupExit.Size = New System.Drawing.Size(102, 27)
        Me.btnComSetupExit.TabIndex = 47
        Me.btnComSetupExit.Text = "Exit"
        Me.btnComSetupExit.UseVisualStyleBackColor = True
        '
        'cboBaud
        '
        Me.cboBaud.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.VelviRix.My.MySettings.Default, "BaudRate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cboBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBaud.FormattingEnabled = True
        Me.cboBaud.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400", "57600"})
        Me.cboBaud.Location = New System.Drawing.Point(51, 132)
        Me.cboBaud.Name = "cboBaud"
        Me.cboBaud.Size = New System.Drawing.Size(101, 21)
        Me.cboBaud.TabIndex = 3
        Me.cboBaud.Text = Global.VelviRix.My.MySettings.Default.BaudRate
        '
        'lblBaud
        '
        Me.lblBaud.AutoSize = True
        Me.lblBaud.Location = New System.Drawing.Point(48, 116)
        Me.lblBaud.Name = "lblBaud"
        Me.lblBaud.Size = New System.Drawing.Size(58, 13)
        Me.lblBaud.TabIndex = 2
        Me.lblBaud.Text = "Baud Rate"
        '
        'cboComPort
        '
        Me.cboComPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.VelviRix.My.MySettings.Default, "ComPort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cboComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(51, 70)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(101, 21)
        Me.cboComPort.TabIndex = 1
        Me.cboComPort.Text = Global.VelviRix.My.MySettings.Default.ComPort
        '
        'lblComPort
        '
        Me.lblComPort.AutoSize = True
        Me.lblComPort.Location = New System.Drawing.Point(48, 54)
        Me.lblComPort.Name = "lblComPort"
        Me.lblComPort.Size = New System.Drawing.Size(50, 13)
        Me.lblComPort.TabIndex = 0
        Me.lblComPort.Text = "Com Port"
        '
        'lblComSetupPage
        '
        Me.lblComSetupPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblComSetupPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComSetupPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComSetupPage.Location = New System.Drawing.Point(0, 16)
        Me.lblComSetupPage.Name = "lblComSetupPage"
        Me.lblComSetupPage.Size = New System.Drawing.Size(362, 20)
        Me.lblComSetupPage.TabIndex = 46
        Me.lblComSetupPage.Text = "Com Port Setup Page"
        Me.lblComSetupPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabStartup
        '
        Me.TabStartup.Controls.Add(Me.GroupBox2)
        Me.TabStartup.Controls.Add(Me.GroupBox1)
        Me.TabStartup.Controls.Add(Me.Label104)
        Me.TabStartup.Location = New System.Drawing.Point(4, 58)
        Me.TabStartup.Name = "TabStartup"
        Me.TabStartup.Size = New System.Drawing.Size(383, 422)
        Me.TabStartup.TabIndex = 3
        Me.TabStartup.Text = "Startup"
        Me.TabStartup.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.btnOpen)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 257)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 146)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Open Application Configuration File"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(20, 43)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(281, 43)
        Me.Label62.TabIndex = 64
        Me.Label62.Text = "Use this option if you wish to view the software without connecting to a device."
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(212, 107)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(89, 23)
        Me.btnOpen.TabIndex = 63
        Me.btnOpen.Text = "Open"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.btnFindDevice)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 146)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Find Device"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(20, 71)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(302, 27)
        Me.Label65.TabIndex = 66
        Me.Label65.Text = "4)  Once found, the appropriate Application Configuration File will be loaded for" & _
            " that device."
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(20, 56)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(302, 15)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "3)  Press the ""Find Device"" button."
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(20, 41)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(302, 15)
        Me.Label63.TabIndex = 64
        Me.Label63.Text = "2)  Set/Verify the serial port settings on the ""Com Setup"" tab."
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(20, 26)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(302, 15)
        Me.Label61.TabIndex = 63
        Me.Label61.Text = "1)  Connect the device to the PC's serial port."
        '
        'btnFindDevice
        '
        Me.btnFindDevice.Location = New System.Drawing.Point(212, 105)
        Me.btnFindDevice.Name = "btnFindDevice"
        Me.btnFindDevice.Size = New System.Drawing.Size(89, 23)
        Me.btnFindDevice.TabIndex = 62
        Me.btnFindDevice.Text = "Find Device"
        Me.btnFindDevice.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(0, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(383, 20)
        Me.Label104.TabIndex = 60
        Me.Label104.Text = "Startup Page"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabErrors
        '
        Me.TabErrors.Controls.Add(Me.btnClearErrors)
        Me.TabErrors.Controls.Add(Me.btnExitErrorTab)
        Me.TabErrors.Controls.Add(Me.txtErrorLog)
        Me.TabErrors.Controls.Add(Me.Label78)
        Me.TabErrors.Location = New System.Drawing.Point(4, 58)
        Me.TabErrors.Name = "TabErrors"
        Me.TabErrors.Size = New System.Drawing.Size(383, 422)
        Me.TabErrors.TabIndex = 4
        Me.TabErrors.Text = "Errors"
        Me.TabErrors.UseVisualStyleBackColor = True
        '
        'btnClearErrors
        '
        Me.btnClearErrors.Location = New System.Drawing.Point(18, 397)
        Me.btnClearErrors.Name = "btnClearErrors"
        Me.btnClearErrors.Size = New System.Drawing.Size(75, 23)
        Me.btnClearErrors.TabIndex = 181
        Me.btnClearErrors.Text = "Clear"
        Me.btnClearErrors.UseVisualStyleBackColor = True
        '
        'btnExitErrorTab
        '
        Me.btnExitErrorTab.Location = New System.Drawing.Point(288, 397)
        Me.btnExitErrorTab.Name = "btnExitErrorTab"
        Me.btnExitErrorTab.Size = New System.Drawing.Size(75, 23)
        Me.btnExitErrorTab.TabIndex = 180
        Me.btnExitErrorTab.Text = "Exit"
        Me.btnExitErrorTab.UseVisualStyleBackColor = True
        '
        'txtErrorLog
        '
        Me.txtErrorLog.Location = New System.Drawing.Point(18, 49)
        Me.txtErrorLog.Name = "txtErrorLog"
        Me.txtErrorLog.Size = New System.Drawing.Size(345, 333)
        Me.txtErrorLog.TabIndex = 62
        Me.txtErrorLog.Text = ""
        '
        'Label78
        '
        Me.Label78.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(0, 16)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(383, 20)
        Me.Label78.TabIndex = 61
        Me.Label78.Text = "Error Log"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabConfig
        '
        Me.TabConfig.Controls.Add(Me.btnConfigExit)
        Me.TabConfig.Controls.Add(Me.GroupBox5)
        Me.TabConfig.Controls.Add(Me.GroupBox4)
        Me.TabConfig.Controls.Add(Me.Label67)
        Me.TabConfig.Controls.Add(Me.TextBox2)
        Me.TabConfig.Controls.Add(Me.Label66)
        Me.TabConfig.Location = New System.Drawing.Point(4, 58)
        Me.TabConfig.Name = "TabConfig"
        Me.TabConfig.Size = New System.Drawing.Size(383, 422)
        Me.TabConfig.TabIndex = 5
        Me.TabConfig.Text = "Config"
        Me.TabConfig.UseVisualStyleBackColor = True
        '
        'btnConfigExit
        '
        Me.btnConfigExit.Location = New System.Drawing.Point(268, 413)
        Me.btnConfigExit.Name = "btnConfigExit"
        Me.btnConfigExit.Size = New System.Drawing.Size(73, 26)
        Me.btnConfigExit.TabIndex = 56
        Me.btnConfigExit.Text = "Exit"
        Me.btnConfigExit.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.FlowLayoutPanel4)
        Me.GroupBox5.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox5.Location = New System.Drawing.Point(30, 164)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(311, 92)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PC Application Information"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.lblPCsoftwareVersion)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblPCconfigVersion)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblPCconfigVersionLoaded)
        Me.FlowLayoutPanel4.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(173, 31)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(130, 53)
        Me.FlowLayoutPanel4.TabIndex = 56
        '
        'lblPCsoftwareVersion
        '
        Me.lblPCsoftwareVersion.AutoSize = True
        Me.lblPCsoftwareVersion.Location = New System.Drawing.Point(3, 0)
        Me.lblPCsoftwareVersion.Name = "lblPCsoftwareVersion"
        Me.lblPCsoftwareVersion.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblPCsoftwareVersion.Size = New System.Drawing.Size(33, 17)
        Me.lblPCsoftwareVersion.TabIndex = 53
        Me.lblPCsoftwareVersion.Text = "None"
        '
        'lblPCconfigVersion
        '
        Me.lblPCconfigVersion.AutoSize = True
        Me.lblPCconfigVersion.Location = New System.Drawing.Point(3, 17)
        Me.lblPCconfigVersion.Name = "lblPCconfigVersion"
        Me.lblPCconfigVersion.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblPCconfigVersion.Size = New System.Drawing.Size(33, 17)
        Me.lblPCconfigVersion.TabIndex = 52
        Me.lblPCconfigVersion.Text = "None"
        '
        'lblPCconfigVersionLoaded
        '
        Me.lblPCconfigVersionLoaded.AutoSize = True
        Me.lblPCconfigVersionLoaded.Location = New System.Drawing.Point(3, 34)
        Me.lblPCconfigVersionLoaded.Name = "lblPCconfigVersionLoaded"
        Me.lblPCconfigVersionLoaded.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblPCconfigVersionLoaded.Size = New System.Drawing.Size(79, 17)
        Me.lblPCconfigVersionLoaded.TabIndex = 54
        Me.lblPCconfigVersionLoaded.Text = "No File Loaded"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label76)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label71)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label74)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(33, 31)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(134, 53)
        Me.FlowLayoutPanel2.TabIndex = 55
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(3, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label76.Size = New System.Drawing.Size(53, 17)
        Me.Label76.TabIndex = 54
        Me.Label76.Text = "Version:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(3, 17)
        Me.Label71.Name = "Label71"
        Me.Label71.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label71.Size = New System.Drawing.Size(93, 17)
        Me.Label71.TabIndex = 53
        Me.Label71.Text = "Config Version:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(3, 34)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label74.Size = New System.Drawing.Size(117, 17)
        Me.Label74.TabIndex = 52
        Me.Label74.Text = "Config File Loaded:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FlowLayoutPanel3)
        Me.GroupBox4.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox4.Location = New System.Drawing.Point(29, 53)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(311, 92)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Device Information"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.lblDeviceSoftwareVersion)
        Me.FlowLayoutPanel3.Controls.Add(Me.lblDeviceConfigVersion)
        Me.FlowLayoutPanel3.Controls.Add(Me.lblDeviceID)
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(173, 31)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(130, 55)
        Me.FlowLayoutPanel3.TabIndex = 55
        '
        'lblDeviceSoftwareVersion
        '
        Me.lblDeviceSoftwareVersion.AutoSize = True
        Me.lblDeviceSoftwareVersion.Location = New System.Drawing.Point(3, 0)
        Me.lblDeviceSoftwareVersion.Name = "lblDeviceSoftwareVersion"
        Me.lblDeviceSoftwareVersion.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblDeviceSoftwareVersion.Size = New System.Drawing.Size(79, 17)
        Me.lblDeviceSoftwareVersion.TabIndex = 53
        Me.lblDeviceSoftwareVersion.Text = "Not Connected"
        '
        'lblDeviceConfigVersion
        '
        Me.lblDeviceConfigVersion.AutoSize = True
        Me.lblDeviceConfigVersion.Location = New System.Drawing.Point(3, 17)
        Me.lblDeviceConfigVersion.Name = "lblDeviceConfigVersion"
        Me.lblDeviceConfigVersion.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblDeviceConfigVersion.Size = New System.Drawing.Size(79, 17)
        Me.lblDeviceConfigVersion.TabIndex = 52
        Me.lblDeviceConfigVersion.Text = "Not Connected"
        '
        'lblDeviceID
        '
        Me.lblDeviceID.AutoSize = True
        Me.lblDeviceID.Location = New System.Drawing.Point(3, 34)
        Me.lblDeviceID.Name = "lblDeviceID"
        Me.lblDeviceID.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.lblDeviceID.Size = New System.Drawing.Size(79, 17)
        Me.lblDeviceID.TabIndex = 54
        Me.lblDeviceID.Text = "Not Connected"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label68)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label69)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label79)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(33, 31)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(134, 55)
        Me.FlowLayoutPanel1.TabIndex = 54
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(3, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label68.Size = New System.Drawing.Size(53, 17)
        Me.Label68.TabIndex = 52
        Me.Label68.Text = "Version:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(3, 17)
        Me.Label69.Name = "Label69"
        Me.Label69.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label69.Size = New System.Drawing.Size(93, 17)
        Me.Label69.TabIndex = 53
        Me.Label69.Text = "Config Version:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(3, 34)
        Me.Label79.Name = "Label79"
        Me.Label79.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.Label79.Size = New System.Drawing.Size(24, 17)
        Me.Label79.TabIndex = 54
        Me.Label79.Text = "ID:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(26, 278)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(103, 13)
        Me.Label67.TabIndex = 49
        Me.Label67.Text = "Configuration Notes:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(29, 294)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(312, 113)
        Me.TextBox2.TabIndex = 48
        '
        'Label66
        '
        Me.Label66.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(0, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(380, 20)
        Me.Label66.TabIndex = 47
        Me.Label66.Text = "Configurations Page"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabMonitor1
        '
        Me.TabMonitor1.Controls.Add(Me.btnScan)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor9)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor8)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor7)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor6)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor5)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor4)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor3)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor2)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor9)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor8)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor7)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor6)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor5)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor4)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor3)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor2)
        Me.TabMonitor1.Controls.Add(Me.LabelMonitor1)
        Me.TabMonitor1.Controls.Add(Me.lblMonitorPage1)
        Me.TabMonitor1.Controls.Add(Me.lblMonitor1)
        Me.TabMonitor1.Location = New System.Drawing.Point(4, 58)
        Me.TabMonitor1.Name = "TabMonitor1"
        Me.TabMonitor1.Size = New System.Drawing.Size(383, 422)
        Me.TabMonitor1.TabIndex = 7
        Me.TabMonitor1.Text = "Monitor 1"
        Me.TabMonitor1.UseVisualStyleBackColor = True
        '
        'btnScan
        '
        Me.btnScan.Location = New System.Drawing.Point(251, 413)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(75, 23)
        Me.btnScan.TabIndex = 179
        Me.btnScan.Text = "Scan"
        Me.btnScan.UseVisualStyleBackColor = True
        '
        'lblMonitor9
        '
        Me.lblMonitor9.BackColor = System.Drawing.Color.Black
        Me.lblMonitor9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor9.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor9.Location = New System.Drawing.Point(233, 369)
        Me.lblMonitor9.Name = "lblMonitor9"
        Me.lblMonitor9.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor9.TabIndex = 178
        Me.lblMonitor9.Text = "0.0"
        Me.lblMonitor9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor9.Visible = False
        '
        'lblMonitor8
        '
        Me.lblMonitor8.BackColor = System.Drawing.Color.Black
        Me.lblMonitor8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor8.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor8.Location = New System.Drawing.Point(233, 330)
        Me.lblMonitor8.Name = "lblMonitor8"
        Me.lblMonitor8.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor8.TabIndex = 177
        Me.lblMonitor8.Text = "0.0"
        Me.lblMonitor8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor8.Visible = False
        '
        'lblMonitor7
        '
        Me.lblMonitor7.BackColor = System.Drawing.Color.Black
        Me.lblMonitor7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor7.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor7.Location = New System.Drawing.Point(233, 291)
        Me.lblMonitor7.Name = "lblMonitor7"
        Me.lblMonitor7.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor7.TabIndex = 176
        Me.lblMonitor7.Text = "0.0"
        Me.lblMonitor7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor7.Visible = False
        '
        'lblMonitor6
        '
        Me.lblMonitor6.BackColor = System.Drawing.Color.Black
        Me.lblMonitor6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor6.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor6.Location = New System.Drawing.Point(233, 252)
        Me.lblMonitor6.Name = "lblMonitor6"
        Me.lblMonitor6.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor6.TabIndex = 175
        Me.lblMonitor6.Text = "0.0"
        Me.lblMonitor6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor6.Visible = False
        '
        'lblMonitor5
        '
        Me.lblMonitor5.BackColor = System.Drawing.Color.Black
        Me.lblMonitor5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor5.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor5.Location = New System.Drawing.Point(233, 213)
        Me.lblMonitor5.Name = "lblMonitor5"
        Me.lblMonitor5.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor5.TabIndex = 174
        Me.lblMonitor5.Text = "0.0"
        Me.lblMonitor5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor5.Visible = False
        '
        'lblMonitor4
        '
        Me.lblMonitor4.BackColor = System.Drawing.Color.Black
        Me.lblMonitor4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor4.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor4.Location = New System.Drawing.Point(233, 174)
        Me.lblMonitor4.Name = "lblMonitor4"
        Me.lblMonitor4.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor4.TabIndex = 173
        Me.lblMonitor4.Text = "0.0"
        Me.lblMonitor4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor4.Visible = False
        '
        'lblMonitor3
        '
        Me.lblMonitor3.BackColor = System.Drawing.Color.Black
        Me.lblMonitor3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor3.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor3.Location = New System.Drawing.Point(233, 135)
        Me.lblMonitor3.Name = "lblMonitor3"
        Me.lblMonitor3.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor3.TabIndex = 172
        Me.lblMonitor3.Text = "0.0"
        Me.lblMonitor3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor3.Visible = False
        '
        'lblMonitor2
        '
        Me.lblMonitor2.BackColor = System.Drawing.Color.Black
        Me.lblMonitor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor2.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor2.Location = New System.Drawing.Point(233, 96)
        Me.lblMonitor2.Name = "lblMonitor2"
        Me.lblMonitor2.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor2.TabIndex = 171
        Me.lblMonitor2.Text = "0.0"
        Me.lblMonitor2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor2.Visible = False
        '
        'LabelMonitor9
        '
        Me.LabelMonitor9.AutoSize = True
        Me.LabelMonitor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor9.Location = New System.Drawing.Point(37, 375)
        Me.LabelMonitor9.Name = "LabelMonitor9"
        Me.LabelMonitor9.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor9.TabIndex = 170
        Me.LabelMonitor9.Text = "LabelMonitor9"
        Me.LabelMonitor9.UseWaitCursor = True
        Me.LabelMonitor9.Visible = False
        '
        'LabelMonitor8
        '
        Me.LabelMonitor8.AutoSize = True
        Me.LabelMonitor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor8.Location = New System.Drawing.Point(37, 336)
        Me.LabelMonitor8.Name = "LabelMonitor8"
        Me.LabelMonitor8.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor8.TabIndex = 169
        Me.LabelMonitor8.Text = "LabelMonitor8"
        Me.LabelMonitor8.UseWaitCursor = True
        Me.LabelMonitor8.Visible = False
        '
        'LabelMonitor7
        '
        Me.LabelMonitor7.AutoSize = True
        Me.LabelMonitor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor7.Location = New System.Drawing.Point(37, 297)
        Me.LabelMonitor7.Name = "LabelMonitor7"
        Me.LabelMonitor7.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor7.TabIndex = 168
        Me.LabelMonitor7.Text = "LabelMonitor7"
        Me.LabelMonitor7.UseWaitCursor = True
        Me.LabelMonitor7.Visible = False
        '
        'LabelMonitor6
        '
        Me.LabelMonitor6.AutoSize = True
        Me.LabelMonitor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor6.Location = New System.Drawing.Point(37, 258)
        Me.LabelMonitor6.Name = "LabelMonitor6"
        Me.LabelMonitor6.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor6.TabIndex = 167
        Me.LabelMonitor6.Text = "LabelMonitor6"
        Me.LabelMonitor6.UseWaitCursor = True
        Me.LabelMonitor6.Visible = False
        '
        'LabelMonitor5
        '
        Me.LabelMonitor5.AutoSize = True
        Me.LabelMonitor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor5.Location = New System.Drawing.Point(37, 219)
        Me.LabelMonitor5.Name = "LabelMonitor5"
        Me.LabelMonitor5.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor5.TabIndex = 166
        Me.LabelMonitor5.Text = "LabelMonitor5"
        Me.LabelMonitor5.UseWaitCursor = True
        Me.LabelMonitor5.Visible = False
        '
        'LabelMonitor4
        '
        Me.LabelMonitor4.AutoSize = True
        Me.LabelMonitor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor4.Location = New System.Drawing.Point(37, 180)
        Me.LabelMonitor4.Name = "LabelMonitor4"
        Me.LabelMonitor4.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor4.TabIndex = 165
        Me.LabelMonitor4.Text = "LabelMonitor4"
        Me.LabelMonitor4.UseWaitCursor = True
        Me.LabelMonitor4.Visible = False
        '
        'LabelMonitor3
        '
        Me.LabelMonitor3.AutoSize = True
        Me.LabelMonitor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor3.Location = New System.Drawing.Point(37, 141)
        Me.LabelMonitor3.Name = "LabelMonitor3"
        Me.LabelMonitor3.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor3.TabIndex = 164
        Me.LabelMonitor3.Text = "LabelMonitor3"
        Me.LabelMonitor3.UseWaitCursor = True
        Me.LabelMonitor3.Visible = False
        '
        'LabelMonitor2
        '
        Me.LabelMonitor2.AutoSize = True
        Me.LabelMonitor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor2.Location = New System.Drawing.Point(37, 102)
        Me.LabelMonitor2.Name = "LabelMonitor2"
        Me.LabelMonitor2.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor2.TabIndex = 163
        Me.LabelMonitor2.Text = "LabelMonitor2"
        Me.LabelMonitor2.UseWaitCursor = True
        Me.LabelMonitor2.Visible = False
        '
        'LabelMonitor1
        '
        Me.LabelMonitor1.AutoSize = True
        Me.LabelMonitor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor1.Location = New System.Drawing.Point(37, 63)
        Me.LabelMonitor1.Name = "LabelMonitor1"
        Me.LabelMonitor1.Size = New System.Drawing.Size(110, 20)
        Me.LabelMonitor1.TabIndex = 162
        Me.LabelMonitor1.Text = "LabelMonitor1"
        Me.LabelMonitor1.UseWaitCursor = True
        Me.LabelMonitor1.Visible = False
        '
        'lblMonitorPage1
        '
        Me.lblMonitorPage1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMonitorPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitorPage1.Location = New System.Drawing.Point(0, 16)
        Me.lblMonitorPage1.Name = "lblMonitorPage1"
        Me.lblMonitorPage1.Size = New System.Drawing.Size(383, 20)
        Me.lblMonitorPage1.TabIndex = 153
        Me.lblMonitorPage1.Text = "Monitor Page 1"
        Me.lblMonitorPage1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMonitor1
        '
        Me.lblMonitor1.BackColor = System.Drawing.Color.Black
        Me.lblMonitor1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor1.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor1.Location = New System.Drawing.Point(233, 57)
        Me.lblMonitor1.Name = "lblMonitor1"
        Me.lblMonitor1.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor1.TabIndex = 145
        Me.lblMonitor1.Text = "0.0"
        Me.lblMonitor1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor1.Visible = False
        '
        'TabMonitor2
        '
        Me.TabMonitor2.Controls.Add(Me.btnScan2)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor18)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor17)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor16)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor15)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor14)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor13)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor12)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor11)
        Me.TabMonitor2.Controls.Add(Me.LabelMonitor10)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor18)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor17)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor16)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor15)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor14)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor13)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor12)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor11)
        Me.TabMonitor2.Controls.Add(Me.lblMonitor10)
        Me.TabMonitor2.Controls.Add(Me.lblMonitorPage2)
        Me.TabMonitor2.Location = New System.Drawing.Point(4, 58)
        Me.TabMonitor2.Name = "TabMonitor2"
        Me.TabMonitor2.Size = New System.Drawing.Size(383, 422)
        Me.TabMonitor2.TabIndex = 8
        Me.TabMonitor2.Text = "Monitor 2"
        Me.TabMonitor2.UseVisualStyleBackColor = True
        '
        'btnScan2
        '
        Me.btnScan2.Location = New System.Drawing.Point(251, 413)
        Me.btnScan2.Name = "btnScan2"
        Me.btnScan2.Size = New System.Drawing.Size(75, 23)
        Me.btnScan2.TabIndex = 198
    End Sub

End Class
