' Runs request-and-reply exchanges over a serial port. Messages are framed into byte arrays and
' queued, StartTransmission takes one into TXbuffer, and Send and SendRequest write it. A 40 ms
' timer then calls WaitingForReply, which collects reply bytes into CurrentTransaction and uses
' the communications mode to decide when the reply is complete or has timed out. Every outcome is
' reported through the ComMessage event, and a good reply resets the exchange and starts the next
' queued message, so one StartTransmission call works through the queue until it is empty or an
' error path ends the chain. CurrentTransaction is the single shared state: Send accepts a request
' only when its State is Idle, and ResetTransaction is what returns it there.
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Public Class clsCommunications
    ''' <summary>
    ''' Last message taken from the queue; a timed-out or CRC-failed request is resent from here
    ''' once, and a first byte of 0 is read as "no message".
    ''' </summary>
    Dim TXbuffer() As Byte

    'Commands and Queues
    Enum CommMessage
        GoodRead
        GoodWrite
        ErrorRead
        ErrorWrite
        ErrorPort
        ErrorTimeout
        ErrorBusy
        ErrorCRC
        ErrorHaltedCom
        FinishedQueue
        GoodReadLANTAVO
    End Enum
    Public Enum CommunicationsMode
        Modbus
        ControlCharacter
        TimeOut
        ReceiveLength
        Pause
        LANTAVO
    End Enum

    ''' <summary>
    ''' Sorted port names from FindComPorts; it starts as one Nothing entry, which the ComPort
    ''' getter reads as "no ports found".
    ''' </summary>
    Private ComPortList(0) As String
    Dim pCommunicationsMode As CommunicationsMode
    Private pTerminationChar As Byte
    ''' <summary>
    ''' One zero byte, passed as the RxMessage or TxMessage argument of ComMessage when there is no
    ''' data to report.
    ''' </summary>
    Private pEmptyByte(0) As Byte
    Dim TerminalMode As Boolean = False
    ''' <summary>
    ''' Polls for the reply and is enabled only while a written request awaits its reply;
    ''' ResetTransaction disables it.
    ''' </summary>
    Private WithEvents tmrCommunicationsMain As Timer = New Timer()
    Public Event ComMessage(ByVal MessageType As CommMessage, ByVal RxMessage() As Byte, ByVal TxMessage() As Byte)

    Public WithEvents serialPort As SerialPort = New SerialPort()


    ''' <summary>
    ''' State of the one exchange in progress. ResetTransaction clears its counters and buffers but
    ''' keeps ResponseTimeout, TurnaroundTimeout, ErrorCounter and SuccessCounter, so the timeouts
    ''' chosen by BaudRate and the retry count survive between messages.
    ''' </summary>
    Private Structure Comm_SerialTransaction
        Public State As Integer
        Public ErrorCounter As Long
        Public SuccessCounter As Long
        Public TransactionCounter As Long ' Total loops in the Port Communications routine.
        Public IdleCounter As Long ' Total no-com loops since the last active communicaitons were performed.
        Public TransactionCounter_Total As Long
        Public IdleCounter_Total As Long
        Public ResponseTimeout As Integer
        Public ResponseCounter As Integer
        Public TurnaroundTimeout As Integer
        Public TurnaroundCounter As Integer
        Public ErrorCode As Integer
        Public DoRequest As Integer
        ''' <summary>
        ''' Stays True until the first reply bytes arrive; until then Reply holds only the one-byte
        ''' placeholder from ResetTransaction, and the completion tests in WaitingForReply are
        ''' skipped.
        ''' </summary>
        Public bFirstReception As Boolean
        Public bPortValid As Boolean
        Public bIsErrorException As Boolean
        Public ErrorException As Exception
        Public Request() As Byte
        Public Reply() As Byte
    End Structure

    Private CurrentTransaction As Comm_SerialTransaction = Nothing

    Enum CommState As Integer
        Initial = 0
        Idle
        SendRequest
        WaitingForReply
        Processing
        ProcessingError
    End Enum

    Private MasterState As Integer

    ''' <summary>
    ''' Starts in ControlCharacter mode with CR (13) as terminator, the timer off, and a 2000 ms
    ''' response timeout that BaudRate may later replace.
    ''' </summary>
    Public Sub New()
        tmrCommunicationsMain.Interval = 40
        tmrCommunicationsMain.Enabled = False
        CommunicationsModeProperty = CommunicationsMode.ControlCharacter
        pTerminationChar = 13
        Try
            ' DataReceived is raised only once 1000 bytes are waiting; replies are read by polling
            ' in WaitingForReply instead.
            serialPort.ReceivedBytesThreshold = 1000
        Catch ex As NotImplementedException
            ' Mono has no ReceivedBytesThreshold and raises no DataReceived events anyway.
        End Try
        ResetTransaction()
        Me.CurrentTransaction.ResponseTimeout = 2000
        Me.CurrentTransaction.TurnaroundTimeout = 50
    End Sub

    ''' <summary>
    ''' Rebuilds ComPortList from the system's port names; with no ports the list is left unchanged
    ''' and a message box is shown.
    ''' </summary>
    Public Sub FindComPorts()
        Dim portlist(0) As String
        Dim finalportlist(0) As String

        Try
            For i As Integer = 0 To My.Computer.Ports.SerialPortNames.Count - 1
                ReDim Preserve portlist(i)
                portlist(i) = My.Computer.Ports.SerialPortNames(i)
            Next
            Array.Sort(portlist)

            ReDim finalportlist(portlist.GetUpperBound(0))
            Dim index As Integer = 0
            ' SerialPortNames was empty, so the loop never ran and the single slot is still
            ' Nothing; the throw jumps to the message box.
            If portlist(0) = Nothing Then
                Throw New Exception
            End If
            ' Plain string sorting puts COM10 before COM2, so names are regrouped by length 4, 5
            ' and 6: sorted {COM1, COM10, COM3} becomes {COM1, COM3, COM10}. Names of other
            ' lengths are not copied and leave Nothing entries at the end.
            If portlist.Length > 1 Then
                For j As Integer = 0 To 2
                    For i As Integer = 0 To portlist.GetUpperBound(0)
                        If portlist(i).Length = 4 + j Then
                            finalportlist(index) = portlist(i)
                            index += 1
                        End If
                    Next
                Next
                ComPortList = finalportlist
            Else
                ComPortList = portlist
            End If
        Catch ex As Exception
            MsgBox("No Com Ports Found!" & vbCrLf & vbCrLf & "This application uses a Serial Com Port to communicate with the device.  If this PC does not have a physical port, please connect a USB to Serial Port adapter.  Then, select the Serial Port adapter's com port number within the 'Com Setup' tab of this application.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The getter returns an empty string until a scan has found a port. The setter rescans and
    ''' ignores a name not in the list; for a known name it first closes an open port, because
    ''' SerialPort refuses a PortName change while the port is open.
    ''' </summary>
    Public Property ComPort() As String
        Get
            If ComPortList(0) Is Nothing Then
                Return ""
            Else
                Return Me.serialPort.PortName
            End If
        End Get
        Set(ByVal Value As String)
            FindComPorts()
            Dim index As Integer = Array.IndexOf(ComPortList, Value)
            If index < 0 Then
                Exit Property
            Else
                If serialPort.IsOpen = True Then
                    serialPort.Close()
                End If
                serialPort.PortName = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Value must be numeric text for CInt. Setting it closes the port, forces 8 data bits, no
    ''' parity and one stop bit, and picks the response timeout: 500 ms at 9600 and 100 ms at 19200,
    ''' 57600 and 115200. Other rates keep the previous timeout.
    ''' </summary>
    Public Property BaudRate() As String
        Get
            Return Me.serialPort.BaudRate
        End Get
        Set(ByVal value As String)
            With serialPort
                If .IsOpen Then .Close()
                .BaudRate = CInt(value)
                ' With 40 ms ticks and the counter checked before it grows, a 100 ms timeout is
                ' declared on the 4th silent tick (counter 120) and a 500 ms one on the 14th
                ' (counter 520).
                Select Case .BaudRate
                    Case 9600
                        Me.CurrentTransaction.ResponseTimeout = 500
                        Me.CurrentTransaction.TurnaroundTimeout = 50
                    Case 19200
                        Me.CurrentTransaction.ResponseTimeout = 100
                        Me.CurrentTransaction.TurnaroundTimeout = 50
                    Case 57600
                        Me.CurrentTransaction.ResponseTimeout = 100
                        Me.CurrentTransaction.TurnaroundTimeout = 50
                    Case 115200
                        Me.CurrentTransaction.ResponseTimeout = 100
                        Me.CurrentTransaction.TurnaroundTimeout = 50
                End Select
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One
            End With
        End Set
    End Property

    Public ReadOnly Property GetComPortList() As String()
        Get
            FindComPorts()
            Return Me.ComPortList
        End Get
    End Property

    ''' <summary>
    ''' Accepts anything convertible to Integer; the values follow the enum order, Modbus = 0
    ''' through LANTAVO = 5.
    ''' </summary>
    Public Property CommunicationsModeProperty() As Object
        Get
            Return pCommunicationsMode
        End Get
        Set(ByVal value As Object)
            ' The integer is stored without a range check; a value outside the enum matches no
            ' case in WaitingForReply, so such an exchange ends only through the timeout path.
            pCommunicationsMode = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' In ControlCharacter mode, this byte anywhere in the reply ends reception; CByte rejects
    ''' values outside 0 to 255.
    ''' </summary>
    Public Property TerminationCharacter() As Object
        Get
            Return pTerminationChar
        End Get
        Set(ByVal value As Object)
            pTerminationChar = CByte(value)
        End Set
    End Property

    Public Property ReceivedBytesThreshold() As Object
        Get
            Return serialPort.ReceivedBytesThreshold
        End Get
        Set(ByVal value As Object)
            serialPort.ReceivedBytesThreshold = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' Opens the port if needed; on failure it raises ErrorPort itself, so callers only need the
    ''' Boolean.
    ''' </summary>
    Public Function openport() As Boolean
        Try
            If Me.serialPort.IsOpen = False Then Me.serialPort.Open()
            Me.CurrentTransaction.bPortValid = True
            Return True
        Catch ex As Exception
            RaiseEvent ComMessage(CommMessage.ErrorPort, pEmptyByte, pEmptyByte)
            Me.CurrentTransaction.bPortValid = False
            Me.CurrentTransaction.bIsErrorException = True
            Return False
        End Try
    End Function

    Public Sub closeport()
        If (Me.serialPort.IsOpen) Then
            Me.serialPort.Close()
        End If
    End Sub

    ''' <summary>
    ''' Pumps window messages until the current exchange is back to Idle, which lets timer ticks
    ''' finish it. It then sends the next queued message or, when ReadQ returns its empty marker,
    ''' raises FinishedQueue.
    ''' </summary>
    Public Sub StartTransmission()
        While Me.CurrentTransaction.State <> CommState.Idle
            Application.DoEvents()
        End While
        TXbuffer = ReadQ()
        ' Only the first byte is tested, because ReadQ's empty marker is a single 0; a message
        ' starting with byte 0 is treated the same way.
        If TXbuffer(0) <> Nothing Then
            Send(TXbuffer)
        Else
            RaiseEvent ComMessage(CommMessage.FinishedQueue, pEmptyByte, pEmptyByte)
        End If
    End Sub

    ''' <summary>
    ''' Returns False when an exchange is active. True only means SendRequest ran; open or write
    ''' failures arrive as ComMessage events and leave the state Idle.
    ''' </summary>
    Public Function Send(ByVal bytes() As Byte) As Boolean
        If Me.CurrentTransaction.State <> CommState.Idle Then Return False
        Me.CurrentTransaction.State = CommState.SendRequest
        Me.CurrentTransaction.Request = bytes
        Me.CurrentTransaction.DoRequest = 1
        SendRequest()
        Return True
    End Function

    Private Sub tmrCommunicationsMain_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrCommunicationsMain.Tick
        Me.WaitingForReply()
    End Sub

    Public Sub SendRequest()
        Me.CurrentTransaction.TransactionCounter = 0
        If Not openport() Then
            ResetTransaction() : Return
        End If
        Try
            ' Clearing the input buffer stops bytes left from an earlier exchange from being taken
            ' as this reply.
            serialPort.DiscardOutBuffer()
            ' In LANTAVO mode the input buffer is kept, so bytes that arrived before the write still
            ' count as reply.
            If pCommunicationsMode <> CommunicationsMode.LANTAVO Then
                serialPort.DiscardInBuffer()
            End If
            serialPort.Write(Me.CurrentTransaction.Request, 0, Me.CurrentTransaction.Request.Length)
            RaiseEvent ComMessage(CommMessage.GoodWrite, pEmptyByte, Me.CurrentTransaction.Request)
            Me.CurrentTransaction.DoRequest = 0
            Me.CurrentTransaction.bFirstReception = True
            Me.CurrentTransaction.State = CommState.WaitingForReply
            Me.tmrCommunicationsMain.Enabled = True
        Catch ex As Exception
            RaiseEvent ComMessage(CommMessage.ErrorWrite, pEmptyByte, Me.CurrentTransaction.Request)
            ResetTransaction()
            Exit Sub
        End Try

        Me.CurrentTransaction.ResponseCounter = 0
        Me.CurrentTransaction.TransactionCounter += 1
    End Sub

    ''' <summary>
    ''' Runs once per timer tick. It appends any waiting bytes to Reply, then works in order:
    ''' timeout check, completion test (which overrides the timeout), success handling, error
    ''' handling, and finally the counter updates.
    ''' </summary>
    Public Sub WaitingForReply()
        Dim bytesread As Integer
        Dim iBytesInBuffer As Integer = 0
        Try
            iBytesInBuffer = serialPort.BytesToRead
        Catch e As Exception
        End Try

        ' 1: Read Com-Port to Buffer
        '--------------------------------
        If iBytesInBuffer > 0 Then
            Dim ReadBuffer(iBytesInBuffer - 1) As Byte
            bytesread = serialPort.Read(ReadBuffer, 0, iBytesInBuffer)   ' Read all available bytes.
            ' Read Reply to Actual Reply Buffer
            Dim steprx As Integer = Me.CurrentTransaction.Reply.Length
            If Me.CurrentTransaction.bFirstReception Then
                steprx = 0                                         ' First time? Then copy all received bytes.
                Me.CurrentTransaction.bFirstReception = False      ' False from now on.
            End If
            Array.Resize(Me.CurrentTransaction.Reply, (steprx + bytesread))
            Array.Copy(ReadBuffer, 0, Me.CurrentTransaction.Reply, steprx, bytesread)
            ' The timeout is therefore counted from the last arrival, not from the write.
            Me.CurrentTransaction.ResponseCounter = 0
        End If

        ' 2: Timeout Error
        ' --------------------------------
        If Me.CurrentTransaction.ResponseTimeout <= Me.CurrentTransaction.ResponseCounter Then
            Me.CurrentTransaction.State = CommState.ProcessingError
        End If

        ' 3: Finished Reception (Overrides an error)
        ' --------------------------------
        If Not Me.CurrentTransaction.bFirstReception Then
            ' Each test runs on the whole accumulated reply every tick. ReceiveLength accepts
            ' whatever has arrived, TimeOut waits out the silence period, and LANTAVO completes on
            ' any tick that read bytes.
            Select Case pCommunicationsMode
                Case CommunicationsMode.Modbus
                    ' Because Reply grows from index 0, its last two bytes are checked as the CRC
                    ' of everything before them.
                    If CheckArrayForCRC(Me.CurrentTransaction.Reply, Me.CurrentTransaction.Reply.Length, 0) Then
                        Me.CurrentTransaction.State = CommState.Processing
                    End If
                Case CommunicationsMode.ControlCharacter
                    If Array.IndexOf(Me.CurrentTransaction.Reply, pTerminationChar) >= 0 Then
                        Me.CurrentTransaction.State = CommState.Processing
                    End If
                Case CommunicationsMode.TimeOut
                    If Me.CurrentTransaction.ResponseTimeout <= Me.CurrentTransaction.ResponseCounter Then
                        Me.CurrentTransaction.State = CommState.Processing
                    End If
                Case CommunicationsMode.ReceiveLength
                    Me.CurrentTransaction.State = CommState.Processing
                Case CommunicationsMode.LANTAVO
                    If bytesread > 0 Then
                        Me.CurrentTransaction.State = CommState.Processing
                    End If
            End Select
        End If

        ' 4: Process Error (Timeout or Echo mismatch)
        ' --------------------------------
        If Me.CurrentTransaction.State = CommState.Processing Then
            If pCommunicationsMode = CommunicationsMode.LANTAVO Then
                RaiseEvent ComMessage(CommMessage.GoodReadLANTAVO, Me.CurrentTransaction.Reply, Me.CurrentTransaction.Request)
            Else
                RaiseEvent ComMessage(CommMessage.GoodRead, Me.CurrentTransaction.Reply, Me.CurrentTransaction.Request)
            End If
            Me.CurrentTransaction.SuccessCounter += 1
            ' ResetTransaction must come before StartTransmission: it sets Idle, which
            ' StartTransmission's wait loop needs, and it stops the timer before the next request
            ' rearms it.
            Me.ResetTransaction()
            Me.CurrentTransaction.ErrorCounter = 0
            Me.StartTransmission()
        End If

        If Me.CurrentTransaction.State = CommState.ProcessingError Then
            If TerminalMode Then
                RaiseEvent ComMessage(CommMessage.ErrorTimeout, pEmptyByte, pEmptyByte)
                ResetTransaction()
                RaiseEvent ComMessage(CommMessage.ErrorHaltedCom, Me.CurrentTransaction.Reply, pEmptyByte)
                Me.CurrentTransaction.ErrorCounter = 0
            Else
                ' In LANTAVO mode a timeout just resets. There is no event, no retry and no next
                ' command.
                If pCommunicationsMode = CommunicationsMode.LANTAVO Then
                    ResetTransaction()
                Else
                    ' Modbus bytes that arrived but never formed a valid CRC are reported as
                    ' ErrorCRC with the partial reply; no bytes at all gives ErrorTimeout.
                    If (pCommunicationsMode = CommunicationsMode.Modbus And Not Me.CurrentTransaction.bFirstReception) Then
                        RaiseEvent ComMessage(CommMessage.ErrorCRC, Me.CurrentTransaction.Reply, Me.CurrentTransaction.Request)
                    Else
                        RaiseEvent ComMessage(CommMessage.ErrorTimeout, pEmptyByte, pEmptyByte)
                    End If
                    ' ErrorCounter survives ResetTransaction. The first failure resends TXbuffer
                    ' once; a second consecutive failure raises ErrorHaltedCom with the fresh
                    ' one-byte placeholder as Reply, shows a message box, and starts nothing more,
                    ' so the rest of the queue stays queued.
                    Me.CurrentTransaction.ErrorCounter += 1
                    Me.ResetTransaction()
                    If CurrentTransaction.ErrorCounter > 1 Then
                        RaiseEvent ComMessage(CommMessage.ErrorHaltedCom, Me.CurrentTransaction.Reply, pEmptyByte)
                        MsgBox("Communications Timeout.  Please check com port settings and connections.", MsgBoxStyle.Critical, "Communication Error")
                        Me.CurrentTransaction.ErrorCounter = 0
                    Else
                        ' This Send is accepted because ResetTransaction has just set the state to
                        ' Idle.
                        If Not (TXbuffer(0) = Nothing) Then Me.Send(TXbuffer)
                    End If
                End If
            End If
        End If
        ' These run after any reset or new request made earlier in this tick, so a request started
        ' above begins with ResponseCounter at 40 rather than 0.
        Me.CurrentTransaction.ResponseCounter += tmrCommunicationsMain.Interval
        Me.CurrentTransaction.TransactionCounter += 1
    End Sub

    Public Sub ResetTransaction()
        tmrCommunicationsMain.Enabled = False
        Me.CurrentTransaction.IdleCounter = 0
        Me.CurrentTransaction.TransactionCounter = 0
        Me.CurrentTransaction.ResponseCounter = 0
        Me.CurrentTransaction.TurnaroundCounter = 0
        Me.CurrentTransaction.DoRequest = 0
        ReDim Me.CurrentTransaction.Reply(0)
        ReDim Me.CurrentTransaction.Request(0)
        Me.CurrentTransaction.State = CommState.Idle
    End Sub

    ''' <summary>
    ''' True when the two bytes at the end of the first Length bytes hold the Modbus CRC-16 (low
    ''' byte first) of the bytes before them, counted from Start.
    ''' </summary>
    Public Function CheckArrayForCRC(ByVal Data() As Byte, ByVal Length As Integer, ByVal Start As Integer) As Boolean
        ' Fewer than two bytes cannot hold a CRC. With exactly two bytes the loop is empty, so
        ' only the pair FF FF passes.
        If Length - Start < 2 Then Return False
        Dim crc As Integer = &HFFFF
        ' Example with Length 8 and Start 0: bytes 0 to 5 feed the CRC, which is compared with
        ' byte 6 (low) and byte 7 (high). &HA001 is the Modbus polynomial in the bit-reversed form
        ' used when processing the least significant bit first.
        For i As Integer = Start To Length - 3
            crc = crc Xor Data(i)
            For bit As Integer = 1 To 8
                If (crc And 1) = 1 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return Data(Length - 2) = (crc And &HFF) And Data(Length - 1) = (crc >> 8)
    End Function

    '"Messaging"
    Public Delegate Sub delegateDataRX(ByVal RxMessageType As CommMessage, ByVal RxMessage() As Byte)

    Public Sub DataRX(ByVal RxMessageType As CommMessage, ByVal RxMessage() As Byte)
        RaiseEvent ComMessage(RxMessageType, RxMessage, pEmptyByte)
    End Sub


    '---------------------------------------------------------------------------------
    ' Mini-Class for creating and standardizing the sensor serial command protocols.
    Dim SerialQ As New Queue

    ''' <summary>
    ''' Returns Byte() messages in enqueue order; when the queue is empty it returns a single zero
    ''' byte, the marker tested by StartTransmission and the retry path.
    ''' </summary>
    Public Function ReadQ() As Byte()
        If SerialQ.Count = 0 Then Return New Byte(0) {}
        Return CType(SerialQ.Dequeue, Byte())
    End Function

    ''' <summary>
    ''' Leaves TXbuffer untouched, so a pending retry can still resend the message already taken.
    ''' </summary>
    Public Sub ClearQueue()
        SerialQ.Clear()
    End Sub

    Public Function IsQueueEmpty() As Boolean
        Return SerialQ.Count = 0
    End Function

    Public Function QueueContents() As Integer
        Return SerialQ.Count
    End Function

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Command">The Serial Command (Byte). No parameter needed.</param>
    Public Sub AddQ(ByVal Command As Byte)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Try
            If pCommunicationsMode <> CommunicationsMode.ReceiveLength Then
                CommandStream.WriteByte(2) ' 0x02 STX indicates start of command.
            End If
            CommandStream.WriteByte(Command)
            If pCommunicationsMode <> CommunicationsMode.ReceiveLength Then
                CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.
            End If
            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Command">The Serial Command (Byte).</param>
    ''' <param name="Data">The data (String).</param>
    Public Sub AddQ(ByVal Command As Byte, ByVal Data As String)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Dim StringBytes As Byte() = (New UTF8Encoding()).GetBytes(Data)
        Try
            CommandStream.WriteByte(2) ' 0x02 STX indicates start of command.
            CommandStream.WriteByte(Command)
            CommandStream.Write(StringBytes, 0, StringBytes.Length)
            CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.

            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Command">The Serial Command (Byte).</param>
    ''' <param name="Data">The data (Byte array).</param>
    Public Sub AddQ(ByVal Command As Byte, ByVal Data() As Byte)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Try
            CommandStream.WriteByte(2) ' 0x02 STX indicates start of command.
            CommandStream.WriteByte(Command)
            CommandStream.Write(Data, 0, Data.Length)
            CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.
            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Data">The data (String).</param>
    Public Sub AddQ(ByVal Data As String)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Dim StringBytes As Byte() = (New UTF8Encoding()).GetBytes(Data)
        Try
            CommandStream.WriteByte(2) ' 0x02 STX indicates start of command.
            CommandStream.Write(StringBytes, 0, StringBytes.Length)
            CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.

            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Data">The data (String).</param>
    Public Sub AddQTerminal(ByVal Data As String)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Dim StringBytes As Byte() = (New System.Text.UTF8Encoding()).GetBytes(Data)
        Try
            CommandStream.Write(StringBytes, 0, StringBytes.Length)
            CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.

            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

    '''<summary>Add command to SerialQ.</summary>
    ''' <param name="Data">The data (String).</param>
    Public Sub AddQSCP(ByVal Data As String)
        Dim CommandStream As MemoryStream = New MemoryStream()
        Dim StringBytes As Byte() = (New System.Text.UTF8Encoding()).GetBytes(Data)
        Try
            CommandStream.Write(StringBytes, 0, StringBytes.Length)
            CommandStream.WriteByte(13) ' 13 (CR) indicates end of command.

            SerialQ.Enqueue(CommandStream.ToArray())
        Finally
            CommandStream.Close()
        End Try
    End Sub

End Class
