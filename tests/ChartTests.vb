''' <summary>The strip chart and its options while polling the instrument's stand-in.</summary>
<Collection("App")>
Public Class ChartTests

    <Fact>
    Public Sub ReadingsReachTheChartAndEachOptionChangesWhatIsDrawn()
        ' Session gives the test a fresh Instrument process and, once done, hides the windows and
        ' drops them, so the chart starts with no points.
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Main.btnOPTIONS.PerformClick()
                    ' Index 0 is expected to show "5 SECONDS" on the main window, and the spacing
                    ' check below depends on that interval.
                    ChartOptions.comboUPDATERATE.SelectedIndex = 0
                    Assert.Equal("5 SECONDS", Main.lblUPDATERATE.Text)
                    Dim ppmV As List(Of PointF) = Main.Chart.Points(ChartChannels.chCH0_ppmV)
                    ' Two points are enough to measure a spacing, and 15 s covers about three
                    ' polls. X is kept in days, so a 5 s gap is 5/86400 ≈ 0.0000579, which the
                    ' check multiplies back to about 5 and accepts between 4.5 and 6.5.
                    Assert.True(WaitFor(Function() ppmV.Count >= 2, 15000))
                    Assert.Equal(12.345F, ppmV.Last().Y)
                    ' Exactly 13 channel lists are expected to hold as many points as ppmV, so
                    ' each poll must feed all of those channels together.
                    Assert.Equal(13, Main.Chart.Points.Where(Function(p) p.Count = ppmV.Count).Count())
                    ' The points come one interval apart (the X axis counts days).
                    Assert.InRange((ppmV(1).X - ppmV(0).X) * 86400, 4.5, 6.5)

                    ChartOptions.chkppmV.Checked = False
                    ' Unticking the box must take the channel off both the plot and the legend,
                    ' not just one of them.
                    Assert.False(Main.Chart.ChannelVisible(ChartChannels.chCH0_ppmV) Or Main.Chart.ChannelVisibleInLegend(ChartChannels.chCH0_ppmV))
                    ChartOptions.btnSHOWALL.PerformClick()
                    Assert.True(Main.Chart.ChannelVisible(ChartChannels.chCH0_ppmV) And Main.Chart.ChannelVisible(ChartChannels.chENCLTEMP))
                    ChartOptions.btnHIDEALL.PerformClick()
                    Assert.False(Main.Chart.ChannelVisibleInLegend(ChartChannels.chDeltaF))
                    ChartOptions.btnSHOWALL.PerformClick()

                    ' Index 1 is manual scaling. Choosing it fills the min and max boxes from the
                    ' axis range in view.
                    ChartOptions.comboSCALETO.SelectedIndex = 1
                    ' Manual scaling starts from the range in view: the beat frequency down to the dew point.
                    Assert.Equal({"2346", "-56"}, {ChartOptions.txtYMAX.Text, ChartOptions.txtYMIN.Text})
                    ' No apply button is clicked, so the assertion below shows that the boxes act
                    ' on the axis as soon as their text changes.
                    ChartOptions.txtYMIN.Text = "-10"
                    ChartOptions.txtYMAX.Text = "50"
                    Assert.Equal({-10.0, 50.0}, {Main.Chart.YAxisMin, Main.Chart.YAxisMax})
                    ' Going back to index 0 turns autoscaling on again.
                    ChartOptions.comboSCALETO.SelectedIndex = 0
                    Assert.True(Main.Chart.AutoScaleEnabled)
                    ' The box is toggled rather than set to True, because CheckedChanged fires
                    ' only on a change and the saved state may already be True.
                    ChartOptions.chkRESTOREXY.Checked = Not ChartOptions.chkRESTOREXY.Checked
                    Assert.Equal(ChartOptions.chkRESTOREXY.Checked, Main.Chart.RestoreXYAxisOnPlotMode)

                    Main.btnZOOM.PerformClick()
                    Assert.Equal(iStripChartXControl.TxiStripChartMode.xMODE_ZOOM, Main.Chart.ToolBarMode)
                    ' The active toolbar button is marked by white text.
                    Assert.Equal(Color.White, Main.btnZOOM.ForeColor)
                    Main.btnPLOT.PerformClick()
                    Assert.Equal(iStripChartXControl.TxiStripChartMode.xMODE_PLOT, Main.Chart.ToolBarMode)
                    ChartOptions.btnCLOSE.PerformClick()
                    ' The chart has no PerformClick for a right button, so its OnMouseDown is
                    ' raised directly with a right click at 40,40 to open the context menu.
                    Raise(Main.Chart, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 40, 40, 0))
                    Assert.True(Main.popupMenuCHART.Visible)
                    Main.OptionsToolStripMenuItem.PerformClick()
                    Assert.True(ChartOptions.Visible)

                    ' The Yes answer is set up before the click that brings up the reset's
                    ' confirmation.
                    Answer("Yes")
                    ChartOptions.btnRESETCHART.PerformClick()
                    ' The same list taken from the chart after the first readings is expected to
                    ' be empty after the reset.
                    Assert.Empty(ppmV)
                End Sub)
    End Sub

End Class
