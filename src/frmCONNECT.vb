''' <summary>
''' Tests a Modbus link chosen by the user, either a serial COM port or a TCP address and port, for
''' one slave address, and shows the Continue button only after a test read succeeds. The serial
''' path runs start to finish inside ConnectMe: it opens the port, then reads registers. The TCP
''' path is asynchronous. ConnectMe asks winTECHmodBUS for a connection, the ConnectionEstablished
''' event sends a test read, and SlaveReadResponse stores the registers and sets TCPmodBUS.RESULT.
''' tmrCHECKMODBUSTCP, started through StartmodBUSTimer, polls that RESULT against
''' winTECHmodBUS.TimeOut. The shared TCPmodBUS fields and the global MyConnectionType carry state
''' between these handlers.
''' </summary>
Public Class frmCONNECT
    ''' <summary>
    ''' Window class style bit that CreateParams ORs in, so the title-bar close button is greyed and
    ''' the user leaves through Quit instead.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Tick count since StartmodBUSTimer reset it; tmrCHECKMODBUSTCP_Tick multiplies it by 100 to
    ''' compare with the TimeOut value in milliseconds.
    ''' </summary>
    Private modBUSTimerCounter As Integer = 0
    Private DownloadedApp As Boolean = False
    ''' <summary>
    ''' Read by frmCONNECT_Shown, which skips the typed instruction animation while this is True.
    ''' </summary>
    Private DownLoadInProgress As Boolean = False

    Private Sub frmCONNECT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Main() '...always start here!...
        Call InitMe()

    End Sub

    ''' <summary>
    ''' Windows reads these parameters when it creates the window handle, so the style must be added
    ''' here rather than after the form exists.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR keeps every class style already set by the base form and only adds the no-close
            ' bit.
            cp.ClassStyle = (cp.ClassStyle Or CP_NOCLOSE_BUTTON)
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Points the help namespace at the .chm file beside the executable, which Button1_Click then
    ''' opens.
    ''' </summary>
    Public Sub InitMe()
        'initialize start-up screen to default...
        Call InitConnectConsole()
        frmMAIN.HelpProvider1.HelpNamespace = My.Application.Info.DirectoryPath + "\QMA Application Help.chm"

        'create log directory...
        Try
            ' CreateDirectory does nothing if the folder already exists, and any other failure is
            ' swallowed so the form still loads.
            System.IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath + "\Log files")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InitConnectConsole()
        ' Starts in the not-connected state, so Continue stays disabled until a test read
        ' succeeds.
        ConnectOrNot(False)
        comboCOMMNUM.Items.Clear() : comboSLAVEADDR.Items.Clear()
        ' Lists only the ports present right now; a port plugged in later does not appear until
        ' this runs again.
        For Each s As String In My.Computer.Ports.SerialPortNames
            comboCOMMNUM.Items.Add(s)
        Next

        ' Offers slave addresses 1 to 31; SelectedIndex 0 below selects address 1.
        For CNT As Integer = 1 To 31
            comboSLAVEADDR.Items.Add(CNT)
        Next

        ' Checking radTCP raises its CheckedChanged if it was not already checked, and
        ' SetConnectionControls then switches MyConnectionType to TCP.
        If comboCOMMNUM.Items.Count < 1 Then
            MsgBox("No serial ports have been detected on the host computer." & vbCr & _
                   "Disabling the serial connection option." & vbCr & _
                   vbCr & "Click OK to continue.", _
                   vbExclamation, "QMA Application Software - Serial port")
            radSERIAL.Enabled = False
            radTCP.Checked = True
            comboCOMMNUM.Enabled = False
        Else
            ' Preselecting the first port means ConnectMe reads a real port name instead of
            ' Nothing.
            comboCOMMNUM.SelectedIndex = 0
        End If

        comboSLAVEADDR.SelectedIndex = 0

        ' StartRoutine appends characters to these labels, so they must start empty.
        Line1.Text = "" : Line2.Text = "" : Line3.Text = "" : Line4.Text = "" : Line5.Text = "" : Line6.Text = ""
        btnCONNECT.Enabled = True
        btnCONTINUE.Enabled = False

    End Sub

    ''' <summary>
    ''' Keeps the tick, cross, label text and Continue button in step from one place.
    ''' </summary>
    Private Sub ConnectOrNot(ByVal State As Boolean)
        If State Then
            picTICK.Visible = True
            picCROSS.Visible = False
            lblSTATE.Text = "connected"
            btnCONTINUE.Enabled = True
        Else
            picTICK.Visible = False
            picCROSS.Visible = True
            lblSTATE.Text = "not connected"
            btnCONTINUE.Enabled = False

        End If

    End Sub

    Private Function CheckALLIP() As Boolean

    End Function

    Private Function CheckIP(ByVal MyTextBox As TextBox) As Boolean

    End Function

    ''' <summary>
    ''' Zeroing the counter first makes the timeout count from this call rather than from an earlier
    ''' attempt.
    ''' </summary>
    Public Sub StartmodBUSTimer()
        modBUSTimerCounter = 0
        tmrCHECKMODBUSTCP.Start()
    End Sub

    Enum MyReadSource
        None
        Connection
        NormalComms
    End Enum
    ''' <summary>
    ''' ConnectMe sets this to Connection when a TCP test starts.
    ''' </summary>
    Public ReadSource As MyReadSource = MyReadSource.None
    ''' <summary>
    ''' Disables Connect against repeat clicks and shows the wait cursor. Serial finishes here; TCP
    ''' returns at once and finishes in the winTECHmodBUS events and the poll timer.
    ''' </summary>
    Private Sub ConnectMe()
        Dim retVal As Boolean
        btnCONNECT.Enabled = False
        ' Moves focus so it does not stay on the button that was just disabled.
        lblSTATE.Focus()
        Dim strResult As String = ""
        Dim COM As String
        COM = comboCOMMNUM.SelectedItem
        SetCursor(Me, Cursors.WaitCursor)
        ConnectOrNot(False)

        If MyConnectionType = ConnectionType.Serial Then
            SerialSlave = comboSLAVEADDR.SelectedItem
            ' Fixed settings of 9600 baud, 8 data bits, no parity and 1 stop bit; a False return
            ' means the port could not be opened.
            retVal = SerialmodBUS.Connect(COM, classmodBUS.modBUSBaud.baud_9600, classmodBUS.modBUSDataBits.bits_8, classmodBUS.modBUSParity.NONE, classmodBUS.modbusStopBits.bits_1, False, Nothing)
            If retVal Then
                retVal = SerialmodBUS.ReadRegister(SerialSlave, 1, 10, 800, Nothing) 'basic test of the connection...
                ' Both the return value and the STATUS text must report success before the link
                ' counts as working.
                If retVal = True And SerialmodBUS.STATUS = "OK" Then
                    btnCONTINUE.Enabled = True
                    ConnectOrNot(True)
                Else
                    ConnectOrNot(False)
                    btnCONNECT.Enabled = True
                End If
            Else
                'abort on connected COM port thru some error . . .
                ConnectOrNot(False)
                btnCONNECT.Enabled = True
                MsgBox("Serial port " & COM & " could not be opened.", vbExclamation, "Serial port")
            End If
            ' Serial work is synchronous, so the cursor can be restored here on every serial path.
            SetCursor(Me, Cursors.Default)
        Else
            If MyConnectionType = ConnectionType.TCP Then
                ReadSource = MyReadSource.Connection

                ' Cleared so a True from an earlier session does not survive; only the poll timer
                ' sets it back to True on an OK reply.
                TCPmodBUS.Connected = False
                TCPmodBUS.IPaddress = txtIP1.Text & "." & txtIP2.Text & "." & txtIP3.Text & "." & txtIP4.Text
                winTECHmodBUS.TCPDevice = TCPmodBUS.IPaddress
                TCPmodBUS.Port = txtPORT.Text
                TCPmodBUS.Slave = comboSLAVEADDR.SelectedItem
                TCPmodBUS.MyHandle = winTECHmodBUS.ConnectModbusTCP(TCPmodBUS.Port)

                ' A handle above zero means the request was accepted; the wait cursor then stays
                ' until a reply, a drop or a timeout resets it.
                If TCPmodBUS.MyHandle > 0 Then
                    TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.BUSY '...this flags the async callback events to update with comms data...
                Else
                    TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.NOT_CONNECTED
                    SetCursor(Me, Cursors.Default)
                    ConnectOrNot(False)
                    btnCONNECT.Enabled = True
                End If

            End If

        End If


    End Sub


    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click
        ConnectMe()
    End Sub

    Private Sub lblSTATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSTATE.Click

    End Sub

    Private Sub btnCONTINUE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONTINUE.Click
        ' Hides this form rather than closing it, then initialises the main screen before showing
        ' it.
        Me.Hide()
        frmMAIN.InitMainScreen()
        frmMAIN.Show()
    End Sub

    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click
        ExitApp(True)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens topic id "125" in the help file set up in InitMe.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, System.Windows.Forms.HelpNavigator.TopicId, "125")

    End Sub

    Private Sub radSERIAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSERIAL.CheckedChanged
        ' Toggling one radio fires both handlers, but each run reads radSERIAL.Checked, so they
        ' reach the same result.
        SetConnectionControls()

    End Sub

    ''' <summary>
    ''' Enables only the inputs for the chosen transport, and sets MyConnectionType, which ConnectMe
    ''' branches on.
    ''' </summary>
    Private Sub SetConnectionControls(Optional ByVal DisableBoth As Boolean = False)
        If radSERIAL.Checked Then
            comboCOMMNUM.Enabled = True : lblCOMMPORT.ForeColor = Color.DimGray
            txtIP1.Enabled = False
            txtIP2.Enabled = False
            txtIP3.Enabled = False
            txtIP4.Enabled = False
            txtPORT.Enabled = False
            lblIPADDRESS.ForeColor = Color.Silver : lblPORT.ForeColor = Color.Silver
            MyConnectionType = ConnectionType.Serial
        Else
            comboCOMMNUM.Enabled = False : lblCOMMPORT.ForeColor = Color.Silver
            txtIP1.Enabled = True
            txtIP2.Enabled = True
            txtIP3.Enabled = True
            txtIP4.Enabled = True
            txtPORT.Enabled = True
            lblIPADDRESS.ForeColor = Color.DimGray : lblPORT.ForeColor = Color.DimGray
            MyConnectionType = ConnectionType.TCP
        End If
        btnCONNECT.Enabled = True
    End Sub

    Private Sub radTCP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTCP.CheckedChanged
        SetConnectionControls()

    End Sub

    ''' <summary>
    ''' Types six instruction lines one character every 30 ms, for example the 20 characters of
    ''' MyString4 take about 600 ms. The lines are appended to, so they rely on InitConnectConsole
    ''' having cleared them.
    ''' </summary>
    Public Sub StartRoutine()
        Dim chrDelay As Integer = 30
        Dim cnt As Integer, cnt1 As Integer

        Dim MyString1 As String = "Select the modBUS slave address and connection method (serial or TCP),"
        Dim MyString2 As String = "then select either the COMM port for a SERIAL connection or IP address"
        Dim MyString3 As String = "and port for a TCP connection."
        Dim MyString4 As String = "Now click CONNECT..."
        Dim MyString5 As String = "On a successful connection, the CONTINUE button will enable."
        Dim MyString6 As String = "Click the CONTINUE button to proceed."

        For cnt = 1 To Len(MyString1)
            Line1.Text = Line1.Text & Mid(MyString1, cnt, 1)
            Call DelaymS(chrDelay)
        Next
        For cnt = 1 To Len(MyString2)
            Line2.Text = Line2.Text & Mid(MyString2, cnt, 1)
            Call DelaymS(chrDelay)
        Next
        For cnt = 1 To Len(MyString3)
            Line3.Text = Line3.Text & Mid(MyString3, cnt, 1)
            Call DelaymS(chrDelay)
        Next
        For cnt = 1 To Len(MyString4)
            Line4.Text = Line4.Text & Mid(MyString4, cnt, 1)
            Call DelaymS(chrDelay)
        Next
        For cnt = 1 To Len(MyString5)
            Line5.Text = Line5.Text & Mid(MyString5, cnt, 1)
            Call DelaymS(chrDelay)
        Next
        For cnt = 1 To Len(MyString6)
            Line6.Text = Line6.Text & Mid(MyString6, cnt, 1)
            Call DelaymS(chrDelay)
        Next

        ' After a 1 s pause, all lines blink three times at 250 ms off and 250 ms on, about 1.5 s
        ' in all.
        Call DelaymS(1000)
        For cnt1 = 1 To 3
            Line1.Visible = False : Line2.Visible = False : Line3.Visible = False : Line4.Visible = False : Line5.Visible = False : Line6.Visible = False
            Call DelaymS(250)
            Line1.Visible = True : Line2.Visible = True : Line3.Visible = True : Line4.Visible = True : Line5.Visible = True : Line6.Visible = True
            Call DelaymS(250)
        Next
    End Sub

    Private Sub frmCONNECT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after the form first appears, so the typing is visible as it happens.
        If Not DownLoadInProgress Then Call StartRoutine()
    End Sub

    Private Sub txtIP1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP1.TextChanged
        ' Each IP or port edit starts tmrCHECKIP, so validation waits for the timer's tick rather
        ' than running on every keystroke.
        tmrCHECKIP.Start()
    End Sub

    Private Sub tmrCHECKIP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCHECKIP.Tick
        Dim ip As Integer
        Dim p As UInt16

        ' Stopped first so a burst of edits gives a single check.
        tmrCHECKIP.Stop()

        ' Byte.TryParse accepts only 0 to 255, so "256" or an empty box becomes "0". Setting Text
        ' starts the timer again, and the next tick finds the value valid.
        If Not Byte.TryParse(txtIP1.Text, ip) Then txtIP1.Text = "0" '' For correct format validation, see http://www.regular-expressions.info/examples.html
        If Not Byte.TryParse(txtIP2.Text, ip) Then txtIP2.Text = "0"
        If Not Byte.TryParse(txtIP3.Text, ip) Then txtIP3.Text = "0"
        If Not Byte.TryParse(txtIP4.Text, ip) Then txtIP4.Text = "0"
        ' A port outside 0 to 65535, or non-numeric text, is replaced with 502, the usual Modbus
        ' TCP port.
        If Not UInt16.TryParse(txtPORT.Text, p) Then txtPORT.Text = "502"

    End Sub

    Private Sub txtIP2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP2.TextChanged
        tmrCHECKIP.Start()
    End Sub

    Private Sub txtIP3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP3.TextChanged
        tmrCHECKIP.Start()
    End Sub

    Private Sub txtIP4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP4.TextChanged
        tmrCHECKIP.Start()
    End Sub
    Private Sub txtPORT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPORT.TextChanged
        tmrCHECKIP.Start()
    End Sub

    Private Sub winTECHmodBUS_ConnectionDropped(ByVal sender As Object, ByVal e As AxMBMASTERV7Lib._DMbMasterV7Events_ConnectionDroppedEvent) Handles winTECHmodBUS.ConnectionDropped
        ' A dropped link returns the form to its retry state and clears Connected, so the poll
        ' timer never reports it as connected.
        ConnectOrNot(False)
        btnCONNECT.Enabled = True
        TCPmodBUS.Connected = False
        SetCursor(Me, Cursors.Default)

    End Sub

    Private Sub winTECHmodBUS_ConnectionEstablished(ByVal sender As Object, ByVal e As AxMBMASTERV7Lib._DMbMasterV7Events_ConnectionEstablishedEvent) Handles winTECHmodBUS.ConnectionEstablished
        ' Reads 20 registers from address 1 of the chosen slave; the reply arrives in
        ' SlaveReadResponse.
        TCPmodBUS.ReadRegisters(TCPmodBUS.Slave, 1, 20) 'send a test query to verify actual comms <<<<

    End Sub

    Private Sub winTECHmodBUS_SlaveReadResponse(ByVal sender As Object, ByVal e As AxMBMASTERV7Lib._DMbMasterV7Events_SlaveReadResponseEvent) Handles winTECHmodBUS.SlaveReadResponse
        'implements the response to "readholding"...
        Dim value As Long
        Dim cnt As Integer

        ' Fetches each value with ReadResults into Registers(cnt + Address − 1), for example
        ' Address 1 with Length 20 fills indexes 0 to 19. The first non-zero status ends the loop
        ' with ERR, and values read before it stay stored.
        For cnt = 0 To TCPmodBUS.Length - 1
            TCPmodBUS.MyStatus = winTECHmodBUS.ReadResults(e.hConnect, TCPmodBUS.Slave, TCPmodBUS.Cmd, TCPmodBUS.Address + cnt, value)
            If TCPmodBUS.MyStatus = 0 Then
                TCPmodBUS.Registers(cnt + TCPmodBUS.Address - 1) = value
                TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK
            Else
                'respoons not OK so exit...
                TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.ERR
                Exit For
            End If
        Next

        SetCursor(Me, Cursors.Default)

    End Sub

    Private Sub tmrCHECKMODBUSTCP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCHECKMODBUSTCP.Tick
        ' The timeout check runs before the OK check, so a reply that lands after the limit is not
        ' acted on.
        modBUSTimerCounter += 1

        If TCPmodBUS.Cmd = classmodBUSTCP.CMDType.READ_HOLDING_REGS Then
            ' Counter × 100 relies on the timer's default 100 ms interval, since the designer sets
            ' none. For example, with TimeOut 1000 the check gives up on the 11th tick. On timeout
            ' Connect is re-enabled and the wait cursor set in ConnectMe restored; the cross and
            ' "not connected" stay as ConnectMe left them.
            If modBUSTimerCounter * 100 > winTECHmodBUS.TimeOut Then
                tmrCHECKMODBUSTCP.Stop() : btnCONNECT.Enabled = True : SetCursor(Me, Cursors.Default)
                Exit Sub '...timeout so abort...
            End If
            ' Only OK is acted on; an ERR reply leaves the timer running until the timeout branch
            ' stops it.
            If TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK Then
                tmrCHECKMODBUSTCP.Stop()
                ConnectOrNot(True)
                TCPmodBUS.Connected = True
            End If
        ElseIf TCPmodBUS.Cmd = classmodBUSTCP.CMDType.WRITE_SINGLE_HOLDING_REG Then

        End If

    End Sub

    Private Sub winTECHmodBUS_SlaveWriteResponse(ByVal sender As Object, ByVal e As AxMBMASTERV7Lib._DMbMasterV7Events_SlaveWriteResponseEvent) Handles winTECHmodBUS.SlaveWriteResponse
        'return status of modBUS comms async. command...
        TCPmodBUS.MyStatus = winTECHmodBUS.WriteResults(e.hConnect, TCPmodBUS.Slave, TCPmodBUS.Cmd, TCPmodBUS.Address, TCPmodBUS.Length)

        ' A status of 0 means the write succeeded; any other value is stored as ERR in RESULT.
        If TCPmodBUS.MyStatus = 0 Then
            TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK
        Else
            TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.ERR
        End If

    End Sub

End Class
