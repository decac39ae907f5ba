Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents btnExitErrorTab As System.Windows.Forms.Button
    Friend WithEvents txtErrorLog As System.Windows.Forms.RichTextBox
    Friend WithEvents btnClearErrors As System.Windows.Forms.Button
    Friend WithEvents lblDeviceID As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents mnuOpenUserSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveUserSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabCalibration As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Cal0 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCal0Max As System.Windows.Forms.Button
    Friend WithEvents btnCal0Min As System.Windows.Forms.Button
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Cal2 As System.Windows.Forms.TabPage
    Friend WithEvents Cal3 As System.Windows.Forms.TabPage
    Friend WithEvents Cal4 As System.Windows.Forms.TabPage
    Friend WithEvents btnCal0Mid As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown201 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown200 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown202 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Cal1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown212 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCal1Mid As System.Windows.Forms.Button
    Friend WithEvents btnCal1Max As System.Windows.Forms.Button
    Friend WithEvents btnCal1Min As System.Windows.Forms.Button
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown211 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown210 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox

End Class
