' Writes the edits from the parameters form back to the instrument and returns an ErrorReason: OK,
' PARAMETEROUTOFRANGE or COMMS. WriteValues goes through fixed groups in a fixed order: unit bits,
' pressures, gas settings, output settings, date, time, alarm settings, smoothing, defaults and
' the user menu. It acts only on controls that IsRed reports, or, for the user menu, on a red
' mnuFAULTSUSER. Bit-packed registers are first read with GetRegister, so fields that were not
' edited keep their current bits, and each packed register gets a single WriteSingleRegister call.
' After a successful write, the controls involved turn black, and for register 1, register 3 and
' the alarm register frmMAIN is told the new value. The first range or write failure returns at
' once, and writes made before it stay on the instrument.
Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Check whether any writeable parameter has been edited to a different value. If so, write new value
    ''' to instrument and refresh main form.
    ''' </summary>
    ''' <returns>enumErrorReason</returns>
    Private Function WriteValues() As ErrorReason

        ' Later holds the current date word and then the current time word, whose bits fill in any
        ' date or time fields that were not edited.
        Dim intRegister As Integer = 0                                              ' getregister
        Dim dblValues() As Double = {0, 0, 0}                                       ' min, max, value
        Dim intValue As Integer = 0                                                 ' value to write
        Dim blnOK As Boolean                                                        ' success flag
        Dim blnWriteNeeded As Boolean = False                                       ' write flag
        ' Reused for each packed register, so a whole group of controls is turned black after one
        ' successful write, whether or not each one was edited.
        Dim colControlsChanged As New Collection                                    ' list of touched controls     
        ' Reused: it first holds the current alarm register (register 2), then each scaled set
        ' point or output zero/span count before it is written.
        Dim intCount As Integer                                                     ' counter
        Dim dblNewValue As Double                                                   ' new parameter value
        Dim ctr As Control                                                          ' control
        Dim intResult As Boolean                                                    ' success flag
        ' Only element 3 is ever set, to the composed register 3 word, before the array goes to
        ' frmMAIN.ProcessAnalogOutputs.
        Dim intType() As Integer = {0, 0, 0, 0, 0}                                  ' for updating main form op settings
        ' Only element 2 is ever set, to the composed alarm word, before the array goes to
        ' frmMAIN.ProcessAlarms.
        Dim intAlarm() As Integer = {0, 0, 0, 0}                                    ' for updating main form alarm settings
        Dim strMsg As MsgBoxResult                                                  ' message
        Dim intDefaults As Boolean                                                  ' success flag
        Dim intMenu As Integer = 0                                                  ' menu value
        Dim intFULLDIAGNOSTICS As Integer = 0                                       ' FULLDIAGNOSTICS  
        Dim intFDguid As Integer                                                    ' FDGUID    

        Try
            ' Register 1 is read once here, and its bits are kept for each of the four unit and DP
            ' fields that were not edited.
            intFDguid = GetRegister(1)                                              ' old value

            ' TEMPERATURE UNITS   
            If IsRed(comboTEMPUNIT) Then
                ' An edited unit selection sets only bit 3 (value 8) for °F. An unedited one
                ' copies bits 3 and 4 (&H18) from the old register value.
                If comboTEMPUNIT.SelectedItem = "°F" Then intFULLDIAGNOSTICS += 8
                blnWriteNeeded = True
            Else
                ' The fields are put together with += instead of Or, which works only because the
                ' masks &H18, &HE0, &HC000 and &H300 never overlap. Bits outside these masks are
                ' written as zero.
                intFULLDIAGNOSTICS += intFDguid And &H18                            ' use old one
            End If

            ' PRESSURE UNITS, & adjust FULLDIAGNOSTICS bits 5-7
            If IsRed(comboPRESSUREUNIT) Then
                blnWriteNeeded = True
                ' Example: SelectedIndex 2 gives 2 << 5 = &H40. The &HE0 mask limits the index to
                ' the three bits 5 to 7 (values 0 to 7).
                intFULLDIAGNOSTICS += ((comboPRESSUREUNIT.SelectedIndex << 5) And &HE0)
            Else
                intFULLDIAGNOSTICS += intFDguid And &HE0                             ' use old one
            End If

            ' DP  CALCULATION METHOD & adjust SETTINGS7 bits 14,15
            If IsRed(comboDPCALC) Then
                blnWriteNeeded = True
                ' Example: SelectedIndex 1 gives 1 << 14 = &H4000. The &HC000 mask keeps only bits
                ' 14 and 15.
                intFULLDIAGNOSTICS += ((comboDPCALC.SelectedIndex << 14) And &HC000)
            Else
                intFULLDIAGNOSTICS += intFDguid And &HC000                            ' use old one
            End If

            ' DP  PRESSURE SOURCE     & adjust SETTINGS7 bits 8,9
            If IsRed(comboDPPRESSURESOURCE) Then
                blnWriteNeeded = True
                ' Example: SelectedIndex 3 gives 3 << 8 = &H300, so both bits 8 and 9 are set.
                intFULLDIAGNOSTICS += ((comboDPPRESSURESOURCE.SelectedIndex << 8) And &H300)
            Else
                intFULLDIAGNOSTICS += intFDguid And &H300                             ' use old one
            End If

            ' All four unit and DP combos are collected whether edited or not, so a successful
            ' register 1 write turns every one of them black.
            colControlsChanged.Add(comboTEMPUNIT)
            colControlsChanged.Add(comboPRESSUREUNIT)
            colControlsChanged.Add(comboDPCALC)
            colControlsChanged.Add(comboDPPRESSURESOURCE)

            If blnWriteNeeded Then                                              ' at least one value changed
                ' A single write carries all four fields, so editing any one of them rewrites the
                ' whole register 1 word.
                blnOK = WriteSingleRegister(1, intFULLDIAGNOSTICS)                  ' for temp. and press units, dp calc and dp pressure source
                If blnOK Then                                                       ' success so redefine colour for controls touched
                    For Each ctr In colControlsChanged
                        ctr.ForeColor = Color.Black
                    Next
                    ' The main form gets the composed word directly instead of reading the
                    ' register back.
                    frmMAIN.GetSystemConfiguration(intFULLDIAGNOSTICS)
                Else                                                           ' no success so bale out
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtFIXEDPRESSURE) Then
                ' The fixed pressure, the external minimum and the external maximum all use the
                ' same pressure limits from GetMinMax: element 0 is the minimum and element 1 the
                ' maximum.
                dblValues = GetMinMax(Parameter.PRESSURE, TUnit.degC, PressUnit.barg)
                ' CDbl throws on text that is not numeric. The outer Catch turns that into a COMMS
                ' result, not PARAMETEROUTOFRANGE.
                dblNewValue = CDbl(txtFIXEDPRESSURE.Text)
                ' The limits are inclusive: a value equal to the minimum or the maximum passes.
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("Fixed pressure value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "Fixed pressure value")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    ' The register value comes from GetPressure on the raw text, not from
                    ' dblNewValue. Register 22 holds the fixed pressure, and registers 44 and 45
                    ' below hold the external range.
                    intResult = WriteSingleRegister(22, GetPressure(txtFIXEDPRESSURE.Text))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtFIXEDPRESSURE.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtEXTPRESSMIN) Then
                dblValues = GetMinMax(Parameter.PRESSURE, TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtEXTPRESSMIN.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("External pressure min. value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "External pressure minimum")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(44, GetPressure(txtEXTPRESSMIN.Text))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtEXTPRESSMIN.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtEXTPRESSMAX) Then
                dblValues = GetMinMax(Parameter.PRESSURE, TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtEXTPRESSMAX.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("External pressure max. value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "External pressure maximum")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(45, GetPressure(txtEXTPRESSMAX.Text))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtEXTPRESSMAX.ForeColor = Color.Black
                End If
            End If

            ' GAS TYPE, REGISTER 5
            If IsRed(comboGASTYPE) Then
                intFDguid = GetRegister(5)    ' old value
                ' Only the low five bits (&H001F) carry the gas type. The upper bits of register 5
                ' are kept. Example: old value &H0120 with SelectedIndex 3 gives 3 + &H0120 =
                ' &H0123.
                intValue = comboGASTYPE.SelectedIndex + (intFDguid And &HFFE0)        ' isolate dummy bits
                intResult = WriteSingleRegister(5, intValue)
                If Not intResult Then Return Nothing
                comboGASTYPE.ForeColor = Color.Black
            End If

            ' USER GAS CORRECTION FACTORS, REGISTERS 38 - 40
            If IsRed(txtUSERGAS1CORR) Then
                ' Correction factors must lie between 0.1 and 10 inclusive. They are stored times
                ' 1000, so 2.5 is written as 2500 and 10 as 10000.
                If CSng(txtUSERGAS1CORR.Text) < 0.1 Or CSng(txtUSERGAS1CORR.Text) > 10 Then
                    MsgBox("User gas 1 value outside limits of 0.1 to 10.0", vbExclamation, "User gas 1")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    ' CInt rounds the scaled value to the nearest whole number, with ties going to
                    ' the even number. So finer decimal places in the text than 0.001 are lost.
                    intResult = WriteSingleRegister(38, CInt(CDbl(txtUSERGAS1CORR.Text) * 1000))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS1CORR.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtUSERGAS2CORR) Then
                ' User gas 2 goes to register 39 with the same ×1000 scaling as gas 1.
                If CSng(txtUSERGAS2CORR.Text) < 0.1 Or CSng(txtUSERGAS2CORR.Text > 10) Then
                    MsgBox("User gas 2 value outside limits of 0.1 to 10.0", vbExclamation, "User gas 2")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(39, CInt(CDbl(txtUSERGAS2CORR.Text) * 1000))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS2CORR.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtUSERGAS3CORR) Then
                ' User gas 3 goes to register 40, scaled the same way.
                If CSng(txtUSERGAS3CORR.Text) < 0.1 Or CSng(txtUSERGAS3CORR.Text) > 10 Then
                    MsgBox("User gas 3 value outside limits of 0.1 to 10.0", vbExclamation, "User gas 3")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(40, CInt(CDbl(txtUSERGAS3CORR.Text) * 1000))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS3CORR.ForeColor = Color.Black
                End If
            End If

            ' USER GAS MOLECULAR WEIGHTS, REGISTERS 41 - 43
            If IsRed(txtUSERGAS1MOLWEIGHT) Then
                ' Molecular weights must lie between 0.1 and 500. They are stored times 100, so
                ' 28.96 becomes 2896 and the largest value, 500, becomes 50000.
                If CSng(txtUSERGAS1MOLWEIGHT.Text) < 0.1 Or CSng(txtUSERGAS1MOLWEIGHT.Text) > 500 Then
                    MsgBox("User gas 1 m/w value outside limits of 0.1 to 500.0", vbExclamation, "User gas 1 m/w")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(41, CInt(CDbl(txtUSERGAS1MOLWEIGHT.Text) * 100))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS1MOLWEIGHT.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtUSERGAS2MOLWEIGHT) Then
                ' User gas 2 molecular weight goes to register 42 with the ×100 scaling.
                If CSng(txtUSERGAS2MOLWEIGHT.Text) < 0.1 Or CSng(txtUSERGAS2MOLWEIGHT.Text) > 500 Then
                    MsgBox("User gas 2 m/w value outside limits of 0.1 to 500.0", vbExclamation, "User gas 2 m/w")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(42, CInt(CDbl(txtUSERGAS2MOLWEIGHT.Text) * 100))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS2MOLWEIGHT.ForeColor = Color.Black
                End If
            End If

            If IsRed(txtUSERGAS3MOLWEIGHT) Then
                ' User gas 3 molecular weight goes to register 43 with the ×100 scaling.
                If CSng(txtUSERGAS3MOLWEIGHT.Text) < 0.1 Or CSng(txtUSERGAS3MOLWEIGHT.Text) > 500 Then
                    MsgBox("User gas 3 m/w value outside limits of 0.1 to 500.0", vbExclamation, "User gas 3 m/w")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                Else
                    intResult = WriteSingleRegister(43, CInt(CDbl(txtUSERGAS3MOLWEIGHT.Text) * 100))
                    If Not intResult Then Return ErrorReason.COMMS
                    txtUSERGAS3MOLWEIGHT.ForeColor = Color.Black
                End If
            End If

            ' OUTPUT PARAMS, REGISTER 3
            ' =========================
            intValue = 0
            ' The write flag is reset so that a change in register 1 does not force a register 3
            ' write.
            blnWriteNeeded = False
            ' The current output word is read into intFULLDIAGNOSTICS, which is reused here.
            ' Output 1 parameter is in bits 0 to 3, output 2 parameter in bits 4 to 7, output 1
            ' type in bit 8 and output 2 type in bit 9.
            intFULLDIAGNOSTICS = GetRegister(3)

            If IsRed(comboOP1PARAM) Then
                ' Edited parameter indexes are added without a mask, unlike the kept bits.
                intValue += comboOP1PARAM.SelectedIndex
                blnWriteNeeded = True
            Else
                intValue += intFULLDIAGNOSTICS And &HF
            End If
            If IsRed(comboOP1TYPE) Then
                blnWriteNeeded = True
                ' Example: old word &H0350 with only comboOP1PARAM edited to index 2 gives 2 +
                ' &H100 + &H50 + &H200 = &H0352.
                intValue += (comboOP1TYPE.SelectedIndex << 8)
            Else
                intValue += intFULLDIAGNOSTICS And &H100
            End If
            If IsRed(comboOP2PARAM) Then
                blnWriteNeeded = True
                intValue += (comboOP2PARAM.SelectedIndex << 4)
            Else
                intValue += intFULLDIAGNOSTICS And &HF0
            End If
            If IsRed(comboOP2TYPE) Then
                blnWriteNeeded = True
                intValue += (comboOP2TYPE.SelectedIndex << 9)
            Else
                intValue += intFULLDIAGNOSTICS And &H200
            End If

            ' The combos from the register 1 group are cleared here, so only the four output
            ' combos turn black after this write.
            colControlsChanged.Clear()
            colControlsChanged.Add(comboOP1PARAM)
            colControlsChanged.Add(comboOP1TYPE)
            colControlsChanged.Add(comboOP2PARAM)
            colControlsChanged.Add(comboOP2TYPE)

            If blnWriteNeeded Then                                              ' at least one value changed
                blnOK = WriteSingleRegister(3, intValue)
                If blnOK Then                                                       ' success so redefine colour for controls touched
                    For Each ctr In colControlsChanged
                        ctr.ForeColor = Color.Black
                    Next
                    intType(3) = intValue
                    ' The True argument is passed along with the array, which has only element 3
                    ' filled.
                    frmMAIN.ProcessAnalogOutputs(intType, True)                 ' show on main form
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' OUTPUT 1 ZERO AND SPAN VALUES, REGISTERS 18 AND 19
            If IsRed(txtOP1ZERO) Then
                ' The range check uses the output parameter held in
                ' QMAVariables.AnalogOutput.OP1Param, not the comboOP1PARAM selection that may
                ' have just been written.
                dblValues = GetMinMax(CInt(QMAVariables.AnalogOutput.OP1Param), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtOP1ZERO.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("O/p 1 zero value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "O/p 1 zero value")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                ' Output 1 zero goes to register 18 and output 1 span to register 19, both as
                ' counts from GetIntValue.
                intCount = CInt(GetIntValue(txtOP1ZERO.Text, CInt(QMAVariables.AnalogOutput.OP1Param)))
                blnOK = WriteSingleRegister(18, intCount)
                If blnOK Then
                    txtOP1ZERO.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtOP1SPAN) Then
                dblValues = GetMinMax(CInt(QMAVariables.AnalogOutput.OP1Param), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtOP1SPAN.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("O/p 1 span value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "O/p 1 span value")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtOP1SPAN.Text, CInt(QMAVariables.AnalogOutput.OP1Param)))
                blnOK = WriteSingleRegister(19, intCount)
                If blnOK Then
                    txtOP1SPAN.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' OUTPUT 2 ZERO AND SPAN VALUES, REGISTERS 20 AND 21
            If IsRed(txtOP2ZERO) Then
                ' Output 2 zero and span use the limits and conversion for
                ' QMAVariables.AnalogOutput.OP2Param and go to registers 20 and 21.
                dblValues = GetMinMax(CInt(QMAVariables.AnalogOutput.OP2Param), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtOP2ZERO.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("O/p 2 zero value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "O/p 2 zero value")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtOP2ZERO.Text, CInt(QMAVariables.AnalogOutput.OP2Param)))
                blnOK = WriteSingleRegister(20, intCount)
                If blnOK Then
                    txtOP2ZERO.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtOP2SPAN) Then
                dblValues = GetMinMax(CInt(QMAVariables.AnalogOutput.OP2Param), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtOP2SPAN.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("O/p 2 span value outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "O/p 2 span value")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtOP2SPAN.Text, CInt(QMAVariables.AnalogOutput.OP2Param)))
                blnOK = WriteSingleRegister(21, intCount)
                If blnOK Then
                    txtOP2SPAN.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' DATE, REGISTER 197
            intValue = 0
            blnWriteNeeded = False
            ' The current date word is read from index 125 + 99 = 224, but the composed word is
            ' written to register 197.
            intRegister = GetRegister(125 + 99)

            ' DAY           0xF800 MM bits 15-11
            If IsRed(adjDAY) Then
                blnWriteNeeded = True
                ' Day occupies bits 11 to 15 (&HF800). Example: day 15 gives 15 << 11 = &H7800.
                intValue += (adjDAY.Value << 11)
            Else
                intValue += intRegister And &HF800
            End If

            ' MONTH         0x00780 MM bits 7-10
            If IsRed(comboMONTH) Then
                blnWriteNeeded = True
                ' The month index starts at 0, so 1 is added first. Example: index 2 gives 3 << 7
                ' = &H180, which sits inside &H780.
                intValue += ((comboMONTH.SelectedIndex + 1) << 7)
            Else
                intValue += intRegister And &H780
            End If

            ' YEAR          0x0007F MM bits 0-6
            If IsRed(adjYEAR) Then
                blnWriteNeeded = True
                ' The year keeps only its low seven bits (0 to 127). Example: 24 gives &H18, so
                ' day 15 with month index 2 makes &H7998.
                intValue += (adjYEAR.Value And &H7F)
            Else
                intValue += intRegister And &H7F
            End If

            colControlsChanged.Clear()
            colControlsChanged.Add(adjDAY)
            colControlsChanged.Add(comboMONTH)
            colControlsChanged.Add(adjYEAR)

            If blnWriteNeeded Then                                              ' at least one value changed
                blnOK = WriteSingleRegister(197, intValue)
                If blnOK Then                                                       ' success so redefine colour for controls touched
                    For Each ctr In colControlsChanged
                        ctr.ForeColor = Color.Black
                    Next
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' TIME, REGISTER 196
            intValue = 0
            blnWriteNeeded = False
            ' The current time word is read from index 125 + 97 = 222 and written back to register
            ' 196.
            intRegister = GetRegister(125 + 97)

            ' HOURS         0xFF00 M bits 15-8
            If IsRed(adjHOURS) Then
                blnWriteNeeded = True
                ' Hours go in the high byte and minutes in the low byte. Example: 13:45 gives (13
                ' << 8) + 45 = &H0D2D.
                intValue += (adjHOURS.Value << 8) And &HFF00
            Else
                intValue += intRegister And &HFF00
            End If

            ' MINUTES       0x00FF M bits 0-7
            If IsRed(adjMINS) Then
                blnWriteNeeded = True
                intValue += adjMINS.Value And &HFF
            Else
                intValue += intRegister And &HFF
            End If

            colControlsChanged.Clear()
            colControlsChanged.Add(adjHOURS)
            colControlsChanged.Add(adjMINS)

            If blnWriteNeeded Then                                              ' at least one value changed
                blnOK = WriteSingleRegister(196, intValue)
                If blnOK Then                                                       ' success so redefine colour for controls touched
                    For Each ctr In colControlsChanged
                        ctr.ForeColor = Color.Black
                    Next
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' ANALOG ALARM PARAMETERS, REGISTER 2
            ' ===================================
            intValue = 0
            blnWriteNeeded = False
            ' Register 2 is read into intCount. Alarm 1, 2 and 3 parameters take bits 0 to 3, 4 to
            ' 7 and 8 to 11, and the four latch flags take bits 12 to 15.
            intCount = GetRegister(2)

            ' AL1 PARAM
            If IsRed(comboAL1PARAM) Then
                blnWriteNeeded = True
                intValue += comboAL1PARAM.SelectedIndex
            Else
                intValue += (intCount And &HF)
            End If

            ' AL2 PARAM
            If IsRed(comboAL2PARAM) Then
                blnWriteNeeded = True
                ' Example: AL2 index 3 gives 3 << 4 = &H30. The &HF0 mask keeps the value inside
                ' the AL2 field.
                intValue += ((comboAL2PARAM.SelectedIndex << 4) And &HF0)
            Else
                intValue += (intCount And &HF0)
            End If

            ' AL3 PARAM
            If IsRed(comboAL3PARAM) Then
                blnWriteNeeded = True
                intValue += ((comboAL3PARAM.SelectedIndex << 8) And &HF00)
            Else
                intValue += (intCount And &HF00)
            End If

            ' AL1_LATCH
            If IsRed(chkAL1LATCH) Then
                blnWriteNeeded = True
                ' An edited latch box that is unchecked adds nothing, which clears the bit. A
                ' latch box that was not edited copies its old bit instead.
                If chkAL1LATCH.Checked Then
                    intValue += &H1000
                Else
                End If
            Else
                intValue += (intCount And &H1000)
            End If

            ' AL2_LATCH
            If IsRed(chkAL2LATCH) Then
                blnWriteNeeded = True
                If chkAL2LATCH.Checked Then
                    intValue += &H2000
                Else
                End If
            Else
                intValue += (intCount And &H2000)
            End If

            ' AL3_LATCH
            If IsRed(chkAL3LATCH) Then
                blnWriteNeeded = True
                If chkAL3LATCH.Checked Then
                    intValue += &H4000
                Else
                End If
            Else
                intValue += (intCount And &H4000)
            End If

            ' AL4_LATCH
            If IsRed(chkAL4LATCH) Then
                blnWriteNeeded = True
                If chkAL4LATCH.Checked Then
                    ' Example: with only AL2 set to index 3 and AL4 latch checked, and all other
                    ' fields zero, the word is &H30 + &H8000 = &H8030.
                    intValue += &H8000
                Else
                End If
            Else
                intValue += (intCount And &H8000)
            End If

            ' All seven alarm controls turn black together after a successful register 2 write.
            colControlsChanged.Clear()
            colControlsChanged.Add(comboAL1PARAM)
            colControlsChanged.Add(comboAL2PARAM)
            colControlsChanged.Add(comboAL3PARAM)
            colControlsChanged.Add(chkAL1LATCH)
            colControlsChanged.Add(chkAL2LATCH)
            colControlsChanged.Add(chkAL3LATCH)
            colControlsChanged.Add(chkAL4LATCH)

            If blnWriteNeeded Then                                              ' at least one value changed
                blnOK = WriteSingleRegister(2, intValue)
                If blnOK Then                                                       ' success so redefine colour for controls touched
                    For Each ctr In colControlsChanged
                        ctr.ForeColor = Color.Black
                    Next
                    intAlarm(2) = intValue
                    ' The main form receives the alarm word in element 2, together with the True
                    ' argument.
                    frmMAIN.ProcessAlarms(intAlarm, True)                       ' show in main form
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' AL1 LO AND HI SET POINTS, REGISTERS 12 AND 13

            If IsRed(txtAL1LOSP) Then
                ' Set point limits and conversion use the alarm parameter held in
                ' QMAVariables.Alarms(1).intAlarmParam. Low and high set points go to registers 12
                ' and 13.
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(1).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL1LOSP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL1 low s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL1 low s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL1LOSP.Text, CInt(QMAVariables.Alarms(1).intAlarmParam)))
                blnOK = WriteSingleRegister(12, intCount)
                If blnOK Then
                    txtAL1LOSP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtAL1HISP) Then
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(1).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL1HISP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL1 high s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL1 high s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL1HISP.Text, CInt(QMAVariables.Alarms(1).intAlarmParam)))
                blnOK = WriteSingleRegister(13, intCount)
                If blnOK Then
                    txtAL1HISP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' AL2 LO AND HI S/PS, REGISTERS 14 AND 15

            If IsRed(txtAL2LOSP) Then
                ' Alarm 2 set points use QMAVariables.Alarms(2).intAlarmParam and registers 14 and
                ' 15.
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(2).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL2LOSP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL2 low s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL2 low s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL2LOSP.Text, CInt(QMAVariables.Alarms(2).intAlarmParam)))
                blnOK = WriteSingleRegister(14, intCount)
                If blnOK Then
                    txtAL2LOSP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtAL2HISP) Then
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(2).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL2HISP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL2 high s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL2 high s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL2HISP.Text, CInt(QMAVariables.Alarms(2).intAlarmParam)))
                blnOK = WriteSingleRegister(15, intCount)
                If blnOK Then
                    txtAL2HISP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' AL3 LO AND HI S/PS, REGISTERS 16 AND 17

            If IsRed(txtAL3LOSP) Then
                ' Alarm 3 set points use QMAVariables.Alarms(3).intAlarmParam and registers 16 and
                ' 17.
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(3).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL3LOSP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL3 low s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL3 low s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL3LOSP.Text, CInt(QMAVariables.Alarms(3).intAlarmParam)))
                blnOK = WriteSingleRegister(16, intCount)
                If blnOK Then
                    txtAL3LOSP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            If IsRed(txtAL3HISP) Then
                dblValues = GetMinMax(CInt(QMAVariables.Alarms(3).intAlarmParam), TUnit.degC, PressUnit.barg)
                dblNewValue = CDbl(txtAL3HISP.Text)
                If dblNewValue < dblValues(0) Or dblNewValue > dblValues(1) Then
                    MsgBox("AL3 high s/p outside limits of " & dblValues(0) & " to " & dblValues(1), vbExclamation, "AL3 high s/p")
                    Return ErrorReason.PARAMETEROUTOFRANGE
                End If
                intCount = CInt(GetIntValue(txtAL3HISP.Text, CInt(QMAVariables.Alarms(3).intAlarmParam)))
                blnOK = WriteSingleRegister(17, intCount)
                If blnOK Then
                    txtAL3HISP.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' SMOOTHING AND FILTER, REGISTER  11
            If IsRed(comboSMOOTH) Then
                ' Only indexes 0, 1 and 2 are mapped, to the smoothing values 6, 12 and 24.
                Select Case comboSMOOTH.SelectedIndex
                    Case 0
                        intValue = 6
                    Case 1
                        intValue = 12
                    Case 2
                        intValue = 24
                End Select
                ' The beat median filter setting is shifted into bit 5 and above. Example: index 1
                ' with a filter value of 1 gives 12 + 32 = 44.
                intValue += (CLng(QMAVariables.BeatMedianFilter) << 5)
                blnOK = WriteSingleRegister(11, intValue)
                If blnOK Then
                    comboSMOOTH.ForeColor = Color.Black
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' RESET TO DEFAULT VALUES, REGISTER 198, VALUE = 36 (24 HEX)

            If SetDefaultsPending Then
                ' The warning only has an OK button and is shown before the write, so the defaults
                ' write always goes ahead once it is pending.
                strMsg = MsgBox("WARNING: Setting defaults will also reset the modBUS address to 1", vbExclamation, "Set defaults")
                ' The pending flag is cleared and the button is enabled again before the write
                ' result is known, so a failed defaults write is not retried on the next call.
                SetDefaultsPending = False
                ' The constant &H24 (36) written to register 198 is the value the defaults request
                ' needs.
                intDefaults = WriteSingleRegister(198, &H24)
                btnSETDEFAULTS.Enabled = True
                If intDefaults Then
                    MsgBox("Defaults set successfully", vbInformation, "Defaults")
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' ENABLE USER MENU
            intMenu = 0
            ' The user menu is checked directly by its red foreground, not through IsRed.
            If mnuFAULTSUSER.ForeColor = Color.Red Then
                ' GetMenuValue supplies the register 9 word. MakeMenuBlack runs only after the
                ' write succeeds.
                intMenu = GetMenuValue()
                intResult = WriteSingleRegister(9, intMenu)
                If intResult Then
                    MakeMenuBlack()
                Else
                    Return ErrorReason.COMMS
                End If
            End If

            ' OK is reached only when no range check failed and every write that was tried
            ' succeeded, including the case where nothing was edited.
            Return ErrorReason.OK
        Catch ex As Exception
            ' Any exception is reported as COMMS, whether it came from communication or from
            ' converting the text with CDbl, CSng or CInt.
            Return ErrorReason.COMMS
        End Try
    End Function


#End Region

End Class
