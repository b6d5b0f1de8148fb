<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program as its user does: the connection console, then the main window.</summary>
Public Module App

    ''' <summary>Shows the connection console once, as the program's start does, and waits for its lines.</summary>
    Public Sub Start()
        If Console.Visible AndAlso Console.Line6.Text <> "" Then Return
        Console.Show()
        Assert.True(WaitFor(Function() Console.Line6.Text = "Click the CONTINUE button to proceed." And Console.Line6.Visible, 30000), "Console lines: " & Console.Line1.Text & "/" & Console.Line6.Text & "/" & Console.Visible)
        Pump(600)
    End Sub

    ''' <summary>Leaves the main window for the console, as its Connect button does, if it is showing.</summary>
    Public Sub BackToConsole()
        If Main.Visible Then
            Answer("OK")
            Main.btnCONNECT.PerformClick()
        End If
        Start()
    End Sub

    ''' <summary>Types the stand-in's address into the console and clicks Connect; True on the tick.</summary>
    Public Function ConnectTcp(ByVal Port As Integer, Optional ByVal Slave As Integer = 1) As Boolean
        BackToConsole()
        With Console
            .radTCP.Checked = True
            .txtIP1.Text = "127" : .txtIP2.Text = "0" : .txtIP3.Text = "0" : .txtIP4.Text = "1"
            .txtPORT.Text = Port.ToString
            .comboSLAVEADDR.SelectedIndex = Slave - 1
            Pump(200)
            .btnCONNECT.PerformClick()
            Return WaitFor(Function() .picTICK.Visible And .btnCONTINUE.Enabled, 5000)
        End With
    End Function

    ''' <summary>Connects, continues, and waits until the main window shows a reading.</summary>
    Public Sub ContinueTcp(ByVal Port As Integer)
        Assert.True(ConnectTcp(Port))
        Console.btnCONTINUE.PerformClick()
        Assert.True(WaitFor(Function() Main.lblppmV.Text <> "-.-", 10000))
    End Sub

    ''' <summary>
    ''' Runs Action against a fresh instrument stand-in (its register file with Lines added), then,
    ''' pass or fail, closes the program's windows and goes back to the console before the
    ''' stand-in stops, so that the next test starts where a user would.
    ''' </summary>
    Public Sub Session(ByVal Action As Action(Of Instrument), Optional ByVal Lines As String = "", Optional ByVal SerialDevice As String = Nothing)
        Using inst As New Instrument(Lines, SerialDevice)
            Run(Sub()
                    Try
                        Action(inst)
                    Finally
                        For Each f As Form In {CType(Calibration, Form), CalHistory, Monitor, Sensors, Parameters, Logging, About, Errors, ChartOptions}
                            f.Hide()
                        Next
                        CalFormShowing = False : CalHistoryFormShowing = False : SensorFormShowing = False
                        BackToConsole()
                        Forms.Reset()
                    End Try
                End Sub)
        End Using
    End Sub

End Module
