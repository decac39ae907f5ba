Imports VelviRix

''' <summary>
''' The device jobs, through the program's own buttons and menus, against the stand-in device.
''' </summary>
Public Class DeviceTests
    ''' <summary>
    ''' Clicks a button of the main form and pumps messages until the transfer it starts is over.
    ''' </summary>
    Friend Shared Sub ClickAndWait(ByVal target As Button)
        target.PerformClick()
        ' A transfer counts as over only when btnRead is enabled again and the progress bar is
        ' hidden; a False from WaitFor fails the test.
        Assert.True(Ui.WaitFor(Function() Ui.Main.btnRead.Enabled And Not Ui.Main.ProgressBar1.Visible))
    End Sub

    ''' <summary>
    ''' Opens Com Debug from the Tools menu, runs the test with it and closes it again.
    ''' </summary>
    Private Shared Sub WithComDebug(ByVal test As Action(Of frmComDebug))
        Ui.Main.ComDebugToolStripMenuItem.PerformClick()
        ' Single throws unless exactly one frmComDebug is open, so a debug window left open
        ' elsewhere would fail here.
        Dim debug = Application.OpenForms.OfType(Of frmComDebug).Single()
        Try
            test(debug)
        Finally
            ' Closing in Finally keeps a failed test from leaving the window open for the next
            ' Single.
            debug.Close()
        End Try
    End Sub

    Friend Shared Function LoadShippedFile() As frmMain
        Ui.Main.LoadConfigurationFile(ConfigurationTests.ShippedFile)
        Return Ui.Main
    End Function

    <Fact>
    Public Sub FindDeviceFillsTheDeviceLabelsAndLoadsItsConfiguration()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                form.lblPCconfigVersionLoaded.Text = ""
                form.TabControl1.SelectedTab = form.TabStartup
                ClickAndWait(form.btnFindDevice)
                Assert.Equal({"1.00", "3D100", "VRX-0001"}, {form.lblDeviceSoftwareVersion.Text, form.lblDeviceConfigVersion.Text, form.lblDeviceID.Text})
                Assert.Equal("3D100.cfg", form.lblPCconfigVersionLoaded.Text)
                Assert.Same(form.TabSetup1, form.TabControl1.SelectedTab)
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadAllThenReadAllBringsTheValuesBack()
        Ui.Run(
            Sub()
                Dim form = LoadShippedFile()
                Dim boxes() As ComboBox = {form.ComboBox1, form.ComboBox2, form.ComboBox3, form.ComboBox4}
                ' One value per kind of control: two typed numbers, free text, a list choice and a
                ' NumericUpDown.
                form.ComboBox1.Text = "17"
                form.ComboBox2.Text = "2.5"
                form.ComboBox3.Text = "Pump A"
                form.ComboBox4.SelectedItem = "Low"
                form.NumericUpDown201.Value = 3000
                ClickAndWait(form.btnDownloadAll)
                For Each box In boxes
                    box.Text = ""
                Next
                form.NumericUpDown201.Value = 0
                ClickAndWait(form.btnRead)
                Assert.Equal({"17", "2.5", "Pump A", "Low"}, boxes.Select(Function(box) box.Text).ToArray())
                Assert.Equal(3000D, form.NumericUpDown201.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadSingleStoresTheTypedValue()
        Ui.Run(
            Sub()
                Dim form = LoadShippedFile()
                form.TabControl1.SelectedTab = form.TabSetup1
                ' Focus in, a text change and focus out stand in for typing, and Download Single
                ' is then expected to send the value for the selected setup tab.
                Ui.Raise(form.ComboBox1, "OnGotFocus", EventArgs.Empty)
                form.ComboBox1.Text = "42"
                Ui.Raise(form.ComboBox1, "OnLostFocus", EventArgs.Empty)
                ClickAndWait(form.btnDownloadSingle)
                form.ComboBox1.Text = ""
                ClickAndWait(form.btnRead)
                Assert.Equal("42", form.ComboBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConfiguredButtonSendsItsConfigCommand()
        Ui.Run(
            Sub()
                Dim form = LoadShippedFile()
                WithComDebug(
                    Sub(debug)
                        ClickAndWait(form.btn1)
                        Assert.Equal({ChrW(2) & "CRESET", "OK"}, debug.rtxtAscii.Lines.Where(Function(line) line <> "").ToArray())
                        ' The hex view must show the same frame byte for byte, ending with the
                        ' carriage return that closes every frame.
                        Assert.Contains("02 43 52 45 53 45 54 0D", debug.rtxtHex.Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub ComDebugTestAndRadioTabsShowTheDevicesAnswers()
        Ui.Run(
            Sub()
                WithComDebug(
                    Sub(debug)
                        debug.TabControl1.SelectedTab = debug.Test
                        debug.txtSerial.Text = "CPING"
                        debug.btnSend.PerformClick()
                        Assert.True(Ui.WaitFor(Function() debug.rtxtTest.Text.Contains("OK")))
                        ' Index 3 selects the radio page by position rather than by name.
                        debug.TabControl1.SelectedIndex = 3
                        debug.txtSerialRadio.Text = "hello radio"
                        debug.btnSendRadio.PerformClick()
                        Assert.True(Ui.WaitFor(Function() debug.rtxtRadio.Text.Contains("hello radio")))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub PortThatDoesNotExistIsLoggedAndTheButtonsStayEnabled()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                Dim linkPort As String = form.clsCommunications.serialPort.PortName
                ' The port is closed first because a SerialPort's name cannot be changed while it
                ' is open.
                form.clsCommunications.closeport()
                form.clsCommunications.serialPort.PortName = "/dev/ttyS9"
                Try
                    form.TabControl1.SelectedTab = form.TabStartup
                    ClickAndWait(form.btnFindDevice)
                    ' The failure is expected in the error log under the missing port's name, with
                    ' the Errors tab selected and the button left usable.
                    Assert.Contains("/dev/ttyS9", form.txtErrorLog.Text)
                    Assert.Same(form.TabErrors, form.TabControl1.SelectedTab)
                    Assert.True(form.btnFindDevice.Enabled)
                Finally
                    ' Only the name is restored; the port stays closed until the next transfer
                    ' opens it.
                    form.clsCommunications.serialPort.PortName = linkPort
                End Try
            End Sub)
    End Sub
End Class
