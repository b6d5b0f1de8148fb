''' <summary>About with its update check against a local update server, and the warnings window.</summary>
<Collection("App")>
Public Class AboutAndWarningsTests

    ''' <summary>Serves a version file for the program's update URL from 127.0.0.1.</summary>
    Private Shared Function UpdateServer(ByVal Version As String) As Process
        ' Appends a loopback entry for updates.example only when the hosts file lacks the name, so
        ' repeated runs add it once and the update check resolves to the local server started
        ' below.
        If Not File.ReadAllText("/etc/hosts").Contains("updates.example") Then File.AppendAllText("/etc/hosts", vbLf & "127.0.0.1 updates.example" & vbLf)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "qma-updates")
        Directory.CreateDirectory(Path.Combine(folder, "downloads"))
        File.WriteAllText(Path.Combine(folder, "downloads", "QMAVersion.txt"), Version & vbLf)
        Dim server As Process = Process.Start(New ProcessStartInfo("python3", "-m http.server 80 --bind 127.0.0.1 --directory " & folder) With {.UseShellExecute = False, .RedirectStandardError = True})
        ' The fixed one-second pause gives the server time to bind before About is opened; an
        ' update check made before it listens would fail.
        Threading.Thread.Sleep(1000)
        Return server
    End Function

    Private Shared Sub ShowAbout(ByVal Version As String, ByVal Expected As String, ByVal Colour As Color)
        Dim server As Process = UpdateServer(Version)
        Try
            Main.btnABOUT.PerformClick()
            ' The label is waited for because it is filled only once the version file has been
            ' fetched; its current text becomes the failure message.
            Assert.True(WaitFor(Function() About.lblUPDATEINFO.Text.StartsWith(Expected), 10000), About.lblUPDATEINFO.Text)
            Assert.Equal(Colour, About.lblUPDATEINFO.ForeColor)
            About.btnCLOSE.PerformClick()
        Finally
            ' Killing the server and waiting for it to exit frees port 80, so the second ShowAbout
            ' call can start a new server with a different version file.
            server.Kill()
            server.WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheInstrumentsNumbersAndWhetherANewVersionIsOut()
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    ' A published 1.0.1 against the software version 1.0.0 asserted below gives
                    ' the new-version text, while 1.0.0 against 1.0.0 gives up-to-date.
                    ShowAbout("1.0.1", "A new version of software is available.", Color.Chocolate)
                    Assert.Equal({"1.0.0", "2.05", "2.05", "4321", "123456"},
                                 {About.lblSOFTWAREVERSION.Text, About.lblCONTROLFIRMWARE.Text, About.lblOSCFIRMWARE.Text, About.lblOSCSERIAL.Text, About.lblINSTSERIAL.Text})
                    ShowAbout("1.0.0", "Your software is up-to-date", Color.DarkGreen)
                End Sub)
    End Sub

    <Fact>
    Public Sub AWarningShowsItsLinkAndTextAndClearedTheWindowSaysSo()
        ' "230 4" is passed in the register-file form, so register 230 starts at 4 and the program
        ' opens with WARNINGS! shown.
        Session(Sub(inst)
                    ContinueTcp(inst.Port)
                    Assert.Equal("WARNINGS!", Main.lblSTATUS.Text)
                    Assert.True(Main.lblERRLINK.Visible)
                    Raise(Main.lblERRLINK, "OnClick", EventArgs.Empty)
                    Assert.True(Errors.Visible)
                    Assert.StartsWith("MFC flow control error (> 5 ml/m of flow target)", Errors.txtWARNINGS.Text)
                    ' The instrument clears its warning register.
                    Assert.True(WriteSingleRegister(230, 0))
                    Assert.True(WaitFor(Function() Main.lblSTATUS.Text = "All OK"))
                    Assert.False(Main.lblERRLINK.Visible)
                    ' The same Errors window is checked again without reopening it, so its text
                    ' must follow the register while the window stays open.
                    Assert.Equal("There are no warnings.", Errors.txtWARNINGS.Text)
                    Errors.btnCLOSE.PerformClick()
                End Sub, "230 4")
    End Sub

End Class
