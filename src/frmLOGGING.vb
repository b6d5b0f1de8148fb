Imports System.IO

''' <summary>
''' Logging setup: the log file, the interval in seconds and an optional delayed start and stop.
''' frmMAIN.tmrSECOND does the timed work: a delayed start, a delayed stop and each line.
''' </summary>
Public Class frmLOGGING

    ''' <summary>The 24 columns AppendToLogFile writes, in its order.</summary>
    Private ReadOnly Columns() As String = {"Date", "Time", "ppmV", "ppmW", "mg/m3", "PA", "lb/MMscf", "Dew point", "Oven temp.",
        "Flow rate", "Cell pressure", "Ext. pressure", "Enclosure temp.", "AL1", "AL2", "AL3", "AL4", "Phase", "Mode", "Setup",
        "Warnings", "Delta F", "Beat frequency", "Comments"}

    ''' <summary>Sets the controls from the state: Started means logging is running or waiting for its delayed start.</summary>
    Public Sub PrepareLogWindow(ByVal Started As Boolean)
        txtLOGFILE.Enabled = Not Started
        adjINTERVAL.Enabled = Not Started
        chkDELAYSTART.Enabled = Not Started
        chkDELAYSTOP.Enabled = Not Started
        dateSTART.Enabled = Not Started
        dateSTOP.Enabled = Not Started
        btnSTART.Enabled = Not Started
        btnSTOP.Enabled = Started
        btnVIEWLOG.Enabled = QMALogging.LoggingStarted
        If Started Then
            txtLOGFILE.Text = QMALogging.LogFileName
            adjINTERVAL.Value = QMALogging.LoggingInterval
        Else
            txtLOGFILE.Text = frmMAIN.GetLogFile(My.Application.Info.DirectoryPath & "\Log files\")
            dateSTART.Value = Now
            dateSTOP.Value = Now.AddHours(1)
        End If
        If QMALogging.LoggingStarted Then
            ShowState("LOGGING", Color.MediumSeaGreen)
        ElseIf Started Then
            ShowState("WAITING TO START", Color.DarkOrange)
        Else
            ShowState("NOT LOGGING", Color.Firebrick)
        End If
    End Sub

    Private Sub ShowState(ByVal State As String, ByVal StateColour As Color)
        Label6.Text = State
        Label6.ForeColor = StateColour
        frmMAIN.txtLOGGING_INFO.Text = State
        frmMAIN.txtLOGGING_INFO.ForeColor = StateColour
    End Sub

    ''' <summary>Starts a new log file with a header line naming the columns.</summary>
    Public Sub InitLogFile(ByVal FileName As String)
        Try
            File.WriteAllText(FileName, String.Join(vbTab, Columns) & vbCrLf)
        Catch ex As Exception
            MsgBox("Error occured when attempting to create the log file", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Log error")
        End Try
    End Sub

    ''' <summary>Stops logging and sets QMALogging back as GLOBALS.Init leaves it.</summary>
    Public Sub StopLogging()
        ResetLogging()
        PrepareLogWindow(False)
    End Sub

    Private Sub btnSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTART.Click
        QMALogging.LogFileName = txtLOGFILE.Text
        QMALogging.LoggingInterval = adjINTERVAL.Value
        QMALogging.LoggingCounter = 0
        QMALogging.DelayedStart = chkDELAYSTART.Checked
        QMALogging.DelayStartTime = dateSTART.Value
        QMALogging.DelayedStop = chkDELAYSTOP.Checked
        QMALogging.DelayStopTime = dateSTOP.Value
        QMALogging.LoggingStartTriggered = True
        ' A delayed start is left to frmMAIN.tmrSECOND; otherwise start now, as it would.
        If Not QMALogging.DelayedStart Then
            QMALogging.LoggingStarted = True
            InitLogFile(QMALogging.LogFileName)
        End If
        PrepareLogWindow(True)
    End Sub

    Private Sub btnSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTOP.Click
        StopLogging()
    End Sub

    Private Sub btnVIEWLOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVIEWLOG.Click
        Try
            Process.Start(QMALogging.LogFileName)
        Catch ex As Exception
            MsgBox("The log file could not be opened." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "View log")
        End Try
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

End Class
