''' <summary>Logging to a file from the logging window while polling the instrument's stand-in.</summary>
<Collection("App")>
Public Class LoggingTests

    Private Shared Function Lines(ByVal FileName As String) As String()
        ' A missing file reads as no lines, so waits can poll before the program has created the
        ' log.
        Return If(File.Exists(FileName), File.ReadAllLines(FileName), New String() {})
    End Function

    Private Shared Function StartLogging(ByVal Port As Integer, Optional ByVal StartAt As Date? = Nothing, Optional ByVal StopAt As Date? = Nothing) As String
        ContinueTcp(Port)
        ' The "N" format gives 32 hex digits without dashes, so each test writes a log file of its
        ' own.
        Dim logFile As String = Path.Combine(Path.GetTempPath(), "qma-test-" & Guid.NewGuid().ToString("N") & ".log")
        Main.btnLOGGING.PerformClick()
        Assert.Equal("NOT LOGGING", Logging.Label6.Text)
        Logging.txtLOGFILE.Text = logFile
        Logging.adjINTERVAL.Value = 2
        ' The delay boxes follow whether a time was passed, and the date pickers are set only when
        ' it was.
        Logging.chkDELAYSTART.Checked = StartAt.HasValue
        If StartAt.HasValue Then Logging.dateSTART.Value = StartAt.Value
        Logging.chkDELAYSTOP.Checked = StopAt.HasValue
        If StopAt.HasValue Then Logging.dateSTOP.Value = StopAt.Value
        ' The path is returned at once; the file may not exist until the first line is written.
        Logging.btnSTART.PerformClick()
        Return logFile
    End Function

    <Fact>
    Public Sub LoggingWritesTheHeaderThenReadingsUntilStopped()
        Session(Sub(inst)
                    Dim logFile As String = StartLogging(inst.Port)
                    Assert.Equal("LOGGING", Main.txtLOGGING_INFO.Text)
                    ' Three lines means the header and two readings.
                    Assert.True(WaitFor(Function() Lines(logFile).Length >= 3, 10000))
                    Dim header() As String = Lines(logFile)(0).Split(CChar(vbTab))
                    Dim reading() As String = Lines(logFile)(1).Split(CChar(vbTab))
                    ' Header and reading both have 24 tab-separated columns. The third column of
                    ' the reading carries the 12.345 ppmV from the register file.
                    Assert.Equal(24, header.Length)
                    Assert.Equal({"Date", "Time", "ppmV"}, header.Take(3))
                    Assert.Equal(24, reading.Length)
                    Assert.Equal("12.345", reading(2))
                    Logging.btnSTOP.PerformClick()
                    ' The count is taken just after Stop. Three seconds of pumping must not add a
                    ' line.
                    Dim count As Integer = Lines(logFile).Length
                    Pump(3000)
                    Assert.Equal(count, Lines(logFile).Length)
                    Assert.Equal("NOT LOGGING", Main.txtLOGGING_INFO.Text)
                    Assert.False(QMALogging.LoggingStartTriggered)
                    Logging.btnCLOSE.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub ADelayedStartWritesNothingBeforeItsMinute()
        Session(Sub(inst)
                    ' Start is set one minute ahead, and the checks below compare only the minute.
                    Dim startAt As Date = Now.AddMinutes(1)
                    Dim logFile As String = StartLogging(inst.Port, StartAt:=startAt)
                    Assert.Equal("WAITING TO START", Logging.Label6.Text)
                    ' The wait ends when a reading appears or when the clock reaches the start
                    ' minute. 75 s covers a full minute plus slack. If lines came early, the
                    ' minute check that follows fails.
                    Assert.True(WaitFor(Function() Lines(logFile).Length >= 2 Or Now.Minute = startAt.Minute, 75000))
                    Assert.Equal(startAt.Minute, Now.Minute)
                    Assert.True(WaitFor(Function() Lines(logFile).Length >= 2, 10000))
                    Assert.Equal("LOGGING", Main.txtLOGGING_INFO.Text)
                    Logging.btnSTOP.PerformClick()
                    Logging.btnCLOSE.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub ADelayedStopEndsTheLinesAtItsMinute()
        Session(Sub(inst)
                    Dim stopAt As Date = Now.AddMinutes(1)
                    Dim logFile As String = StartLogging(inst.Port, StopAt:=stopAt)
                    Assert.True(WaitFor(Function() Lines(logFile).Length >= 2, 10000))
                    ' LoggingStarted turning False marks the delayed stop, and it must happen in
                    ' stopAt's minute.
                    Assert.True(WaitFor(Function() Not QMALogging.LoggingStarted, 75000))
                    Assert.Equal(stopAt.Minute, Now.Minute)
                    Dim count As Integer = Lines(logFile).Length
                    Pump(3000)
                    Assert.Equal(count, Lines(logFile).Length)
                    Assert.Equal("NOT LOGGING", Main.txtLOGGING_INFO.Text)
                    ' View Log is expected to be disabled after the delayed stop.
                    Assert.False(Logging.btnVIEWLOG.Enabled)
                    Logging.btnCLOSE.PerformClick()
                End Sub)
    End Sub

End Class
