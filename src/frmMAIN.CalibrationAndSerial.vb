' Decodes calibration and configuration data from an array of Modbus holding-register values into
' the shared QMAVariables structures, shows the calibration history on frmCALHISTORY, and drives
' the serial polling cycle that fills that array. tmrmodBUSSERIAL_Tick advances a counter once per
' tick. It requests a block of registers at one step and merges the result five ticks later. After
' the last block it hands Registers to the processing routines. A failed block goes through
' CheckmodBUSErrors, which rewinds the counter so the same block is read again and sets
' modBUSError on the fifth failure. Comms and the alarm double-click stop polling, write a trip
' reset value and restart the cycle from its first step.
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits the word at Registers(23) into bit fields: bits 0–7 give the extra data-hold cycles,
    ''' bit 13 data hold, bit 14 external and bit 15 auto. For &amp;HA005 that gives 5 cycles, data
    ''' hold on, internal and auto. With default overflow checking, the CType to UInt16 raises
    ''' OverflowException if the Integer is outside 0 to 65535.
    ''' </summary>
    Private Sub ProcessNextCal(ByVal Registers() As Integer)
        'extract the next calibration info
        Dim Byte5 = CType(Registers(23), UInt16)

        'number of additional data hold sample cycles
        QMAVariables.NextCalibration.DataHoldAdditionalCycles = Byte5 And &HFF

        'manual auto mode
        Dim cal As Boolean = (Byte5 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.NextCalibration.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.NextCalibration.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        'data hold state
        cal = (Byte5 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.NextCalibration.DataHold = True
        Else
            QMAVariables.NextCalibration.DataHold = False
        End If

        'internal or extenal calibration
        cal = (Byte5 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.NextCalibration.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.NextCalibration.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        'external gas value (holding registers 27,28)
        QMAVariables.NextCalibration.ExternalGasValue = ConvertRegsToSingle(Registers(26), Registers(27))
        ' The single decoded from the register pair is replaced by FormatNum's result with 4 as
        ' its second argument, so ExternalGasValue holds that formatted value rather than the raw
        ' conversion.
        QMAVariables.NextCalibration.ExternalGasValue = FormatNum(QMAVariables.NextCalibration.ExternalGasValue, 4)

        'calibration stuff from byte 4 for interval days and hour of day
        QMAVariables.NextCalibration.IntervalDays = Registers(25) And &H3FF
        ' IntervalDays takes bits 0–9 (0 to 1023) and HourOfDay takes bits 10–14 (0 to 31) of
        ' Registers(25). For &H3007 that is 7 days and hour 12. The shift alone keeps the higher
        ' bits, so the mask on the next line is what limits the hour to five bits.
        QMAVariables.NextCalibration.HourOfDay = Registers(25) >> 10             'this bit includes byte 3 with correction factor flags, just ignore those
        ' HourOfDay is widened to Long for the mask and stored back as a string through CStr.
        QMAVariables.NextCalibration.HourOfDay = CStr(CType(QMAVariables.NextCalibration.HourOfDay, Long) And &H1F)
    End Sub

    ''' <summary>
    ''' Decodes five past calibration records from consecutive register pairs, Registers(28)/(29)
    ''' through Registers(36)/(37). The first word of each pair holds the date. The second holds
    ''' the correction factor, bit 13 for a user entry (SCF applied), bit 14 for external and bit
    ''' 15 for auto.
    ''' </summary>
    Private Sub ProcessCorrectionAndLastCal(ByVal Registers() As Integer)
        'extract the correction factors and calibration dates
        Dim Byte6 = CType(Registers(28), UInt16)
        Dim Byte7 = CType(Registers(29), UInt16)
        ' Date word layout: day in bits 11–15 (0–31), month in bits 7–10 (0–15) and year in bits
        ' 0–6 (0–127). The fields are stored as strings with no range check, so a zero or
        ' out-of-calendar value passes through unchanged.
        QMAVariables.LastCalibration.Day = CStr(((Byte6 >> 11) And &H1F))
        QMAVariables.LastCalibration.Month = CStr(((Byte6 >> 7) And &HF))
        QMAVariables.LastCalibration.Year = CStr(Byte6 And &H7F)
        ' The factor is the low 12 bits scaled by 1/1000, giving a range of 0 to 4.095. For a
        ' factor word of &H63E8 the raw 1000 becomes 1.0. Bits 13 and 14 mark it as a user entry
        ' and external, and the clear bit 15 gives manual.
        QMAVariables.LastCalibration.CorrectionFactor = CStr(Byte7 And &HFFF)
        ' The masked integer is kept as a string, so it is turned back into a number with CDbl
        ' before the division and then stored again through FormatNum.
        QMAVariables.LastCalibration.CorrectionFactor = FormatNum(CStr(CDbl(QMAVariables.LastCalibration.CorrectionFactor) / 1000), 4)

        Dim cal As Boolean = (Byte7 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.LastCalibration.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.LastCalibration.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        cal = (Byte7 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.LastCalibration.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.LastCalibration.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        ' The user-entry flag is bit 13 of the factor word; bit 13 of the date word is part of
        ' the day.
        cal = (Byte7 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.LastCalibration.UserEntry = True
        Else
            QMAVariables.LastCalibration.UserEntry = False
        End If

        ' The remaining four records repeat the same decoding on the next register pairs. A change
        ' to the bit layout has to be made in all five blocks and in the matching groups of
        ' UpdateCalHistoryWindow.
        Dim Byte15 = CType(Registers(30), UInt16)
        Dim Byte16 = CType(Registers(31), UInt16)
        QMAVariables.LastCalibration1.Day = CStr(((Byte15 >> 11) And &H1F))
        QMAVariables.LastCalibration1.Month = CStr(((Byte15 >> 7) And &HF))
        QMAVariables.LastCalibration1.Year = CStr(Byte15 And &H7F)
        QMAVariables.LastCalibration1.CorrectionFactor = CStr(Byte16 And &HFFF)
        QMAVariables.LastCalibration1.CorrectionFactor = FormatNum(CStr(CDbl(QMAVariables.LastCalibration1.CorrectionFactor) / 1000), 4)

        cal = (Byte16 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.LastCalibration1.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.LastCalibration1.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        cal = (Byte16 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.LastCalibration1.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.LastCalibration1.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        cal = (Byte16 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.LastCalibration1.UserEntry = True
        Else
            QMAVariables.LastCalibration1.UserEntry = False
        End If

        ' Third record, from Registers(32) and (33) into LastCalibration2.
        Dim Byte11 = CType(Registers(32), UInt16)
        Dim Byte12 = CType(Registers(33), UInt16)
        QMAVariables.LastCalibration2.Day = CStr(((Byte11 >> 11) And &H1F))
        QMAVariables.LastCalibration2.Month = CStr(((Byte11 >> 7) And &HF))
        QMAVariables.LastCalibration2.Year = CStr(Byte11 And &H7F)
        QMAVariables.LastCalibration2.CorrectionFactor = CStr(Byte12 And &HFFF)
        QMAVariables.LastCalibration2.CorrectionFactor = FormatNum(CStr(CDbl(QMAVariables.LastCalibration2.CorrectionFactor) / 1000), 4)

        cal = (Byte12 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.LastCalibration2.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.LastCalibration2.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        cal = (Byte12 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.LastCalibration2.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.LastCalibration2.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        cal = (Byte12 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.LastCalibration2.UserEntry = True
        Else
            QMAVariables.LastCalibration2.UserEntry = False
        End If

        ' Fourth record, from Registers(34) and (35) into LastCalibration3.
        Dim Byte13 = CType(Registers(34), UInt16)
        Dim Byte14 = CType(Registers(35), UInt16)
        QMAVariables.LastCalibration3.Day = CStr(((Byte13 >> 11) And &H1F))
        QMAVariables.LastCalibration3.Month = CStr(((Byte13 >> 7) And &HF))
        QMAVariables.LastCalibration3.Year = CStr(Byte13 And &H7F)
        QMAVariables.LastCalibration3.CorrectionFactor = CStr(Byte14 And &HFFF)
        QMAVariables.LastCalibration3.CorrectionFactor = FormatNum(CStr(CDbl(QMAVariables.LastCalibration3.CorrectionFactor) / 1000), 4)

        cal = (Byte14 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.LastCalibration3.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.LastCalibration3.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        cal = (Byte14 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.LastCalibration3.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.LastCalibration3.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        cal = (Byte14 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.LastCalibration3.UserEntry = True
        Else
            QMAVariables.LastCalibration3.UserEntry = False
        End If

        ' Fifth record, from Registers(36) and (37) into LastCalibration4.
        Dim Byte9 = CType(Registers(36), UInt16)
        Dim Byte10 = CType(Registers(37), UInt16)
        QMAVariables.LastCalibration4.Day = CStr(((Byte9 >> 11) And &H1F))
        QMAVariables.LastCalibration4.Month = CStr(((Byte9 >> 7) And &HF))
        QMAVariables.LastCalibration4.Year = CStr(Byte9 And &H7F)
        QMAVariables.LastCalibration4.CorrectionFactor = CStr(Byte10 And &HFFF)
        QMAVariables.LastCalibration4.CorrectionFactor = FormatNum(CStr(CDbl(QMAVariables.LastCalibration4.CorrectionFactor) / 1000), 4)

        cal = (Byte10 And &H4000) = &H4000
        If cal = True Then
            QMAVariables.LastCalibration4.InternalOrExternal = GLOBALS.IntExt.External
        Else
            QMAVariables.LastCalibration4.InternalOrExternal = GLOBALS.IntExt.Internal
        End If

        cal = (Byte10 And &H8000) = &H8000
        If cal = True Then
            QMAVariables.LastCalibration4.ManualOrAuto = GLOBALS.ManOrAuto.Auto
        Else
            QMAVariables.LastCalibration4.ManualOrAuto = GLOBALS.ManOrAuto.Manual
        End If

        cal = (Byte10 And &H2000) = &H2000
        If cal = True Then
            QMAVariables.LastCalibration4.UserEntry = True
        Else
            QMAVariables.LastCalibration4.UserEntry = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the five decoded records into frmCALHISTORY's labels. Each label group has the suffix
    ''' none, 1, 2, 3 or 4, matching LastCalibration through LastCalibration4. It reads only the
    ''' QMAVariables fields, so it shows whatever the decoding routines last stored, and it does
    ''' nothing while CalHistoryFormLoaded is False.
    ''' </summary>
    Public Sub UpdateCalHistoryWindow()
        'get the form on the correct loaded form
        If CalHistoryFormLoaded = False Then Exit Sub

        With frmCALHISTORY
            'first calibration date
            .lblSCF.Text = FormatNum(QMAVariables.LastCalibration.CorrectionFactor, 3)
            ' The date is joined from the raw field strings, so there is no zero padding and the
            ' year is the 0–127 field as decoded.
            .lblDATE.Text = QMAVariables.LastCalibration.Day & "/" & QMAVariables.LastCalibration.Month & "/" & QMAVariables.LastCalibration.Year
            ' For a user-entered factor, source and method are shown as dashes instead of being
            ' read from the external and auto bits.
            If QMAVariables.LastCalibration.UserEntry = True Then
                SetText("Yes", .lblUSERENTRY)    'Form .ShowDialog doesnt like frmCALHISTORY.lblUSERENTRY.Text syntax?
                SetText("----", .lblCALSOURCE)
                SetText("----", .lblCALMETHOD)
            Else
                SetText("No", .lblUSERENTRY)    'Form .ShowDialog doesnt like frmCALHISTORY.lblUSERENTRY.Text syntax?
                If QMAVariables.LastCalibration.InternalOrExternal = GLOBALS.IntExt.External Then
                    SetText("External", .lblCALSOURCE)
                Else
                    SetText("Internal", .lblCALSOURCE)
                End If
                If QMAVariables.LastCalibration.ManualOrAuto = GLOBALS.ManOrAuto.Auto Then
                    SetText("Auto", .lblCALMETHOD)
                Else
                    SetText("Manual", .lblCALMETHOD)
                End If
            End If

            'second
            .lblSCF1.Text = FormatNum(QMAVariables.LastCalibration1.CorrectionFactor, 3)
            .lblDATE1.Text = QMAVariables.LastCalibration1.Day & "/" & QMAVariables.LastCalibration1.Month & "/" & QMAVariables.LastCalibration1.Year
            If QMAVariables.LastCalibration1.UserEntry = True Then
                SetText("Yes", .lblUSERENTRY1)
                SetText("----", .lblCALSOURCE1)
                SetText("----", .lblCALMETHOD1)
            Else
                SetText("No", .lblUSERENTRY1)
                If QMAVariables.LastCalibration1.InternalOrExternal = GLOBALS.IntExt.External Then
                    SetText("External", .lblCALSOURCE1)
                Else
                    SetText("Internal", .lblCALSOURCE1)
                End If
                If QMAVariables.LastCalibration1.ManualOrAuto = GLOBALS.ManOrAuto.Auto Then
                    SetText("Auto", .lblCALMETHOD1)
                Else
                    SetText("Manual", .lblCALMETHOD1)
                End If
            End If

            'third
            .lblSCF2.Text = FormatNum(QMAVariables.LastCalibration2.CorrectionFactor, 3)
            .lblDATE2.Text = QMAVariables.LastCalibration2.Day & "/" & QMAVariables.LastCalibration2.Month & "/" & QMAVariables.LastCalibration2.Year
            If QMAVariables.LastCalibration2.UserEntry = True Then
                SetText("Yes", .lblUSERENTRY2)
                SetText("----", .lblCALSOURCE2)
                SetText("----", .lblCALMETHOD2)
            Else
                SetText("No", .lblUSERENTRY2)
                If QMAVariables.LastCalibration2.InternalOrExternal = GLOBALS.IntExt.External Then
                    SetText("External", .lblCALSOURCE2)
                Else
                    SetText("Internal", .lblCALSOURCE2)
                End If
                If QMAVariables.LastCalibration2.ManualOrAuto = GLOBALS.ManOrAuto.Auto Then
                    SetText("Auto", .lblCALMETHOD2)
                Else
                    SetText("Manual", .lblCALMETHOD2)
                End If
            End If

            'fourth
            .lblSCF3.Text = FormatNum(QMAVariables.LastCalibration3.CorrectionFactor, 3)
            .lblDATE3.Text = QMAVariables.LastCalibration3.Day & "/" & QMAVariables.LastCalibration3.Month & "/" & QMAVariables.LastCalibration3.Year
            If QMAVariables.LastCalibration3.UserEntry = True Then
                SetText("Yes", .lblUSERENTRY3)
                SetText("----", .lblCALSOURCE3)
                SetText("----", .lblCALMETHOD3)
            Else
                SetText("No", .lblUSERENTRY3)
                If QMAVariables.LastCalibration3.InternalOrExternal = GLOBALS.IntExt.External Then
                    SetText("External", .lblCALSOURCE3)
                Else
                    SetText("Internal", .lblCALSOURCE3)
                End If
                If QMAVariables.LastCalibration3.ManualOrAuto = GLOBALS.ManOrAuto.Auto Then
                    SetText("Auto", .lblCALMETHOD3)
                Else
                    SetText("Manual", .lblCALMETHOD3)
                End If
            End If

            'fifth
            .lblSCF4.Text = FormatNum(QMAVariables.LastCalibration4.CorrectionFactor, 3)
            .lblDATE4.Text = QMAVariables.LastCalibration4.Day & "/" & QMAVariables.LastCalibration4.Month & "/" & QMAVariables.LastCalibration4.Year
            If QMAVariables.LastCalibration4.UserEntry = True Then
                SetText("Yes", .lblUSERENTRY4)
                SetText("----", .lblCALSOURCE4)
                SetText("----", .lblCALMETHOD4)
            Else
                SetText("No", .lblUSERENTRY4)
                If QMAVariables.LastCalibration4.InternalOrExternal = GLOBALS.IntExt.External Then
                    SetText("External", .lblCALSOURCE4)
                Else
                    SetText("Internal", .lblCALSOURCE4)
                End If
                If QMAVariables.LastCalibration4.ManualOrAuto = GLOBALS.ManOrAuto.Auto Then
                    SetText("Auto", .lblCALMETHOD4)
                Else
                    SetText("Manual", .lblCALMETHOD4)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Decodes a configuration word into four independent bit fields: temperature units in bits
    ''' 3–4, pressure units in bits 5–7, pressure for the dp calculation in bits 8–9 and the dp
    ''' method in bits 14–15. For &amp;H4128 this gives degF, bara, FixedPressure and ISO.
    ''' </summary>
    Public Sub GetSystemConfiguration(ByVal RegVal As Integer)
        Dim SysConfig As UInt16

        'get the temperature units from the SysConfig register
        SysConfig = CType((RegVal And &H18), UInt16)
        ' Only codes 0 and &H8 are mapped. &H10 and &H18 leave TempUnits at its previous value
        ' because there is no Else.
        If SysConfig = 0 Then
            QMAVariables.SystemConfiguration.TempUnits = GLOBALS.TUnit.degC
        ElseIf SysConfig = &H8 Then
            QMAVariables.SystemConfiguration.TempUnits = GLOBALS.TUnit.degF
        End If

        'gets the pressure units from the SysConfig register
        SysConfig = CType((RegVal And &HE0), UInt16)
        ' Six of the eight 3-bit codes are mapped; &HC0 and &HE0 leave PressureUnits unchanged.
        If SysConfig = 0 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.barg
        ElseIf SysConfig = &H20 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.bara
        ElseIf SysConfig = &H40 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.psig
        ElseIf SysConfig = &H60 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.psia
        ElseIf SysConfig = &H80 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.MPa
        ElseIf SysConfig = &HA0 Then
            QMAVariables.SystemConfiguration.PressureUnits = GLOBALS.PressUnit.mmHg
        End If

        'gets the dp method first 2 bits
        SysConfig = CType((RegVal And &HC000), UInt16)
        ' &HC000, with both bits set, matches no branch and leaves DpCalculation unchanged.
        If SysConfig = 0 Then
            QMAVariables.SystemConfiguration.DpCalculation = GLOBALS.DpCalc.IGT
        ElseIf SysConfig = &H4000 Then
            QMAVariables.SystemConfiguration.DpCalculation = GLOBALS.DpCalc.ISO
        ElseIf SysConfig = &H8000 Then
            QMAVariables.SystemConfiguration.DpCalculation = GLOBALS.DpCalc.IdealGas
        End If

        'gets the pressure used in dp calc bit positions 8 and 9
        SysConfig = CType((RegVal And &H300), UInt16)
        ' &H300 is unmapped and leaves PressureForDPCalc as it was.
        If SysConfig = 0 Then
            QMAVariables.SystemConfiguration.PressureForDPCalc = GLOBALS.PressrForDpCalc.Atmospheric
        ElseIf SysConfig = &H100 Then
            QMAVariables.SystemConfiguration.PressureForDPCalc = GLOBALS.PressrForDpCalc.FixedPressure
        ElseIf SysConfig = &H200 Then
            QMAVariables.SystemConfiguration.PressureForDPCalc = GLOBALS.PressrForDpCalc.ExternalLinePressure
        End If
    End Sub

    ''' <summary>
    ''' ToolTip1 is one component shared by several controls and has a single ToolTipTitle, so each
    ''' MouseEnter handler sets its own title before its text.
    ''' </summary>
    Private Sub lblERRLINK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblERRLINK.MouseEnter
        ToolTip1.ToolTipTitle = "View warnings"
        ToolTip1.SetToolTip(lblERRLINK, "Click here to view system warnings")
    End Sub

    Private Sub btnLOGGING_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLOGGING.MouseEnter
        ToolTip1.ToolTipTitle = "Logging"
        ToolTip1.SetToolTip(btnLOGGING, "Click to open the logging setup window")
    End Sub

    Private Sub btnSETUP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSETUP.MouseEnter
        ToolTip1.ToolTipTitle = "Parameters/Field calibration"
        ToolTip1.SetToolTip(btnSETUP, "Click to open the instrument parameters window" & vbCr & vbCr &
                            "Access the calibration and monitor windows from the parameters window")
    End Sub

    Private Sub btnCONNECT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCONNECT.MouseEnter
        ToolTip1.ToolTipTitle = "Connect"
        ToolTip1.SetToolTip(btnCONNECT, "Click to re-open the connection window")
    End Sub

    Private Sub picNOTSTABLE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNOTSTABLE.Click
    End Sub

    Private Sub picNOTSTABLE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNOTSTABLE.MouseEnter
    End Sub

    ''' <summary>
    ''' Handles a failed block read. The timer is stopped around the body so that ticks do not run
    ''' while the modal MsgBox is open, since a WinForms timer keeps firing during a message box.
    ''' Stepping the counter back by 6 means the next tick's increment lands on the read step for
    ''' the same block. A failure at 18 leaves 12, and the next tick makes it 13 and reads from 81
    ''' again. A failure at 6 goes back to 0 and restarts at case 1.
    ''' </summary>
    Private Sub CheckmodBUSErrors(ByVal Counter As Integer)
        'stop the timers
        tmrmodBUSSERIAL.Stop()
        modBUSSERIALCounter = modBUSSERIALCounter - 6          'just in case we failed because of a connection error, then restart query from step 6

        ' Failures add up across blocks and cycles. Only the count since the last reset matters,
        ' and it is reset here or when case 36 completes a cycle.
        SERIALmodBUSErrors = SERIALmodBUSErrors + 1
        If SERIALmodBUSErrors >= 5 Then
            'we have repeated the query 5 times - display error message

            modBUSError = True
            ' After the reset, five more failures are needed before the message appears again.
            ' modBUSError stays True until case 1 of the next cycle clears it, which keeps case 36
            ' from processing in the meantime.
            SERIALmodBUSErrors = 0

            MsgBox("There is a problem with the modBUS communications." & vbCr & vbCr &
                   "If the problem persists, you may have to restart the software.", MsgBoxStyle.Exclamation, "Communications Error")
        End If

        'restart the timer
        tmrmodBUSSERIAL.Start()
    End Sub

    ''' <summary>
    ''' Runs the serial polling cycle as a tick counter. Each read is requested at one case and its
    ''' result checked five ticks later, and ticks that match no case do nothing. Blocks start at 1,
    ''' 41, 81, 186, 226 and 111, with counts 40, 40, 40, 40, 20 and 11. The last block starts
    ''' inside the range of the block at 81, so 111–120 are requested twice and merged again after
    ''' the third block.
    ''' </summary>
    Private Sub tmrmodBUSSERIAL_Tick(sender As Object, e As EventArgs) Handles tmrmodBUSSERIAL.Tick
        modBUSSERIALCounter += 1
        Select Case modBUSSERIALCounter
            ' Each cycle begins by clearing the registers and the error state, so a later block
            ' never sees values from the previous cycle. The error count is kept until a cycle
            ' completes, so a first block that keeps failing still reaches five.
            Case 1 : ClearRegisters() : modBUSError = False : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 1, 40, 400, Nothing)      'try to read the first 40 registers (ignore the end)
            ' A block is merged only when the read returned True and STATUS is "OK". Otherwise
            ' CheckmodBUSErrors rewinds the counter so the block is read again.
            Case 6 : If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 1, 40) Else CheckmodBUSErrors(modBUSSERIALCounter)
            Case 7 : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 41, 40, 400, Nothing)                                                                          'read next 40 registers
            Case 12 : If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 41, 40) Else CheckmodBUSErrors(modBUSSERIALCounter)
            Case 13 : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 81, 40, 400, Nothing)                                                                         'read next 40 registers
            Case 18 : If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 81, 40) Else CheckmodBUSErrors(modBUSSERIALCounter)
            ' With the block at 111 covering up to 121, nothing from 122 to 185 is requested.
            Case 19 : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 186, 40, 400, Nothing)
            Case 24 : If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 186, 40) Else CheckmodBUSErrors(modBUSSERIALCounter)
            Case 25 : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 226, 20, 400, Nothing)
            Case 30 : If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 226, 20) Else CheckmodBUSErrors(modBUSSERIALCounter)
            Case 31 : modBUSRet = SerialmodBUS.ReadHOLDINGREGISTERS(SerialSlave, 111, 11, 400, Nothing)
            ' In one tick this case both merges the last block and runs the processing below.
            Case 36
                If modBUSRet = True And SerialmodBUS.STATUS = "OK" Then MergeRegisters(SerialmodBUS.modBUSRegisters, 111, 11) Else CheckmodBUSErrors(modBUSSERIALCounter)

                'start grabbing the process registers
                If modBUSError = False Then
                    ' Processing runs unless modBUSError has been set since case 1, which
                    ' CheckmodBUSErrors does on the fifth failure. A completed cycle clears the
                    ' failure count.
                    SERIALmodBUSErrors = 0
                    ' These routines run in this order on the same Registers array after the last
                    ' merge, with the COMMS LED set between the main block and the sensor
                    ' settings.
                    ProcessFirstBlock(Registers)
                    ProcessModBUSMainBlock(Registers)
                    LEDState(LED.COMMS, True)
                    ProcessSensorSettings(Registers)           'process the sensor settings and ranges etc
                    DoWholeProcess()
                    tmrRX_LED.Enabled = True
                End If
            ' Reached on the tick after 36. With a write pending, the counter is held at 37, so
            ' later ticks keep landing here and no new read starts while CanIWrite is True.
            ' Otherwise 0 makes the next tick case 1 and begins a new cycle.
            Case Is >= 37
                If MyCommsStatus.WritePending = True Then
                    modBUSSERIALCounter = 37            'stay posed on a read cycle so an immediatly read can be done if CanIWrite=True
                    MyCommsStatus.CanIWrite = True
                Else
                    modBUSSERIALCounter = 0
                End If
        End Select
    End Sub

    Private Sub AL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AL1.Click

    End Sub


    ''' <summary>
    ''' Asks for confirmation first and returns on No before stopping anything. With COMMSTOP, the
    ''' timer for the current connection type is stopped, and the other state changes nothing here.
    ''' The timers are restarted only inside the WhichAl &gt; 0 branch, so a call with WhichAl = 0
    ''' and COMMSTOP leaves polling stopped.
    ''' </summary>
    Private Sub Comms(ByVal State As CommsState, Optional ByVal WhichAl As Integer = 0)
        Dim reply As MsgBoxResult
        Dim Success As Boolean
        reply = MsgBox("Are you sure you want to reset trip for alarm " & WhichAl & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Reset alarm " & WhichAl & " trip")
        If reply = vbNo Then Exit Sub                                                    'they clicked no

        If State = CommsState.COMMSTOP Then
            'stop all communication
            If MyConnectionType = ConnectionType.Serial Then tmrmodBUSSERIAL.Stop() Else If MyConnectionType = ConnectionType.TCP Then tmrmodBUSTCP.Stop()
        Else
            'go back to reading once a second
        End If
        DelaymS(500)                                                        'wait to see if this helps some of the timeout exceptions

        'if this is the command to reset trip register then send it now
        If WhichAl > 0 Then
            'send the trip reset latch # = whichal + 73 to register 198
            SetCursor(Me, Cursors.AppStarting)
            ' Register 198 receives 73 plus the alarm number, so alarm 1 writes 74.
            Success = WriteSingleRegister(198, 73 + WhichAl)
            ' The restart that follows sets the counter to 0, so polling resumes at case 1 with a
            ' fresh cycle rather than in the middle of a block.
            SetCursor(Me, Cursors.Default)
            'start the timer up again
            If MyConnectionType = ConnectionType.Serial Then modBUSSERIALCounter = 0 : tmrmodBUSSERIAL.Start() Else If MyConnectionType = ConnectionType.TCP Then modBUSTCPCounter = 0 : tmrmodBUSTCP.Start()
            ' Success is the return value of WriteSingleRegister, and the result message appears
            ' after polling has already been restarted.
            If Success = True Then MsgBox("Alarm " & WhichAl & " trip reset successfully", MsgBoxStyle.Information, "Alarm " & WhichAl) Else MsgBox("Alarm " & WhichAl & " trip could not be reset" & vbCr & vbCr & "You might want to try again", MsgBoxStyle.Exclamation, "Alarm " & WhichAl)
        End If
    End Sub

    ''' <summary>
    ''' Offers the reset only when relay alarm 1 is LATCHED; in any other state the double-click
    ''' does nothing.
    ''' </summary>
    Private Sub AL1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AL1.DoubleClick
        If QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.LATCHED Then Comms(CommsState.COMMSTOP, 1)
    End Sub


End Class
