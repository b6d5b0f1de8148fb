''' <summary>
''' Modbus TCP through frmCONNECT.winTECHmodBUS. Requests go out from here; the replies come back
''' through frmCONNECT's event handlers, which fill Registers, MyStatus and RESULT. Registers(k)
''' holds instrument register k: the control's addresses are 1-based, so index k is address k + 1.
''' </summary>
Public Class classmodBUSTCP

    Public Enum CommsResponse
        OK = 0
        ERR = 1
        BUSY = 2
        NOT_CONNECTED = 3
    End Enum

    ''' <summary>The Modbus function codes of the two requests.</summary>
    Public Enum CMDType
        READ_HOLDING_REGS = 3
        WRITE_SINGLE_HOLDING_REG = 6
    End Enum

    Public Connected As Boolean = False
    Public IPaddress As String = ""
    Public Port As Integer
    Public Slave As Integer
    Public MyHandle As Integer
    Public RESULT As CommsResponse = CommsResponse.NOT_CONNECTED
    Public MyStatus As Integer
    Public Cmd As CMDType
    Public Address As Integer
    Public Length As Integer
    Public Registers(250) As Integer

    ''' <summary>
    ''' Asks for Length registers from the control's 1-based Address and answers BUSY; the reply
    ''' arrives later. While the console is connecting, its timer is started to wait for the reply.
    ''' </summary>
    Public Function ReadRegisters(ByVal Slave As Integer, ByVal Address As Integer, ByVal Length As Integer) As CommsResponse
        Cmd = CMDType.READ_HOLDING_REGS
        Me.Address = Address
        Me.Length = Length
        RESULT = CommsResponse.BUSY
        If frmCONNECT.winTECHmodBUS.ReadHoldingRegisters(MyHandle, Slave, Address, Length) <> 0 Then
            RESULT = CommsResponse.ERR
            Return CommsResponse.ERR
        End If
        If frmCONNECT.ReadSource = frmCONNECT.MyReadSource.Connection Then frmCONNECT.StartmodBUSTimer()
        Return CommsResponse.BUSY
    End Function

    ''' <summary>
    ''' Writes Value to register index Address. With Wait, answers once the reply has come (OK or
    ''' ERR), or ERR when the control's TimeOut has passed, keeping the windows responsive.
    ''' </summary>
    Public Function WriteSingleRegister(ByVal Slave As Integer, ByVal Address As Integer, ByVal Value As Integer, ByVal Wait As Boolean) As CommsResponse
        Cmd = CMDType.WRITE_SINGLE_HOLDING_REG
        Me.Address = Address + 1
        Length = 1
        RESULT = CommsResponse.BUSY
        If frmCONNECT.winTECHmodBUS.WriteSingleRegister(MyHandle, Slave, Address + 1, Value) <> 0 Then
            RESULT = CommsResponse.ERR
            Return CommsResponse.ERR
        End If
        If Not Wait Then Return CommsResponse.BUSY
        Dim GiveUp As Date = Now.AddMilliseconds(frmCONNECT.winTECHmodBUS.TimeOut + 500)
        Do While RESULT = CommsResponse.BUSY And Now < GiveUp
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Loop
        If RESULT = CommsResponse.BUSY Then RESULT = CommsResponse.ERR
        Return RESULT
    End Function

End Class
