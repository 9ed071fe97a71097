''' <summary>
''' Tests the buttons that start the server, the client and the config viewer. Log points STUB_LOG
''' at a fresh temp file and sets the install folder. It then runs the start action, waits until
''' something has been written and returns the whole text. Each test then searches that text for
''' expected lines.
''' </summary>
Public Class RunTests
    ' The stand-ins of stubs/ also write what they got into the file STUB_LOG names.
    Private Shared Function Log(ByVal main As TSC.Form1, ByVal start As Action) As String
        Dim file As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("STUB_LOG", file)
        SetInstallFolder(main)
        start()
        Assert.True(WaitFor(Function() IO.File.ReadAllText(file).Length > 0), "no stand-in started")
        ' A further Pump(500) comes after the first write, so output written later is part of the
        ' text that is read.
        Pump(500)
        Return IO.File.ReadAllText(file)
    End Function

    <Fact>
    Public Sub RunServerHandsTheConfigToTheServer()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                main.cmdRaceServer.PerformClick()
                main.checkStrip.Checked = True
                main.txtRankSite.Text = "ranks"
                main.txtServername.Text = "race day"
                Dim output As String = Log(main, Sub() main.cmdRunSrv.PerformClick())
                ' The server is started in the install folder with -f tsc_server.cfg. Race
                ' settings appear in the config, and settings from other modes do not.
                Assert.Contains("teeworlds_srv.exe started in " & Path.Combine(Stubs(), "teeworlds") & " with: -f tsc_server.cfg", output)
                Assert.Contains("sv_name ""race day""", output)
                Assert.Contains("sv_gametype ""race""", output)
                Assert.Contains("sv_port 8303", output)
                Assert.Contains("tune gravity 0.5", output)
                Assert.Contains("tune player_hooking 1", output)
                Assert.Contains("sv_strip 1", output)
                Assert.Contains("sv_ranksite ""ranks""", output)
                Assert.DoesNotContain("sv_humanlives", output)
                Assert.DoesNotContain("sv_broadcastkills", output)
            End Sub)
    End Sub

    <Fact>
    Public Sub RunTeeworldsStartsTheClientInTheInstallFolder()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                Dim output As String = Log(main, Sub() main.cmdToolRunTW.PerformClick())
                Assert.Contains("teeworlds.exe started in " & Path.Combine(Stubs(), "teeworlds"), output)
            End Sub)
    End Sub

    <Fact>
    Public Sub CodeShowsTheGeneratedConfigInNotepad()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' The vote is added straight to the list. The default dm game type adds no tune
                ' lines to the config.
                AddVotesThroughTheList()
                Dim output As String = Log(main, Sub() main.cmdCode.PerformClick())
                Assert.Contains("notepad.exe opened", output)
                Assert.Contains("sv_gametype ""dm""", output)
                Assert.Contains("sv_register 1", output)
                Assert.Contains("add_vote ""Map dm1"" ""sv_map dm1""", output)
                Assert.DoesNotContain("tune ", output)
            End Sub)
    End Sub

    Private Shared Sub AddVotesThroughTheList()
        Forms.addvoteForm.listVotes.Items.Add("""Map dm1"" ""sv_map dm1""")
    End Sub
End Class
