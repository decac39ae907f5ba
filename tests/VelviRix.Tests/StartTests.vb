Public Class StartTests
    <Fact>
    Public Sub StartShowsStartupAndComSetupWithTheMachinesPorts()
        Ui.Run(
            Sub()
                Dim form = VelviRix.My.MyProject.Forms.frmMain
                Assert.Equal(New String() {"TabStartup", "TabComSetup"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Name).ToArray())
                Assert.True(Ui.WaitFor(Function() form.cboComPort.Items.Count > 0))
                Assert.Equal(IO.Ports.SerialPort.GetPortNames(), form.cboComPort.Items.Cast(Of String).ToArray())
            End Sub)
    End Sub
End Class
