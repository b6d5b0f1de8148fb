''' <summary>Connecting, polling and writing over serial, through classmodBUS, over a socat pty pair with the stand-in on the far end.</summary>
<Collection("App")>
Public Class SerialTests

    Private Shared Function PtyPair(ByVal Device As String, ByVal FarEnd As String) As Process
        ' socat links two raw pseudo-terminals with echo off, reachable through the symlinks
        ' Device and FarEnd. What one end writes, the other end reads.
        Dim socat As Process = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Device & " pty,raw,echo=0,link=" & FarEnd) With {.UseShellExecute = False})
        Dim until As Date = Now.AddSeconds(5)
        ' The loop waits up to 5 s for both links but returns either way; if they never appear,
        ' the connect fails.
        While Not (File.Exists(Device) And File.Exists(FarEnd)) And Now < until
            Threading.Thread.Sleep(50)
        End While
        Return socat
    End Function

    ''' <summary>Picks Device in the console's list (listing the ports afresh, as reconnecting does) and connects.</summary>
    Private Shared Function ConnectSerial(ByVal Device As String) As Boolean
        BackToConsole()
        ' The ports are listed again only when Device is missing from the combo.
        If Not Console.comboCOMMNUM.Items.Contains(Device) Then Console.InitMe() : Console.StartRoutine()
        Console.radSERIAL.Checked = True
        Console.comboCOMMNUM.SelectedItem = Device
        Console.comboSLAVEADDR.SelectedIndex = 0
        Console.btnCONNECT.PerformClick()
        ' The result is read at once, without the WaitFor that ConnectTcp uses.
        Return Console.picTICK.Visible And Console.btnCONTINUE.Enabled
    End Function

    <Fact>
    Public Sub ConnectOnTheInstrumentsPortGetsTheTickAndAPortThatWontOpenItsMessage()
        ' The program opens the /dev side, and the /tmp side is passed to the Instrument process
        ' as its serial device.
        Dim socat As Process = PtyPair("/dev/ttyUSB40", "/tmp/qma-tty40")
        ' A symlink to a path that does not exist shows up as a port but cannot be opened.
        If Not File.Exists("/dev/ttyUSB41") Then Process.Start("ln", "-s /nonexistent/tty /dev/ttyUSB41").WaitForExit()
        Try
            Session(Sub(inst)
                        Messages.Clear()
                        Answer("OK")
                        Assert.False(ConnectSerial("/dev/ttyUSB41"))
                        Assert.Contains("Serial port /dev/ttyUSB41 could not be opened.", Messages)
                        Assert.True(Console.btnCONNECT.Enabled And Console.picCROSS.Visible)
                        Assert.True(ConnectSerial("/dev/ttyUSB40"))
                    End Sub, SerialDevice:="/tmp/qma-tty40")
        Finally
            ' The Finally stops socat and removes the dangling link even when an assertion fails.
            socat.Kill()
            File.Delete("/dev/ttyUSB41")
        End Try
    End Sub

    <Fact>
    Public Sub ContinueOverSerialPollsTheInstrumentAndWritesReachIt()
        Dim socat As Process = PtyPair("/dev/ttyUSB42", "/tmp/qma-tty42")
        Try
            Session(Sub(inst)
                        Assert.True(ConnectSerial("/dev/ttyUSB42"))
                        Console.btnCONTINUE.PerformClick()
                        Assert.True(WaitFor(Function() Main.lblppmV.Text <> "-.-", 20000))
                        ' These values come from the shipped register file, read over the serial
                        ' link.
                        Assert.Equal("12.345", Main.lblppmV.Text)
                        Assert.Equal("-56.200", Main.lblDewPoint.Text)
                        Assert.Equal("MEASUREMENT", Main.lblMODE.Text)
                        Assert.Equal({"TRIP", "HI", "OK", "OK"}, {Main.AL1.Text, Main.AL2.Text, Main.AL3.Text, Main.AL4.Text})
                        Assert.Equal("1.5", QMAVariables.CalCellPressure)
                        ' Two answers are set up: Yes for the double-click's confirmation and OK
                        ' for the message after it.
                        Answer("Yes")
                        Answer("OK")
                        Raise(Main.AL1, "OnDoubleClick", EventArgs.Empty)
                        Assert.True(inst.WaitForWrite(198, 74))
                        ' The Service window keeps the oven set point of 114 when only the day is edited.
                        Main.btnSETUP.PerformClick()
                        ServiceTests.EnterPassword("QMA2013")
                        Parameters.btnSENSOR.PerformClick()
                        ' The Service window must first show oven set point 70 and day 14 from the
                        ' register file.
                        Assert.True(WaitFor(Function() Sensors.updownOVENSP.Value = 70 And Sensors.adjDAY.Value = 14, 10000))
                        Sensors.adjDAY.Value = 15
                        Sensors.btnAPPLY.PerformClick()
                        ' 17935 is one more than the 17934 that Lines sets for register 114, which
                        ' matches the day moving from 14 to 15.
                        Assert.True(inst.WaitForWrite(114, 17935, 15000), String.Join(", ", inst.Writes()))
                        ' Five failed reads of the first block in a row give the warning.
                        Messages.Clear()
                        Answer("OK")
                        ' Requests now go to slave 7 instead of the 1 selected at connect, so
                        ' polls fail until the warning appears. The slave is set back to 1
                        ' afterwards.
                        SerialSlave = 7
                        Assert.True(WaitFor(Function() Messages.Any(Function(m) m.Contains("problem with the modBUS communications")), 30000))
                        SerialSlave = 1
                    End Sub, "229 1797" & vbLf & "114 17934", "/tmp/qma-tty42")
        Finally
            socat.Kill()
        End Try
    End Sub

End Class
