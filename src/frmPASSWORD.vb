''' <summary>
''' Asks for the service password before the button it was opened from does its work: the
''' Service window, or setting the factory defaults. A wrong password opens nothing.
''' </summary>
Public Class frmPASSWORD

    Private Const SERVICEPASSWORD As String = "QMA2013"
    Private CallingButton As Button

    ''' <summary>Shows the dialog for WhichButton and does what it stands for on the right password.</summary>
    Public Sub ShowMe(ByVal WhichButton As Button)
        CallingButton = WhichButton
        txtPASSWORD.Text = ""
        If ShowDialog() = DialogResult.OK Then
            If CallingButton Is frmPARAMETERS.btnSENSOR Then
                ' Shown first: the window's change marks start once it is loaded.
                frmSENSORS.Show()
                SensorFormShowing = True
                SensorFormLoaded = True
                frmSENSORS.BringToFront()
            ElseIf CallingButton Is frmPARAMETERS.btnSETDEFAULTS OrElse CallingButton Is frmSENSORS.btnSETDEFAULTS Then
                frmPARAMETERS.SetDefaultsPending = True
                frmPARAMETERS.SendPendingWrites()
            End If
        End If
        ' Whatever the outcome, the button is usable again.
        CallingButton.Enabled = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtPASSWORD.Text <> SERVICEPASSWORD Then
            MsgBox("The password is not correct.", MsgBoxStyle.Exclamation, "Password")
            txtPASSWORD.Text = ""
            txtPASSWORD.Focus()
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub

End Class
