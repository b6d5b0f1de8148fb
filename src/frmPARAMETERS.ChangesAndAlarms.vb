' Tracks edits on the parameters form by comparing each control's value with a stored reference. A
' control turns red when the values differ and black when they match, and btnAPPLY is enabled
' whenever something turns red. Text boxes, number boxes and most combo boxes are compared with a
' companion label's text through Changed. Alarm parameter combos, latch checkboxes and fault menu
' items are compared directly with QMAVariables.Alarms. Each fault menu item stands for one bit of
' Alarms(4).FaultMask, and their colours roll up into mnuFAULTSUSER. Changed and most fault menu
' handlers return early until ParamFormLoaded is True, and a few buttons open other forms or copy
' the form's screen area to the clipboard.
Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The codes start at 1, so an ErrorReason variable left at its default value of 0 matches none
    ''' of the named members.
    ''' </summary>
    Private Enum ErrorReason
        COMMS = 1
        PARAMETEROUTOFRANGE = 2
        OTHER = 3
        OK = 4
    End Enum


    ''' <summary>
    ''' Colours mControl red when its value differs from the text of CompareTo, the label holding
    ''' the reference value, and black when they match. Only ComboBox, NumericUpDown and TextBox are
    ''' handled; any other control type falls through with no colour change.
    ''' </summary>
    Private Sub Changed(mControl As Control, CompareTo As Control, Optional LookForString As Boolean = False)
        'the param has changed. set the color to red

        Dim tCHANGED As Boolean = False
        Dim tcolor As Color
        Dim CompareVal As String = ""

        ' Until the form reports itself loaded, nothing is recoloured. Values assigned to controls
        ' while ParamFormLoaded is False therefore do not show as edits or enable Apply.
        If ParamFormLoaded = False Then Exit Sub
        If TypeOf (mControl) Is ComboBox Then
            Dim CBO As ComboBox = CType(mControl, ComboBox)
            If CBO.Name = "comboSMOOTH" Then
                CompareVal = CBO.SelectedItem
            Else
                CompareVal = CBO.SelectedItem
            End If
            ' Compares the selected item's text with the label text. For example, "Pressure"
            ' against "Pressure" goes black. If nothing is selected, CompareVal is Nothing, which
            ' VB treats as an empty string in this comparison.
            If CompareVal <> CompareTo.Text Then
                CBO.ForeColor = Color.Red
                tCHANGED = True
                ' InStr returns the 1-based position of "PARAM" in the control's name, or 0 if it
                ' is absent. Only combos whose names contain it, such as comboOP1PARAM, call
                ' ParamChanged. The match is case-sensitive under VB's default binary comparison.
                If InStr(CBO.Name, "PARAM") Then ParamChanged(mControl)
            Else
                CBO.ForeColor = Color.Black
                ' Runs for every combo that matches its reference, not only the PARAM combos, so
                ' the hi/lo reset also fires for combos like comboSMOOTH.
                ResetHiLoVals(CType(mControl, ComboBox))
            End If
        ElseIf TypeOf (mControl) Is NumericUpDown Then
            Dim NUD As NumericUpDown = CType(mControl, NumericUpDown)
            ' VB converts the label text to a number for this comparison, so the label must hold
            ' numeric text. A label showing "2.50" matches a value of 2.5 because the numbers are
            ' compared, not the strings.
            If Convert.ToDouble(NUD.Value) <> CompareTo.Text Then
                NUD.ForeColor = Color.Red
                tCHANGED = True
            Else
                NUD.ForeColor = Color.Black
            End If
        ElseIf TypeOf (mControl) Is TextBox Then
            Dim TXT As TextBox = CType(mControl, TextBox)
            If TXT.Text <> CompareTo.Text Then
                TXT.ForeColor = Color.Red
                tCHANGED = True
            Else
                TXT.ForeColor = Color.Black
            End If
        End If

        ' Apply is only ever enabled here. Returning a control to its reference value turns it
        ' black but leaves Apply enabled.
        If tCHANGED = True Then btnAPPLY.Enabled = True
        ' TextChanged fires on every keystroke, so moving focus to Apply here would pull the caret
        ' out of the text box mid-edit. Combos and number boxes hand focus to Apply straight after
        ' a change.
        If TypeOf (mControl) Is TextBox Then Exit Sub
        btnAPPLY.Focus()

    End Sub

    Private Sub comboDPPRESSURESOURCE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboDPPRESSURESOURCE.SelectedIndexChanged
        ' This combo's name does not contain "PARAM", so Changed never calls ParamChanged for it.
        Changed(comboDPPRESSURESOURCE, lblDPCALCPRSOURCE)
    End Sub

    Private Sub txtUSERGAS2MOLWEIGHT_TextChanged(sender As Object, e As EventArgs) Handles txtUSERGAS2MOLWEIGHT.TextChanged

    End Sub

    Private Sub txtUSERGAS3MOLWEIGHT_TextChanged(sender As Object, e As EventArgs) Handles txtUSERGAS3MOLWEIGHT.TextChanged

    End Sub

    Private Sub comboOP1PARAM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOP1PARAM.SelectedIndexChanged
        Changed(comboOP1PARAM, lblOP1PARAM)
    End Sub

    Private Sub comboOP1TYPE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOP1TYPE.SelectedIndexChanged
        Changed(comboOP1TYPE, lblOP1TYPE)
    End Sub

    Private Sub txtOP1ZERO_TextChanged(sender As Object, e As EventArgs) Handles txtOP1ZERO.TextChanged
        Changed(txtOP1ZERO, lblOP1ZERO)
    End Sub

    Private Sub txtOP1SPAN_TextChanged(sender As Object, e As EventArgs) Handles txtOP1SPAN.TextChanged
        Changed(txtOP1SPAN, lblOP1SPAN)
    End Sub

    Private Sub comboOP2PARAM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOP2PARAM.SelectedIndexChanged
        Changed(comboOP2PARAM, lblOP2PARAM)
    End Sub

    Private Sub comboOP2TYPE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOP2TYPE.SelectedIndexChanged
        Changed(comboOP2TYPE, lblOP2TYPE)
    End Sub

    Private Sub txtOP2ZERO_TextChanged(sender As Object, e As EventArgs) Handles txtOP2ZERO.TextChanged
        Changed(txtOP2ZERO, lblOP2ZERO)
    End Sub

    Private Sub txtOP2SPAN_TextChanged(sender As Object, e As EventArgs) Handles txtOP2SPAN.TextChanged
        Changed(txtOP2SPAN, lblOP2SPAN)
    End Sub

    Private Sub Label41_Click(sender As Object, e As EventArgs) Handles Label41.Click

    End Sub

    Private Function IsRed(mControl As Control) As Boolean
        If mControl.ForeColor = Color.Red Then Return True Else Return False
    End Function

    Private Sub comboAL1PARAM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboAL1PARAM.SelectedIndexChanged

        ' Compares the selected index with the stored alarm parameter number, not with a label.
        ' The combo's item order must therefore match the numbering in intAlarmParam: stored 2
        ' with index 2 selected goes black, index 3 goes red. Unlike Changed, this handler does
        ' not check ParamFormLoaded.
        If comboAL1PARAM.SelectedIndex <> QMAVariables.Alarms(1).intAlarmParam Then
            comboAL1PARAM.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
            ParamChanged(comboAL1PARAM)
        Else
            comboAL1PARAM.ForeColor = Color.Black
            ResetHiLoVals(comboAL1PARAM)
        End If

    End Sub

    Private Sub comboAL2PARAM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboAL2PARAM.SelectedIndexChanged

        If comboAL2PARAM.SelectedIndex <> QMAVariables.Alarms(2).intAlarmParam Then
            comboAL2PARAM.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
            ParamChanged(comboAL2PARAM)
        Else
            comboAL2PARAM.ForeColor = Color.Black
            ResetHiLoVals(comboAL2PARAM)
        End If

    End Sub

    Private Sub comboAL3PARAM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboAL3PARAM.SelectedIndexChanged

        If comboAL3PARAM.SelectedIndex <> QMAVariables.Alarms(3).intAlarmParam Then
            comboAL3PARAM.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
            ParamChanged(comboAL3PARAM)
        Else
            comboAL3PARAM.ForeColor = Color.Black
            ResetHiLoVals(comboAL3PARAM)
        End If

    End Sub

    Private Sub chkAL1LATCH_CheckedChanged(sender As Object, e As EventArgs) Handles chkAL1LATCH.CheckedChanged

        ' The Checked state is compared with the stored latch flag for alarm 1. Alarms 2 to 4
        ' repeat this pattern with their own index.
        If chkAL1LATCH.Checked <> QMAVariables.Alarms(1).AlarmLatched Then
            chkAL1LATCH.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
        Else
            chkAL1LATCH.ForeColor = Color.Black
        End If


    End Sub

    Private Sub chkAL2LATCH_CheckedChanged(sender As Object, e As EventArgs) Handles chkAL2LATCH.CheckedChanged

        If chkAL2LATCH.Checked <> QMAVariables.Alarms(2).AlarmLatched Then
            chkAL2LATCH.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
        Else
            chkAL2LATCH.ForeColor = Color.Black
        End If


    End Sub

    Private Sub chkAL3LATCH_CheckedChanged(sender As Object, e As EventArgs) Handles chkAL3LATCH.CheckedChanged

        If chkAL3LATCH.Checked <> QMAVariables.Alarms(3).AlarmLatched Then
            chkAL3LATCH.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
        Else
            chkAL3LATCH.ForeColor = Color.Black
        End If


    End Sub

    Private Sub chkAL4LATCH_CheckedChanged(sender As Object, e As EventArgs) Handles chkAL4LATCH.CheckedChanged

        If chkAL4LATCH.Checked <> QMAVariables.Alarms(4).AlarmLatched Then
            chkAL4LATCH.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnAPPLY.Focus()
        Else
            chkAL4LATCH.ForeColor = Color.Black
        End If


    End Sub

    Private Sub txtAL1LOSP_TextChanged(sender As Object, e As EventArgs) Handles txtAL1LOSP.TextChanged
        Changed(txtAL1LOSP, lblAL1LOSP)
    End Sub

    Private Sub txtAL1HISP_TextChanged(sender As Object, e As EventArgs) Handles txtAL1HISP.TextChanged
        Changed(txtAL1HISP, lblAL1HISP)
    End Sub

    Private Sub txtAL2LOSP_TextChanged(sender As Object, e As EventArgs) Handles txtAL2LOSP.TextChanged
        Changed(txtAL2LOSP, lblAL2LOSP)
    End Sub


    Private Sub txtAL2HISP_TextChanged(sender As Object, e As EventArgs) Handles txtAL2HISP.TextChanged
        Changed(txtAL2HISP, lblAL2HISP)
    End Sub


    Private Sub txtAL3LOSP_TextChanged(sender As Object, e As EventArgs) Handles txtAL3LOSP.TextChanged
        Changed(txtAL3LOSP, lblAL3LOSP)
    End Sub


    Private Sub txtAL3HISP_TextChanged(sender As Object, e As EventArgs) Handles txtAL3HISP.TextChanged
        Changed(txtAL3HISP, lblAL3HISP)
    End Sub


    Private Sub mnuOVENTEMP_Click(sender As Object, e As EventArgs) Handles mnuOVENTEMP.Click

        ' Each fault menu item is compared with its own bit of Alarms(4).FaultMask as reported by
        ' BitTest. This item uses bit 0, and the items below use bits 1 to 14 in turn. This
        ' handler has no ParamFormLoaded check, unlike the later menu handlers.
        If mnuOVENTEMP.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 0) Then
            mnuOVENTEMP.ForeColor = Color.Red
        Else
            mnuOVENTEMP.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    ''' <summary>
    ''' Rolls the colours of all items under mnuFAULTSUSER up to the parent menu. If even one child
    ''' is red, the parent goes red and Apply is enabled. For example, if mnuMFC no longer matches
    ''' bit 2, mnuFAULTSUSER turns red even though every other child is black. Every fault menu
    ''' handler calls this after recolouring its own item.
    ''' </summary>
    Private Function CheckAnyMenuItemsAreRed() As Boolean

        Dim tCancel As Boolean
        Dim bANYTHINGISRED As Boolean = False

        ' Scans every drop-down item rather than stopping at the first red one, so the result
        ' depends only on whether any red item exists.
        For i As Integer = 0 To mnuFAULTSUSER.DropDownItems.Count - 1
            If mnuFAULTSUSER.DropDownItems.Item(i).ForeColor = Color.Red Then bANYTHINGISRED = True
        Next

        If bANYTHINGISRED = True Then
            mnuFAULTSUSER.ForeColor = Color.Red
            btnAPPLY.Enabled = True
        Else
            mnuFAULTSUSER.ForeColor = Color.Black
        End If

        Return tCancel
    End Function

    Private Sub mnuFAULTSUSER_Click(sender As Object, e As EventArgs) Handles mnuFAULTSUSER.Click

    End Sub

    Private Sub mnuENCTEMP_Click(sender As Object, e As EventArgs) Handles mnuENCTEMP.Click

        If ParamFormLoaded = False Then Exit Sub
        ' Bit 1 of FaultMask. The bit numbers in these handlers ascend with the order of the
        ' handlers, from 0 for mnuOVENTEMP up to 14 for mnuMOISTGEN.
        If mnuENCTEMP.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 1) Then
            mnuENCTEMP.ForeColor = Color.Red
        Else
            mnuENCTEMP.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()

    End Sub

    Private Sub mnuMFC_Click(sender As Object, e As EventArgs) Handles mnuMFC.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuMFC.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 2) Then
            mnuMFC.ForeColor = Color.Red
        Else
            mnuMFC.ForeColor = Color.Black
        End If

        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuCELLPRESS_Click(sender As Object, e As EventArgs) Handles mnuCELLPRESS.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuCELLPRESS.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 3) Then
            mnuCELLPRESS.ForeColor = Color.Red
        Else
            mnuCELLPRESS.ForeColor = Color.Black
        End If

        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuEXTPRESS_Click(sender As Object, e As EventArgs) Handles mnuEXTPRESS.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuEXTPRESS.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 4) Then
            mnuEXTPRESS.ForeColor = Color.Red
        Else
            mnuEXTPRESS.ForeColor = Color.Black
        End If

        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuDRIFT_Click(sender As Object, e As EventArgs) Handles mnuDRIFT.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuDRIFT.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 5) Then
            mnuDRIFT.ForeColor = Color.Red
        Else
            mnuDRIFT.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuBEATF_Click(sender As Object, e As EventArgs) Handles mnuBEATF.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuBEATF.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 6) Then
            mnuBEATF.ForeColor = Color.Red
        Else
            mnuBEATF.ForeColor = Color.Black
        End If

        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuPPMV_Click(sender As Object, e As EventArgs) Handles mnuPPMV.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuPPMV.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 7) Then
            mnuPPMV.ForeColor = Color.Red
        Else
            mnuPPMV.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuOVENTEMPSENSOR_Click(sender As Object, e As EventArgs) Handles mnuOVENTEMPSENSOR.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuOVENTEMPSENSOR.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 8) Then
            mnuOVENTEMPSENSOR.ForeColor = Color.Red
        Else
            mnuOVENTEMPSENSOR.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuOP1_Click(sender As Object, e As EventArgs) Handles mnuOP1.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuOP1.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 9) Then
            mnuOP1.ForeColor = Color.Red
        Else
            mnuOP1.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuOP2_Click(sender As Object, e As EventArgs) Handles mnuOP2.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuOP2.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 10) Then
            mnuOP2.ForeColor = Color.Red
        Else
            mnuOP2.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuOSCPCB_Click(sender As Object, e As EventArgs) Handles mnuOSCPCB.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuOSCPCB.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 11) Then
            mnuOSCPCB.ForeColor = Color.Red
        Else
            mnuOSCPCB.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuETHERNET_Click(sender As Object, e As EventArgs) Handles mnuETHERNET.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuETHERNET.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 12) Then
            mnuETHERNET.ForeColor = Color.Red
        Else
            mnuETHERNET.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuDESSICANT_Click(sender As Object, e As EventArgs) Handles mnuDESSICANT.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuDESSICANT.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 13) Then
            mnuDESSICANT.ForeColor = Color.Red
        Else
            mnuDESSICANT.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub

    Private Sub mnuMOISTGEN_Click(sender As Object, e As EventArgs) Handles mnuMOISTGEN.Click

        If ParamFormLoaded = False Then Exit Sub
        If mnuMOISTGEN.Checked <> BitTest(QMAVariables.Alarms(4).FaultMask, 14) Then
            mnuMOISTGEN.ForeColor = Color.Red
        Else
            mnuMOISTGEN.ForeColor = Color.Black
        End If
        CheckAnyMenuItemsAreRed()
    End Sub


    ''' <summary>
    ''' If the sensor form is already showing, it is simply raised. Otherwise opening goes through
    ''' frmPASSWORD.ShowMe with this button passed in.
    ''' </summary>
    Private Sub btnSENSOR_Click(sender As Object, e As EventArgs) Handles btnSENSOR.Click
        'open the Analog Input form
        If SensorFormShowing = True Then frmSENSORS.BringToFront() Else Call frmPASSWORD.ShowMe(btnSENSOR)
    End Sub


    Private Sub btnCOPY_Click(sender As Object, e As EventArgs) Handles btnCOPY.Click
        Dim g As Graphics = Nothing
        Try
            ' The bitmap is sized to the whole form, including its border and title bar as given
            ' by Width and Height.
            Dim bmp As New Bitmap(Me.Width, Me.Height)
            g = Graphics.FromImage(bmp)

            ' Copies pixels from the screen at the form's top-left corner. Any window lying over
            ' the form at that moment is captured in the image as well.
            g.CopyFromScreen(Me.Left, Me.Top, 0, 0, bmp.Size)
            Clipboard.SetImage(bmp)
        Finally
            g.Dispose()
        End Try
    End Sub

    Private Sub btnmodBUS_Click(sender As Object, e As EventArgs) Handles btnmodBUS.Click
        ' The button is disabled before the password form is shown, and this handler never
        ' re-enables it.
        btnmodBUS.Enabled = False
        frmPASSWORD.ShowMe(btnmodBUS)
    End Sub

    Private Sub comboSMOOTH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSMOOTH.SelectedIndexChanged
        Changed(comboSMOOTH, lblSMOOTHVALUE, True)
    End Sub

    Private Sub txtUSERGAS1CORR_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS1CORR.Validated
        ' Passes the bounds 10.0 and 0.1 to ValidateMe as strings. ToString uses the current
        ' culture, so under a comma-decimal culture the second one reads "0,1". Validated fires
        ' only once focus leaves the box, unlike the TextChanged handlers above, which run on
        ' every keystroke.
        ValidateMe(txtUSERGAS1CORR, lblUSERGAS1CORR, 10.0.ToString, 0.1.ToString)
    End Sub

    Private Sub txtUSERGAS2CORR_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS2CORR.Validated
        ValidateMe(txtUSERGAS2CORR, lblUSERGAS2CORR, 10.0.ToString, 0.1.ToString)
    End Sub

    Private Sub txtUSERGAS3CORR_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS3CORR.Validated
        ValidateMe(txtUSERGAS3CORR, lblUSERGAS3CORR, 10.0.ToString, 0.1.ToString)
    End Sub

    Private Sub txtUSERGAS1MOLWEIGHT_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS1MOLWEIGHT.Validated
        ' Molecular weight entries use the bounds 500.0 and 0.1 instead of the 10.0 and 0.1 used
        ' for the correction factors.
        ValidateMe(txtUSERGAS1MOLWEIGHT, lblUSERGAS1MOLWEIGHT, 500.0.ToString, 0.1.ToString)
    End Sub

    Private Sub txtUSERGAS2MOLWEIGHT_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS2MOLWEIGHT.Validated
        ValidateMe(txtUSERGAS2MOLWEIGHT, lblUSERGAS2MOLWEIGHT, 500.0.ToString, 0.1.ToString)
    End Sub

    Private Sub txtUSERGAS3MOLWEIGHT_Validated(sender As Object, e As EventArgs) Handles txtUSERGAS3MOLWEIGHT.Validated
        ValidateMe(txtUSERGAS3MOLWEIGHT, lblUSERGAS3MOLWEIGHT, 500.0.ToString, 0.1.ToString)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnCALHISTORY_Click(sender As Object, e As EventArgs) Handles btnCALHISTORY.Click
        ' In a single-line If, every colon-separated statement after Else belongs to the Else
        ' branch. When the history form is not showing, the code sets the flag, shows the form and
        ' brings it forward. When the form is already showing, it is only raised.
        If CalHistoryFormShowing = True Then frmCALHISTORY.BringToFront() Else CalHistoryFormShowing = True : frmCALHISTORY.Show() : frmCALHISTORY.BringToFront()
    End Sub

End Class
