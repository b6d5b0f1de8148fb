' STAND-IN: replaces the Modbus TCP master ActiveX control (AxMBMASTERV7Lib.AxMbMasterV7), which
' needs COM and cannot be had here. It holds only the members the program calls and does the real
' work over a socket: Modbus TCP frames for function 3 (read holding registers) and function 6
' (write single register). Register addresses on this control are 1-based: register N goes out as
' protocol address N-1. Events are raised on the thread that connected (the UI thread), as an
' ActiveX control's are.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Threading

Namespace AxMBMASTERV7Lib

    ''' <summary>The arguments of every event of the control: the connection it concerns.</summary>
    Public Class MbMasterV7Event
        Public hConnect As Integer
    End Class

    Public Class _DMbMasterV7Events_ConnectionEstablishedEvent
        Inherits MbMasterV7Event
    End Class

    Public Class _DMbMasterV7Events_ConnectionDroppedEvent
        Inherits MbMasterV7Event
    End Class

    Public Class _DMbMasterV7Events_SlaveReadResponseEvent
        Inherits MbMasterV7Event
    End Class

    Public Class _DMbMasterV7Events_SlaveWriteResponseEvent
        Inherits MbMasterV7Event
    End Class

    Public Class AxMbMasterV7
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>Answered by ReadResults and WriteResults when the request got no reply in time.</summary>
        Public Const STATUS_TIMEOUT As Integer = -1
        ''' <summary>Answered when the reply does not belong to the request asked about.</summary>
        Public Const STATUS_NO_DATA As Integer = -2

        Private Class Request
            Public Slave As Integer
            Public FunctionCode As Integer
            Public Address As Integer
            Public Length As Integer
            Public Status As Integer = STATUS_TIMEOUT
            Public Values() As Integer
        End Class

        Private ReadOnly Gate As New Object
        Private Sock As Socket
        Private Handle_ As Integer = 0
        Private NextTransaction As Integer = 0
        Private ReadOnly Pending As New Dictionary(Of Integer, Request)
        Private LastRead As Request
        Private LastWrite As Request
        Private UIContext As SynchronizationContext

        Public Property TCPDevice As String = "127.0.0.1"
        Public Property TimeOut As Integer = 1000
        ''' <summary>
        ''' OcxState is only stored in this stub. On the real wrapper, which derives from AxHost,
        ''' setting OcxState applies the control's saved designer state to the ActiveX control.
        ''' </summary>
        Public Property OcxState As AxHost.State

        Public Event ConnectionEstablished(ByVal sender As Object, ByVal e As _DMbMasterV7Events_ConnectionEstablishedEvent)
        Public Event ConnectionDropped(ByVal sender As Object, ByVal e As _DMbMasterV7Events_ConnectionDroppedEvent)
        Public Event SlaveReadResponse(ByVal sender As Object, ByVal e As _DMbMasterV7Events_SlaveReadResponseEvent)
        Public Event SlaveWriteResponse(ByVal sender As Object, ByVal e As _DMbMasterV7Events_SlaveWriteResponseEvent)

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub. The real wrapper inherits them from
        ''' AxHost, whose EndInit goes on to create and set up the ActiveX control after the
        ''' designer code has set its properties.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Starts connecting to TCPDevice:Port and answers the new handle at once. The outcome comes
        ''' later as ConnectionEstablished or ConnectionDropped. An earlier connection is closed
        ''' quietly first.
        ''' </summary>
        Public Function ConnectModbusTCP(ByVal Port As Integer) As Integer
            UIContext = If(SynchronizationContext.Current, New WindowsFormsSynchronizationContext())
            CloseQuietly()
            Dim h As Integer
            Dim s As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            SyncLock Gate
                Handle_ += 1
                h = Handle_
                Sock = s
                Pending.Clear()
            End SyncLock
            Dim worker As New Thread(Sub() RunConnection(s, h, TCPDevice, Port))
            worker.IsBackground = True
            worker.Start()
            Return h
        End Function

        Private Sub RunConnection(ByVal s As Socket, ByVal h As Integer, ByVal Host As String, ByVal Port As Integer)
            Try
                Dim attempt As IAsyncResult = s.BeginConnect(Host, Port, Nothing, Nothing)
                If Not attempt.AsyncWaitHandle.WaitOne(TimeOut) Then Throw New SocketException(10060)
                s.EndConnect(attempt)
            Catch ex As Exception
                Dropped(s, h)
                Return
            End Try
            Raise(Sub() RaiseEvent ConnectionEstablished(Me, New _DMbMasterV7Events_ConnectionEstablishedEvent With {.hConnect = h}))
            Dim header(6) As Byte
            Try
                Do
                    If Not ReadExactly(s, header, 7) Then Exit Do
                    Dim length As Integer = header(4) * 256 + header(5) - 1
                    Dim pdu(Math.Max(length, 1) - 1) As Byte
                    If length < 1 OrElse Not ReadExactly(s, pdu, length) Then Exit Do
                    Answer(h, header(0) * 256 + header(1), pdu)
                Loop
            Catch ex As Exception
            End Try
            Dropped(s, h)
        End Sub

        Private Shared Function ReadExactly(ByVal s As Socket, ByVal buffer() As Byte, ByVal count As Integer) As Boolean
            Dim got As Integer = 0
            While got < count
                Dim n As Integer = s.Receive(buffer, got, count - got, SocketFlags.None)
                If n <= 0 Then Return False
                got += n
            End While
            Return True
        End Function

        ''' <summary>Decodes a reply and raises the response event of its request.</summary>
        Private Sub Answer(ByVal h As Integer, ByVal Transaction As Integer, ByVal pdu() As Byte)
            Dim req As Request = Nothing
            SyncLock Gate
                If h <> Handle_ OrElse Not Pending.TryGetValue(Transaction, req) Then Return
                Pending.Remove(Transaction)
            End SyncLock
            If (pdu(0) And &H80) <> 0 Then
                req.Status = If(pdu.Length > 1, pdu(1), 4)
            ElseIf pdu(0) = 3 AndAlso pdu.Length >= 2 + 2 * req.Length AndAlso pdu(1) = 2 * req.Length Then
                Dim values(req.Length - 1) As Integer
                For i As Integer = 0 To req.Length - 1
                    values(i) = pdu(2 + 2 * i) * 256 + pdu(3 + 2 * i)
                Next
                req.Values = values
                req.Status = 0
            ElseIf pdu(0) = 6 AndAlso pdu.Length >= 5 Then
                req.Status = 0
            Else
                req.Status = 4
            End If
            Respond(h, req)
        End Sub

        Private Sub Respond(ByVal h As Integer, ByVal req As Request)
            If req.FunctionCode = 3 Then
                Raise(Sub()
                          LastRead = req
                          RaiseEvent SlaveReadResponse(Me, New _DMbMasterV7Events_SlaveReadResponseEvent With {.hConnect = h})
                      End Sub)
            Else
                Raise(Sub()
                          LastWrite = req
                          RaiseEvent SlaveWriteResponse(Me, New _DMbMasterV7Events_SlaveWriteResponseEvent With {.hConnect = h})
                      End Sub)
            End If
        End Sub

        Private Sub Dropped(ByVal s As Socket, ByVal h As Integer)
            SyncLock Gate
                If h <> Handle_ OrElse Sock IsNot s Then Return
                Sock = Nothing
                Pending.Clear()
            End SyncLock
            Try
                s.Close()
            Catch ex As Exception
            End Try
            Raise(Sub() RaiseEvent ConnectionDropped(Me, New _DMbMasterV7Events_ConnectionDroppedEvent With {.hConnect = h}))
        End Sub

        Private Sub CloseQuietly()
            Dim s As Socket
            SyncLock Gate
                s = Sock
                Sock = Nothing
            End SyncLock
            If s IsNot Nothing Then s.Close()
        End Sub

        Private Sub Raise(ByVal Action As Action)
            UIContext.Post(Sub(state) Action(), Nothing)
        End Sub

        ''' <summary>Sends function 3 for Length registers from the 1-based Address; 0 when sent.</summary>
        Public Function ReadHoldingRegisters(ByVal hConnect As Integer, ByVal Slave As Integer, ByVal Address As Integer, ByVal Length As Integer) As Integer
            Return Send(hConnect, New Request With {.Slave = Slave, .FunctionCode = 3, .Address = Address, .Length = Length}, Length)
        End Function

        ''' <summary>Sends function 6 writing Value to the 1-based Address; 0 when sent.</summary>
        Public Function WriteSingleRegister(ByVal hConnect As Integer, ByVal Slave As Integer, ByVal Address As Integer, ByVal Value As Integer) As Integer
            Return Send(hConnect, New Request With {.Slave = Slave, .FunctionCode = 6, .Address = Address, .Length = 1}, Value And &HFFFF)
        End Function

        Private Function Send(ByVal hConnect As Integer, ByVal req As Request, ByVal Data As Integer) As Integer
            Dim s As Socket
            Dim transaction As Integer
            SyncLock Gate
                s = Sock
                If s Is Nothing OrElse hConnect <> Handle_ OrElse Not s.Connected Then Return STATUS_NO_DATA
                NextTransaction = (NextTransaction + 1) And &HFFFF
                transaction = NextTransaction
                Pending(transaction) = req
            End SyncLock
            Dim address As Integer = req.Address - 1
            Dim frame() As Byte = {CByte(transaction >> 8), CByte(transaction And 255), 0, 0, 0, 6, CByte(req.Slave And 255),
                                   CByte(req.FunctionCode), CByte((address >> 8) And 255), CByte(address And 255), CByte(Data >> 8), CByte(Data And 255)}
            Try
                s.Send(frame)
            Catch ex As Exception
                SyncLock Gate
                    Pending.Remove(transaction)
                End SyncLock
                Return STATUS_NO_DATA
            End Try
            Dim h As Integer = hConnect
            Dim watch As System.Threading.Timer = Nothing
            watch = New System.Threading.Timer(Sub(state)
                                  watch.Dispose()
                                  SyncLock Gate
                                      If Not Pending.Remove(transaction) Then Return
                                  End SyncLock
                                  Respond(h, req)
                              End Sub, Nothing, TimeOut, System.Threading.Timeout.Infinite)
            Return 0
        End Function

        ''' <summary>
        ''' The value of the 1-based register Address from the last read reply; 0 for success, else
        ''' the exception code, STATUS_TIMEOUT, or STATUS_NO_DATA for a register the reply lacks.
        ''' </summary>
        Public Function ReadResults(ByVal hConnect As Integer, ByVal Slave As Integer, ByVal Cmd As Integer, ByVal Address As Integer, ByRef Value As Long) As Integer
            Dim req As Request = LastRead
            If req Is Nothing OrElse hConnect <> Handle_ OrElse req.Slave <> Slave OrElse req.FunctionCode <> Cmd Then Return STATUS_NO_DATA
            If req.Status <> 0 Then Return req.Status
            If Address < req.Address OrElse Address >= req.Address + req.Length Then Return STATUS_NO_DATA
            Value = req.Values(Address - req.Address)
            Return 0
        End Function

        ''' <summary>The outcome of the last write: 0 for success, else as ReadResults.</summary>
        Public Function WriteResults(ByVal hConnect As Integer, ByVal Slave As Integer, ByVal Cmd As Integer, ByVal Address As Integer, ByVal Length As Integer) As Integer
            Dim req As Request = LastWrite
            If req Is Nothing OrElse hConnect <> Handle_ OrElse req.Slave <> Slave OrElse req.FunctionCode <> Cmd OrElse req.Address <> Address Then Return STATUS_NO_DATA
            Return req.Status
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then CloseQuietly()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
