' STAND-IN: the moisture analyser itself, a device that is not here. It loads its holding
' registers from a register file, answers Modbus function 3 (read holding registers) and 6
' (write single register) over Modbus TCP on 127.0.0.1 and over RTU on a serial line, keeps what
' is written, and prints each write it receives as "WRITE <register> <value>".
'
' Usage: mono Instrument.exe REGISTERFILE [--tcp PORT] [--serial DEVICE] [--slave N]
'
' Register file: one register a line, "<register> <value>" (decimal, or hex as 0x...), or
' "<register> float <value>" for an IEEE single in <register> (high word) and <register>+1 (low
' word). Everything after # is a comment; registers not named hold 0.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Private ReadOnly Registers(65535) As Integer
    Private ReadOnly Gate As New Object
    Private Slave As Integer = 1

    Function Main(ByVal Args() As String) As Integer
        If Args.Length < 1 Then
            Console.Error.WriteLine("Usage: Instrument.exe REGISTERFILE [--tcp PORT] [--serial DEVICE] [--slave N]")
            Return 2
        End If
        Load(Args(0))
        Dim workers As New List(Of Thread)
        For i As Integer = 1 To Args.Length - 2 Step 2
            Dim value As String = Args(i + 1)
            Select Case Args(i)
                Case "--slave" : Slave = CInt(value)
                Case "--tcp" : workers.Add(New Thread(Sub() ServeTcp(CInt(value))))
                Case "--serial" : workers.Add(New Thread(Sub() ServeSerial(value)))
            End Select
        Next
        For Each worker As Thread In workers
            worker.Start()
        Next
        Console.WriteLine("READY")
        For Each worker As Thread In workers
            worker.Join()
        Next
        Return 0
    End Function

    Private Sub Load(ByVal FileName As String)
        For Each raw As String In File.ReadAllLines(FileName)
            Dim line As String = raw.Split("#"c)(0).Trim()
            If line = "" Then Continue For
            Dim parts() As String = line.Split({" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries)
            Dim register As Integer = CInt(parts(0))
            If parts(1) = "float" Then
                Dim bytes() As Byte = BitConverter.GetBytes(Single.Parse(parts(2), Globalization.CultureInfo.InvariantCulture))
                Registers(register) = bytes(3) * 256 + bytes(2)
                Registers(register + 1) = bytes(1) * 256 + bytes(0)
            ElseIf parts(1).StartsWith("0x") Then
                Registers(register) = Convert.ToInt32(parts(1).Substring(2), 16) And &HFFFF
            Else
                Registers(register) = CInt(parts(1)) And &HFFFF
            End If
        Next
    End Sub

    ''' <summary>Answers one request PDU for its slave: the reply PDU, or Nothing for another slave.</summary>
    Private Function Answer(ByVal Unit As Integer, ByVal Pdu() As Byte) As Byte()
        If Unit <> Slave Then Return Nothing
        Dim address As Integer = Pdu(1) * 256 + Pdu(2)
        Dim data As Integer = Pdu(3) * 256 + Pdu(4)
        SyncLock Gate
            Select Case Pdu(0)
                Case 3
                    If data < 1 Or data > 125 Then Return {CByte(&H83), 3}
                    If address + data > 65536 Then Return {CByte(&H83), 2}
                    Dim reply(1 + 2 * data) As Byte
                    reply(0) = 3
                    reply(1) = CByte(2 * data)
                    For i As Integer = 0 To data - 1
                        reply(2 + 2 * i) = CByte(Registers(address + i) >> 8)
                        reply(3 + 2 * i) = CByte(Registers(address + i) And 255)
                    Next
                    Return reply
                Case 6
                    Registers(address) = data
                    Console.WriteLine("WRITE " & address & " " & data)
                    Return {6, Pdu(1), Pdu(2), Pdu(3), Pdu(4)}
                Case Else
                    Return {CByte(Pdu(0) Or &H80), 1}
            End Select
        End SyncLock
    End Function

    Private Sub ServeTcp(ByVal Port As Integer)
        Dim listener As New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() ServeTcpClient(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub ServeTcpClient(ByVal Client As TcpClient)
        Using Client
            Dim stream As NetworkStream = Client.GetStream()
            Dim header(6) As Byte
            Do
                If Not ReadExactly(stream, header, 7) Then Exit Do
                Dim length As Integer = header(4) * 256 + header(5) - 1
                If length < 5 Then Exit Do
                Dim pdu(length - 1) As Byte
                If Not ReadExactly(stream, pdu, length) Then Exit Do
                Dim reply() As Byte = Answer(header(6), pdu)
                If reply Is Nothing Then Continue Do
                Dim frame(6 + reply.Length) As Byte
                Array.Copy(header, frame, 4)
                frame(4) = CByte((reply.Length + 1) >> 8)
                frame(5) = CByte((reply.Length + 1) And 255)
                frame(6) = header(6)
                reply.CopyTo(frame, 7)
                stream.Write(frame, 0, frame.Length)
            Loop
        End Using
    End Sub

    Private Function ReadExactly(ByVal Stream As Stream, ByVal Buffer() As Byte, ByVal Count As Integer) As Boolean
        Dim got As Integer = 0
        While got < Count
            Dim n As Integer
            Try
                n = Stream.Read(Buffer, got, Count - got)
            Catch ex As IOException
                Return False
            End Try
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Function CRC16(ByVal Data() As Byte, ByVal Count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To Count - 1
            crc = crc Xor Data(i)
            For b As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
            Next
        Next
        Return crc
    End Function

    ''' <summary>
    ''' RTU: both requests this stand-in answers are eight bytes long; a window that fails its CRC
    ''' is slid on by one byte.
    ''' </summary>
    Private Sub ServeSerial(ByVal Device As String)
        Using line As New FileStream(Device, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim buffer As New List(Of Byte)
            Dim chunk(255) As Byte
            Do
                Dim n As Integer = line.Read(chunk, 0, chunk.Length)
                If n <= 0 Then Thread.Sleep(10) : Continue Do
                For i As Integer = 0 To n - 1
                    buffer.Add(chunk(i))
                Next
                While buffer.Count >= 8
                    Dim frame() As Byte = buffer.GetRange(0, 8).ToArray()
                    If CRC16(frame, 6) <> frame(6) + 256 * frame(7) Then
                        buffer.RemoveAt(0)
                        Continue While
                    End If
                    buffer.RemoveRange(0, 8)
                    Dim reply() As Byte = Answer(frame(0), frame.Skip(1).Take(5).ToArray())
                    If reply Is Nothing Then Continue While
                    Dim out(reply.Length + 2) As Byte
                    out(0) = frame(0)
                    reply.CopyTo(out, 1)
                    Dim crc As Integer = CRC16(out, reply.Length + 1)
                    out(reply.Length + 1) = CByte(crc And 255)
                    out(reply.Length + 2) = CByte(crc >> 8)
                    line.Write(out, 0, out.Length)
                    line.Flush()
                End While
            Loop
        End Using
    End Sub

End Module
