' Decodes one Modbus holding-register block from the instrument into the shared QMAVariables
' state, then shows that state on the main form. ProcessModBUSMainBlock walks fixed register
' numbers, joins register pairs into Single values, scales packed fields, and stores most readings
' as culture-formatted strings; it hands the packed status word (229) and warning word (230) to
' GetStatus and GetWarnings. UpdateMainValues and ShowAlarms only read QMAVariables, so a block
' must be processed before the display is refreshed or the labels show the previous values. The
' PictureBox1 mouse handlers let the user drag the form by that picture.
Imports QMA.GLOBALS
Imports System.ComponentModel, System.Threading
Imports System.Globalization

Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

#Region " FORM Control "
#Region " Private Methods "
    ''' <summary>
    ''' Decodes bits 0 to 14 of register 230 into WarningsBits and builds one text with a line for
    ''' each set bit, separated by a blank line; bit 15 is not read. Because RG is UInt16, a
    ''' register value below 0 or above 65535 raises an overflow on assignment. Every flag is
    ''' rewritten on each call, so a warning clears as soon as its bit drops.
    ''' </summary>
    Private Sub GetWarnings(Registers() As Integer)
        Dim RG As UInt16
        RG = Registers(230)
        Dim theMessage, nl As String
        nl = vbCrLf & vbCrLf
        theMessage = ""
        If (RG And 1) <> 0 Then
            QMAVariables.WarningsBits.OvenTempNotStable = True
            theMessage = theMessage & "Oven temperature has not been within +/-0.05 degC of setpoint for 10 minutes" & nl
        Else
            QMAVariables.WarningsBits.OvenTempNotStable = False
        End If
        If ((RG >> 1) And 1) <> 0 Then
            QMAVariables.WarningsBits.EnclosureTempTooHigh = True
            theMessage = theMessage & "Enclosure temperature too high (> oven temperature setpoint -2 degC)" & nl
        Else
            QMAVariables.WarningsBits.EnclosureTempTooHigh = False
        End If
        If ((RG >> 2) And 1) <> 0 Then
            QMAVariables.WarningsBits.MFCFlowControlError = True
            ' The MFC text is only added for ml_min or sccm units; with any other unit the flag is
            ' set but no line is added, so Warnings can still end up "OK".
            If QMAVariables.FlowUnits = FlowUnit.ml_min Then
                theMessage = theMessage & "MFC flow control error (> 5 ml/m of flow target)" & nl
            ElseIf QMAVariables.FlowUnits = FlowUnit.sccm Then
                theMessage = theMessage & "MFC flow control error (> 5 sccm of flow target)" & nl
            End If

        Else
            QMAVariables.WarningsBits.MFCFlowControlError = False
        End If
        If ((RG >> 3) And 1) <> 0 Then
            QMAVariables.WarningsBits.CellPressureSensorErr = True
            theMessage = theMessage & "Cell pressure sensor error (under 4mA, over 20mA or no signal)" & nl
        Else
            QMAVariables.WarningsBits.CellPressureSensorErr = False
        End If
        If ((RG >> 4) And 1) <> 0 Then
            QMAVariables.WarningsBits.ExtPressureSensorErr = True
            theMessage = theMessage & "External pressure sensor error (under 4mA, over 20mA or no signal)" & nl
        Else
            QMAVariables.WarningsBits.ExtPressureSensorErr = False
        End If
        If ((RG >> 5) And 1) <> 0 Then
            QMAVariables.WarningsBits.InternalMoistGenDrift = True
            ' vbCr splits this long message over two lines inside the same warning entry.
            theMessage = theMessage & "Internal moisture generator drift, excessive instrument drift or desiccant" & vbCr & "dryer deterioration - requiring large correction factor (<0.500 or >2.000)" & nl
        Else
            QMAVariables.WarningsBits.InternalMoistGenDrift = False
        End If
        If ((RG >> 6) And 1) <> 0 Then
            QMAVariables.WarningsBits.BeatFrOutOfRange = True
            theMessage = theMessage & "Beat frequency out of acceptable range" & nl
        Else
            QMAVariables.WarningsBits.BeatFrOutOfRange = False
        End If
        If ((RG >> 7) And 1) <> 0 Then
            QMAVariables.WarningsBits.ppmVOutOfRange = True
            theMessage = theMessage & "ppmV out of acceptable range" & nl
        Else
            QMAVariables.WarningsBits.ppmVOutOfRange = False
        End If
        If ((RG >> 8) And 1) <> 0 Then
            QMAVariables.WarningsBits.OvenTempSensorFault = True
            theMessage = theMessage & "Oven temperature sensor fault (process alarms de-energised, fault alarm active" & vbCr & "&& both analog outputs at 3.6mA or 0.9V)" & nl
        Else
            QMAVariables.WarningsBits.OvenTempSensorFault = False
        End If
        If ((RG >> 9) And 1) <> 0 Then
            QMAVariables.WarningsBits.mA1Error = True
            theMessage = theMessage & "mA output 1 error (o/c or high resistance output)" & nl
        Else
            QMAVariables.WarningsBits.mA1Error = False
        End If
        If ((RG >> 10) And 1) <> 0 Then
            QMAVariables.WarningsBits.mA2Error = True
            theMessage = theMessage & "mA output 2 error (o/c or high resistance output)" & nl
        Else
            QMAVariables.WarningsBits.mA2Error = False
        End If
        If ((RG >> 11) And 1) <> 0 Then
            QMAVariables.WarningsBits.OscPCBError = True
            theMessage = theMessage & "Oscillator pcb communications error or not present" & nl
        Else
            QMAVariables.WarningsBits.OscPCBError = False
        End If
        If ((RG >> 12) And 1) <> 0 Then
            QMAVariables.WarningsBits.EtherNetCommsErr = True
            theMessage = theMessage & "Ethernet pcb communications error or not fitted" & nl
        Else
            QMAVariables.WarningsBits.EtherNetCommsErr = False
        End If
        If ((RG >> 13) And 1) <> 0 Then
            QMAVariables.WarningsBits.DessicantDryerServiceOrReplacementDue = True
            theMessage = theMessage & "Desiccant dryer due for service or replacement" & nl
        Else
            QMAVariables.WarningsBits.DessicantDryerServiceOrReplacementDue = False
        End If
        If ((RG >> 14) And 1) <> 0 Then
            QMAVariables.WarningsBits.InternalMoistGenServiceOrReplacementDue = True
            theMessage = theMessage & "Internal moisture generator due for service or replacement" & nl
        Else
            QMAVariables.WarningsBits.InternalMoistGenServiceOrReplacementDue = False
        End If
        ' "OK" is the sentinel that UpdateMainValues tests to choose between the green "All OK"
        ' and the orange "WARNINGS!" status. The error link is shown only when at least one
        ' message line was built.
        If theMessage = "" Then
            lblERRLINK.Visible = False
            QMAVariables.Warnings = "OK"
        Else
            lblERRLINK.Visible = True
            QMAVariables.Warnings = theMessage
        End If
        ' Keeps the raw warning word as a decimal string, e.g. bits 0 and 3 set gives "9".
        QMAVariables.WarningsRawRegValue = CStr(RG)
    End Sub
    ''' <summary>
    ''' Splits register 229 into two-bit and one-bit fields. For example, 1541 (1024 + 512 + 4 + 1)
    ''' gives SamplePhase, Measurement mode (unless warming), relay 1 LOW and relay 2 HIGH.
    ''' </summary>
    Private Sub GetStatus(Registers() As Integer)
        Dim RG As UInt16
        ' Only 0, 1 and 2 are mapped; a value of 3 leaves CyclePhase at whatever the previous
        ' block set.
        RG = Registers(229) And 3 'bit 0 AND bit 1
        If RG = 0 Then QMAVariables.SystemStatus.CyclePhase = CycPhase.ReferencePhase
        If RG = 1 Then QMAVariables.SystemStatus.CyclePhase = CycPhase.SamplePhase
        If RG = 2 Then QMAVariables.SystemStatus.CyclePhase = CycPhase.CalPhase
        ' Bit 0 of the warning word (oven temperature not stable) forces Warming and overrides the
        ' mode bits of register 229.
        If (Registers(230) And 1) <> 0 Then
            QMAVariables.SystemStatus.SystemMode = SysMode.Warming
        Else
            ' Masking with 12 keeps bits 2 and 3, giving 0, 4, 8 or 12; 12 has no branch and
            ' leaves SystemMode unchanged.
            RG = Registers(229) And 12 'bit 2 AND bit 3
            If RG = 0 Then QMAVariables.SystemStatus.SystemMode = SysMode.Standby
            If RG = 4 Then QMAVariables.SystemStatus.SystemMode = SysMode.Measurement
            If RG = 8 Then QMAVariables.SystemStatus.SystemMode = SysMode.Calibration
        End If
        RG = Registers(229) And 128 ' bit 7 (setup mode)
        If RG = 0 Then QMAVariables.SystemStatus.SetupStatus = SetupState.ModeOFF
        If RG = 128 Then QMAVariables.SystemStatus.SetupStatus = SetupState.ModeON
        'RelayAlarmStatusFlag
        RG = Registers(229) And 768 'bit 8 AND bit 9 (1 AND 2)
        ' Each relay uses two bits: low bit set means HIGH, high bit set means LOW, and both set
        ' means LATCHED. The relays use masks 768, 3072, 12288 and 49152 in turn, so the compared
        ' values are the same pattern moved two bits left for each relay.
        If RG = 0 Then QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.OK
        If RG = 256 Then QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.HIGH
        If RG = 512 Then QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.LOW
        If RG = 768 Then QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.LATCHED
        'Relay 2 status
        RG = Registers(229) And 3072 'bit 10 AND bit 11 (3 AND 4)
        If RG = 0 Then QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.OK
        If RG = 1024 Then QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.HIGH
        If RG = 2048 Then QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.LOW
        If RG = 3072 Then QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.LATCHED
        'Relay 3 status
        RG = Registers(229) And 12288 'bit 12 AND bit 13 ( 5 AND 6)
        If RG = 0 Then QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.OK
        If RG = 4096 Then QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.HIGH
        If RG = 8192 Then QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.LOW
        If RG = 12288 Then QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.LATCHED
        'Relay 4 status
        RG = Registers(229) And 49152 'bit 14 AND bit 15 (7 AND 8)
        If RG = 0 Then QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.OK
        If RG = 16384 Then QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.HIGH
        If RG = 32768 Then QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.LOW
        If RG = 49152 Then QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.LATCHED
    End Sub
    ''' <summary>
    ''' Rounds the value to NumDps decimals with a leading zero, no parentheses for negatives and no
    ''' digit grouping, using the current culture. For example, "3.14159" with 3 gives "3.142" in a
    ''' culture whose separator is a point. A value that cannot be read as a number raises an
    ''' exception.
    ''' </summary>
    Private Function FormatNum(Value As String, NumDps As Byte) As String

        Return FormatNumber(Value, NumDps, TriState.True, TriState.False, TriState.False)

    End Function
    ''' <summary>
    ''' Processes the Main block of data that is held in holding registers.
    ''' </summary>
    ''' <param name="Registers"></param>
    ''' <remarks>Because a MODBUS register can hold 16bits then, for some data items, there exists more than one register holding the value for that item.</remarks>
    Private Sub ProcessModBUSMainBlock(Registers() As Integer)
        ' The current culture's separator is used later to build the clamped dryer value so that
        ' it matches what FormatNum produces.
        Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        QMAVariables.FirmwareVersion = GetFirmwareVersion(Registers(200)) 'FIRMWARE VERSION 
        'Register 200
        'bit0=reserved (excluded)
        'bit1 - bit 4 (4 bits) =firmware version num (firmware version rounded to nearest minor num). E.g., V2.01 = ‘Min_ver’ =1.
        'bit 5 – bit 7 =ZERO
        'bit 8 - bit 11 (4 bits) =custom flag (0=standard, 1=custom version). E.g., For US market, Custom= 2 (0b0010) 
        'bit 12=reserved (excluded)
        'bit 13=reserved (excluded)
        'bit 14=reserved (excluded)
        'bit 15=reserved (excluded)
        'Registers 201 & 202
        QMAVariables.MoistureppmV = QMA.ConvertRegsToSingle(Registers(201), Registers(202))
        ' Each reading is written twice: first the raw Single from the register pair, then its
        ' formatted text, so the stored value already carries the display precision.
        QMAVariables.MoistureppmV = FormatNum(QMAVariables.MoistureppmV, 3)
        'Registers 203 & 204
        QMAVariables.MoistureppmW = QMA.ConvertRegsToSingle(Registers(203), Registers(204))
        QMAVariables.MoistureppmW = FormatNum(QMAVariables.MoistureppmW, 2)
        'Registers 205 & 206
        QMAVariables.Moisturemgm3 = QMA.ConvertRegsToSingle(Registers(205), Registers(206))
        QMAVariables.Moisturemgm3 = FormatNum(QMAVariables.Moisturemgm3, 2)
        'Registers 207 & 208
        QMAVariables.MoisturePA = QMA.ConvertRegsToSingle(Registers(207), Registers(208))
        QMAVariables.MoisturePA = FormatNum(QMAVariables.MoisturePA, 3)
        'Registers 209 & 210
        QMAVariables.Moisturelbmmscf = QMA.ConvertRegsToSingle(Registers(209), Registers(210))
        QMAVariables.Moisturelbmmscf = FormatNum(QMAVariables.Moisturelbmmscf, 3)
        'Registers 211 & 212
        QMAVariables.DewpointInSetUnit = QMA.ConvertRegsToSingle(Registers(211), Registers(212))
        QMAVariables.DewpointInSetUnit = FormatNum(QMAVariables.DewpointInSetUnit, 3)
        'Register 213
        QMAVariables.EnclosureTemperature = RegB(Registers(213), DivBy.DIV_10)
        'Register 214
        QMAVariables.ExtPressure = GetPressureValue(Registers(214))
        ' Cell pressure (226) and external pressure (214) both go through GetPressureValue, but
        ' only this one is formatted with FormatNum.
        QMAVariables.ExtPressure = FormatNum(QMAVariables.ExtPressure, 2)
        'Registers 215 & 216
        QMAVariables.DeltaF = QMA.ConvertRegsToSingle(Registers(215), Registers(216))
        'Registers 217 & 218
        QMAVariables.BeatFrequency = QMA.ConvertRegsToSingle(Registers(217), Registers(218))
        'Register 219
        'bit0 - bit 9 (10 bits) =oven Temperature in set unit x 100 Reg value x 0.01
        QMAVariables.OvenTempInSetUnit = RegB(Registers(219), DivBy.DIV_100)
        ' Delta F, beat frequency, heater power, correction factor and the averages are stored
        ' without formatting, so they keep full precision.
        QMAVariables.OvenTempInSetUnit = FormatNum(QMAVariables.OvenTempInSetUnit, 2)
        'Register 220
        'bit0 - bit 11 (12 bits) =current flow rate in units set in x 10 0.1 x current flow rate
        QMAVariables.FlowRate = RegA(Registers(220), DivBy.DIV_10)
        QMAVariables.FlowRate = FormatNum(QMAVariables.FlowRate, 1)
        'Register 221
        'bit0 - bit 12 (13 bits) =instantaneous heater power /10 W 0.1 x heater power
        QMAVariables.HeaterPower = RegA(Registers(221), DivBy.DIV_10)
        'Registers 222,223 & 224 
        GetRTC(Registers)
        'Register 225
        'bit0 - bit 7 =sample phase seconds countdown
        'bit 8 - bit 15 =ref. Phase seconds countdown
        QMAVariables.RefSecondsCountDown = CStr((Registers(225) >> 8) And 255)
        ' The high byte is the reference countdown and the low byte is the sample countdown. For
        ' example, 7690 = 30 × 256 + 10 gives a reference countdown of 30 and a sample countdown
        ' of 10.
        QMAVariables.SampleSecondsCountDown = CStr(Registers(225) And 255)
        'Register 226
        'bit0 - bit 11 (12 bits) =cell pressure in set unit x 10 0.1 x cell pressure
        QMAVariables.PressureOfCellInSetUnit = GetPressureValue(Registers(226))
        ' CSng reads back the stored text in the current culture before Format rounds it to two
        ' decimals.
        QMAVariables.PressureOfCellInSetUnit = Format(CSng(QMAVariables.PressureOfCellInSetUnit), "0.00")
        'Register 228
        'bit0 - bit 7 =cal. settling cycles count down value
        'bit 8 - bit 15 =cal cycles count down value
        QMAVariables.CalSettlingCountDown = CStr((Registers(228) >> 8) And 255)
        ' The high byte goes to the settling countdown and the low byte to the cycle countdown,
        ' shown in UpdateMainValues only in Calibration mode.
        QMAVariables.CalCyclesCountDown = CStr(Registers(228) And 255)
        'Register 229
        GetStatus(Registers) 'Cycle Phase, System Status, Setup Status, Alarm Relay Status (Active = u/s)
        ' GetStatus must read the warning word too, so both calls take the whole register array
        ' rather than single values.
        GetWarnings(Registers)
        'Register 231
        'bit0 - bit 9 (10 bits) =current moisture gen correction factor x 1000 Reg value x 0.001
        QMAVariables.CurrentFlowCorrection = RegA(Registers(231), DivBy.DIV_1000)
        'Register 232 & 233
        QMAVariables.MoistGenValAfterCal = QMA.ConvertRegsToSingle(Registers(232), Registers(233))
        'Register 234 & 235
        'Register 234
        'bit0 - bit 9 (10 bits) =days (0 – 365)
        'bit 10 - bit 14 (5 bits) =hours (0 – 23)
        QMAVariables.CountDownNextCal.HH = CStr((Registers(234) >> 10) And 31)
        ' For example, register 234 = 2053 (2 × 1024 + 5) gives 2 hours and 5 days; register 235
        ' is split the same way into minutes (high byte) and seconds (low byte).
        QMAVariables.CountDownNextCal.DD = CStr(Registers(234) And 1023)
        'Register 235
        'bit0 - bit 7 =minutes (0 – 59)
        'bit 8 - bit 15 =seconds (0 – 59)
        QMAVariables.CountDownNextCal.MM = CStr((Registers(235) >> 8) And 255)
        QMAVariables.CountDownNextCal.SS = CStr(Registers(235) And 255)
        'Register 236 & 237
        QMAVariables.DeltaFAverage = QMA.ConvertRegsToSingle(Registers(236), Registers(237))
        'Register 238 & 239
        QMAVariables.ppmVAverage = QMA.ConvertRegsToSingle(Registers(238), Registers(239))
        'Register 240
        'bit0 - bit 11 (12 bits) =oven temperature adc average count value (0 – 4095)
        QMAVariables.OvenTempADCAverage = CStr(Registers(240))
        'Register 241
        'bit0 - bit 11 (12 bits) =internal flow /pressure transmitter adc average count value (0 – 4095)
        QMAVariables.IntPressureADCAverage = CStr(Registers(241))
        'Register 242
        'bit0 - bit 11 (12 bits) =external pressure transmitter adc average count value (0 – 4095)
        QMAVariables.ExtPressureADCAverage = CStr(Registers(242))
        'Register 243
        'bit 0 - bit7 (8 bits) =desiccant dryer life remaining (%) 100 0 – 100  x 1%
        QMAVariables.DryerVolRemaining = CStr((Registers(243) >> 8) And 255)
        ' The high byte of 243 is treated as volume used and turned into a percentage remaining
        ' against DryerCapacity. For example, a byte of 30 with capacity 120 gives (1 − 30/120) ×
        ' 100 = 75, shown as "75.0".
        QMAVariables.DryerVolRemaining = CStr((1 - CDbl(QMAVariables.DryerVolRemaining) / CDbl(QMAVariables.DryerCapacity)) * 100)
        ' A result above 100 is clamped to "100" plus the culture separator plus "0", the same
        ' form FormatNum gives with one decimal.
        If CDbl(QMAVariables.DryerVolRemaining) > 100 Then
            ' The low byte of 243 counts in steps of 10 litres; for example, 12 gives "120".
            QMAVariables.DryerVolRemaining = "100" & separator & "0"
        Else
            QMAVariables.DryerVolRemaining = FormatNum(QMAVariables.DryerVolRemaining, 1)
        End If
        'bit 8 - bit 15 (8 bits) =moisture gen water vol used (litres) 255 0 – 255 x 10 litres
        QMAVariables.MoistGenUsed = CStr(((Registers(243) And 255) * 10))
        'Register 10 
        QMAVariables.MGRemaining = CStr(((Registers(10) And 255) * 10)) 'MG vol. remaining litres
        'MG used is 'MG Used'
        QMAVariables.MGRemaining = CStr(CDbl(QMAVariables.MGRemaining) - CDbl(QMAVariables.MoistGenUsed)) 'MG vol. remaining
        'Register 187
        QMAVariables.SensorSerial = CStr(Registers(186) * 65536 + Registers(187))
    End Sub
    Private Sub ProcessPressure()
    End Sub
    Private Sub ProcessCellTemp()
    End Sub
    Private Sub ProcessmA2Input()
    End Sub
    Private Sub ProcessmA1Input()
    End Sub

#End Region
#End Region

#Region " DISPLAY Dataitems Methods "
    ''' <summary>
    ''' Copies the values decoded by ProcessModBUSMainBlock into the labels and rebuilds the
    ''' captions that depend on the configured units, dew point method and pressure source.
    ''' </summary>
    Private Sub UpdateMainValues()

        SetText(QMAVariables.MoistureppmV, lblppmV)
        SetText(QMAVariables.MoistureppmW, lblppmW)
        SetText(QMAVariables.Moisturemgm3, lblmgm3)
        SetText(QMAVariables.MoisturePA, lblWvpPA)
        SetText(QMAVariables.Moisturelbmmscf, lbllbsMMscf)

        SetText(QMAVariables.DewpointInSetUnit, lblDewPoint)
        'Dp label units
        Dim dewPointLbl As String = ""
        Dim ovenTempDisplayUnit As String = ""
        'Dew/Frost point Label
        If QMAVariables.SystemConfiguration.TempUnits = TUnit.degF Then
            ' Below freezing in the chosen unit (32 °F or 0 °C) the reading is labelled as a frost
            ' point (Fp) rather than a dew point (Dp). The stored text is converted to a number
            ' for this comparison.
            If QMAVariables.DewpointInSetUnit < 32 Then
                dewPointLbl = "Fp (°F/"
            Else
                dewPointLbl = "Dp (°F/"
            End If
            ' The caption is only assigned when it differs, so repeated refreshes do not reset the
            ' label's text each time.
            If ovenTemp.Text <> "Oven temperature (°F)" Then
                ovenTemp.Text = "Oven temperature (°F)"
            End If
        ElseIf QMAVariables.SystemConfiguration.TempUnits = TUnit.degC Then
            If QMAVariables.DewpointInSetUnit < 0 Then
                dewPointLbl = "Fp (°C/"
            Else
                dewPointLbl = "Dp (°C/"
            End If
            If ovenTemp.Text <> "Oven temperature (°C)" Then
                ovenTemp.Text = "Oven temperature (°C)"
            End If
        End If
        'Dp calculation
        If QMAVariables.SystemConfiguration.DpCalculation = DpCalc.IdealGas Then
            ' The caption is built in three parts: unit, calculation method and pressure source.
            ' For example, °C, −5, ISO and external pressure give "Fp (°C/ISO/Ext pr)". A setting
            ' that matches no branch simply leaves its part out.
            dewPointLbl &= "Ideal/"
        ElseIf QMAVariables.SystemConfiguration.DpCalculation = DpCalc.IGT Then
            dewPointLbl &= "IGT/"
        ElseIf QMAVariables.SystemConfiguration.DpCalculation = DpCalc.ISO Then
            dewPointLbl &= "ISO/"
        End If
        'Pressure used to calculate Dp
        If QMAVariables.SystemConfiguration.PressureForDPCalc = PressrForDpCalc.Atmospheric Then
            dewPointLbl &= "Atmos pr)"
        ElseIf QMAVariables.SystemConfiguration.PressureForDPCalc = PressrForDpCalc.ExternalLinePressure Then
            dewPointLbl &= "Ext pr)"
        ElseIf QMAVariables.SystemConfiguration.PressureForDPCalc = PressrForDpCalc.FixedPressure Then
            dewPointLbl &= "Fix pr)"
        End If
        'Dewpoint label
        SetText(dewPointLbl, dewpoint)
        Dim pressUnitName As String = GetPressureUnit(QMAVariables.SystemConfiguration.PressureUnits)

        SetText("Cell pressure (" & pressUnitName & ")", CellPressure)
        ' The external pressure value is only meaningful when it feeds the dew point calculation;
        ' otherwise both labels are greyed out and show placeholders.
        If QMAVariables.SystemConfiguration.PressureForDPCalc = PressrForDpCalc.ExternalLinePressure Then
            externalPressure.ForeColor = Color.Black
            lblEXTPRESSURE.ForeColor = Color.DimGray
            SetText("External pressure (" & pressUnitName & ")", externalPressure)
            SetText(QMAVariables.ExtPressure, lblEXTPRESSURE)
        Else
            externalPressure.ForeColor = Color.Silver
            lblEXTPRESSURE.ForeColor = Color.Silver
            SetText("External pressure (n/a)", externalPressure)
            SetText("--.--", lblEXTPRESSURE)
        End If
       
        SetText(QMAVariables.OvenTempInSetUnit, lblOVENTEMP)
        SetText(QMAVariables.FlowRate, lblFLOWRATE)
        SetText(QMAVariables.PressureOfCellInSetUnit, lblCELLPRESSURE)

        'Alarms
        ShowAlarms()

        'Status of Instrument (warm, cal or ok)
        If QMAVariables.Warnings = "OK" Then
            lblSTATUS.ForeColor = Color.Green
            SetText("All OK", lblSTATUS)
        Else
            lblSTATUS.ForeColor = Color.DarkOrange
            SetText("WARNINGS!", lblSTATUS)
        End If
        ' Shows the mode's enum name in upper case, e.g. SysMode.Measurement shows as
        ' "MEASUREMENT".
        SetText(UCase(System.Enum.GetName(GetType(QMA.GLOBALS.SysMode), QMAVariables.SystemStatus.SystemMode)), lblMODE)
        ' The settling and cycle countdowns are only shown in Calibration mode; in every other
        ' mode they are greyed out and read "n/a".
        If QMAVariables.SystemStatus.SystemMode = SysMode.Calibration Then
            lblSETTLECYCLES.ForeColor = Color.DimGray
            SetText(QMAVariables.CalSettlingCountDown, lblSETTLECYCLES)
            lblCALCYCLES.ForeColor = Color.DimGray
            SetText(QMAVariables.CalCyclesCountDown, lblCALCYCLES)
            calCycles.ForeColor = Color.DimGray
            settleCycles.ForeColor = Color.DimGray
        Else
            lblSETTLECYCLES.ForeColor = Color.Silver
            SetText("n/a", lblSETTLECYCLES)
            lblCALCYCLES.ForeColor = Color.Silver
            SetText("n/a", lblCALCYCLES)
            calCycles.ForeColor = Color.Silver
            settleCycles.ForeColor = Color.Silver
        End If
        ' Each phase shows its own title. The cal phase shows the same low-byte countdown of
        ' register 225 as the sample phase, and the reference phase uses the high byte. A phase
        ' with no case leaves the labels unchanged.
        Select Case QMAVariables.SystemStatus.CyclePhase
            Case CycPhase.CalPhase
                SetText("CAL. PHASE", lblGASPHASE)
                gasPhaseCountDown.ForeColor = Color.DimGray
                lblGASPHASECOUNTDOWN.ForeColor = Color.DimGray
                SetText(QMAVariables.SampleSecondsCountDown, lblGASPHASECOUNTDOWN)
            Case CycPhase.ReferencePhase
                SetText("REF. PHASE", lblGASPHASE)
                gasPhaseCountDown.ForeColor = Color.DimGray
                lblGASPHASECOUNTDOWN.ForeColor = Color.DimGray
                SetText(QMAVariables.RefSecondsCountDown, lblGASPHASECOUNTDOWN)
            Case CycPhase.SamplePhase
                SetText("SAMPLE PHASE", lblGASPHASE)
                gasPhaseCountDown.ForeColor = Color.DimGray
                lblGASPHASECOUNTDOWN.ForeColor = Color.DimGray
                SetText(QMAVariables.SampleSecondsCountDown, lblGASPHASECOUNTDOWN)
        End Select

        'Error panel
        frmERRORS.UpdateWithErrors()

        ' The buttons are enabled here, so they become usable only after a block has been
        ' displayed.
        btnLOGGING.Enabled = True
        btnSETUP.Enabled = True
        btnABOUT.Enabled = True
    End Sub
    ''' <summary>
    ''' Maps each relay status decoded by GetStatus to a colour and short text: LO blue, HI red, OK
    ''' green, TRIP purple. A value outside these four leaves that label as it was.
    ''' </summary>
    Private Sub ShowAlarms()
        'AL1
        Select Case QMAVariables.SystemStatus.RelayAlarmStatus(1)
            Case RelayAlarmStatusFlag.LOW
                AL1.ForeColor = Color.Blue
                SetText("LO", AL1)
            Case RelayAlarmStatusFlag.HIGH
                AL1.ForeColor = Color.Red
                SetText("HI", AL1)
            Case RelayAlarmStatusFlag.OK
                AL1.ForeColor = Color.Green
                SetText("OK", AL1)
            Case RelayAlarmStatusFlag.LATCHED
                AL1.ForeColor = Color.Purple
                SetText("TRIP", AL1)
        End Select

        'AL2
        Select Case QMAVariables.SystemStatus.RelayAlarmStatus(2)
            Case RelayAlarmStatusFlag.LOW
                AL2.ForeColor = Color.Blue
                SetText("LO", AL2)
            Case RelayAlarmStatusFlag.HIGH
                AL2.ForeColor = Color.Red
                SetText("HI", AL2)
            Case RelayAlarmStatusFlag.OK
                AL2.ForeColor = Color.Green
                SetText("OK", AL2)
            Case RelayAlarmStatusFlag.LATCHED
                AL2.ForeColor = Color.Purple
                SetText("TRIP", AL2)
        End Select
        'AL3
        Select Case QMAVariables.SystemStatus.RelayAlarmStatus(3)
            Case RelayAlarmStatusFlag.LOW
                AL3.ForeColor = Color.Blue
                SetText("LO", AL3)
            Case RelayAlarmStatusFlag.HIGH
                AL3.ForeColor = Color.Red
                SetText("HI", AL3)
            Case RelayAlarmStatusFlag.OK
                AL3.ForeColor = Color.Green
                SetText("OK", AL3)
            Case RelayAlarmStatusFlag.LATCHED
                AL3.ForeColor = Color.Purple
                SetText("TRIP", AL3)
        End Select
        'AL4
        Select Case QMAVariables.SystemStatus.RelayAlarmStatus(4)
            Case RelayAlarmStatusFlag.LOW
                AL4.ForeColor = Color.Blue
                SetText("LO", AL4)
            Case RelayAlarmStatusFlag.HIGH
                AL4.ForeColor = Color.Red
                SetText("HI", AL4)
            Case RelayAlarmStatusFlag.OK
                AL4.ForeColor = Color.Green
                SetText("OK", AL4)
            Case RelayAlarmStatusFlag.LATCHED
                AL4.ForeColor = Color.Purple
                SetText("TRIP", AL4)
        End Select
    End Sub
    ''' <summary>
    ''' Formats a Single with 1 to 4 fixed decimals using the current culture. Any other count,
    ''' including 0, falls back to one decimal, e.g. 2.456 with 0 gives "2.5".
    ''' </summary>
    Private Function FormatReal(Value As Single, NumDps As Integer) As String
        Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim output As String
        Select Case NumDps
            Case 1
                output = Format(Value, "0.0")
            Case 2
                output = Format(Value, "0.00")
            Case 3
                output = Format(Value, "0.000")
            Case 4
                output = Format(Value, "0.0000")
            Case Else
                output = Format(Value, "0.0")
        End Select
        Return output
    End Function
    Private Sub GetOxygen(Value As Single)
    End Sub
#End Region

#Region " FORM Move Event "
    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner so that the form does not jump
    ''' under the cursor while it is dragged.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown
        Drag = True
        Mousex = Windows.Forms.Cursor.Position.X - Me.Left
        Mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove
        ' Drag, Mousex and Mousey are shared by the three handlers; the form moves only between
        ' MouseDown and MouseUp, keeping the recorded offset.
        If Drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - Mousey
            Me.Left = Windows.Forms.Cursor.Position.X - Mousex
        End If
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseUp
        ' Clearing the flag stops later MouseMove events from moving the form.
        Drag = False
    End Sub

#End Region
End Class
