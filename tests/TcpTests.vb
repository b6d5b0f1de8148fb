''' <summary>Connecting, polling and writing through classmodBUSTCP, against the instrument's stand-in over TCP.</summary>
<Collection("App")>
Public Class TcpTests

    ''' <summary>
    ''' Three connects share one port: one differing only in its second argument, a plain one while
    ''' the instrument is open, and the same port again after the instrument has been disposed.
    ''' </summary>
    <Fact>
    Public Sub ConnectGetsTheTickAndAClosedPortOrAnotherSlaveTheCross()
        ' The port is declared outside the Using so that its number outlives the instrument for
        ' the last, refused connect.
        Dim port As Integer
        Using inst As New Instrument()
            port = inst.Port
            Run(Sub()
                    Assert.False(ConnectTcp(port, 2))
                    ' The failed attempt ends only some time after ConnectTcp returns, so the test
                    ' waits up to 4000 ms for the connect button before it checks the cross and
                    ' the disabled continue button.
                    Assert.True(WaitFor(Function() Console.btnCONNECT.Enabled, 4000))
                    Assert.True(Console.picCROSS.Visible And Not Console.btnCONTINUE.Enabled)
                    Assert.True(ConnectTcp(port))
                    Assert.Equal("connected", Console.lblSTATE.Text)
                    Console.radSERIAL.Checked = True
                    Console.radTCP.Checked = True
                End Sub)
        End Using
        ' The Using has disposed the instrument by this point, so nothing listens on the port, and
        ' the failure must already show by the time ConnectTcp returns.
        Run(Sub()
                Assert.False(ConnectTcp(port))
                Assert.True(Console.btnCONNECT.Enabled And Console.picCROSS.Visible)
                Assert.Equal("not connected", Console.lblSTATE.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ContinueShowsTheInstrumentsReadingsStatusAndAlarms()
        ' Every label below is checked straight after ContinueTcp returns, with no wait, so the
        ' first poll must already have filled them.
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    With Main
                        Assert.Equal("12.345", .lblppmV.Text)
                        Assert.Equal("0.585", .lbllbsMMscf.Text)
                        Assert.Equal("-56.200", .lblDewPoint.Text)
                        Assert.Equal("Fp (°C/ISO/Atmos pr)", .dewpoint.Text)
                        Assert.Equal("60.00", .lblOVENTEMP.Text)
                        Assert.Equal("100.0", .lblFLOWRATE.Text)
                        Assert.Equal("1.02", .lblCELLPRESSURE.Text)
                        Assert.Equal("Cell pressure (bara)", .CellPressure.Text)
                        Assert.Equal("All OK", .lblSTATUS.Text)
                        Assert.Equal("MEASUREMENT", .lblMODE.Text)
                        Assert.Equal("SAMPLE PHASE", .lblGASPHASE.Text)
                        Assert.Equal("12", .lblGASPHASECOUNTDOWN.Text)
                        Assert.Equal({"OK", "HI", "OK", "OK"}, {.AL1.Text, .AL2.Text, .AL3.Text, .AL4.Text})
                        ' The tooltip is read only after the mouse-enter handler has run, as it
                        ' would be after a real hover.
                        Raise(.AL2, "OnMouseEnter", EventArgs.Empty)
                        Assert.Contains("Parameter: Dew point", .ToolTip1.GetToolTip(.AL2))
                    End With
                    ' Registers 121 and 243 come from the ends of the second and third reads.
                    Assert.Equal("1.5", QMAVariables.CalCellPressure)
                    Assert.Equal("75.0", QMAVariables.DryerVolRemaining)
                    ' Where the decimal separator is a comma, the cell pressure keeps its two decimals.
                    Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                    Try
                        ' Run executes this code on the program's own message-loop thread, so
                        ' changing this thread's culture changes how the program formats the next
                        ' refresh; waiting for a text other than 1.02 catches that refresh.
                        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                        Assert.True(WaitFor(Function() Main.lblCELLPRESSURE.Text <> "1.02", 5000))
                        Assert.Equal("1,02", Main.lblCELLPRESSURE.Text)
                    Finally
                        ' The culture is restored in Finally because every later test in the
                        ' collection shares the same loop thread.
                        Threading.Thread.CurrentThread.CurrentCulture = culture
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub ADroppedLinkPromptsAndGoesBackToTheConsole()
        ' There is no Using here because the test disposes the instrument itself, partway through,
        ' to cut the link.
        Dim inst As New Instrument()
        Run(Sub()
                ContinueTcp(inst.Port)
                Messages.Clear()
                ' OK is queued before the disposal so that the lost-connection box is answered as
                ' soon as it appears.
                Answer("OK")
                inst.Dispose()
                Assert.True(WaitFor(Function() Messages.Any(Function(m) m.Contains("connection has been lost")), 8000))
                ' The test waits up to 20 s for the console to take the place of the main window
                ' after the box is answered.
                Assert.True(WaitFor(Function() Console.Visible And Not Main.Visible, 20000))
            End Sub)
    End Sub

    <Fact>
    Public Sub FiveFailedReadsInARowGiveTheCommunicationsWarning()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Messages.Clear()
                    ' The instrument does not answer at this address, so every read times out.
                    TCPmodBUS.Slave = 7
                    Answer("OK")
                    ' The 30 s wait leaves room for several read timeouts in a row before the
                    ' warning box appears.
                    Assert.True(WaitFor(Function() Messages.Any(Function(m) m.Contains("problem with the modBUS TCP communications")), 30000))
                    ' Slave 1 is set back so that polling succeeds again for the rest of the
                    ' session.
                    TCPmodBUS.Slave = 1
                End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingALatchedAlarmResetsItsTrip()
        ' The string passed to Session is the only setup difference from the readings test, where
        ' AL1 reads OK; here AL1 reads TRIP.
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Assert.Equal("TRIP", Main.AL1.Text)
                    Messages.Clear()
                    ' Dialog handlers form a queue, so Yes goes to the first box the double-click
                    ' opens and OK to the second.
                    Answer("Yes")
                    Answer("OK")
                    Raise(Main.AL1, "OnDoubleClick", EventArgs.Empty)
                    ' The reset counts only once the instrument has seen 74 written to register
                    ' 198, not just once the message appears.
                    Assert.True(inst.WaitForWrite(198, 74))
                    Assert.Contains("Alarm 1 trip reset successfully", Messages)
                End Sub, "229 1797")
    End Sub

    <Fact>
    Public Sub FieldCalibrationStartWritesItsSettingsThenStartsAndAbortStops()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Main.btnSETUP.PerformClick()
                    Parameters.btnCALIBRATION.PerformClick()
                    ' The fields are filled from the instrument after the form opens, so the test
                    ' waits for the value read back before editing.
                    Assert.True(WaitFor(Function() Calibration.txtCALCYCLES.Text = "5"))
                    Calibration.txtCALCYCLES.Text = "6"
                    Calibration.txtGASVALUE.Text = "200"
                    Messages.Clear()
                    Answer("OK")
                    Calibration.btnAPPLY.PerformClick()
                    Assert.True(inst.WaitForWrite(198, 52, 10000))
                    ' Writes() gives every write the instrument received as register and value, in
                    ' order; 119 carries the 6 cycles typed above, and the start value in 198
                    ' comes last.
                    Assert.Equal({"23 8194", "26 17224", "27 0", "119 6", "25 2055", "198 52"}, inst.Writes())
                    Assert.Contains("Calibration started successfully", Messages)
                    ' After Abort, the next two boxes get Yes and then OK, in that order.
                    Answer("Yes")
                    Answer("OK")
                    Calibration.btnABORT.PerformClick()
                    ' Abort shows as 51 in register 198, the same register the start wrote 52 to.
                    Assert.True(inst.WaitForWrite(198, 51))
                    ' Text that is not a number fails the write with its message, and polling goes on.
                    Calibration.txtCALCYCLES.Text = "six"
                    Messages.Clear()
                    Answer("OK")
                    Calibration.btnAPPLY.PerformClick()
                    Assert.True(WaitFor(Function() Messages.Any(Function(m) m.StartsWith("Communication errors occured")), 10000))
                    ' Apply must be enabled again with no write pending, so a failed write does
                    ' not leave the form locked.
                    Assert.True(WaitFor(Function() Not MyCommsStatus.WritePending And Calibration.btnAPPLY.Enabled))
                    Calibration.btnCLOSE.PerformClick()
                    Parameters.btnCLOSE.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub FieldCalibrationIsNotStartedWhileTheOvenIsUnstable()
        ' The string passed to Session is the only setup difference from the successful
        ' calibration test, and with it the start is refused.
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Main.btnSETUP.PerformClick()
                    Parameters.btnCALIBRATION.PerformClick()
                    Assert.True(WaitFor(Function() Calibration.txtSETTLECYCLES.Text = "3"))
                    Calibration.txtSETTLECYCLES.Text = "4"
                    Messages.Clear()
                    Answer("OK")
                    Calibration.btnAPPLY.PerformClick()
                    ' The settings reach the same 25 2055 write as in the successful start, but
                    ' the 198 52 start write never follows.
                    Assert.True(inst.WaitForWrite(25, 2055, 10000))
                    Assert.True(WaitFor(Function() Messages.Any(Function(m) m.StartsWith("Calibration cannot be started"))))
                    Assert.DoesNotContain("198 52", inst.Writes())
                    ' The new settle count of 4 is written to 118 even though the start is
                    ' refused.
                    Assert.Contains("118 4", inst.Writes())
                    Calibration.btnCLOSE.PerformClick()
                    Parameters.btnCLOSE.PerformClick()
                End Sub, "230 1")
    End Sub

    <Fact>
    Public Sub ApplyingAnEarlierCorrectionFactorWritesItAndTodaysDate()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Main.btnSETUP.PerformClick()
                    Parameters.btnCALHISTORY.PerformClick()
                    ' The test waits for the history to load before it picks the second row.
                    Assert.True(WaitFor(Function() CalHistory.lblSCF2.Text = "1.010"))
                    CalHistory.radSELECT2.Checked = True
                    Answer("Yes")
                    Answer("OK")
                    CalHistory.btnAPPLYSCF.PerformClick()
                    ' 1.010, auto, external, applied; then 14-12-26 from the instrument's clock.
                    Assert.True(inst.WaitForWrite(28, 30234))
                    ' The whole write list is compared, so any other write from opening or
                    ' applying would fail the test.
                    Assert.Equal({"29 58354", "28 30234"}, inst.Writes())
                    CalHistory.btnCLOSE.PerformClick()
                    Parameters.btnCLOSE.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub TheMainWindowsConnectReturnsToTheConsoleAndConnectsAgainAndQuitAsks()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Messages.Clear()
                    Answer("Cancel")
                    ' Cancel on the box opened by the main window's Connect leaves the main window
                    ' showing.
                    Main.btnCONNECT.PerformClick()
                    Assert.True(Main.Visible)
                    Answer("No")
                    ' No on the quit question also leaves it showing, and the question's text is
                    ' then found in Messages.
                    Main.btnQUIT.PerformClick()
                    Assert.True(Main.Visible)
                    Assert.Contains("Are you sure you want to quit?", Messages)
                    BackToConsole()
                    Assert.False(Main.Visible)
                    ' The console's lists are filled afresh on each return, not added to.
                    Assert.Equal(Enumerable.Range(1, 31), Console.comboSLAVEADDR.Items.Cast(Of Integer))
                    ' Comparing the count of distinct port names with the count of all items
                    ' catches any port that was listed twice.
                    Assert.Equal(Console.comboCOMMNUM.Items.Cast(Of String).Distinct().Count(), Console.comboCOMMNUM.Items.Count)
                    ' After the return, both lists have their first entry selected.
                    Assert.Equal({0, 0}, {Console.comboSLAVEADDR.SelectedIndex, Console.comboCOMMNUM.SelectedIndex})
                    ' Connecting again from the refilled console checks that a second round works.
                    ContinueTcp(inst.Port)
                End Sub)
    End Sub

End Class
