Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.btnRead = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabSetup1 = New System.Windows.Forms.TabPage
        Me.lblSetup14 = New System.Windows.Forms.Label
        Me.lblSetup13 = New System.Windows.Forms.Label
        Me.lblSetup11 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.lblSetup12 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.lblSetup10 = New System.Windows.Forms.Label
        Me.lblSetup9 = New System.Windows.Forms.Label
        Me.lblSetup5 = New System.Windows.Forms.Label
        Me.lblSetup6 = New System.Windows.Forms.Label
        Me.lblSetup7 = New System.Windows.Forms.Label
        Me.lblSetup8 = New System.Windows.Forms.Label
        Me.lblSetup3 = New System.Windows.Forms.Label
        Me.lblSetup4 = New System.Windows.Forms.Label
        Me.lblSetup2 = New System.Windows.Forms.Label
        Me.lblSetup1 = New System.Windows.Forms.Label
        Me.lblSetupPage1 = New System.Windows.Forms.Label
        Me.TabSetup2 = New System.Windows.Forms.TabPage
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.lblSetup15 = New System.Windows.Forms.Label
        Me.lblSetup16 = New System.Windows.Forms.Label
        Me.lblSetup17 = New System.Windows.Forms.Label
        Me.lblSetup18 = New System.Windows.Forms.Label
        Me.lblSetup19 = New System.Windows.Forms.Label
        Me.lblSetup20 = New System.Windows.Forms.Label
        Me.lblSetup21 = New System.Windows.Forms.Label
        Me.lblSetup22 = New System.Windows.Forms.Label
        Me.lblSetup23 = New System.Windows.Forms.Label
        Me.lblSetup24 = New System.Windows.Forms.Label
        Me.lblSetup25 = New System.Windows.Forms.Label
        Me.lblSetup26 = New System.Windows.Forms.Label
        Me.lblSetup27 = New System.Windows.Forms.Label
        Me.lblSetup28 = New System.Windows.Forms.Label
        Me.lblSetupPage2 = New System.Windows.Forms.Label
        Me.TabSetup3 = New System.Windows.Forms.TabPage
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.lblSetup42 = New System.Windows.Forms.Label
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.lblSetup41 = New System.Windows.Forms.Label
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.lblSetup40 = New System.Windows.Forms.Label
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.lblSetup39 = New System.Windows.Forms.Label
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.lblSetup38 = New System.Windows.Forms.Label
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.lblSetup37 = New System.Windows.Forms.Label
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.lblSetup36 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.lblSetup35 = New System.Windows.Forms.Label
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.lblSetup34 = New System.Windows.Forms.Label
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.lblSetup33 = New System.Windows.Forms.Label
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.lblSetup32 = New System.Windows.Forms.Label
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.lblSetup31 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.lblSetup30 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.lblSetup29 = New System.Windows.Forms.Label
        Me.lblSetupPage3 = New System.Windows.Forms.Label
        Me.TabSetup4 = New System.Windows.Forms.TabPage
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.lblSetup56 = New System.Windows.Forms.Label
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.lblSetup55 = New System.Windows.Forms.Label
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.lblSetup54 = New System.Windows.Forms.Label
        Me.ComboBox53 = New System.Windows.Forms.ComboBox
        Me.lblSetup53 = New System.Windows.Forms.Label
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.lblSetup52 = New System.Windows.Forms.Label
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.lblSetup51 = New System.Windows.Forms.Label
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.lblSetup50 = New System.Windows.Forms.Label
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.lblSetup49 = New System.Windows.Forms.Label
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.lblSetup48 = New System.Windows.Forms.Label
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.lblSetup47 = New System.Windows.Forms.Label
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.lblSetup46 = New System.Windows.Forms.Label
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.lblSetup45 = New System.Windows.Forms.Label
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.lblSetup44 = New System.Windows.Forms.Label
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.lblSetup43 = New System.Windows.Forms.Label
        Me.lblSetupPage4 = New System.Windows.Forms.Label
        Me.TabComSetup = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnComSetupExit = New System.Windows.Forms.Button
        Me.cboBaud = New System.Windows.Forms.ComboBox
        Me.lblBaud = New System.Windows.Forms.Label
        Me.cboComPort = New System.Windows.Forms.ComboBox
        Me.lblComPort = New System.Windows.Forms.Label
        Me.lblComSetupPage = New System.Windows.Forms.Label
        Me.TabStartup = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.btnOpen = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.btnFindDevice = New System.Windows.Forms.Button
        Me.Label104 = New System.Windows.Forms.Label
        Me.TabErrors = New System.Windows.Forms.TabPage
        Me.btnClearErrors = New System.Windows.Forms.Button
        Me.btnExitErrorTab = New System.Windows.Forms.Button
        Me.txtErrorLog = New System.Windows.Forms.RichTextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TabConfig = New System.Windows.Forms.TabPage
        Me.btnConfigExit = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblPCsoftwareVersion = New System.Windows.Forms.Label
        Me.lblPCconfigVersion = New System.Windows.Forms.Label
        Me.lblPCconfigVersionLoaded = New System.Windows.Forms.Label
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblDeviceSoftwareVersion = New System.Windows.Forms.Label
        Me.lblDeviceConfigVersion = New System.Windows.Forms.Label
        Me.lblDeviceID = New System.Windows.Forms.Label
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TabMonitor1 = New System.Windows.Forms.TabPage
        Me.btnScan = New System.Windows.Forms.Button
        Me.lblMonitor9 = New System.Windows.Forms.Label
        Me.lblMonitor8 = New System.Windows.Forms.Label
        Me.lblMonitor7 = New System.Windows.Forms.Label
        Me.lblMonitor6 = New System.Windows.Forms.Label
        Me.lblMonitor5 = New System.Windows.Forms.Label
        Me.lblMonitor4 = New System.Windows.Forms.Label
        Me.lblMonitor3 = New System.Windows.Forms.Label
        Me.lblMonitor2 = New System.Windows.Forms.Label
        Me.LabelMonitor9 = New System.Windows.Forms.Label
        Me.LabelMonitor8 = New System.Windows.Forms.Label
        Me.LabelMonitor7 = New System.Windows.Forms.Label
        Me.LabelMonitor6 = New System.Windows.Forms.Label
        Me.LabelMonitor5 = New System.Windows.Forms.Label
        Me.LabelMonitor4 = New System.Windows.Forms.Label
        Me.LabelMonitor3 = New System.Windows.Forms.Label
        Me.LabelMonitor2 = New System.Windows.Forms.Label
        Me.LabelMonitor1 = New System.Windows.Forms.Label
        Me.lblMonitorPage1 = New System.Windows.Forms.Label
        Me.lblMonitor1 = New System.Windows.Forms.Label
        Me.TabMonitor2 = New System.Windows.Forms.TabPage
        Me.btnScan2 = New System.Windows.Forms.Button
        Me.LabelMonitor18 = New System.Windows.Forms.Label
        Me.LabelMonitor17 = New System.Windows.Forms.Label
        Me.LabelMonitor16 = New System.Windows.Forms.Label
        Me.LabelMonitor15 = New System.Windows.Forms.Label
        Me.LabelMonitor14 = New System.Windows.Forms.Label
        Me.LabelMonitor13 = New System.Windows.Forms.Label
        Me.LabelMonitor12 = New System.Windows.Forms.Label
        Me.LabelMonitor11 = New System.Windows.Forms.Label
        Me.LabelMonitor10 = New System.Windows.Forms.Label
        Me.lblMonitor18 = New System.Windows.Forms.Label
        Me.lblMonitor17 = New System.Windows.Forms.Label
        Me.lblMonitor16 = New System.Windows.Forms.Label
        Me.lblMonitor15 = New System.Windows.Forms.Label
        Me.lblMonitor14 = New System.Windows.Forms.Label
        Me.lblMonitor13 = New System.Windows.Forms.Label
        Me.lblMonitor12 = New System.Windows.Forms.Label
        Me.lblMonitor11 = New System.Windows.Forms.Label
        Me.lblMonitor10 = New System.Windows.Forms.Label
        Me.lblMonitorPage2 = New System.Windows.Forms.Label
        Me.TabCalibration = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Cal0 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown202 = New System.Windows.Forms.NumericUpDown
        Me.btnCal0Mid = New System.Windows.Forms.Button
        Me.btnCal0Max = New System.Windows.Forms.Button
        Me.btnCal0Min = New System.Windows.Forms.Button
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown201 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown200 = New System.Windows.Forms.NumericUpDown
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Cal1 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown212 = New System.Windows.Forms.NumericUpDown
        Me.btnCal1Mid = New System.Windows.Forms.Button
        Me.btnCal1Max = New System.Windows.Forms.Button
        Me.btnCal1Min = New System.Windows.Forms.Button
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown211 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown210 = New System.Windows.Forms.NumericUpDown
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Cal2 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown222 = New System.Windows.Forms.NumericUpDown
        Me.btnCal2Mid = New System.Windows.Forms.Button
        Me.btnCal2Max = New System.Windows.Forms.Button
        Me.btnCal2Min = New System.Windows.Forms.Button
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown221 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown220 = New System.Windows.Forms.NumericUpDown
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Cal3 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown232 = New System.Windows.Forms.NumericUpDown
        Me.btnCal3Mid = New System.Windows.Forms.Button
        Me.btnCal3Max = New System.Windows.Forms.Button
        Me.btnCal3Min = New System.Windows.Forms.Button
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown231 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown230 = New System.Windows.Forms.NumericUpDown
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Cal4 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown242 = New System.Windows.Forms.NumericUpDown
        Me.btnCal4Mid = New System.Windows.Forms.Button
        Me.btnCal4Max = New System.Windows.Forms.Button
        Me.btnCal4Min = New System.Windows.Forms.Button
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown241 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown240 = New System.Windows.Forms.NumericUpDown
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.TabSetup5 = New System.Windows.Forms.TabPage
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.lblSetup70 = New System.Windows.Forms.Label
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.lblSetup69 = New System.Windows.Forms.Label
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.lblSetup68 = New System.Windows.Forms.Label
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.lblSetup67 = New System.Windows.Forms.Label
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.lblSetup66 = New System.Windows.Forms.Label
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.lblSetup65 = New System.Windows.Forms.Label
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.lblSetup64 = New System.Windows.Forms.Label
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.lblSetup63 = New System.Windows.Forms.Label
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.lblSetup62 = New System.Windows.Forms.Label
        Me.ComboBox66 = New System.Windows.Forms.ComboBox
        Me.lblSetup61 = New System.Windows.Forms.Label
        Me.ComboBox67 = New System.Windows.Forms.ComboBox
        Me.lblSetup60 = New System.Windows.Forms.Label
        Me.ComboBox68 = New System.Windows.Forms.ComboBox
        Me.lblSetup59 = New System.Windows.Forms.Label
        Me.ComboBox69 = New System.Windows.Forms.ComboBox
        Me.lblSetup58 = New System.Windows.Forms.Label
        Me.ComboBox70 = New System.Windows.Forms.ComboBox
        Me.lblSetup57 = New System.Windows.Forms.Label
        Me.lblSetupPage5 = New System.Windows.Forms.Label
        Me.TabSetup6 = New System.Windows.Forms.TabPage
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.lblSetup84 = New System.Windows.Forms.Label
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.lblSetup83 = New System.Windows.Forms.Label
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.lblSetup82 = New System.Windows.Forms.Label
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.lblSetup81 = New System.Windows.Forms.Label
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.lblSetup80 = New System.Windows.Forms.Label
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.lblSetup79 = New System.Windows.Forms.Label
        Me.ComboBox77 = New System.Windows.Forms.ComboBox
        Me.lblSetup78 = New System.Windows.Forms.Label
        Me.ComboBox78 = New System.Windows.Forms.ComboBox
        Me.lblSetup77 = New System.Windows.Forms.Label
        Me.ComboBox79 = New System.Windows.Forms.ComboBox
        Me.lblSetup76 = New System.Windows.Forms.Label
        Me.ComboBox80 = New System.Windows.Forms.ComboBox
        Me.lblSetup75 = New System.Windows.Forms.Label
        Me.ComboBox81 = New System.Windows.Forms.ComboBox
        Me.lblSetup74 = New System.Windows.Forms.Label
        Me.ComboBox82 = New System.Windows.Forms.ComboBox
        Me.lblSetup73 = New System.Windows.Forms.Label
        Me.ComboBox83 = New System.Windows.Forms.ComboBox
        Me.lblSetup72 = New System.Windows.Forms.Label
        Me.ComboBox84 = New System.Windows.Forms.ComboBox
        Me.lblSetup71 = New System.Windows.Forms.Label
        Me.lblSetupPage6 = New System.Windows.Forms.Label
        Me.TabSetup7 = New System.Windows.Forms.TabPage
        Me.ComboBox85 = New System.Windows.Forms.ComboBox
        Me.lblSetup98 = New System.Windows.Forms.Label
        Me.ComboBox86 = New System.Windows.Forms.ComboBox
        Me.lblSetup97 = New System.Windows.Forms.Label
        Me.ComboBox87 = New System.Windows.Forms.ComboBox
        Me.lblSetup96 = New System.Windows.Forms.Label
        Me.ComboBox88 = New System.Windows.Forms.ComboBox
        Me.lblSetup95 = New System.Windows.Forms.Label
        Me.ComboBox89 = New System.Windows.Forms.ComboBox
        Me.lblSetup94 = New System.Windows.Forms.Label
        Me.ComboBox90 = New System.Windows.Forms.ComboBox
        Me.lblSetup93 = New System.Windows.Forms.Label
        Me.ComboBox91 = New System.Windows.Forms.ComboBox
        Me.lblSetup92 = New System.Windows.Forms.Label
        Me.ComboBox92 = New System.Windows.Forms.ComboBox
        Me.lblSetup91 = New System.Windows.Forms.Label
        Me.ComboBox93 = New System.Windows.Forms.ComboBox
        Me.lblSetup90 = New System.Windows.Forms.Label
        Me.ComboBox94 = New System.Windows.Forms.ComboBox
        Me.lblSetup89 = New System.Windows.Forms.Label
        Me.ComboBox95 = New System.Windows.Forms.ComboBox
        Me.lblSetup88 = New System.Windows.Forms.Label
        Me.ComboBox96 = New System.Windows.Forms.ComboBox
        Me.lblSetup87 = New System.Windows.Forms.Label
        Me.ComboBox97 = New System.Windows.Forms.ComboBox
        Me.lblSetup86 = New System.Windows.Forms.Label
        Me.ComboBox98 = New System.Windows.Forms.ComboBox
        Me.lblSetup85 = New System.Windows.Forms.Label
        Me.lblSetupPage7 = New System.Windows.Forms.Label
        Me.TabMonitor3 = New System.Windows.Forms.TabPage
        Me.btnScan3 = New System.Windows.Forms.Button
        Me.lblMonitor27 = New System.Windows.Forms.Label
        Me.lblMonitor26 = New System.Windows.Forms.Label
        Me.lblMonitor25 = New System.Windows.Forms.Label
        Me.lblMonitor24 = New System.Windows.Forms.Label
        Me.lblMonitor23 = New System.Windows.Forms.Label
        Me.lblMonitor22 = New System.Windows.Forms.Label
        Me.lblMonitor21 = New System.Windows.Forms.Label
        Me.lblMonitor20 = New System.Windows.Forms.Label
        Me.LabelMonitor27 = New System.Windows.Forms.Label
        Me.LabelMonitor26 = New System.Windows.Forms.Label
        Me.LabelMonitor25 = New System.Windows.Forms.Label
        Me.LabelMonitor24 = New System.Windows.Forms.Label
        Me.LabelMonitor23 = New System.Windows.Forms.Label
        Me.LabelMonitor22 = New System.Windows.Forms.Label
        Me.LabelMonitor21 = New System.Windows.Forms.Label
        Me.LabelMonitor20 = New System.Windows.Forms.Label
        Me.LabelMonitor19 = New System.Windows.Forms.Label
        Me.lblMonitorPage3 = New System.Windows.Forms.Label
        Me.lblMonitor19 = New System.Windows.Forms.Label
        Me.btnDownloadSingle = New System.Windows.Forms.Button
        Me.btnDownloadAll = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpenConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuOpenUserSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveUserSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClearAllData = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErrorLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SerialPortToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComDebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.CalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.UpgradeSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.txtTest = New System.Windows.Forms.RichTextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtDataReceived = New System.Windows.Forms.RichTextBox
        Me.tmrPolling = New System.Windows.Forms.Timer(Me.components)
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ComboBox143 = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.ComboBox144 = New System.Windows.Forms.ComboBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.ComboBox145 = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBox146 = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.ComboBox147 = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBox148 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.ComboBox149 = New System.Windows.Forms.ComboBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.ComboBox150 = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.ComboBox151 = New System.Windows.Forms.ComboBox
        Me.Label1103 = New System.Windows.Forms.Label
        Me.ComboBox152 = New System.Windows.Forms.ComboBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.ComboBox153 = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.ComboBox154 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.ComboBox155 = New System.Windows.Forms.ComboBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.ComboBox156 = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSCPmodem = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabSetup1.SuspendLayout()
        Me.TabSetup2.SuspendLayout()
        Me.TabSetup3.SuspendLayout()
        Me.TabSetup4.SuspendLayout()
        Me.TabComSetup.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabStartup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabErrors.SuspendLayout()
        Me.TabConfig.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabMonitor1.SuspendLayout()
        Me.TabMonitor2.SuspendLayout()
        Me.TabCalibration.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Cal0.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cal1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cal2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cal3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cal4.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSetup5.SuspendLayout()
        Me.TabSetup6.SuspendLayout()
        Me.TabSetup7.SuspendLayout()
        Me.TabMonitor3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(416, 74)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(104, 41)
        Me.btnRead.TabIndex = 0
        Me.btnRead.Text = "Read All"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = "TabMonitor2"
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabSetup1)
        Me.TabControl1.Controls.Add(Me.TabSetup2)
        Me.TabControl1.Controls.Add(Me.TabSetup3)
        Me.TabControl1.Controls.Add(Me.TabSetup4)
        Me.TabControl1.Controls.Add(Me.TabComSetup)
        Me.TabControl1.Controls.Add(Me.TabStartup)
        Me.TabControl1.Controls.Add(Me.TabErrors)
        Me.TabControl1.Controls.Add(Me.TabConfig)
        Me.TabControl1.Controls.Add(Me.TabMonitor1)
        Me.TabControl1.Controls.Add(Me.TabMonitor2)
        Me.TabControl1.Controls.Add(Me.TabCalibration)
        Me.TabControl1.Controls.Add(Me.TabSetup5)
        Me.TabControl1.Controls.Add(Me.TabSetup6)
        Me.TabControl1.Controls.Add(Me.TabSetup7)
        Me.TabControl1.Controls.Add(Me.TabMonitor3)
        Me.TabControl1.ItemSize = New System.Drawing.Size(75, 18)
        Me.TabControl1.Location = New System.Drawing.Point(12, 31)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(391, 484)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 12
        '
        'TabSetup1
        '
        Me.TabSetup1.Controls.Add(Me.lblSetup14)
        Me.TabSetup1.Controls.Add(Me.lblSetup13)
        Me.TabSetup1.Controls.Add(Me.lblSetup11)
        Me.TabSetup1.Controls.Add(Me.ComboBox14)
        Me.TabSetup1.Controls.Add(Me.ComboBox13)
        Me.TabSetup1.Controls.Add(Me.ComboBox12)
        Me.TabSetup1.Controls.Add(Me.ComboBox11)
        Me.TabSetup1.Controls.Add(Me.lblSetup12)
        Me.TabSetup1.Controls.Add(Me.ComboBox4)
        Me.TabSetup1.Controls.Add(Me.ComboBox3)
        Me.TabSetup1.Controls.Add(Me.ComboBox8)
        Me.TabSetup1.Controls.Add(Me.ComboBox2)
        Me.TabSetup1.Controls.Add(Me.ComboBox9)
        Me.TabSetup1.Controls.Add(Me.ComboBox1)
        Me.TabSetup1.Controls.Add(Me.ComboBox7)
        Me.TabSetup1.Controls.Add(Me.ComboBox10)
        Me.TabSetup1.Controls.Add(Me.ComboBox5)
        Me.TabSetup1.Controls.Add(Me.ComboBox6)
        Me.TabSetup1.Controls.Add(Me.lblSetup10)
        Me.TabSetup1.Controls.Add(Me.lblSetup9)
        Me.TabSetup1.Controls.Add(Me.lblSetup5)
        Me.TabSetup1.Controls.Add(Me.lblSetup6)
        Me.TabSetup1.Controls.Add(Me.lblSetup7)
        Me.TabSetup1.Controls.Add(Me.lblSetup8)
        Me.TabSetup1.Controls.Add(Me.lblSetup3)
        Me.TabSetup1.Controls.Add(Me.lblSetup4)
        Me.TabSetup1.Controls.Add(Me.lblSetup2)
        Me.TabSetup1.Controls.Add(Me.lblSetup1)
        Me.TabSetup1.Controls.Add(Me.lblSetupPage1)
        Me.TabSetup1.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup1.Name = "TabSetup1"
        Me.TabSetup1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSetup1.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup1.TabIndex = 0
        Me.TabSetup1.Text = "Setup 1"
        Me.TabSetup1.UseVisualStyleBackColor = True
        '
        'lblSetup14
        '
        Me.lblSetup14.AutoSize = True
        Me.lblSetup14.Location = New System.Drawing.Point(40, 413)
        Me.lblSetup14.Name = "lblSetup14"
        Me.lblSetup14.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup14.TabIndex = 87
        Me.lblSetup14.Text = "Label14"
        Me.lblSetup14.Visible = False
        '
        'lblSetup13
        '
        Me.lblSetup13.AutoSize = True
        Me.lblSetup13.Location = New System.Drawing.Point(40, 386)
        Me.lblSetup13.Name = "lblSetup13"
        Me.lblSetup13.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup13.TabIndex = 86
        Me.lblSetup13.Text = "Label13"
        Me.lblSetup13.Visible = False
        '
        'lblSetup11
        '
        Me.lblSetup11.AutoSize = True
        Me.lblSetup11.Location = New System.Drawing.Point(40, 332)
        Me.lblSetup11.Name = "lblSetup11"
        Me.lblSetup11.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup11.TabIndex = 85
        Me.lblSetup11.Text = "Label11"
        Me.lblSetup11.Visible = False
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(182, 410)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox14.TabIndex = 13
        Me.ComboBox14.Visible = False
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(182, 383)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox13.TabIndex = 12
        Me.ComboBox13.Visible = False
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(182, 356)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox12.TabIndex = 11
        Me.ComboBox12.Visible = False
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(182, 329)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox11.TabIndex = 10
        Me.ComboBox11.Visible = False
        '
        'lblSetup12
        '
        Me.lblSetup12.AutoSize = True
        Me.lblSetup12.Location = New System.Drawing.Point(40, 359)
        Me.lblSetup12.Name = "lblSetup12"
        Me.lblSetup12.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup12.TabIndex = 80
        Me.lblSetup12.Text = "Label12"
        Me.lblSetup12.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(182, 140)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox4.TabIndex = 3
        Me.ComboBox4.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(182, 113)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox3.TabIndex = 2
        Me.ComboBox3.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(182, 248)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox8.TabIndex = 7
        Me.ComboBox8.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(182, 86)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox2.TabIndex = 1
        Me.ComboBox2.Visible = False
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(182, 275)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox9.TabIndex = 8
        Me.ComboBox9.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "1"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(182, 59)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Visible = False
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(182, 221)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox7.TabIndex = 6
        Me.ComboBox7.Visible = False
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(182, 302)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox10.TabIndex = 9
        Me.ComboBox10.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(182, 167)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox5.TabIndex = 4
        Me.ComboBox5.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(182, 194)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox6.TabIndex = 5
        Me.ComboBox6.Visible = False
        '
        'lblSetup10
        '
        Me.lblSetup10.AutoSize = True
        Me.lblSetup10.Location = New System.Drawing.Point(40, 305)
        Me.lblSetup10.Name = "lblSetup10"
        Me.lblSetup10.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup10.TabIndex = 69
        Me.lblSetup10.Text = "Label10"
        Me.lblSetup10.Visible = False
        '
        'lblSetup9
        '
        Me.lblSetup9.AutoSize = True
        Me.lblSetup9.Location = New System.Drawing.Point(40, 278)
        Me.lblSetup9.Name = "lblSetup9"
        Me.lblSetup9.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup9.TabIndex = 68
        Me.lblSetup9.Text = "Label9"
        Me.lblSetup9.Visible = False
        '
        'lblSetup5
        '
        Me.lblSetup5.AutoSize = True
        Me.lblSetup5.Location = New System.Drawing.Point(40, 171)
        Me.lblSetup5.Name = "lblSetup5"
        Me.lblSetup5.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup5.TabIndex = 67
        Me.lblSetup5.Text = "Label5"
        Me.lblSetup5.Visible = False
        '
        'lblSetup6
        '
        Me.lblSetup6.AutoSize = True
        Me.lblSetup6.Location = New System.Drawing.Point(40, 198)
        Me.lblSetup6.Name = "lblSetup6"
        Me.lblSetup6.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup6.TabIndex = 66
        Me.lblSetup6.Text = "Label6"
        Me.lblSetup6.Visible = False
        '
        'lblSetup7
        '
        Me.lblSetup7.AutoSize = True
        Me.lblSetup7.Location = New System.Drawing.Point(40, 225)
        Me.lblSetup7.Name = "lblSetup7"
        Me.lblSetup7.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup7.TabIndex = 65
        Me.lblSetup7.Text = "Label7"
        Me.lblSetup7.Visible = False
        '
        'lblSetup8
        '
        Me.lblSetup8.AutoSize = True
        Me.lblSetup8.Location = New System.Drawing.Point(40, 252)
        Me.lblSetup8.Name = "lblSetup8"
        Me.lblSetup8.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup8.TabIndex = 64
        Me.lblSetup8.Text = "Label8"
        Me.lblSetup8.Visible = False
        '
        'lblSetup3
        '
        Me.lblSetup3.AutoSize = True
        Me.lblSetup3.Location = New System.Drawing.Point(40, 116)
        Me.lblSetup3.Name = "lblSetup3"
        Me.lblSetup3.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup3.TabIndex = 63
        Me.lblSetup3.Text = "Label3"
        Me.lblSetup3.Visible = False
        '
        'lblSetup4
        '
        Me.lblSetup4.AutoSize = True
        Me.lblSetup4.Location = New System.Drawing.Point(40, 143)
        Me.lblSetup4.Name = "lblSetup4"
        Me.lblSetup4.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup4.TabIndex = 62
        Me.lblSetup4.Text = "Label4"
        Me.lblSetup4.Visible = False
        '
        'lblSetup2
        '
        Me.lblSetup2.AutoSize = True
        Me.lblSetup2.Location = New System.Drawing.Point(40, 89)
        Me.lblSetup2.Name = "lblSetup2"
        Me.lblSetup2.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup2.TabIndex = 61
        Me.lblSetup2.Tag = "1"
        Me.lblSetup2.Text = "Label2"
        Me.lblSetup2.Visible = False
        '
        'lblSetup1
        '
        Me.lblSetup1.AutoSize = True
        Me.lblSetup1.BackColor = System.Drawing.Color.Transparent
        Me.lblSetup1.Location = New System.Drawing.Point(40, 62)
        Me.lblSetup1.Name = "lblSetup1"
        Me.lblSetup1.Size = New System.Drawing.Size(39, 13)
        Me.lblSetup1.TabIndex = 60
        Me.lblSetup1.Tag = "1"
        Me.lblSetup1.Text = "Label1"
        Me.lblSetup1.Visible = False
        '
        'lblSetupPage1
        '
        Me.lblSetupPage1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage1.Location = New System.Drawing.Point(0, 16)
        Me.lblSetupPage1.Name = "lblSetupPage1"
        Me.lblSetupPage1.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage1.TabIndex = 59
        Me.lblSetupPage1.Text = "Setup Parameters Page 1"
        Me.lblSetupPage1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabSetup2
        '
        Me.TabSetup2.Controls.Add(Me.ComboBox28)
        Me.TabSetup2.Controls.Add(Me.ComboBox27)
        Me.TabSetup2.Controls.Add(Me.ComboBox26)
        Me.TabSetup2.Controls.Add(Me.ComboBox25)
        Me.TabSetup2.Controls.Add(Me.ComboBox24)
        Me.TabSetup2.Controls.Add(Me.ComboBox23)
        Me.TabSetup2.Controls.Add(Me.ComboBox22)
        Me.TabSetup2.Controls.Add(Me.ComboBox21)
        Me.TabSetup2.Controls.Add(Me.ComboBox20)
        Me.TabSetup2.Controls.Add(Me.ComboBox19)
        Me.TabSetup2.Controls.Add(Me.ComboBox18)
        Me.TabSetup2.Controls.Add(Me.ComboBox17)
        Me.TabSetup2.Controls.Add(Me.ComboBox16)
        Me.TabSetup2.Controls.Add(Me.ComboBox15)
        Me.TabSetup2.Controls.Add(Me.lblSetup15)
        Me.TabSetup2.Controls.Add(Me.lblSetup16)
        Me.TabSetup2.Controls.Add(Me.lblSetup17)
        Me.TabSetup2.Controls.Add(Me.lblSetup18)
        Me.TabSetup2.Controls.Add(Me.lblSetup19)
        Me.TabSetup2.Controls.Add(Me.lblSetup20)
        Me.TabSetup2.Controls.Add(Me.lblSetup21)
        Me.TabSetup2.Controls.Add(Me.lblSetup22)
        Me.TabSetup2.Controls.Add(Me.lblSetup23)
        Me.TabSetup2.Controls.Add(Me.lblSetup24)
        Me.TabSetup2.Controls.Add(Me.lblSetup25)
        Me.TabSetup2.Controls.Add(Me.lblSetup26)
        Me.TabSetup2.Controls.Add(Me.lblSetup27)
        Me.TabSetup2.Controls.Add(Me.lblSetup28)
        Me.TabSetup2.Controls.Add(Me.lblSetupPage2)
        Me.TabSetup2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabSetup2.Location = New System.Drawing.Point(4, 58)
        Me.TabSetup2.Name = "TabSetup2"
        Me.TabSetup2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSetup2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabSetup2.Size = New System.Drawing.Size(383, 422)
        Me.TabSetup2.TabIndex = 1
        Me.TabSetup2.Text = "Setup 2"
        Me.TabSetup2.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(182, 410)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox28.TabIndex = 13
        Me.ComboBox28.Visible = False
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(182, 383)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox27.TabIndex = 12
        Me.ComboBox27.Visible = False
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(182, 356)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox26.TabIndex = 11
        Me.ComboBox26.Visible = False
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(182, 329)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox25.TabIndex = 10
        Me.ComboBox25.Visible = False
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(182, 303)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox24.TabIndex = 9
        Me.ComboBox24.Visible = False
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(182, 276)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox23.TabIndex = 8
        Me.ComboBox23.Visible = False
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(182, 248)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox22.TabIndex = 7
        Me.ComboBox22.Visible = False
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(182, 221)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox21.TabIndex = 6
        Me.ComboBox21.Visible = False
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(182, 194)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox20.TabIndex = 5
        Me.ComboBox20.Visible = False
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(182, 167)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox19.TabIndex = 4
        Me.ComboBox19.Visible = False
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(182, 140)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox18.TabIndex = 3
        Me.ComboBox18.Visible = False
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(182, 113)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox17.TabIndex = 2
        Me.ComboBox17.Visible = False
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(182, 86)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox16.TabIndex = 1
        Me.ComboBox16.Visible = False
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(182, 59)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox15.TabIndex = 0
        Me.ComboBox15.Visible = False
        '
        'lblSetup15
        '
        Me.lblSetup15.AutoSize = True
        Me.lblSetup15.Location = New System.Drawing.Point(40, 62)
        Me.lblSetup15.Name = "lblSetup15"
        Me.lblSetup15.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup15.TabIndex = 115
        Me.lblSetup15.Text = "Label15"
        Me.lblSetup15.UseWaitCursor = True
        Me.lblSetup15.Visible = False
        '
        'lblSetup16
        '
        Me.lblSetup16.AutoSize = True
        Me.lblSetup16.Location = New System.Drawing.Point(40, 89)
        Me.lblSetup16.Name = "lblSetup16"
        Me.lblSetup16.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup16.TabIndex = 114
        Me.lblSetup16.Text = "Label16"
        Me.lblSetup16.UseWaitCursor = True
        Me.lblSetup16.Visible = False
        '
        'lblSetup17
        '
        Me.lblSetup17.AutoSize = True
        Me.lblSetup17.Location = New System.Drawing.Point(40, 116)
        Me.lblSetup17.Name = "lblSetup17"
        Me.lblSetup17.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup17.TabIndex = 113
        Me.lblSetup17.Text = "Label17"
        Me.lblSetup17.UseWaitCursor = True
        Me.lblSetup17.Visible = False
        '
        'lblSetup18
        '
        Me.lblSetup18.AutoSize = True
        Me.lblSetup18.Location = New System.Drawing.Point(40, 143)
        Me.lblSetup18.Name = "lblSetup18"
        Me.lblSetup18.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup18.TabIndex = 108
        Me.lblSetup18.Text = "Label18"
        Me.lblSetup18.UseWaitCursor = True
        Me.lblSetup18.Visible = False
        '
        'lblSetup19
        '
        Me.lblSetup19.AutoSize = True
        Me.lblSetup19.Location = New System.Drawing.Point(40, 170)
        Me.lblSetup19.Name = "lblSetup19"
        Me.lblSetup19.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup19.TabIndex = 97
        Me.lblSetup19.Text = "Label19"
        Me.lblSetup19.UseWaitCursor = True
        Me.lblSetup19.Visible = False
        '
        'lblSetup20
        '
        Me.lblSetup20.AutoSize = True
        Me.lblSetup20.Location = New System.Drawing.Point(40, 198)
        Me.lblSetup20.Name = "lblSetup20"
        Me.lblSetup20.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup20.TabIndex = 96
        Me.lblSetup20.Text = "Label20"
        Me.lblSetup20.UseWaitCursor = True
        Me.lblSetup20.Visible = False
        '
        'lblSetup21
        '
        Me.lblSetup21.AutoSize = True
        Me.lblSetup21.Location = New System.Drawing.Point(40, 225)
        Me.lblSetup21.Name = "lblSetup21"
        Me.lblSetup21.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup21.TabIndex = 95
        Me.lblSetup21.Text = "Label21"
        Me.lblSetup21.UseWaitCursor = True
        Me.lblSetup21.Visible = False
        '
        'lblSetup22
        '
        Me.lblSetup22.AutoSize = True
        Me.lblSetup22.Location = New System.Drawing.Point(40, 252)
        Me.lblSetup22.Name = "lblSetup22"
        Me.lblSetup22.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup22.TabIndex = 94
        Me.lblSetup22.Text = "Label22"
        Me.lblSetup22.UseWaitCursor = True
        Me.lblSetup22.Visible = False
        '
        'lblSetup23
        '
        Me.lblSetup23.AutoSize = True
        Me.lblSetup23.Location = New System.Drawing.Point(40, 279)
        Me.lblSetup23.Name = "lblSetup23"
        Me.lblSetup23.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup23.TabIndex = 93
        Me.lblSetup23.Text = "Label23"
        Me.lblSetup23.UseWaitCursor = True
        Me.lblSetup23.Visible = False
        '
        'lblSetup24
        '
        Me.lblSetup24.AutoSize = True
        Me.lblSetup24.Location = New System.Drawing.Point(40, 306)
        Me.lblSetup24.Name = "lblSetup24"
        Me.lblSetup24.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup24.TabIndex = 92
        Me.lblSetup24.Text = "Label24"
        Me.lblSetup24.UseWaitCursor = True
        Me.lblSetup24.Visible = False
        '
        'lblSetup25
        '
        Me.lblSetup25.AutoSize = True
        Me.lblSetup25.Location = New System.Drawing.Point(40, 332)
        Me.lblSetup25.Name = "lblSetup25"
        Me.lblSetup25.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup25.TabIndex = 91
        Me.lblSetup25.Text = "Label25"
        Me.lblSetup25.UseWaitCursor = True
        Me.lblSetup25.Visible = False
        '
        'lblSetup26
        '
        Me.lblSetup26.AutoSize = True
        Me.lblSetup26.Location = New System.Drawing.Point(40, 359)
        Me.lblSetup26.Name = "lblSetup26"
        Me.lblSetup26.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup26.TabIndex = 90
        Me.lblSetup26.Text = "Label26"
        Me.lblSetup26.UseWaitCursor = True
        Me.lblSetup26.Visible = False
        '
        'lblSetup27
        '
        Me.lblSetup27.AutoSize = True
        Me.lblSetup27.Location = New System.Drawing.Point(40, 386)
        Me.lblSetup27.Name = "lblSetup27"
        Me.lblSetup27.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup27.TabIndex = 89
        Me.lblSetup27.Text = "Label27"
        Me.lblSetup27.UseWaitCursor = True
        Me.lblSetup27.Visible = False
        '
        'lblSetup28
        '
        Me.lblSetup28.AutoSize = True
        Me.lblSetup28.Location = New System.Drawing.Point(40, 413)
        Me.lblSetup28.Name = "lblSetup28"
        Me.lblSetup28.Size = New System.Drawing.Size(45, 13)
        Me.lblSetup28.TabIndex = 88
        Me.lblSetup28.Text = "Label28"
        Me.lblSetup28.UseWaitCursor = True
        Me.lblSetup28.Visible = False
        '
        'lblSetupPage2
        '
        Me.lblSetupPage2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSetupPage2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSetupPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupPage2.Location = New System.Drawing.Point(0, 16)
        Me.lblSetupPage2.Name = "lblSetupPage2"
        Me.lblSetupPage2.Size = New System.Drawing.Size(383, 20)
        Me.lblSetupPage2.TabIndex = 45
        Me.lblSetupPage2.Text = "Setup Parameters Page 2"
        Me.lblSetupPage2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabSetup3
        '
        Me.TabSetup3.Controls.Add(Me.ComboBox42)
        Me.TabSetup3.Controls.Add(Me.lblSetup42)
        Me.TabSetup3.Controls.Add(Me.ComboBox41)
        Me.TabSetup3.Controls.Add(Me.lblSetup41)
        Me.TabSetup3.Controls.Add(Me.ComboBox40)
        Me.TabSetup3.Controls.Add(Me.lblSetup40)
        Me.TabSetup3.Controls.Add(Me.ComboBox39)
        Me.TabSetup3.Controls.Add(Me.lblSetup39)
        Me.TabSetup3.Controls.Add(Me.ComboBox38)
        Me.TabSetup3.Controls.Add(Me.lblSetup38)
        Me.TabSetup3.Controls.Add(Me.ComboBox37)
        Me.TabSetup3.Controls.Add(Me.lblSetup37)
        Me.TabSetup3.Controls.Add(Me.ComboBox36)
        Me.TabSetup3.Controls.Add(Me.lblSetup36)
        Me.TabSetup3.Controls.Add(Me.ComboBox35)
        Me.TabSetup3.Controls.Add(Me.lblSetup35)
        Me.TabSetup3.Controls.Add(Me.ComboBox34)
        Me.TabSetup3.Controls.Add(Me.lblSetup34)
        Me.TabSetup3.Controls.Add(Me.ComboBox33)
        Me.TabSetup3.Controls.Add(Me.lblSetup33)
        Me.TabSetup3.Controls.Add(Me.ComboBox32)
        Me.TabSetup3.Controls.Add(Me.lblSetup32)
        Me.TabSetup3.Controls.Add(Me.ComboBox31)
        Me.TabSetup3.Controls.Add(Me.lblSetup31)
        Me.TabSetup3.Controls.Add(Me.ComboBox30)
        Me.TabSetup3.Controls.Add(Me.lblSetup30)
        Me.TabSetup3.Controls.Add(Me.ComboBox29)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region

End Class
