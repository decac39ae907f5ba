Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblSetup58 As System.Windows.Forms.Label
    Friend WithEvents ComboBox70 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup57 As System.Windows.Forms.Label
    Friend WithEvents lblSetupPage5 As System.Windows.Forms.Label
    Friend WithEvents TabSetup6 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox71 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup84 As System.Windows.Forms.Label
    Friend WithEvents ComboBox72 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup83 As System.Windows.Forms.Label
    Friend WithEvents ComboBox73 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup82 As System.Windows.Forms.Label
    Friend WithEvents ComboBox74 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup81 As System.Windows.Forms.Label
    Friend WithEvents ComboBox75 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup80 As System.Windows.Forms.Label
    Friend WithEvents ComboBox76 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup79 As System.Windows.Forms.Label
    Friend WithEvents ComboBox77 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup78 As System.Windows.Forms.Label
    Friend WithEvents ComboBox78 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup77 As System.Windows.Forms.Label
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup76 As System.Windows.Forms.Label
    Friend WithEvents ComboBox80 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup75 As System.Windows.Forms.Label
    Friend WithEvents ComboBox81 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox82 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup73 As System.Windows.Forms.Label
    Friend WithEvents ComboBox83 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup72 As System.Windows.Forms.Label
    Friend WithEvents ComboBox84 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup71 As System.Windows.Forms.Label
    Friend WithEvents lblSetupPage6 As System.Windows.Forms.Label
    Friend WithEvents TabSetup7 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox85 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup98 As System.Windows.Forms.Label
    Friend WithEvents ComboBox86 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup97 As System.Windows.Forms.Label
    Friend WithEvents ComboBox87 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup96 As System.Windows.Forms.Label
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup95 As System.Windows.Forms.Label
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup94 As System.Windows.Forms.Label

End Class
