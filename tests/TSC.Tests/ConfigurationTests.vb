''' <summary>
''' Drives the main settings window and its vote and server-info windows through simulated clicks.
''' It checks how fields react to each other, go back to defaults, and survive a save and reopen.
''' Every test body is passed to Run and starts from the form that Restart returns. Pages reads the
''' tab pages now shown. AddVotes enters vote strings through the vote window's own button. Page
''' assertions compare whole arrays, so the order of pages in the tab control is checked as well as
''' which pages are there.
''' </summary>
Public Class ConfigurationTests
    ''' <summary>
    ''' The pages come back in the tab control's own order, so comparing against an array literal
    ''' also checks where each page sits.
    ''' </summary>
    Private Shared Function Pages(ByVal main As TSC.Form1) As TabPage()
        Return main.tabOne.TabPages.Cast(Of TabPage)().ToArray()
    End Function

    ''' <summary>
    ''' The show-button click comes before any input. Each string then goes through cmdVotes_Click,
    ''' so an empty one is skipped and the box is cleared after each add.
    ''' </summary>
    Private Shared Sub AddVotes(ByVal main As TSC.Form1, ByVal ParamArray votes() As String)
        main.cmdShowAddvote.PerformClick()
        For Each vote In votes
            Forms.addvoteForm.txtVotes.Text = vote
            Forms.addvoteForm.cmdVotes.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub VoteWindowAddsDeletesAndCounts()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' The empty middle string checks the skip rule: three inputs give two list entries
                ' and the label "2 Votes".
                AddVotes(main, """Map dm1"" ""sv_map dm1""", "", """Restart"" ""restart""")
                ' The main form stays disabled while the vote window is open, until OK is pressed.
                Assert.False(main.Enabled)
                Dim votes As ListBox = Forms.addvoteForm.listVotes
                Assert.Equal({"""Map dm1"" ""sv_map dm1""", """Restart"" ""restart"""}, votes.Items.Cast(Of String)().ToArray())
                Assert.Equal("2 Votes", Forms.addvoteForm.Label1.Text)
                Assert.Equal("", Forms.addvoteForm.txtVotes.Text)
                votes.SelectedIndex = 0
                Forms.addvoteForm.cmdDelete.PerformClick()
                Assert.Equal({"""Restart"" ""restart"""}, votes.Items.Cast(Of String)().ToArray())
                Assert.Equal("1 Votes", Forms.addvoteForm.Label1.Text)
                ' OK goes through Form1.CloseWindow. Afterwards the main form must be enabled and
                ' the vote window hidden.
                Forms.addvoteForm.cmdOK.PerformClick()
                Assert.True(main.Enabled)
                Assert.False(Forms.addvoteForm.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub NewPutsEveryFieldBackToItsDefault()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' Race mode is picked first, so New has an extra page to remove and a server type
                ' to switch back from.
                main.cmdRaceServer.PerformClick()
                main.txtServername.Text = "mine"
                main.txtClients.Value = 5
                main.checkStrip.Checked = True
                main.txtGroundControlSpeed.Value = 1
                ' The vote is put straight into the list without opening the window, to show that
                ' New clears the list as well.
                Forms.addvoteForm.listVotes.Items.Add("vote")
                main.cmdNew.PerformClick()
                Assert.Equal({main.TabPageNormal}, Pages(main))
                Assert.True(main.cmdNormalServer.Checked)
                Assert.False(main.cmdRaceServer.Checked)
                Assert.Equal("", main.txtServername.Text)
                ' The client count is compared as text, where its default reads "12".
                Assert.Equal("12", main.txtClients.Text)
                Assert.False(main.checkStrip.Checked)
                Assert.Equal(10D, main.txtGroundControlSpeed.Value)
                Assert.Equal(0.95D, main.txtAirFriction.Value)
                Assert.Empty(Forms.addvoteForm.listVotes.Items)

                main.txtServername.Text = "mine"
                ' cmdToolNew must clear fields just as cmdNew does.
                main.cmdToolNew.PerformClick()
                Assert.Equal("", main.txtServername.Text)

                ' The Race page in front, with focus in it, is removed by New.
                main.cmdRaceServer.PerformClick()
                ' With the Race page in front and a control on it focused, New removes the page
                ' that holds focus. The window must stay visible and select the Normal page.
                main.tabOne.SelectedTab = main.tabpageRace
                Pump()
                main.checkTeleport.Focus()
                main.checkTeleport.Checked = True
                main.cmdNew.PerformClick()
                Pump()
                Assert.True(main.Visible)
                Assert.Same(main.TabPageNormal, main.tabOne.SelectedTab)
            End Sub)
    End Sub

    <Fact>
    Public Sub ServerTypeShowsItsPagesAndGameTypes()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' Catching mode adds its own page plus Tuning, limits game types to catch and
                ' tcatch with tcatch picked, and disables the deathtile team option.
                main.cmdCatchingServer.PerformClick()
                Assert.Equal({main.TabPageNormal, main.tabpageCatching, main.tabPageTuning}, Pages(main))
                Assert.Equal({"catch", "tcatch"}, main.txtGametype.Items.Cast(Of String)().ToArray())
                Assert.Equal("tcatch", main.txtGametype.Text)
                Assert.True(main.cmdCatchingServer.Checked)
                Assert.False(main.cmdNormalServer.Checked)
                Assert.False(main.checkDeathtileChangeTeam.Enabled)

                ' Switching from one special mode to another replaces the Catching page instead of
                ' adding a second mode page.
                main.cmdTeeMoServer.PerformClick()
                Assert.Equal({main.TabPageNormal, main.tabpageTeemo, main.tabPageTuning}, Pages(main))
                Assert.Equal("teemo", main.txtGametype.Text)

                ' Normal mode removes every extra page and brings back the four standard game
                ' types in their fixed order.
                main.cmdNormalServer.PerformClick()
                Assert.Equal({main.TabPageNormal}, Pages(main))
                Assert.Equal({"dm", "tdm", "ctf", "mod"}, main.txtGametype.Items.Cast(Of String)().ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub GametypeRulesSetTeamOptionsZombieLimitsAndTuningPage()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' Team options start disabled for the default game type. They turn on once a team
                ' type such as tdm is set.
                Assert.False(main.txtTeambalancetime.Enabled)
                main.txtGametype.Text = "tdm"
                Assert.True(main.txtTeambalancetime.Enabled)
                Assert.True(main.checkTeamdamage.Enabled)
                ' In Normal mode, the mod game type adds the Tuning page and ctf takes it away
                ' again.
                main.txtGametype.Text = "mod"
                Assert.Contains(main.tabPageTuning, Pages(main))
                main.txtGametype.Text = "ctf"
                Assert.DoesNotContain(main.tabPageTuning, Pages(main))

                ' Zombie mode sets clients to 16 and locks both clients and score limit. Team
                ' damage stays enabled and team balance time is disabled.
                main.cmdZombieServer.PerformClick()
                Assert.Equal("16", main.txtClients.Text)
                Assert.False(main.txtClients.Enabled)
                Assert.False(main.txtScorelimit.Enabled)
                Assert.True(main.checkTeamdamage.Enabled)
                Assert.False(main.txtTeambalancetime.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenBringsBackEveryField()
        ' A GUID file name keeps runs apart. The file is deleted after Run returns, outside the
        ' test body.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' The values set here cover the TeeMo page, Tuning, server options, the
                ' server-info window and the vote list, so one save and open covers every part of
                ' the file.
                main.cmdTeeMoServer.PerformClick()
                main.txtMaxEngineers.Value = 7
                main.checkUseSpy.Checked = False
                main.txtGravity.Value = 1.25D
                main.txtServername.Text = "Tee server"
                main.radioOffline.Checked = True
                main.checkHighBandwidth.Checked = True
                Forms.EditServerInfo.txtServerInfo.Text = "Welcome" & vbCrLf & "have fun"
                AddVotes(main, "one", "two")
                Forms.addvoteForm.cmdOK.PerformClick()
                ' The dialog answer is set up before the click that uses the dialog, so the save
                ' goes to the temp file.
                AnswerFileDialog(main.SaveFileDialog1, file)
                main.cmdSave.PerformClick()
                ' The CRLF typed into the server info is stored in the Motd element as a literal
                ' backslash followed by n.
                Assert.Contains("<Motd>Welcome\nhave fun</Motd>", IO.File.ReadAllText(file))

                ' New resets every field first, so each value checked after opening must come from
                ' the file.
                main.cmdNew.PerformClick()
                AnswerFileDialog(main.OpenFileDialog1, file)
                main.cmdToolOpen.PerformClick()
                Assert.True(main.cmdTeeMoServer.Checked)
                Assert.Equal("teemo", main.txtGametype.Text)
                Assert.Equal("7", main.txtMaxEngineers.Text)
                Assert.False(main.checkUseSpy.Checked)
                ' checkUseMedic was never changed, so this shows that an untouched value also
                ' comes back.
                Assert.True(main.checkUseMedic.Checked)
                Assert.Equal("1.25", main.txtGravity.Text)
                Assert.Equal("Tee server", main.txtServername.Text)
                Assert.True(main.radioOffline.Checked)
                Assert.True(main.checkHighBandwidth.Checked)
                ' When loading, the stored \n turns back into CRLF in the server-info box.
                Assert.Equal("Welcome" & vbCrLf & "have fun", Forms.EditServerInfo.txtServerInfo.Text)
                Assert.Equal({"one", "two"}, Forms.addvoteForm.listVotes.Items.Cast(Of String)().ToArray())
                Assert.Equal("2 Votes", Forms.addvoteForm.Label1.Text)

                ' Opening the file again replaces the votes instead of adding them twice.
                AnswerFileDialog(main.OpenFileDialog1, file)
                ' cmdOpen loads too. A second load must replace the list, which still has exactly
                ' two entries.
                main.cmdOpen.PerformClick()
                Assert.Equal({"one", "two"}, Forms.addvoteForm.listVotes.Items.Cast(Of String)().ToArray())
                Assert.Equal("2 Votes", Forms.addvoteForm.Label1.Text)

                ' A file that is no settings file is refused, closed, and changes no field.
                IO.File.WriteAllText(file, "not a settings file")
                Dim caption As String = Nothing
                AnswerMessageBox(Sub(text) caption = text)
                AnswerFileDialog(main.OpenFileDialog1, file)
                main.cmdOpen.PerformClick()
                Assert.Equal("Error", caption)
                Assert.Equal("Tee server", main.txtServername.Text)
                IO.File.WriteAllText(file, "")
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub HighBandwidthOnlyForAnOfflineServer()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' High bandwidth starts disabled and is enabled only while Offline is chosen.
                Assert.False(main.checkHighBandwidth.Enabled)
                main.radioOffline.PerformClick()
                Assert.True(main.checkHighBandwidth.Enabled)
                main.radioOnline.PerformClick()
                Assert.False(main.checkHighBandwidth.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub KickVoteBantimeAndStartWeapons()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' Unticking kick vote disables the ban time and resets it from 30 to 5.
                main.txtVoteKickBantime.Value = 30
                main.CheckKickVote.Checked = False
                Assert.False(main.txtVoteKickBantime.Enabled)
                Assert.Equal("5", main.txtVoteKickBantime.Text)
                main.CheckKickVote.Checked = True
                Assert.True(main.txtVoteKickBantime.Enabled)

                ' Start weapons need weapons on and instagib off. If either condition fails, the
                ' gun choice stays disabled.
                main.checkWeapons.Checked = False
                Assert.False(main.checkStartGun.Enabled)
                main.checkInstagib.Checked = True
                main.checkWeapons.Checked = True
                Assert.False(main.checkStartGun.Enabled)
                main.checkInstagib.Checked = False
                Assert.True(main.checkStartGun.Enabled)
                Assert.True(main.checkStartGrenade.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TuningButtonResetsOnlyItsOwnValue()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' Instagib mode shows the Tuning page that this test uses.
                main.cmdInstagibServer.PerformClick()
                main.tabOne.SelectedTab = main.tabPageTuning
                main.txtGroundControlSpeed.Value = 1
                main.txtHookLength.Value = 1
                main.checkPlayerHooking.Checked = False
                ' Each reset button restores only its own field: ground control speed goes back to
                ' 10, while hook length stays 1 and player hooking stays off.
                main.cmdGroundControlSpeed.PerformClick()
                Assert.Equal(10D, main.txtGroundControlSpeed.Value)
                Assert.Equal(1D, main.txtHookLength.Value)
                Assert.False(main.checkPlayerHooking.Checked)

                ' The laser bounce cost field is on another inner tab, so that tab is selected
                ' first. Its reset takes 3 back to 0.
                main.TabControl1.SelectedTab = main.TabPage3
                Pump()
                main.txtLaserBouncCost.Value = 3
                main.cmdLaserBounceCost.PerformClick()
                Assert.Equal(0D, main.txtLaserBouncCost.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub ServerInfoTextIsKeptAndGoesIntoTheConfig()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' While open, the server-info window keeps the main form disabled, just as the
                ' vote window does.
                main.cmdShowServerInfo.PerformClick()
                Assert.True(Forms.EditServerInfo.Visible)
                Assert.False(main.Enabled)
                Forms.EditServerInfo.txtServerInfo.Text = "Hello" & vbLf & "world"
                Forms.EditServerInfo.cmdServerInfoEditOK.PerformClick()
                Assert.True(main.Enabled)
                Assert.False(Forms.EditServerInfo.Visible)
                ' DoSettings builds the config text. The LF typed in appears there as an escaped
                ' \n inside the quoted sv_motd value.
                Assert.Contains("sv_motd ""Hello\nworld""", main.DoSettings())
            End Sub)
    End Sub
End Class
