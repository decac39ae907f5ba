Option Strict On

Imports System.IO.Ports
Imports System.IO
Imports System.Math
Imports System.Threading


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart4()
        Me.TabSetup6.Controls.Add(Me.ComboBox84)
        Me.TabSetup6.Controls.Add(Me.lblSetup71)
        Me.TabSetup6.Controls.Add(Me.lblSetupPage6)
        Me.TabSetup6.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup6.Name = "TabSetup6"
        Me.TabSetup6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSetup6.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup6.TabIndex = 13
        Me.TabSetup6.Text = "Setup 6"
        Me.TabSetup6.UseVisualStyleBackColor = True
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Location = New System.Drawing.Point(182, 56)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox71.TabIndex = 202
        Me.ComboBox71.Visible = False
        '
        'lblSetup84
        '
        Me.lblSetup84.AutoSize = True
        Me.lblSetup84.Location = New System.Drawing.Point(40, 410)
        Me.lblSetup84.Name = "lblSetup84"
        Me.lblSetup84.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup84.TabIndex = 201
        Me.lblSetup84.Text = "Label84"
        Me.lblSetup84.UseWaitCursor = True
        Me.lblSetup84.Visible = False
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Location = New System.Drawing.Point(182, 83)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox72.TabIndex = 200
        Me.ComboBox72.Visible = False
        '
        'lblSetup83
        '
        Me.lblSetup83.AutoSize = True
        Me.lblSetup83.Location = New System.Drawing.Point(40, 383)
        Me.lblSetup83.Name = "lblSetup83"
        Me.lblSetup83.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup83.TabIndex = 199
        Me.lblSetup83.Text = "Label83"
        Me.lblSetup83.UseWaitCursor = True
        Me.lblSetup83.Visible = False
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Location = New System.Drawing.Point(182, 110)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox73.TabIndex = 198
        Me.ComboBox73.Visible = False
        '
        'lblSetup82
        '
        Me.lblSetup82.AutoSize = True
        Me.lblSetup82.Location = New System.Drawing.Point(40, 356)
        Me.lblSetup82.Name = "lblSetup82"
        Me.lblSetup82.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup82.TabIndex = 197
        Me.lblSetup82.Text = "Label82"
        Me.lblSetup82.UseWaitCursor = True
        Me.lblSetup82.Visible = False
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Location = New System.Drawing.Point(182, 137)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox74.TabIndex = 196
        Me.ComboBox74.Visible = False
        '
        'lblSetup81
        '
        Me.lblSetup81.AutoSize = True
        Me.lblSetup81.Location = New System.Drawing.Point(40, 329)
        Me.lblSetup81.Name = "lblSetup81"
        Me.lblSetup81.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup81.TabIndex = 195
        Me.lblSetup81.Text = "Label81"
        Me.lblSetup81.UseWaitCursor = True
        Me.lblSetup81.Visible = False
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Location = New System.Drawing.Point(182, 164)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox75.TabIndex = 194
        Me.ComboBox75.Visible = False
        '
        'lblSetup80
        '
        Me.lblSetup80.AutoSize = True
        Me.lblSetup80.Location = New System.Drawing.Point(40, 302)
        Me.lblSetup80.Name = "lblSetup80"
        Me.lblSetup80.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup80.TabIndex = 193
        Me.lblSetup80.Text = "Label80"
        Me.lblSetup80.UseWaitCursor = True
        Me.lblSetup80.Visible = False
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Location = New System.Drawing.Point(182, 191)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox76.TabIndex = 192
        Me.ComboBox76.Visible = False
        '
        'lblSetup79
        '
        Me.lblSetup79.AutoSize = True
        Me.lblSetup79.Location = New System.Drawing.Point(40, 275)
        Me.lblSetup79.Name = "lblSetup79"
        Me.lblSetup79.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup79.TabIndex = 191
        Me.lblSetup79.Text = "Label79"
        Me.lblSetup79.UseWaitCursor = True
        Me.lblSetup79.Visible = False
        '
        'ComboBox77
        '
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Location = New System.Drawing.Point(182, 218)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox77.TabIndex = 190
        Me.ComboBox77.Visible = False
        '
        'lblSetup78
        '
        Me.lblSetup78.AutoSize = True
        Me.lblSetup78.Location = New System.Drawing.Point(40, 248)
        Me.lblSetup78.Name = "lblSetup78"
        Me.lblSetup78.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup78.TabIndex = 189
        Me.lblSetup78.Text = "Label78"
        Me.lblSetup78.UseWaitCursor = True
        Me.lblSetup78.Visible = False
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Location = New System.Drawing.Point(182, 245)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox78.TabIndex = 188
        Me.ComboBox78.Visible = False
        '
        'lblSetup77
        '
        Me.lblSetup77.AutoSize = True
        Me.lblSetup77.Location = New System.Drawing.Point(40, 221)
        Me.lblSetup77.Name = "lblSetup77"
        Me.lblSetup77.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup77.TabIndex = 187
        Me.lblSetup77.Text = "Label77"
        Me.lblSetup77.UseWaitCursor = True
        Me.lblSetup77.Visible = False
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Location = New System.Drawing.Point(182, 272)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox79.TabIndex = 186
        Me.ComboBox79.Visible = False
        '
        'lblSetup76
        '
        Me.lblSetup76.AutoSize = True
        Me.lblSetup76.Location = New System.Drawing.Point(40, 194)
        Me.lblSetup76.Name = "lblSetup76"
        Me.lblSetup76.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup76.TabIndex = 185
        Me.lblSetup76.Text = "Label76"
        Me.lblSetup76.UseWaitCursor = True
        Me.lblSetup76.Visible = False
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Location = New System.Drawing.Point(182, 299)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox80.TabIndex = 184
        Me.ComboBox80.Visible = False
        '
        'lblSetup75
        '
        Me.lblSetup75.AutoSize = True
        Me.lblSetup75.Location = New System.Drawing.Point(40, 167)
        Me.lblSetup75.Name = "lblSetup75"
        Me.lblSetup75.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup75.TabIndex = 183
        Me.lblSetup75.Text = "Label75"
        Me.lblSetup75.UseWaitCursor = True
        Me.lblSetup75.Visible = False
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Location = New System.Drawing.Point(182, 326)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox81.TabIndex = 182
        Me.ComboBox81.Visible = False
        '
        'lblSetup74
        '
        Me.lblSetup74.AutoSize = True
        Me.lblSetup74.Location = New System.Drawing.Point(40, 140)
        Me.lblSetup74.Name = "lblSetup74"
        Me.lblSetup74.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup74.TabIndex = 181
        Me.lblSetup74.Text = "Label74"
        Me.lblSetup74.UseWaitCursor = True
        Me.lblSetup74.Visible = False
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Location = New System.Drawing.Point(182, 353)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox82.TabIndex = 180
        Me.ComboBox82.Visible = False
        '
        'lblSetup73
        '
        Me.lblSetup73.AutoSize = True
        Me.lblSetup73.Location = New System.Drawing.Point(40, 113)
        Me.lblSetup73.Name = "lblSetup73"
        Me.lblSetup73.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup73.TabIndex = 179
        Me.lblSetup73.Text = "Label73"
        Me.lblSetup73.UseWaitCursor = True
        Me.lblSetup73.Visible = False
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Location = New System.Drawing.Point(182, 380)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox83.TabIndex = 178
        Me.ComboBox83.Visible = False
        '
        'lblSetup72
        '
        Me.lblSetup72.AutoSize = True
        Me.lblSetup72.Location = New System.Drawing.Point(40, 86)
        Me.lblSetup72.Name = "lblSetup72"
        Me.lblSetup72.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup72.TabIndex = 177
        Me.lblSetup72.Text = "Label72"
        Me.lblSetup72.UseWaitCursor = True
        Me.lblSetup72.Visible = False
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Location = New System.Drawing.Point(182, 407)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox84.TabIndex = 176
        Me.ComboBox84.Visible = False
        '
        'lblSetup71
        '
        Me.lblSetup71.AutoSize = True
        Me.lblSetup71.Location = New System.Drawing.Point(40, 59)
        Me.lblSetup71.Name = "lblSetup71"
        Me.lblSetup71.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup71.TabIndex = 175
        Me.lblSetup71.Text = "Label71"
        Me.lblSetup71.UseWaitCursor = True
        Me.lblSetup71.Visible = False
        '
        'lblSetupPage6
        '
        Me.lblSetupPage6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupPage6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage6.Location = New System.Drawing.Point(0, 13)
        Me.lblSetupPage6.Name = "lblSetupPage6"
        Me.lblSetupPage6.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage6.TabIndex = 174
        Me.lblSetupPage6.Text = "Setup Parameters Page 6"
        Me.lblSetupPage6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabSetup7
        '
        Me.TabSetup7.Controls.Add(Me.ComboBox85)
        Me.TabSetup7.Controls.Add(Me.lblSetup98)
        Me.TabSetup7.Controls.Add(Me.ComboBox86)
        Me.TabSetup7.Controls.Add(Me.lblSetup97)
        Me.TabSetup7.Controls.Add(Me.ComboBox87)
        Me.TabSetup7.Controls.Add(Me.lblSetup96)
        Me.TabSetup7.Controls.Add(Me.ComboBox88)
        Me.TabSetup7.Controls.Add(Me.lblSetup95)
        Me.TabSetup7.Controls.Add(Me.ComboBox89)
        Me.TabSetup7.Controls.Add(Me.lblSetup94)
        Me.TabSetup7.Controls.Add(Me.ComboBox90)
        Me.TabSetup7.Controls.Add(Me.lblSetup93)
        Me.TabSetup7.Controls.Add(Me.ComboBox91)
        Me.TabSetup7.Controls.Add(Me.lblSetup92)
        Me.TabSetup7.Controls.Add(Me.ComboBox92)
        Me.TabSetup7.Controls.Add(Me.lblSetup91)
        Me.TabSetup7.Controls.Add(Me.ComboBox93)
        Me.TabSetup7.Controls.Add(Me.lblSetup90)
        Me.TabSetup7.Controls.Add(Me.ComboBox94)
        Me.TabSetup7.Controls.Add(Me.lblSetup89)
        Me.TabSetup7.Controls.Add(Me.ComboBox95)
        Me.TabSetup7.Controls.Add(Me.lblSetup88)
        Me.TabSetup7.Controls.Add(Me.ComboBox96)
        Me.TabSetup7.Controls.Add(Me.lblSetup87)
        Me.TabSetup7.Controls.Add(Me.ComboBox97)
        Me.TabSetup7.Controls.Add(Me.lblSetup86)
        Me.TabSetup7.Controls.Add(Me.ComboBox98)
        Me.TabSetup7.Controls.Add(Me.lblSetup85)
        Me.TabSetup7.Controls.Add(Me.lblSetupPage7)
        Me.TabSetup7.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup7.Name = "TabSetup7"
        Me.TabSetup7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSetup7.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup7.TabIndex = 14
        Me.TabSetup7.Text = "Setup 7"
        Me.TabSetup7.UseVisualStyleBackColor = True
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Location = New System.Drawing.Point(182, 56)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox85.TabIndex = 202
        Me.ComboBox85.Visible = False
        '
        'lblSetup98
        '
        Me.lblSetup98.AutoSize = True
        Me.lblSetup98.Location = New System.Drawing.Point(40, 410)
        Me.lblSetup98.Name = "lblSetup98"
        Me.lblSetup98.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup98.TabIndex = 201
        Me.lblSetup98.Text = "Label98"
        Me.lblSetup98.UseWaitCursor = True
        Me.lblSetup98.Visible = False
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Location = New System.Drawing.Point(182, 83)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox86.TabIndex = 200
        Me.ComboBox86.Visible = False
        '
        'lblSetup97
        '
        Me.lblSetup97.AutoSize = True
        Me.lblSetup97.Location = New System.Drawing.Point(40, 383)
        Me.lblSetup97.Name = "lblSetup97"
        Me.lblSetup97.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup97.TabIndex = 199
        Me.lblSetup97.Text = "Label97"
        Me.lblSetup97.UseWaitCursor = True
        Me.lblSetup97.Visible = False
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Location = New System.Drawing.Point(182, 110)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox87.TabIndex = 198
        Me.ComboBox87.Visible = False
        '
        'lblSetup96
        '
        Me.lblSetup96.AutoSize = True
        Me.lblSetup96.Location = New System.Drawing.Point(40, 356)
        Me.lblSetup96.Name = "lblSetup96"
        Me.lblSetup96.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup96.TabIndex = 197
        Me.lblSetup96.Text = "Label96"
        Me.lblSetup96.UseWaitCursor = True
        Me.lblSetup96.Visible = False
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Location = New System.Drawing.Point(182, 137)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox88.TabIndex = 196
        Me.ComboBox88.Visible = False
        '
        'lblSetup95
        '
        Me.lblSetup95.AutoSize = True
        Me.lblSetup95.Location = New System.Drawing.Point(40, 329)
        Me.lblSetup95.Name = "lblSetup95"
        Me.lblSetup95.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup95.TabIndex = 195
        Me.lblSetup95.Text = "Label95"
        Me.lblSetup95.UseWaitCursor = True
        Me.lblSetup95.Visible = False
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Location = New System.Drawing.Point(182, 164)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox89.TabIndex = 194
        Me.ComboBox89.Visible = False
        '
        'lblSetup94
        '
        Me.lblSetup94.AutoSize = True
        Me.lblSetup94.Location = New System.Drawing.Point(40, 302)
        Me.lblSetup94.Name = "lblSetup94"
        Me.lblSetup94.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup94.TabIndex = 193
        Me.lblSetup94.Text = "Label94"
        Me.lblSetup94.UseWaitCursor = True
        Me.lblSetup94.Visible = False
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Location = New System.Drawing.Point(182, 191)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox90.TabIndex = 192
        Me.ComboBox90.Visible = False
        '
        'lblSetup93
        '
        Me.lblSetup93.AutoSize = True
        Me.lblSetup93.Location = New System.Drawing.Point(40, 275)
        Me.lblSetup93.Name = "lblSetup93"
        Me.lblSetup93.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup93.TabIndex = 191
        Me.lblSetup93.Text = "Label93"
        Me.lblSetup93.UseWaitCursor = True
        Me.lblSetup93.Visible = False
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Location = New System.Drawing.Point(182, 218)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox91.TabIndex = 190
        Me.ComboBox91.Visible = False
        '
        'lblSetup92
        '
        Me.lblSetup92.AutoSize = True
        Me.lblSetup92.Location = New System.Drawing.Point(40, 248)
        Me.lblSetup92.Name = "lblSetup92"
        Me.lblSetup92.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup92.TabIndex = 189
        Me.lblSetup92.Text = "Label92"
        Me.lblSetup92.UseWaitCursor = True
        Me.lblSetup92.Visible = False
        '
        'ComboBox92
        '
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Location = New System.Drawing.Point(182, 245)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox92.TabIndex = 188
        Me.ComboBox92.Visible = False
        '
        'lblSetup91
        '
        Me.lblSetup91.AutoSize = True
        Me.lblSetup91.Location = New System.Drawing.Point(40, 221)
        Me.lblSetup91.Name = "lblSetup91"
        Me.lblSetup91.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup91.TabIndex = 187
        Me.lblSetup91.Text = "Label91"
        Me.lblSetup91.UseWaitCursor = True
        Me.lblSetup91.Visible = False
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Location = New System.Drawing.Point(182, 272)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox93.TabIndex = 186
        Me.ComboBox93.Visible = False
        '
        'lblSetup90
        '
        Me.lblSetup90.AutoSize = True
        Me.lblSetup90.Location = New System.Drawing.Point(40, 194)
        Me.lblSetup90.Name = "lblSetup90"
        Me.lblSetup90.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup90.TabIndex = 185
        Me.lblSetup90.Text = "Label90"
        Me.lblSetup90.UseWaitCursor = True
        Me.lblSetup90.Visible = False
        '
        'ComboBox94
        '
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Location = New System.Drawing.Point(182, 299)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox94.TabIndex = 184
        Me.ComboBox94.Visible = False
        '
        'lblSetup89
        '
        Me.lblSetup89.AutoSize = True
        Me.lblSetup89.Location = New System.Drawing.Point(40, 167)
        Me.lblSetup89.Name = "lblSetup89"
        Me.lblSetup89.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup89.TabIndex = 183
        Me.lblSetup89.Text = "Label89"
        Me.lblSetup89.UseWaitCursor = True
        Me.lblSetup89.Visible = False
        '
        'ComboBox95
        '
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Location = New System.Drawing.Point(182, 326)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox95.TabIndex = 182
        Me.ComboBox95.Visible = False
        '
        'lblSetup88
        '
        Me.lblSetup88.AutoSize = True
        Me.lblSetup88.Location = New System.Drawing.Point(40, 140)
        Me.lblSetup88.Name = "lblSetup88"
        Me.lblSetup88.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup88.TabIndex = 181
        Me.lblSetup88.Text = "Label88"
        Me.lblSetup88.UseWaitCursor = True
        Me.lblSetup88.Visible = False
        '
        'ComboBox96
        '
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Location = New System.Drawing.Point(182, 353)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox96.TabIndex = 180
        Me.ComboBox96.Visible = False
        '
        'lblSetup87
        '
        Me.lblSetup87.AutoSize = True
        Me.lblSetup87.Location = New System.Drawing.Point(40, 113)
        Me.lblSetup87.Name = "lblSetup87"
        Me.lblSetup87.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup87.TabIndex = 179
        Me.lblSetup87.Text = "Label87"
        Me.lblSetup87.UseWaitCursor = True
        Me.lblSetup87.Visible = False
        '
        'ComboBox97
        '
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Location = New System.Drawing.Point(182, 380)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox97.TabIndex = 178
        Me.ComboBox97.Visible = False
        '
        'lblSetup86
        '
        Me.lblSetup86.AutoSize = True
        Me.lblSetup86.Location = New System.Drawing.Point(40, 86)
        Me.lblSetup86.Name = "lblSetup86"
        Me.lblSetup86.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup86.TabIndex = 177
        Me.lblSetup86.Text = "Label86"
        Me.lblSetup86.UseWaitCursor = True
        Me.lblSetup86.Visible = False
        '
        'ComboBox98
        '
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Location = New System.Drawing.Point(182, 407)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox98.TabIndex = 176
        Me.ComboBox98.Visible = False
        '
        'lblSetup85
        '
        Me.lblSetup85.AutoSize = True
        Me.lblSetup85.Location = New System.Drawing.Point(40, 59)
        Me.lblSetup85.Name = "lblSetup85"
        Me.lblSetup85.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup85.TabIndex = 175
        Me.lblSetup85.Text = "Label85"
        Me.lblSetup85.UseWaitCursor = True
        Me.lblSetup85.Visible = False
        '
        'lblSetupPage7
        '
        Me.lblSetupPage7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupPage7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage7.Location = New System.Drawing.Point(0, 13)
        Me.lblSetupPage7.Name = "lblSetupPage7"
        Me.lblSetupPage7.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage7.TabIndex = 174
        Me.lblSetupPage7.Text = "Setup Parameters Page 7"
        Me.lblSetupPage7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabMonitor3
        '
        Me.TabMonitor3.Controls.Add(Me.btnScan3)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor27)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor26)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor25)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor24)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor23)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor22)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor21)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor20)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor27)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor26)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor25)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor24)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor23)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor22)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor21)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor20)
        Me.TabMonitor3.Controls.Add(Me.LabelMonitor19)
        Me.TabMonitor3.Controls.Add(Me.lblMonitorPage3)
        Me.TabMonitor3.Controls.Add(Me.lblMonitor19)
        Me.TabMonitor3.Location = New System.Drawing.Point(4, 58)
        Me.TabMonitor3.Name = "TabMonitor3"
        Me.TabMonitor3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMonitor3.Size = New System.Drawing.Size(383, 422)
        Me.TabMonitor3.TabIndex = 15
        Me.TabMonitor3.Text = "Monitor 3"
        Me.TabMonitor3.UseVisualStyleBackColor = True
        '
        'btnScan3
        '
        Me.btnScan3.Location = New System.Drawing.Point(251, 413)
        Me.btnScan3.Name = "btnScan3"
        Me.btnScan3.Size = New System.Drawing.Size(75, 23)
        Me.btnScan3.TabIndex = 199
        Me.btnScan3.Text = "Scan"
        Me.btnScan3.UseVisualStyleBackColor = True
        '
        'lblMonitor27
        '
        Me.lblMonitor27.BackColor = System.Drawing.Color.Black
        Me.lblMonitor27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor27.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor27.Location = New System.Drawing.Point(233, 369)
        Me.lblMonitor27.Name = "lblMonitor27"
        Me.lblMonitor27.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor27.TabIndex = 198
        Me.lblMonitor27.Text = "0.0"
        Me.lblMonitor27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor27.Visible = False
        '
        'lblMonitor26
        '
        Me.lblMonitor26.BackColor = System.Drawing.Color.Black
        Me.lblMonitor26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor26.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor26.Location = New System.Drawing.Point(233, 330)
        Me.lblMonitor26.Name = "lblMonitor26"
        Me.lblMonitor26.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor26.TabIndex = 197
        Me.lblMonitor26.Text = "0.0"
        Me.lblMonitor26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor26.Visible = False
        '
        'lblMonitor25
        '
        Me.lblMonitor25.BackColor = System.Drawing.Color.Black
        Me.lblMonitor25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor25.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor25.Location = New System.Drawing.Point(233, 291)
        Me.lblMonitor25.Name = "lblMonitor25"
        Me.lblMonitor25.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor25.TabIndex = 196
        Me.lblMonitor25.Text = "0.0"
        Me.lblMonitor25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor25.Visible = False
        '
        'lblMonitor24
        '
        Me.lblMonitor24.BackColor = System.Drawing.Color.Black
        Me.lblMonitor24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor24.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor24.Location = New System.Drawing.Point(233, 252)
        Me.lblMonitor24.Name = "lblMonitor24"
        Me.lblMonitor24.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor24.TabIndex = 195
        Me.lblMonitor24.Text = "0.0"
        Me.lblMonitor24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor24.Visible = False
        '
        'lblMonitor23
        '
        Me.lblMonitor23.BackColor = System.Drawing.Color.Black
        Me.lblMonitor23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor23.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor23.Location = New System.Drawing.Point(233, 213)
        Me.lblMonitor23.Name = "lblMonitor23"
        Me.lblMonitor23.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor23.TabIndex = 194
        Me.lblMonitor23.Text = "0.0"
        Me.lblMonitor23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor23.Visible = False
        '
        'lblMonitor22
        '
        Me.lblMonitor22.BackColor = System.Drawing.Color.Black
        Me.lblMonitor22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor22.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor22.Location = New System.Drawing.Point(233, 174)
        Me.lblMonitor22.Name = "lblMonitor22"
        Me.lblMonitor22.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor22.TabIndex = 193
        Me.lblMonitor22.Text = "0.0"
        Me.lblMonitor22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor22.Visible = False
        '
        'lblMonitor21
        '
        Me.lblMonitor21.BackColor = System.Drawing.Color.Black
        Me.lblMonitor21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor21.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor21.Location = New System.Drawing.Point(233, 135)
        Me.lblMonitor21.Name = "lblMonitor21"
        Me.lblMonitor21.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor21.TabIndex = 192
        Me.lblMonitor21.Text = "0.0"
        Me.lblMonitor21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor21.Visible = False
        '
        'lblMonitor20
        '
        Me.lblMonitor20.BackColor = System.Drawing.Color.Black
        Me.lblMonitor20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor20.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor20.Location = New System.Drawing.Point(233, 96)
        Me.lblMonitor20.Name = "lblMonitor20"
        Me.lblMonitor20.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor20.TabIndex = 191
        Me.lblMonitor20.Text = "0.0"
        Me.lblMonitor20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor20.Visible = False
        '
        'LabelMonitor27
        '
        Me.LabelMonitor27.AutoSize = True
        Me.LabelMonitor27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor27.Location = New System.Drawing.Point(37, 375)
        Me.LabelMonitor27.Name = "LabelMonitor27"
        Me.LabelMonitor27.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor27.TabIndex = 190
        Me.LabelMonitor27.Text = "LabelMonitor27"
        Me.LabelMonitor27.UseWaitCursor = True
        Me.LabelMonitor27.Visible = False
        '
        'LabelMonitor26
        '
        Me.LabelMonitor26.AutoSize = True
        Me.LabelMonitor26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor26.Location = New System.Drawing.Point(37, 336)
        Me.LabelMonitor26.Name = "LabelMonitor26"
        Me.LabelMonitor26.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor26.TabIndex = 189
        Me.LabelMonitor26.Text = "LabelMonitor26"
        Me.LabelMonitor26.UseWaitCursor = True
        Me.LabelMonitor26.Visible = False
        '
        'LabelMonitor25
        '
        Me.LabelMonitor25.AutoSize = True
        Me.LabelMonitor25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor25.Location = New System.Drawing.Point(37, 297)
        Me.LabelMonitor25.Name = "LabelMonitor25"
        Me.LabelMonitor25.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor25.TabIndex = 188
        Me.LabelMonitor25.Text = "LabelMonitor25"
        Me.LabelMonitor25.UseWaitCursor = True
        Me.LabelMonitor25.Visible = False
        '
        'LabelMonitor24
        '
        Me.LabelMonitor24.AutoSize = True
        Me.LabelMonitor24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor24.Location = New System.Drawing.Point(37, 258)
        Me.LabelMonitor24.Name = "LabelMonitor24"
        Me.LabelMonitor24.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor24.TabIndex = 187
        Me.LabelMonitor24.Text = "LabelMonitor24"
        Me.LabelMonitor24.UseWaitCursor = True
        Me.LabelMonitor24.Visible = False
        '
        'LabelMonitor23
        '
        Me.LabelMonitor23.AutoSize = True
        Me.LabelMonitor23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor23.Location = New System.Drawing.Point(37, 219)
        Me.LabelMonitor23.Name = "LabelMonitor23"
        Me.LabelMonitor23.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor23.TabIndex = 186
        Me.LabelMonitor23.Text = "LabelMonitor23"
        Me.LabelMonitor23.UseWaitCursor = True
        Me.LabelMonitor23.Visible = False
        '
        'LabelMonitor22
        '
        Me.LabelMonitor22.AutoSize = True
        Me.LabelMonitor22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor22.Location = New System.Drawing.Point(37, 180)
        Me.LabelMonitor22.Name = "LabelMonitor22"
        Me.LabelMonitor22.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor22.TabIndex = 185
        Me.LabelMonitor22.Text = "LabelMonitor22"
        Me.LabelMonitor22.UseWaitCursor = True
        Me.LabelMonitor22.Visible = False
        '
        'LabelMonitor21
        '
        Me.LabelMonitor21.AutoSize = True
        Me.LabelMonitor21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor21.Location = New System.Drawing.Point(37, 141)
        Me.LabelMonitor21.Name = "LabelMonitor21"
        Me.LabelMonitor21.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor21.TabIndex = 184
        Me.LabelMonitor21.Text = "LabelMonitor21"
        Me.LabelMonitor21.UseWaitCursor = True
        Me.LabelMonitor21.Visible = False
        '
        'LabelMonitor20
        '
        Me.LabelMonitor20.AutoSize = True
        Me.LabelMonitor20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor20.Location = New System.Drawing.Point(37, 102)
        Me.LabelMonitor20.Name = "LabelMonitor20"
        Me.LabelMonitor20.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor20.TabIndex = 183
        Me.LabelMonitor20.Text = "LabelMonitor20"
        Me.LabelMonitor20.UseWaitCursor = True
        Me.LabelMonitor20.Visible = False
        '
        'LabelMonitor19
        '
        Me.LabelMonitor19.AutoSize = True
        Me.LabelMonitor19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitor19.Location = New System.Drawing.Point(37, 63)
        Me.LabelMonitor19.Name = "LabelMonitor19"
        Me.LabelMonitor19.Size = New System.Drawing.Size(119, 20)
        Me.LabelMonitor19.TabIndex = 182
        Me.LabelMonitor19.Text = "LabelMonitor19"
        Me.LabelMonitor19.UseWaitCursor = True
        Me.LabelMonitor19.Visible = False
        '
        'lblMonitorPage3
        '
        Me.lblMonitorPage3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMonitorPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitorPage3.Location = New System.Drawing.Point(0, 16)
        Me.lblMonitorPage3.Name = "lblMonitorPage3"
        Me.lblMonitorPage3.Size = New System.Drawing.Size(383, 20)
        Me.lblMonitorPage3.TabIndex = 181
        Me.lblMonitorPage3.Text = "Monitor Page 3"
        Me.lblMonitorPage3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMonitor19
        '
        Me.lblMonitor19.BackColor = System.Drawing.Color.Black
        Me.lblMonitor19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonitor19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor19.ForeColor = System.Drawing.Color.Lime
        Me.lblMonitor19.Location = New System.Drawing.Point(233, 57)
        Me.lblMonitor19.Name = "lblMonitor19"
        Me.lblMonitor19.Size = New System.Drawing.Size(110, 28)
        Me.lblMonitor19.TabIndex = 180
        Me.lblMonitor19.Text = "0.0"
        Me.lblMonitor19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMonitor19.Visible = False
        '
        'btnDownloadSingle
        '
        Me.btnDownloadSingle.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDownloadSingle.Location = New System.Drawing.Point(416, 124)
        Me.btnDownloadSingle.Name = "btnDownloadSingle"
        Me.btnDownloadSingle.Size = New System.Drawing.Size(104, 41)
        Me.btnDownloadSingle.TabIndex = 1
        Me.btnDownloadSingle.Text = "Download Single"
        Me.btnDownloadSingle.UseVisualStyleBackColor = True
        '
        'btnDownloadAll
        '
        Me.btnDownloadAll.Location = New System.Drawing.Point(416, 174)
        Me.btnDownloadAll.Name = "btnDownloadAll"
        Me.btnDownloadAll.Size = New System.Drawing.Size(104, 41)
        Me.btnDownloadAll.TabIndex = 2
        Me.btnDownloadAll.Text = "Download All"
        Me.btnDownloadAll.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(416, 224)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 41)
        Me.btn1.TabIndex = 3
        Me.btn1.UseVisualStyleBackColor = True
        Me.btn1.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(416, 474)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(104, 41)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(532, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpenConfiguration, Me.mnuSaveConfiguration, Me.ToolStripSeparator1, Me.mnuOpenUserSettings, Me.mnuSaveUserSettings, Me.ToolStripSeparator2, Me.mnuClearAllData, Me.ToolStripSeparator3, Me.mnuExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuOpenConfiguration
        '
        Me.mnuOpenConfiguration.Name = "mnuOpenConfiguration"
        Me.mnuOpenConfiguration.Size = New System.Drawing.Size(180, 22)
        Me.mnuOpenConfiguration.Text = "Open Configuration"
        '
        'mnuSaveConfiguration
        '
        Me.mnuSaveConfiguration.Enabled = False
        Me.mnuSaveConfiguration.Name = "mnuSaveConfiguration"
        Me.mnuSaveConfiguration.Size = New System.Drawing.Size(180, 22)
        Me.mnuSaveConfiguration.Text = "Save Configuration"
        Me.mnuSaveConfiguration.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'mnuOpenUserSettings
        '
        Me.mnuOpenUserSettings.Name = "mnuOpenUserSettings"
        Me.mnuOpenUserSettings.Size = New System.Drawing.Size(180, 22)
        Me.mnuOpenUserSettings.Text = "Open User Settings"
        '
        'mnuSaveUserSettings
        '
        Me.mnuSaveUserSettings.Name = "mnuSaveUserSettings"
        Me.mnuSaveUserSettings.Size = New System.Drawing.Size(180, 22)
        Me.mnuSaveUserSettings.Text = "Save User Settings"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'mnuClearAllData
        '
        Me.mnuClearAllData.Name = "mnuClearAllData"
        Me.mnuClearAllData.Size = New System.Drawing.Size(180, 22)
        Me.mnuClearAllData.Text = "Clear All Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(180, 22)
        Me.mnuExit.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigInformationToolStripMenuItem, Me.ErrorLogToolStripMenuItem, Me.SerialPortToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.OptionsToolStripMenuItem.Text = "View"
        '
        'ConfigInformationToolStripMenuItem
        '
        Me.ConfigInformationToolStripMenuItem.Name = "ConfigInformationToolStripMenuItem"
        Me.ConfigInformationToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ConfigInformationToolStripMenuItem.Text = "Config Information"
        '
        'ErrorLogToolStripMenuItem
        '
        Me.ErrorLogToolStripMenuItem.Name = "ErrorLogToolStripMenuItem"
        Me.ErrorLogToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ErrorLogToolStripMenuItem.Text = "Error Log"
        '
        'SerialPortToolStripMenuItem1
        '
        Me.SerialPortToolStripMenuItem1.Name = "SerialPortToolStripMenuItem1"
        Me.SerialPortToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.SerialPortToolStripMenuItem1.Text = "Serial Port Setup"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComDebugToolStripMenuItem, Me.ToolStripMenuItem3, Me.CalibrationToolStripMenuItem, Me.ToolStripMenuItem4, Me.UpgradeSoftwareToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ComDebugToolStripMenuItem
        '
        Me.ComDebugToolStripMenuItem.Name = "ComDebugToolStripMenuItem"
        Me.ComDebugToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ComDebugToolStripMenuItem.Text = "Com Debug"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(165, 6)
        '
        'CalibrationToolStripMenuItem
        '
        Me.CalibrationToolStripMenuItem.Name = "CalibrationToolStripMenuItem"
        Me.CalibrationToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CalibrationToolStripMenuItem.Text = "Calibration"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(165, 6)
        '
        'UpgradeSoftwareToolStripMenuItem
        '
        Me.UpgradeSoftwareToolStripMenuItem.Enabled = False
        Me.UpgradeSoftwareToolStripMenuItem.Name = "UpgradeSoftwareToolStripMenuItem"
        Me.UpgradeSoftwareToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.UpgradeSoftwareToolStripMenuItem.Text = "Upgrade Software"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(592, 395)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton1.TabIndex = 23
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Modbus"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(592, 418)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton2.TabIndex = 24
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Termination Char"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(592, 441)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton3.TabIndex = 25
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Timeout"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(592, 466)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton4.TabIndex = 26
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Pause"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(592, 491)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton5.TabIndex = 27
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Length"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Visible = False
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(560, 54)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(209, 151)
        Me.txtTest.TabIndex = 28
        Me.txtTest.Text = ""
        Me.txtTest.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtDataReceived
        '
        Me.txtDataReceived.Location = New System.Drawing.Point(560, 216)
        Me.txtDataReceived.Name = "txtDataReceived"
        Me.txtDataReceived.Size = New System.Drawing.Size(209, 151)
        Me.txtDataReceived.TabIndex = 29
        Me.txtDataReceived.Text = ""
        Me.txtDataReceived.Visible = False
        '
        'tmrPolling
        '
        Me.tmrPolling.Interval = 400
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(416, 274)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 41)
        Me.btn2.TabIndex = 4
        Me.btn2.UseVisualStyleBackColor = True
        Me.btn2.Visible = False
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(416, 324)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 41)
        Me.btn3.TabIndex = 5
        Me.btn3.UseVisualStyleBackColor = True
        Me.btn3.Visible = False
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(416, 374)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 41)
        Me.btn4.TabIndex = 6
        Me.btn4.UseVisualStyleBackColor = True
        Me.btn4.Visible = False
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(416, 424)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 41)
        Me.btn5.TabIndex = 7
        Me.btn5.UseVisualStyleBackColor = True
        Me.btn5.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 521)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(392, 14)
        Me.ProgressBar1.TabIndex = 30
        Me.ProgressBar1.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox8.Controls.Add(Me.Button1)
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Controls.Add(Me.Button3)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(24, 185)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(293, 183)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Test - Output"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(151, 71)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown1.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(105, 139)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 28)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Mid Scale"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(203, 139)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 28)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Output Max"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(6, 139)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 28)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Output Min"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(151, 48)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(74, 20)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "4-20mA"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(37, 71)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(108, 20)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Set Output to:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(24, 23)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(293, 139)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Calibration - DAC Values"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(154, 70)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown2.TabIndex = 10
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(43, 70)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown3.TabIndex = 9
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(154, 47)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(74, 20)
        Me.Label75.TabIndex = 5
        Me.Label75.Text = "20mA"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(46, 47)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(71, 20)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "4mA"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(151, 71)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown7.TabIndex = 11
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(105, 139)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 28)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Mid Scale"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(203, 139)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(84, 28)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Output Max"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(6, 139)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(84, 28)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Output Min"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(151, 48)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(74, 20)
        Me.Label83.TabIndex = 6
        Me.Label83.Text = "4-20mA"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(37, 71)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(108, 20)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "Set Output to:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(154, 70)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown8.TabIndex = 10
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(43, 70)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown9.TabIndex = 9
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(154, 47)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(74, 20)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "20mA"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(46, 47)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(71, 20)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "4mA"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox143
        '
        Me.ComboBox143.FormattingEnabled = True
        Me.ComboBox143.Location = New System.Drawing.Point(182, 410)
        Me.ComboBox143.Name = "ComboBox143"
        Me.ComboBox143.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox143.TabIndex = 144
        Me.ComboBox143.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(40, 413)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(45, 13)
        Me.Label90.TabIndex = 143
        Me.Label90.Text = "Label42"
        Me.Label90.UseWaitCursor = True
        Me.Label90.Visible = False
        '
        'ComboBox144
        '
        Me.ComboBox144.FormattingEnabled = True
        Me.ComboBox144.Location = New System.Drawing.Point(182, 383)
    End Sub

End Class
