' Shared state and helpers for a desktop tool that reads and writes instrument registers through
' one of two link objects, serial or TCP, with MyConnectionType choosing between them. Readings
' are kept mostly as display strings in the single QMAVariables structure. Main must size that
' structure's arrays before any code indexes them. AppendToLogFile writes one tab-separated row
' from QMAVariables and the main window to the file named in QMALogging. The update check spans
' several calls: CheckForNewVersionAsync starts a download and returns BUSY, then Completed calls
' IsNewVersionAvailable to compare version numbers and reports the outcome on frmABOUT.
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Runtime.InteropServices
Module GLOBALS

    ''' <summary>
    ''' Slave address passed to the serial link's WriteRegister; the TCP path uses TCPmodBUS.Slave
    ''' instead.
    ''' </summary>
    Public SerialSlave As Integer = 0
    ''' <summary>
    ''' GetRegister and WriteSingleRegister test only for TCP, so any other value, including the
    ''' default zero, goes to the serial link.
    ''' </summary>
    Public MyConnectionType As ConnectionType
    Public SerialmodBUS As New classmodBUS
    Public TCPmodBUS As New classmodBUSTCP
    ''' <summary>
    ''' Counted down once per DelayTimer tick; Delay spins until it reaches zero.
    ''' </summary>
    Private Pause As Byte
    Public Const SIMULATE = 0
    Public CommsError As Boolean = False
    Public MyCommsStatus As CommsStatus
    ''' <summary>
    ''' A separate flag from MyCommsStatus.WritePending; Init resets only the structure's copy.
    ''' </summary>
    Public WritePending As Boolean = False
    ''' <summary>
    ''' Index 0 is a placeholder, so month numbers 1 to 12 index their names directly.
    ''' </summary>
    Public Month() As String = {"None", "Jan", "Feb", "Mar", "Apr", "May", "Jun", _
    "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
    Public OutPutTypeString() As String = {"4-20mA", "1-5V"}
    ''' <summary>
    ''' Sixteen entries, so indices 10 to 15 show "err" instead of throwing; the first ten follow
    ''' the order of the Parameter enum's first ten values.
    ''' </summary>
    Public ParamString() As String = {"ppmV", "ppmW", "mg/m³", "PA", "Lbmmscf", "Dew point", "Oven temp.", "Flow rate", _
                                      "Cell pressure", "Ext. line pressure", "err", "err", "err", "err", "err", "err"}
    ''' <summary>
    ''' The same ten names as ParamString with no padding, so any index of 10 or more throws.
    ''' </summary>
    Public AlarmAnalogOpString() As String = {"ppmV", "ppmW", "mg/m³", "PA", "Lbmmscf", "Dew point", "Oven temp.", "Flow rate", _
                                              "Cell pressure", "Ext. line pressure"}
    ''' <summary>
    ''' Same order as the GasType enum, so CInt of a GasType value indexes its name, for example
    ''' GasType.CO2 = 10 gives "CO2".
    ''' </summary>
    Public GasString() As String = {"Air", "Ar", "CH4", "C2H2", "C2H4", "C2H6", "C3H6", "C3H8", "C4H10", "CO", "CO2", "H2", "He", _
                                    "Kr", "N2", "Ne", "NH3", "NO", "N2O", "O2", "XE", "UserGas1", "UserGas2", "UserGas3"}

    ''' <summary>
    ''' The twelve entries follow the order of the first twelve MyWarnings fields, from
    ''' OvenTempNotStable to OscPCBError.
    ''' </summary>
    Public FaultsString() As String = {"Oven temp. stability", "Enclosure temperature", "MFC control", "Cell pressure sensor", "Ext. pressure sensor", "Field cal. error", "Beat frequency", "ppmV over range", "Oven temperature sensor ", "mA output 1 ", "mA output 2", "Oscillator communications"}

    ''' <summary>
    ''' A value-type structure; its array fields stay Nothing until Main allocates them.
    ''' </summary>
    Public QMAVariables As InstVars
    Public FirstLoad As Boolean = True
    Public Drag As Boolean

    Public Mousex As Integer
    Public Mousey As Integer
    Public ChartingCounter As Integer = 0
    ''' <summary>
    ''' ChartingCounter is compared against this, so with 5 only every fifth sample reaches the
    ''' chart.
    ''' </summary>
    Public ChartInterval As Integer = 5 ' only add to the chart every nth second
    Public CanStartLogging As Boolean = False
    Public QMALogging As Logging
    Public Sub Main()
        ' With 100 ms ticks, each unit of Delay's argument lasts about a tenth of a second.
        DelayTimer.Interval = 100
        DelayTimer.Enabled = False
        ' DelayTimer has no Handles clause anywhere, so this line is the only thing that wires the
        ' tick to the countdown.
        AddHandler DelayTimer.Tick, AddressOf DelayTimer_tick
        ' Setup static arrays 
        QMAVariables.SystemStatus.RelayAlarmStatus = New RelayAlarmStatusFlag(5) {}
        ' A VB array bound of 5 gives six elements, indices 0 to 5; the oscillator tables below
        ' get fourteen each.
        QMAVariables.Alarms = New AlarmConfig(5) {}
        QMAVariables.OscTable1DeltaF = New String(13) {}
        QMAVariables.OscTable1Ref = New String(13) {}
        MyNewVersionResult = NewVersionResult.HAVENTCHECKED

    End Sub

    ''' <summary>
    ''' Returns the value already cached in the chosen link's register array; this function causes
    ''' no bus traffic. Addr must lie within that array's bounds.
    ''' </summary>
    Public Function GetRegister(ByVal Addr As Integer) As Integer
        If MyConnectionType = ConnectionType.TCP Then
            Return TCPmodBUS.Registers(Addr)
        Else
            Return SerialmodBUS.modBUSRegisters(Addr)
        End If
    End Function
    ''' <summary>
    ''' Turns both links' results into one Boolean: the TCP link's CommsResponse counts as success
    ''' only when it equals OK, and the serial link's Boolean is passed through as is.
    ''' </summary>
    Public Function WriteSingleRegister(ByVal Addr As Integer, ByVal Value As Integer) As Boolean
        If MyConnectionType = ConnectionType.TCP Then
            Dim CReturn As classmodBUSTCP.CommsResponse
            CReturn = TCPmodBUS.WriteSingleRegister(TCPmodBUS.Slave, Addr, Value, True)
            If CReturn = classmodBUSTCP.CommsResponse.OK Then Return True Else Return False
        Else
            Dim Status As Boolean
            Status = SerialmodBUS.WriteRegister(SerialSlave, Addr, Value)
            Return Status
        End If
    End Function

    ''' <summary>
    ''' Builds the mask as 2^BitNum and treats any nonzero And result as True. For example, Value 10
    ''' (binary 1010) with BitNum 1 gives mask 2, and 10 And 2 = 2, so the result is True; BitNum 2
    ''' gives mask 4, and 10 And 4 = 0, so the result is False.
    ''' </summary>
    Public Function BitTest(ByVal Value As Integer, ByVal BitNum As Byte) As Boolean
        If Value And CInt(Math.Pow(2, BitNum)) Then Return True Else Return False
    End Function
    ''' <summary>
    ''' Reinterprets a signed 16-bit register value as unsigned. For example, -1 becomes 65536 - 1 =
    ''' 65535, and -32768 becomes 32768, while values of 0 or more pass through unchanged.
    ''' </summary>
    Public Function GetUnSignedInt(ByVal Val As Integer) As Integer
        If Val < 0 Then
            Return 65536 - Math.Abs(Val)
        Else
            Return Val
        End If
    End Function

    ''' <summary>
    ''' Any value outside the three named sources, including an unset zero, yields "?".
    ''' </summary>
    Public Function GetDpCalcPrSource(ByVal Source As PressrForDpCalc) As String
        Select Case Source
            Case PressrForDpCalc.Atmospheric
                Return "Atmospheric"
            Case PressrForDpCalc.ExternalLinePressure
                Return "Ext. line pressure"
            Case PressrForDpCalc.FixedPressure
                Return "Fixed pressure"
            Case Else
                Return "?"
        End Select
    End Function
    Public Function GetTempUnit(ByVal Unit As TUnit) As String
        ' Only 0 (degC) and 8 (degF) are recognised; any other value shows "°?".
        If Unit = TUnit.degC Then Return "°C" Else If Unit = TUnit.degF Then Return "°F" Else Return "°?"
    End Function
    Public Function GetDpCalc(ByVal Calc As DpCalc) As String
        Select Case Calc
            Case DpCalc.IGT
                Return "IGT"
            Case DpCalc.ISO
                Return "ISO"
            Case DpCalc.IdealGas
                Return "Ideal gas"
            Case Else
                Return "?"
        End Select
    End Function
    Public Function GetPressureUnit(ByVal Unit As PressUnit) As String
        ' Returns the enum member name, for example 96 gives "psia". A value with no member, such
        ' as 16, gives Nothing.
        Return [Enum].GetName(GetType(PressUnit), Unit)
    End Function

    ''' <summary>
    ''' Walks the control tree recursively. Only TextBoxes with a LightGray background are
    ''' overwritten, and TextBoxes are not searched for children; any other control that has
    ''' children is descended into.
    ''' </summary>
    Private Sub ClearTextBoxValues(ByVal Page As Control)
        For Each ctrl As Control In Page.Controls
            If TypeOf (ctrl) Is TextBox Then
                If ctrl.BackColor = Color.LightGray Then ctrl.Text = "comms error!"
            Else
                If ctrl.Controls.Count > 0 Then ClearTextBoxValues(ctrl)
            End If
        Next
    End Sub

    Public Sub ShowCommsError()
        BlankMainScreenValues()
        BlankMiscScreenValues()
    End Sub

    Public Sub BlankMiscScreenValues()
        ' Acts only on frmPARAMETERS; the main window is handled separately by
        ' BlankMainScreenValues.
        ClearTextBoxValues(frmPARAMETERS)
    End Sub
    ''' <summary>
    ''' Puts "-.-" in every numeric readout and "?" in unit captions, alarms and status, greys the
    ''' alarm and status text and hides lblERRLINK. Stale readings therefore cannot be mistaken for
    ''' live ones after a comms error.
    ''' </summary>
    Public Sub BlankMainScreenValues()
        With frmMAIN
            Dim DefaultText As String = "-.-"
            .lblOVENTEMP.Text = DefaultText
            .lblFLOWRATE.Text = DefaultText
            .lblCELLPRESSURE.Text = DefaultText
            .lblEXTPRESSURE.Text = DefaultText
            .lblppmV.Text = DefaultText
            .lblppmW.Text = DefaultText
            .lblmgm3.Text = DefaultText
            .lblWvpPA.Text = DefaultText
            .lbllbsMMscf.Text = DefaultText
            .lblDewPoint.Text = DefaultText
            .dewpoint.Text = "Dew point (°?)"
            .ovenTemp.Text = "Oven temperature (°?)"
            .CellPressure.Text = "Cell pressure (?)"
            .externalPressure.Text = "External pressure (?)"
            .AL1.Text = "?"
            .AL2.Text = "?"
            .AL3.Text = "?"
            .AL4.Text = "?"
            .AL1.ForeColor = Color.DimGray
            .AL2.ForeColor = Color.DimGray
            .AL3.ForeColor = Color.DimGray
            .AL4.ForeColor = Color.DimGray
            .lblERRLINK.Visible = False


            ' Display status information
            .lblSTATUS.Text = "?"
            .lblMODE.Text = "?"
            .lblSETTLECYCLES.Text = "?"
            .lblCALCYCLES.Text = "?"
            .lblGASPHASECOUNTDOWN.Text = "?"

            .lblSTATUS.ForeColor = Color.DimGray
            .lblGASPHASE.Text = "?"

        End With
    End Sub
    Public Sub CentreForm(ByVal WhichForm As Form)

    End Sub
    ''' <summary>
    ''' Builds one tab-separated line in a fixed column order: date, time, the five moisture values,
    ''' dew point, oven temperature, flow, cell pressure, external pressure, enclosure temperature,
    ''' the four alarm label texts, phase, mode, on/off, raw warnings, DeltaF, beat frequency and
    ''' the optional comment. Unmatched enum values leave their column empty rather than dropping
    ''' it, so every row keeps the same column count. The file is opened and closed on each call,
    ''' and any failure is reported in a message box instead of being thrown to the caller.
    ''' </summary>
    Public Sub AppendToLogFile(Optional ByVal Comments As String = "")
        Dim SubLogString As String = ""
        Dim Separator As String = vbTab
        Dim SW As StreamWriter
        ' Get the date and change the format

        Dim DateToday As String = Format(Now.Date, "dd-MM-yy")
        ' The parts are not zero-padded, so 9 hours, 5 minutes and 3 seconds is written as
        ' "9:5:3".
        Dim TimeNow As String = Now.TimeOfDay.Hours & ":" & Now.TimeOfDay.Minutes & ":" & Now.TimeOfDay.Seconds
        Dim SampleRefPhase As String = "" : Dim SettleCal As String = ""

        ' Reference and sample phases append their countdown, for example "REF (12)"; the cal
        ' phase has no count.
        Select Case QMAVariables.SystemStatus.CyclePhase
            Case CycPhase.CalPhase
                SampleRefPhase = "CAL"
            Case CycPhase.ReferencePhase
                SampleRefPhase = "REF (" & QMAVariables.RefSecondsCountDown & ")"
            Case CycPhase.SamplePhase
                SampleRefPhase = "SMPL (" & QMAVariables.SampleSecondsCountDown & ")"
        End Select

        ' Warming has no case here, so in that mode the column stays empty.
        Select Case QMAVariables.SystemStatus.SystemMode
            Case SysMode.Calibration
                SettleCal = "CAL CC=" & QMAVariables.CalCyclesCountDown & " SC=" & QMAVariables.CalSettlingCountDown
            Case SysMode.Measurement
                SettleCal = "MEAS"
            Case SysMode.Standby
                SettleCal = "STBY"
        End Select

        Dim OnOff As String = ""
        ' A setup status that is neither ModeOFF nor ModeON leaves this column empty.
        If QMAVariables.SystemStatus.SetupStatus = SetupState.ModeOFF Then OnOff = "OFF" Else If QMAVariables.SystemStatus.SetupStatus = SetupState.ModeON Then OnOff = "ON"


        Try

            ' AppendText creates the file if it is missing and appends otherwise. LogFileName must
            ' already be set, because ResetLogging blanks it.
            SW = File.AppendText(QMALogging.LogFileName)
            SubLogString = DateToday & Separator & _
                           TimeNow & Separator & _
                           QMAVariables.MoistureppmV & Separator & _
                           QMAVariables.MoistureppmW & Separator & _
                           QMAVariables.Moisturemgm3 & Separator & _
                           QMAVariables.MoisturePA & Separator & _
                           QMAVariables.Moisturelbmmscf & Separator & _
                           QMAVariables.DewpointInSetUnit & Separator & _
                           QMAVariables.OvenTempInSetUnit & Separator & _
                           QMAVariables.FlowRate & Separator & _
                           QMAVariables.PressureOfCellInSetUnit & Separator & _
                           QMAVariables.ExtPressure & Separator & _
                           QMAVariables.EnclosureTemperature & Separator & _
                           frmMAIN.AL1.Text & Separator & _
                           frmMAIN.AL2.Text & Separator & _
                           frmMAIN.AL3.Text & Separator & _
                           frmMAIN.AL4.Text & Separator & _
                           SampleRefPhase & Separator & _
                           SettleCal & Separator & _
                           OnOff & Separator & _
                           QMAVariables.WarningsRawRegValue & Separator & _
                           QMAVariables.DeltaF & Separator & _
                           QMAVariables.BeatFrequency & Separator & _
                           Comments


            SW.WriteLine(SubLogString)
            ' Flushing and closing after each row puts every line on disk before the next sample
            ' arrives.
            SW.Flush()
            SW.Close()

        Catch ex As Exception
            MsgBox("Error occured when attempting to append to log file", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Log error")
        End Try

    End Sub

    ''' <summary>
    ''' Resets the logging state and leaves the comms flags allowing reads but not writes.
    ''' </summary>
    Public Sub Init()
        ResetLogging()
        MyCommsStatus.WritePending = False
        MyCommsStatus.CanIWrite = False
        MyCommsStatus.CanIRead = True
    End Sub

    ''' <summary>
    ''' Clears the flags, the counter and the file name, and sets the interval to 2; the delay
    ''' times, LogTime and LogDate are left as they were.
    ''' </summary>
    Public Sub ResetLogging()
        QMALogging.DelayedStart = False
        QMALogging.DelayedStop = False
        QMALogging.LoggingCounter = 0
        QMALogging.LoggingInterval = 2
        QMALogging.LoggingStartTriggered = False
        QMALogging.LogFileName = ""
        QMALogging.LoggingStarted = False
    End Sub


    ''' <summary>
    ''' Almost every reading and setting is held as display text; only the enums, flags and nested
    ''' structures are typed. The array fields must be allocated by Main before use.
    ''' </summary>
    Public Structure InstVars
        Public SystemConfiguration As SysConfig
        Public FirmwareVersion As String
        Public MoistureppmV As String
        Public MoistureppmW As String
        Public Moisturemgm3 As String
        Public MoisturePA As String
        Public Moisturelbmmscf As String
        Public DewpointInSetUnit As String
        Public EnclosureTemperature As String
        Public ExtPressure As String
        Public DeltaF As String
        Public BeatFrequency As String
        Public OvenTempInSetUnit As String
        Public FlowRate As String
        Public HeaterPower As String
        Public RTC As RTCVals
        Public RefSecondsCountDown As String
        Public SampleSecondsCountDown As String
        Public PressureOfCellInSetUnit As String
        Public LoggingStatus As String
        Public CalSettlingCountDown As String
        Public CalCyclesCountDown As String
        Public SystemStatus As StatusReg
        Public Warnings As String
        Public WarningsBits As MyWarnings
        Public WarningsRawRegValue As String
        Public CurrentFlowCorrection As String
        Public MoistGenValAfterCal As String
        Public CountDownNextCal As NextCalCountDown
        Public DeltaFAverage As String
        Public ppmVAverage As String
        Public OvenTempADCAverage As String
        Public IntPressureADCAverage As String
        Public ExtPressureADCAverage As String
        Public DryerUsed As String
        Public MoistGenUsed As String
        Public LastCalibration As LastCalibration
        Public NextCalibration As NextCalibration
        Public LastCalibration1 As LastCalibration ' Last cal entry 1
        Public LastCalibration2 As LastCalibration ' Last cal entry 2
        Public LastCalibration3 As LastCalibration ' Last cal entry 3
        Public LastCalibration4 As LastCalibration ' Last cal entry 4
        Public ExtPressureMin As String
        Public ExtPressureMax As String
        Public GasType As String
        Public UserGas1FlowCorrection As String
        Public UserGas2FlowCorrection As String
        Public UserGas3FlowCorrection As String
        Public UserGas1MolWeight As String
        Public UserGas2MolWeight As String
        Public UserGas3MolWeight As String
        Public AnalogOutput As AnalogOP
        Public FixedPressure As String
        Public Alarms() As AlarmConfig
        Public MFCSpan As String
        Public DryerCapacity As String
        Public MoistGenLife As String
        Public MFCFlowRateSetpoint As String
        Public IntMoistGenVal As String
        Public OvenSetpoint As String
        Public CalDateDay As String
        Public CalDateMonth As String
        Public CalDateYear As String
        Public SamplePhaseTime As String
        Public RefPhaseTime As String
        Public SettlingCycles As String
        Public CalibrationCycles As String
        Public CalCellPressure As String
        Public OscTable1DeltaF() As String
        Public OscTable1Ref() As String
        Public SensorSerial As String
        Public SensorFirmwareVersion As String
        Public InstrumentSerial As String
        Public BeatMedianFilter As String
        Public DeltaFMedianFilter As String
        Public DryerVolRemaining As String
        Public MGRemaining As String
        Public SensCorrection As String
        Public FlowUnits As FlowUnit
    End Structure

    Public Structure strStatus
        Public O2OutOfRange As Boolean
        Public Alarm1ON As Boolean
        Public Alarm2ON As Boolean
        Public InputmA1OutOfRange As Boolean
        Public InputmA2OutOfRange As Boolean
        Public CellTempNotStable As Boolean
        Public CellTempSensorError As Boolean
        Public PressureSensorError As Boolean
        Public OxygenSensorError As Boolean
        Public PCBTempError As Boolean
    End Structure
    Public Structure strMyUnits
        Public TempUnit As String
        Public ExPressureUnit As String
        Public FieldCalType As String
        Public DateFormat As String
        Public ExtSensorParameter As String
    End Structure
    Public Structure strMySettings
        Public FieldCalOn As String
        Public PressureCompOn As String
        Public Ch1CompOn As String
        Public InterferenceGasCompOn As String
        Public HSROn As String
    End Structure

    ''' <summary>
    ''' The values are not contiguous: 5 and 22 have no member.
    ''' </summary>
    Public Enum RegisterMap
        ADDRESS = 0
        SETTINGS = 1
        DISPLAY = 2
        UNITS = 3
        CHART_INTERVAL = 4
        ALARM_1 = 6
        ALARM_2 = 7
        O2RANGE_ZERO = 8
        O2RANGE_SPAN = 9
        CH1COMP_20pcnt = 10
        CH1COMP_40pcnt = 11
        CH1COMP_60pcnt = 12
        CH1COMP_80pcnt = 13
        CH1COMP_100pcnt = 14
        N2VCOMPADC = 15
        BACKG_VCOMP_ADC = 16
        BACKG_ZERO = 17
        BACKG_SPAN = 18
        BACKG_CAL_VAL = 19
        CH2_INP_ZERO = 20
        CH2_INP_SPAN = 21
        CELL_TEMP_SP = 23
        PID_PROP = 24
        PID_INT = 25
        PID_DER = 26
        HSR_VAR1 = 27
        O2FIELDCAL_ACTUAL1 = 28
        O2FIELDCAL_REF2 = 29
    End Enum

    Public Enum ConnectionType
        Serial = 1
        TCP = 2
    End Enum


    ''' <summary>
    ''' Numbered from 1, unlike CyclePhase below, which numbers the same three phases from 0.
    ''' StatusReg.CyclePhase and AppendToLogFile use this 1-based set.
    ''' </summary>
    Public Enum CycPhase
        ReferencePhase = 1
        SamplePhase = 2
        CalPhase = 3
    End Enum
    Public Enum CyclePhase
        ReferencePhase = 0
        SamplePhase = 1
        CalPhase = 2
    End Enum
    ''' <summary>
    ''' AppendToLogFile writes text for the first three modes only.
    ''' </summary>
    Public Enum SysMode
        Standby = 1
        Measurement = 2
        Calibration = 3
        Warming = 4
    End Enum
    Public Enum RelayAlarmStatusFlag
        OK = 1
        HIGH = 2
        LOW = 3
        LATCHED = 4
    End Enum
    Public Enum SetupState
        ModeOFF = 1
        ModeON = 2
    End Enum
    Public Enum OutputType
        Log = 1
        Lin = 0
    End Enum
    Public Enum Parameter
        ''' <summary>
        ''' The first ten values match the order of ParamString and AlarmAnalogOpString, for example
        ''' ExtLinePressure = 9 maps to "Ext. line pressure". Many later names reuse the same
        ''' numbers, so converting a value back to a name can give any of the members that share it.
        ''' </summary>
        ppmV = 0
        ppmW = 1
        mgm3 = 2
        PA = 3
        Lbmmscf = 4
        Dewpoint = 5
        OvenTemp = 6
        FlowRate = 7
        CellPressure = 8
        ExtLinePressure = 9
        PRESSURE = 10
        ' The names the main window decodes set points by, each with the code it decodes: raw
        ' (Sam, Stb, DS), tenths (BPC, CA, PC), signed tenths (DC, RV) and pressures (CPr, CVr).
        Sam = 0
        Stb = 1
        DS = 2
        BPC = 3
        CA = 4
        DC = 5
        RV = 6
        PC = 7
        CPr = 8
        CVr = 9
        ' The names the Parameters window encodes set points by, in the same scalings: raw
        ' (AL1Param to AL3Param, OP1PARAM, OP2PARAM) and tenths (the rest).
        AL1Param = 0
        AL2Param = 1
        AL3Param = 2
        OP1PARAM = 0
        OP2PARAM = 1
        OP1ZERO = 3
        OP1SPAN = 4
        OP2ZERO = 7
        OP2SPAN = 3
        RelativeHumidity = 5
        Temperature = 6
    End Enum

    ''' <summary>
    ''' ISO is bit 14 (16384) and IdealGas is bit 15 (32768); IGT is zero, meaning neither bit is
    ''' set.
    ''' </summary>
    Public Enum DpCalc
        IGT = 0
        ISO = 2 ^ 14
        IdealGas = 2 ^ 15
    End Enum

    Public Enum AlarmType
        Low = 0
        High = 1
    End Enum

    Public Enum OPType
        TYPE4_20mA = 0
        TYPE1_5V = 1
    End Enum
    Public Enum TUnit
        degC = 0
        ''' <summary>
        ''' degF is bit 3 (8); degC is zero.
        ''' </summary>
        degF = 8
    End Enum
    Public Enum PressUnit
        ''' <summary>
        ''' Built from bits 5 to 7: bara 32, psig 64, psia 96 (64 + 32), MPa 128, mmHg 160 (128 +
        ''' 32); barg is zero, with no bits set.
        ''' </summary>
        barg = 0
        bara = 2 ^ 5
        psig = 2 ^ 6
        psia = 2 ^ 6 + 2 ^ 5
        MPa = 2 ^ 7
        mmHg = 2 ^ 7 + 2 ^ 5
    End Enum
    Public Enum FlowUnit
        ml_min = 1
        sccm = 2
    End Enum
    Public Enum PressrForDpCalc
        Atmospheric = 1
        FixedPressure = 2
        ExternalLinePressure = 3
    End Enum

    ''' <summary>
    ''' Implicitly numbered from 0 (Air) to 23 (UserGas3), which is the order of GasString.
    ''' </summary>
    Public Enum GasType
        Air
        Ar
        CH4
        C2H2
        C2H4
        C2H6
        C3H6
        C3H8
        C4H10
        CO
        CO2
        H2
        He
        Kr
        N2
        Ne
        NH3
        NO
        N2O
        O2
        XE
        UserGas1
        UserGas2
        UserGas3
    End Enum

    Public Enum OxyUnit
        Percent = 1
        Ppm = 2
    End Enum
    ''' <summary>
    ''' All three fields start at byte 0, so they are views of the same storage. ByteValue is the
    ''' first byte of FloatValue, and LongValue spans eight bytes, of which FloatValue covers only
    ''' four.
    ''' </summary>
    <StructLayout(LayoutKind.Explicit)> Public Structure SampleUnion
        <FieldOffset(0)> Public FloatValue As Single
        <FieldOffset(0)> Public LongValue As Long
        <FieldOffset(0)> Public ByteValue As Byte
    End Structure

    ''' <summary>
    ''' ResetLogging sets the flags, counter, interval and file name; the delay times and the log
    ''' time and date strings are not touched there.
    ''' </summary>
    Public Structure Logging
        Public DelayedStart As Boolean
        Public DelayedStop As Boolean
        Public DelayStartTime As Date
        Public DelayStopTime As Date
        Public LoggingStartTriggered As Boolean
        Public LoggingCounter As Integer
        Public LoggingInterval As Integer
        Public LogFileName As String
        Public LoggingStarted As Boolean
        Public LogTime As String
        Public LogDate As String
    End Structure
    Public Structure AnalogOP
        Public OP1Param As String
        Public OP2Param As String
        Public OP1Type As OPType
        Public OP2Type As OPType
        Public OP1LowSetpoint As String
        Public OP1HighSetpoint As String
        Public OP2LowSetpoint As String
        Public OP2HighSetpoint As String
    End Structure
    Public Enum ManOrAuto
        Manual = 1
        Auto = 2
    End Enum
    Public Enum IntExt
        Internal = 1
        External = 2
    End Enum
    Public Enum LastCalType
        Factory = 0
        Field = 1
    End Enum

    Public Structure NextCalibration
        Public ManualOrAuto As ManOrAuto
        Public InternalOrExternal As IntExt
        Public DataHold As Boolean
        Public DataHoldAdditionalCycles As Integer
        Public ExternalGasValue As String
        Public IntervalDays As String
        Public IntervalHours As String
        Public HourOfDay As String
    End Structure

    Public Structure LastCalibration
        Public Day As String
        Public Month As String
        Public Year As String
        Public CorrectionFactor As String
        Public ManualOrAuto As ManOrAuto
        Public InternalOrExternal As IntExt
        Public UserEntry As Boolean
    End Structure

    Public Structure NextCalCountDown
        Public HH As String
        Public DD As String
        Public MM As String
        Public SS As String
    End Structure
    Public Structure RTCVals
        Public RTCHours As String
        Public RTCMinutes As String
        Public RTCSeconds As String
        Public RTCDay As String
        Public RTCMonth As String
        Public RTCYear As String
        Public RTCMonthInt As UInt16
    End Structure

    Public Structure SysConfig
        Public TempUnits As TUnit
        Public PressureUnits As PressUnit
        Public DpCalculation As DpCalc
        Public PressureForDPCalc As PressrForDpCalc
    End Structure

    Public Structure MyWarnings
        Public OvenTempNotStable As Boolean
        Public EnclosureTempTooHigh As Boolean
        Public MFCFlowControlError As Boolean
        Public CellPressureSensorErr As Boolean
        Public ExtPressureSensorErr As Boolean
        Public InternalMoistGenDrift As Boolean
        Public BeatFrOutOfRange As Boolean
        Public ppmVOutOfRange As Boolean
        Public OvenTempSensorFault As Boolean
        Public mA1Error As Boolean
        Public mA2Error As Boolean
        Public OscPCBError As Boolean
        Public EtherNetCommsErr As Boolean
        Public DessicantDryerServiceOrReplacementDue As Boolean
        Public InternalMoistGenServiceOrReplacementDue As Boolean
    End Structure

    ''' <summary>
    ''' Main sizes QMAVariables.Alarms to six of these.
    ''' </summary>
    Public Structure AlarmConfig
        Public intAlarmParam As String
        Public AlarmParam As String
        Public AlarmLoSp As String
        Public AlarmHiSp As String
        Public AlarmLatched As Boolean
        Public FaultMask As String
    End Structure


    ''' <summary>
    ''' Main sizes RelayAlarmStatus to six entries; CyclePhase uses the 1-based CycPhase values.
    ''' </summary>
    Public Structure StatusReg
        Public CyclePhase As CycPhase
        Public RelayAlarmStatus() As RelayAlarmStatusFlag
        Public SystemMode As SysMode
        Public SetupStatus As SetupState
    End Structure

    ''' <summary>
    ''' Keeps only digit characters, so signs and decimal points are dropped: "-12.5 ppm" becomes
    ''' "125".
    ''' </summary>
    Public Function GetValueFromString(ByVal MyText As String) As String
        Dim SimpleValue As String
        Dim AllCharList() As Char
        SimpleValue = ""
        AllCharList = MyText.ToCharArray()
        For Each C As Char In AllCharList
            If Char.IsDigit(C) Then SimpleValue = SimpleValue & C
        Next
        Return SimpleValue
    End Function
    Public Sub SetCursor(ByVal WhichForm As Form, ByVal WhichCursor As Cursor)
        ' Refresh followed by DoEvents makes the cursor change appear even if the caller then
        ' blocks the UI thread. DoEvents can also run other queued events first.
        WhichForm.Cursor = WhichCursor
        WhichForm.Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    Public Sub HourGlass(ByVal WhichForm As Form)
        ' Sets the wait cursor on the form and all its children; NormalCursor below clears it.
        WhichForm.UseWaitCursor = True
        WhichForm.Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    Public Sub NormalCursor(ByVal WhichForm As Form)
        WhichForm.UseWaitCursor = False
        WhichForm.Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    Public Sub ExitApp(Optional ByVal ShowMsg As Boolean = True)
        Dim Result As MsgBoxResult
        If ShowMsg Then Result = MsgBox("Are you sure you want to quit?", MsgBoxStyle.YesNo + _
        MsgBoxStyle.Question, "Quit") Else Result = MsgBoxResult.Yes
        If Result = MsgBoxResult.Yes Then
            ' Errors from here on are ignored so that disposing the chart or clearing the forms
            ' cannot stop the exit; End then ends the process.
            On Error Resume Next
            frmMAIN.Chart.Dispose()
            Application.Exit()
            frmCONNECT = Nothing
            frmMAIN = Nothing
            End
        End If

    End Sub
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread only while messages are pumped, which is why
    ''' Delay calls DoEvents inside its loop.
    ''' </summary>
    Private WithEvents DelayTimer As New System.Windows.Forms.Timer
    Private Sub DelayTimer_tick(ByVal sender As Object, ByVal e As EventArgs)
        If Pause > 0 Then Pause -= 1
    End Sub

    ''' <summary>
    ''' Blocks the caller for about DelayVal tenths of a second; for example, 5 gives about 0.5 s
    ''' and the maximum, 255, gives about 25.5 s. The loop body runs once before Pause is tested, so
    ''' 0 returns after a single pass. The timer keeps other UI events running while it waits.
    ''' </summary>
    Public Sub Delay(ByVal DelayVal As Byte)
        Dim LoopCounter As Integer = 0
        Pause = DelayVal
        DelayTimer.Enabled = True
        Do

            LoopCounter += 1
            ' Pumping messages only once every 21 passes keeps the loop cheap, while still letting
            ' the timer tick through.
            If LoopCounter > 20 Then System.Windows.Forms.Application.DoEvents() : LoopCounter = 0
        Loop Until Pause = 0
        DelayTimer.Enabled = False

    End Sub
    ''' <summary>
    ''' Sleeps in 10 ms steps, with the step count rounded by CInt, which rounds halves to even. For
    ''' example, 25 gives 2.5, which rounds to 2 steps (about 20 ms), and 35 gives 3.5, which rounds
    ''' to 4 steps. Any value under 10 that rounds to 0 returns at once.
    ''' </summary>
    Public Sub DelaymS(ByVal mS As Integer)
        Dim Counter As Integer
        Dim MySngVal = CSng(mS / 10)
        Dim MyIntVal As Integer = CInt(MySngVal)
        For Counter = 1 To MyIntVal
            System.Threading.Thread.Sleep(10)
            System.Windows.Forms.Application.DoEvents()
        Next

    End Sub
    ''' <summary>
    ''' Reads the text two hex characters at a time into four bytes, then reverses them so
    ''' BitConverter sees the low byte first. For example, "3f800000" gives 3F 80 00 00, reversed to
    ''' 00 00 80 3F, which reads as 1.0. More than eight characters, or an odd length, raises an
    ''' index error that is rethrown as a FormatException.
    ''' </summary>
    Private Function ConvertHexToSingle(ByVal hexValue As String) As Single
        Try
            Dim ValueOne As Integer = 0
            Dim ValueTwo As Integer = 0
            Dim byteVals(3) As Byte
            While ValueOne <= hexValue.Length - 1
                byteVals(ValueTwo) = Byte.Parse(hexValue(ValueOne) + hexValue(ValueOne + 1), Globalization.NumberStyles.HexNumber)
                ValueTwo += 1
                ValueOne += 2
            End While
            Array.Reverse(byteVals)
            Return BitConverter.ToSingle(byteVals, 0)

        Catch ex As Exception
            Throw New FormatException("Error processing floating-point value", ex)
        End Try
    End Function

    Public Function ConvertRegsToSingle(ByVal HighReg As Int64, ByVal LowReg As Int64) As String
        Dim MYSHEX As String
        Dim MYSfloat As String
        ' The high register fills the top 16 bits. For example, high 16256 (0x3F80) and low 0 give
        ' 0x3F800000, formatted as "3f800000". Both registers must be 0 to 65535, as
        ' GetUnSignedInt produces; a negative total formats to sixteen hex digits and fails in
        ' ConvertHexToSingle.
        MYSHEX = (HighReg * 65536 + LowReg).ToString("x8")
        ' The Single result is turned into a String by implicit conversion, so 1.0 comes back as
        ' "1".
        MYSfloat = ConvertHexToSingle(MYSHEX)
        Return MYSfloat
    End Function
    ''' <summary>
    ''' The inverse of ConvertRegsToSingle: element 0 is the high word and element 1 is the low
    ''' word. For example, 1.0 gives little-endian bytes 00 00 80 3F, so Ints(1) = 0 and Ints(0) =
    ''' 0x80 + 0x3F × 256 = 16256.
    ''' </summary>
    Public Function ConvertSingleToInts(ByVal SngValue As Single) As Integer()
        Dim Ints(1) As Integer
        Dim val() As Byte = BitConverter.GetBytes(SngValue)
        Ints(1) = val(0) + (val(1)) * 256
        Ints(0) = val(2) + (val(3)) * 256
        Return Ints
    End Function

    ''' <summary>
    ''' Returns NONETWORK or CHECKERROR at once, or otherwise BUSY while the download runs in the
    ''' background; the real answer arrives later through Completed. BUSY is returned but not stored
    ''' in MyNewVersionResult.
    ''' </summary>
    Public Function CheckForNewVersionAsync() As NewVersionResult

        Dim WebClient As New Net.WebClient

        Dim MyReleasesPath As String = System.Windows.Forms.Application.StartupPath

        If My.Computer.Network.IsAvailable = False Then
            MyNewVersionResult = NewVersionResult.NONETWORK
            Return NewVersionResult.NONETWORK
        End If

        ' Check for the existence of the file... 
        If File.Exists(MyReleasesPath & "\QMAVersion.txt") Then File.Delete(MyReleasesPath & "\QMAVersion.txt")


        Dim URL As String = "http://updates.example/downloads/QMAVersion.txt"
        ' Each call makes a new WebClient with its own handlers; Completed disposes it when the
        ' download ends.
        AddHandler WebClient.DownloadFileCompleted, AddressOf Completed
        AddHandler WebClient.DownloadProgressChanged, AddressOf ProgressChanged

        Try
            WebClient.DownloadFileAsync(New Uri(URL), MyReleasesPath & "\QMAVersion.txt")
        Catch ex As Exception


            ' If the download cannot be started, the client is disposed here, because Completed is
            ' not reached to do it.
            WebClient.Dispose()
            MyNewVersionResult = NewVersionResult.CHECKERROR
            Return NewVersionResult.CHECKERROR
        End Try
        Return NewVersionResult.BUSY
    End Function
    ''' <summary>
    ''' Reads the first line of the downloaded file as "major.minor.build" and compares it with the
    ''' running ProductVersion, field by field. For example, 2.3.0 against 2.2.9 has equal majors
    ''' and 3 &gt; 2 for minor, so the result is YES; equal triples give NO. A missing file, fewer
    ''' than three fields or non-numeric text gives CHECKERROR without updating MyNewVersionResult.
    ''' </summary>
    Private Function IsNewVersionAvailable() As NewVersionResult
        Dim MyReleasesPath As String = System.Windows.Forms.Application.StartupPath
        Dim StringArray() As String = New String(4) {}
        If File.Exists(MyReleasesPath & "\QMAVersion.txt") Then
            Try

                Dim sr As New StreamReader(MyReleasesPath & "\QMAVersion.txt")
                Dim VerString As String
                VerString = sr.ReadLine()
                sr.Close()
                ' The String parts are assigned to Integer fields by implicit conversion, and a
                ' fourth field, if present, is ignored.
                StringArray = VerString.Split(New Char() {"."c})
                NEWVERSION.Major = StringArray(0)
                NEWVERSION.Minor = StringArray(1)
                NEWVERSION.Build = StringArray(2)
                NEWVERSION.VerString = StringArray(0) & "." & StringArray(1) & "." & StringArray(2)

                StringArray = System.Windows.Forms.Application.ProductVersion.Split(New Char() {"."c})
                CURRENTVERSION.Major = StringArray(0)
                CURRENTVERSION.Minor = StringArray(1)
                CURRENTVERSION.Build = StringArray(2)
                CURRENTVERSION.VerString = StringArray(0) & "." & StringArray(1) & "." & StringArray(2)

                ' Compare version numbers
                Dim NewerVersion As Boolean = False
                If NEWVERSION.Major > CURRENTVERSION.Major Then NewerVersion = True
                If NEWVERSION.Major = CURRENTVERSION.Major And NEWVERSION.Minor > CURRENTVERSION.Minor Then NewerVersion = True
                If NEWVERSION.Major = CURRENTVERSION.Major And NEWVERSION.Minor = CURRENTVERSION.Minor And NEWVERSION.Build > CURRENTVERSION.Build Then NewerVersion = True
                If NewerVersion Then
                    MyNewVersionResult = NewVersionResult.YES
                    Return NewVersionResult.YES
                Else
                    MyNewVersionResult = NewVersionResult.NO
                    Return NewVersionResult.NO
                End If

            Catch ex As Exception
                Return NewVersionResult.CHECKERROR
            End Try
        Else
            Return NewVersionResult.CHECKERROR
        End If
    End Function

    ''' <summary>
    ''' Shows the download percentage on the About window while the version check runs.
    ''' </summary>
    Private Sub ProgressChanged(ByVal sender As Object, ByVal e As Net.DownloadProgressChangedEventArgs)
        frmABOUT.lblUPDATEINFO.ForeColor = Color.DimGray
        frmABOUT.lblUPDATEINFO.Text = "Checking version... " & e.ProgressPercentage
    End Sub
    Private Sub Completed(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' The client is disposed before anything else, since this handler is its last use.
        CType(sender, Net.WebClient).Dispose()
        If Not e.Error Is Nothing Then
            frmABOUT.lblUPDATEINFO.ForeColor = Color.DarkRed
            frmABOUT.lblUPDATEINFO.Text = e.Error.Message
        Else
            ' A cancelled download leaves the label as it was, showing the last progress text.
            If e.Cancelled Then Exit Sub
            Dim IsNew As NewVersionResult
            IsNew = IsNewVersionAvailable()
            If IsNew = NewVersionResult.YES Then
                frmABOUT.lblUPDATEINFO.ForeColor = Color.Chocolate
                frmABOUT.lblUPDATEINFO.Text = "A new version of software is available." & vbCr & "Please download it from http://updates.example/support/sware-downloads.php"
            Else
                If IsNew = NewVersionResult.NO Then
                    frmABOUT.lblUPDATEINFO.ForeColor = Color.DarkGreen
                    frmABOUT.lblUPDATEINFO.Text = "Your software is up-to-date"
                Else
                    frmABOUT.lblUPDATEINFO.ForeColor = Color.DarkRed
                    frmABOUT.lblUPDATEINFO.Text = "An error occured when attempting to check for software updates"


                End If

            End If

        End If

    End Sub
    Public Enum DownloadNewVersionResult
        SUCCESS = 1
        FAILED = 2
        NONETWORK = 3
        DOWNLOADERROR = 4
        ASYNCSTARTED = 5
    End Enum

    ''' <summary>
    ''' Init sets these to allow reads and block writes.
    ''' </summary>
    Public Structure CommsStatus
        Public WritePending As Boolean
        Public CanIWrite As Boolean
        Public CanIRead As Boolean
    End Structure

    ''' <summary>
    ''' HAVENTCHECKED is set by Main, and BUSY marks a download that has started but not finished.
    ''' </summary>
    Public Enum NewVersionResult
        YES = 1
        NO = 2
        NONETWORK = 3
        CHECKERROR = 4
        BUSY = 5
        HAVENTCHECKED = 6
    End Enum

    Public CalFormLoaded As Boolean = False
    Public ParamFormLoaded As Boolean = False
    Public SensorFormLoaded As Boolean = False
    Public CalHistoryFormLoaded As Boolean = False


    Public SensorFormShowing As Boolean = False
    Public CalFormShowing As Boolean = False
    Public CalHistoryFormShowing As Boolean = False

    ''' <summary>
    ''' Both are filled by IsNewVersionAvailable; VerString is rebuilt from only the first three
    ''' fields.
    ''' </summary>
    Public CURRENTVERSION As MyVersion
    Public NEWVERSION As MyVersion
    Public MyNewVersionResult As NewVersionResult
    ''' <summary>
    ''' Dim members in a Structure are Public, so these fields are accessible from anywhere.
    ''' </summary>
    Public Structure MyVersion
        Dim Major As Integer
        Dim Minor As Integer
        Dim Build As Integer
        Dim VerString As String
    End Structure

End Module
