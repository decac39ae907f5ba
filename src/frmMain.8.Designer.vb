Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown222 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCal2Mid As System.Windows.Forms.Button
    Friend WithEvents btnCal2Max As System.Windows.Forms.Button
    Friend WithEvents btnCal2Min As System.Windows.Forms.Button
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown221 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown220 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown232 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCal3Mid As System.Windows.Forms.Button
    Friend WithEvents btnCal3Max As System.Windows.Forms.Button
    Friend WithEvents btnCal3Min As System.Windows.Forms.Button
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown231 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown230 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown242 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCal4Mid As System.Windows.Forms.Button
    Friend WithEvents btnCal4Max As System.Windows.Forms.Button
    Friend WithEvents btnCal4Min As System.Windows.Forms.Button
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown241 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown240 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
End Class
