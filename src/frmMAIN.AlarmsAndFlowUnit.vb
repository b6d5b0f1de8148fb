' Drives the alarm indicators and the flow-unit picker on the main form. Hovering an alarm
' indicator builds its tooltip from the shared QMAVariables alarm settings and relay status.
' Double-clicking alarms 2 to 4 calls Comms with COMMSTOP and that alarm's number, but only while
' its relay status reads LATCHED. Choosing a flow unit saves the choice to FlowUnits.txt beside
' the executable, then sets QMAVariables.FlowUnits and relabels two MFC fields on frmSENSORS to
' match.
Imports GLOBALS
Imports System.Windows.Forms
Imports System.IO

Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed as the first argument to Comms; the double-click handlers here only ever pass
    ''' COMMSTOP.
    ''' </summary>
    Private Enum CommsState
        COMMSTOP = 1
        COMMSTART = 2
    End Enum

    ''' <summary>
    ''' Each member's value is the divisor its name gives, so DIV_100 is 100.
    ''' </summary>
    Public Enum DivBy
        DIV_1 = 1
        DIV_10 = 10
        DIV_100 = 100
        DIV_1000 = 1000
        DIV_10000 = 10000
    End Enum

    Private Enum LED
        COMMS = 1
        ALARM1 = 2
        ALARM2 = 3
        ERRORS = 4
    End Enum

    ''' <summary>
    ''' The tooltip is rebuilt on every hover, so the reset prompt reflects the latched state at
    ''' that moment; index 1 selects the same slot in both RelayAlarmStatus and Alarms.
    ''' </summary>
    Private Sub AL1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles AL1.MouseEnter
        Dim stract As String = ""
        If QMAVariables.SystemStatus.RelayAlarmStatus(1) = RelayAlarmStatusFlag.LATCHED Then stract = "Double click to reset TRIP"
        ToolTip1.ToolTipTitle = "Alarm 1"
        ToolTip1.SetToolTip(AL1, "Parameter: " & QMAVariables.Alarms(1).AlarmParam & vbCr & vbCr & stract)
    End Sub

    Private Sub AL2_DoubleClick(sender As Object, e As System.EventArgs) Handles AL2.DoubleClick
        ' Because of the status check, double-clicking an alarm that is not latched does nothing.
        If QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.LATCHED Then Comms(CommsState.COMMSTOP, 2)
    End Sub

    Private Sub AL2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles AL2.MouseEnter
        Dim stract As String = ""
        If QMAVariables.SystemStatus.RelayAlarmStatus(2) = RelayAlarmStatusFlag.LATCHED Then stract = "Double click to reset TRIP"
        ToolTip1.ToolTipTitle = "Alarm 2"
        ToolTip1.SetToolTip(AL2, "Parameter: " & QMAVariables.Alarms(2).AlarmParam & vbCr & vbCr & stract)
    End Sub

    Private Sub AL3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles AL3.DoubleClick
        If QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.LATCHED Then Comms(CommsState.COMMSTOP, 3)
    End Sub

    Private Sub AL3_MouseEnter(sender As Object, e As System.EventArgs) Handles AL3.MouseEnter
        Dim stract As String = ""
        If QMAVariables.SystemStatus.RelayAlarmStatus(3) = RelayAlarmStatusFlag.LATCHED Then stract = "Double click to reset TRIP"
        ToolTip1.ToolTipTitle = "Alarm 3"
        ToolTip1.SetToolTip(AL3, "Parameter: " & QMAVariables.Alarms(3).AlarmParam & vbCr & vbCr & stract)
    End Sub

    Private Sub AL4_DoubleClick(sender As System.Object, e As System.EventArgs) Handles AL4.DoubleClick
        If QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.LATCHED Then Comms(CommsState.COMMSTOP, 4)
    End Sub

    ''' <summary>
    ''' Unlike alarms 1 to 3, the warning alarm lists its triggers instead of a single parameter.
    ''' </summary>
    Private Sub AL4_MouseEnter(sender As System.Object, e As System.EventArgs) Handles AL4.MouseEnter
        Dim j As Integer
        Dim faultcount As Integer = 1
        Dim faultlist As String = ""
        Dim stract As String = ""
        If QMAVariables.SystemStatus.RelayAlarmStatus(4) = RelayAlarmStatusFlag.LATCHED Then stract = "Double click to reset TRIP"
        ' Each FaultsString index is taken as a bit position in FaultMask, while the list counter
        ' runs separately. If only bits 0 and 2 are set, the lines read "1/ " with
        ' FaultsString(0), then "2/ " with FaultsString(2).
        For j = 0 To FaultsString.Length - 1
            If BitTest(QMAVariables.Alarms(4).FaultMask, j) = True Then
                faultlist &= CStr(faultcount) & "/ " & FaultsString(j) & vbCr
                faultcount += 1
            End If
        Next
        ' With no bits set the list would be blank, so a placeholder is shown instead.
        If faultlist = "" Then faultlist = "<none>"
        ToolTip1.ToolTipTitle = "Warning alarm"
        ToolTip1.SetToolTip(AL4, "Alarm trigger(s):" & vbCr & faultlist & vbCr & stract)
    End Sub

    Private Sub AL4_Click(sender As Object, e As System.EventArgs) Handles AL4.Click

    End Sub

    Private Sub comboFLOWUNIT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles comboFLOWUNIT.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item, not when code sets the
    ''' selection, so a selection set from code rewrites neither the file nor the labels.
    ''' </summary>
    Private Sub comboFLOWUNIT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles comboFLOWUNIT.SelectionChangeCommitted
        Try
            ' The file is replaced on each pick. If writing throws, the handler says so and exits
            ' before the unit and labels change.
            Dim objwriter As New System.IO.StreamWriter(Application.StartupPath & "\FlowUnits.txt")
            objwriter.WriteLine(comboFLOWUNIT.SelectedItem)
            objwriter.Close()

            ' The unit is matched by exact item text. The file is written before this check, so an
            ' item matching neither string is still saved, while FlowUnits and the labels stay as
            ' they were.
            If comboFLOWUNIT.SelectedItem = "ml/min" Then
                QMAVariables.FlowUnits = FlowUnit.ml_min
                frmSENSORS.lblMFC_SPAN.Text = "MFC span (ml/min)"
                frmSENSORS.lblMFC_Flow.Text = "MFC flow s/p (ml/min)"
            ElseIf comboFLOWUNIT.SelectedItem = "sccm" Then
                QMAVariables.FlowUnits = FlowUnit.sccm
                frmSENSORS.lblMFC_SPAN.Text = "MFC span (sccm)"
                frmSENSORS.lblMFC_Flow.Text = "MFC flow s/p (sccm)"
            End If
        Catch ex As Exception
            MsgBox("The flow unit could not be saved." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Flow unit")
        End Try
    End Sub

End Class
