''' <summary>
''' The About box: frmMAIN fills the name, number, version, firmware and serial labels; showing it
''' runs the update check, whose answer lands on lblUPDATEINFO.
''' </summary>
Public Class frmABOUT

    Private Sub frmABOUT_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        lblUPDATEINFO.ForeColor = Color.DimGray
        lblUPDATEINFO.Text = "Checking version..."
        ' BUSY means the download has started and Completed will answer; the other answers come
        ' at once and are shown here as Completed shows its own failures.
        Select Case CheckForNewVersionAsync()
            Case NewVersionResult.NONETWORK
                lblUPDATEINFO.ForeColor = Color.DarkRed
                lblUPDATEINFO.Text = "No network connection: unable to check for software updates"
            Case NewVersionResult.CHECKERROR
                lblUPDATEINFO.ForeColor = Color.DarkRed
                lblUPDATEINFO.Text = "An error occured when attempting to check for software updates"
        End Select
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
