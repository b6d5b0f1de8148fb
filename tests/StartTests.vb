''' <summary>
''' Checks the program's state after start and after two user actions. Each test runs through UI.Run
''' on the shared message-loop thread. The tests cover the console's first line, the alarm arrays
''' and the slave addresses; a flow unit saved to FlowUnits.txt and read back by a new main form;
''' and a logo drag that moves the main window.
''' </summary>
<Collection("App")>
Public Class StartTests

    <Fact>
    Public Sub TheConsoleStartsTypingItsLinesWithAlarmsAndSlavesSetUp()
        Run(Sub()
                App.Start()
                Assert.Equal("Select the modBUS slave address and connection method (serial or TCP),", Console.Line1.Text)
                Assert.Equal(6, QMAVariables.Alarms.Length)
                Assert.Equal(6, QMAVariables.SystemStatus.RelayAlarmStatus.Length)
                Assert.Equal(Enumerable.Range(1, 31).ToList(), Console.comboSLAVEADDR.Items.Cast(Of Integer)().Distinct().ToList())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheFlowUnitPickedIsSavedAndReadBackAtStart()
        Run(Sub()
                Main.comboFLOWUNIT.SelectedItem = "sccm"
                Raise(Main.comboFLOWUNIT, "OnSelectionChangeCommitted", EventArgs.Empty)
                Assert.Equal("sccm", File.ReadAllLines(Path.Combine(Application.StartupPath, "FlowUnits.txt"))(0))
                Assert.Equal("MFC span (sccm)", Sensors.lblMFC_SPAN.Text)
                ' The unit is set to something else first, so the check below passes only if the
                ' new form reads sccm back from the file.
                QMAVariables.FlowUnits = FlowUnit.ml_min
                Using restarted As New frmMAIN
                    restarted.Show()
                    Assert.Equal(FlowUnit.sccm, QMAVariables.FlowUnits)
                    Assert.Equal(1, restarted.comboFLOWUNIT.SelectedIndex)
                End Using
                ' Writes ml/min back to the file so that later tests do not start with sccm.
                Main.comboFLOWUNIT.SelectedItem = "ml/min"
                Raise(Main.comboFLOWUNIT, "OnSelectionChangeCommitted", EventArgs.Empty)
            End Sub)
    End Sub

    <Fact>
    Public Sub DraggingTheLogoMovesTheMainWindow()
        Run(Sub()
                Main.Show()
                Main.Location = New Point(100, 100)
                Pump(300)
                Dim start As Point = Main.Location
                Cursor.Position = New Point(300, 300)
                Pump(100)
                Raise(Main.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Cursor.Position = New Point(340, 320)
                Pump(100)
                Raise(Main.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 25, 0))
                Raise(Main.PictureBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 45, 25, 0))
                ' The cursor moved from (300,300) to (340,320) and the event positions from (5,5)
                ' to (45,25), each 40 right and 20 down, so the window must shift by exactly that
                ' much.
                Assert.Equal(New Point(start.X + 40, start.Y + 20), Main.Location)
                Main.Hide()
            End Sub)
    End Sub

End Class
