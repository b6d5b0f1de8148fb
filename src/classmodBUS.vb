Imports System.IO.Ports

''' <summary>
''' Modbus RTU over a serial line. modBUSRegisters(k) holds instrument register k, as read by the
''' last function 3 request that covered it.
''' </summary>
Public Class classmodBUS

    Public Enum modBUSBaud
        baud_9600 = 9600
    End Enum
    Public Enum modBUSDataBits
        bits_8 = 8
    End Enum
    Public Enum modBUSParity
        NONE = Parity.None
    End Enum
    Public Enum modbusStopBits
        bits_1 = StopBits.One
    End Enum

    ''' <summary>"OK" after a good reply, otherwise what went wrong.</summary>
    Public STATUS As String = ""
    Public modBUSRegisters(250) As Int32

    Private Const WriteTimeOut As Integer = 800
    Private Port As SerialPort

    ''' <summary>
    ''' Opens the port (closing one already open) and answers whether it opened. RtsEnable raises
    ''' the RTS line, for converters that key their transmitter with it. Every caller passes Nothing
    ''' for Trace, here and on reads, so no frames are traced.
    ''' </summary>
    Public Function Connect(ByVal PortName As String, ByVal Baud As modBUSBaud, ByVal DataBits As modBUSDataBits, ByVal Parity As modBUSParity,
                            ByVal Stops As modbusStopBits, ByVal RtsEnable As Boolean, ByVal Trace As IO.TextWriter) As Boolean
        Try
            If Port IsNot Nothing Then Port.Close()
            Port = New SerialPort(PortName, Baud, CType(Parity, Parity), DataBits, CType(Stops, StopBits))
            Port.RtsEnable = RtsEnable
            Port.Open()
            STATUS = "OK"
            Return True
        Catch ex As Exception
            Port = Nothing
            STATUS = ex.Message
            Return False
        End Try
    End Function

    Public Function ReadHOLDINGREGISTERS(ByVal Slave As Integer, ByVal Start As Integer, ByVal Count As Integer, ByVal TimeOut As Integer, ByVal Trace As IO.TextWriter) As Boolean
        Return ReadRegister(Slave, Start, Count, TimeOut, Trace)
    End Function

    ''' <summary>Function 3: reads Count registers from Start into modBUSRegisters(Start) onward.</summary>
    Public Function ReadRegister(ByVal Slave As Integer, ByVal Start As Integer, ByVal Count As Integer, ByVal TimeOut As Integer, ByVal Trace As IO.TextWriter) As Boolean
        Dim reply() As Byte = Transact(Request(Slave, 3, Start, Count), 5 + 2 * Count, TimeOut)
        If reply Is Nothing Then Return False
        If reply(2) <> 2 * Count Then
            STATUS = "Wrong byte count"
            Return False
        End If
        For i As Integer = 0 To Count - 1
            modBUSRegisters(Start + i) = reply(3 + 2 * i) * 256 + reply(4 + 2 * i)
        Next
        Return True
    End Function

    ''' <summary>Function 6: writes Value to register Address; True when the echo matches.</summary>
    Public Function WriteRegister(ByVal Slave As Integer, ByVal Address As Integer, ByVal Value As Integer) As Boolean
        Dim frame() As Byte = Request(Slave, 6, Address, Value And &HFFFF)
        Dim reply() As Byte = Transact(frame, 8, WriteTimeOut)
        If reply Is Nothing Then Return False
        For i As Integer = 2 To 5
            If reply(i) <> frame(i) Then
                STATUS = "Write not echoed"
                Return False
            End If
        Next
        Return True
    End Function

    Private Shared Function Request(ByVal Slave As Integer, ByVal FunctionCode As Byte, ByVal Address As Integer, ByVal Data As Integer) As Byte()
        Return {CByte(Slave), FunctionCode, CByte(Address >> 8), CByte(Address And 255), CByte(Data >> 8), CByte(Data And 255)}
    End Function

    ''' <summary>CRC-16/MODBUS of the first Count bytes, low byte first on the line.</summary>
    Private Shared Function CRC16(ByVal Data() As Byte, ByVal Count As Integer) As Integer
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
    ''' Sends the request with its CRC and reads the reply within TimeOut ms; answers the checked
    ''' reply, or Nothing with STATUS saying what went wrong.
    ''' </summary>
    Private Function Transact(ByVal Pdu() As Byte, ByVal ExpectedLength As Integer, ByVal TimeOut As Integer) As Byte()
        If Port Is Nothing OrElse Not Port.IsOpen Then
            STATUS = "Port not open"
            Return Nothing
        End If
        Dim frame(Pdu.Length + 1) As Byte
        Pdu.CopyTo(frame, 0)
        Dim crc As Integer = CRC16(Pdu, Pdu.Length)
        frame(Pdu.Length) = CByte(crc And 255)
        frame(Pdu.Length + 1) = CByte(crc >> 8)
        Dim reply(ExpectedLength - 1) As Byte
        Dim got As Integer = 0
        Try
            Port.DiscardInBuffer()
            Port.Write(frame, 0, frame.Length)
            Dim GiveUp As Date = Now.AddMilliseconds(TimeOut)
            While got < ExpectedLength
                Dim left As Integer = CInt((GiveUp - Now).TotalMilliseconds)
                If left <= 0 Then Exit While
                Port.ReadTimeout = left
                got += Port.Read(reply, got, ExpectedLength - got)
                ' An exception reply is five bytes long.
                If got >= 5 AndAlso (reply(1) And &H80) <> 0 Then ExpectedLength = 5
            End While
        Catch ex As TimeoutException
        Catch ex As Exception
            STATUS = ex.Message
            Return Nothing
        End Try
        If got < ExpectedLength Then
            STATUS = "Timeout"
        ElseIf reply(0) <> Pdu(0) Then
            STATUS = "Wrong slave"
        ElseIf CRC16(reply, ExpectedLength - 2) <> reply(ExpectedLength - 2) + 256 * reply(ExpectedLength - 1) Then
            STATUS = "CRC error"
        ElseIf reply(1) = (Pdu(1) Or &H80) Then
            STATUS = "Exception " & reply(2)
        ElseIf reply(1) <> Pdu(1) Then
            STATUS = "Wrong function"
        Else
            STATUS = "OK"
            Return reply
        End If
        Return Nothing
    End Function

End Class
