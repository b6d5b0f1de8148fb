' Lets the operator edit instrument settings on this form, clamps each edit when its control is
' validated, and writes the edited values to PLC registers in one pass. ApplyChanges scans
' TableLayoutPanel1 for red controls, sets MyCommsStatus.WritePending and starts tmrCHECKBUSY.
' Each tick waits for MyCommsStatus.CanIWrite, then runs WriteValues and clears both flags.
' WriteValues turns each control black once its register write succeeds, and it returns False at
' the first failure, so only unwritten edits stay red for a retry. The two reset buttons instead
' pause the main form's polling timer, write a command value to register 198 and restart polling.
#Region "Imports"

Imports System.IO.Ports
Imports System.Threading
#End Region ' Imports

Partial Public Class frmSENSORS
    Inherits System.Windows.Forms.Form

#Region "Window Events"

#Region "New stuff"
    ''' <summary>
    ''' Returns True only when every pending edit was written. Any False from WriteSingleRegister,
    ''' or any exception (for example non-numeric text reaching CLng, CInt or CSng), returns False
    ''' at once. Registers go out in a fixed order: 5, then 111 to 121, then 29, then the delta F
    ''' pairs and the reference pairs. Writes done before a failure are not undone.
    ''' </summary>
    Private Function WriteValues() As Boolean
        Dim MonthYearReg As UShort
        Dim ok As Boolean 'err flag
        ' NewVal is a UShort, so a computed word above 65535 or below 0 raises an overflow
        ' exception, which the Catch turns into a False result.
        Dim NewVal As UShort 'word written
        Dim daybitsValid As Boolean
        Dim dttimebitsValid As Boolean
        ' Receives the 16-bit words from ConvertSingleToInts; only indexes 0 and 1 are ever
        ' written.
        Dim deltaFInt() As Integer = {0, 0, 0}

        ' Holds the bits of a shared register that an edit must leave untouched, taken before the
        ' new field is added.
        Dim rBitMask As UShort
        Dim ctrl As Control
        Dim ctrl1 As Control
        Try

            If IsRed(txtMFCSPAN) Then 'write MFC span
                ' Register 5 is read from the cached register image that matches the connection
                ' type. Its low five bits are kept so only the span field above them changes; for
                ' example, a cached &H0023 keeps &H03.
                If MyConnectionType = ConnectionType.TCP Then
                    rBitMask = (TCPmodBUS.Registers(5) And &H1F) 'Data 0 set to 0
                ElseIf MyConnectionType = ConnectionType.Serial Then
                    rBitMask = (SerialmodBUS.modBUSRegisters(5) And &H1F) 'Data 0 set to 0
                End If

                ' The span occupies bits 5 to 15. Span 100 gives 100 << 5 = 3200, plus the kept 3
                ' writes 3203. The validated maximum of 2000 gives 64000, still inside a UShort.
                NewVal = rBitMask + (CLng(txtMFCSPAN.Text) << 5)

                ' A False return from any register write ends the whole pass, leaving this box and
                ' every later edit red.
                ok = WriteSingleRegister(5, NewVal)
                If ok = True Then
                    txtMFCSPAN.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtMFCFLOW) Then ' write MFC flow
                ' Flow is sent in tenths, so 12.5 becomes 125. CInt rounds halves to even, so
                ' 12.25 gives 122.
                NewVal = CInt(CDbl(txtMFCFLOW.Text) * 10)
                'write value to PLC
                ok = WriteSingleRegister(111, NewVal)
                If ok = True Then
                    txtMFCFLOW.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtINTMOISTGEN) Then 'write internal moisture generator temp
                ' The value is sent as a float split across registers 112 and 113, with element 0
                ' in the lower register. If the second write fails, 112 has already changed, but
                ' the box stays red so both words are rewritten on the next attempt.
                deltaFInt = ConvertSingleToInts(CSng(txtINTMOISTGEN.Text))
                'write value to PLC
                ok = WriteSingleRegister(112, deltaFInt(0))
                If ok = True Then
                    'write value to PLC
                    ok = WriteSingleRegister(113, deltaFInt(1))
                    If ok = True Then
                        txtINTMOISTGEN.ForeColor = Color.Black
                    Else 'Error
                        WriteValues = False
                        Exit Function
                    End If
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            ' Register 114 packs the oven set point in the high byte and the day in the low byte,
            ' so the next two blocks share one register.
            daybitsValid = False
            If IsRed(updownOVENSP) Then 'write oven set point
                ' If the day was also edited, it rides in the same write and is turned black on
                ' success, so the day-only block below does not rewrite it. Otherwise the low byte
                ' comes from the current GetRegister(114).
                If IsRed(adjDAY) Then 'new day
                    'Keep DAY at low byte
                    rBitMask = CType(CType(adjDAY.Value, Int64) And &HFFI, UInt16)
                    'set flag to use with day register as well
                    daybitsValid = True
                Else
                    'keep day at low byte
                    rBitMask = CType(GetRegister(114) And &HFFI, UInt16)
                End If
                ' A set point of 60 with day 15 gives (60 << 8) + 15 = 15375, or &H3C0F.
                NewVal = CType(rBitMask + (CType(updownOVENSP.Value, Int64) << 8), UInt16)
                'write value to PLC
                ok = WriteSingleRegister(114, NewVal)
                If ok = True Then
                    updownOVENSP.ForeColor = Color.Black
                    If daybitsValid Then
                        adjDAY.ForeColor = Color.Black
                    End If

                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            ' A red day reaches here only when the set point was not edited, and the current high
            ' byte of 114 is kept. For example, &H3C00 with day 20 writes &H3C14.
            If IsRed(adjDAY) Then ' write moisture generator day
                'keep setpoint at high byte
                rBitMask = (GetRegister(114) And &HFF00)
                NewVal = Convert.ToUInt16(rBitMask + adjDAY.Value)
                'write value to PLC
                ok = WriteSingleRegister(114, NewVal)
                If ok = True Then
                    adjDAY.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            ' Register 115 packs the month in the high byte and the year in the low byte. Each
            ' half that was not edited is copied from the current register value, so one write can
            ' change either or both. dttimebitsValid stays False when neither is red, and then
            ' nothing is written.
            dttimebitsValid = False
            'get the existing register to get the parts we are not modifying
            MonthYearReg = GetRegister(115)
            NewVal = 0
            If IsRed(comboMONTH) Then 'write moisture generator month
                dttimebitsValid = True
                ' SelectedIndex is zero-based, so the third entry (index 2) becomes month 3,
                ' giving &H0300.
                NewVal = CType(NewVal + ((comboMONTH.SelectedIndex + 1) << 8), UInt16)
            Else
                NewVal = CType(NewVal + (MonthYearReg And &HFF00I), UInt16) 'revert to original high value
            End If
            If IsRed(adjYEAR) Then 'write moisture generator year
                dttimebitsValid = True
                ' Only the low eight bits of the year value are kept. A value of 24 gives &H18,
                ' and with month index 2 the word is &H0318 (792); a value of 300 would wrap to
                ' 44.
                NewVal = CType(CType(NewVal, Int64) + (CType(adjYEAR.Value, Int64) And &HFFI), UInt16)
            Else
                NewVal = CType(NewVal + (MonthYearReg And &HFFI), UInt16) 'revert to original low value
            End If
            'write value to PLC
            If dttimebitsValid Then
                ' Month and year are turned black together because they share this one write.
                ok = WriteSingleRegister(115, NewVal)
                If ok = True Then
                    comboMONTH.ForeColor = Color.Black
                    adjYEAR.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            ' Phase times and cycle counts are written as whole numbers; CInt rounds any fraction
            ' in the text.
            If IsRed(txtSAMPLEPHASETIME) Then 'write sample phase time
                NewVal = CInt(txtSAMPLEPHASETIME.Text)
                ok = WriteSingleRegister(116, NewVal)
                If ok = True Then
                    txtSAMPLEPHASETIME.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If
            If IsRed(txtRFPHASETIME) Then 'write ref phase time
                NewVal = CInt(txtRFPHASETIME.Text)
                ok = WriteSingleRegister(117, NewVal)
                If ok = True Then
                    txtRFPHASETIME.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtSETTLECYCLES) Then 'write settling cycles
                NewVal = CInt(txtSETTLECYCLES.Text)
                ok = WriteSingleRegister(118, NewVal)
                If ok = True Then
                    txtSETTLECYCLES.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtCALCYCLES) Then 'write calibration cycles
                NewVal = CInt(txtCALCYCLES.Text)
                ok = WriteSingleRegister(119, NewVal)
                If ok = True Then
                    txtCALCYCLES.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtCALCELLPRESSURE) Then 'write cal cell pressure
                ' Pressure is sent in hundredths: 2.5 becomes 250, and the validated maximum of 10
                ' becomes 1000.
                NewVal = CInt(CDbl(txtCALCELLPRESSURE.Text) * 100)
                ok = WriteSingleRegister(121, NewVal)
                If ok = True Then
                    txtCALCELLPRESSURE.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            If IsRed(txtSENCORRECT) Then 'write sensor correction
                ' The top two bits of register 29 are kept from the cached image, and the
                ' correction goes into the lower 14 bits as thousandths. For example, 1.25 becomes
                ' 1250, and the maximum of 4 gives 4000, below the 14-bit limit of 16383.
                If MyConnectionType = ConnectionType.TCP Then
                    rBitMask = (TCPmodBUS.Registers(29) And &HC000) 'Data 0 set to 0
                ElseIf MyConnectionType = ConnectionType.Serial Then
                    rBitMask = (SerialmodBUS.modBUSRegisters(29) And &HC000) 'Data 0 set to 0
                End If
                NewVal = (rBitMask + CInt(CDbl(txtSENCORRECT.Text) * 1000))
                ok = WriteSingleRegister(29, NewVal)
                If ok = True Then
                    txtSENCORRECT.ForeColor = Color.Black
                Else 'Error
                    WriteValues = False
                    Exit Function
                End If
            End If

            ' The initial 124 in Startreg is replaced before each use.
            Dim regno As Integer = 0
            Dim RegBytes() As Integer = {0, 0, 0}
            Dim Startreg As Integer = 124
            'Run through all textboxes and find the ones with names like this
            For Each ctrl In Me.TableLayoutPanel1.Controls

                ' InStr returns the match position or 0. And with the Boolean colour test keeps
                ' that value nonzero only for a red control whose name contains txtDF.
                If InStr(ctrl.Name, "txtDF") And ctrl.ForeColor = Color.Red Then
                    ' Mid from character 6 takes the digits after txtDF, so txtDF7 gives 7 and
                    ' txtDF12 gives 12.
                    regno = Mid(ctrl.Name, 6, ctrl.Name.Length - 5)
                    'it must have been modified, so write it 
                    RegBytes = ConvertSingleToInts(CSng(ctrl.Text))
                    ' Each delta F value takes two registers starting at 62: txtDF1 uses 62 and
                    ' 63, and txtDF12 uses 84 and 85.
                    Startreg = 60 + regno * 2
                    'write value to PLC

                    ok = WriteSingleRegister(Startreg, RegBytes(0))
                    If ok = True Then
                        'write value to PLC
                        ok = WriteSingleRegister(Startreg + 1, RegBytes(1))
                        If ok = True Then
                            ctrl.ForeColor = Color.Black
                        Else 'Error
                            WriteValues = False
                            Exit Function
                        End If
                    Else 'Error
                        WriteValues = False
                        Exit Function
                    End If

                End If
            Next ctrl

            'And now do the same for reference gas
            For Each ctrl1 In Me.TableLayoutPanel1.Controls

                ' The same scan runs for names containing txtREF, and Mid from character 7 takes
                ' the digits after txtREF.
                If InStr(ctrl1.Name, "txtREF") And ctrl1.ForeColor = Color.Red Then
                    regno = Mid(ctrl1.Name, 7, ctrl1.Name.Length - 6)
                    RegBytes = ConvertSingleToInts(CSng(ctrl1.Text))
                    ' Reference pairs start at 86, just above the last delta F pair: txtREF1 uses
                    ' 86 and 87, and txtREF12 uses 108 and 109.
                    Startreg = 84 + regno * 2
                    'write value to PLC
                    ok = WriteSingleRegister(Startreg, RegBytes(0))
                    If ok = True Then
                        'write value to PLC
                        ok = WriteSingleRegister(Startreg + 1, RegBytes(1))
                        If ok = True Then
                            ctrl1.ForeColor = Color.Black
                        Else 'Error
                            WriteValues = False
                            Exit Function
                        End If
                    Else 'Error
                        WriteValues = False
                        Exit Function
                    End If

                End If
            Next ctrl1

            ' Reached only when no write failed, so the clear button is disabled once nothing is
            ' pending.
            btnCLEARCHANGES.Enabled = False
        Catch ex As Exception
            ' Any exception ends the pass as a failure; controls written before it stay black and
            ' the rest stay red.
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Polls until the communications side grants CanIWrite. The timer is stopped first so no later
    ''' tick starts a second write pass.
    ''' </summary>
    Private Sub tmrCHECKBUSY_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrCHECKBUSY.Tick
        'Check for the go ahead from the communications thread for reading data that will change the displayed values, if we have set it so
        If MyCommsStatus.CanIWrite Then
            tmrCHECKBUSY.Stop()
            Dim ok As Boolean = WriteValues()
            Spinner(False)
            If Not ok Then
                MsgBox("Communication errors occured while attempting to write new values." &
                     ControlChars.Cr & ControlChars.Cr & "You might want to try again.",
                     MsgBoxStyle.Critical, "Write error")
                ' Apply is re-enabled only on failure, so the controls that are still red can be
                ' sent again.
                btnAPPLY.Enabled = True 'reenable apply button to let user try again
            End If
            ' The cursor and both status flags are reset on success and failure alike, which
            ' releases the pending write request.
            SetCursor(Me, Cursors.Default)
            'Finished updating, so:
            MyCommsStatus.WritePending = False
            MyCommsStatus.CanIWrite = False
        End If
    End Sub

    Private Sub frmSENSORS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub
    ''' <summary>
    ''' Text edits only enable Apply; clamping and the call to Changed happen later, in each box's
    ''' Validated handler.
    ''' </summary>
    Private Sub txtMFCSPAN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMFCSPAN.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtMFCFLOW_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMFCFLOW.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtINTMOISTGEN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtINTMOISTGEN.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    ''' <summary>
    ''' Up-down and combo controls call Changed directly with their matching label, as ValidateMe
    ''' does for text boxes.
    ''' </summary>
    Private Sub updownOVENSP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles updownOVENSP.ValueChanged
        Changed(updownOVENSP, lblOVENSP, False)
    End Sub
    Private Sub adjDAY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles adjDAY.ValueChanged
        Changed(adjDAY, lblCALDAY, False)
    End Sub
    Private Sub comboMONTH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboMONTH.SelectedIndexChanged
        Changed(comboMONTH, lblCALMONTH, False)
    End Sub
    Private Sub adjYEAR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles adjYEAR.ValueChanged
        Changed(adjYEAR, lblCALYEAR, False)
    End Sub
    Private Sub txtSAMPLEPHASETIME_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAMPLEPHASETIME.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtRFPHASETIME_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPHASETIME.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtSETTLECYCLES_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSETTLECYCLES.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtCALCYCLES_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCALCYCLES.TextChanged
        btnAPPLY.Enabled = True
    End Sub
    Private Sub txtCALCELLPRESSURE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCALCELLPRESSURE.TextChanged
        btnAPPLY.Enabled = True
    End Sub

#End Region 'New stuff

    ''' <summary>
    ''' Stops the main form's polling timer for the active connection, waits 500 ms, and writes the
    ''' command value &amp;H47 to register 198. It then restarts the same timer and reports the
    ''' result, restarting polling whether or not the write succeeded.
    ''' </summary>
    Private Sub ResetMoistGen()
        Dim ok As Boolean
        Spinner(True)
        SetCursor(Me, Cursors.AppStarting)

        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Stop()
        ElseIf MyConnectionType = ConnectionType.TCP Then 'TCPMODBUS
            frmMAIN.tmrmodBUSTCP.Stop()
        End If


        ' Pauses between stopping the poll timer and the write.
        DelaymS(500)
        ok = WriteSingleRegister(198, &H47)
        Spinner(False)
        SetCursor(Me, Cursors.Default)
        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Start()
        ElseIf MyConnectionType = ConnectionType.TCP Then 'TCPMODBUS
            frmMAIN.tmrmodBUSTCP.Start()
        End If

        If ok Then
            MsgBox("Moisture generator life reset successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
                   "Moisture generator life")
        Else
            MsgBox("Could not reset moisture generator life" &
                   ControlChars.Cr & ControlChars.Cr & "You might want to try again",
                   MsgBoxStyle.Critical, "Moisture generator life")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as ResetMoistGen, but writes &amp;H46 to register 198.
    ''' </summary>
    Private Sub ResetDryer()
        Dim ok As Boolean
        Spinner(True)
        SetCursor(Me, Cursors.AppStarting)
        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Stop()
        ElseIf MyConnectionType = ConnectionType.TCP Then 'TCPMODBUS
            frmMAIN.tmrmodBUSTCP.Stop()
        End If
        DelaymS(500)
        ok = WriteSingleRegister(198, &H46)
        Spinner(False)
        SetCursor(Me, Cursors.Default)
        If MyConnectionType = ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Start()
        ElseIf MyConnectionType = ConnectionType.TCP Then 'TCPMODBUS
            frmMAIN.tmrmodBUSTCP.Start()
        End If
        If ok Then
            MsgBox("Dryer capacity reset successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
                   "Dryer capacity")
        Else
            MsgBox("Could not reset dryer capacity" &
                   ControlChars.Cr & ControlChars.Cr & "You might want to try again",
                   MsgBoxStyle.Critical, "Dryer capacity")
        End If
    End Sub

    ''' <summary>
    ''' Moving focus to the help button makes the control being edited lose focus, so its Validated
    ''' handler clamps and marks it before the scan. DoEvents lets those events run first.
    ''' </summary>
    Private Sub ApplyChanges()
        Dim ctrl As Control
        btnHELP.Focus()
        Application.DoEvents()
        'First check if any controls are red
        Dim RedFound As Boolean = False
        ' Only the direct children of TableLayoutPanel1 are checked; with none red the method
        ' returns and leaves Apply as it was.
        For Each ctrl In Me.TableLayoutPanel1.Controls
            If ctrl.ForeColor = Color.Red Then
                RedFound = True
            End If
        Next ctrl
        If Not RedFound Then
            Exit Sub
        End If
        ' Apply stays disabled while the write is pending; the tick re-enables it only after a
        ' failure.
        btnAPPLY.Enabled = False
        Spinner(True)
        SetCursor(Me, Cursors.AppStarting)
        ' Only sets the request; the actual write happens in tmrCHECKBUSY_Tick once CanIWrite is
        ' granted.
        MyCommsStatus.WritePending = True
        tmrCHECKBUSY.Start() 'starts a process to check when values can be written, and write them
    End Sub
    Private Sub btnAPPLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPPLY.Click
        ApplyChanges()
    End Sub
    Private Sub btnCLEARCHANGES_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEARCHANGES.Click
        ClearChanges()
    End Sub
    Private Sub btnRESETCDRYER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRESETCDRYER.Click
        ' The reset runs only after the user answers Yes.
        Dim rtn As MsgBoxResult = MsgBox("Are you sure you want to reset the dryer capacity?", MsgBoxStyle.YesNo + MsgBoxStyle.Question,
                                         "Dryer capacity")
        If rtn = MsgBoxResult.Yes Then
            ResetDryer()
        End If
    End Sub
    Private Sub btnRESETMOISTGEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRESETMOISTGEN.Click
        Dim rtn As MsgBoxResult = MsgBox("Are you sure you want to reset the moisture generator life?", MsgBoxStyle.YesNo + MsgBoxStyle.Question,
                                         "Moisture generator life")
        If rtn = MsgBoxResult.Yes Then
            ResetMoistGen()
        End If
    End Sub
    Private Sub btnCOPY_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCOPY.Click
        ' grab the entire form
        Dim g As Graphics = Nothing

        Try
            ' Captures the screen area at the form's position and size, so anything overlapping
            ' the form on screen is copied too. The image is then placed on the clipboard.
            Dim bitmap = New Bitmap(Width, Height)
            g = Graphics.FromImage(bitmap)
            g.CopyFromScreen(Left, Top, 0, 0, bitmap.Size)
            Clipboard.SetImage(bitmap)
        Finally
            g.Dispose()
        End Try
    End Sub
    Private Sub btnHELP_Click(sender As Object, e As EventArgs) Handles btnHELP.Click
        ' Opens topic id 180 from the help file named by the main form's HelpProvider1.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "180")
    End Sub
    Private Sub txtSENCORRECT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSENCORRECT.TextChanged
        btnAPPLY.Enabled = True
    End Sub

    Private Sub txtMFCSPAN_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMFCSPAN.Validated
        ValidateMe(txtMFCSPAN, lblMFCSPAN, "2000", "10")
    End Sub
    Private Sub txtMFCSPAN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMFCSPAN.Validating
    End Sub
    Private Sub txtMFCFLOW_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMFCFLOW.Validated
        ValidateMe(txtMFCFLOW, lblMFCFLOWSP, "2000", "10")
    End Sub

    ''' <summary>
    ''' Non-numeric text is replaced by the label's text, with no call to Changed. Numeric text is
    ''' clamped to MIN or MAX, which arrive as strings and are parsed back, and then Changed is
    ''' called. With limits 10 and 240, 5 becomes 10, 300 becomes 240, and 120 is left as typed.
    ''' </summary>
    Private Sub ValidateMe(ByVal TxtCnt As TextBox, ByVal LblCnt As Label, ByVal MAX As String, ByVal MIN As String)
        Dim num As Single

        'Validate. 
        If IsNumeric(TxtCnt.Text) Then
            num = CSng(TxtCnt.Text)
            If num < Convert.ToSingle(MIN) Then
                TxtCnt.Text = MIN
            ElseIf num > Convert.ToSingle(MAX) Then
                TxtCnt.Text = MAX
            End If
            Changed(TxtCnt, LblCnt, False)
        Else 'don't permit invalid character entry. Reinstate old value.
            TxtCnt.Text = LblCnt.Text
        End If
    End Sub

    Private Sub txtINTMOISTGEN_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtINTMOISTGEN.Validated
        ' 1 / 10000 gives 0.0001, turned into text for ValidateMe and parsed back there.
        Dim MIN As Single = 1 / 10000
        Dim MAX As Single = 2000
        ValidateMe(txtINTMOISTGEN, lblINTMOISTGEN, MAX.ToString, MIN.ToString)
    End Sub

    Private Sub txtSAMPLEPHASETIME_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAMPLEPHASETIME.Validated
        ValidateMe(txtSAMPLEPHASETIME, lblSAMPLEPHASE, "240", "10")
    End Sub

    Private Sub txtRFPHASETIME_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPHASETIME.Validated
        ValidateMe(txtRFPHASETIME, lblREFPHASE, "240", "10")
    End Sub

    Private Sub txtSETTLECYCLES_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSETTLECYCLES.Validated
        ValidateMe(txtSETTLECYCLES, lblSETTLINGCYC, "240", "4")
    End Sub
    Private Sub txtCALCYCLES_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCALCYCLES.Validated
        ValidateMe(txtCALCYCLES, lblCALCYCLES, "60", "4")
    End Sub
    Private Sub txtCALCELLPRESSURE_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCALCELLPRESSURE.Validated
        Dim MIN As Single = 0
        Dim MAX As Single = 10
        ValidateMe(txtCALCELLPRESSURE, lblCALCELLPRES, MAX.ToString, MIN.ToString)
    End Sub
    Private Sub txtSENCORRECT_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSENCORRECT.Validated
        Dim MIN As Single = 0.25
        Dim MAX As Single = 4
        ValidateMe(txtSENCORRECT, lblSENSCORRECTION, MAX.ToString, MIN.ToString)
    End Sub

    Private Sub txtREF1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtREF1.TextChanged

    End Sub
    ''' <summary>
    ''' Handles all text edit events for REFERENCE GASES. Values are limited to the range 0 to 10000.
    ''' </summary>
    Private Sub RefChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtREF1.Validated, txtREF2.Validated, txtREF3.Validated, txtREF4.Validated,
                txtREF5.Validated, txtREF6.Validated,
                txtREF7.Validated, txtREF8.Validated, txtREF9.Validated,
                txtREF10.Validated, txtREF11.Validated, txtREF12.Validated
        Dim num As Single
        Dim MIN As Single
        Dim MAX As Single
        ' Non-numeric text triggers a message and turns the box black, which keeps it out of the
        ' red scans in ApplyChanges and WriteValues. Numeric text is clamped to 0 to 10000 and
        ' written back in Single format.
        Dim ctrl As TextBox = CType(sender, TextBox)

        'Validate. 
        If Not IsNumeric(ctrl.Text) Then
            MsgBox("Invalid value entry. Reverting back to old value.",
                   MsgBoxStyle.Exclamation, "Invalid entry")
            ctrl.ForeColor = Color.Black
        Else
            MIN = 0.0F
            MAX = 10000.0F
            num = Convert.ToSingle(ctrl.Text)
            If num < MIN Then
                num = MIN
            ElseIf num > MAX Then
                num = MAX
            End If
            ' For example, 12000 becomes 10000 and -5 becomes 0.
            ctrl.Text = num.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Handles text edit events for delta F. Negative values are allowed.
    ''' </summary>
    Private Sub DeltaFChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDF1.Validated, txtDF2.Validated, txtDF3.Validated, txtDF4.Validated, txtDF5.Validated,
                txtDF6.Validated, txtDF7.Validated, txtDF8.Validated, txtDF9.Validated, txtDF10.Validated,
                txtDF11.Validated, txtDF12.Validated
        Dim num As Single
        Dim MIN As Single
        Dim MAX As Single
        ' Handles input the same way as RefChanged but clamps to -2000 to 2000, so 2500 becomes
        ' 2000 and -2500 becomes -2000.
        Dim ctrl As TextBox = CType(sender, TextBox)

        'Validate. 
        If Not IsNumeric(ctrl.Text) Then
            MsgBox("Invalid value entry. Reverting back to old value.",
                   MsgBoxStyle.Exclamation, "Invalid entry")
            ctrl.ForeColor = Color.Black
        Else
            MIN = -2000.0F
            MAX = 2000.0F
            num = Convert.ToSingle(ctrl.Text)
            If num < MIN Then
                num = MIN
            ElseIf num > MAX Then
                num = MAX
            End If
            ctrl.Text = num.ToString()
        End If
    End Sub

    Private Sub txtDF1_TextChanged(sender As Object, e As EventArgs) Handles txtDF1.TextChanged

    End Sub

    Private Sub txtREF3_TextChanged(sender As Object, e As EventArgs) Handles txtREF3.TextChanged

    End Sub

    Private Sub txtREF4_TextChanged(sender As Object, e As EventArgs) Handles txtREF4.TextChanged

    End Sub

    Private Sub txtREF6_TextChanged(sender As Object, e As EventArgs) Handles txtREF6.TextChanged

    End Sub

    Private Sub txtDF6_TextChanged(sender As Object, e As EventArgs) Handles txtDF6.TextChanged

    End Sub

    ''' <summary>
    ''' Opens frmPASSWORD through ShowMe, passing the defaults button.
    ''' </summary>
    Private Sub btnSETDEFAULTS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSETDEFAULTS.Click
        'Login without changing directories
        frmPASSWORD.ShowMe(btnSETDEFAULTS)

    End Sub
#End Region ' Window Events



End Class
