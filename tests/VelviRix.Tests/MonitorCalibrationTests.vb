Imports System.Drawing

''' <summary>
''' Monitor scanning, calibration, user settings files and Clear All Data, against the stand-in
''' device.
''' </summary>
Public Class MonitorCalibrationTests
    <Fact>
    Public Sub ScanShowsTheDownloadedValueAndChangingTabsStopsIt()
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.ComboBox2.Text = "6.25"
                DeviceTests.ClickAndWait(form.btnDownloadAll)
                form.TabControl1.SelectedTab = form.TabMonitor1
                form.btnScan.PerformClick()
                ' One press of btnScan turns both scan buttons to Stop.
                Assert.Equal({"Stop", "Stop"}, {form.btnScan.Text, form.btnScan2.Text})
                Assert.True(Ui.WaitFor(Function() form.lblMonitor2.Text = "6.25"))
                ' Leaving the monitor tab must stop the polling timer and set both buttons back to
                ' Scan.
                form.TabControl1.SelectedTab = form.TabSetup1
                Assert.False(form.tmrPolling.Enabled)
                Assert.Equal({"Scan", "Scan"}, {form.btnScan.Text, form.btnScan2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Monitor3ScanShowsTheDeviceValueAndStopsOnTheSecondPress()
        Dim file As String = IO.Path.GetTempFileName()
        ' The three-field 119 record puts Device Address on lblMonitor19, so the scan must show
        ' the 31 downloaded earlier from ComboBox1.
        IO.File.WriteAllLines(file, {"Version,M3", "119,1,Device Address"})
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.ComboBox1.Text = "31"
                DeviceTests.ClickAndWait(form.btnDownloadAll)
                form.LoadConfigurationFile(file)
                form.TabControl1.SelectedTab = form.TabMonitor3
                form.btnScan3.PerformClick()
                Assert.Equal("Stop", form.btnScan3.Text)
                Assert.True(Ui.WaitFor(Function() form.lblMonitor19.Text = "31"))
                ' A second press of the same button stops polling and turns it back to Scan.
                form.btnScan3.PerformClick()
                Assert.False(form.tmrPolling.Enabled)
                Assert.Equal("Scan", form.btnScan3.Text)
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub Cal2RecordsOpenWithoutAMessageAndDownloadAllSendsThem()
        Dim file As String = IO.Path.GetTempFileName()
        ' Records 220 to 222 build Cal2, and record 222's 4 and 20 become its box's Minimum and
        ' Maximum.
        IO.File.WriteAllLines(file, {"Version,C2", "220,220,4mA DAC,4,I,0,4095,4", "221,221,20mA DAC,4,I,0,4095,4", "222,222,Output 2 (mA),3,I,4,20,2", "230,230,4mA DAC,4,I,0,4095,4"})
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                Assert.Equal(0, Ui.MessageBoxesClosedDuring(Sub() form.LoadConfigurationFile(file)))
                ' ConfigRecords counts records from 0 without the Version header, so index 3 is
                ' the 230 record on the fourth line.
                Assert.Same(form.NumericUpDown230, form.ConfigRecords(3).ObjectCtrl)
                form.CalibrationToolStripMenuItem.PerformClick()
                Assert.Contains(form.Cal2, form.TabControl2.TabPages.Cast(Of TabPage))
                Assert.Equal({4D, 20D}, {form.NumericUpDown222.Minimum, form.NumericUpDown222.Maximum})
                ' 17 is downloaded, the box is set to its minimum 4, and Read must bring 17 back
                ' from the device.
                form.NumericUpDown222.Value = 17
                DeviceTests.ClickAndWait(form.btnDownloadAll)
                form.NumericUpDown222.Value = 4
                DeviceTests.ClickAndWait(form.btnRead)
                Assert.Equal(17D, form.NumericUpDown222.Value)
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub CalibrationShowsItsTabsAndOutputMaxSendsTheMaximum()
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                ' The Calibration menu selects TabCalibration and adds the Cal1 page to
                ' TabControl2.
                form.CalibrationToolStripMenuItem.PerformClick()
                Assert.Same(form.TabCalibration, form.TabControl1.SelectedTab)
                Assert.Contains(form.Cal1, form.TabControl2.TabPages.Cast(Of TabPage))
                form.TabControl2.SelectedTab = form.Cal0
                ' Output Max on Cal0 sends the maximum, so reading back into a box set to 4 must
                ' give 20.
                DeviceTests.ClickAndWait(form.btnCal0Max)
                form.NumericUpDown202.Value = 4
                DeviceTests.ClickAndWait(form.btnRead)
                Assert.Equal(20D, form.NumericUpDown202.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub EnterInACalibrationBoxSendsItAndADigitMarksItUnsent()
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.CalibrationToolStripMenuItem.PerformClick()
                form.TabControl2.SelectedTab = form.Cal1
                form.NumericUpDown210.Value = 812
                Dim enter As New KeyPressEventArgs(ChrW(13))
                ' Enter is consumed, sends the value and marks the box white once btnRead is
                ' enabled again.
                Ui.Raise(form.NumericUpDown210, "OnKeyPress", enter)
                Assert.True(enter.Handled)
                Assert.True(Ui.WaitFor(Function() form.btnRead.Enabled))
                Assert.Equal(Color.White, form.NumericUpDown210.BackColor)
                form.NumericUpDown210.Value = 0
                DeviceTests.ClickAndWait(form.btnRead)
                Assert.Equal(812D, form.NumericUpDown210.Value)
                ' Typing a digit afterwards marks the box yellow, meaning its value has not been
                ' sent.
                Ui.Raise(form.NumericUpDown210, "OnKeyPress", New KeyPressEventArgs("5"c))
                Assert.Equal(Color.Yellow, form.NumericUpDown210.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearAllDataEmptiesTheControlsAndMonitorLabels()
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.ComboBox1.Text = "9"
                form.ComboBox4.SelectedItem = "High"
                form.NumericUpDown211.Value = 77
                form.lblMonitor1.Text = "9"
                ' Clear All Data empties combo text, unselects the list box, sets each
                ' NumericUpDown to its Minimum and resets monitor labels to "0.0".
                form.mnuClearAllData.PerformClick()
                Assert.Equal({"", ""}, {form.ComboBox1.Text, form.ComboBox4.Text})
                Assert.Equal(-1, form.ComboBox4.SelectedIndex)
                Assert.Equal(form.NumericUpDown211.Minimum, form.NumericUpDown211.Value)
                Assert.Equal("0.0", form.lblMonitor1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub UserSettingsSavedThenClearedThenOpenedComeBack()
        Dim file As String = IO.Path.GetTempFileName()
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.ComboBox2.Text = "4.5"
                form.ComboBox3.Text = "Tank 7"
                form.ComboBox4.SelectedItem = "Off"
                form.NumericUpDown201.Value = 2048
                ' Settings are saved, wiped by Clear All Data and opened again, so matching values
                ' can only come from the file.
                form.SaveUserSettings(file)
                form.mnuClearAllData.PerformClick()
                form.OpenUserSettings(file)
                Assert.Equal({"4.5", "Tank 7", "Off"}, {form.ComboBox2.Text, form.ComboBox3.Text, form.ComboBox4.Text})
                Assert.Equal(2048D, form.NumericUpDown201.Value)
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub UserSettingsLineForAnUnknownParameterIsLogged()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"2,1.5", "99,5"})
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.txtErrorLog.Clear()
                form.OpenUserSettings(file)
                Assert.Equal("1.5", form.ComboBox2.Text)
                Assert.Equal("Line 2: 99,5", form.txtErrorLog.Text.TrimEnd())
                ' The Errors tab must be among the pages; the test does not require it to be
                ' selected.
                Assert.Contains(form.TabErrors, form.TabControl1.TabPages.Cast(Of TabPage))
            End Sub)
        IO.File.Delete(file)
    End Sub
End Class
