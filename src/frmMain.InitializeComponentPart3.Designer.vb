Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()		
		Me.btnScan2.Text = "Scan"
		Me.btnScan2.UseVisualStyleBackColor = true
		Me.LabelMonitor18.AutoSize = true
		Me.LabelMonitor18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor18.Location = New System.Drawing.Point(37, 374)
		Me.LabelMonitor18.Name = "LabelMonitor18"
		Me.LabelMonitor18.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor18.TabIndex = 197
		Me.LabelMonitor18.Text = "LabelMonitor18"
		Me.LabelMonitor18.UseWaitCursor = true
		Me.LabelMonitor18.Visible = false
		Me.LabelMonitor17.AutoSize = true
		Me.LabelMonitor17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor17.Location = New System.Drawing.Point(37, 336)
		Me.LabelMonitor17.Name = "LabelMonitor17"
		Me.LabelMonitor17.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor17.TabIndex = 196
		Me.LabelMonitor17.Text = "LabelMonitor17"
		Me.LabelMonitor17.UseWaitCursor = true
		Me.LabelMonitor17.Visible = false
		Me.LabelMonitor16.AutoSize = true
		Me.LabelMonitor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor16.Location = New System.Drawing.Point(37, 297)
		Me.LabelMonitor16.Name = "LabelMonitor16"
		Me.LabelMonitor16.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor16.TabIndex = 195
		Me.LabelMonitor16.Text = "LabelMonitor16"
		Me.LabelMonitor16.UseWaitCursor = true
		Me.LabelMonitor16.Visible = false
		Me.LabelMonitor15.AutoSize = true
		Me.LabelMonitor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor15.Location = New System.Drawing.Point(37, 258)
		Me.LabelMonitor15.Name = "LabelMonitor15"
		Me.LabelMonitor15.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor15.TabIndex = 194
		Me.LabelMonitor15.Text = "LabelMonitor15"
		Me.LabelMonitor15.UseWaitCursor = true
		Me.LabelMonitor15.Visible = false
		Me.LabelMonitor14.AutoSize = true
		Me.LabelMonitor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor14.Location = New System.Drawing.Point(37, 219)
		Me.LabelMonitor14.Name = "LabelMonitor14"
		Me.LabelMonitor14.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor14.TabIndex = 193
		Me.LabelMonitor14.Text = "LabelMonitor14"
		Me.LabelMonitor14.UseWaitCursor = true
		Me.LabelMonitor14.Visible = false
		Me.LabelMonitor13.AutoSize = true
		Me.LabelMonitor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor13.Location = New System.Drawing.Point(37, 180)
		Me.LabelMonitor13.Name = "LabelMonitor13"
		Me.LabelMonitor13.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor13.TabIndex = 192
		Me.LabelMonitor13.Text = "LabelMonitor13"
		Me.LabelMonitor13.UseWaitCursor = true
		Me.LabelMonitor13.Visible = false
		Me.LabelMonitor12.AutoSize = true
		Me.LabelMonitor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor12.Location = New System.Drawing.Point(37, 141)
		Me.LabelMonitor12.Name = "LabelMonitor12"
		Me.LabelMonitor12.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor12.TabIndex = 191
		Me.LabelMonitor12.Text = "LabelMonitor12"
		Me.LabelMonitor12.UseWaitCursor = true
		Me.LabelMonitor12.Visible = false
		Me.LabelMonitor11.AutoSize = true
		Me.LabelMonitor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor11.Location = New System.Drawing.Point(37, 102)
		Me.LabelMonitor11.Name = "LabelMonitor11"
		Me.LabelMonitor11.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor11.TabIndex = 190
		Me.LabelMonitor11.Text = "LabelMonitor11"
		Me.LabelMonitor11.UseWaitCursor = true
		Me.LabelMonitor11.Visible = false
		Me.LabelMonitor10.AutoSize = true
		Me.LabelMonitor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LabelMonitor10.Location = New System.Drawing.Point(37, 63)
		Me.LabelMonitor10.Name = "LabelMonitor10"
		Me.LabelMonitor10.Size = New System.Drawing.Size(119, 20)
		Me.LabelMonitor10.TabIndex = 189
		Me.LabelMonitor10.Text = "LabelMonitor10"
		Me.LabelMonitor10.UseWaitCursor = true
		Me.LabelMonitor10.Visible = false
		Me.lblMonitor18.BackColor = System.Drawing.Color.Black
		Me.lblMonitor18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor18.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor18.Location = New System.Drawing.Point(233, 369)
		Me.lblMonitor18.Name = "lblMonitor18"
		Me.lblMonitor18.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor18.TabIndex = 179
		Me.lblMonitor18.Text = "0.0"
		Me.lblMonitor18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor18.Visible = false
		Me.lblMonitor17.BackColor = System.Drawing.Color.Black
		Me.lblMonitor17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor17.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor17.Location = New System.Drawing.Point(233, 330)
		Me.lblMonitor17.Name = "lblMonitor17"
		Me.lblMonitor17.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor17.TabIndex = 178
		Me.lblMonitor17.Text = "0.0"
		Me.lblMonitor17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor17.Visible = false
		Me.lblMonitor16.BackColor = System.Drawing.Color.Black
		Me.lblMonitor16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor16.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor16.Location = New System.Drawing.Point(233, 291)
		Me.lblMonitor16.Name = "lblMonitor16"
		Me.lblMonitor16.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor16.TabIndex = 177
		Me.lblMonitor16.Text = "0.0"
		Me.lblMonitor16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor16.Visible = false
		Me.lblMonitor15.BackColor = System.Drawing.Color.Black
		Me.lblMonitor15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor15.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor15.Location = New System.Drawing.Point(233, 252)
		Me.lblMonitor15.Name = "lblMonitor15"
		Me.lblMonitor15.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor15.TabIndex = 176
		Me.lblMonitor15.Text = "0.0"
		Me.lblMonitor15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor15.Visible = false
		Me.lblMonitor14.BackColor = System.Drawing.Color.Black
		Me.lblMonitor14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor14.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor14.Location = New System.Drawing.Point(233, 213)
		Me.lblMonitor14.Name = "lblMonitor14"
		Me.lblMonitor14.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor14.TabIndex = 175
		Me.lblMonitor14.Text = "0.0"
		Me.lblMonitor14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor14.Visible = false
		Me.lblMonitor13.BackColor = System.Drawing.Color.Black
		Me.lblMonitor13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor13.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor13.Location = New System.Drawing.Point(233, 174)
		Me.lblMonitor13.Name = "lblMonitor13"
		Me.lblMonitor13.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor13.TabIndex = 174
		Me.lblMonitor13.Text = "0.0"
		Me.lblMonitor13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor13.Visible = false
		Me.lblMonitor12.BackColor = System.Drawing.Color.Black
		Me.lblMonitor12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor12.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor12.Location = New System.Drawing.Point(233, 135)
		Me.lblMonitor12.Name = "lblMonitor12"
		Me.lblMonitor12.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor12.TabIndex = 173
		Me.lblMonitor12.Text = "0.0"
		Me.lblMonitor12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor12.Visible = false
		Me.lblMonitor11.BackColor = System.Drawing.Color.Black
		Me.lblMonitor11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor11.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor11.Location = New System.Drawing.Point(233, 96)
		Me.lblMonitor11.Name = "lblMonitor11"
		Me.lblMonitor11.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor11.TabIndex = 172
		Me.lblMonitor11.Text = "0.0"
		Me.lblMonitor11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor11.Visible = false
		Me.lblMonitor10.BackColor = System.Drawing.Color.Black
		Me.lblMonitor10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMonitor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitor10.ForeColor = System.Drawing.Color.Lime
		Me.lblMonitor10.Location = New System.Drawing.Point(233, 57)
		Me.lblMonitor10.Name = "lblMonitor10"
		Me.lblMonitor10.Size = New System.Drawing.Size(110, 28)
		Me.lblMonitor10.TabIndex = 171
		Me.lblMonitor10.Text = "0.0"
		Me.lblMonitor10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblMonitor10.Visible = false
		Me.lblMonitorPage2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
					Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.lblMonitorPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblMonitorPage2.Location = New System.Drawing.Point(0, 16)
		Me.lblMonitorPage2.Name = "lblMonitorPage2"
		Me.lblMonitorPage2.Size = New System.Drawing.Size(383, 20)
		Me.lblMonitorPage2.TabIndex = 154
		Me.lblMonitorPage2.Text = "Monitor Page 2"
		Me.lblMonitorPage2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.TabCalibration.Controls.Add(Me.TabControl2)
		Me.TabCalibration.Location = New System.Drawing.Point(4, 58)
		Me.TabCalibration.Name = "TabCalibration"
		Me.TabCalibration.Padding = New System.Windows.Forms.Padding(3)
		Me.TabCalibration.Size = New System.Drawing.Size(383, 422)
		Me.TabCalibration.TabIndex = 9
		Me.TabCalibration.Text = "Calibration"
		Me.TabCalibration.UseVisualStyleBackColor = true
		Me.TabControl2.Controls.Add(Me.Cal0)
		Me.TabControl2.Controls.Add(Me.Cal1)
		Me.TabControl2.Controls.Add(Me.Cal2)
		Me.TabControl2.Controls.Add(Me.Cal3)
		Me.TabControl2.Controls.Add(Me.Cal4)
		Me.TabControl2.Location = New System.Drawing.Point(15, 22)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(352, 416)
		Me.TabControl2.TabIndex = 1
		Me.Cal0.Controls.Add(Me.GroupBox6)
		Me.Cal0.Controls.Add(Me.GroupBox7)
		Me.Cal0.Location = New System.Drawing.Point(4, 22)
		Me.Cal0.Name = "Cal0"
		Me.Cal0.Padding = New System.Windows.Forms.Padding(3)
		Me.Cal0.Size = New System.Drawing.Size(344, 390)
		Me.Cal0.TabIndex = 0
		Me.Cal0.Text = "Cal 0"
		Me.Cal0.UseVisualStyleBackColor = true
		Me.GroupBox6.Controls.Add(Me.NumericUpDown202)
		Me.GroupBox6.Controls.Add(Me.btnCal0Mid)
		Me.GroupBox6.Controls.Add(Me.btnCal0Max)
		Me.GroupBox6.Controls.Add(Me.btnCal0Min)
		Me.GroupBox6.Controls.Add(Me.Label202)
		Me.GroupBox6.Controls.Add(Me.Label72)
		Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox6.Location = New System.Drawing.Point(24, 185)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(293, 183)
		Me.GroupBox6.TabIndex = 1
		Me.GroupBox6.TabStop = false
		Me.GroupBox6.Text = "Test - Output"
		Me.NumericUpDown202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown202.Location = New System.Drawing.Point(151, 71)
		Me.NumericUpDown202.Name = "NumericUpDown202"
		Me.NumericUpDown202.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown202.TabIndex = 3
		Me.btnCal0Mid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal0Mid.Location = New System.Drawing.Point(105, 139)
		Me.btnCal0Mid.Name = "btnCal0Mid"
		Me.btnCal0Mid.Size = New System.Drawing.Size(84, 28)
		Me.btnCal0Mid.TabIndex = 5
		Me.btnCal0Mid.Tag = "02"
		Me.btnCal0Mid.Text = "Mid Scale"
		Me.btnCal0Mid.UseVisualStyleBackColor = true
		Me.btnCal0Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal0Max.Location = New System.Drawing.Point(203, 139)
		Me.btnCal0Max.Name = "btnCal0Max"
		Me.btnCal0Max.Size = New System.Drawing.Size(84, 28)
		Me.btnCal0Max.TabIndex = 6
		Me.btnCal0Max.Tag = "03"
		Me.btnCal0Max.Text = "Output Max"
		Me.btnCal0Max.UseVisualStyleBackColor = true
		Me.btnCal0Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal0Min.Location = New System.Drawing.Point(6, 139)
		Me.btnCal0Min.Name = "btnCal0Min"
		Me.btnCal0Min.Size = New System.Drawing.Size(84, 28)
		Me.btnCal0Min.TabIndex = 4
		Me.btnCal0Min.Tag = "01"
		Me.btnCal0Min.Text = "Output Min"
		Me.btnCal0Min.UseVisualStyleBackColor = true
		Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label202.Location = New System.Drawing.Point(138, 48)
		Me.Label202.Name = "Label202"
		Me.Label202.Size = New System.Drawing.Size(107, 20)
		Me.Label202.TabIndex = 6
		Me.Label202.Text = "4-20mA"
		Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label72.Location = New System.Drawing.Point(37, 71)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(108, 20)
		Me.Label72.TabIndex = 5
		Me.Label72.Text = "Set Output to:"
		Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox7.Controls.Add(Me.NumericUpDown201)
		Me.GroupBox7.Controls.Add(Me.NumericUpDown200)
		Me.GroupBox7.Controls.Add(Me.Label201)
		Me.GroupBox7.Controls.Add(Me.Label200)
		Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox7.Location = New System.Drawing.Point(24, 23)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Size = New System.Drawing.Size(293, 139)
		Me.GroupBox7.TabIndex = 0
		Me.GroupBox7.TabStop = false
		Me.GroupBox7.Text = "Calibration - DAC Values"
		Me.NumericUpDown201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown201.Location = New System.Drawing.Point(154, 70)
		Me.NumericUpDown201.Name = "NumericUpDown201"
		Me.NumericUpDown201.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown201.TabIndex = 2
		Me.NumericUpDown200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown200.Location = New System.Drawing.Point(43, 70)
		Me.NumericUpDown200.Name = "NumericUpDown200"
		Me.NumericUpDown200.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown200.TabIndex = 1
		Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label201.Location = New System.Drawing.Point(135, 47)
		Me.Label201.Name = "Label201"
		Me.Label201.Size = New System.Drawing.Size(110, 20)
		Me.Label201.TabIndex = 5
		Me.Label201.Text = "20mA"
		Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label200.Location = New System.Drawing.Point(30, 47)
		Me.Label200.Name = "Label200"
		Me.Label200.Size = New System.Drawing.Size(99, 20)
		Me.Label200.TabIndex = 4
		Me.Label200.Text = "4mA"
		Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cal1.Controls.Add(Me.GroupBox12)
		Me.Cal1.Controls.Add(Me.GroupBox13)
		Me.Cal1.Location = New System.Drawing.Point(4, 22)
		Me.Cal1.Name = "Cal1"
		Me.Cal1.Padding = New System.Windows.Forms.Padding(3)
		Me.Cal1.Size = New System.Drawing.Size(344, 390)
		Me.Cal1.TabIndex = 1
		Me.Cal1.Text = "Cal 1"
		Me.Cal1.UseVisualStyleBackColor = true
		Me.GroupBox12.Controls.Add(Me.NumericUpDown212)
		Me.GroupBox12.Controls.Add(Me.btnCal1Mid)
		Me.GroupBox12.Controls.Add(Me.btnCal1Max)
		Me.GroupBox12.Controls.Add(Me.btnCal1Min)
		Me.GroupBox12.Controls.Add(Me.Label212)
		Me.GroupBox12.Controls.Add(Me.Label81)
		Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox12.Location = New System.Drawing.Point(24, 185)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.Size = New System.Drawing.Size(293, 183)
		Me.GroupBox12.TabIndex = 3
		Me.GroupBox12.TabStop = false
		Me.GroupBox12.Text = "Test - Output"
		Me.NumericUpDown212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown212.Location = New System.Drawing.Point(151, 71)
		Me.NumericUpDown212.Name = "NumericUpDown212"
		Me.NumericUpDown212.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown212.TabIndex = 11
		Me.btnCal1Mid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal1Mid.Location = New System.Drawing.Point(105, 139)
		Me.btnCal1Mid.Name = "btnCal1Mid"
		Me.btnCal1Mid.Size = New System.Drawing.Size(84, 28)
		Me.btnCal1Mid.TabIndex = 9
		Me.btnCal1Mid.Tag = "11"
		Me.btnCal1Mid.Text = "Mid Scale"
		Me.btnCal1Mid.UseVisualStyleBackColor = true
		Me.btnCal1Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal1Max.Location = New System.Drawing.Point(203, 139)
		Me.btnCal1Max.Name = "btnCal1Max"
		Me.btnCal1Max.Size = New System.Drawing.Size(84, 28)
		Me.btnCal1Max.TabIndex = 8
		Me.btnCal1Max.Tag = "13"
		Me.btnCal1Max.Text = "Output Max"
		Me.btnCal1Max.UseVisualStyleBackColor = true
		Me.btnCal1Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal1Min.Location = New System.Drawing.Point(6, 139)
		Me.btnCal1Min.Name = "btnCal1Min"
		Me.btnCal1Min.Size = New System.Drawing.Size(84, 28)
		Me.btnCal1Min.TabIndex = 7
		Me.btnCal1Min.Tag = "10"
		Me.btnCal1Min.Text = "Output Min"
		Me.btnCal1Min.UseVisualStyleBackColor = true
		Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label212.Location = New System.Drawing.Point(141, 48)
		Me.Label212.Name = "Label212"
		Me.Label212.Size = New System.Drawing.Size(104, 20)
		Me.Label212.TabIndex = 6
		Me.Label212.Text = "4-20mA"
		Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label81.Location = New System.Drawing.Point(37, 71)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(108, 20)
		Me.Label81.TabIndex = 5
		Me.Label81.Text = "Set Output to:"
		Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox13.Controls.Add(Me.NumericUpDown211)
		Me.GroupBox13.Controls.Add(Me.NumericUpDown210)
		Me.GroupBox13.Controls.Add(Me.Label211)
		Me.GroupBox13.Controls.Add(Me.Label210)
		Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox13.Location = New System.Drawing.Point(24, 23)
		Me.GroupBox13.Name = "GroupBox13"
		Me.GroupBox13.Size = New System.Drawing.Size(293, 139)
		Me.GroupBox13.TabIndex = 2
		Me.GroupBox13.TabStop = false
		Me.GroupBox13.Text = "Calibration - DAC Values"
		Me.NumericUpDown211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown211.Location = New System.Drawing.Point(154, 70)
		Me.NumericUpDown211.Name = "NumericUpDown211"
		Me.NumericUpDown211.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown211.TabIndex = 10
		Me.NumericUpDown210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown210.Location = New System.Drawing.Point(43, 70)
		Me.NumericUpDown210.Name = "NumericUpDown210"
		Me.NumericUpDown210.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown210.TabIndex = 9
		Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label211.Location = New System.Drawing.Point(138, 47)
		Me.Label211.Name = "Label211"
		Me.Label211.Size = New System.Drawing.Size(107, 20)
		Me.Label211.TabIndex = 5
		Me.Label211.Text = "20mA"
		Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label210.Location = New System.Drawing.Point(31, 47)
		Me.Label210.Name = "Label210"
		Me.Label210.Size = New System.Drawing.Size(101, 20)
		Me.Label210.TabIndex = 4
		Me.Label210.Text = "4mA"
		Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cal2.Controls.Add(Me.GroupBox10)
		Me.Cal2.Controls.Add(Me.GroupBox11)
		Me.Cal2.Location = New System.Drawing.Point(4, 22)
		Me.Cal2.Name = "Cal2"
		Me.Cal2.Size = New System.Drawing.Size(344, 390)
		Me.Cal2.TabIndex = 2
		Me.Cal2.Text = "Cal 2"
		Me.Cal2.UseVisualStyleBackColor = true
		Me.GroupBox10.Controls.Add(Me.NumericUpDown222)
		Me.GroupBox10.Controls.Add(Me.btnCal2Mid)
		Me.GroupBox10.Controls.Add(Me.btnCal2Max)
		Me.GroupBox10.Controls.Add(Me.btnCal2Min)
		Me.GroupBox10.Controls.Add(Me.Label222)
		Me.GroupBox10.Controls.Add(Me.Label89)
		Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox10.Location = New System.Drawing.Point(24, 185)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Size = New System.Drawing.Size(293, 183)
		Me.GroupBox10.TabIndex = 3
		Me.GroupBox10.TabStop = false
		Me.GroupBox10.Text = "Test - Output"
		Me.NumericUpDown222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown222.Location = New System.Drawing.Point(151, 71)
		Me.NumericUpDown222.Name = "NumericUpDown222"
		Me.NumericUpDown222.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown222.TabIndex = 11
		Me.btnCal2Mid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal2Mid.Location = New System.Drawing.Point(105, 139)
		Me.btnCal2Mid.Name = "btnCal2Mid"
		Me.btnCal2Mid.Size = New System.Drawing.Size(84, 28)
		Me.btnCal2Mid.TabIndex = 9
		Me.btnCal2Mid.Tag = "21"
		Me.btnCal2Mid.Text = "Mid Scale"
		Me.btnCal2Mid.UseVisualStyleBackColor = true
		Me.btnCal2Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal2Max.Location = New System.Drawing.Point(203, 139)
		Me.btnCal2Max.Name = "btnCal2Max"
		Me.btnCal2Max.Size = New System.Drawing.Size(84, 28)
		Me.btnCal2Max.TabIndex = 8
		Me.btnCal2Max.Tag = "22"
		Me.btnCal2Max.Text = "Output Max"
		Me.btnCal2Max.UseVisualStyleBackColor = true
		Me.btnCal2Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal2Min.Location = New System.Drawing.Point(6, 139)
		Me.btnCal2Min.Name = "btnCal2Min"
		Me.btnCal2Min.Size = New System.Drawing.Size(84, 28)
		Me.btnCal2Min.TabIndex = 7
		Me.btnCal2Min.Tag = "20"
		Me.btnCal2Min.Text = "Output Min"
		Me.btnCal2Min.UseVisualStyleBackColor = true
		Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label222.Location = New System.Drawing.Point(140, 48)
		Me.Label222.Name = "Label222"
		Me.Label222.Size = New System.Drawing.Size(104, 20)
		Me.Label222.TabIndex = 6
		Me.Label222.Text = "4-20mA"
		Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label89.Location = New System.Drawing.Point(37, 71)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(108, 20)
		Me.Label89.TabIndex = 5
		Me.Label89.Text = "Set Output to:"
		Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox11.Controls.Add(Me.NumericUpDown221)
		Me.GroupBox11.Controls.Add(Me.NumericUpDown220)
		Me.GroupBox11.Controls.Add(Me.Label221)
		Me.GroupBox11.Controls.Add(Me.Label220)
		Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox11.Location = New System.Drawing.Point(24, 23)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.Size = New System.Drawing.Size(293, 139)
		Me.GroupBox11.TabIndex = 2
		Me.GroupBox11.TabStop = false
		Me.GroupBox11.Text = "Calibration - DAC Values"
		Me.NumericUpDown221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown221.Location = New System.Drawing.Point(154, 70)
		Me.NumericUpDown221.Name = "NumericUpDown221"
		Me.NumericUpDown221.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown221.TabIndex = 10
		Me.NumericUpDown220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown220.Location = New System.Drawing.Point(43, 70)
		Me.NumericUpDown220.Name = "NumericUpDown220"
		Me.NumericUpDown220.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown220.TabIndex = 9
		Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label221.Location = New System.Drawing.Point(137, 47)
		Me.Label221.Name = "Label221"
		Me.Label221.Size = New System.Drawing.Size(107, 20)
		Me.Label221.TabIndex = 5
		Me.Label221.Text = "20mA"
		Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label220.Location = New System.Drawing.Point(32, 47)
		Me.Label220.Name = "Label220"
		Me.Label220.Size = New System.Drawing.Size(99, 20)
		Me.Label220.TabIndex = 4
		Me.Label220.Text = "4mA"
		Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cal3.Controls.Add(Me.GroupBox14)
		Me.Cal3.Controls.Add(Me.GroupBox15)
		Me.Cal3.Location = New System.Drawing.Point(4, 22)
		Me.Cal3.Name = "Cal3"
		Me.Cal3.Size = New System.Drawing.Size(344, 390)
		Me.Cal3.TabIndex = 3
		Me.Cal3.Text = "Cal 3"
		Me.Cal3.UseVisualStyleBackColor = true
		Me.GroupBox14.Controls.Add(Me.NumericUpDown232)
		Me.GroupBox14.Controls.Add(Me.btnCal3Mid)
		Me.GroupBox14.Controls.Add(Me.btnCal3Max)
		Me.GroupBox14.Controls.Add(Me.btnCal3Min)
		Me.GroupBox14.Controls.Add(Me.Label232)
		Me.GroupBox14.Controls.Add(Me.Label93)
		Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox14.Location = New System.Drawing.Point(24, 185)
		Me.GroupBox14.Name = "GroupBox14"
		Me.GroupBox14.Size = New System.Drawing.Size(293, 183)
		Me.GroupBox14.TabIndex = 3
		Me.GroupBox14.TabStop = false
		Me.GroupBox14.Text = "Test - Output"
		Me.NumericUpDown232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown232.Location = New System.Drawing.Point(151, 71)
		Me.NumericUpDown232.Name = "NumericUpDown232"
		Me.NumericUpDown232.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown232.TabIndex = 11
		Me.btnCal3Mid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal3Mid.Location = New System.Drawing.Point(105, 139)
		Me.btnCal3Mid.Name = "btnCal3Mid"
		Me.btnCal3Mid.Size = New System.Drawing.Size(84, 28)
		Me.btnCal3Mid.TabIndex = 9
		Me.btnCal3Mid.Tag = "31"
		Me.btnCal3Mid.Text = "Mid Scale"
		Me.btnCal3Mid.UseVisualStyleBackColor = true
		Me.btnCal3Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal3Max.Location = New System.Drawing.Point(203, 139)
		Me.btnCal3Max.Name = "btnCal3Max"
		Me.btnCal3Max.Size = New System.Drawing.Size(84, 28)
		Me.btnCal3Max.TabIndex = 8
		Me.btnCal3Max.Tag = "32"
		Me.btnCal3Max.Text = "Output Max"
		Me.btnCal3Max.UseVisualStyleBackColor = true
		Me.btnCal3Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal3Min.Location = New System.Drawing.Point(6, 139)
		Me.btnCal3Min.Name = "btnCal3Min"
		Me.btnCal3Min.Size = New System.Drawing.Size(84, 28)
		Me.btnCal3Min.TabIndex = 7
		Me.btnCal3Min.Tag = "30"
		Me.btnCal3Min.Text = "Output Min"
		Me.btnCal3Min.UseVisualStyleBackColor = true
		Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label232.Location = New System.Drawing.Point(139, 48)
		Me.Label232.Name = "Label232"
		Me.Label232.Size = New System.Drawing.Size(106, 20)
		Me.Label232.TabIndex = 6
		Me.Label232.Text = "4-20mA"
		Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label93.Location = New System.Drawing.Point(37, 71)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(108, 20)
		Me.Label93.TabIndex = 5
		Me.Label93.Text = "Set Output to:"
		Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox15.Controls.Add(Me.NumericUpDown231)
		Me.GroupBox15.Controls.Add(Me.NumericUpDown230)
		Me.GroupBox15.Controls.Add(Me.Label231)
		Me.GroupBox15.Controls.Add(Me.Label230)
		Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox15.Location = New System.Drawing.Point(24, 23)
		Me.GroupBox15.Name = "GroupBox15"
		Me.GroupBox15.Size = New System.Drawing.Size(293, 139)
		Me.GroupBox15.TabIndex = 2
		Me.GroupBox15.TabStop = false
		Me.GroupBox15.Text = "Calibration - DAC Values"
		Me.NumericUpDown231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown231.Location = New System.Drawing.Point(154, 70)
		Me.NumericUpDown231.Name = "NumericUpDown231"
		Me.NumericUpDown231.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown231.TabIndex = 10
		Me.NumericUpDown230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown230.Location = New System.Drawing.Point(43, 70)
		Me.NumericUpDown230.Name = "NumericUpDown230"
		Me.NumericUpDown230.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown230.TabIndex = 9
		Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label231.Location = New System.Drawing.Point(136, 47)
		Me.Label231.Name = "Label231"
		Me.Label231.Size = New System.Drawing.Size(109, 20)
		Me.Label231.TabIndex = 5
		Me.Label231.Text = "20mA"
		Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label230.Location = New System.Drawing.Point(30, 47)
		Me.Label230.Name = "Label230"
		Me.Label230.Size = New System.Drawing.Size(100, 20)
		Me.Label230.TabIndex = 4
		Me.Label230.Text = "4mA"
		Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cal4.Controls.Add(Me.GroupBox16)
		Me.Cal4.Controls.Add(Me.GroupBox17)
		Me.Cal4.Location = New System.Drawing.Point(4, 22)
		Me.Cal4.Name = "Cal4"
		Me.Cal4.Size = New System.Drawing.Size(344, 390)
		Me.Cal4.TabIndex = 4
		Me.Cal4.Text = "Cal 4"
		Me.Cal4.UseVisualStyleBackColor = true
		Me.GroupBox16.Controls.Add(Me.NumericUpDown242)
		Me.GroupBox16.Controls.Add(Me.btnCal4Mid)
		Me.GroupBox16.Controls.Add(Me.btnCal4Max)
		Me.GroupBox16.Controls.Add(Me.btnCal4Min)
		Me.GroupBox16.Controls.Add(Me.Label242)
		Me.GroupBox16.Controls.Add(Me.Label97)
		Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox16.Location = New System.Drawing.Point(24, 185)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.Size = New System.Drawing.Size(293, 183)
		Me.GroupBox16.TabIndex = 3
		Me.GroupBox16.TabStop = false
		Me.GroupBox16.Text = "Test - Output"
		Me.NumericUpDown242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown242.Location = New System.Drawing.Point(151, 71)
		Me.NumericUpDown242.Name = "NumericUpDown242"
		Me.NumericUpDown242.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown242.TabIndex = 11
		Me.btnCal4Mid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal4Mid.Location = New System.Drawing.Point(105, 139)
		Me.btnCal4Mid.Name = "btnCal4Mid"
		Me.btnCal4Mid.Size = New System.Drawing.Size(84, 28)
		Me.btnCal4Mid.TabIndex = 9
		Me.btnCal4Mid.Tag = "41"
		Me.btnCal4Mid.Text = "Mid Scale"
		Me.btnCal4Mid.UseVisualStyleBackColor = true
		Me.btnCal4Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal4Max.Location = New System.Drawing.Point(203, 139)
		Me.btnCal4Max.Name = "btnCal4Max"
		Me.btnCal4Max.Size = New System.Drawing.Size(84, 28)
		Me.btnCal4Max.TabIndex = 8
		Me.btnCal4Max.Tag = "42"
		Me.btnCal4Max.Text = "Output Max"
		Me.btnCal4Max.UseVisualStyleBackColor = true
		Me.btnCal4Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnCal4Min.Location = New System.Drawing.Point(6, 139)
		Me.btnCal4Min.Name = "btnCal4Min"
		Me.btnCal4Min.Size = New System.Drawing.Size(84, 28)
		Me.btnCal4Min.TabIndex = 7
		Me.btnCal4Min.Tag = "40"
		Me.btnCal4Min.Text = "Output Min"
		Me.btnCal4Min.UseVisualStyleBackColor = true
		Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label242.Location = New System.Drawing.Point(140, 48)
		Me.Label242.Name = "Label242"
		Me.Label242.Size = New System.Drawing.Size(106, 20)
		Me.Label242.TabIndex = 6
		Me.Label242.Text = "4-20mA"
		Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label97.Location = New System.Drawing.Point(37, 71)
		Me.Label97.Name = "Label97"
		Me.Label97.Size = New System.Drawing.Size(108, 20)
		Me.Label97.TabIndex = 5
		Me.Label97.Text = "Set Output to:"
		Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox17.Controls.Add(Me.NumericUpDown241)
		Me.GroupBox17.Controls.Add(Me.NumericUpDown240)
		Me.GroupBox17.Controls.Add(Me.Label241)
		Me.GroupBox17.Controls.Add(Me.Label240)
		Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupBox17.Location = New System.Drawing.Point(24, 23)
		Me.GroupBox17.Name = "GroupBox17"
		Me.GroupBox17.Size = New System.Drawing.Size(293, 139)
		Me.GroupBox17.TabIndex = 2
		Me.GroupBox17.TabStop = false
		Me.GroupBox17.Text = "Calibration - DAC Values"
		Me.NumericUpDown241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown241.Location = New System.Drawing.Point(154, 70)
		Me.NumericUpDown241.Name = "NumericUpDown241"
		Me.NumericUpDown241.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown241.TabIndex = 10
		Me.NumericUpDown240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.NumericUpDown240.Location = New System.Drawing.Point(43, 70)
		Me.NumericUpDown240.Name = "NumericUpDown240"
		Me.NumericUpDown240.Size = New System.Drawing.Size(74, 20)
		Me.NumericUpDown240.TabIndex = 9
		Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label241.Location = New System.Drawing.Point(137, 47)
		Me.Label241.Name = "Label241"
		Me.Label241.Size = New System.Drawing.Size(109, 20)
		Me.Label241.TabIndex = 5
		Me.Label241.Text = "20mA"
		Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label240.Location = New System.Drawing.Point(31, 47)
		Me.Label240.Name = "Label240"
		Me.Label240.Size = New System.Drawing.Size(100, 20)
		Me.Label240.TabIndex = 4
		Me.Label240.Text = "4mA"
		Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.TabSetup5.Controls.Add(Me.ComboBox57)
		Me.TabSetup5.Controls.Add(Me.lblSetup70)
		Me.TabSetup5.Controls.Add(Me.ComboBox58)
		Me.TabSetup5.Controls.Add(Me.lblSetup69)
		Me.TabSetup5.Controls.Add(Me.ComboBox59)
		Me.TabSetup5.Controls.Add(Me.lblSetup68)
		Me.TabSetup5.Controls.Add(Me.ComboBox60)
		Me.TabSetup5.Controls.Add(Me.lblSetup67)
		Me.TabSetup5.Controls.Add(Me.ComboBox61)
		Me.TabSetup5.Controls.Add(Me.lblSetup66)
		Me.TabSetup5.Controls.Add(Me.ComboBox62)
		Me.TabSetup5.Controls.Add(Me.lblSetup65)
		Me.TabSetup5.Controls.Add(Me.ComboBox63)
		Me.TabSetup5.Controls.Add(Me.lblSetup64)
		Me.TabSetup5.Controls.Add(Me.ComboBox64)
		Me.TabSetup5.Controls.Add(Me.lblSetup63)
		Me.TabSetup5.Controls.Add(Me.ComboBox65)
		Me.TabSetup5.Controls.Add(Me.lblSetup62)
		Me.TabSetup5.Controls.Add(Me.ComboBox66)
		Me.TabSetup5.Controls.Add(Me.lblSetup61)
		Me.TabSetup5.Controls.Add(Me.ComboBox67)
		Me.TabSetup5.Controls.Add(Me.lblSetup60)
		Me.TabSetup5.Controls.Add(Me.ComboBox68)
		Me.TabSetup5.Controls.Add(Me.lblSetup59)
		Me.TabSetup5.Controls.Add(Me.ComboBox69)
		Me.TabSetup5.Controls.Add(Me.lblSetup58)
		Me.TabSetup5.Controls.Add(Me.ComboBox70)
		Me.TabSetup5.Controls.Add(Me.lblSetup57)
		Me.TabSetup5.Controls.Add(Me.lblSetupPage5)
		Me.TabSetup5.Location = New System.Drawing.Point(4, 58)
		Me.TabSetup5.Name = "TabSetup5"
		Me.TabSetup5.Padding = New System.Windows.Forms.Padding(3)
		Me.TabSetup5.Size = New System.Drawing.Size(383, 422)
		Me.TabSetup5.TabIndex = 12
		Me.TabSetup5.Text = "Setup 5"
		Me.TabSetup5.UseVisualStyleBackColor = true
		Me.ComboBox57.FormattingEnabled = true
		Me.ComboBox57.Location = New System.Drawing.Point(182, 56)
		Me.ComboBox57.Name = "ComboBox57"
		Me.ComboBox57.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox57.TabIndex = 202
		Me.ComboBox57.Visible = false
		Me.lblSetup70.AutoSize = true
		Me.lblSetup70.Location = New System.Drawing.Point(40, 410)
		Me.lblSetup70.Name = "lblSetup70"
		Me.lblSetup70.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup70.TabIndex = 201
		Me.lblSetup70.Text = "Label70"
		Me.lblSetup70.UseWaitCursor = true
		Me.lblSetup70.Visible = false
		Me.ComboBox58.FormattingEnabled = true
		Me.ComboBox58.Location = New System.Drawing.Point(182, 83)
		Me.ComboBox58.Name = "ComboBox58"
		Me.ComboBox58.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox58.TabIndex = 200
		Me.ComboBox58.Visible = false
		Me.lblSetup69.AutoSize = true
		Me.lblSetup69.Location = New System.Drawing.Point(40, 383)
		Me.lblSetup69.Name = "lblSetup69"
		Me.lblSetup69.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup69.TabIndex = 199
		Me.lblSetup69.Text = "Label69"
		Me.lblSetup69.UseWaitCursor = true
		Me.lblSetup69.Visible = false
		Me.ComboBox59.FormattingEnabled = true
		Me.ComboBox59.Location = New System.Drawing.Point(182, 110)
		Me.ComboBox59.Name = "ComboBox59"
		Me.ComboBox59.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox59.TabIndex = 198
		Me.ComboBox59.Visible = false
		Me.lblSetup68.AutoSize = true
		Me.lblSetup68.Location = New System.Drawing.Point(40, 356)
		Me.lblSetup68.Name = "lblSetup68"
		Me.lblSetup68.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup68.TabIndex = 197
		Me.lblSetup68.Text = "Label68"
		Me.lblSetup68.UseWaitCursor = true
		Me.lblSetup68.Visible = false
		Me.ComboBox60.FormattingEnabled = true
		Me.ComboBox60.Location = New System.Drawing.Point(182, 137)
		Me.ComboBox60.Name = "ComboBox60"
		Me.ComboBox60.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox60.TabIndex = 196
		Me.ComboBox60.Visible = false
		Me.lblSetup67.AutoSize = true
		Me.lblSetup67.Location = New System.Drawing.Point(40, 329)
		Me.lblSetup67.Name = "lblSetup67"
		Me.lblSetup67.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup67.TabIndex = 195
		Me.lblSetup67.Text = "Label67"
		Me.lblSetup67.UseWaitCursor = true
		Me.lblSetup67.Visible = false
		Me.ComboBox61.FormattingEnabled = true
		Me.ComboBox61.Location = New System.Drawing.Point(182, 164)
		Me.ComboBox61.Name = "ComboBox61"
		Me.ComboBox61.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox61.TabIndex = 194
		Me.ComboBox61.Visible = false
		Me.lblSetup66.AutoSize = true
		Me.lblSetup66.Location = New System.Drawing.Point(40, 302)
		Me.lblSetup66.Name = "lblSetup66"
		Me.lblSetup66.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup66.TabIndex = 193
		Me.lblSetup66.Text = "Label66"
		Me.lblSetup66.UseWaitCursor = true
		Me.lblSetup66.Visible = false
		Me.ComboBox62.FormattingEnabled = true
		Me.ComboBox62.Location = New System.Drawing.Point(182, 191)
		Me.ComboBox62.Name = "ComboBox62"
		Me.ComboBox62.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox62.TabIndex = 192
		Me.ComboBox62.Visible = false
		Me.lblSetup65.AutoSize = true
		Me.lblSetup65.Location = New System.Drawing.Point(40, 275)
		Me.lblSetup65.Name = "lblSetup65"
		Me.lblSetup65.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup65.TabIndex = 191
		Me.lblSetup65.Text = "Label65"
		Me.lblSetup65.UseWaitCursor = true
		Me.lblSetup65.Visible = false
		Me.ComboBox63.FormattingEnabled = true
		Me.ComboBox63.Location = New System.Drawing.Point(182, 218)
		Me.ComboBox63.Name = "ComboBox63"
		Me.ComboBox63.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox63.TabIndex = 190
		Me.ComboBox63.Visible = false
		Me.lblSetup64.AutoSize = true
		Me.lblSetup64.Location = New System.Drawing.Point(40, 248)
		Me.lblSetup64.Name = "lblSetup64"
		Me.lblSetup64.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup64.TabIndex = 189
		Me.lblSetup64.Text = "Label64"
		Me.lblSetup64.UseWaitCursor = true
		Me.lblSetup64.Visible = false
		Me.ComboBox64.FormattingEnabled = true
		Me.ComboBox64.Location = New System.Drawing.Point(182, 245)
		Me.ComboBox64.Name = "ComboBox64"
		Me.ComboBox64.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox64.TabIndex = 188
		Me.ComboBox64.Visible = false
		Me.lblSetup63.AutoSize = true
		Me.lblSetup63.Location = New System.Drawing.Point(40, 221)
		Me.lblSetup63.Name = "lblSetup63"
		Me.lblSetup63.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup63.TabIndex = 187
		Me.lblSetup63.Text = "Label63"
		Me.lblSetup63.UseWaitCursor = true
		Me.lblSetup63.Visible = false
		Me.ComboBox65.FormattingEnabled = true
		Me.ComboBox65.Location = New System.Drawing.Point(182, 272)
		Me.ComboBox65.Name = "ComboBox65"
		Me.ComboBox65.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox65.TabIndex = 186
		Me.ComboBox65.Visible = false
		Me.lblSetup62.AutoSize = true
		Me.lblSetup62.Location = New System.Drawing.Point(40, 194)
		Me.lblSetup62.Name = "lblSetup62"
		Me.lblSetup62.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup62.TabIndex = 185
		Me.lblSetup62.Text = "Label62"
		Me.lblSetup62.UseWaitCursor = true
		Me.lblSetup62.Visible = false
		Me.ComboBox66.FormattingEnabled = true
		Me.ComboBox66.Location = New System.Drawing.Point(182, 299)
		Me.ComboBox66.Name = "ComboBox66"
		Me.ComboBox66.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox66.TabIndex = 184
		Me.ComboBox66.Visible = false
		Me.lblSetup61.AutoSize = true
		Me.lblSetup61.Location = New System.Drawing.Point(40, 167)
		Me.lblSetup61.Name = "lblSetup61"
		Me.lblSetup61.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup61.TabIndex = 183
		Me.lblSetup61.Text = "Label61"
		Me.lblSetup61.UseWaitCursor = true
		Me.lblSetup61.Visible = false
		Me.ComboBox67.FormattingEnabled = true
		Me.ComboBox67.Location = New System.Drawing.Point(182, 326)
		Me.ComboBox67.Name = "ComboBox67"
		Me.ComboBox67.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox67.TabIndex = 182
		Me.ComboBox67.Visible = false
		Me.lblSetup60.AutoSize = true
		Me.lblSetup60.Location = New System.Drawing.Point(40, 140)
		Me.lblSetup60.Name = "lblSetup60"
		Me.lblSetup60.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup60.TabIndex = 181
		Me.lblSetup60.Text = "Label60"
		Me.lblSetup60.UseWaitCursor = true
		Me.lblSetup60.Visible = false
		Me.ComboBox68.FormattingEnabled = true
		Me.ComboBox68.Location = New System.Drawing.Point(182, 353)
		Me.ComboBox68.Name = "ComboBox68"
		Me.ComboBox68.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox68.TabIndex = 180
		Me.ComboBox68.Visible = false
		Me.lblSetup59.AutoSize = true
		Me.lblSetup59.Location = New System.Drawing.Point(40, 113)
		Me.lblSetup59.Name = "lblSetup59"
		Me.lblSetup59.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup59.TabIndex = 179
		Me.lblSetup59.Text = "Label59"
		Me.lblSetup59.UseWaitCursor = true
		Me.lblSetup59.Visible = false
		Me.ComboBox69.FormattingEnabled = true
		Me.ComboBox69.Location = New System.Drawing.Point(182, 380)
		Me.ComboBox69.Name = "ComboBox69"
		Me.ComboBox69.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox69.TabIndex = 178
		Me.ComboBox69.Visible = false
		Me.lblSetup58.AutoSize = true
		Me.lblSetup58.Location = New System.Drawing.Point(40, 86)
		Me.lblSetup58.Name = "lblSetup58"
		Me.lblSetup58.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup58.TabIndex = 177
		Me.lblSetup58.Text = "Label58"
		Me.lblSetup58.UseWaitCursor = true
		Me.lblSetup58.Visible = false
		Me.ComboBox70.FormattingEnabled = true
		Me.ComboBox70.Location = New System.Drawing.Point(182, 407)
		Me.ComboBox70.Name = "ComboBox70"
		Me.ComboBox70.Size = New System.Drawing.Size(151, 21)
		Me.ComboBox70.TabIndex = 176
		Me.ComboBox70.Visible = false
		Me.lblSetup57.AutoSize = true
		Me.lblSetup57.Location = New System.Drawing.Point(40, 59)
		Me.lblSetup57.Name = "lblSetup57"
		Me.lblSetup57.Size = New System.Drawing.Size(45, 13)
		Me.lblSetup57.TabIndex = 175
		Me.lblSetup57.Text = "Label57"
		Me.lblSetup57.UseWaitCursor = true
		Me.lblSetup57.Visible = false
		Me.lblSetupPage5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
					Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.lblSetupPage5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblSetupPage5.Location = New System.Drawing.Point(0, 13)
		Me.lblSetupPage5.Name = "lblSetupPage5"
		Me.lblSetupPage5.Size = New System.Drawing.Size(383, 20)
		Me.lblSetupPage5.TabIndex = 174
		Me.lblSetupPage5.Text = "Setup Parameters Page 5"
		Me.lblSetupPage5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.TabSetup6.Controls.Add(Me.ComboBox71)
		Me.TabSetup6.Controls.Add(Me.lblSetup84)
		Me.TabSetup6.Controls.Add(Me.ComboBox72)
		Me.TabSetup6.Controls.Add(Me.lblSetup83)
		Me.TabSetup6.Controls.Add(Me.ComboBox73)
		Me.TabSetup6.Controls.Add(Me.lblSetup82)
		Me.TabSetup6.Controls.Add(Me.ComboBox74)
		Me.TabSetup6.Controls.Add(Me.lblSetup81)
		Me.TabSetup6.Controls.Add(Me.ComboBox75)
		Me.TabSetup6.Controls.Add(Me.lblSetup80)
		Me.TabSetup6.Controls.Add(Me.ComboBox76)
		Me.TabSetup6.Controls.Add(Me.lblSetup79)
		Me.TabSetup6.Controls.Add(Me.ComboBox77)
		Me.TabSetup6.Controls.Add(Me.lblSetup78)
		Me.TabSetup6.Controls.Add(Me.ComboBox78)
		Me.TabSetup6.Controls.Add(Me.lblSetup77)
		Me.TabSetup6.Controls.Add(Me.ComboBox79)
		Me.TabSetup6.Controls.Add(Me.lblSetup76)
		Me.TabSetup6.Controls.Add(Me.ComboBox80)
		Me.TabSetup6.Controls.Add(Me.lblSetup75)
		Me.TabSetup6.Controls.Add(Me.ComboBox81)
		Me.TabSetup6.Controls.Add(Me.lblSetup74)
		Me.TabSetup6.Controls.Add(Me.ComboBox82)
		Me.TabSetup6.Controls.Add(Me.lblSetup73)
		Me.TabSetup6.Controls.Add(Me.ComboBox83)
		Me.TabSetup6.Controls.Add(Me.lblSetup72)
	End Sub

End Class
