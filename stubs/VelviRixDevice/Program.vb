' A stand-in for the device that VelviRix configures, not the device itself. It opens its end of
' the stand-in link and answers the protocol of shared/DESIGN.md from its own parameter store,
' printing each frame it handles and its answer.
' Usage: VelviRixDevice <link end> <flash file> [software version] [config version] [device ID]
Imports System.Collections.Generic
Imports System.IO
Imports System.IO.Ports
Imports System.Text

Module Program
    ReadOnly Store As New Dictionary(Of String, String)
    Dim FlashFile As String

    Sub Main(ByVal args() As String)
        FlashFile = args(1)
        Dim identity As String = String.Join(",", If(args.Length > 2, args(2), "1.00"), If(args.Length > 3, args(3), "3D100"), If(args.Length > 4, args(4), "VRX-0001"))
        If File.Exists(FlashFile) Then
            For Each line As String In File.ReadAllLines(FlashFile)
                Dim fields() As String = line.Split(New Char() {","c}, 2)
                If fields.Length = 2 Then Store(fields(0)) = fields(1)
            Next
        End If
        Dim port As New SerialPort(args(0), 9600)
        port.Open()
        Console.WriteLine("Device " & identity & " on " & args(0))
        Dim frame As New List(Of Byte)
        Do
            Dim received As Integer = port.ReadByte()
            If received <> 13 Then
                frame.Add(CByte(received))
                Continue Do
            End If
            Dim answer As String = AnswerTo(frame.ToArray(), identity)
            Dim reply() As Byte = Encoding.ASCII.GetBytes(answer & vbCr)
            port.Write(reply, 0, reply.Length)
            Console.WriteLine(Encoding.ASCII.GetString(frame.ToArray()).Replace(ChrW(2), "<STX>") & " -> " & answer)
            frame.Clear()
        Loop
    End Sub

    ''' <summary>
    ''' The answer to one frame (without its CR), as the protocol table says.
    ''' </summary>
    Function AnswerTo(ByVal frame() As Byte, ByVal identity As String) As String
        Dim text As String = Encoding.ASCII.GetString(frame)
        If Not text.StartsWith(ChrW(2)) Then Return text
        Dim command As String = text.Substring(1, Math.Min(1, text.Length - 1))
        Dim data As String = text.Substring(1 + command.Length)
        Select Case command
            Case "V"
                Return identity
            Case "R", "M"
                If data.Length < 4 Then Return "?"
                Dim value As String = ""
                Store.TryGetValue(data.Substring(0, 4), value)
                Return value
            Case "L", "T"
                If data.Length < 5 Then Return "?"
                Store(data.Substring(0, 4)) = data.Substring(5)
                Return "OK"
            Case "W"
                Dim lines As New List(Of String)
                For Each entry As KeyValuePair(Of String, String) In Store
                    lines.Add(entry.Key & "," & entry.Value)
                Next
                File.WriteAllLines(FlashFile, lines)
                Return "OK"
            Case "C"
                Console.WriteLine("Config command: " & data)
                Return "OK"
        End Select
        Return "?"
    End Function
End Module
