' Copies instrument readings and settings held in the shared QMAVariables object into the monitor,
' parameters and calibration windows and onto a chart, and decodes raw MODBUS register values into
' scaled numbers, dates, times and version text. GetRTC writes the RTC fields of QMAVariables that
' UpdateParamsWindow displays. UpdateParamsWindow and UpdateCalWindow return at once until their
' form's loaded flag is True. On their first run after that, each also calls the form's
' ShowNowValuesInAdjust once. GetPressureValue chooses the RegA scaling from the configured
' pressure unit.
Imports AxMBMasterV7Lib

Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the monitor window from the current values and the last calibration record. It has no
    ''' loaded-flag check, so frmMONITOR is written to on every call.
    ''' </summary>
    Private Sub UpdateMonitorWindow()
        Dim TempString As String = ""
        Dim TempCRLF As String = vbCrLf & vbCrLf
        Dim ThisSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        With frmMONITOR
            ' The second FormatNum argument differs per quantity: 4 for the two frequencies, 2 for
            ' oven temperature, and 1 for heater power and enclosure temperature.
            .lblBEATFR.Text = FormatNum(QMAVariables.BeatFrequency, 4)
            .lblDELTAF.Text = FormatNum(QMAVariables.DeltaF, 4)
            .lblOVENTEMP.Text = FormatNum(QMAVariables.OvenTempInSetUnit, 2)
            .lblOVENPOWER.Text = FormatNum(QMAVariables.HeaterPower, 1)
            .lblENCLOSURETEMP.Text = FormatNum(QMAVariables.EnclosureTemperature, 1)

            .lblCORRECTIONFACTOR.Text = FormatNum(QMAVariables.LastCalibration.CorrectionFactor, 3)
            ' Any source other than External is shown as INTERNAL.
            If QMAVariables.LastCalibration.InternalOrExternal = IntExt.External Then
                SetText("EXTERNAL", frmMONITOR.lblCALSOURCE)
            Else
                SetText("INTERNAL", frmMONITOR.lblCALSOURCE)
            End If
            ' Any trigger other than Auto is shown as MANUAL. UpdateCalWindow instead leaves its
            ' label unchanged for a value that is neither Auto nor Manual.
            If QMAVariables.LastCalibration.ManualOrAuto = ManOrAuto.Auto Then
                SetText("AUTOMATIC", frmMONITOR.lblCALTRIGGER)
            Else
                SetText("MANUAL", frmMONITOR.lblCALTRIGGER)
            End If
            Try
                ' The date is built from its parts (the year counts from 2000), so it does not
                ' depend on the culture. If a part is out of range, the label shows "Date error"
                ' and the rest of the window still updates.
                Dim TempDate As New Date(2000 + CInt(QMAVariables.LastCalibration.Year), CInt(QMAVariables.LastCalibration.Month), CInt(QMAVariables.LastCalibration.Day))
                SetText(TempDate, frmMONITOR.lblCALDATE)
            Catch ex As Exception
                SetText("Date error", frmMONITOR.lblCALDATE)
            End Try
            ' Only degF gives °F captions and every other unit gives °C. The values themselves are
            ' already in the set unit, because OvenTempInSetUnit is displayed above.
            If QMAVariables.SystemConfiguration.TempUnits = TUnit.degF Then
                SetText("Oven temperature (°F)", .lblOVENT)
                SetText("Enclosure temperature (°F)", .lblENCTEMP)
            Else
                SetText("Oven temperature (°C)", .lblOVENT)
                SetText("Enclosure temperature (°C)", .lblENCTEMP)
            End If
            ' These values are assigned straight to Text without FormatNum, so they appear in
            ' whatever form the implicit conversion to String produces.
            .lblDRYERCAPACITY.Text = QMAVariables.DryerVolRemaining
            .lblMOISTGENLIFE.Text = QMAVariables.MGRemaining

        End With
    End Sub

    ''' <summary>
    ''' Returns without touching frmPARAMETERS unless ParamFormLoaded is True.
    ''' </summary>
    Private Sub UpdateParamsWindow()
        Dim TempString As String
        Dim TempString1 As String
        Dim TempString2 As String
        Dim TempString3 As String
        If ParamFormLoaded = False Then Exit Sub
        With frmPARAMETERS
            SetText(GetTempUnit(QMAVariables.SystemConfiguration.TempUnits), .lblTEMPUNIT)
            SetText(GetPressureUnit(QMAVariables.SystemConfiguration.PressureUnits), .lblPRESSUREUNIT)
            SetText(GetDpCalc(QMAVariables.SystemConfiguration.DpCalculation), .lblDPCALCMETHOD)
            SetText(GetDpCalcPrSource(QMAVariables.SystemConfiguration.PressureForDPCalc), .lblDPCALCPRSOURCE)

            SetText(QMAVariables.FixedPressure, .lblFIXEDPRESSURE)
            SetText(QMAVariables.ExtPressureMin, .lblEXTPRESSUREMIN)
            SetText(QMAVariables.ExtPressureMax, .lblEXTPRESSUREMAX)

            SetText(QMAVariables.GasType, .lblGASTYPE)
            SetText(QMAVariables.UserGas1FlowCorrection, .lblUSERGAS1CORR)
            SetText(QMAVariables.UserGas2FlowCorrection, .lblUSERGAS2CORR)
            SetText(QMAVariables.UserGas3FlowCorrection, .lblUSERGAS3CORR)
            SetText(QMAVariables.UserGas1MolWeight, .lblUSERGAS1MOLWEIGHT)
            SetText(QMAVariables.UserGas2MolWeight, .lblUSERGAS2MOLWEIGHT)
            SetText(QMAVariables.UserGas3MolWeight, .lblUSERGAS3MOLWEIGHT)
            ' If any lookup or conversion for the analog outputs throws, the remaining analog
            ' labels keep their previous text and the rest of the window still updates.
            Try
                SetText(AlarmAnalogOpString(QMAVariables.AnalogOutput.OP1Param), .lblOP1PARAM)
                SetText(OutPutTypeString(QMAVariables.AnalogOutput.OP1Type), .lblOP1TYPE)
                SetText(QMAVariables.AnalogOutput.OP1LowSetpoint, .lblOP1ZERO)
                SetText(QMAVariables.AnalogOutput.OP1HighSetpoint, .lblOP1SPAN)
                SetText(AlarmAnalogOpString(QMAVariables.AnalogOutput.OP2Param), .lblOP2PARAM)
                SetText(OutPutTypeString(QMAVariables.AnalogOutput.OP2Type), .lblOP2TYPE)
                SetText(QMAVariables.AnalogOutput.OP2LowSetpoint, .lblOP2ZERO)
                SetText(QMAVariables.AnalogOutput.OP2HighSetpoint, .lblOP2SPAN)
            Catch ex As Exception

            End Try
            ' The RTC parts are joined unpadded, as GetRTC stored them: hours 9, minutes 5 and
            ' seconds 7 show as "9:5:7". The year is the 7-bit value from the clock register, for
            ' example 24.
            SetText(QMAVariables.RTC.RTCDay & "-" & QMAVariables.RTC.RTCMonth & "-" & QMAVariables.RTC.RTCYear, .lblWHOLEDATE)
            SetText(QMAVariables.RTC.RTCDay, .lblDAY)
            SetText(QMAVariables.RTC.RTCMonth, .lblMONTH)
            SetText(QMAVariables.RTC.RTCYear, .lblYEAR)
            SetText(QMAVariables.RTC.RTCHours, .lblHOUR)
            SetText(QMAVariables.RTC.RTCMinutes, .lblMINS)
            SetText(QMAVariables.RTC.RTCHours & ":" & QMAVariables.RTC.RTCMinutes & ":" & QMAVariables.RTC.RTCSeconds, .lblWHOLETIME)

            ' Alarms are indexed 1 to 4. Each of the first three shows its parameter followed by
            ' its latch state, for example the parameter text then ", not latched".
            TempString1 = QMAVariables.Alarms(1).AlarmParam
            If QMAVariables.Alarms(1).AlarmLatched = True Then
                TempString1 = TempString1 & ", latched"
            Else
                TempString1 = TempString1 & ", not latched"
            End If
            SetText(TempString1, .lblALARM1)

            TempString2 = QMAVariables.Alarms(2).AlarmParam
            If QMAVariables.Alarms(2).AlarmLatched = True Then
                TempString2 = TempString2 & ", latched"
            Else
                TempString2 = TempString2 & ", not latched"
            End If
            SetText(TempString2, .lblALARM2)

            TempString3 = QMAVariables.Alarms(3).AlarmParam
            If QMAVariables.Alarms(3).AlarmLatched = True Then
                TempString3 = TempString3 & ", latched"
            Else
                TempString3 = TempString3 & ", not latched"
            End If
            SetText(TempString3, .lblALARM3)

            ' Alarm 4 has no parameter label. Its latch state is shown as a checkbox instead.
            If QMAVariables.Alarms(4).AlarmLatched = True Then
                .chkAL4LATCHED.Checked = True
            Else
                .chkAL4LATCHED.Checked = False
            End If

            SetText(QMAVariables.Alarms(1).AlarmLoSp, .lblAL1LOSP)
            SetText(QMAVariables.Alarms(1).AlarmHiSp, .lblAL1HISP)
            SetText(QMAVariables.Alarms(2).AlarmLoSp, .lblAL2LOSP)
            SetText(QMAVariables.Alarms(2).AlarmHiSp, .lblAL2HISP)
            SetText(QMAVariables.Alarms(3).AlarmLoSp, .lblAL3LOSP)
            SetText(QMAVariables.Alarms(3).AlarmHiSp, .lblAL3HISP)


            ' Menu item i is checked exactly when BitTest(FaultMask, i) is true, so the menu order
            ' must match the mask positions. Every dropdown item must be a ToolStripMenuItem, or
            ' the CType cast throws.
            For i = 0 To .mnuAL4FAULTSNOW.DropDownItems.Count - 1
                If BitTest(QMAVariables.Alarms(4).FaultMask, i) Then
                    CType(.mnuAL4FAULTSNOW.DropDownItems(i), ToolStripMenuItem).Checked = True
                Else
                    CType(.mnuAL4FAULTSNOW.DropDownItems(i), ToolStripMenuItem).Checked = False
                End If
            Next

            TempString = ""
            ' Only the filter lengths 6, 12 and 24 have names. Any other value, including 0, shows
            ' UNKNOWN.
            Select Case QMAVariables.DeltaFMedianFilter
                Case 6
                    TempString = "LOW"
                Case 12
                    TempString = "MEDIUM"
                Case 24
                    TempString = "HIGH"
                Case Else
                    TempString = "UNKNOWN"
            End Select
            SetText(TempString, .lblSMOOTHVALUE)
            ' ShowNowValuesInAdjust runs only while GotFirstLotOfData is False. Setting the flag
            ' straight after keeps later refreshes from calling it again.
            If frmPARAMETERS.GotFirstLotOfData = False Then
                frmPARAMETERS.ShowNowValuesInAdjust()
                frmPARAMETERS.GotFirstLotOfData = True
            End If
        End With

    End Sub

    ''' <summary>
    ''' Returns the name of the GasType member whose value equals GasT. If no member has that value,
    ''' [Enum].GetName returns Nothing.
    ''' </summary>
    Private Function GetGasType(ByVal GasT As UInt16) As String
        GetGasType = [Enum].GetName(GetType(GasType), GasT)
    End Function

    ''' <summary>
    ''' Returns at once unless CalFormLoaded is True. Unlike the monitor window, it shows the
    ''' NextCalibration settings rather than LastCalibration.
    ''' </summary>
    Private Sub UpdateCalWindow()
        If CalFormLoaded = False Then Exit Sub
        With frmCALIBRATION
            If QMAVariables.NextCalibration.InternalOrExternal = IntExt.External Then
                SetText("EXTERNAL", .lblGASSOURCENOW)
            Else
                SetText("INTERNAL", .lblGASSOURCENOW)
            End If

            .lblEXTGASVALUENOW.Text = QMAVariables.NextCalibration.ExternalGasValue

            If QMAVariables.NextCalibration.DataHold = True Then
                SetText("ON", .lblHOLD)
            Else
                SetText("OFF", .lblHOLD)
            End If

            ' Auto disables the start button and Manual enables it. For any other value, both the
            ' label and the button keep their previous state.
            If QMAVariables.NextCalibration.ManualOrAuto = ManOrAuto.Auto Then
                SetText("AUTOMATIC", .lblMANAUTO)
                frmCALIBRATION.btnSTARTCAL.Enabled = False
            ElseIf QMAVariables.NextCalibration.ManualOrAuto = ManOrAuto.Manual Then
                SetText("MANUAL", .lblMANAUTO)
                frmCALIBRATION.btnSTARTCAL.Enabled = True
            End If

            SetText(QMAVariables.CalibrationCycles, .lblCALCYCLES)
            SetText(QMAVariables.SettlingCycles, .lblSETTLECYCLES)
            SetText(QMAVariables.NextCalibration.DataHoldAdditionalCycles, .lblNUMCYCLES)
            SetText(QMAVariables.NextCalibration.IntervalDays, .lblCALINTERVAL)
            SetText(QMAVariables.NextCalibration.HourOfDay, .lblHOUROFDAY)

            ' The countdown parts are shown exactly as stored, with no padding or formatting.
            SetText(QMAVariables.CountDownNextCal.DD, .lblDAY)
            SetText(QMAVariables.CountDownNextCal.HH, .lblHOURS)
            SetText(QMAVariables.CountDownNextCal.MM, .lblMINS)
            SetText(QMAVariables.CountDownNextCal.SS, .lblSECS)

            ' Same one-time pattern as the parameters window: the adjust controls are filled only
            ' on the first update after the flag is cleared.
            If frmCALIBRATION.GotFirstLotOfData = False Then
                frmCALIBRATION.ShowNowValuesInAdjust()
                frmCALIBRATION.GotFirstLotOfData = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds one sample of each charted quantity per call. Any exception is swallowed, and that
    ''' sample is partly or wholly lost.
    ''' </summary>
    Private Sub UpdateChart()
        Try
            ' All channels are set before AddIndexTimeNow stamps them with one time.
            Chart.BeginUpdate()
            Chart.SetChannelData(ChartChannels.chCH0_ppmV, -1, QMAVariables.MoistureppmV)
            Chart.SetChannelData(ChartChannels.chCH1_ppmW, -1, QMAVariables.MoistureppmW)
            Chart.SetChannelData(ChartChannels.chCH0_mgm3, -1, QMAVariables.Moisturemgm3)
            Chart.SetChannelData(ChartChannels.chCH0_WvpPA, -1, QMAVariables.MoisturePA)
            Chart.SetChannelData(ChartChannels.chCH0_lbsMMscf, -1, QMAVariables.Moisturelbmmscf)
            Chart.SetChannelData(ChartChannels.chCH0_DP, -1, QMAVariables.DewpointInSetUnit)
            Chart.SetChannelData(ChartChannels.chCH1_OVENT, -1, QMAVariables.OvenTempInSetUnit)
            Chart.SetChannelData(ChartChannels.chFLOW, -1, QMAVariables.FlowRate)
            Chart.SetChannelData(ChartChannels.chCELLPR, -1, QMAVariables.PressureOfCellInSetUnit)
            Chart.SetChannelData(ChartChannels.chEXTPR, -1, QMAVariables.ExtPressure)
            Chart.SetChannelData(ChartChannels.chBeatFreq, -1, QMAVariables.BeatFrequency)
            Chart.SetChannelData(ChartChannels.chDeltaF, -1, QMAVariables.DeltaF)
            Chart.SetChannelData(ChartChannels.chENCLTEMP, -1, QMAVariables.EnclosureTemperature)
            Chart.AddIndexTimeNow()
        Catch ex As Exception

        Finally
            ' EndUpdate sits in Finally, so the chart leaves update mode even when a
            ' SetChannelData or AddIndexTimeNow call throws.
            Chart.EndUpdate()
        End Try

    End Sub

#Region "Register Services"

    ''' <summary>
    ''' Splits a 16-bit register value. For 4660 (0x1234), "high" gives 4608 \ 256 = 18 and "low"
    ''' gives 52. The match is case-sensitive, and any other string returns 0.
    ''' </summary>
    Private Function RegC(ByVal Val As Integer, ByVal WhichByte As String) 'This module extracts individual bytes from a MODBUS register
        If WhichByte = "high" Then
            'Bitwise AND the high byte of the register with 65280
            Return (Val And 65280) \ 256
        ElseIf WhichByte = "low" Then
            'Bitwise AND the low byte of the register with 255
            Return Val And 255
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Removes an offset of 20000 and then divides by 100, so values below 20000 come out negative.
    ''' For example, 21234 gives 12.34 and 19500 gives -5.
    ''' </summary>
    Private Function RegG(ByVal RegVal As Integer) As Single
        Return (RegVal - 20000.0F) / 100.0F
    End Function

    ''' <summary>
    ''' Uses the same 20000 offset as RegG but divides by 10. For example, 20355 gives 35.5.
    ''' </summary>
    Private Function RegF(ByVal RegVal As Integer) As Single
        RegF = RegVal
        RegF = RegF - 20000
        RegF = RegF / 10
    End Function

    ''' <summary>
    ''' Places a decimal point two digits from the right. 7 gives "0.07", 42 gives "0.42", 123 gives
    ''' "1.23" and 1234 gives "12.34". Values of 10000 and above return an empty string.
    ''' </summary>
    Private Function GetFirmwareVersion(ByVal RegVal As UInt16) As String
        Dim TempStr As String = ""
        If RegVal < 10 Then
            TempStr = "0.0" & CUInt(RegVal)
        ElseIf RegVal > 9 And RegVal < 100 Then
            TempStr = "0." & CUInt(RegVal)
        ElseIf RegVal > 99 And RegVal < 1000 Then
            TempStr = CUInt(RegVal).ToString.Insert(1, ".")
        ElseIf RegVal > 999 And RegVal < 10000 Then
            TempStr = CUInt(RegVal).ToString.Insert(2, ".")
        End If
        Return TempStr
    End Function

    ''' <summary>
    ''' Treats the register as unsigned and divides it by the numeric value of Div. DLen, the second
    ''' FormatNum argument, is chosen per DivBy member and stays 0 for any member not listed. The
    ''' formatted text is parsed back to Single and then converted with CStr, so trailing zeros are
    ''' dropped (for example "12.50" becomes "12.5"). Both conversions follow the current culture.
    ''' </summary>
    Public Function RegA(ByVal RegVal As UInt16, ByVal Div As DivBy) As String
        Dim TempString As Single
        Dim ThisSeparator As String
        ThisSeparator = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim DLen As Byte
        If Div = DivBy.DIV_1 Then
            DLen = 0
        ElseIf Div = DivBy.DIV_10 Then
            DLen = 1
        ElseIf Div = DivBy.DIV_100 Then
            DLen = 2
        ElseIf Div = DivBy.DIV_1000 Then
            DLen = 3
        ElseIf Div = DivBy.DIV_10000 Then
            DLen = 4
        End If

        TempString = CSng(FormatNum((CSng(RegVal) / Div), DLen))
        Return CStr(TempString)
    End Function

    Public Function RegB(ByVal RegVal As UInt16, ByVal Div As DivBy) As String 'Return B - MODBUS registers can be signed
        Dim ThisSeparator As String
        ThisSeparator = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim DLen As Byte
        Dim TempNum As Integer
        ' Reads values above 32767 as two's-complement negatives. 65535 becomes -1 and 32768
        ' becomes -32768. The scaling that follows is the same as in RegA.
        If RegVal > 32767 Then
            TempNum = RegVal - 65536
        Else
            TempNum = RegVal
        End If
        If Div = DivBy.DIV_1 Then
            DLen = 0
        ElseIf Div = DivBy.DIV_10 Then
            DLen = 1
        ElseIf Div = DivBy.DIV_100 Then
            DLen = 2
        ElseIf Div = DivBy.DIV_1000 Then
            DLen = 3
        ElseIf Div = DivBy.DIV_10000 Then
            DLen = 4
        End If

        Return CSng(FormatNum(TempNum / Div, DLen))
    End Function

    ''' <summary>
    ''' Builds the text as high byte of the first register, then ShortMonths at the first register's
    ''' low byte minus one, then the low byte of the second register. Any error, including a month
    ''' byte of 0 that indexes ShortMonths at -1, jumps to ResetDate and returns "None".
    ''' </summary>
    Private Function GetLastCalDate(ByVal RegDate_Month As Integer, ByVal RegDate_Year As Integer) As String
        On Error GoTo ResetDate
        Dim HH As Integer, MM As Integer, DD As Integer, YY As Integer

        If (RegDate_Year And 256) Then
            'The high byte of the upper register contains status info.
            'If the 8th bit of the number is set then there is no last cal date so return "None"
            GetLastCalDate = "None"
        Else
            ' Example: a first register of 3843 (0x0F03) gives 15 here and 3 for MM. A second
            ' register of 24 then gives "15-" & ShortMonths(2) & "-24".
            HH = RegDate_Month / 256 And 255
            MM = RegDate_Month And 255
            DD = RegDate_Year And 255
            GetLastCalDate = HH & "-" & ShortMonths(MM - 1) & "-" & DD
        End If
        Exit Function
ResetDate:
        GetLastCalDate = "None"
    End Function

    Private Sub GetMyStatus(ByVal RegVal As Integer)
#Region "Status bits"
        'Bit 0 = Calibration has been performed (bit reset on startup)
        'Bit 1 = Frequency filter cleared (bit reset on startup)
        'Bit 2 = Flow set upper range limit
        'Bit 4 = Pressure set upper range limit
        'Bit 8 = Temperature failure
        'Bit 9 = Cannot start calibration because of freq filter
        'Bit 10 = Cannot set EXT pressure
#End Region
    End Sub

    ''' <summary>
    ''' Hours come from the high byte of the first register, minutes from its low byte, and seconds
    ''' from the high byte of the second register. Each part is padded to two digits, so 2565
    ''' (0x0A05) with 7680 (0x1E00) gives "10:05:30".
    ''' </summary>
    Private Function GetInstrumentTime(ByVal RegVal As Integer, ByVal SecReg As Integer) As String
        Dim HH As Integer, MM As Integer, SS As Integer
        Dim TempString As String
        HH = RegVal / 256 And 255
        MM = RegVal And 255
        SS = SecReg \ 256 And 255
        TempString = Format(HH, "00") & ":" & Format(MM, "00") & ":" & Format(SS, "00")
        Return TempString
    End Function

    ''' <summary>
    ''' The day is the low byte of the first register. The month is the high byte of the second
    ''' register and the year its low byte. For example, 15 with 792 (0x0318) gives 15 March 2024 in
    ''' the culture's long date form.
    ''' </summary>
    Private Function GetInstrumentDate(ByVal DayRegVal As Integer, ByVal MonthYrReg As Integer) As String
        Dim TempDate As String
        Dim DD As Integer, MM As Integer, YY As Integer
        DD = DayRegVal And 255
        MM = MonthYrReg / 256 And 255
        YY = MonthYrReg And 255
        Try
            ' The date is built from its parts, whatever order the culture writes them in; the
            ' year is the low byte, counted from 2000. A part out of range shows "error".
            TempDate = Format(New Date(2000 + YY, MM, DD), "Long date")
        Catch ex As Exception
            TempDate = "error"
        End Try

        Return TempDate
    End Function

    ''' <summary>
    ''' psia and psig use DIV_10, while barg, bara and MPa use DIV_100. mmHg is shown as the raw
    ''' unsigned integer, and any other unit returns "err".
    ''' </summary>
    Private Function GetPressureValue(ByVal RegVal As UInt16) As String
        Dim TempSdpNew As String
        Select Case QMAVariables.SystemConfiguration.PressureUnits
            Case PressUnit.psia
                TempSdpNew = RegA(RegVal, DivBy.DIV_10)
            Case PressUnit.psig
                TempSdpNew = RegA(RegVal, DivBy.DIV_10)
            Case PressUnit.barg
                TempSdpNew = RegA(RegVal, DivBy.DIV_100)
            Case PressUnit.bara
                TempSdpNew = RegA(RegVal, DivBy.DIV_100)
            Case PressUnit.MPa
                TempSdpNew = RegA(RegVal, DivBy.DIV_100)
            Case PressUnit.mmHg
                TempSdpNew = CUInt(RegVal)
            Case Else
                TempSdpNew = "err"
        End Select
        Return TempSdpNew
    End Function

    Private Sub ProcessModBUSConfigBlock(ByVal Register() As Integer)
#Region "Flow"
        ' Only element 1 of the block is read here; it is passed to GetSystemConfiguration.
        GetSystemConfiguration(Register(1))

#End Region
    End Sub

    ''' <summary>
    ''' Reads elements 222 to 224 of a register block, so the array must have at least 225 elements.
    ''' It stores text for display plus the numeric month in RTCMonthInt.
    ''' </summary>
    Private Sub GetRTC(ByVal Registers() As Integer)
        Dim hours As Byte
        Dim minutes As Byte
        Dim month As Byte
        Dim day As Byte
        Dim year As UInt16

        hours = (Registers(222) >> 8) 'Register = high byte is hours, low byte is minutes,
        minutes = (Registers(222) And 255)
        QMAVariables.RTC.RTCMinutes = CStr(minutes)
        QMAVariables.RTC.RTCHours = CStr(hours)
        QMAVariables.RTC.RTCSeconds = CStr(Registers(223)) 'next register is seconds
        day = (Registers(224) >> 11) And 31 'next register is date: 5 bits day, 4 bits month, last 7 bits year
        ' Example: 31128 in element 224 gives day 31128 >> 11 = 15, month (31128 >> 7) And 15 = 3,
        ' and year 31128 And 127 = 24.
        month = (Registers(224) >> 7) And 15
        year = Registers(224) And 127

        QMAVariables.RTC.RTCDay = CStr(day)
        ' The month is stored as GLOBALS.Month indexed by the decoded month number, while
        ' RTCMonthInt keeps the number itself.
        QMAVariables.RTC.RTCMonth = GLOBALS.Month(month)
        QMAVariables.RTC.RTCYear = CStr(year)
        QMAVariables.RTC.RTCMonthInt = month
    End Sub

#End Region

End Class
