Imports VelviRix

Public Class CommunicationsTests
    ''' <summary>
    ''' Queues one Version command on frmMain's clsCommunications, starts it and collects what
    ''' ComMessage reports until the queue is finished or the port fails.
    ''' </summary>
    Private Shared Function SendVersion(ByVal comms As clsCommunications) As List(Of String)
        Dim messages As New List(Of String)
        ' A GoodWrite entry is recorded from tx, the bytes sent; every other kind is recorded from
        ' rx, so each entry reads as kind:text.
        Dim record As clsCommunications.ComMessageEventHandler =
            Sub(kind, rx, tx) messages.Add(kind.ToString() & ":" & Text.Encoding.ASCII.GetString(If(kind = clsCommunications.CommMessage.GoodWrite, tx, rx)))
        AddHandler comms.ComMessage, record
        Try
            comms.AddQ(clsCommand.Version)
            comms.StartTransmission()
            ' Either end marker stops the wait, so a failed open ends it as well as a finished
            ' queue does.
            Ui.WaitFor(Function() messages.Exists(Function(m) m.StartsWith("FinishedQueue") OrElse m.StartsWith("ErrorPort")))
        Finally
            RemoveHandler comms.ComMessage, record
        End Try
        Return messages
    End Function

    <Fact>
    Public Sub VersionCommandGoesOverTheLinkAndTheDeviceAnswers()
        Ui.Run(
            Sub()
                Dim messages = SendVersion(VelviRix.My.MyProject.Forms.frmMain.clsCommunications)
                Assert.Equal(New String() {"GoodWrite:" & ChrW(2) & "V" & vbCr, "GoodRead:1.00,3D100,VRX-0001" & vbCr, "FinishedQueue:" & ChrW(0)}, messages.ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub PortThatDoesNotExistRaisesErrorPort()
        Ui.Run(
            Sub()
                Dim comms = VelviRix.My.MyProject.Forms.frmMain.clsCommunications
                Dim linkPort As String = comms.serialPort.PortName
                comms.closeport()
                comms.serialPort.PortName = "/dev/ttyS9"
                Try
                    Assert.Contains("ErrorPort:" & ChrW(0), SendVersion(comms))
                Finally
                    ' The queue and the port name are restored because later tests share this
                    ' form's clsCommunications and need the link again.
                    comms.ClearQueue()
                    comms.serialPort.PortName = linkPort
                End Try
            End Sub)
    End Sub
End Class
