' Handles the main form's events: it loads configuration files into record, text, monitor and
' button arrays, turns user actions into device commands, and puts the device's replies back into
' the controls. Most actions queue commands with clsCommunications.AddQ and then call
' StartTransmission, usually through StartTransfer, which disables the transfer buttons and runs a
' progress bar. The ComMessage event later reports each frame, and on FinishedQueue FinishTransfer
' re-enables the buttons. ConfigRecords ties each device parameter to a control, and reads,
' downloads, user settings files and calibration all work through it. The Load handler creates
' Mytabs and MyCalibrationTabs, and they must exist before any tab is shown or hidden.
Imports System.Threading


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets clsCommunications_ComMessage below handle this object's ComMessage
    ''' event.
    ''' </summary>
    Public WithEvents clsCommunications As New clsCommunications

#Region " NumericUpDown Routines for Calibration "
    ''' <summary>
    ''' All fifteen calibration buttons share this handler. The button name picks one of five boxes
    ''' and one of three positions, the box is moved there, and the value is sent at once.
    ''' </summary>
    Private Sub btnCal0Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCal0Min.Click, btnCal0Mid.Click, btnCal0Max.Click, _
        btnCal1Min.Click, btnCal1Mid.Click, btnCal1Max.Click, btnCal2Min.Click, btnCal2Mid.Click, btnCal2Max.Click, btnCal3Min.Click, btnCal3Mid.Click, btnCal3Max.Click, _
        btnCal4Min.Click, btnCal4Mid.Click, btnCal4Max.Click

        ' 1, 2 and 3 stand for minimum, midpoint and maximum. The flag stays 0 only for a name
        ' that is not listed, and then the box keeps its value but is still sent.
        Dim MinMidMaxflag As Integer = 0
        Dim UpDown As NumericUpDown = Me.NumericUpDown202

        Select Case CType(sender, System.Windows.Forms.Button).Name
            Case Is = "btnCal0Min"
                UpDown = Me.NumericUpDown202
                MinMidMaxflag = 1
            Case Is = "btnCal0Mid"
                UpDown = Me.NumericUpDown202
                MinMidMaxflag = 2
            Case Is = "btnCal0Max"
                UpDown = Me.NumericUpDown202
                MinMidMaxflag = 3
            Case Is = "btnCal1Min"
                UpDown = Me.NumericUpDown212
                MinMidMaxflag = 1
            Case Is = "btnCal1Mid"
                UpDown = Me.NumericUpDown212
                MinMidMaxflag = 2
            Case Is = "btnCal1Max"
                UpDown = Me.NumericUpDown212
                MinMidMaxflag = 3

            Case Is = "btnCal2Min"
                UpDown = Me.NumericUpDown222
                MinMidMaxflag = 1
            Case Is = "btnCal2Mid"
                UpDown = Me.NumericUpDown222
                MinMidMaxflag = 2
            Case Is = "btnCal2Max"
                UpDown = Me.NumericUpDown222
                MinMidMaxflag = 3
            Case Is = "btnCal3Min"
                UpDown = Me.NumericUpDown232
                MinMidMaxflag = 1
            Case Is = "btnCal3Mid"
                UpDown = Me.NumericUpDown232
                MinMidMaxflag = 2
            Case Is = "btnCal3Max"
                UpDown = Me.NumericUpDown232
                MinMidMaxflag = 3

            Case Is = "btnCal4Min"
                UpDown = Me.NumericUpDown242
                MinMidMaxflag = 1
            Case Is = "btnCal4Mid"
                UpDown = Me.NumericUpDown242
                MinMidMaxflag = 2
            Case Is = "btnCal4Max"
                UpDown = Me.NumericUpDown242
                MinMidMaxflag = 3
        End Select

        Select Case MinMidMaxflag
            Case 1
                UpDown.Value = UpDown.Minimum
            Case 2
                ' Midpoint of the box's range, for example Minimum 0 and Maximum 255 give 127.5.
                ' SendCalData sends the box's displayed text rather than this Decimal, so the
                ' box's own formatting decides what goes out.
                UpDown.Value = CType(UpDown.Minimum + (UpDown.Maximum - UpDown.Minimum) / 2, Decimal)
            Case 3
                UpDown.Value = UpDown.Maximum
        End Select

        SendCalibrationValue(UpDown)
    End Sub

    ''' <summary>
    ''' Sends a calibration box's value and marks it as sent.
    ''' </summary>
    Private Sub SendCalibrationValue(ByVal UpDown As NumericUpDown)
        ' SendCalData disables the transfer buttons before it queues anything, so they stay
        ' disabled until the queue finishes or the lookup fails.
        SendCalData(UpDown)

        Me.txtTest.Text = Me.txtTest.Text + vbCrLf + "Send " + CStr(UpDown.Value)
        ' White clears the yellow that NumericUpDown_KeyPress sets while an edit has not yet been
        ' sent.
        UpDown.BackColor = System.Drawing.Color.White      ' Make the background white.
        NumericValChanged = False
    End Sub

    Private Sub NumericUpDown_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown200.Enter, NumericUpDown201.Enter, NumericUpDown202.Enter, _
        NumericUpDown210.Enter, NumericUpDown211.Enter, NumericUpDown212.Enter, NumericUpDown220.Enter, NumericUpDown221.Enter, NumericUpDown222.Enter, _
        NumericUpDown230.Enter, NumericUpDown231.Enter, NumericUpDown232.Enter, NumericUpDown240.Enter, NumericUpDown241.Enter, NumericUpDown242.Enter
        ' Selecting all of the text on entry means the first key typed replaces the old value
        ' instead of adding to it.
        Dim UpDown As NumericUpDown = CType(sender, NumericUpDown)
        UpDown.Select(0, UpDown.Text.Length)
    End Sub

    ''' <summary>
    ''' The Enter key sends the box's value; any other key marks the value as not yet sent.
    ''' </summary>
    Private Sub NumericUpDown_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDown200.KeyPress, NumericUpDown201.KeyPress, NumericUpDown202.KeyPress, _
        NumericUpDown210.KeyPress, NumericUpDown211.KeyPress, NumericUpDown212.KeyPress, NumericUpDown220.KeyPress, NumericUpDown221.KeyPress, NumericUpDown222.KeyPress, _
        NumericUpDown230.KeyPress, NumericUpDown231.KeyPress, NumericUpDown232.KeyPress, NumericUpDown240.KeyPress, NumericUpDown241.KeyPress, NumericUpDown242.KeyPress
        Dim UpDown As NumericUpDown = CType(sender, NumericUpDown)
        ' ChrW(13) is the Enter key. Setting Handled keeps the box from processing that key
        ' further after the value has been sent.
        If e.KeyChar = ChrW(13) Then
            SendCalibrationValue(UpDown)
            e.Handled = True
        Else
            ' Every other key, Backspace included, counts as an unsent edit.
            NumericValChanged = True
            UpDown.BackColor = System.Drawing.Color.Yellow
        End If
    End Sub

    Private Sub CalibrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalibrationToolStripMenuItem.Click
        Mytabs.show(clsMyTabs.TabNames.TabCalibration)
        Mytabs.SelectTab(clsMyTabs.TabNames.TabCalibration)
        ' If(..., empty array) lets the menu work before any configuration file is loaded. In that
        ' case only the main Calibration tab appears.
        For Each Record As sConfigRecord In If(ConfigRecords, New sConfigRecord() {})
            ' Records from 200 to 249 are grouped in tens, one calibration sub-tab per group.
            ' Integer division maps 213 to (13)\10 = 1 and 249 to 4, so the loader's range gives
            ' sub-tabs 0 to 4.
            If Record.ConfigIndex >= 200 Then MyCalibrationTabs.show(CType((Record.ConfigIndex - 200) \ 10, clsMyCalibrationTabs.TabNames))
        Next
    End Sub
    ''' <summary>
    ''' Finds the NumericPot or NumericLog record whose control has the same name as UpDown. It
    ''' queues that record's four-digit parameter, data type and the box's text as one command, then
    ''' starts sending.
    ''' </summary>
    Private Sub SendCalData(ByVal UpDown As NumericUpDown)
        ' Internally the system for all control uses a look-up table to translate the text-numbers for controls into binary-hex numbers.
        ' However, the LANTAVO Flash directly uses the values that it is sent.  This means you cannot zero pad your outputvoltage and
        '   cannot make use of the lookuptable.  So the proper values are stored and the send argument is formatted here
        '   where the gui is still active and has control of formats.
        Dim feedback As String = ""
        Dim datatype As String = ""
        ' RecordIndex is declared outside the loop so that, after the GoTo, it still points at the
        ' matching record for the Select below.
        Dim RecordIndex As Integer

        Dim sParam As String = ""
        ' Buttons go off before the search. The Else branch below turns them back on when nothing
        ' can be sent, and FinishTransfer turns them on otherwise.
        DisableButtons()

        For RecordIndex = 0 To Me.ConfigRecords.GetUpperBound(0)
            If (Me.ConfigRecords(RecordIndex).ObjectStyle = sConfigRecord.ObjectStyleValues.NumericPot) _
                Or (Me.ConfigRecords(RecordIndex).ObjectStyle = sConfigRecord.ObjectStyleValues.NumericLog) Then
                Dim TagUpDown As NumericUpDown = CType(Me.ConfigRecords(RecordIndex).ObjectCtrl, NumericUpDown)
                If TagUpDown IsNot Nothing AndAlso TagUpDown.Name = UpDown.Name Then

                    Dim junk As Byte
                    junk = CType(Me.ConfigRecords(RecordIndex).Parameter, Byte)

                    ' The four-digit parameter pads with zeros, so parameter 7 becomes "0007".
                    ' With a value of 127.5 the payload is "0007", then the record's DataType,
                    ' then "127.5".
                    sParam = Format(Me.ConfigRecords(RecordIndex).Parameter, "0000")
                    datatype = Me.ConfigRecords(RecordIndex).DataType
                    feedback = TagUpDown.Text
                    GoTo SecondStep
                End If
            End If
        Next
' If no record matches, RecordIndex ends one past the upper bound but feedback stays empty.
' ConfigRecords(RecordIndex) is then never read.
SecondStep:

        ' feedback is empty either when no record matched or when the matching box's text was
        ' blank. Both cases show the message and send nothing.
        If feedback <> "" Then
            Select Case (Me.ConfigRecords(RecordIndex).ObjectStyle)

                ' The record's style picks the command: NumericLog values are loaded as setup
                ' data, and NumericPot values go out with the Test command.
                Case sConfigRecord.ObjectStyleValues.NumericLog
                    clsCommunications.AddQ(clsCommand.LoadSetupData, sParam + datatype + feedback)
                Case sConfigRecord.ObjectStyleValues.NumericPot
                    clsCommunications.AddQ(clsCommand.Test, sParam + datatype + feedback)
            End Select

            clsCommunications.StartTransmission()
        Else
            MsgBox("Error with Numeric Control!  Please enter valid data and try again.", MsgBoxStyle.Exclamation)
            EnableButtons()
        End If

    End Sub
#End Region


#Region " Configuration File "

    ''' <summary>
    ''' The folder that holds the program and the configuration file that ships with it.
    ''' </summary>
    Private ReadOnly Property ProgramFolder() As String
        Get
            ' The Open and Save dialogs start in this folder, and a device's Version reply is
            ' matched to a .cfg file here.
            Return IO.Path.GetDirectoryName(GetType(frmMain).Assembly.Location)
        End Get
    End Property

    ''' <summary>
    ''' Reads an application configuration file into ConfigRecords, ConfigText, ConfigMonitors and
    ''' ConfigButtons, lays the form out from them and fills the Config tab. Each bad line goes to
    ''' the error log as "Line N: the line", sets NewErrorFlag and shows the Errors tab; the good
    ''' records still load.
    ''' </summary>
    Friend Sub LoadConfigurationFile(ByVal FileName As String)
        ' Everything is collected into lists first and copied into the form's arrays only after
        ' the whole file is read. A file that cannot be read throws before any array is replaced.
        Dim Records As New List(Of sConfigRecord)
        Dim Texts As New List(Of sConfigText)
        Dim Monitors As New List(Of sConfigMonitors)
        Dim Buttons As New List(Of sConfigButtons)
        Dim Lines() As String = IO.File.ReadAllLines(FileName)
        Dim Culture As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        ' Reset on every load, so the Errors tab opens only for errors in this file.
        NewErrorFlag = False
        For LineNumber As Integer = 1 To Lines.Length
            Dim Line As String = Lines(LineNumber - 1)
            ' Only an apostrophe in the first column marks a comment. An indented apostrophe line
            ' is parsed and fails.
            If Line.Trim = "" OrElse Line.StartsWith("'") Then Continue For
            Dim Fields() As String = Line.Split(","c)
            Dim Index As Integer
            Dim Good As Boolean = False
            ' A Version or Note line needs a comma. Its text is the rest of the line after the
            ' first comma, so later commas stay in the text. "Version" with no comma falls through
            ' to the integer test and is logged.
            If (Fields(0) = "Version" Or Fields(0) = "Note") And Fields.Length > 1 Then
                Texts.Add(New sConfigText With {.Name = Fields(0), .Text = Line.Substring(Fields(0).Length + 1)})
                Good = True
            ElseIf Not Integer.TryParse(Fields(0), Index) Then
            ElseIf (Index >= 1 And Index <= 98 Or Index >= 200 And Index <= 249) And (Fields.Length = 8 Or Fields.Length = 9) Then
                Dim Record As New sConfigRecord With {.ConfigIndex = Index, .LabelName = Fields(2), .DataType = Fields(4), .ListItems = New String() {}}
                ' And rather than AndAlso runs every TryParse, and one failure drops the whole
                ' record. The limits are parsed with the invariant culture, so "1.5" is read the
                ' same on any locale.
                Good = Integer.TryParse(Fields(1), Record.Parameter) And Integer.TryParse(Fields(3), Record.ObjectStyle) _
                    And Single.TryParse(Fields(5), Globalization.NumberStyles.Float, Culture, Record.MinLimit) _
                    And Single.TryParse(Fields(6), Globalization.NumberStyles.Float, Culture, Record.MaxLimit) _
                    And Integer.TryParse(Fields(7), Record.MaxLengthText)
                ' List items are separated by "|" because commas already split the fields.
                ' "Low|High" gives two items.
                If Fields.Length = 9 Then Record.ListItems = Fields(8).Split("|"c)
                If Good Then Records.Add(Record)
            ElseIf Index >= 101 And Index <= 127 And Fields.Length = 3 Then
                Dim Monitor As New sConfigMonitors With {.ConfigIndex = Index, .LabelName = Fields(2)}
                Good = Integer.TryParse(Fields(1), Monitor.Parameter)
                If Good Then Monitors.Add(Monitor)
            ElseIf Index >= 151 And Index <= 155 And Fields.Length = 3 Then
                Buttons.Add(New sConfigButtons With {.ConfigIndex = Index, .ButtonName = Fields(1), .Data = Fields(2)})
                Good = True
            End If
            If Not Good Then
                ' N counts from 1 and includes blank and comment lines, so it matches the line's
                ' position in the file.
                txtErrorLog.AppendText("Line " & LineNumber & ": " & Line & vbCrLf)
                NewErrorFlag = True
            End If
        Next

        ' A list loaded before would otherwise keep its old items beside the new ones.
        If ConfigRecords IsNot Nothing Then
            For Each Record As sConfigRecord In ConfigRecords
                If TypeOf Record.ObjectCtrl Is ComboBox Then CType(Record.ObjectCtrl, ComboBox).Items.Clear()
            Next
        End If
        ' The Configure calls below run after all four arrays are replaced, so they work from the
        ' new file's contents.
        ConfigRecords = Records.ToArray()
        ConfigText = Texts.ToArray()
        ConfigMonitors = Monitors.ToArray()
        ConfigButtons = Buttons.ToArray()
        ConfigureComboBoxes()
        ConfigureMonitors()
        ConfigureButtons()

        Dim Notes As New List(Of String)
        For Each Item As sConfigText In ConfigText
            ' A later Version line overwrites an earlier one. Every Note is listed in file order.
            If Item.Name = "Version" Then lblPCconfigVersion.Text = Item.Text Else Notes.Add(Item.Text)
        Next
        TextBox2.Lines = Notes.ToArray()
        lblPCconfigVersionLoaded.Text = IO.Path.GetFileName(FileName)
        lblPCsoftwareVersion.Text = GetType(frmMain).Assembly.GetName().Version.ToString()
        If NewErrorFlag Then
            Mytabs.show(clsMyTabs.TabNames.TabErrors)
            Mytabs.SelectTab(clsMyTabs.TabNames.TabErrors)
        Else
            Mytabs.SelectTab(clsMyTabs.TabNames.TabSetup1)
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, mnuOpenConfiguration.Click
        ' Cancelling the dialog leaves the loaded configuration as it is.
        Dim Dialog As New OpenFileDialog With {.Filter = "Configuration Files (*.cfg)|*.cfg", .InitialDirectory = ProgramFolder}
        If Dialog.ShowDialog() = DialogResult.OK Then LoadConfigurationFile(Dialog.FileName)
    End Sub

#End Region

#Region " Device Communications "

    ''' <summary>
    ''' Acts on each outcome that clsCommunications reports: logs frames in Com Debug, puts the
    ''' device's replies into the form, and ends or clears the queue.
    ''' </summary>
    Private Sub clsCommunications_ComMessage(ByVal MessageType As clsCommunications.CommMessage, ByVal RxMessage() As Byte, ByVal TxMessage() As Byte) Handles clsCommunications.ComMessage
        ' Nothing when the Com Debug window is closed, and then no frame is logged.
        Dim ComDebug As frmComDebug = Application.OpenForms.OfType(Of frmComDebug)().FirstOrDefault()
        Dim Request As String = ByteToAscii(TxMessage)
        ' Replies end with a carriage return, which is trimmed before they are shown or parsed.
        Dim Reply As String = ByteToAscii(RxMessage).TrimEnd(ChrW(13))
        Select Case MessageType
            Case clsCommunications.CommMessage.GoodWrite, clsCommunications.CommMessage.GoodRead
                If ComDebug IsNot Nothing Then
                    ' A write is logged as the frame sent and a read as the frame received. The
                    ' hex view shows bytes as "41 42 0D".
                    Dim Frame() As Byte = If(MessageType = clsCommunications.CommMessage.GoodWrite, TxMessage, RxMessage)
                    ComDebug.rtxtAscii.AppendText(ByteToAscii(Frame).TrimEnd(ChrW(13)) & vbCrLf)
                    ComDebug.rtxtHex.AppendText(BitConverter.ToString(Frame).Replace("-", " ") & vbCrLf)
                    If MessageType = clsCommunications.CommMessage.GoodRead And ComDebug.TabControl1.SelectedTab Is ComDebug.Test Then ComDebug.rtxtTest.AppendText(Reply & vbCrLf)
                End If
                ' Only reads go on to be put into the form. A successful write has nothing more to
                ' do.
                If MessageType = clsCommunications.CommMessage.GoodWrite Then Exit Select
                ' Mid is 1-based: character 2 of the request is the command letter and characters
                ' 3 to 6 are the four-digit parameter. Val turns "0012" into 12, and text that is
                ' not a number into 0.
                Dim Parameter As Integer = CInt(Val(Mid(Request, 3, 4)))
                Select Case Mid(Request, 2, 1)
                    Case "V"
                        ' The version reply is read as three comma-separated fields: device
                        ' software version, configuration version and device ID.
                        Dim Fields() As String = Reply.Split(","c)
                        lblDeviceSoftwareVersion.Text = Fields(0)
                        lblDeviceConfigVersion.Text = Fields(1)
                        lblDeviceID.Text = Fields(2)
                        ' The configuration version names a .cfg file in the program folder. If
                        ' that file exists it is loaded, which replaces every record and rebuilds
                        ' the form.
                        Dim FileName As String = IO.Path.Combine(ProgramFolder, Fields(1) & ".cfg")
                        If IO.File.Exists(FileName) Then
                            LoadConfigurationFile(FileName)
                        Else
                            txtErrorLog.AppendText("Configuration file " & FileName & " not found." & vbCrLf)
                            Mytabs.show(clsMyTabs.TabNames.TabErrors)
                        End If
                    Case "R"
                        PutRecordValue(Parameter, Reply)
                    Case "M"
                        For Each Monitor As sConfigMonitors In If(ConfigMonitors, New sConfigMonitors() {})
                            ' Every monitor with that parameter shows the raw reply text.
                            If Monitor.Parameter = Parameter Then Monitor.LabelCtrl.Text = Reply
                        Next
                End Select
            Case clsCommunications.CommMessage.GoodReadLANTAVO
                ' Radio frames go to their own view without trimming or hex.
                If ComDebug IsNot Nothing Then ComDebug.rtxtRadio.AppendText(ByteToAscii(RxMessage))
            Case clsCommunications.CommMessage.FinishedQueue
                FinishTransfer()
            Case clsCommunications.CommMessage.ErrorPort
                txtErrorLog.AppendText("Could not open com port " & clsCommunications.serialPort.PortName & "." & vbCrLf)
                Mytabs.show(clsMyTabs.TabNames.TabErrors)
                Mytabs.SelectTab(clsMyTabs.TabNames.TabErrors)
                ' Clearing the queue before FinishTransfer drops the commands that could not be
                ' sent, so the next transfer starts empty.
                clsCommunications.ClearQueue()
                FinishTransfer()
            Case clsCommunications.CommMessage.ErrorTimeout, clsCommunications.CommMessage.ErrorCRC, clsCommunications.CommMessage.ErrorWrite
                ' These errors are only logged. The queue is not cleared here, and the buttons
                ' come back when FinishedQueue arrives.
                txtErrorLog.AppendText("Communications error: " & MessageType.ToString() & vbCrLf)
            Case clsCommunications.CommMessage.ErrorHaltedCom
                ' A halted link also stops polling, so the timer does not queue new monitor
                ' requests.
                clsCommunications.ClearQueue()
                tmrPolling.Stop()
                FinishTransfer()
        End Select
    End Sub

    ''' <summary>
    ''' Puts a value into the control of each record with that parameter: a ComboBox's text, or a
    ''' NumericUpDown's value when the text is a number within its range. False when no record has
    ''' that parameter.
    ''' </summary>
    Private Function PutRecordValue(ByVal Parameter As Integer, ByVal Value As String) As Boolean
        ' True means at least one record with a control has this parameter. An out-of-range number
        ' still counts, so "300" for a box whose Maximum is 255 leaves the box unchanged but
        ' returns True.
        PutRecordValue = False
        For Each Record As sConfigRecord In If(ConfigRecords, New sConfigRecord() {})
            ' Records without a control are skipped and do not count as a match.
            If Record.Parameter <> Parameter Or Record.ObjectCtrl Is Nothing Then Continue For
            If TypeOf Record.ObjectCtrl Is NumericUpDown Then
                Dim UpDown As NumericUpDown = CType(Record.ObjectCtrl, NumericUpDown)
                ' IsNumeric is checked before CDec so that a non-numeric reply is ignored instead
                ' of throwing.
                If IsNumeric(Value) AndAlso CDec(Value) >= UpDown.Minimum AndAlso CDec(Value) <= UpDown.Maximum Then UpDown.Value = CDec(Value)
            Else
                Record.ObjectCtrl.Text = Value
            End If
            PutRecordValue = True
        Next
    End Function

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click, btnScan2.Click, btnScan3.Click
        ' One click toggles polling. All three Scan buttons show the same state because each
        ' monitor tab has its own copy.
        If tmrPolling.Enabled Then
            StopPolling()
        Else
            tmrPolling.Start()
            btnScan.Text = "Stop"
            btnScan2.Text = "Stop"
            btnScan3.Text = "Stop"
        End If
    End Sub

    Friend Sub StopPolling()
        tmrPolling.Stop()
        btnScan.Text = "Scan"
        btnScan2.Text = "Scan"
        btnScan3.Text = "Scan"
    End Sub

    ''' <summary>
    ''' Asks the device for every configured monitor's value once the queue is empty.
    ''' </summary>
    Private Sub tmrPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPolling.Tick
        ' A tick is skipped while anything is still queued, so polls never pile up behind a slow
        ' device or a running transfer.
        If Not clsCommunications.IsQueueEmpty Then Exit Sub
        For Each Monitor As sConfigMonitors In If(ConfigMonitors, New sConfigMonitors() {})
            clsCommunications.AddQ(clsCommand.Monitor, Format(Monitor.Parameter, "0000"))
        Next
        ' Polling calls StartTransmission directly instead of StartTransfer, so the transfer
        ' buttons and progress bar are left alone.
        clsCommunications.StartTransmission()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Leaving all three monitor tabs stops polling.
        If TabControl1.SelectedTab IsNot TabMonitor1 And TabControl1.SelectedTab IsNot TabMonitor2 And TabControl1.SelectedTab IsNot TabMonitor3 Then StopPolling()
    End Sub

    ''' <summary>
    ''' Starts sending what has been queued, with the transfer buttons disabled and the progress
    ''' bar counting the queue down.
    ''' </summary>
    Private Sub StartTransfer()
        DisableButtons()
        ' The bar's Maximum is the queue length at the start. Timer1 then shows how many items
        ' have gone.
        ProgressBar1.Maximum = clsCommunications.QueueContents
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        Timer1.Start()
        clsCommunications.StartTransmission()
    End Sub

    Private Sub FinishTransfer()
        EnableButtons()
        Timer1.Stop()
        ProgressBar1.Visible = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Ten queued with four left shows 6. Math.Max keeps the value from going below 0 if the
        ' queue grows past the starting count.
        ProgressBar1.Value = Math.Max(0, ProgressBar1.Maximum - clsCommunications.QueueContents)
    End Sub

    Private Sub btnFindDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindDevice.Click
        ' The reply to Version is handled by the "V" case in ComMessage, which loads the matching
        ' configuration file.
        clsCommunications.AddQ(clsCommand.Version)
        StartTransfer()
    End Sub

    ''' <summary>
    ''' Read All queues a read of every record; Download All a load of every bound record's control
    ''' text; Download Single a load of the record last edited. Both downloads end with WriteToFlash.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click, btnDownloadAll.Click, btnDownloadSingle.Click
        Try
            ' Without a loaded file this loop throws, and the Catch shows the message.
            For Each Record As sConfigRecord In ConfigRecords
                If sender Is btnRead Then
                    clsCommunications.AddQ(clsCommand.ReadSetupData, Format(Record.Parameter, "0000"))
                ElseIf sender Is btnDownloadAll Then
                    ' The control's current text is sent as the value, so a blank combo box sends
                    ' only the parameter and data type.
                    If Record.ObjectCtrl IsNot Nothing Then clsCommunications.AddQ(clsCommand.LoadSetupData, Format(Record.Parameter, "0000") & Record.DataType & Record.ObjectCtrl.Text)
                ElseIf Record.Parameter = DownloadSingleParam Then
                    clsCommunications.AddQ(clsCommand.LoadSetupData, Format(DownloadSingleParam, "0000") & Record.DataType & DownloadSingleData)
                End If
            Next
            ' WriteToFlash goes last, after every load command in the queue.
            If sender IsNot btnRead Then clsCommunications.AddQ(clsCommand.WriteToFlash)
        Catch
            MsgBox("Error collecting configuration records.  Make sure a configuration file is loaded.", MsgBoxStyle.Exclamation, "Error")
        End Try
        ' StartTransfer runs after the Try in every case, so anything queued before a failure is
        ' still sent.
        StartTransfer()
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click
        For Each ConfigButton As sConfigButtons In ConfigButtons
            ' Buttons are matched by reference, and the Data field from the configuration file is
            ' sent unchanged.
            If ConfigButton.ButtonCtrl Is sender Then clsCommunications.AddQ(clsCommand.ConfigCommand, ConfigButton.Data)
        Next
        StartTransfer()
    End Sub

    Private Sub ComDebugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComDebugToolStripMenuItem.Click
        ' The default instance shown here is the one ComMessage finds again through
        ' Application.OpenForms.
        frmComDebug.Show()
    End Sub

#End Region

#Region " User Settings and Clear All Data "

    ''' <summary>
    ''' Writes one "parameter,value" line for each configuration record that has a control, the value
    ''' as that control shows it.
    ''' </summary>
    Friend Sub SaveUserSettings(ByVal FileName As String)
        Dim Lines As New List(Of String)
        For Each Record As sConfigRecord In ConfigRecords
            ' The value is the control's displayed text, which OpenUserSettings sends back through
            ' PutRecordValue.
            If Record.ObjectCtrl IsNot Nothing Then Lines.Add(Record.Parameter & "," & Record.ObjectCtrl.Text)
        Next
        IO.File.WriteAllLines(FileName, Lines)
    End Sub

    ''' <summary>
    ''' Puts each value of a user settings file into the control of the record with that parameter.
    ''' A line that fits no record goes to the error log and shows the Errors tab.
    ''' </summary>
    Friend Sub OpenUserSettings(ByVal FileName As String)
        Dim Lines() As String = IO.File.ReadAllLines(FileName)
        For LineNumber As Integer = 1 To Lines.Length
            ' Splitting into at most two fields lets a value keep its own commas.
            Dim Fields() As String = Lines(LineNumber - 1).Split(New Char() {","c}, 2)
            Dim Parameter As Integer
            ' A line is logged when it has no comma, when its parameter is not an integer, or when
            ' no record with a control has that parameter. Blank lines are logged as well.
            If Fields.Length = 2 AndAlso Integer.TryParse(Fields(0), Parameter) AndAlso PutRecordValue(Parameter, Fields(1)) Then Continue For
            txtErrorLog.AppendText("Line " & LineNumber & ": " & Lines(LineNumber - 1) & vbCrLf)
            ' Unlike LoadConfigurationFile, this shows the Errors tab without selecting it or
            ' setting NewErrorFlag.
            Mytabs.show(clsMyTabs.TabNames.TabErrors)
        Next
    End Sub

    Private Sub mnuSaveUserSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveUserSettings.Click
        Dim Dialog As New SaveFileDialog With {.Filter = "User Settings Files (*.usr)|*.usr", .InitialDirectory = ProgramFolder}
        If Dialog.ShowDialog() = DialogResult.OK Then SaveUserSettings(Dialog.FileName)
    End Sub

    Private Sub mnuOpenUserSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenUserSettings.Click
        Dim Dialog As New OpenFileDialog With {.Filter = "User Settings Files (*.usr)|*.usr", .InitialDirectory = ProgramFolder}
        If Dialog.ShowDialog() = DialogResult.OK Then OpenUserSettings(Dialog.FileName)
    End Sub

    Private Sub mnuClearAllData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAllData.Click
        For Each Record As sConfigRecord In If(ConfigRecords, New sConfigRecord() {})
            If TypeOf Record.ObjectCtrl Is NumericUpDown Then
                ' Numeric boxes go to their Minimum, since a NumericUpDown cannot be blank.
                CType(Record.ObjectCtrl, NumericUpDown).Value = CType(Record.ObjectCtrl, NumericUpDown).Minimum
            ElseIf TypeOf Record.ObjectCtrl Is ComboBox Then
                ' SelectedIndex -1 drops the selection, and clearing Text also empties a typed
                ' entry.
                CType(Record.ObjectCtrl, ComboBox).SelectedIndex = -1
                Record.ObjectCtrl.Text = ""
            End If
        Next
        For Each Monitor As sConfigMonitors In If(ConfigMonitors, New sConfigMonitors() {})
            Monitor.LabelCtrl.Text = "0.0"
        Next
        ' Clears the value that Download Single sends.
        DownloadSingleData = ""
    End Sub

#End Region

#Region " Tabs and Exit "

    Private Sub btnComSetupExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComSetupExit.Click
        Mytabs.hide(clsMyTabs.TabNames.TabComSetup)
    End Sub

    Private Sub btnConfigExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigExit.Click
        Mytabs.hide(clsMyTabs.TabNames.TabConfig)
    End Sub

    Private Sub btnExitErrorTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitErrorTab.Click
        Mytabs.hide(clsMyTabs.TabNames.TabErrors)
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' The current choice is saved first so that Timer2_Tick, which rebuilds the list, selects
        ' it again.
        My.Settings.ComPort = cboComPort.Text
        Timer2_Tick(sender, e)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, mnuExit.Click
        Me.Close()
    End Sub

#End Region

#Region " Manage Error Log "

    Private Sub btnClearErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearErrors.Click
        Me.txtErrorLog.Text = ""
        ' Call the tab control and tell it to hide!
        Me.Mytabs.hide(clsMyTabs.TabNames.TabErrors)
    End Sub

    Private Sub ErrorLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorLogToolStripMenuItem.Click
        ' Call the tab control and tell it to show.
        Me.Mytabs.show(clsMyTabs.TabNames.TabErrors)
        Me.Mytabs.SelectTab(clsMyTabs.TabNames.TabErrors)
    End Sub
#End Region

#Region " Utilities "

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim PreviousComPort As String
        PreviousComPort = My.Settings.ComPort()
        ' Disabling the timer on its first tick makes it run once after Load. After that it runs
        ' only through Refresh.
        Me.Timer2.Enabled = False
        Me.cboComPort.Items.Clear()
        Try
            Me.cboComPort.Items.AddRange(Me.clsCommunications.GetComPortList)
        Catch ex As Exception
            ' If the ports cannot be listed, the list stays empty and the communications port is
            ' left unchanged.
            Exit Sub
        End Try

        If Me.cboComPort.Items.Contains(PreviousComPort) Then Me.cboComPort.Text = PreviousComPort
        ' The saved port is assigned even when it is missing from the list, so the combo box and
        ' clsCommunications can disagree until the user picks a port.
        Me.clsCommunications.ComPort = PreviousComPort
        Me.clsCommunications.CommunicationsModeProperty = clsCommunications.CommunicationsMode.ControlCharacter
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The tab helpers are created before Timer2 starts and before any menu can show or hide a
        ' tab.
        Mytabs = New clsMyTabs
        Mytabs.TabControl = TabControl1
        MyCalibrationTabs = New clsMyCalibrationTabs
        MyCalibrationTabs.TabControl = TabControl2
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Saves the Com Port and Baud Rate on exit. Under Mono the designer's bindings do not carry
    ''' the combo boxes' choices back into the settings, so they are copied here.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.ComPort = cboComPort.Text
        My.Settings.BaudRate = cboBaud.Text
        ' Without Save the copied values would last only until the program closed.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The bytes as text, one character a byte.
    ''' </summary>
    Public Function ByteToAscii(ByVal bytes() As Byte) As String
        Dim text As New System.Text.StringBuilder
        For Each b As Byte In bytes
            ' ChrW maps each byte to the character with the same code, so &H41 becomes "A" and
            ' &H0D a carriage return. No text encoding is applied.
            text.Append(ChrW(b))
        Next
        Return text.ToString
    End Function

    Private Sub DisableButtons()
        SetTransferButtons(False)
    End Sub

    Private Sub EnableButtons()
        SetTransferButtons(True)
    End Sub

    ''' <summary>
    ''' Enables or disables every button that starts a transfer.
    ''' </summary>
    Private Sub SetTransferButtons(ByVal Enabled As Boolean)
        ' The Scan buttons are not in this list, so polling can still be stopped while a transfer
        ' runs.
        For Each TransferButton As Button In New Button() {btnRead, btnDownloadSingle, btnDownloadAll, btnFindDevice, btn1, btn2, btn3, btn4, btn5, _
            btnCal0Min, btnCal0Mid, btnCal0Max, btnCal1Min, btnCal1Mid, btnCal1Max, btnCal2Min, btnCal2Mid, btnCal2Max, _
            btnCal3Min, btnCal3Mid, btnCal3Max, btnCal4Min, btnCal4Mid, btnCal4Max}
            TransferButton.Enabled = Enabled
        Next
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In the Finally block, the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
