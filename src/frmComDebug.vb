''' <summary>
''' A serial debug console showing traffic in four rich text boxes (hex, ASCII, test and radio),
''' each trimmed to its latest 200 lines. The user can queue raw strings through
''' frmMain.clsCommunications, and each send queues first, then calls StartTransmission. The form
''' shares frmMain's polling and SCP modem timers and the communications mode: loading stops
''' polling, choosing the Radio Data tab switches to LANTAVO mode, and leaving that tab or closing
''' the form returns to ControlCharacter mode.
''' </summary>
Public Class frmComDebug


    Dim LogSizeCounter As Integer = 0
    Dim LogSizeCounterHex As Integer = 0
    Dim LogSizeCounterTest As Integer = 0

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        rtxtHex.Clear()
        rtxtAscii.Clear()
        rtxtTest.Clear()
        rtxtRadio.Clear()
    End Sub


    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Try
            ' StartTransmission sits outside the Try, so it runs whether or not AddQ succeeded.
            frmMain.clsCommunications.AddQ(txtSerial.Text)
        Catch
            MsgBox("Error collecting configuration records.  Make sure a configuration file is loaded.", MsgBoxStyle.Exclamation, "Error")
        End Try

        frmMain.clsCommunications.StartTransmission()
    End Sub

    Private Sub btnSendRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendRadio.Click
        Try
            ' The line break is appended before queuing, so the radio box shows each send starting
            ' on a new line.
            rtxtRadio.Text = rtxtRadio.Text & vbCrLf
            frmMain.clsCommunications.AddQSCP(txtSerialRadio.Text)
        Catch ex As Exception
            MsgBox("Error Sending Radio Modem Data", MsgBoxStyle.Exclamation, "Error")
        End Try

        frmMain.clsCommunications.StartTransmission()
    End Sub

    Private Sub rtxtTest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtTest.TextChanged
        rtxtTest.ScrollToCaret()
        If rtxtTest.Lines.Length > 200 Then
            rtxtTest.Select(0, rtxtTest.GetFirstCharIndexFromLine(rtxtTest.Lines.Length - 200))
            rtxtTest.SelectedText = ""
            ' Moving the caret to the end lets the next ScrollToCaret keep the newest text in
            ' view.
            rtxtTest.SelectionStart = rtxtTest.TextLength
        End If
    End Sub

    Private Sub rtxtRadio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtRadio.TextChanged
        rtxtRadio.ScrollToCaret()
        If rtxtRadio.Lines.Length > 200 Then
            rtxtRadio.Select(0, rtxtRadio.GetFirstCharIndexFromLine(rtxtRadio.Lines.Length - 200))
            rtxtRadio.SelectedText = ""
            rtxtRadio.SelectionStart = rtxtRadio.TextLength
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Index 3 is the Radio Data tab because it is the fourth page added to TabControl1, so
        ' reordering the pages changes which tab enters LANTAVO mode. Polling stops before the mode
        ' switch so it does not run in LANTAVO mode.
        If TabControl1.SelectedIndex = 3 Then
            frmMain.tmrPolling.Enabled = False
            frmMain.clsCommunications.CommunicationsModeProperty = clsCommunications.CommunicationsMode.LANTAVO

            frmMain.tmrSCPmodem.Enabled = True
        Else
            ' Any tab other than Radio Data stops the modem timer and clears the pending
            ' transaction before returning to ControlCharacter mode. Polling is not turned back on
            ' here.
            frmMain.tmrSCPmodem.Enabled = False
            frmMain.clsCommunications.ResetTransaction()
            frmMain.clsCommunications.CommunicationsModeProperty = clsCommunications.CommunicationsMode.ControlCharacter
        End If

        ' Index 2 is the Test tab. Polling stops and every scan button reads "Scan" again.
        If TabControl1.SelectedIndex = 2 Then
            frmMain.StopPolling()
        End If
    End Sub

    Private Sub frmComDebug_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing repeats the non-radio tab branch, so the main form is never left in LANTAVO mode
        ' with the modem timer running.
        frmMain.clsCommunications.ResetTransaction()
        frmMain.tmrSCPmodem.Enabled = False
        frmMain.clsCommunications.CommunicationsModeProperty = clsCommunications.CommunicationsMode.ControlCharacter
    End Sub

    Private Sub frmComDebug_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call AddContextMenu()
        ' Polling stays off while the console is open; only the tab handler and frmMain can change
        ' it afterwards.
        frmMain.tmrPolling.Enabled = False
    End Sub


    Private Sub AddContextMenu()
        'NOTE: THE MENU ITEMS ON THE RADIO CONSOLE ARE DEFINED HERE
        Dim menuC As New ContextMenu
        Dim menuItem2CopySelected As New MenuItem("Copy Selected Text")
        ' The handlers take no parameters, which VB's relaxed delegate conversion accepts for
        ' AddressOf.
        AddHandler menuItem2CopySelected.Click, AddressOf menuItem2CopySelected_Click
        Dim menuItem4CopyAll As New MenuItem("Copy All")
        AddHandler menuItem4CopyAll.Click, AddressOf menuItem4CopyAll_Click
        menuC.MenuItems.Add(menuItem2CopySelected)
        menuC.MenuItems.Add(menuItem4CopyAll)
        ' The menu is attached only to the radio box; the other three keep their default
        ' behaviour.
        Me.rtxtRadio.ContextMenu = menuC
    End Sub
    Private Sub menuItem1Cut_Click()
        Me.rtxtRadio.Cut()
    End Sub
    Private Sub menuItem2CopySelected_Click()
        Me.rtxtRadio.Copy()
    End Sub
    Private Sub menuItem4CopyAll_Click()
        ' Copy only copies the current selection, so everything is selected first, and it stays
        ' selected afterwards.
        Me.rtxtRadio.SelectAll()
        Me.rtxtRadio.Copy()
    End Sub
    Private Sub menuItem3Paste_Click()
        Me.rtxtRadio.Paste()
    End Sub

    Private Sub rtxtAscii_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtAscii.TextChanged
        rtxtAscii.ScrollToCaret()
        If rtxtAscii.Lines.Length > 200 Then
            rtxtAscii.Select(0, rtxtAscii.GetFirstCharIndexFromLine(rtxtAscii.Lines.Length - 200))
            rtxtAscii.SelectedText = ""
            rtxtAscii.SelectionStart = rtxtAscii.TextLength
        End If
    End Sub

    Private Sub rtxtHex_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtHex.TextChanged
        rtxtHex.ScrollToCaret()
        If rtxtHex.Lines.Length > 200 Then
            rtxtHex.Select(0, rtxtHex.GetFirstCharIndexFromLine(rtxtHex.Lines.Length - 200))
            rtxtHex.SelectedText = ""
            rtxtHex.SelectionStart = rtxtHex.TextLength
        End If
    End Sub
End Class
