''' <summary>The Parameters window (Setup on the main window) against the instrument's stand-in.</summary>
<Collection("App")>
Public Class ParametersTests

    Private Shared Sub OpenParameters(ByVal Port As Integer)
        ContinueTcp(Port)
        Main.btnSETUP.PerformClick()
        ' Fixed pressure 1.01 and day 14 come from the register file, so waiting for them means
        ' the window has read the instrument before any edit.
        Assert.True(WaitFor(Function() Parameters.txtFIXEDPRESSURE.Text = "1.01" And Parameters.adjDAY.Value = 14))
    End Sub

    ''' <summary>Types Text into a box and leaves it, as a user does.</summary>
    Public Shared Sub Type(ByVal Box As TextBox, ByVal Text As String)
        ' Setting Text does not raise Validated. Raising OnValidated runs the handlers that act
        ' when a user leaves the box.
        Box.Text = Text
        Raise(Box, "OnValidated", EventArgs.Empty)
    End Sub

    Private Shared Sub Apply(ByVal Inst As Instrument, ByVal Register As Integer, ByVal Value As Integer)
        Parameters.btnAPPLY.PerformClick()
        ' On failure, the message lists every write received so far.
        Assert.True(Inst.WaitForWrite(Register, Value, 10000), String.Join(", ", Inst.Writes()))
        ' Waiting for WritePending to clear keeps the next step from overlapping the write still
        ' in progress.
        Assert.True(WaitFor(Function() Not MyCommsStatus.WritePending))
    End Sub

    <Fact>
    Public Sub AnEditedFieldTurnsRedAndApplyWritesItAndItComesBack()
        Session(Sub(inst)
                    OpenParameters(inst.Port)
                    ' Changing the text alone is enough to turn the box red; nothing else is
                    ' needed.
                    Parameters.txtFIXEDPRESSURE.Text = "1.5"
                    Assert.Equal(Color.Red, Parameters.txtFIXEDPRESSURE.ForeColor)
                    ' The 1.5 typed is expected at register 22 as 150, that is, scaled by 100.
                    Apply(inst, 22, 150)
                    Assert.Equal(Color.Black, Parameters.txtFIXEDPRESSURE.ForeColor)
                    ' The label holds the value read back from the instrument, so it changes only
                    ' after the write has landed.
                    Assert.True(WaitFor(Function() Parameters.lblFIXEDPRESSURE.Text = "1.5"))
                    Parameters.btnCLOSE.PerformClick()
                    Assert.False(Parameters.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub ApplyBuildsEachRegisterWordFromEditedAndUneditedFields()
        Session(Sub(inst)
                    OpenParameters(inst.Port)
                    With Parameters
                        .comboTEMPUNIT.SelectedItem = "°F"
                        .comboOP2TYPE.SelectedItem = "1-5V"
                        .adjDAY.Value = 20
                        .adjMINS.Value = 45
                        .chkAL3LATCH.Checked = True
                        .comboSMOOTH.SelectedItem = "HIGH"
                        ' Clicking the menu item is expected to mark the alarm-4 trigger menu red
                        ' as edited.
                        .mnuPPMV.PerformClick()
                        Assert.Equal(Color.Red, .mnuFAULTSUSER.ForeColor)
                    End With
                    ' "9 135" is the last of the seven expected writes, so waiting for it means
                    ' the full list below is complete. Each edited group gives one write, in the
                    ' listed order.
                    Apply(inst, 9, 135)
                    ' Configuration (°F, bara, ISO kept), outputs (OP2 1-5V), date (day 20 of Dec 26),
                    ' time (14:45), alarms (AL3 latched), smoothing (24, beat filter 1), alarm-4 triggers.
                    Assert.Equal({"1 16424", "3 592", "197 42522", "196 3629", "2 18000", "11 56", "9 135"}, inst.Writes())
                    ' The main window's oven label switches to °F only once the new configuration
                    ' has been read back.
                    Assert.True(WaitFor(Function() Main.ovenTemp.Text = "Oven temperature (°F)"))
                End Sub)
    End Sub

    <Fact>
    Public Sub AParameterChangeResetsItsSetPointsAndOutOfRangeSetPointsAreRefused()
        Session(Sub(inst)
                    OpenParameters(inst.Port)
                    ' Cleared so that Single sees only the parameter-change message.
                    Messages.Clear()
                    Answer("OK")
                    Parameters.comboAL1PARAM.SelectedItem = "Dew point"
                    Assert.Contains("Alarm 1 parameter change detected", Messages.Single())
                    ' The new parameter resets the set points to -100 and 20, the limits the
                    ' refusal message later quotes.
                    Assert.Equal({"-100", "20"}, {Parameters.txtAL1LOSP.Text, Parameters.txtAL1HISP.Text})
                    Apply(inst, 13, 200)
                    ' Registers 12 and 13 get 64536 and 200. These match -100 and 20 each times
                    ' ten, with the negative one as a 16-bit two's-complement word (65536 − 1000 =
                    ' 64536).
                    Assert.Equal({"2 1621", "12 64536", "13 200"}, inst.Writes())
                    ' The main window decodes the set points back with the new parameter.
                    Assert.True(WaitFor(Function() Parameters.lblAL1LOSP.Text = "-100" And Parameters.lblAL1HISP.Text = "20"))

                    ' 50 is above the high limit of 20 for dew point, so Apply must refuse it.
                    Parameters.txtAL2HISP.Text = "50"
                    Answer("OK")
                    Parameters.btnAPPLY.PerformClick()
                    Assert.True(WaitFor(Function() Messages.Contains("AL2 high s/p outside limits of -100 to 20")))
                    Assert.True(WaitFor(Function() Parameters.btnAPPLY.Enabled))
                    ' The count stays at three, which shows the refused Apply wrote nothing.
                    Assert.Equal(3, inst.Writes().Count)

                    Parameters.Button2.PerformClick()
                    ' The month combo is zero-based and the year is two digits, hence Month − 1
                    ' and Year − 2000.
                    Assert.Equal({Now.Day, Now.Month - 1, Now.Year - 2000, Now.Hour}, {CInt(Parameters.adjDAY.Value), Parameters.comboMONTH.SelectedIndex, CInt(Parameters.adjYEAR.Value), CInt(Parameters.adjHOURS.Value)})
                End Sub)
    End Sub

    <Fact>
    Public Sub FieldCalHistoryAndMonitorOpenFromHereFilledFromTheInstrument()
        ' The three extra register lines given to Session replace the shipped values of registers
        ' 28, 30 and 33 for this test only.
        Session(Sub(inst)
                    OpenParameters(inst.Port)
                    Parameters.btnCALIBRATION.PerformClick()
                    Assert.True(WaitFor(Function() Calibration.lblCALCYCLES.Text = "5"))
                    Assert.Equal({"INTERNAL", "MANUAL", "ON", "7", "2"}, {Calibration.lblGASSOURCENOW.Text, Calibration.lblMANAUTO.Text, Calibration.lblHOLD.Text, Calibration.lblCALINTERVAL.Text, Calibration.lblHOUROFDAY.Text})
                    Parameters.btnCALHISTORY.PerformClick()
                    Assert.True(WaitFor(Function() CalHistory.lblSCF.Text = "1.023"))
                    Assert.Equal({"17/9/26", "Auto", "Internal"}, {CalHistory.lblDATE.Text, CalHistory.lblCALMETHOD.Text, CalHistory.lblCALSOURCE.Text})
                    ' The user-entry (SCF applied) flag is bit 13 of the factor word, whatever the day.
                    Assert.Equal({"14/12/26", "No", "Internal", "Manual", "Yes"}, {CalHistory.lblDATE1.Text, CalHistory.lblUSERENTRY1.Text, CalHistory.lblCALSOURCE1.Text, CalHistory.lblCALMETHOD1.Text, CalHistory.lblUSERENTRY2.Text})
                    Parameters.btnMONITOR.PerformClick()
                    Assert.True(WaitFor(Function() Monitor.lblBEATFR.Text = "2345.6780"))
                    Assert.Equal({"123.4567", "1.023", "INTERNAL", "AUTOMATIC", "75.0", "400"},
                                 {Monitor.lblDELTAF.Text, Monitor.lblCORRECTIONFACTOR.Text, Monitor.lblCALSOURCE.Text, Monitor.lblCALTRIGGER.Text, Monitor.lblDRYERCAPACITY.Text, Monitor.lblMOISTGENLIFE.Text})
                    ' Built from day 17, month 9 and year 26, whatever order the culture writes them in.
                    Assert.Equal(CStr(New Date(2026, 9, 17)), Monitor.lblCALDATE.Text)
                    ' Find with searchAllChildren True finds the button however deeply it is
                    ' nested; the first match is used.
                    CType(Monitor.Controls.Find("btnCOPY", True)(0), Button).PerformClick()
                    Assert.True(Clipboard.ContainsImage())
                    Monitor.btnCLOSE.PerformClick()
                    ' Monitor's button is enabled again once the window has closed.
                    Assert.True(Parameters.btnMONITOR.Enabled)
                End Sub, "28 35994" & vbLf & "30 30234" & vbLf & "33 58354")
    End Sub

End Class
