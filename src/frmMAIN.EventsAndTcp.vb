Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ' this variable is used to define the cursor to be displayed over the strip chart
    ' For use with modBUS TCP comms !

#Region "AXIISTRIPTCHARTX EVENTS"

    ''' <summary>
    ''' All six chart mode buttons are greyed, then the chosen one is turned white and focused. A
    ''' new mode button must be added to this list.
    ''' </summary>
    Private Sub MakeWhiteForeColor(ByVal WhichButton As Button)
        btnPLOT.ForeColor = Color.DarkGray
        btnSCROLLX.ForeColor = Color.DarkGray
        btnSCROLLY.ForeColor = Color.DarkGray
        btnSIZEX.ForeColor = Color.DarkGray
        btnSIZEY.ForeColor = Color.DarkGray
        btnZOOM.ForeColor = Color.DarkGray
        WhichButton.ForeColor = Color.White
        WhichButton.Focus()
    End Sub

    Private Sub btnPLOT_Click(sender As Object, e As EventArgs) Handles btnPLOT.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_PLOT
        MakeWhiteForeColor(btnPLOT)
        ChartCursor = Cursors.Default
    End Sub

    Private Sub btnSCROLLX_Click(sender As Object, e As EventArgs) Handles btnSCROLLX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_SCROLLX
        MakeWhiteForeColor(btnSCROLLX)
        ChartCursor = Cursors.SizeWE
    End Sub

    Public Sub ConnectMe(ShowAreYouSure As Boolean)
        Dim Response As MsgBoxResult
        If ShowAreYouSure Then
            Response = MsgBox("Are you sure you want to launch the connection console?" & vbCr & vbCr & _
                          "Click OK to launch the connection console.", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Connection console")
        Else
            Response = MsgBoxResult.Ok
        End If
        ' When ShowAreYouSure is False, the prompt is skipped and the response is treated as OK.
        If Response = MsgBoxResult.Ok Then
            frmLOGGING.Hide()
            frmCONNECT.Hide()
            frmCHARTOPTIONS.Hide()
            ' Make sure connections are closed down nicely !
            ' kill the modBUS loop
            If tmrmodBUSTCP.Enabled Then
                tmrmodBUSTCP.Stop()
                DelaymS(1000)
            End If
            If tmrmodBUSSERIAL.Enabled Then
                tmrmodBUSSERIAL.Stop()
                DelaymS(1000)
            End If
            btnLOGGING.Enabled = False
            btnSETUP.Enabled = False
            frmLOGGING.StopLogging()
            tmrLEDS.Enabled = False
            tmrSECOND.Enabled = False
            Me.Hide()
            ' Do all initialisations !
            frmCONNECT.InitMe()
            ' startup screen
            frmCONNECT.Show()
            ' start up any connection
            frmCONNECT.StartRoutine()
        Else
            ' stay here
        End If
    End Sub

    Private Sub btnCONNECT_Click(sender As Object, e As EventArgs) Handles btnCONNECT.Click
        ' Show connection console
        ConnectMe(True)
    End Sub

    Private Sub btnSCROLLY_Click(sender As Object, e As EventArgs) Handles btnSCROLLY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_SCROLLY
        MakeWhiteForeColor(btnSCROLLY)
        ChartCursor = Cursors.SizeNS
    End Sub

    Private Sub btnSIZEX_Click(sender As Object, e As EventArgs) Handles btnSIZEX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_SIZEX
        MakeWhiteForeColor(btnSIZEX)
        ChartCursor = Cursors.SizeWE
    End Sub

    Private Sub btnSIZEY_Click(sender As Object, e As EventArgs) Handles btnSIZEY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_SIZEY
        MakeWhiteForeColor(btnSIZEY)
        ChartCursor = Cursors.SizeNS
    End Sub

    Private Sub btnZOOM_Click(sender As Object, e As EventArgs) Handles btnZOOM.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_ZOOM
        MakeWhiteForeColor(btnZOOM)
        ChartCursor = Cursors.Cross
    End Sub

    Private Sub btnQUIT_Click(sender As Object, e As EventArgs) Handles btnQUIT.Click
        ' Quit out of software
        ExitApp(True)
    End Sub

    Private Sub Chart_MouseCaptureChanged(sender As Object, e As EventArgs) Handles Chart.MouseCaptureChanged

    End Sub

    Private Sub Chart_OnModeChange(sender As Object, e As EventArgs) Handles Chart.OnModeChange

    End Sub

    Private Sub Chart_OnMouseDown(sender As Object, e As AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEvent) Handles Chart.OnMouseDown
        ' set the mouse cursor
        Cursor.Current = ChartCursor
        If e.button = 2 Then
            ' Trap right mouse button for menu button :-)
            popupMenuCHART.Show(Chart, e.x, e.y)
        End If
    End Sub

    Private Sub Chart_OnMouseMove(sender As Object, e As AxiStripChartXControl.IiStripChartXEvents_OnMouseMoveEvent) Handles Chart.OnMouseMove
        ' set the mouse cursor
        Cursor.Current = ChartCursor
    End Sub

    Private Sub btnOPTIONS_Click(sender As Object, e As EventArgs) Handles btnOPTIONS.Click
        ' For graph options !
        frmCHARTOPTIONS.Show()
        frmCHARTOPTIONS.BringToFront()
    End Sub

#End Region

#Region "GENERAL EVENTS"

    ' This is used to update the chart, every <UPDATE RATE> seconds.
    ' it also performs any timed logging functionalities
    ' NB: This function can only happen if a communications channel
    ' has been established ... it relies on data received !
    Private Sub tmrSECOND_Tick(sender As Object, e As EventArgs) Handles tmrSECOND.Tick
        ' The timer is disabled for the length of the handler, so chart updates and log writes
        ' cannot overlap a second tick. It is re-enabled at the end.
        If tmrSECOND.Enabled = False Then Exit Sub
        tmrSECOND.Enabled = False
        ' Now see if new sample is needed. This is based on the time !
        ' One sample per second is a minimum ! Anything less would give a stepped / chunky look
        If Now.Second <> PreviousSecond Then ' we have gone to a new second?
            ' Charting has to be done here in the TCP section or in the serial section after data has been received ......
            ' this is because the update of the chart is triggered HERE so you could get a phantom update on the chart
            ' if data is NOT coming in !
            ChartingCounter = ChartingCounter + 1
            ' ChartInterval counts new seconds. For example, with ChartInterval = 5, UpdateChart
            ' runs on every fifth change of Now.Second.
            If ChartingCounter >= ChartInterval Then
                ChartingCounter = 0
                UpdateChart()
            End If ' time to update chart
            ' delayed start
            If QMALogging.DelayedStart And (QMALogging.LoggingStarted = False) And QMALogging.LoggingStartTriggered = True Then
                ' The start fires only when a tick lands in the exact date, hour and minute of
                ' DelayStartTime.
                If (QMALogging.DelayStartTime.Date = Now.Date) And (QMALogging.DelayStartTime.Hour = Now.Hour) And (QMALogging.DelayStartTime.Minute = Now.Minute) Then
                    ' now start logging
                    QMALogging.LoggingStarted = True
                    ' Log to file
                    txtLOGGING_INFO.Text = "LOGGING"
                    ' Colour in txtLOGGING_INFO
                    txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen
                    frmLOGGING.Label6.ForeColor = Color.MediumSeaGreen
                    frmLOGGING.Label6.Text = "LOGGING"
                    frmLOGGING.InitLogFile(QMALogging.LogFileName)
                    ' Show view log button
                    frmLOGGING.btnVIEWLOG.Enabled = True
                End If
            End If
            ' stop logging
            If QMALogging.LoggingStarted Then
                If QMALogging.DelayedStop Then
                    ' See if we need to stop now ....
                    If (Now.Date = QMALogging.DelayStopTime.Date) And (Now.Hour = QMALogging.DelayStopTime.Hour) And (Now.Minute >= QMALogging.DelayStopTime.Minute) Then
                        frmLOGGING.StopLogging()
                        ' hide view log button
                        frmLOGGING.btnVIEWLOG.Enabled = False
                        ' don't check the log time counter !
                        Exit Sub
                    End If
                End If
            End If
            ' Datalogging
            If QMALogging.LoggingStarted Then
                QMALogging.LoggingCounter = QMALogging.LoggingCounter + 1
                ' LoggingInterval is in seconds. For example, 10 gives one appended log line on
                ' every tenth new second.
                If QMALogging.LoggingCounter >= QMALogging.LoggingInterval Then
                    QMALogging.LoggingCounter = 0 ' reset counter
                    QMALogging.LogDate = Now.Date
                    ' The parts are not zero-padded, so 09:05:03 is stored as "9:5:3".
                    QMALogging.LogTime = Now.TimeOfDay.Hours & ":" & Now.TimeOfDay.Minutes & ":" & Now.TimeOfDay.Seconds
                    ' Save all data to file
                    AppendToLogFile("")
                End If ' loggingcounter = logginginterval
            End If ' LoggingStarted
        End If ' now.second <> previoussecond
        ' This runs on every tick, even when the second has not changed, so the comparison above
        ' fires once per new second.
        PreviousSecond = Now.Second
        tmrSECOND.Enabled = True
    End Sub

#End Region

#Region "BUTTON EVENTS"

    Private Sub btnLOGGING_Click(sender As Object, e As EventArgs) Handles btnLOGGING.Click
        ' Bring up logging options
        frmLOGGING.Show()
        frmLOGGING.PrepareLogWindow(QMALogging.LoggingStartTriggered)
        frmLOGGING.BringToFront()
    End Sub

    Private Sub tmrRX_LED_Tick(sender As Object, e As EventArgs) Handles tmrRX_LED.Tick
        tmrRX_LED.Enabled = False
        LEDState(LED.COMMS, False)
    End Sub

    Private Sub btnSETUP_Click(sender As Object, e As EventArgs) Handles btnSETUP.Click
        frmPARAMETERS.Show()
        frmPARAMETERS.BringToFront()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter

    End Sub

    Private Sub btnHELP_Click(sender As Object, e As EventArgs) Handles btnHELP.Click
        ' Show the help file - this is the most current part of the manual
        ' MESSAGE # 130 (computers main page)
        System.Windows.Forms.Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "130")
    End Sub

    Private Sub btnABOUT_Click(sender As Object, e As EventArgs) Handles btnABOUT.Click
        ' Show / update the about box
        With frmABOUT
            .lblSOFTWARENAME.Text = Application.ProductName
            .lblSOFTWARENUMBER.Text = "36265"
            .lblSOFTWAREVERSION.Text = Application.ProductVersion
            .lblCONTROLFIRMWARE.Text = QMAVariables.FirmwareVersion
            .lblOSCFIRMWARE.Text = QMAVariables.SensorFirmwareVersion
            .lblOSCSERIAL.Text = QMAVariables.SensorSerial
            .lblINSTSERIAL.Text = QMAVariables.InstrumentSerial
        End With
        ' The sensor version / serial number are REALLY from the control board!
        ' ie 3rd line here is for a OSC board SERIAL NUMBER
        frmABOUT.Show()
    End Sub
    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        frmCHARTOPTIONS.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This sets the X span to 0 through 1/144.
        Chart.XAxisMax = 0.006944444444444444
        Chart.XAxisMin = 0.0#
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        Chart.Refresh()
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.xMODE_PLOT
        ChartCursor = Cursors.Default
        MakeWhiteForeColor(btnPLOT)
    End Sub

    Private Sub tmrFLASH_NOTSTABLE_Tick(sender As Object, e As EventArgs) Handles tmrFLASH_NOTSTABLE.Tick
        ' flash the warning picture up !
        If QMAVariables.WarningsBits.OvenTempNotStable Then
            ' Toggling on each tick makes the picture flash while OvenTempNotStable is set. It is
            ' forced hidden once the flag clears.
            picNOTSTABLE.Visible = Not picNOTSTABLE.Visible
        Else
            picNOTSTABLE.Visible = False
        End If
    End Sub

    Private Sub lblERRLINK_Click(sender As Object, e As EventArgs) Handles lblERRLINK.Click
        ' Show window
        frmERRORS.Show()
        frmERRORS.BringToFront()
    End Sub

    Private Sub lblEXTPRESSURE_Click(sender As Object, e As EventArgs) Handles lblEXTPRESSURE.Click

    End Sub

#End Region

#Region " modBUS SERIAL COMMUNICATIONS "

#End Region

#Region " modBUS TCP COMMUNICATIONS "

    ' This is the most complex part of this control
    ' It contains a massive timer with cases called all the time to poll the sensor for data.
    ''' <summary>
    ''' AUGUST 2013: THE PRESSURE READINGS (CALCULATED AND EXTERNAL) ARE ALL UNIVERSAL FLOATS
    ''' THEY ARE THERE FOR 3 VERSIONS OF SOFTWARE !
    ''' IE MILLIBAR / ATMOSPHERES + a display part in mm HGA ?
    ''' </summary>
    Private Sub ProcessFirstBlock(ByVal Registers As Integer())
        ' 30003 === PROCESS STARTS HERE !
        ProcessModBUSConfigBlock(Registers)
        ProcessCorrectionAndLastCal(Registers)
        ProcessNextCal(Registers)
        ProcessAnalogOutputs(Registers, False)
        ProcessAlarms(Registers, False)
        ' Only the low 12 bits of register 29 are used, giving a range of 0 to 4095.
        QMAVariables.SensCorrection = RegA(CUShort(Registers(29) And &HFFF), DivBy.DIV_1000)
        QMAVariables.FixedPressure = GetPressureValue(CUShort(Registers(22)))
        ' External pressure
        QMAVariables.ExtPressureMin = GetPressureValue(CUShort(Registers(44)))
        QMAVariables.ExtPressureMax = GetPressureValue(CUShort(Registers(45)))
        Try
            ' The low 5 bits of register 5 select the gas, giving indices 0 to 31. Any exception
            ' from the lookup leaves GasType as "Error".
            QMAVariables.GasType = GasString(Registers(5) And &H1F)
        Catch ex As Exception
            QMAVariables.GasType = "Error"
        End Try
        QMAVariables.UserGas1FlowCorrection = RegA(CUShort(Registers(38)), DivBy.DIV_1000)
        QMAVariables.UserGas2FlowCorrection = RegA(CUShort(Registers(39)), DivBy.DIV_1000)
        QMAVariables.UserGas3FlowCorrection = RegA(CUShort(Registers(40)), DivBy.DIV_1000)
        QMAVariables.UserGas1MolWeight = RegA(CUShort(Registers(41)), DivBy.DIV_100)
        QMAVariables.UserGas2MolWeight = RegA(CUShort(Registers(42)), DivBy.DIV_100)
        QMAVariables.UserGas3MolWeight = RegA(CUShort(Registers(43)), DivBy.DIV_100)
        ' below is done here because not polling these values for monitoring purposes any more
        QMAVariables.MFCSpan = ((Registers(5) >> 5) And &H7FF)
        ' This uses the high byte of register 10, from 0 to 255.
        QMAVariables.DryerCapacity = ((Registers(10) >> 8) And &HFF)
        ' for some reason due to earlier issues I make this table start at 1 and not 0 ?????
        Dim n As Integer = 62
        Dim i As Integer
        ' Both tables are 1-based and slot 0 is never written. Each entry is a float built from
        ' two registers. DeltaF uses indices 62 to 85, and Ref uses 86 to 109. UpdateSensorWindow
        ' relies on indices 1 to 12.
        For i = 1 To 12 Step 1
            QMAVariables.OscTable1DeltaF(i) = ConvertRegsToSingle(Registers(n), Registers(n + 1))
            n = n + 2
        Next i
        n = 86
        For i = 1 To 12 Step 1
            QMAVariables.OscTable1Ref(i) = ConvertRegsToSingle(Registers(n), Registers(n + 1))
            n = n + 2
        Next i
        ' Firmware version && serial number
        QMAVariables.SensorFirmwareVersion = ConvertRegsToSingle(Registers(60), Registers(61))
        QMAVariables.SensorFirmwareVersion = FormatNum(QMAVariables.SensorFirmwareVersion, 2)
        ' Register 57 is the high word and register 58 the low word. For example, 1 and 2 give
        ' 65538.
        QMAVariables.InstrumentSerial = CStr(CLng(Registers(57) * 65536 + Registers(58)))
        ' median filters
        QMAVariables.BeatMedianFilter = ((Registers(11) >> 5) And &H3)
        QMAVariables.DeltaFMedianFilter = (Registers(11) And &H1F)
    End Sub

    ''' <summary>
    ''' Each tick advances modBUSTCPCounter one step through a fixed cycle. Case 1 requests
    ''' registers from 1 (110 of them), case 5 from 186 (59), and case 9 from 111 (12). Cases 4, 8
    ''' and 12 handle the replies. The empty counts in between give each reply three ticks to
    ''' arrive.
    ''' </summary>
    Private Sub tmrmodBUSTCP_Tick(sender As Object, e As EventArgs) Handles tmrmodBUSTCP.Tick
        Dim Response As MsgBoxResult
        Dim ReadCmdResponse As classmodBUSTCP.CommsResponse
        Dim WriteCmdResponse As classmodBUSTCP.CommsResponse
        Dim RecalCmdResponse As classmodBUSTCP.CommsResponse
        ' A dropped link stops polling first, so no further requests are made while the user
        ' answers the prompt. OK reopens the connection console without asking again.
        If TCPmodBUS.Connected = False Then ' this is a serious issue - communications has been lost without shutting them down
            tmrmodBUSTCP.Stop()
            Response = MsgBox("The modBUS TCP connection has been lost." & vbCr & _
                              "You can either restart the software or exit." & vbCr & vbCr & _
                              "Click OK to restart or cancel to exit.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Critical Communications Error")
            If Response = MsgBoxResult.Ok Then
                ConnectMe(False)  ' Go back to the connection screen
            ElseIf Response = MsgBoxResult.Cancel Then
                ExitApp(False)
            End If
            Exit Sub
        End If
        ' The counter is incremented before the Select, so the Case values are the step just
        ' reached. After a reset to 0, the next tick runs case 1.
        modBUSTCPCounter = modBUSTCPCounter + 1
        Select Case modBUSTCPCounter
            Case 1 ' get sensor values
                ReadCmdResponse = TCPmodBUS.ReadRegisters(TCPmodBUS.Slave, 1, 110)
                ' A BUSY reply leaves the counter running, so the reply is picked up by the
                ' processing case three ticks later.
                If ReadCmdResponse = classmodBUSTCP.CommsResponse.BUSY Then
                    ' do nothing !!! Until next tmrTCP tick.
                ElseIf ReadCmdResponse = classmodBUSTCP.CommsResponse.ERR Then
                    ' Reset counter so that it goes back around
                    modBUSTCPCounter = 0
                    ' TCPModBUSErrors counts consecutive failures and is set back to 0 by every OK
                    ' result. On the fifth failure in a row it resets, and the warning is shown
                    ' once.
                    TCPModBUSErrors = TCPModBUSErrors + 1
                    If TCPModBUSErrors = 5 Then  ' 5 errors in a row !!!
                        TCPModBUSErrors = 0
                        ' The timer is stopped while the modal message box is open, so ticks
                        ' cannot keep polling and stack further boxes behind it. It is started
                        ' again after the box closes.
                        tmrmodBUSTCP.Stop()
                        MsgBox("There is a problem with the modBUS TCP communications." & vbCr & vbCr & _
                                "If the problem persists, you may have to restart the software.", MsgBoxStyle.Exclamation, "Communications Error")
                        tmrmodBUSTCP.Start()
                    End If
                End If
            Case 4 ' do stuff with data received from groups of 2 register !
                ' A result that is neither OK nor ERR falls through both branches. The counter
                ' then carries on to the next request.
                If TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK Then
                    TCPModBUSErrors = 0
                    ProcessFirstBlock(TCPmodBUS.Registers)
                ElseIf TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.ERR Then
                    ' Reset counter so that it goes back around
                    modBUSTCPCounter = 0
                    TCPModBUSErrors = TCPModBUSErrors + 1
                    If TCPModBUSErrors = 5 Then  ' 5 errors in a row !!!
                        TCPModBUSErrors = 0
                        tmrmodBUSTCP.Stop()
                        MsgBox("There is a problem with the modBUS TCP communications." & vbCr & vbCr & _
                                "If the problem persists, you may have to restart the software.", MsgBoxStyle.Exclamation, "Communications Error")
                        tmrmodBUSTCP.Start()
                    End If
                End If
            Case 5 ' read the main block of registers
                WriteCmdResponse = TCPmodBUS.ReadRegisters(TCPmodBUS.Slave, 186, 59)
                If WriteCmdResponse = classmodBUSTCP.CommsResponse.BUSY Then
                    ' Do nothing
                ElseIf WriteCmdResponse = classmodBUSTCP.CommsResponse.ERR Then
                    ' Reset counter so that it goes back around
                    modBUSTCPCounter = 0
                    TCPModBUSErrors = TCPModBUSErrors + 1
                    If TCPModBUSErrors = 5 Then  ' 5 errors in a row !!!
                        TCPModBUSErrors = 0
                        tmrmodBUSTCP.Stop()
                        MsgBox("There is a problem with the modBUS TCP communications." & vbCr & vbCr & _
                                "If the problem persists, you may have to restart the software.", MsgBoxStyle.Exclamation, "Communications Error")
                        tmrmodBUSTCP.Start()
                    End If
                End If
            Case 8
                ' Only an OK result is acted on here. Any other result lets the counter run on to
                ' case 9 without counting an error.
                If TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK Then
                    ' Keep processing from the last case !
                    TCPModBUSErrors = 0
                    ' MODBUS MAIN BLOCK
                    ProcessModBUSMainBlock(TCPmodBUS.Registers)
                End If
            Case 9
                RecalCmdResponse = TCPmodBUS.ReadRegisters(TCPmodBUS.Slave, 111, 12)
                If RecalCmdResponse = classmodBUSTCP.CommsResponse.BUSY Then
                    ' do nothing !!! Until next tmrTCP tick.
                ElseIf RecalCmdResponse = classmodBUSTCP.CommsResponse.ERR Then
                    ' Reset counter so that it goes back around
                    modBUSTCPCounter = 0
                    TCPModBUSErrors = TCPModBUSErrors + 1
                    If TCPModBUSErrors = 5 Then  ' 5 errors in a row !!!
                        TCPModBUSErrors = 0
                        tmrmodBUSTCP.Stop()
                        MsgBox("There is a problem with the modBUS TCP communications." & vbCr & vbCr & _
                                "If the problem persists, you may have to restart the software.", MsgBoxStyle.Exclamation, "Communications Error")
                        tmrmodBUSTCP.Start()
                    End If
                End If
            Case 12 ' sensor settings
                If TCPmodBUS.RESULT = classmodBUSTCP.CommsResponse.OK Then
                    ' Flash Green LED (COMMS) via timer
                    TCPModBUSErrors = 0
                    LEDState(LED.COMMS, True)
                    tmrRX_LED.Enabled = True
                    ' SENSOR SETTINGS !
                    ProcessSensorSettings(TCPmodBUS.Registers)
                    ' Update graph !
                    DoWholeProcess()
                End If
            Case Is >= 13
                ' Do any writes here until at least one read is successful
                If MyCommsStatus.WritePending Then
                    ' Pinning the counter at 13 makes the next tick count to 14, which still falls
                    ' in this case. Polling reads are therefore held off for as long as
                    ' WritePending stays set. Once it clears, the counter returns to 0 and the
                    ' cycle restarts at case 1.
                    modBUSTCPCounter = 13 ' send completed and write pending . If there is an error then resend
                    MyCommsStatus.CanIWrite = True ' when tmrmodBUSTCP goes round then this makes sure a read is WAITING
                Else
                    ' No write is pending, so the next tick starts a fresh read at case 1.
                    modBUSTCPCounter = 0
                End If
        End Select
    End Sub

    Private Sub ProcessSensorSettings(ByVal Registers As Integer())
        QMAVariables.MFCFlowRateSetpoint = RegA(CUShort(Registers(111)), DivBy.DIV_10)
        QMAVariables.IntMoistGenVal = ConvertRegsToSingle(Registers(112), Registers(113))
        ' Registers 114 and 115 each pack two bytes. Register 114 holds the oven setpoint (high)
        ' and the calibration day (low). Register 115 holds the month (high) and the year (low).
        QMAVariables.OvenSetpoint = ((Registers(114) >> 8) And &HFF)
        QMAVariables.CalDateDay = ((Registers(114)) And &HFF)
        QMAVariables.CalDateMonth = ((Registers(115) >> 8) And &HFF)
        QMAVariables.CalDateYear = ((Registers(115)) And &HFF)
        QMAVariables.SamplePhaseTime = RegA(CUShort(Registers(116)), DivBy.DIV_1)
        QMAVariables.RefPhaseTime = RegA(CUShort(Registers(117)), DivBy.DIV_1)
        QMAVariables.SettlingCycles = RegA(CUShort(Registers(118)), DivBy.DIV_1)
        QMAVariables.CalibrationCycles = RegA(CUShort(Registers(119)), DivBy.DIV_1)
        ' Register 120 is not read in this method.
        QMAVariables.CalCellPressure = RegA(CUShort(Registers(121)), DivBy.DIV_100)
    End Sub

    Public Sub UpdateSensorWindow() ' update sensor reading details !
        Dim i As Integer
        ' Nothing is updated until the sensors form has been loaded.
        If SensorFormLoaded = False Then Exit Sub
        i = 0
        With frmSENSORS
            .lblMFCSPAN.Text = QMAVariables.MFCSpan
            .lblDRYERCAPACITY.Text = QMAVariables.DryerVolRemaining
            .lblMOISTGENLIFE.Text = QMAVariables.MGRemaining
            .lblMFCFLOWSP.Text = QMAVariables.MFCFlowRateSetpoint
            .lblINTMOISTGEN.Text = QMAVariables.IntMoistGenVal
            .lblOVENSP.Text = QMAVariables.OvenSetpoint
            .lblCALDAY.Text = QMAVariables.CalDateDay
            .lblCALMONTH.Text = Month(CInt(QMAVariables.CalDateMonth))
            .lblCALYEAR.Text = QMAVariables.CalDateYear
            .lblSAMPLEPHASE.Text = QMAVariables.SamplePhaseTime
            .lblREFPHASE.Text = QMAVariables.RefPhaseTime
            .lblSETTLINGCYC.Text = QMAVariables.SettlingCycles
            .lblCALCYCLES.Text = QMAVariables.CalibrationCycles
            .lblCALCELLPRES.Text = QMAVariables.CalCellPressure
            .lblSENSCORRECTION.Text = QMAVariables.LastCalibration.CorrectionFactor
            ' LoadingValues stays True while the text boxes are filled programmatically and is
            ' cleared at the end.
            .LoadingValues = True
            For Each MyControl As Control In frmSENSORS.TableLayoutPanel1.Controls
                If InStr(MyControl.Name, "txtDF") Then
                    If MyControl.ForeColor <> Color.Red Then ' only update if not being edited !!!!!
                        ' The table index comes from the control name. For example, "txtDF7" gives
                        ' "7" from character 6 onward. Every control whose name contains "txtDF"
                        ' must end in a number from 1 to 12, or CInt or the table lookup fails.
                        i = CInt(Mid(MyControl.Name, 6, (MyControl.Name.Length - 5)))
                        MyControl.Text = QMAVariables.OscTable1DeltaF(i)
                    End If
                End If
            Next
            For Each MyControl As Control In frmSENSORS.TableLayoutPanel1.Controls
                If InStr(MyControl.Name, "txtREF") Then
                    If MyControl.ForeColor <> Color.Red Then ' only update if not being edited !!!!!
                        ' For example, "txtREF12" gives "12" from character 7 onward. The same 1
                        ' to 12 rule applies.
                        i = CInt(Mid(MyControl.Name, 7, (MyControl.Name.Length - 6)))
                        MyControl.Text = QMAVariables.OscTable1Ref(i)
                    End If
                End If
            Next
            If .txtCLEARCHANGES.Visible Then
                .txtCLEARCHANGES.Visible = False
                .btnCLEARCHANGES.Enabled = True
            End If
            .LoadingValues = False
        End With
        ' Now update the advanced sensor readings !
        If frmSENSORS.GotFirstLotOfData = False Then
            frmSENSORS.ShowNowValuesInAdjust()
            frmSENSORS.GotFirstLotOfData = True
        End If
    End Sub

#End Region

End Class
