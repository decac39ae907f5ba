' Holds the main window's form-level state and the controls declared for it: setup tab pages with
' numbered combo box and label pairs, monitor tab pages with numbered labels, numeric up-down and
' button groups, a serial port and two timers. The config arrays are declared with no bounds, so
' they stay Nothing until some code assigns or ReDims them, and every index into them must wait
' for that. ConfigRecords is Public and visible to other classes, while Dim and Private fields are
' Private to this form. WithEvents on each control lets handler methods attach through Handles
' clauses.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' Define object to separate data into tabs.
    Dim Mytabs As clsMyTabs
    ''' <summary>
    ''' Like Mytabs, this object field starts as Nothing and must be created before any member is
    ''' called on it. Dim at class level makes it Private to this form.
    ''' </summary>
    Dim MyCalibrationTabs As clsMyCalibrationTabs

    ' Define object used for device communications.

    ' Define main array to contain config data for each valid record in config file.
    Public ConfigRecords() As sConfigRecord

    ' Define array to contain text data for config info tab.
    Private ConfigText() As sConfigText

    ' Define array to contain Monitor page config data.
    Private ConfigMonitors() As sConfigMonitors

    ' Define array to contain button config data.
    Private ConfigButtons() As sConfigButtons

    ' Define flag True if config file has error in it.
    Dim NewErrorFlag As Boolean

    ' Declare a flag to let us know if we should display radio modem page data.
    Dim ShowRadioModem As Boolean

    ' Define var to keep track of last param for single download.
    Dim DownloadSingleParam As Integer

    ' Define var to hold last data for single download.
    Dim DownloadSingleData As String

    ' Define flag to help us keep track of the value change method.
    Dim NumericValChanged As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one, so replacing a control keeps its handlers wired.
    ''' </summary>
    Friend WithEvents TabMonitor1 As System.Windows.Forms.TabPage
    Friend WithEvents TabMonitor2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Label104 and lblSetupPage3 are not part of the numbered combo and label pairs that follow.
    ''' </summary>
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents lblSetupPage3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ComboBoxN here sits next to lblSetupN with the same number, for fourteen pairs. They
    ''' are declared from 40 down to 29, then 42 and 41, so declaration order does not follow the
    ''' numbers.
    ''' </summary>
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup35 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup32 As System.Windows.Forms.Label
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two label families appear here: lblMonitor and lblMonitorPage names, and LabelMonitor1
    ''' through LabelMonitor8. Only lblMonitor1 is declared for this first group of numbers.
    ''' </summary>
    Friend WithEvents lblMonitor1 As System.Windows.Forms.Label
    Friend WithEvents lblMonitorPage1 As System.Windows.Forms.Label
    Friend WithEvents lblMonitorPage2 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor8 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor7 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor6 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor5 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor4 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor3 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor2 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor1 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox1 holds only a name here. Which controls sit inside which group box is not set by
    ''' these declarations.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFindDevice As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. ValueChanged fires when code sets Value as well as when
    ''' the user edits it, so a handler that writes Value can run again from its own write.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This second group has five NumericUpDown controls and three buttons, against one up-down and
    ''' three buttons in the group above.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' This menu item is declared WithEvents like the controls, so a Click handler can bind to it
    ''' through Handles.
    ''' </summary>
    Friend WithEvents ErrorLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SerialPort raises DataReceived and ErrorReceived on a secondary thread. Handlers for those
    ''' events must reach this form's controls through Invoke or BeginInvoke, not directly.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' The fourth setup page repeats the pattern of the first group: ComboBox56 down to ComboBox43,
    ''' each beside the lblSetup label with the same number, for fourteen pairs.
    ''' </summary>
    Friend WithEvents TabSetup4 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup56 As System.Windows.Forms.Label
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup55 As System.Windows.Forms.Label
    Friend WithEvents ComboBox54 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup54 As System.Windows.Forms.Label
    Friend WithEvents ComboBox53 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup52 As System.Windows.Forms.Label
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup51 As System.Windows.Forms.Label
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup50 As System.Windows.Forms.Label
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup49 As System.Windows.Forms.Label
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup48 As System.Windows.Forms.Label
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup47 As System.Windows.Forms.Label
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup44 As System.Windows.Forms.Label
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the groups above, the combo numbers here rise from 90 to 98 while the label numbers
    ''' fall from 93 to 85. Names alone do not show which label sits beside which combo; each has
    ''' nine members.
    ''' </summary>
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup93 As System.Windows.Forms.Label
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup92 As System.Windows.Forms.Label
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup91 As System.Windows.Forms.Label
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup90 As System.Windows.Forms.Label
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup89 As System.Windows.Forms.Label
    Friend WithEvents ComboBox95 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup88 As System.Windows.Forms.Label
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup87 As System.Windows.Forms.Label
    Friend WithEvents ComboBox97 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup86 As System.Windows.Forms.Label
    Friend WithEvents ComboBox98 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetup85 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblSetupPage7 follows the page-label naming of lblSetupPage3 and is not one of the numbered
    ''' pairs above.
    ''' </summary>
    Friend WithEvents lblSetupPage7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The third monitor page has its own scan button and two nine-member label families.
    ''' lblMonitor19 through lblMonitor27 and LabelMonitor19 through LabelMonitor27 continue the
    ''' numbering after the first page's 1 through 8.
    ''' </summary>
    Friend WithEvents TabMonitor3 As System.Windows.Forms.TabPage
    Friend WithEvents btnScan3 As System.Windows.Forms.Button
    Friend WithEvents lblMonitor27 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor26 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor25 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor24 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor23 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor22 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor21 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor20 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor27 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor26 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor25 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor24 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor23 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor22 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor21 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor20 As System.Windows.Forms.Label
    Friend WithEvents LabelMonitor19 As System.Windows.Forms.Label
    Friend WithEvents lblMonitorPage3 As System.Windows.Forms.Label
    Friend WithEvents lblMonitor19 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread only while Enabled. Tick handlers can
    ''' update controls directly, unlike serial port event handlers, and Interval is in
    ''' milliseconds.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' This second UI timer runs independently of Timer2. Each has its own Enabled and Interval,
    ''' and neither Tick can run at the same time as another UI event handler.
    ''' </summary>
    Friend WithEvents tmrSCPmodem As System.Windows.Forms.Timer

End Class
