' Starts the main screen and its strip chart, starts Modbus polling over TCP or serial, and
' decodes packed configuration registers into alarm and analog output settings. Register words are
' copied into the shared Registers array by MergeRegisters. ProcessAlarms splits the bit fields
' out of word 2 and ProcessAnalogOutputs splits those of word 3. Unless JustType is set, both then
' turn setpoint registers into display text through GetParameterValue, which scales by parameter
' and, for pressure parameters, by the configured pressure unit. Load reads the flow unit from a
' text file beside the executable, and most close requests are routed to ExitApp.
Imports AxiStripChartXControl

Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies matching indices, not an offset: Start 10 and NumRegs 4 copy Regs(10) to Regs(13)
    ''' into Registers(10) to Registers(13), so Regs must be at least Start + NumRegs long. NumRegs
    ''' 0 copies nothing but still clears the serial error count.
    ''' </summary>
    Private Sub MergeRegisters(ByVal Regs() As Int32, ByVal Start As Integer, ByVal NumRegs As Integer)
        SERIALmodBUSErrors = 0
        For i As Integer = Start To Start + (NumRegs - 1)
            Registers(i) = Regs(i)
        Next
    End Sub
    ''' <summary>
    ''' Zeroes every entry in place; the array length is unchanged.
    ''' </summary>
    Private Sub ClearRegisters()
        For i As Integer = 0 To Registers.Length - 1
            Registers(i) = 0
        Next
    End Sub
#Region "LEDS"
    ' Funct to turn LEDS on and off
    Private Sub LEDState(ByVal WhichLed As LED, ByVal OnOff As Boolean)
        If WhichLed = LED.COMMS Then
            If OnOff = False Then
                LED_COMMS.Image = My.Resources.OFF_2
            Else
                LED_COMMS.Image = My.Resources.BLUE_ON2
            End If
        End If
        If WhichLed = LED.ALARM1 Then
            If OnOff = False Then
            Else
            End If
        End If
        If WhichLed = LED.ALARM2 Then
            If OnOff = False Then
            Else
            End If
        End If
        If WhichLed = LED.ERRORS Then
            If OnOff = False Then
            Else
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' The screen, flasher timer and chart are set up before the polling timer starts, so the first
    ''' tick finds them ready. NumberOfReadings restarts from zero here.
    ''' </summary>
    Public Sub InitMainScreen()
        NumberOfReadings = 0
        BlankMainScreenValues()
        tmrLEDS.Enabled = True
        Init()

        InitChart()

        ' Start comms for first time
        If MyConnectionType = ConnectionType.TCP Then
            modBUSTCPCounter = 0 ' start counter
            ' Only the TCP path sets frmCONNECT's ReadSource to NormalComms before polling; the
            ' serial path just resets its counter.
            frmCONNECT.ReadSource = frmCONNECT.MyReadSource.NormalComms
            tmrmodBUSTCP.Start() ' start communications 
        Else
            modBUSSERIALCounter = 0 ' start counter
            tmrmodBUSSERIAL.Start() ' start communications
        End If
    End Sub
    Public Sub InitChart()
        ' Existing chart data is cleared only when FirstLoad is set; otherwise the axis and mode
        ' are reapplied over the old data.
        If FirstLoad Then
            Chart.ClearData()
        End If
        Chart.XAxisMax = 1 / 144
        Chart.XAxisMin = 0.00
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.scMovingNormalXY
        MakeWhiteForeColor(btnPLOT)
    End Sub
    Private Sub frmMAIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A close raised by an Application.Exit call goes ahead; any other close is cancelled and
        ' handed to ExitApp(True).
        If e.CloseReason = System.Windows.Forms.CloseReason.ApplicationExitCall Then Exit Sub
        e.Cancel = True ' don't close
        ExitApp(True)
    End Sub

    Private Sub frmMAIN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' get reading units ( Ml/min or sccm) - just return default in case of problem
        Dim reader As System.IO.StreamReader
        Dim s As String
        Try
            ' Only the first line of FlowUnits.txt in the startup folder is read.
            reader = New System.IO.StreamReader(Application.StartupPath + "\FlowUnits.txt")
            s = reader.ReadLine()
            ' A line matching neither text leaves FlowUnits, the sensor labels and the combo
            ' unchanged.
            If s = "ml/min" Then
                QMAVariables.FlowUnits = FlowUnit.ml_min
                frmSENSORS.lblMFC_SPAN.Text = "MFC span (ml/min)"
                frmSENSORS.lblMFC_Flow.Text = "MFC flow s/p (ml/min)"
                comboFLOWUNIT.SelectedIndex = 0
            ElseIf s = "sccm" Then
                QMAVariables.FlowUnits = FlowUnit.sccm
                frmSENSORS.lblMFC_SPAN.Text = "MFC span (sccm)"
                frmSENSORS.lblMFC_Flow.Text = "MFC flow s/p (sccm)" ' sccm = standard c.c / minute
                comboFLOWUNIT.SelectedIndex = 1
            End If
            reader.Close()
        Catch ex As Exception
            ' A missing or unreadable file falls back to ml/min, but the labels and combo
            ' selection are not set on this path.
            QMAVariables.FlowUnits = FlowUnit.ml_min
        End Try
    End Sub
    '-- sets up standard filename used for LOG FILE
    '- Returns string with full path and filename
    Public Function GetLogFile(Optional ByVal LogPath As String = Nothing) As String
        Dim filename As String
        Dim pTime As String
        Dim pDate As Date = Nothing
        pDate = Today
        Dim settingsPath As String
        If LogPath Is Nothing Then
            settingsPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\"
        Else
            settingsPath = LogPath
        End If
        pTime = Format(DateTime.Now.Hour, "00") + "." + Format(DateTime.Now.Minute, "00") + "." + Format(DateTime.Now.Second, "00")
        filename = Format(Now.Date, "dd-MM-yy") & " " & pTime & ".log"
        filename = settingsPath + "QMA_" + filename
        Return filename
    End Function
    Private Sub tmrLEDS_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrLEDS.Tick
        ' Flasher alternates between True and False once per tmrLEDS interval.
        Flasher = Not Flasher
    End Sub
    ''' <summary>
    ''' Called once per completed reading. After the counter and every window are refreshed,
    ''' tmrSECOND is started on the first call and left running on later ones.
    ''' </summary>
    Private Sub DoWholeProcess()
        NumberOfReadings += 1 ' count our readings
        UpdateMainValues()
        UpdateParamsWindow()
        UpdateMonitorWindow()
        UpdateCalWindow()
        UpdateSensorWindow()
        UpdateCalHistoryWindow()
        If tmrSECOND.Enabled = False Then tmrSECOND.Enabled = True ' start alarm countdown
    End Sub
    Public Sub ProcessAlarms(ByVal Registers() As Int32, Optional ByVal JustType As Boolean = False)
        ' Register 2 packs bits 0-3 as the alarm 1 parameter, bits 4-7 for alarm 2 and bits 8-11
        ' for alarm 3, with bits 12-15 as the latch flags of alarms 1-4. Example: &H1321 gives
        ' parameters 1, 2 and 3, with only alarm 1 latched.
        Dim data As UInt16 = Registers(2)
        QMAVariables.Alarms(1).intAlarmParam = (data And &HF)
        QMAVariables.Alarms(1).AlarmParam = ParamString(data And &HF) ' AP
        QMAVariables.Alarms(1).AlarmLatched = CBool((data And &H1000) <> 0) ' AL

        QMAVariables.Alarms(2).intAlarmParam = (CUShort(data >> 4) And &HF) ' AP
        QMAVariables.Alarms(2).AlarmParam = ParamString((CUShort(data >> 4)) And &HF)
        QMAVariables.Alarms(2).AlarmLatched = CBool((data And &H2000) <> 0) ' AL

        QMAVariables.Alarms(3).intAlarmParam = (CUShort(data >> 8) And &HF)
        QMAVariables.Alarms(3).AlarmParam = ParamString((CUShort(data >> 8)) And &HF)
        QMAVariables.Alarms(3).AlarmLatched = CBool((data And &H4000) <> 0) ' AL

        QMAVariables.Alarms(4).AlarmLatched = CBool((data And &H8000) <> 0)

        ' With JustType set, only the parameter types and latches are refreshed and the stored
        ' setpoints are kept.
        If JustType = True Then Exit Sub

        ' Registers 12-17 hold low/high setpoint pairs for alarms 1-3, each decoded with that
        ' alarm's own parameter code.
        QMAVariables.Alarms(1).AlarmLoSp = GetParameterValue(CInt(QMAVariables.Alarms(1).intAlarmParam), Registers(12)) ' ParameterLO(Alarm1Param)
        QMAVariables.Alarms(1).AlarmHiSp = GetParameterValue(CInt(QMAVariables.Alarms(1).intAlarmParam), Registers(13)) ' ParameterHI(Alarm1Param)

        QMAVariables.Alarms(2).AlarmLoSp = GetParameterValue(CInt(QMAVariables.Alarms(2).intAlarmParam), Registers(14)) ' ParameterLO(Alarm2Param)
        QMAVariables.Alarms(2).AlarmHiSp = GetParameterValue(CInt(QMAVariables.Alarms(2).intAlarmParam), Registers(15)) ' ParameterHI(Alarm2Param)

        QMAVariables.Alarms(3).AlarmLoSp = GetParameterValue(CInt(QMAVariables.Alarms(3).intAlarmParam), Registers(16)) ' ParameterLO(Alarm3Param)
        QMAVariables.Alarms(3).AlarmHiSp = GetParameterValue(CInt(QMAVariables.Alarms(3).intAlarmParam), Registers(17)) ' ParameterHI(Alarm3Param)


        ' Alarm 4 has no parameter or setpoints; its fault mask is register 9 as decimal text.
        QMAVariables.Alarms(4).FaultMask = Registers(9).ToString

    End Sub

    Public Sub ProcessAnalogOutputs(ByVal Registers() As Int32, Optional ByVal JustType As Boolean = False)
        Dim data As UInt16
        ' Register 3 packs bits 0-3 as the OP1 parameter and bits 4-7 as the OP2 parameter. A
        ' clear bit 8 or 9 means 4-20mA for OP1 or OP2, and a set bit means 1-5V. Example: &H152
        ' gives OP1 parameter 2 at 1-5V and OP2 parameter 5 at 4-20mA.
        data = Registers(3) And &HF
        QMAVariables.AnalogOutput.OP1Param = data.ToString
        data = Registers(3) >> 4
        data = data And &HF
        QMAVariables.AnalogOutput.OP2Param = data.ToString

        data = Registers(3)
        If (data And &H100) = 0 Then QMAVariables.AnalogOutput.OP1Type = OPType.TYPE4_20mA Else QMAVariables.AnalogOutput.OP1Type = OPType.TYPE1_5V
        If (data And &H200) = 0 Then QMAVariables.AnalogOutput.OP2Type = OPType.TYPE4_20mA Else QMAVariables.AnalogOutput.OP2Type = OPType.TYPE1_5V

        If JustType = True Then Exit Sub
        ' Registers 18-21 hold the low/high setpoints for OP1 then OP2. The parameter is stored as
        ' text, so CInt converts it back before decoding.
        QMAVariables.AnalogOutput.OP1LowSetpoint = GetParameterValue(CInt(QMAVariables.AnalogOutput.OP1Param), Registers(18))
        QMAVariables.AnalogOutput.OP1HighSetpoint = GetParameterValue(CInt(QMAVariables.AnalogOutput.OP1Param), Registers(19))

        QMAVariables.AnalogOutput.OP2LowSetpoint = GetParameterValue(CInt(QMAVariables.AnalogOutput.OP2Param), Registers(20))
        QMAVariables.AnalogOutput.OP2HighSetpoint = GetParameterValue(CInt(QMAVariables.AnalogOutput.OP2Param), Registers(21))

    End Sub
    ''' <summary>
    ''' psig and psia pass through RegA with DIV_10, while barg, bara and MPa use DIV_100. mmHg and
    ''' any other unit return the raw integer as text.
    ''' </summary>
    Private Function GetPressureValue(ByVal Units As PressUnit, ByVal Val As Integer) As String
        Select Case Units
            Case PressUnit.psig
                GetPressureValue = RegA(Val, DivBy.DIV_10)
            Case PressUnit.psia
                GetPressureValue = RegA(Val, DivBy.DIV_10)
            Case PressUnit.barg
                GetPressureValue = RegA(Val, DivBy.DIV_100)
            Case PressUnit.bara
                GetPressureValue = RegA(Val, DivBy.DIV_100)
            Case PressUnit.MPa
                GetPressureValue = RegA(Val, DivBy.DIV_100)
            Case PressUnit.mmHg
                GetPressureValue = Val.ToString
            Case Else 'In
                GetPressureValue = Val.ToString
        End Select
    End Function
    ''' <summary>
    ''' Codes matching no case leave the result as Nothing. CPr and CVr take their scaling from the
    ''' current system pressure unit, so the same register reads differently after a unit change.
    ''' </summary>
    Private Function GetParameterValue(ByVal Val As Parameter, ByVal RegVal As Integer) As String
        Select Case Val
            Case Parameter.BPC : GetParameterValue = RegA(CUShort(RegVal), DivBy.DIV_10)
            Case Parameter.Sam : GetParameterValue = RegVal.ToString
            Case Parameter.Stb : GetParameterValue = RegVal.ToString
            Case Parameter.CA : GetParameterValue = RegA(CUShort(RegVal), DivBy.DIV_10)
            Case Parameter.DC : GetParameterValue = RegB(CUShort(RegVal), DivBy.DIV_10)
            Case Parameter.DS : GetParameterValue = RegVal.ToString
            Case Parameter.RV : GetParameterValue = RegB(CUShort(RegVal), DivBy.DIV_10)
            Case Parameter.PC : GetParameterValue = RegA(CUShort(RegVal), DivBy.DIV_10)
            Case Parameter.CPr, Parameter.CVr : GetParameterValue = GetPressureValue(QMAVariables.SystemConfiguration.PressureUnits, RegVal)
        End Select
    End Function
    Private Sub SetText(ByVal Txt As String, ByVal TxtControl As Control)
        If TxtControl.Text <> Txt Then TxtControl.Text = Txt ' avoids flickering when setting data
    End Sub

End Class
