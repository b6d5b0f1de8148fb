' Holds the apply and event logic of the parameter form: the edit controls are loaded from labels
' that show the instrument's present values, and edits mark them as pending until they are written
' back. Modified turns a control red and enables Apply, and ApplyChanges scans for red controls
' and the red faults menu. When something is pending, SendPendingWrites starts tmrCHECKBUSY, and
' its Tick handler waits until MyCommsStatus.CanIWrite allows a write, then calls WriteValues once
' and clears the shared WritePending and CanIWrite flags. The conversion helpers scale entered
' decimals into the whole numbers the instrument stores, and convert them back using the
' configured pressure units.
#Region "Imports"

Imports System.ComponentModel
#End Region

Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    Public ParamWindowShowing As Boolean = False
    Public SetDefaultsPending As Boolean = False
    Public GotFirstLotOfData As Boolean = False
    Dim ParamHasChanged As Boolean = False

    ''' <summary>
    ''' Builds a bit mask from the fault-type menu: item i adds 2^i when checked. For example, items
    ''' 0 and 2 checked give 1 + 4 = 5, and no checked items give 0.
    ''' </summary>
    Private Function GetMenuValue() As Integer
        Dim Val As Integer = 0
        For i As Integer = 0 To mnuFAULTSUSER.DropDownItems.Count - 1
            If CType(mnuFAULTSUSER.DropDownItems(i), System.Windows.Forms.ToolStripMenuItem).Checked Then Val += CType(2 ^ i, Integer)
        Next
        Return Val
    End Function

    ''' <summary>
    ''' Counterpart of the red check on mnuFAULTSUSER in ApplyChanges: once the menu and its items
    ''' are black again, the faults menu no longer counts as a pending change.
    ''' </summary>
    Private Sub MakeMenuBlack()
        'This sub makes the "error types" menu black - used when no changes has been made (it goes red when changes are made!)
        mnuFAULTSUSER.ForeColor = Color.Black
        For i As Integer = 0 To mnuFAULTSUSER.DropDownItems.Count - 1
            mnuFAULTSUSER.DropDownItems(i).ForeColor = Color.Black
        Next
    End Sub

    ''' <summary>
    ''' Converts the text entered for a parameter into the scaled whole number that is stored,
    ''' returned as a string. The string is converted to a number before scaling, and CInt rounds to
    ''' the nearest integer, taking the even one on .5. Any parameter type not listed here, or a
    ''' pressure unit outside the listed ones, leaves ret unassigned, so Nothing is returned.
    ''' </summary>
    Private Function GetIntValue(ByVal Val As String, ByVal ParamType As Parameter) As String
        Dim ret As String
        Dim UI As Integer
        Select Case ParamType
            Case Parameter.Temperature, Parameter.OvenTemp
                'Store as tenths
                ret = CInt(Val * 10)
            Case Parameter.AL1Param, Parameter.AL2Param, Parameter.AL3Param    'The alarm trigger
                ret = CInt(Val)
            Case Parameter.OP1PARAM, Parameter.OP2PARAM ' I think no one will configure the output as measuring something else than parameter.
                ret = CInt(Val)
            Case Parameter.RelativeHumidity    'Relative humidty is stored in tenths (i.e 80.4% = 804)
                ret = CInt(Val * 10)
            Case Parameter.OP1ZERO, Parameter.OP1SPAN, Parameter.OP2ZERO, Parameter.OP2SPAN
                'Output zero and span needs to converted to binary
                UI = CInt(Val * 10)   'Times by 10 to fix a decimal point
                UI = GetUnSignedInt(UI)
                ret = UI
            Case Parameter.Dewpoint
                ret = CInt(Val)
            Case Parameter.ExtLinePressure, Parameter.CellPressure   'Pressures
                ' The pressure scale depends on the configured units: psia "14.7" gives 147, barg
                ' "1.25" gives 125, and mmHg is stored unscaled.
                Select Case QMAVariables.SystemConfiguration.PressureUnits
                    Case PressUnit.psia, PressUnit.psig 'Store as tenths
                        ret = CInt(Val * 10)
                    Case PressUnit.bara, PressUnit.barg, PressUnit.MPa  'Barg etc, store as hundreds
                        ret = CInt(Val * 100)
                    Case PressUnit.mmHg
                        ret = CInt(Val).ToString
                End Select
        End Select
        Return ret
    End Function

    ''' <summary>
    ''' Reverses the pressure scaling done in GetPressure and GetIntValue for display: psi values
    ''' use DIV_10, bar and MPa use DIV_100. mmHg, and any unit not listed, return the raw integer
    ''' as text.
    ''' </summary>
    Private Function GetPressureValue(ByVal Units As PressUnit, ByVal Val As Integer) As String
        Select Case Units
            Case PressUnit.psig : Return frmMAIN.RegA(Val, frmMAIN.DivBy.DIV_10)
            Case PressUnit.psia : Return frmMAIN.RegA(Val, frmMAIN.DivBy.DIV_10)
            Case PressUnit.barg : Return frmMAIN.RegA(Val, frmMAIN.DivBy.DIV_100)
            Case PressUnit.bara : Return frmMAIN.RegA(Val, frmMAIN.DivBy.DIV_100)
            Case PressUnit.MPa : Return frmMAIN.RegA(Val, frmMAIN.DivBy.DIV_100)
            Case PressUnit.mmHg : Return Val.ToString
            Case Else
                Return Val.ToString
        End Select
    End Function

    ''' <summary>
    ''' Same scaling as the pressure branch of GetIntValue, but returns an Integer. A unit not
    ''' listed in the Select falls through, so the function returns the Integer default of 0.
    ''' </summary>
    Private Function GetPressure(ByVal Val As String) As Integer
        'Returns a pressure in the form which the QMA uses to store it.
        Select Case QMAVariables.SystemConfiguration.PressureUnits
            Case PressUnit.psig, PressUnit.psia '1 dp, in a whole number
                Return CInt(Val * 10)
            Case PressUnit.barg, PressUnit.bara, PressUnit.MPa   'Store barg etc as int, to 2dp
                Return CInt(Val * 100)
            Case PressUnit.mmHg    'Store as int
                Return CInt(Val)
        End Select
    End Function

    ''' <summary>
    ''' Copies each label, which shows the present instrument value, into its matching edit control.
    ''' This discards unapplied edits and gives each control the baseline its change handler
    ''' compares against.
    ''' </summary>
    Public Sub ShowNowValuesInAdjust()
        'Sets all the items in adjust menu to the present values in the QMA.
        On Error Resume Next
        'System configuration
        comboTEMPUNIT.SelectedItem = lblTEMPUNIT.Text
        ' Because On Error Resume Next is active, any assignment that throws, such as a label text
        ' that no combo item accepts, is skipped and the remaining controls are still filled.
        comboPRESSUREUNIT.SelectedItem = lblPRESSUREUNIT.Text
        comboDPCALC.SelectedItem = lblDPCALCMETHOD.Text
        comboDPPRESSURESOURCE.SelectedItem = lblDPCALCPRSOURCE.Text
        txtFIXEDPRESSURE.Text = lblFIXEDPRESSURE.Text
        txtEXTPRESSMIN.Text = lblEXTPRESSUREMIN.Text
        txtEXTPRESSMAX.Text = lblEXTPRESSUREMAX.Text
        comboGASTYPE.SelectedItem = lblGASTYPE.Text
        txtUSERGAS1CORR.Text = lblUSERGAS1CORR.Text
        txtUSERGAS1MOLWEIGHT.Text = lblUSERGAS1MOLWEIGHT.Text
        txtUSERGAS2CORR.Text = lblUSERGAS2CORR.Text
        txtUSERGAS2MOLWEIGHT.Text = lblUSERGAS2MOLWEIGHT.Text
        txtUSERGAS3CORR.Text = lblUSERGAS3CORR.Text
        txtUSERGAS3MOLWEIGHT.Text = lblUSERGAS3MOLWEIGHT.Text
        'Outputs
        comboOP1PARAM.SelectedItem = lblOP1PARAM.Text
        comboOP1TYPE.SelectedItem = lblOP1TYPE.Text
        txtOP1ZERO.Text = lblOP1ZERO.Text
        txtOP1SPAN.Text = lblOP1SPAN.Text
        comboOP2PARAM.SelectedItem = lblOP2PARAM.Text
        comboOP2TYPE.SelectedItem = lblOP2TYPE.Text
        txtOP2ZERO.Text = lblOP2ZERO.Text
        txtOP2SPAN.Text = lblOP2SPAN.Text
        'Serial comms
        'Date / time
        adjDAY.Value = lblDAY.Text
        comboMONTH.SelectedItem = lblMONTH.Text
        adjYEAR.Value = lblYEAR.Text
        adjHOURS.Value = lblHOUR.Text
        adjMINS.Value = lblMINS.Text
        ' The alarm latch and parameter selections come from QMAVariables.Alarms, indexed 1 to 4
        ' for latches and 1 to 3 for parameters, not from labels.
        chkAL1LATCH.Checked = QMAVariables.Alarms(1).AlarmLatched
        chkAL2LATCH.Checked = QMAVariables.Alarms(2).AlarmLatched
        chkAL3LATCH.Checked = QMAVariables.Alarms(3).AlarmLatched
        chkAL4LATCH.Checked = QMAVariables.Alarms(4).AlarmLatched
        comboAL1PARAM.SelectedItem = QMAVariables.Alarms(1).AlarmParam
        comboAL2PARAM.SelectedItem = QMAVariables.Alarms(2).AlarmParam
        comboAL3PARAM.SelectedItem = QMAVariables.Alarms(3).AlarmParam
        txtAL1LOSP.Text = lblAL1LOSP.Text
        txtAL1HISP.Text = lblAL1HISP.Text
        txtAL2LOSP.Text = lblAL2LOSP.Text
        txtAL2HISP.Text = lblAL2HISP.Text
        txtAL3LOSP.Text = lblAL3LOSP.Text
        txtAL3HISP.Text = lblAL3HISP.Text

        Dim i As Integer   '//Show the errotypes which can create a fault.
        For i = 0 To mnuFAULTSUSER.DropDownItems.Count - 1
            ' Matches the two menus by position, so mnuFAULTSUSER and mnuAL4FAULTSNOW must have
            ' the same items in the same order; an index past the end of the second menu is
            ' skipped by the error handler.
            CType(mnuFAULTSUSER.DropDownItems(i), System.Windows.Forms.ToolStripMenuItem).Checked = CType(mnuAL4FAULTSNOW.DropDownItems(i), System.Windows.Forms.ToolStripMenuItem).Checked
        Next

        ' Maps the median filter length to a combo index: "6" gives 0, "12" gives 1, "24" gives 2.
        ' Any other value leaves the current selection as it is.
        Select Case QMAVariables.DeltaFMedianFilter
            Case "6"
                comboSMOOTH.SelectedIndex = 0
            Case "12"
                comboSMOOTH.SelectedIndex = 1
            Case "24"
                comboSMOOTH.SelectedIndex = 2
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Clamps a numeric entry to MIN..MAX; for example, with MIN "0" and MAX "100", "150" becomes
    ''' "100" and "-5" becomes "0". Non-numeric text is replaced by the label's present value, and
    ''' in that case Changed is not called.
    ''' </summary>
    Private Sub ValidateMe(ByVal TxtCnt As TextBox, ByVal LblCnt As Label, ByVal MAX As String, ByVal MIN As String)
        Dim returnval As Single
        If IsNumeric(TxtCnt.Text) Then
            returnval = CSng(TxtCnt.Text)
            If returnval < Convert.ToSingle(MIN) Then
                TxtCnt.Text = MIN
            ElseIf returnval > Convert.ToSingle(MAX) Then
                TxtCnt.Text = MAX
            End If
            ' Called only after any clamping, so the value passed on is already in range.
            Changed(TxtCnt, LblCnt, False)
        Else
            TxtCnt.Text = LblCnt.Text
        End If
    End Sub

    Private Sub frmPARAMETERS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub comboTEMPUNIT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboTEMPUNIT.SelectedIndexChanged
        ' Each edit handler passes the edited control with the label showing the instrument's
        ' present value for the same setting.
        Changed(comboTEMPUNIT, lblTEMPUNIT, False)
    End Sub

    ''' <summary>
    ''' A red fore colour is the only record of a pending edit: ApplyChanges and AmIRed test for it
    ''' rather than comparing values.
    ''' </summary>
    Private Sub Modified(ByVal WhichControl As Control)
        WhichControl.ForeColor = Color.Red
        btnAPPLY.Enabled = True
    End Sub

    Private Sub txtEXTPRESSMAX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEXTPRESSMAX.TextChanged
        'Validate external sensor max
        Changed(txtEXTPRESSMAX, lblEXTPRESSUREMAX, False)
    End Sub

    Private Sub txtHIALSP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtFIXEDPRESSURE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFIXEDPRESSURE.TextChanged
        'Validate the fixed pressure
        Changed(txtFIXEDPRESSURE, lblFIXEDPRESSURE, False)
    End Sub

    Private Sub txtEXTPRESSMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEXTPRESSMIN.TextChanged
        'Validate ext sensor min
        Changed(txtEXTPRESSMIN, lblEXTPRESSUREMIN, False)
    End Sub

    Private Sub txt20PCNTADJUST_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txt40PCNTADJUST_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txt60PCNTADJUST_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtUSERGAS1CORR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSERGAS1CORR.TextChanged

    End Sub

    Private Sub txtUSERGAS2CORR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSERGAS2CORR.TextChanged

    End Sub

    ''' <summary>
    ''' Applies pending edits only when at least one watched control, or the faults menu, is red;
    ''' otherwise it returns without writing.
    ''' </summary>
    Private Sub ApplyChanges()

        ' Moving focus to another button first lets the edited control finish its own leave or
        ' validation handling, and DoEvents processes those messages before the colours are
        ' checked.
        btnHELP.Focus()
        Application.DoEvents()
        Dim HasChanged As Boolean = False 'Set this to true if any variables have been changed
        ' Only the direct children of TableLayoutPanel1 and Panel1 to Panel3 are checked, so a
        ' control placed inside a nested container would not count as changed.
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Loop through all of the controls, if any are red, set HasChanged to true
            If ctrl.ForeColor = Color.Red Then
                HasChanged = True
            End If
        Next
        For Each ctrl As Control In Panel1.Controls
            If ctrl.ForeColor = Color.Red Then
                HasChanged = True
            End If
        Next
        For Each ctrl As Control In Panel2.Controls
            If ctrl.ForeColor = Color.Red Then
                HasChanged = True
            End If
        Next
        For Each ctrl As Control In Panel3.Controls
            If ctrl.ForeColor = Color.Red Then
                HasChanged = True
            End If
        Next

        If mnuFAULTSUSER.ForeColor = Color.Red Then HasChanged = True  'Check if faults menu has changed

        If Not HasChanged Then 'exit because we dont need to change anything...

            Exit Sub
        End If
        ' Disabled before the write is queued so a second click cannot queue another write. The
        ' Tick handler re-enables it only when the write does not return OK.
        btnAPPLY.Enabled = False   'Set apply button to disabled because we are writing changes now.
        SendPendingWrites()
    End Sub

    ''' <summary>
    ''' Queues WriteValues: tmrCHECKBUSY runs it once the polling loop allows a write.
    ''' </summary>
    Public Sub SendPendingWrites()
        'Start the busy indicators and set 'WritePending' to true...
        Spinner(True)
        ' The write does not run here: WritePending is raised and the timer polls until the comms
        ' side sets CanIWrite.
        SetCursor(Me, Cursors.AppStarting)
        MyCommsStatus.WritePending = True
        tmrCHECKBUSY.Start()
    End Sub

    Private Sub btnAPPLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPPLY.Click
        'Write values to QMA
        ApplyChanges()
    End Sub

    ''' <summary>
    ''' Uses the same red-colour test as ApplyChanges to tell whether a single control has a pending
    ''' edit.
    ''' </summary>
    Private Function AmIRed(ByVal WhichControl As Control) As Boolean
        If WhichControl.ForeColor = Color.Red Then Return True Else Return False
    End Function

    Private Function ApplyValues() As Boolean

    End Function

    ''' <summary>
    ''' Runs on each timer tick until a write is allowed, then performs exactly one write for the
    ''' queued request.
    ''' </summary>
    Private Sub tmrCHECKBUSY_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCHECKBUSY.Tick
        Dim HasError As Boolean = False    'Set this to true if an error is detected.
        If MyCommsStatus.CanIWrite Then
            ' Stopping the timer before WriteValues means another tick cannot start a second write
            ' while this one is still running.
            tmrCHECKBUSY.Stop()
            'Write stuf
            Dim WriteRetval As ErrorReason = WriteValues() 'Write values to QMA
            Spinner(False)
            SetCursor(Me, Cursors.Default)

            ' Only a COMMS failure shows a message; any other non-OK result just re-enables Apply
            ' so the user can retry.
            If WriteRetval = ErrorReason.COMMS Then
                MsgBox("Communication errors occured while attempting to write new values." + CR + CR + "You might want to try again.", MsgBoxStyle.Critical, "Write error")
            End If

            If Not WriteRetval = ErrorReason.OK Then
                btnAPPLY.Enabled = True
            End If

            ' Both flags are cleared whatever the result, so the next write needs a fresh
            ' SendPendingWrites and a fresh CanIWrite.
            MyCommsStatus.WritePending = False
            MyCommsStatus.CanIWrite = False
        End If
    End Sub

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub comboEXTSENSORTYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comboPRESSUREUNIT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboPRESSUREUNIT.SelectedIndexChanged
        Changed(comboPRESSUREUNIT, lblPRESSUREUNIT, False)
    End Sub

    Private Sub txtUSERGAS3CORR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSERGAS3CORR.TextChanged

    End Sub

    Private Sub txtUSERGAS1MOLWEIGHT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSERGAS1MOLWEIGHT.TextChanged

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the date and time controls from the PC clock; these controls' change handlers then
    ''' compare them with the device labels.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Set the date and time on PC as default
        adjDAY.Value = Now.Day
        ' Months are 1-based but combo indices are 0-based, so March (3) selects index 2.
        comboMONTH.SelectedIndex = Now.Month - 1
        ' The year control holds only the part after 2000, so a year of 2000 + n is shown as n.
        adjYEAR.Value = Now.Year - 2000
        adjHOURS.Value = Now.Hour
        adjMINS.Value = Now.Minute
    End Sub

    Private Sub datePC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub timePC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub adjDAY_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)

    End Sub

    Private Sub adjDAY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjDAY.ValueChanged
        Changed(adjDAY, lblDAY, False)
    End Sub

    Private Sub comboMONTH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboMONTH.SelectedIndexChanged
        Changed(comboMONTH, lblMONTH, False)
    End Sub

    Private Sub adjYEAR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjYEAR.ValueChanged
        Changed(adjYEAR, lblYEAR, False)
    End Sub

    Private Sub adjHOURS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjHOURS.ValueChanged
        Changed(adjHOURS, lblHOUR, False)
    End Sub

    Private Sub adjMINS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjMINS.ValueChanged
        Changed(adjMINS, lblMINS, False)
    End Sub

    Private Sub adjID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnMONITOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMONITOR.Click
        'Start monitor
        frmMONITOR.Show()
        frmMONITOR.BringToFront()
    End Sub

    Private Sub btnCALIBRATION_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCALIBRATION.Click
        'Start calibration
        If CalFormShowing Then
            frmCALIBRATION.BringToFront()
        Else
            frmCALIBRATION.Show()
            CalFormShowing = True
        End If
    End Sub

    Private Sub comboFIELDCAL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comboPRESSURECOMP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comboEXTCOMP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comboHSR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnSETDEFAULTS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSETDEFAULTS.Click
        'Show set defaults form
        frmPASSWORD.ShowMe(btnSETDEFAULTS)
    End Sub

    Private Sub comboDPCALC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboDPCALC.SelectedIndexChanged
        Changed(comboDPCALC, lblDPCALCMETHOD, False)
    End Sub

    Private Sub comboGASTYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboGASTYPE.SelectedIndexChanged

        Changed(comboGASTYPE, lblGASTYPE, False)

    End Sub

    Private Sub frmPARAMETERS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' ParamFormLoaded is raised only once the form has actually been displayed, not when it
        ' loads.
        ParamFormLoaded = True
    End Sub

    ''' <summary>
    ''' Returns the default range for the parameter chosen in an output or alarm combo: element 0
    ''' holds the low value and element 1 the high value. ReturnVal(2) declares three elements, and
    ''' the array keeps its zeros for any other control or for a selection outside 0 to 9, such as
    ''' -1 when nothing is selected.
    ''' </summary>
    Private Function GetHiOrLoFromComboSelection(ByVal mControl As Control) As Double()
        'Return a double array containing the min and max of the compbo selection...
        Dim mCombobox As ComboBox
        Dim ReturnVal(2) As Double
        If mControl Is comboOP1PARAM Or mControl Is comboOP2PARAM Or mControl Is comboAL1PARAM Or mControl Is comboAL2PARAM Or mControl Is comboAL3PARAM Then
            mCombobox = mControl
            ' The cases follow the item order of these combos, so reordering the combo items
            ' changes which range is used.
            Select Case mCombobox.SelectedIndex

                Case 0 'Ppmv
                    ' Every case asks GetMinMax for the range in degC and barg, whatever units are
                    ' configured.
                    ReturnVal = GetMinMax(Parameter.ppmV, TUnit.degC, PressUnit.barg)

                Case 1 'Ppmw
                    ReturnVal = GetMinMax(Parameter.ppmW, TUnit.degC, PressUnit.barg)

                Case 2 'mg/m3
                    ReturnVal = GetMinMax(Parameter.mgm3, TUnit.degC, PressUnit.barg)

                Case 3 'PA
                    ReturnVal = GetMinMax(Parameter.PA, TUnit.degC, PressUnit.barg)

                Case 4 'per lb mm scf
                    ReturnVal = GetMinMax(Parameter.Lbmmscf, TUnit.degC, PressUnit.barg)

                Case 5 'Internal dewpoint
                    ReturnVal = GetMinMax(Parameter.Dewpoint, TUnit.degC, PressUnit.barg)

                Case 6 'Oven temp
                    ReturnVal = GetMinMax(Parameter.OvenTemp, TUnit.degC, PressUnit.barg)

                Case 7 'Flowrate
                    ReturnVal = GetMinMax(Parameter.FlowRate, TUnit.degC, PressUnit.barg)

                Case 8 'Internal pressure
                    ReturnVal = GetMinMax(Parameter.CellPressure, TUnit.degC, PressUnit.barg)

                Case 9 'ext  pressure
                    ReturnVal = GetMinMax(Parameter.ExtLinePressure, TUnit.degC, PressUnit.barg)
            End Select
        End If
        Return ReturnVal
    End Function

    ''' <summary>
    ''' When an alarm or output parameter selection changes, its setpoint or zero/span boxes are
    ''' overwritten with the new parameter's default range and the user is told. Setting these Text
    ''' values can raise the boxes' own change handlers.
    ''' </summary>
    Private Sub ParamChanged(ByVal mControl As Control)
        Dim mszHiLo As String
        Dim MyResult() As Double = GetHiOrLoFromComboSelection(mControl)

        Dim szParam As String = ""
        mszHiLo = ""
        ' Matched by control name, so renaming one of these combos makes this method exit silently
        ' with no reset and no message.
        Select Case mControl.Name
            'Reset all the control users choosing to 'Defaults
            Case "comboAL1PARAM"
                txtAL1LOSP.Text = MyResult(0)
                txtAL1HISP.Text = MyResult(1)
                szParam = "Alarm 1"
            Case "comboAL2PARAM"
                txtAL2LOSP.Text = MyResult(0)
                txtAL2HISP.Text = MyResult(1)
                szParam = "Alarm 2"
            Case "comboAL3PARAM"
                txtAL3LOSP.Text = MyResult(0)
                txtAL3HISP.Text = MyResult(1)
                szParam = "Alarm 3"
            Case "comboOP1PARAM"
                txtOP1ZERO.Text = MyResult(0)
                txtOP1SPAN.Text = MyResult(1)
                szParam = "Output 1"
            Case "comboOP2PARAM"
                txtOP2ZERO.Text = MyResult(0)
                txtOP2SPAN.Text = MyResult(1)
                szParam = "Output 2"
            Case Else
                Exit Sub
        End Select

        ' InStr returns the match position, so any non-zero position counts as True and marks the
        ' Alarm wording.
        If InStr(szParam, "Alarm") Then
            mszHiLo = "high and low setpoints"
        Else
            mszHiLo = "zero and span values"
        End If

        MsgBox("PLEASE NOTE:" + CR + CR + szParam + " parameter change detected." + CR + _
                "The corresponding " + mszHiLo + " have automatically been changed to default values.", MsgBoxStyle.Exclamation, "Parameter change detected")
    End Sub

    ''' <summary>
    ''' Clears the red pending mark on the two boxes paired with an alarm or output combo, so
    ''' ApplyChanges no longer counts them as changed. Other names are ignored.
    ''' </summary>
    Private Sub ResetHiLoVals(ByVal mControl As ComboBox)
        'Resets the hiLovals
        Select Case mControl.Name
            'Reset all the control users choosing to 'Defaults
            Case "comboAL1PARAM"
                txtAL1LOSP.ForeColor = System.Drawing.Color.Black
                txtAL1HISP.ForeColor = System.Drawing.Color.Black
            Case "comboAL2PARAM"
                txtAL2LOSP.ForeColor = System.Drawing.Color.Black
                txtAL2HISP.ForeColor = System.Drawing.Color.Black
            Case "comboAL3PARAM"
                txtAL3LOSP.ForeColor = System.Drawing.Color.Black
                txtAL3HISP.ForeColor = System.Drawing.Color.Black
            Case "comboOP1PARAM"
                txtOP1ZERO.ForeColor = System.Drawing.Color.Black
                txtOP1SPAN.ForeColor = System.Drawing.Color.Black
            Case "comboOP2PARAM"
                txtOP2ZERO.ForeColor = System.Drawing.Color.Black
                txtOP2SPAN.ForeColor = System.Drawing.Color.Black
        End Select
    End Sub

End Class
