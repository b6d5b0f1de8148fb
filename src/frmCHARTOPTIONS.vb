''' <summary>
''' Options dialog that drives the main window's chart. The channel checkboxes show or hide one
''' chart channel each, the scale combo switches between autoscaling and user-entered Y limits, and
''' the rate combo sets the shared chart update interval and mirrors it on a label of frmMAIN. All
''' effects go straight to frmMAIN.Chart, QMA.GLOBALS and frmMAIN controls, so the form's own
''' controls are the only record of the chosen options. Load runs InitChartOptions, whose
''' programmatic selections fire the same handlers a user would, so the chart starts in autoscale
''' with a 5 second rate. The title-bar close is disabled and btnCLOSE only hides the form, so its
''' settings survive between showings.
''' </summary>
Public Class frmCHARTOPTIONS

    ''' <summary>
    ''' Window class style bit that disables the Close command on the window menu and the title-bar
    ''' close button, leaving btnCLOSE as the way to dismiss the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Read by WinForms when the window handle is created, so the extra class style is in place
    ''' from the start.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The Or keeps every class style bit the base form already sets and only adds the
            ' no-close bit.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCHARTOPTIONS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub frmCHARTOPTIONS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitChartOptions()
    End Sub

    ''' <summary>
    ''' The order of the items added here fixes what each index means to the handlers below: scale
    ''' index 0 is autoscale and 1 is manual, and rate indexes 0 to 3 map to 5, 10, 30 and 60
    ''' seconds.
    ''' </summary>
    Public Sub InitChartOptions()
        comboSCALETO.Items.Add("Autoscale all data")
        comboSCALETO.Items.Add("Manual scaling")
        ' Moving the index from -1 to 0 raises SelectedIndexChanged, so autoscale is applied to
        ' the chart right here.
        comboSCALETO.SelectedIndex = 0

        comboUPDATERATE.Items.Add("5 secs")
        comboUPDATERATE.Items.Add("10 secs")
        comboUPDATERATE.Items.Add("30 secs")
        comboUPDATERATE.Items.Add("1 min")
        ' This likewise raises the rate handler, which sets ChartInterval to 5 and the main label
        ' to "5 SECONDS".
        comboUPDATERATE.SelectedIndex = 0

        ' A box raises CheckedChanged only if it was unchecked, and its handler then shows that
        ' channel. Channel boxes not listed here keep whatever checked state they already have.
        With Me
            .chkppmV.Checked = True
            .chkppmW.Checked = True
            .chkmgm3.Checked = True
            .chkWvpPA.Checked = True
            .chklbsmmscf.Checked = True
            .chkDP.Checked = True
        End With
    End Sub

    Private Sub chkppmV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkppmV.CheckedChanged
        ' Plot visibility and the legend entry are switched together, so the legend lists only the
        ' lines that are drawn. Every channel handler below follows this pattern with its own
        ' ChartChannels member.
        If chkppmV.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_ppmV, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_ppmV, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_ppmV, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_ppmV, False)
        End If
    End Sub

    Private Sub chkppmW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkppmW.CheckedChanged
        If chkppmW.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH1_ppmW, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH1_ppmW, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH1_ppmW, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH1_ppmW, False)
        End If
    End Sub

    Private Sub comboSCALETO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboSCALETO.SelectedIndexChanged
        frmMAIN.Chart.BeginUpdate()
        ' An index other than 0 or 1 takes neither branch but still reaches EndUpdate.
        If comboSCALETO.SelectedIndex = 0 Then
            panelSCALEY.Visible = False
            ' Only the autoscale branch hides the manual panel and turns on the max and min adjust
            ' flags. The manual branch leaves those flags as they were.
            frmMAIN.Chart.AutoScaleEnabled = True
            frmMAIN.Chart.AutoScaleMaxAdjustEnabled = True
            frmMAIN.Chart.AutoScaleMinAdjustEnabled = True
        ElseIf comboSCALETO.SelectedIndex = 1 Then
            frmMAIN.Chart.AutoScaleEnabled = False
            ' CInt rounds the current limit to a whole number, so 12.6 becomes "13". Setting
            ' txtYMAX first raises its TextChanged while txtYMIN still holds earlier text. The
            ' pair may therefore be applied with the old minimum, or be ignored if that text does
            ' not parse, before the next line sets txtYMIN and both values are applied again.
            txtYMAX.Text = CInt(frmMAIN.Chart.YAxisMax)
            txtYMIN.Text = CInt(frmMAIN.Chart.YAxisMin)
            ' The panel appears only after both boxes hold the chart's current limits.
            panelSCALEY.Visible = True
        End If
        frmMAIN.Chart.EndUpdate()
    End Sub

    Private Sub txtYMAX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYMAX.TextChanged
        ' This runs on every keystroke and reads both boxes, so min and max are always applied as
        ' a pair. Text that CDbl cannot parse, such as "" or a lone "-", throws and is caught. The
        ' previous axis limits then stay until the text parses again.
        Try
            frmMAIN.Chart.SetYAxisMinMax(CDbl(txtYMIN.Text), CDbl(txtYMAX.Text))
            frmMAIN.Chart.RepaintAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtYMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYMIN.TextChanged
        ' Same as the txtYMAX handler, so editing either box re-applies both limits.
        Try
            frmMAIN.Chart.SetYAxisMinMax(CDbl(txtYMIN.Text), CDbl(txtYMAX.Text))
            frmMAIN.Chart.RepaintAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        ' Hiding rather than closing keeps the form instance and its control values for the next
        ' time it is shown.
        Me.Hide()
    End Sub

    Private Sub chkRESTOREXY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRESTOREXY.CheckedChanged
        ' Copies the box state straight to the chart flag. Show all and Hide all leave this box
        ' alone.
        If chkRESTOREXY.Checked = True Then
            frmMAIN.Chart.RestoreXYAxisOnPlotMode = True
        Else
            frmMAIN.Chart.RestoreXYAxisOnPlotMode = False
        End If
    End Sub

    Private Sub comboUPDATERATE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboUPDATERATE.SelectedIndexChanged
        ' A selection of -1 matches no case, so ChartInterval keeps its previous value and the
        ' label reflects that value. ChartInterval is in seconds and is shared through
        ' QMA.GLOBALS.
        Select Case comboUPDATERATE.SelectedIndex
            Case 0
                'update every 5 secs
                QMA.GLOBALS.ChartInterval = 5
            Case 1
                'update every 10 secs
                QMA.GLOBALS.ChartInterval = 10
            Case 2
                'update every 30 secs
                QMA.GLOBALS.ChartInterval = 30
            Case 3
                'update every 1 min
                QMA.GLOBALS.ChartInterval = 60
        End Select
        ' 5, 10 and 30 are shown as seconds, for example "30 SECONDS". Only 60 is shown as "1
        ' MINUTE".
        If Not QMA.GLOBALS.ChartInterval = 60 Then
            frmMAIN.lblUPDATERATE.Text = QMA.GLOBALS.ChartInterval & " SECONDS"
        Else
            frmMAIN.lblUPDATERATE.Text = "1 MINUTE"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the help file set on the main form's HelpProvider1 at topic id "135".
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "135")
    End Sub

    Private Sub btnRESETCHART_Click(sender As Object, e As EventArgs) Handles btnRESETCHART.Click
        Dim message, caption As String
        Dim result As MsgBoxResult

        message = "Resetting the chart will clear it of ALL data." & vbCr & vbCr & "Click Yes to reset the chart or No to cancel."
        caption = "Reset chart"
        ' The box is modal, so nothing changes until the user answers Yes or No.
        result = MsgBox(message, MsgBoxStyle.YesNo + MsgBoxStyle.Question, caption)

        ' Only Yes resets. The data is cleared before frmMAIN.InitChart runs, so the
        ' re-initialised chart starts empty.
        If result = MsgBoxResult.Yes Then
            GLOBALS.FirstLoad = False
            frmMAIN.Chart.ClearData()
            frmMAIN.InitChart()
        End If
    End Sub

    Private Sub chkmgm3_CheckedChanged(sender As Object, e As EventArgs) Handles chkmgm3.CheckedChanged
        If chkmgm3.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_mgm3, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_mgm3, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_mgm3, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_mgm3, False)
        End If
    End Sub

    Private Sub chkWvpPA_CheckedChanged(sender As Object, e As EventArgs) Handles chkWvpPA.CheckedChanged
        If chkWvpPA.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_WvpPA, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_WvpPA, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_WvpPA, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_WvpPA, False)
        End If
    End Sub

    Private Sub chklbsmmscf_CheckedChanged(sender As Object, e As EventArgs) Handles chklbsmmscf.CheckedChanged
        If chklbsmmscf.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_lbsMMscf, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_lbsMMscf, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_lbsMMscf, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_lbsMMscf, False)
        End If
    End Sub

    Private Sub chkDP_CheckedChanged(sender As Object, e As EventArgs) Handles chkDP.CheckedChanged
        If chkDP.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_DP, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_DP, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH0_DP, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH0_DP, False)
        End If
    End Sub

    ''' <summary>
    ''' chkOVENT, chkFLOW, chkCELLPR and chkEXTPR follow the same show/hide pattern.
    ''' InitChartOptions does not set these boxes.
    ''' </summary>
    Private Sub chkOVENT_CheckedChanged(sender As Object, e As EventArgs) Handles chkOVENT.CheckedChanged
        If chkOVENT.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH1_OVENT, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH1_OVENT, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCH1_OVENT, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCH1_OVENT, False)
        End If
    End Sub

    Private Sub chkFLOW_CheckedChanged(sender As Object, e As EventArgs) Handles chkFLOW.CheckedChanged
        If chkFLOW.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chFLOW, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chFLOW, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chFLOW, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chFLOW, False)
        End If
    End Sub

    Private Sub chkCELLPR_CheckedChanged(sender As Object, e As EventArgs) Handles chkCELLPR.CheckedChanged
        If chkCELLPR.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCELLPR, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCELLPR, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chCELLPR, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chCELLPR, False)
        End If
    End Sub

    Private Sub chkEXTPR_CheckedChanged(sender As Object, e As EventArgs) Handles chkEXTPR.CheckedChanged
        If chkEXTPR.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chEXTPR, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chEXTPR, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chEXTPR, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chEXTPR, False)
        End If
    End Sub

    Private Sub btnSHOWALL_Click(sender As Object, e As EventArgs) Handles btnSHOWALL.Click
        ' Me.Controls holds only controls placed directly on the form, so checkboxes inside a
        ' panel or group box are not reached. Setting Checked raises each box's CheckedChanged,
        ' which is what updates the chart. Boxes already checked raise nothing.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is CheckBox Then
                Dim c As CheckBox = ctrl
                'don't change the "Restore XY axis on plot mode" option
                If Not c.Name = "chkRESTOREXY" Then
                    c.Checked = True
                End If
            End If
        Next
    End Sub

    Private Sub btnHIDEALL_Click(sender As Object, e As EventArgs) Handles btnHIDEALL.Click
        ' Same walk as btnSHOWALL, but it unchecks the boxes, so each changed box's handler hides
        ' its channel and legend entry.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is CheckBox Then
                Dim c As CheckBox = ctrl
                'don't change the "Restore XY axis on plot mode" option
                If Not c.Name = "chkRESTOREXY" Then
                    c.Checked = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' chkBEATFR, chkDELTAF and chkENCLTEMP use the same pattern. Show all and Hide all reach them
    ''' only if they sit directly on the form.
    ''' </summary>
    Private Sub chkBEATFR_CheckedChanged(sender As Object, e As EventArgs) Handles chkBEATFR.CheckedChanged
        If chkBEATFR.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chBeatFreq, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chBeatFreq, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chBeatFreq, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chBeatFreq, False)
        End If
    End Sub

    Private Sub chkDELTAF_CheckedChanged(sender As Object, e As EventArgs) Handles chkDELTAF.CheckedChanged
        If chkDELTAF.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chDeltaF, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chDeltaF, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chDeltaF, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chDeltaF, False)
        End If
    End Sub

    Private Sub chkENCLTEMP_CheckedChanged(sender As Object, e As EventArgs) Handles chkENCLTEMP.CheckedChanged
        If chkENCLTEMP.Checked = True Then
            'show the channel in the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chENCLTEMP, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chENCLTEMP, True)
        Else
            'hide the channel on the chart
            frmMAIN.Chart.SetChannelVisible(ChartChannels.chENCLTEMP, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(ChartChannels.chENCLTEMP, False)
        End If
    End Sub

End Class
