Public Class frmCALHISTORY

    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding this class style disables the title-bar close box, so the window can only be
            ' dismissed through btnCLOSE, which also clears CalHistoryFormShowing.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCALHISTORY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CalHistoryFormLoaded = True
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        CalHistoryFormShowing = False
        ' Hide rather than Close keeps this instance for reuse, and CalHistoryFormLoaded stays
        ' True.
        Me.Hide()
    End Sub

    Private Sub radSELECT1_CheckedChanged(sender As Object, e As System.EventArgs) Handles radSELECT1.CheckedChanged

    End Sub

    Private Sub btnAPPLYSCF_Click(sender As Object, e As System.EventArgs) Handles btnAPPLYSCF.Click
        Dim msgboxResult As MsgBoxResult

        ' *** Get confirmation ***'
        msgboxResult = MsgBox("Are you sure you want to apply the currently selected SCF?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SCF")
        If msgboxResult = MsgBoxResult.No Then Exit Sub


        btnAPPLYSCF.Enabled = False

        Call ApplySCF()

        btnAPPLYSCF.Enabled = True

    End Sub

    Private Sub ApplySCF()
        ' ***********************************************************************
        ' Write the following parameters to the selected output slave:
        ' - SCF        40030     Scale correction factor, 12 bits
        ' - RTCC       40029     Date of the calibration
        '
        ' The scale correction factor is represented as integer values of the 
        ' original float values multiplied by 1000 to avoid using floating point
        ' math by PLCs and other controllers that connect to QMAs.
        ' ***********************************************************************

        Call SetCursor(Me, Cursors.AppStarting)

        ' Polling is stopped so its requests do not share the link with these writes; it is
        ' restarted below whether or not the writes succeed.
        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Stop()
        ElseIf MyConnectionType = ConnectionType.TCP Then
            frmMAIN.tmrmodBUSTCP.Stop()
        End If
        DelaymS(500)

        ' Write Last SCF to slave
        Dim result As Boolean = SetSCF()

        Call SetCursor(Me, Cursors.Default)

        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Start()
        ElseIf MyConnectionType = ConnectionType.TCP Then
            frmMAIN.tmrmodBUSTCP.Start()
        End If
        If result = True Then
            MsgBox("SCF applied successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SCF")
        Else
            MsgBox("Could not apply SCF" & vbCr & vbCr & "You might want to try again", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SCF")
        End If

    End Sub

    Private Function SetSCF() As Boolean
        Dim sendVAL As UInt16 = Nothing
        Dim sendVAL2 As UInt16 = Nothing
        Dim month As UInt16 = 0
        Dim day As UInt16
        Dim year As UInt16
        Dim result As Boolean
        If radSELECT1.Checked Then
            ' The factor is stored times 1000 in bits 0-11; for example, 1.234 becomes 1234. Only
            ' values up to 4095 (a factor of 4.095) survive the mask unchanged.
            sendVAL = QMAVariables.LastCalibration1.CorrectionFactor * 1000
            sendVAL = sendVAL And &HFFF        ' Bits 00-11 only (0000111111111111) : SCF1
            If QMAVariables.LastCalibration1.ManualOrAuto = ManOrAuto.Auto Then
                ' Adding the flag values works like setting bits only because the mask above
                ' cleared bits 12-15.
                sendVAL = sendVAL + 32768      ' Bit 15                              : Auto/Manual flag
            End If
            If QMAVariables.LastCalibration1.InternalOrExternal = IntExt.External Then
                sendVAL = sendVAL + 16384      ' Bit 14, set to 1 for external      : Internal/External flag
            End If
            sendVAL = sendVAL + 8192           ' Bit 13 is always set               : 1 = SCF applied
        ElseIf radSELECT2.Checked Then
            sendVAL = QMAVariables.LastCalibration2.CorrectionFactor * 1000
            sendVAL = sendVAL And &HFFF        ' Bits 00-11 only (0000111111111111) : SCF2
            If QMAVariables.LastCalibration2.ManualOrAuto = ManOrAuto.Auto Then
                sendVAL = sendVAL + 32768      ' Bit 15                              : Auto/Manual flag
            End If
            If QMAVariables.LastCalibration2.InternalOrExternal = IntExt.External Then
                sendVAL = sendVAL + 16384      ' Bit 14, set to 1 for external      : Internal/External flag
            End If
            sendVAL = sendVAL + 8192           ' Bit 13 is always set               : 1 = SCF applied
        ElseIf radSELECT3.Checked Then
            sendVAL = QMAVariables.LastCalibration3.CorrectionFactor * 1000
            sendVAL = sendVAL And &HFFF        ' Bits 00-11 only (0000111111111111) : SCF3
            If QMAVariables.LastCalibration3.ManualOrAuto = ManOrAuto.Auto Then
                sendVAL = sendVAL + 32768      ' Bit 15                              : Auto/Manual flag
            End If
            If QMAVariables.LastCalibration3.InternalOrExternal = IntExt.External Then
                sendVAL = sendVAL + 16384      ' Bit 14, set to 1 for external      : Internal/External flag
            End If
            sendVAL = sendVAL + 8192           ' Bit 13 is always set               : 1 = SCF applied
        ElseIf radSELECT4.Checked Then
            sendVAL = QMAVariables.LastCalibration4.CorrectionFactor * 1000
            sendVAL = sendVAL And &HFFF        ' Bits 00-11 only (0000111111111111) : SCF4
            If QMAVariables.LastCalibration4.ManualOrAuto = ManOrAuto.Auto Then
                sendVAL = sendVAL + 32768      ' Bit 15                              : Auto/Manual flag
            End If
            If QMAVariables.LastCalibration4.InternalOrExternal = IntExt.External Then
                sendVAL = sendVAL + 16384      ' Bit 14, set to 1 for external      : Internal/External flag
            End If
            ' If no row is selected, sendVAL stays 0, and 0 is written to register 29.
            sendVAL = sendVAL + 8192           ' Bit 13 is always set               : 1 = SCF applied
        End If

        ' SCF (Reg#29)
        result = WriteSingleRegister(29, sendVAL)
        ' If the SCF write fails, the date is not written.
        If result = False Then Return False

        DelaymS(200)

        ' Set New RTCC - Write RTCC3
        year = QMAVariables.RTC.RTCYear
        month = QMAVariables.RTC.RTCMonthInt
        day = QMAVariables.RTC.RTCDay
        sendVAL2 = year And &H7F
        ' Packed date: bits 0-6 hold the year (0-127), bits 7-10 the month, and bits 11-15 the
        ' day. For example, year 24, month 5 and day 17 give 24 + 640 + 34816 = 35480.
        sendVAL2 = sendVAL2 + (month << 7)
        sendVAL2 = sendVAL2 + (day << 11)
        ' Address 28 is RTCC 40029, just as address 29 is SCF 40030.
        result = WriteSingleRegister(28, sendVAL2)
        Return result
    End Function

    Private Sub btnHELP_Click(sender As Object, e As System.EventArgs) Handles btnHELP.Click
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "185")
    End Sub

End Class
