' Holds the sensor settings form's load, edit tracking and value display logic. On load, text
' boxes in TableLayoutPanel1 whose names contain "txtDF" or "txtREF" get handlers that turn their
' text red on edit and tint them on hover. Red text marks an unsaved edit and enables the apply
' and clear buttons. ClearChanges turns the same boxes black again. ShowNowValuesInAdjust fills
' the adjust fields from QMAVariables. Shared flags decide when edits count: LoadingValues and
' SensorFormLoaded suppress marking during programmatic fills, and SensorFormShowing tracks
' visibility.
Partial Public Class frmSENSORS
    Inherits System.Windows.Forms.Form

    Protected WithEvents btnCOPY As System.Windows.Forms.Button

    ''' <summary>
    ''' The window class style is read when the handle is created, so the extra bit lasts for the
    ''' form's lifetime; Or keeps the base styles intact.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Hiding instead of closing keeps the instance and its entered values, and clearing
    ''' SensorFormShowing lets other code know the form is off screen.
    ''' </summary>
    Private Sub btnCLOSE_Click(sender As Object, e As EventArgs) Handles btnCLOSE.Click
        Me.Hide()
        SensorFormShowing = False

    End Sub

    Private Sub frmSENSORS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ctrl As Control

        For Each ctrl In TableLayoutPanel1.Controls
            ' InStr returns the 1-based match position or 0, so a control qualifies when either
            ' text appears anywhere in its name.
            If InStr(ctrl.Name, "txtDF") Or InStr(ctrl.Name, "txtREF") Then
                ' The handlers cast sender to TextBox, so only text boxes should match this name
                ' filter.
                AddHandler ctrl.TextChanged, AddressOf DFTextChanged
                AddHandler ctrl.MouseEnter, AddressOf DFMouseEnter
                AddHandler ctrl.MouseLeave, AddressOf DFMouseLeave

            End If
        Next

    End Sub

    ''' <summary>
    ''' Uses the same name filter as the load handler; btnAPPLY is left as it is.
    ''' </summary>
    Private Sub ClearChanges()

        txtCLEARCHANGES.Visible = True
        btnCLEARCHANGES.Enabled = False
        Dim ctrl As Control

        'change all red to black:
        For Each ctrl In TableLayoutPanel1.Controls
            If InStr(ctrl.Name, "txtDF") Or InStr(ctrl.Name, "txtREF") Then
                ctrl.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DFTextChanged(sender As Object, e As EventArgs)
        Dim mControl As TextBox

        ' Skips marking while values are filled in by code, so only user edits turn red.
        If LoadingValues Then
            Exit Sub
        Else
            mControl = sender
            mControl.ForeColor = Color.Red
            btnAPPLY.Enabled = True
            btnCLEARCHANGES.Enabled = True
        End If
    End Sub
    Private Sub DFMouseLeave(sender As Object, e As EventArgs)
        Dim mcontrol As TextBox = sender
        mcontrol.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub DFMouseEnter(sender As Object, e As EventArgs)
        Dim mcontrol As TextBox = sender
        mcontrol.BackColor = Color.AliceBlue


    End Sub

    Private Sub DeltaClick(sender As Object, e As EventArgs)
        Dim mcontrol As TextBox = sender
    End Sub

    Public Sub ShowNowValuesInAdjust()
        ' A field whose conversion fails is skipped, and the remaining fields are still filled.
        On Error Resume Next
        With Me
            .txtMFCSPAN.Text = QMAVariables.MFCSpan
            .txtMFCFLOW.Text = QMAVariables.MFCFlowRateSetpoint
            .txtINTMOISTGEN.Text = QMAVariables.IntMoistGenVal
            .updownOVENSP.Value = CDec(QMAVariables.OvenSetpoint)
            .adjDAY.Value = CDec(QMAVariables.CalDateDay)
            .comboMONTH.SelectedItem = Month(CInt(QMAVariables.CalDateMonth))
            .adjYEAR.Value = QMAVariables.CalDateYear
            .txtSAMPLEPHASETIME.Text = QMAVariables.SamplePhaseTime
            .txtRFPHASETIME.Text = QMAVariables.RefPhaseTime
            .txtSETTLECYCLES.Text = QMAVariables.SettlingCycles
            .txtCALCYCLES.Text = QMAVariables.CalibrationCycles
            .txtCALCELLPRESSURE.Text = QMAVariables.CalCellPressure
            .txtSENCORRECT.Text = QMAVariables.LastCalibration.CorrectionFactor
        End With

    End Sub

    ''' <summary>
    ''' Compares a control's current value with CompareTo's text and marks it red when they differ;
    ''' it only ever enables btnAPPLY and never disables it.
    ''' </summary>
    Private Sub Changed(mControl As Control, CompareTo As Control, Optional LookForString As Boolean = False)
        If Not SensorFormLoaded Then
            Exit Sub
        End If
        Dim HasChanged As Boolean = False

        If TypeOf mControl Is ComboBox Then
            Dim muc As ComboBox = mControl
            If muc.SelectedItem <> CompareTo.Text Then
                muc.ForeColor = Color.Red
                HasChanged = True
            Else
                muc.ForeColor = Color.Black
            End If
        ElseIf TypeOf mControl Is NumericUpDown Then
            Dim mud As NumericUpDown = mControl
            ' The text is converted to a number for the comparison, so a value of 5 against "5.0"
            ' counts as unchanged.
            If Convert.ToDouble(mud.Value) <> CompareTo.Text Then
                mud.ForeColor = Color.Red
                HasChanged = True
            Else
                mud.ForeColor = Color.Black
            End If
        ElseIf TypeOf mControl Is TextBox Then
            Dim mut As TextBox = mControl
            If mut.Text <> CompareTo.Text Then
                mut.ForeColor = Color.Red
                HasChanged = True
            Else
                mut.ForeColor = Color.Black
            End If
        End If
        If HasChanged Then
            btnAPPLY.Enabled = True
        End If
        ' Focus moves to btnAPPLY after combo or spinner changes but stays in a text box being
        ' typed in.
        If TypeOf mControl Is TextBox Then
            Exit Sub
        Else
            btnAPPLY.Focus()
        End If
    End Sub
    Private Sub Spinner(OnOrOff As Boolean)
        If OnOrOff Then
            Me.picSPINNER.Visible = True
            lblAPPLYCHANGES.Visible = True
        Else
            picSPINNER.Visible = False
            lblAPPLYCHANGES.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' A red foreground is the marker for an unsaved edit set by DFTextChanged and Changed.
    ''' </summary>
    Private Function IsRed(mControl As Control) As Boolean
        If mControl.ForeColor = Color.Red Then Return True
        Return False
    End Function
End Class
