Imports System.Drawing

Public Class ConfigurationTests
    ''' <summary>
    ''' Resolves 3D100.cfg next to the VelviRix assembly, so the file must be copied to the build
    ''' output; DeviceTests reuses this path.
    ''' </summary>
    Friend Shared ReadOnly ShippedFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(VelviRix.frmMain).Assembly.Location), "3D100.cfg")

    Private Shared Function Names(ByVal tabs As TabControl) As String()
        Return tabs.TabPages.Cast(Of TabPage).Select(Function(page) page.Name).ToArray()
    End Function

    <Fact>
    Public Sub ShippedFileLaysOutSetupMonitorButtonsAndConfigTab()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                ' Loading the shipped file is expected to select TabSetup1 and lay out labels,
                ' controls, list items, monitor labels and buttons from its records.
                form.LoadConfigurationFile(ShippedFile)
                Assert.Same(form.TabSetup1, form.TabControl1.SelectedTab)
                Assert.Equal(New String() {"Device Address", "Gain", "Tag Name", "Output Mode"}, {form.lblSetup1.Text, form.lblSetup2.Text, form.lblSetup3.Text, form.lblSetup4.Text})
                Assert.Equal({form.ComboBox1, form.ComboBox2, form.ComboBox3, form.ComboBox4}, form.ConfigRecords.Take(4).Select(Function(record) record.ObjectCtrl))
                Assert.Equal(ComboBoxStyle.Simple, form.ComboBox1.DropDownStyle)
                Assert.Equal(ComboBoxStyle.DropDownList, form.ComboBox4.DropDownStyle)
                Assert.Equal(New String() {"Off", "Low", "High"}, form.ComboBox4.Items.Cast(Of String).ToArray())
                Assert.Contains("TabMonitor1", Names(form.TabControl1))
                Assert.Equal("Gain", form.LabelMonitor2.Text)
                Assert.Equal("Reset", form.btn1.Text)
                Assert.Equal("3D100", form.lblPCconfigVersion.Text)
                Assert.Equal("3D100.cfg", form.lblPCconfigVersionLoaded.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BadLineIsLoggedAndTheGoodRecordsStillLoad()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"Version,Broken", "1,1,Speed,0,I,0,100,3", "1,Speed without the rest", "2,2,Ratio,0,F,0,x,3", "152,Stop,STOP",
                                     "205,205,Unknown index,4,I,0,10,3", "5,5,Style one,1,I,0,10,3", "6,6,Flow,0,F,0,10,3", "200,200,4mA DAC,4,I,0,4095,4"})
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                form.txtErrorLog.Clear()
                ' Two bad lines still give exactly one message box, which Ui closes and counts.
                Assert.Equal(1, Ui.MessageBoxesClosedDuring(Sub() form.LoadConfigurationFile(file)))
                ' Each entry reads "Line n: text", with n counted from 1 over the file's lines and
                ' the header included.
                Assert.Equal(New String() {"Line 3: 1,Speed without the rest", "Line 4: 2,2,Ratio,0,F,0,x,3"}, form.txtErrorLog.Text.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
                ' A load that logged errors leaves the Errors tab selected.
                Assert.Same(form.TabErrors, form.TabControl1.SelectedTab)
                Assert.Equal("Speed", form.lblSetup1.Text)
                Assert.Equal("Stop", form.btn2.Text)
                ' The records that bind no control leave the others working.
                Assert.Equal("Flow", form.lblSetup6.Text)
                ' Focus in, a digit and focus out stand in for typing into the Flow box before the
                ' settings are saved and everything is downloaded.
                Ui.Raise(form.ComboBox6, "OnGotFocus", EventArgs.Empty)
                Ui.Raise(form.ComboBox6, "OnKeyPress", New KeyPressEventArgs("5"c))
                Ui.Raise(form.ComboBox6, "OnLostFocus", EventArgs.Empty)
                form.SaveUserSettings(file)
                ' Download All must finish without any message box, even with records in the file
                ' that bind no control.
                Assert.Equal(0, Ui.MessageBoxesClosedDuring(Sub() DeviceTests.ClickAndWait(form.btnDownloadAll)))
                ' Enter in a calibration box sends that one value; btnRead coming back enabled
                ' marks the send as done.
                Ui.Raise(form.NumericUpDown200, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.True(Ui.WaitFor(Function() form.btnRead.Enabled))
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub RangeCheckMarksAnOutOfRangeEntryAndTheKeyFilterRefusesALetter()
        Ui.Run(
            Sub()
                Dim form = Ui.Main
                form.LoadConfigurationFile(ShippedFile)
                ' 300 is above the 1 to 247 range of the first record, so losing focus paints the
                ' box red and sets the ErrorProvider text.
                form.ComboBox1.Text = "300"
                Ui.Raise(form.ComboBox1, "OnLostFocus", EventArgs.Empty)
                Assert.Equal(Color.Red, form.ComboBox1.BackColor)
                Assert.Equal("Number must be between 1 and 247", form.ErrorProvider1.GetError(form.ComboBox1))
                ' A lone dot is not a number, so the Gain box is marked red as well.
                form.ComboBox2.Text = "."
                Ui.Raise(form.ComboBox2, "OnLostFocus", EventArgs.Empty)
                Assert.Equal(Color.Red, form.ComboBox2.BackColor)
                ' Handled set to True shows the key filter swallowed the letter before the box
                ' could take it.
                Dim letter As New KeyPressEventArgs("a"c)
                Ui.Raise(form.ComboBox1, "OnKeyPress", letter)
                Assert.True(letter.Handled)
            End Sub)
    End Sub

    ''' <summary>
    ''' The selected tab's page is the one drawn, and no other.
    ''' </summary>
    Private Shared Sub AssertDrawn(ByVal page As TabPage)
        ' The tab control is taken from the page's parent, so the page must already be placed in a
        ' TabControl.
        Dim tabs = DirectCast(page.Parent, TabControl)
        Assert.Same(page, tabs.SelectedTab)
        ' Only the selected page may be Visible; a second visible page would mean two pages drawn
        ' at once.
        Assert.Equal({page.Name}, tabs.TabPages.Cast(Of TabPage).Where(Function(shown) shown.Visible).Select(Function(shown) shown.Name))
    End Sub

    <Fact>
    Public Sub SelectedTabsPageIsDrawnAfterTheViewMenuAndExitButtonsShowAndHideTabs()
        Dim file As String = IO.Path.GetTempFileName()
        ' A file whose only record is broken, used to bring up the Errors tab through a real load.
        IO.File.WriteAllLines(file, {"Version,Broken", "1,Speed without the rest"})
        Ui.Run(
            Sub()
                Dim form = DeviceTests.LoadShippedFile()
                form.CalibrationToolStripMenuItem.PerformClick()
                AssertDrawn(form.TabControl2.SelectedTab)
                form.ConfigInformationToolStripMenuItem.PerformClick()
                AssertDrawn(form.TabConfig)
                ' Exit removes TabConfig from TabControl1 altogether, and the menu item must add
                ' it back and draw it.
                form.btnConfigExit.PerformClick()
                Assert.DoesNotContain("TabConfig", Names(form.TabControl1))
                form.ConfigInformationToolStripMenuItem.PerformClick()
                AssertDrawn(form.TabConfig)
                form.LoadConfigurationFile(file)
                ' The log is cleared before the View menu reopens the Errors tab, which must still
                ' be the one drawn.
                form.btnClearErrors.PerformClick()
                form.ErrorLogToolStripMenuItem.PerformClick()
                AssertDrawn(form.TabErrors)
                ' A tab list serializes, and is set up again after deserializing.
                Dim control As New TabControl
                control.TabPages.Add("TabA", "A")
                Dim tabs As New VelviRix.clsTabs With {.TabControl = control}
                tabs.Initialize("TabA", True)
                Using stream As New IO.MemoryStream
                    Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                    formatter.Serialize(stream, tabs)
                    stream.Position = 0
                    ' After a BinaryFormatter round trip the TabControl is set again before
                    ' Initialize is called.
                    tabs = CType(formatter.Deserialize(stream), VelviRix.clsTabs)
                End Using
                tabs.TabControl = control
                ' Initialize returning False for TabA on the restored list shows its tab state
                ' came through serialization.
                Assert.False(tabs.Initialize("TabA", True))
            End Sub)
        IO.File.Delete(file)
    End Sub
End Class
