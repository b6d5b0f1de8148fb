''' <summary>
''' Lists the instrument's current warnings (QMAVariables.Warnings), refreshed after every reading.
''' </summary>
Public Class frmERRORS

    Public Sub UpdateWithErrors()
        If QMAVariables.Warnings = "OK" Or QMAVariables.Warnings = "" Then
            SetText("There are no warnings.")
        Else
            SetText(QMAVariables.Warnings)
        End If
    End Sub

    Private Sub SetText(ByVal Txt As String)
        If txtWARNINGS.Text <> Txt Then txtWARNINGS.Text = Txt ' avoids flickering
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
