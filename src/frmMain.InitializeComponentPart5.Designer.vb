Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'ComboBox144
        '
        Me.ComboBox144.Name = "ComboBox144"
        Me.ComboBox144.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox144.TabIndex = 142
        Me.ComboBox144.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(40, 386)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 13)
        Me.Label91.TabIndex = 141
        Me.Label91.Text = "Label41"
        Me.Label91.UseWaitCursor = True
        Me.Label91.Visible = False
        '
        'ComboBox145
        '
        Me.ComboBox145.FormattingEnabled = True
        Me.ComboBox145.Location = New System.Drawing.Point(182, 356)
        Me.ComboBox145.Name = "ComboBox145"
        Me.ComboBox145.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox145.TabIndex = 140
        Me.ComboBox145.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(40, 359)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(45, 13)
        Me.Label92.TabIndex = 139
        Me.Label92.Text = "Label40"
        Me.Label92.UseWaitCursor = True
        Me.Label92.Visible = False
        '
        'ComboBox146
        '
        Me.ComboBox146.FormattingEnabled = True
        Me.ComboBox146.Location = New System.Drawing.Point(182, 329)
        Me.ComboBox146.Name = "ComboBox146"
        Me.ComboBox146.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox146.TabIndex = 138
        Me.ComboBox146.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(40, 332)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(45, 13)
        Me.Label94.TabIndex = 137
        Me.Label94.Text = "Label39"
        Me.Label94.UseWaitCursor = True
        Me.Label94.Visible = False
        '
        'ComboBox147
        '
        Me.ComboBox147.FormattingEnabled = True
        Me.ComboBox147.Location = New System.Drawing.Point(182, 302)
        Me.ComboBox147.Name = "ComboBox147"
        Me.ComboBox147.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox147.TabIndex = 136
        Me.ComboBox147.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(40, 305)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(45, 13)
        Me.Label95.TabIndex = 135
        Me.Label95.Text = "Label38"
        Me.Label95.UseWaitCursor = True
        Me.Label95.Visible = False
        '
        'ComboBox148
        '
        Me.ComboBox148.FormattingEnabled = True
        Me.ComboBox148.Location = New System.Drawing.Point(182, 275)
        Me.ComboBox148.Name = "ComboBox148"
        Me.ComboBox148.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox148.TabIndex = 134
        Me.ComboBox148.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(40, 278)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(45, 13)
        Me.Label96.TabIndex = 133
        Me.Label96.Text = "Label37"
        Me.Label96.UseWaitCursor = True
        Me.Label96.Visible = False
        '
        'ComboBox149
        '
        Me.ComboBox149.FormattingEnabled = True
        Me.ComboBox149.Location = New System.Drawing.Point(182, 248)
        Me.ComboBox149.Name = "ComboBox149"
        Me.ComboBox149.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox149.TabIndex = 132
        Me.ComboBox149.Visible = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(40, 251)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 13)
        Me.Label98.TabIndex = 131
        Me.Label98.Text = "Label36"
        Me.Label98.UseWaitCursor = True
        Me.Label98.Visible = False
        '
        'ComboBox150
        '
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Location = New System.Drawing.Point(182, 221)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox150.TabIndex = 130
        Me.ComboBox150.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(40, 224)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(45, 13)
        Me.Label99.TabIndex = 129
        Me.Label99.Text = "Label35"
        Me.Label99.UseWaitCursor = True
        Me.Label99.Visible = False
        '
        'ComboBox151
        '
        Me.ComboBox151.FormattingEnabled = True
        Me.ComboBox151.Location = New System.Drawing.Point(182, 194)
        Me.ComboBox151.Name = "ComboBox151"
        Me.ComboBox151.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox151.TabIndex = 128
        Me.ComboBox151.Visible = False
        '
        'Label1103
        '
        Me.Label1103.AutoSize = True
        Me.Label1103.Location = New System.Drawing.Point(40, 197)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(45, 13)
        Me.Label1103.TabIndex = 127
        Me.Label1103.Text = "Label34"
        Me.Label1103.UseWaitCursor = True
        Me.Label1103.Visible = False
        '
        'ComboBox152
        '
        Me.ComboBox152.FormattingEnabled = True
        Me.ComboBox152.Location = New System.Drawing.Point(182, 167)
        Me.ComboBox152.Name = "ComboBox152"
        Me.ComboBox152.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox152.TabIndex = 126
        Me.ComboBox152.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(40, 170)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(45, 13)
        Me.Label107.TabIndex = 125
        Me.Label107.Text = "Label33"
        Me.Label107.UseWaitCursor = True
        Me.Label107.Visible = False
        '
        'ComboBox153
        '
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Location = New System.Drawing.Point(182, 140)
        Me.ComboBox153.Name = "ComboBox153"
        Me.ComboBox153.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox153.TabIndex = 124
        Me.ComboBox153.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(40, 143)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(45, 13)
        Me.Label108.TabIndex = 123
        Me.Label108.Text = "Label32"
        Me.Label108.UseWaitCursor = True
        Me.Label108.Visible = False
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Location = New System.Drawing.Point(182, 113)
        Me.ComboBox154.Name = "ComboBox154"
        Me.ComboBox154.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox154.TabIndex = 122
        Me.ComboBox154.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(40, 116)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(45, 13)
        Me.Label109.TabIndex = 121
        Me.Label109.Text = "Label31"
        Me.Label109.UseWaitCursor = True
        Me.Label109.Visible = False
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Location = New System.Drawing.Point(182, 86)
        Me.ComboBox155.Name = "ComboBox155"
        Me.ComboBox155.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox155.TabIndex = 120
        Me.ComboBox155.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(40, 89)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(45, 13)
        Me.Label110.TabIndex = 119
        Me.Label110.Text = "Label30"
        Me.Label110.UseWaitCursor = True
        Me.Label110.Visible = False
        '
        'ComboBox156
        '
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Location = New System.Drawing.Point(182, 59)
        Me.ComboBox156.Name = "ComboBox156"
        Me.ComboBox156.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox156.TabIndex = 118
        Me.ComboBox156.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(40, 62)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(45, 13)
        Me.Label111.TabIndex = 117
        Me.Label111.Text = "Label29"
        Me.Label111.UseWaitCursor = True
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(0, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(383, 20)
        Me.Label112.TabIndex = 46
        Me.Label112.Text = "Setup Parameters Page 3"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer2
        '
        Me.Timer2.Interval = 200
        '
        'tmrSCPmodem
        '
        Me.tmrSCPmodem.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 541)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.txtDataReceived)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnDownloadAll)
        Me.Controls.Add(Me.btnDownloadSingle)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3D Configuration Utility"
        Me.TabControl1.ResumeLayout(False)
        Me.TabSetup1.ResumeLayout(False)
        Me.TabSetup1.PerformLayout()
        Me.TabSetup2.ResumeLayout(False)
        Me.TabSetup2.PerformLayout()
        Me.TabSetup3.ResumeLayout(False)
        Me.TabSetup3.PerformLayout()
        Me.TabSetup4.ResumeLayout(False)
        Me.TabSetup4.PerformLayout()
        Me.TabComSetup.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabStartup.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabErrors.ResumeLayout(False)
        Me.TabConfig.ResumeLayout(False)
        Me.TabConfig.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TabMonitor1.ResumeLayout(False)
        Me.TabMonitor1.PerformLayout()
        Me.TabMonitor2.ResumeLayout(False)
        Me.TabMonitor2.PerformLayout()
        Me.TabCalibration.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Cal0.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cal1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cal2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cal3.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cal4.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSetup5.ResumeLayout(False)
        Me.TabSetup5.PerformLayout()
        Me.TabSetup6.ResumeLayout(False)
        Me.TabSetup6.PerformLayout()
        Me.TabSetup7.ResumeLayout(False)
        Me.TabSetup7.PerformLayout()
        Me.TabMonitor3.ResumeLayout(False)
        Me.TabMonitor3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
