''' <summary>The service password, the Service window's writes, and setting the factory defaults.</summary>
<Collection("App")>
Public Class ServiceTests

    ''' <summary>Answers the password dialog with Text, then (for a wrong one) its message and Cancel.</summary>
    Friend Shared Sub EnterPassword(ByVal Text As String)
        ' The handler fills the password box and presses OK on the dialog.
        WhenDialog(Sub(dialog)
                       Password.txtPASSWORD.Text = Text
                       ' Mono keeps the result of the dialog's last showing until it is set again.
                       dialog.DialogResult = DialogResult.None
                       Click(dialog, "OK")
                       ' A result still at None means OK left the dialog open. Cancel is posted
                       ' with BeginInvoke so it runs after the OK handling has returned.
                       If dialog.DialogResult = DialogResult.None Then dialog.BeginInvoke(Sub() Click(dialog, "Cancel"))
                   End Sub)
    End Sub

    Private Shared Sub OpenService(ByVal Port As Integer)
        ContinueTcp(Port)
        Main.btnSETUP.PerformClick()
        EnterPassword("QMA2013")
        Parameters.btnSENSOR.PerformClick()
        Assert.True(Sensors.Visible)
        ' MFC span 100 and DF2 21 come from the register file, so the window has been filled
        ' before any edit.
        Assert.True(WaitFor(Function() Sensors.txtMFCSPAN.Text = "100" And Sensors.txtDF2.Text = "21"))
    End Sub

    <Fact>
    Public Sub TheRightPasswordOpensTheServiceWindowFilledAndAWrongOneNothing()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Main.btnSETUP.PerformClick()
                    Messages.Clear()
                    ' A wrong password must show its message, leave Sensors hidden and keep the
                    ' button usable for another try.
                    EnterPassword("guess")
                    Parameters.btnSENSOR.PerformClick()
                    Assert.Contains("The password is not correct.", Messages)
                    Assert.False(Sensors.Visible)
                    Assert.True(Parameters.btnSENSOR.Enabled)
                    EnterPassword("QMA2013")
                    Parameters.btnSENSOR.PerformClick()
                    Assert.True(Sensors.Visible)
                    Assert.True(WaitFor(Function() Sensors.lblCALCELLPRES.Text = "1.5"))
                    Assert.Equal({"100", "60", "100", "14", "Nov", "26", "30", "5"},
                                 {Sensors.lblMFCSPAN.Text, Sensors.lblOVENSP.Text, Sensors.lblMFCFLOWSP.Text, Sensors.lblCALDAY.Text, Sensors.lblCALMONTH.Text, Sensors.lblCALYEAR.Text, Sensors.lblSAMPLEPHASE.Text, Sensors.lblCALCYCLES.Text})
                    Assert.Equal({"10.5", "3000"}, {Sensors.txtDF1.Text, Sensors.txtREF12.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub ServiceApplyWritesEachEditedGroupAndTheResetsAndClearWork()
        Session(Sub(inst)
                    OpenService(inst.Port)
                    With Sensors
                        ' Each edit goes through ParametersTests.Type, so the Validated handlers
                        ' run as they would for a user.
                        For Each edit In {(.txtMFCSPAN, "150"), (.txtMFCFLOW, "120"), (.txtINTMOISTGEN, "12.5"), (.txtSAMPLEPHASETIME, "40"),
                                          (.txtRFPHASETIME, "45"), (.txtSETTLECYCLES, "6"), (.txtCALCYCLES, "7"), (.txtCALCELLPRESSURE, "2"), (.txtSENCORRECT, "1.1")}
                            ParametersTests.Type(edit.Item1, edit.Item2)
                        Next
                        .updownOVENSP.Value = 65
                        .comboMONTH.SelectedIndex = 0
                        .txtDF1.Text = "11.5"
                        .txtREF12.Text = "3500"
                        .btnAPPLY.PerformClick()
                        ' "109 49152" is the last expected write, so waiting for it means the
                        ' whole list is complete. The list gives the order in which the edited
                        ' groups are written.
                        Assert.True(inst.WaitForWrite(109, 49152, 15000), String.Join(", ", inst.Writes()))
                        Assert.Equal({"5 4814", "111 1200", "112 16712", "113 0", "114 16654", "115 282", "116 40", "117 45", "118 6", "119 7",
                                      "121 200", "29 33868", "62 16696", "63 0", "108 17754", "109 49152"}, inst.Writes())

                        ' An edit turns DF2 red. Clear Changes must turn it black again and bring
                        ' back the 21 read from the instrument.
                        .txtDF2.Text = "99"
                        Assert.Equal(Color.Red, .txtDF2.ForeColor)
                        .btnCLEARCHANGES.PerformClick()
                        Assert.Equal(Color.Black, .txtDF2.ForeColor)
                        Assert.True(WaitFor(Function() .txtDF2.Text = "21"))

                        ' Each reset takes two answers: Yes for its confirmation and OK for the
                        ' message after it.
                        Answer("Yes") : Answer("OK")
                        .btnRESETCDRYER.PerformClick()
                        ' The dryer reset is expected to write &H46 to register 198, and the
                        ' moisture-generator reset &H47.
                        Assert.True(inst.WaitForWrite(198, &H46))
                        Answer("Yes") : Answer("OK")
                        .btnRESETMOISTGEN.PerformClick()
                        Assert.True(inst.WaitForWrite(198, &H47))
                    End With
                End Sub)
    End Sub

    <Fact>
    Public Sub ConfirmSetDefaultsBehindThePasswordWrites198()
        Session(Sub(inst)
                    OpenService(inst.Port)
                    Messages.Clear()
                    ' Setting defaults asks for the password again. The two OKs answer the
                    ' messages that follow.
                    EnterPassword("QMA2013")
                    Answer("OK")
                    Answer("OK")
                    ' The Parameters window's own button is hidden; the Service window's confirms it.
                    Sensors.btnSETDEFAULTS.PerformClick()
                    ' On failure, the messages shown so far are listed.
                    Assert.True(inst.WaitForWrite(198, &H24, 10000), String.Join(" | ", Messages))
                    Assert.True(WaitFor(Function() Messages.Contains("Defaults set successfully")))
                    ' The pending flag must be cleared once the defaults have been written.
                    Assert.False(Parameters.SetDefaultsPending)
                End Sub)
    End Sub

End Class
