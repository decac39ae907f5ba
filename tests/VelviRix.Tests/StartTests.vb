''' <summary>
''' Checks the main form's startup state on the shared UI thread through Ui.Run: which tab pages it
''' first shows, that the port list matches the machine's serial ports, and that a refresh keeps the
''' chosen port.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsStartupAndComSetupWithTheMachinesPorts()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                ' TabsAtStart was captured when the form was first shown, so the other test's tab
                ' change cannot affect this check.
                Assert.Equal(New String() {"TabStartup", "TabComSetup"}, Ui.TabsAtStart)
                Assert.True(Ui.WaitFor(Function() form.cboComPort.Items.Count > 0))
                Assert.Equal(IO.Ports.SerialPort.GetPortNames(), form.cboComPort.Items.Cast(Of String).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub RefreshComListKeepsTheChosenPort()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                Assert.True(Ui.WaitFor(Function() form.cboComPort.Items.Count > 0))
                VelviRix.My.MySettings.Default.ComPort = ""
                form.TabControl1.SelectedTab = form.TabComSetup
                form.cboComPort.SelectedItem = "/dev/ttyS0"
                form.btnRefresh.PerformClick()
                Assert.Equal("/dev/ttyS0", form.cboComPort.Text)
            End Sub)
    End Sub
End Class
