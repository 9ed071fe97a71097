' Drives the server-mode side of the settings form: opening a saved settings file, switching
' between game modes, and restoring default values. Opening reads an XML file into a fresh
' cls_commands, runs the click handler of the saved mode, and then copies each stored value into
' the form's controls. Each mode handler goes through KlickSrvBtn, which checks one mode button
' and resets the other modes' fields and all tuning values, then rebuilds the tab pages and the
' gametype list. Because switching modes resets fields, the loaded mode must be applied before the
' loaded values are written, or the defaults would overwrite them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing happens unless the dialog returns OK. The file's values then replace the whole form,
    ''' and the mode buttons, tab pages and gametype list follow the saved server type.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' A new instance is needed because LoadFromXmlFile builds its serializer from the
            ' runtime type of the object it is given, then replaces that object with the one read
            ' from the file.
            objCommands = New cls_commands
            ' A file that is no settings file is refused, and no field changes.
            Try
                LoadFromXmlFile(objCommands, OpenFileDialog1.FileName)
            Catch ex As InvalidOperationException
                ' XmlSerializer reports malformed or mismatched XML as InvalidOperationException.
                ' After that, objCommands keeps the empty instance created above, because the
                ' deserialized object is never assigned.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End Try
            ' The mode handler runs first because it resets the other modes' fields and every
            ' tuning value. The assignments below then overwrite those defaults with the file's
            ' values. A ServerType matching none of these seven strings runs no handler, so the
            ' tab pages and gametype list stay as they were.
            If objCommands.ServerType = "normal" Then
                cmdNormalServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "instagib" Then
                cmdInstagibServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "race" Then
                cmdRaceServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "teemo" Then
                cmdTeemoServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "dummy drag" Then
                cmdDummyDragServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "zombie" Then
                cmdZombieServer_Click(Nothing, Nothing)
            ElseIf objCommands.ServerType = "catching" Then
                cmdCatchingServer_Click(Nothing, Nothing)
            End If

            ' Online is compared as the string "1". Any other stored value selects the offline
            ' radio button.
            If objCommands.Online = "1" Then
                radioOnline.Checked = True
            Else : radioOffline.Checked = True
            End If
            ' Where a stored value differs from the control property's type, Option Strict Off
            ' lets it convert implicitly at run time.
            checkHighBandwidth.Checked = objCommands.Highbandwidth
            CheckTournamentMode.Checked = objCommands.Tournamentmode
            CheckPowerups.Checked = objCommands.Powerups
            CheckSpamprotection.Checked = objCommands.Spamrpotection
            checkTeamdamage.Checked = objCommands.Teamdamage
            txtVoteKickBantime.Text = objCommands.KickVoteBantime
            CheckKickVote.Checked = objCommands.Kickvote
            txtServername.Text = objCommands.Servername
            txtPassword.Text = objCommands.Password
            txtRconPassword.Text = objCommands.RconPassword
            txtScorelimit.Text = objCommands.Scorelimit
            txtTimelimit.Text = objCommands.Timelimit
            ' This replaces the default gametype that the mode handler set. For example, a
            ' catching server starts at "tcatch" and can come back as "catch" here.
            txtGametype.Text = objCommands.Gametype
            txtWarmup.Text = objCommands.Warmup
            txtRoundPerMap.Text = objCommands.RoundPerMaps
            txtSpectatorslots.Text = objCommands.SpectatorSlots
            txtClients.Text = objCommands.MaxClients
            txtTeambalancetime.Text = objCommands.Teambalancetime
            txtPort.Text = objCommands.Port
            txtExternelPort.Text = objCommands.ExPort
            txtBindAdress.Text = objCommands.BindAddres
            ' Motd keeps line breaks as the two characters backslash and n. They are turned back
            ' into CrLf for the multi-line text box on the EditServerInfo form.
            EditServerInfo.txtServerInfo.Text = Replace(objCommands.Motd, "\n", ControlChars.CrLf)
            txtMap.Text = objCommands.Map
            txtMaprotation.Text = objCommands.Maprotation
            Dim s As Integer
            ' The vote list is rebuilt from the file, not merged with the votes already shown.
            addvoteForm.listVotes.Items.Clear()
            ' The loop runs from 0 to Length - 1. An empty Votes array therefore adds nothing, and
            ' the label below reads "0 Votes".
            For s = 0 To objCommands.Votes.Length - 1
                addvoteForm.listVotes.Items.Add(objCommands.Votes(s))
            Next
            ' The list was emptied first, so the label counts the loaded votes.
            addvoteForm.Label1.Text = addvoteForm.listVotes.Items.Count & " Votes"
            txtGroundControlSpeed.Text = objCommands.GroundControlSpeed
            txtGroundControlAccel.Text = objCommands.GroundControlAccel
            txtGroundFriction.Text = objCommands.GroundFriction
            txtGroundJumpImpulse.Text = objCommands.GroundJumpImpulse
            txtAirControlSpeed.Text = objCommands.AirControlSpeed
            txtAirControlAccel.Text = objCommands.AirControlAccel
            txtAirFriction.Text = objCommands.AirFriction
            txtAirJumpImpulse.Text = objCommands.AirJumpImpulse
            txtVelrampStart.Text = objCommands.VelrampStart
            txtVelrampRange.Text = objCommands.VelrampRange
            txtVelrampCurvature.Text = objCommands.VelrampCurvature
            txtHookLength.Text = objCommands.HookLength
            txtHookFireSpeed.Text = objCommands.HookFireSpeed
            txtHookDragAccel.Text = objCommands.HookDragAccel
            txtHookDragSpeed.Text = objCommands.HookDragSpeed
            txtGravity.Text = objCommands.Gravity
            txtGunCurvature.Text = objCommands.GunCurvature
            txtGunSpeed.Text = objCommands.GunSpeed
            txtGunLifetime.Text = objCommands.GunLifetime
            txtShotgunCurvature.Text = objCommands.ShotgunCurvature
            txtShotgunSpeed.Text = objCommands.ShotgunSpeed
            txtShotgunSpeedDiff.Text = objCommands.ShotgunSpeedDiff
            txtShotgunLifetime.Text = objCommands.ShotgunLifetime
            txtGrenadeCurvature.Text = objCommands.GrenadeCurvature
            txtGrenadeSpeed.Text = objCommands.GrenadeSpeed
            txtGrenadeLifetime.Text = objCommands.GrenadeLifetime
            txtLaserReach.Text = objCommands.LaserReach
            txtLaserBounceDelay.Text = objCommands.LaserBounceDelay
            txtLaserBounceNum.Text = objCommands.LaserBounceNum
            txtLaserBouncCost.Text = objCommands.LaserBounceCost
            txtLaserDamage.Text = objCommands.LaserDamage
            ' From here on, the fields of every mode are filled, not only those of the loaded
            ' mode. A file therefore restores settings for modes other than the one it was saved
            ' in.
            checkBroadcastKills.Checked = objCommands.BroadcastKills
            checkInstaBounceDmg.Checked = objCommands.InstagibBounceDmg
            checkInstaDmg.Checked = objCommands.InstagibDmg
            CheckKillsSend.Checked = objCommands.KillsSend
            checkLaserjumps.Checked = objCommands.LaserJumps
            checkKillingSpree.Checked = objCommands.KillingSpreeMessages
            txtSpawnProtect.Text = objCommands.SpawnProtection
            checkStrip.Checked = objCommands.Strip
            checkInfiniteAmmo.Checked = objCommands.InfiniteAmmo
            checkTeleport.Checked = objCommands.Teleport
            checkTeleportGrenade.Checked = objCommands.TeleportGrenade
            checkTeleportKill.Checked = objCommands.TeleportKill
            checkRocketJumpDmg.Checked = objCommands.RocketJumpDmg
            checkCheckpointSave.Checked = objCommands.CheckpointSave
            checkIpScore.Checked = objCommands.IpScore
            checkPlayerHooking.Checked = objCommands.PlayerHooking
            checkPlayerCollision.Checked = objCommands.PlayerCollision
            txtRegen.Text = objCommands.Regen
            txtPickupRespawn.Text = objCommands.PickupRespawn
            txtBoostMulti.Text = objCommands.BoostMulti
            txtBoostPower.Text = objCommands.BoostPower
            txtJumperPower.Text = objCommands.JumperPower
            txtReservedSlots.Text = objCommands.ReservedSlots
            txtReservedSlotsPass.Text = objCommands.ReservedSlotsPass
            txtRankSite.Text = objCommands.RankSite
            txtMaxEngineers.Text = objCommands.MaxEngineers
            txtMaxMedics.Text = objCommands.MaxMedics
            txtMaxSpys.Text = objCommands.MaxSpys
            txtMaxTurrets.Text = objCommands.MaxTurrets
            checkUseEngineer.Checked = objCommands.UseEngineer
            checkUseGeneral.Checked = objCommands.UseGeneral
            checkUseHooker.Checked = objCommands.UseHooker
            checkUseMedic.Checked = objCommands.UseMedic
            checkUseSpy.Checked = objCommands.UseSpy
            checkCanOverheat.Checked = objCommands.CanOverheat
            txtSpeedUpMult.Text = objCommands.SpeedUpMult
            txtSpeedUpAdd.Text = objCommands.SpeedUpAdd
            txtJumperAdd.Text = objCommands.JumperAdd
            txtHammerPower.Text = objCommands.HammerPower
            txtNoHookTime.Text = objCommands.NoHookTime
            checkTeleport2.Checked = objCommands.Teleport2
            checkDummyHook.Checked = objCommands.DummyHook
            checkEndlessDrag.Checked = objCommands.EndlessDrag
            txtLives.Text = objCommands.HumanLives
            checkStartGun.Checked = objCommands.StartGun
            checkStartShotgun.Checked = objCommands.StartShotgun
            checkStartLaser.Checked = objCommands.StartLaser
            checkStartGrenade.Checked = objCommands.StartGrenade
            txtRegeneration.Text = objCommands.Regeneration
            txtSpeedUpMult2.Text = objCommands.SpeedUpMult2
            txtSpeedUpAdd2.Text = objCommands.SpeedUpAdd2
            txtJumperAdd2.Text = objCommands.JumperAdd2
            txtGravityAdd.Text = objCommands.GravityAdd
            txtNewRound.Text = objCommands.NewRound
            txtNextVote.Value = objCommands.NextVote
            txtTeleportNum.Value = objCommands.TeleportNum
            checkInfiniteJump.Checked = objCommands.InfiniteJump
            checkJumpboost.Checked = objCommands.Jumpboost
            checkJetpack.Checked = objCommands.Jetpack
            checkSpawnPickups.Checked = objCommands.SpawnPickups
            checkSpawnWeapons.Checked = objCommands.SpawnWeapons
            checkSpecCatch.Checked = objCommands.SpecCatch
            checkRainbowAdmin.Checked = objCommands.RainbowAdmin
            checkRainbowAll.Checked = objCommands.RainbowAll
            checkRainbowTeam.Checked = objCommands.RainbowTeam
            checkStrip2.Checked = objCommands.Strip2
            checkDeathtileChangeTeam.Checked = objCommands.DeathtileChangeTeam
            checkWeapons.Checked = objCommands.Weapons
            checkSelfdamage.Checked = objCommands.Selfdamage
            checkTeleport3.Checked = objCommands.Teleport3
            checkShowName.Checked = objCommands.ShowName
            checkInstagib.Checked = objCommands.Instagib
            checkLaserjumps2.Checked = objCommands.Laserjumps2
        End If
    End Sub

    ''' <summary>
    ''' The parameter is ByRef, so the caller's variable is replaced by the deserialized object
    ''' rather than filled in place. GetType is called on the argument, so the caller must pass an
    ''' instance, not Nothing.
    ''' </summary>
    Public Sub LoadFromXmlFile( _
        ByRef pv_objObject As Object, _
        ByVal pv_strFilePath As String)

        Dim l_objSerializer As New System.Xml.Serialization.XmlSerializer(pv_objObject.GetType())
        ' The file is opened read-only. A missing file throws here, and content that does not fit
        ' the type throws in Deserialize, after which the file is closed all the same.
        Dim l_objFileStream As New System.IO.FileStream( _
            pv_strFilePath, _
            IO.FileMode.Open, _
            IO.FileAccess.Read)

        Try
            ' The caller's variable is replaced only when Deserialize succeeds. If it throws, the
            ' variable keeps the instance that was passed in.
            pv_objObject = l_objSerializer.Deserialize( _
                l_objFileStream)
        Finally
            l_objFileStream.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Turns team-only and mode-specific controls on or off for the chosen gametype. It also shows
    ''' or hides the tuning page for a normal server.
    ''' </summary>
    Private Sub txtGametype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGametype.SelectedIndexChanged
        ' The listed gametypes, and any gametype while the catching server is selected, disable
        ' the team balance time and team damage fields.
        If txtGametype.Text = "dm" Or txtGametype.Text = "idm" Or txtGametype.Text = "mod" Or txtGametype.Text = "race" Or txtGametype.Text = "drag" Or txtGametype.Text = "zomb" Or cmdCatchingServer.Checked = True Then
            txtTeambalancetime.Enabled = False
            checkTeamdamage.Enabled = False
            ' Zombie fixes the client count at 16 and locks it, locks the score and time limits,
            ' and turns team damage back on. Every other gametype in this branch unlocks clients
            ' and both limits.
            If txtGametype.Text = "zomb" Then
                txtClients.Text = 16
                txtClients.Enabled = False
                checkTeamdamage.Enabled = True
                txtScorelimit.Enabled = False
                txtTimelimit.Enabled = False
            Else
                txtClients.Enabled = True
                txtScorelimit.Enabled = True
                txtTimelimit.Enabled = True
            End If
            ' "tcatch" is not among the names tested above, so it reaches this test only through
            ' the catching-server condition. For it, the deathtile team-change option is disabled.
            If txtGametype.Text = "tcatch" Then
                checkDeathtileChangeTeam.Enabled = False
            Else
                checkDeathtileChangeTeam.Enabled = True
            End If
        Else
            ' Gametypes such as tdm, ctf, itdm, ictf and teemo land here when no catching server
            ' is selected, and team balance and team damage become editable.
            txtTeambalancetime.Enabled = True
            checkTeamdamage.Enabled = True
        End If
        ' For a normal server, the tuning page appears only while "mod" is the gametype.
        If txtGametype.Text = "mod" Then
            tabOne.Controls.Add(tabPageTuning)
        Else

            ' The page is removed only for a normal server. The other modes keep the tuning page,
            ' which their own handlers add.
            If cmdNormalServer.Checked = True Then
                Try
                    tabOne.TabPages.Remove(tabPageTuning)
                Catch
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' The normal tab is selected first so that the selection stays on a page that is not removed.
    ''' Then each mode page and the tuning page are detached from the tab control.
    ''' </summary>
    Private Sub RemoveAllTabPages()
        tabOne.SelectedTab = TabPageNormal
        Try
            tabOne.TabPages.Remove(tabPageTuning)
            tabOne.TabPages.Remove(tabPageInsta)
            tabOne.TabPages.Remove(tabpageRace)
            tabOne.TabPages.Remove(tabpageTeemo)
            tabOne.TabPages.Remove(tabpageDummyDrag)
            tabOne.TabPages.Remove(tabpageZombie)
            tabOne.TabPages.Remove(tabpageCatching)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checks the button of the named mode and unchecks the rest. Every mode that is not chosen has
    ''' its fields reset, while the chosen mode keeps its values. For example, "race" leaves the
    ''' race fields alone but resets the instagib, teemo, dummy drag, zombie and catching fields.
    ''' Normal mode has no reset here, and an unknown name unchecks every button and resets every
    ''' mode.
    ''' </summary>
    Private Sub KlickSrvBtn(ByVal server As String)
        If server = "normal" Then
            cmdNormalServer.Checked = True
        Else
            cmdNormalServer.Checked = False
        End If
        If server = "instagib" Then
            cmdInstagibServer.Checked = True
        Else
            cmdInstagibServer.Checked = False
            resetInstagib()
        End If
        If server = "race" Then
            cmdRaceServer.Checked = True
        Else
            cmdRaceServer.Checked = False
            resetRace()
        End If
        If server = "teemo" Then
            cmdTeeMoServer.Checked = True
        Else
            cmdTeeMoServer.Checked = False
            resetTeemo()
        End If
        If server = "dummy drag" Then
            cmdDummyDragServer.Checked = True
        Else
            cmdDummyDragServer.Checked = False
            resetDummyDrag()
        End If
        If server = "zombie" Then
            cmdZombieServer.Checked = True
        Else
            cmdZombieServer.Checked = False
            resetZombie()
        End If
        If server = "catching" Then
            cmdCatchingServer.Checked = True
        Else
            cmdCatchingServer.Checked = False
            resetCatching()
        End If
        ' Tuning is reset on every mode switch, including a switch to the mode that is already
        ' selected. No button is passed, so every tuning value is reset.
        resetTuning()
    End Sub

    ''' <summary>
    ''' A normal server gets no mode page. Its gametype list includes "mod", which brings the tuning
    ''' page in through the gametype change handler.
    ''' </summary>
    Private Sub cmdNormalServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNormalServer.Click
        KlickSrvBtn("normal")
        RemoveAllTabPages()
        txtGametype.Items.Clear()
        txtGametype.Items.Add("dm")
        txtGametype.Items.Add("tdm")
        txtGametype.Items.Add("ctf")
        txtGametype.Items.Add("mod")
        txtGametype.Text = "dm"
    End Sub

    Private Sub cmdInstagibServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInstagibServer.Click
        KlickSrvBtn("instagib")
        RemoveAllTabPages()
        ' The mode page is added before the tuning page, so the tuning page follows it in the tab
        ' order.
        tabOne.Controls.Add(tabPageInsta)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("idm")
        txtGametype.Items.Add("itdm")
        txtGametype.Items.Add("ictf")
        txtGametype.Text = "idm"
    End Sub

    Private Sub cmdRaceServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRaceServer.Click
        KlickSrvBtn("race")
        RemoveAllTabPages()
        tabOne.Controls.Add(tabpageRace)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("race")
        txtGametype.Text = "race"
    End Sub

    Private Sub cmdTeemoServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeeMoServer.Click
        KlickSrvBtn("teemo")
        RemoveAllTabPages()
        tabOne.Controls.Add(tabpageTeemo)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("teemo")
        txtGametype.Text = "teemo"
    End Sub

    Private Sub cmdDummyDragServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDummyDragServer.Click
        KlickSrvBtn("dummy drag")
        RemoveAllTabPages()
        tabOne.Controls.Add(tabpageDummyDrag)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("drag")
        txtGametype.Text = "drag"
    End Sub

    Private Sub cmdZombieServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZombieServer.Click
        KlickSrvBtn("zombie")
        RemoveAllTabPages()
        tabOne.Controls.Add(tabpageZombie)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("zomb")
        txtGametype.Text = "zomb"
    End Sub

    Private Sub cmdCatchingServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCatchingServer.Click
        KlickSrvBtn("catching")
        RemoveAllTabPages()
        tabOne.Controls.Add(tabpageCatching)
        tabOne.Controls.Add(tabPageTuning)
        txtGametype.Items.Clear()
        txtGametype.Items.Add("catch")
        txtGametype.Items.Add("tcatch")
        ' A catching server offers both catch gametypes and starts on "tcatch", the team variant.
        txtGametype.Text = "tcatch"
    End Sub

    ''' <summary>
    ''' Restores defaults for every mode and all tuning values. resetNormal runs first; it selects
    ''' normal mode and rebuilds the tabs and gametype list itself, without going through
    ''' KlickSrvBtn.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        resetNormal()
        resetInstagib()
        resetRace()
        resetTuning()
        resetDummyDrag()
        resetTeemo()
        resetZombie()
        resetCatching()
    End Sub

    ''' <summary>
    ''' Resets the general server fields and sets the form to normal mode with "dm" as the gametype.
    ''' </summary>
    Private Sub resetNormal()
        radioOnline.Checked = True
        radioOffline.Checked = False
        checkHighBandwidth.Checked = False
        CheckTournamentMode.Checked = False
        CheckPowerups.Checked = True
        CheckSpamprotection.Checked = True
        checkTeamdamage.Checked = False
        ' Numbers assigned to Text properties rely on Option Strict Off to convert them to
        ' strings.
        txtVoteKickBantime.Text = 5
        CheckKickVote.Checked = True
        txtServername.Text = ""
        txtPassword.Text = ""
        txtRconPassword.Text = ""
        txtScorelimit.Text = "0"
        txtTimelimit.Text = "0"
        txtWarmup.Text = 0
        txtRoundPerMap.Text = 1
        txtSpectatorslots.Text = 0
        txtClients.Text = 12
        txtTeambalancetime.Text = 1
        txtPort.Text = 8303
        txtExternelPort.Text = ""
        txtBindAdress.Text = ""
        EditServerInfo.txtServerInfo.Text = ""
        txtMap.Text = ""
        txtMaprotation.Text = ""
        ' Both the vote entry box and the vote list on addvoteForm are cleared, and the label then
        ' reads "0 Votes".
        addvoteForm.txtVotes.Text = ""
        addvoteForm.listVotes.Items.Clear()
        addvoteForm.Label1.Text = addvoteForm.listVotes.Items.Count & " Votes"
        ' Each mode button is set directly here, normal on and every other mode off, matching what
        ' KlickSrvBtn("normal") would do to the buttons.
        cmdNormalServer.Checked = True
        cmdInstagibServer.Checked = False
        cmdRaceServer.Checked = False
        cmdTeeMoServer.Checked = False
        cmdDummyDragServer.Checked = False
        cmdZombieServer.Checked = False
        cmdCatchingServer.Checked = False
        RemoveAllTabPages()
        txtGametype.Items.Clear()
        txtGametype.Items.Add("dm")
        txtGametype.Items.Add("tdm")
        txtGametype.Items.Add("ctf")
        txtGametype.Items.Add("mod")
        txtGametype.Text = "dm"
    End Sub


    ''' <summary>
    ''' Without a button, every tuning value returns to its default. Each call pairs the reset
    ''' button beside a value with its text box and default.
    ''' </summary>
    Private Sub resetTuning(Optional ByVal button As Object = Nothing)
        ' Defaults are set as numbers, so they come out right whatever the decimal separator. With
        ' a button, only the value beside that button is reset.
        TuningDefault(button, cmdGroundControlSpeed, txtGroundControlSpeed, 10.00D)
        TuningDefault(button, cmdGroundControlAccel, txtGroundControlAccel, 2.00D)
        TuningDefault(button, cmdGroundFriction, txtGroundFriction, 0.50D)
        TuningDefault(button, cmdGroundJumpImpulse, txtGroundJumpImpulse, 13.20D)
        TuningDefault(button, cmdAirControlSpeed, txtAirControlSpeed, 5.00D)
        TuningDefault(button, cmdAirControlAccel, txtAirControlAccel, 1.50D)
        TuningDefault(button, cmdAirFriction, txtAirFriction, 0.95D)
        TuningDefault(button, cmdAirJumpImpulse, txtAirJumpImpulse, 12.0D)
        TuningDefault(button, cmdVelrampStart, txtVelrampStart, 550.00D)
        TuningDefault(button, cmdVelrampRange, txtVelrampRange, 2000.00D)
        TuningDefault(button, cmdVelrampCurvature, txtVelrampCurvature, 1.40D)
        TuningDefault(button, cmdHookLength, txtHookLength, 380.00D)
        TuningDefault(button, cmdHookFireSpeed, txtHookFireSpeed, 80.00D)
        TuningDefault(button, cmdHookDragAccel, txtHookDragAccel, 3.00D)
        TuningDefault(button, cmdHookDragSpeed, txtHookDragSpeed, 15.00D)
        TuningDefault(button, cmdGravity, txtGravity, 0.50D)
        ' The player hooking and collision checkboxes have no reset button of their own, so they
        ' are restored only on a full reset.
        If button Is Nothing Then
            checkPlayerHooking.Checked = True
            checkPlayerCollision.Checked = True
        End If
        TuningDefault(button, cmdGunCurvature, txtGunCurvature, 1.25D)
        TuningDefault(button, cmdGunSpeed, txtGunSpeed, 2200.00D)
        TuningDefault(button, cmdGunLifetime, txtGunLifetime, 2.00D)
        TuningDefault(button, cmdShotgunCurvature, txtShotgunCurvature, 1.25D)
        TuningDefault(button, cmdShotgunSpeed, txtShotgunSpeed, 2750.00D)
        TuningDefault(button, cmdShotgunSpeedDiff, txtShotgunSpeedDiff, 0.80D)
        TuningDefault(button, cmdShotgunLifetime, txtShotgunLifetime, 0.20D)
        TuningDefault(button, cmdGrenadeCurvature, txtGrenadeCurvature, 7.00D)
        TuningDefault(button, cmdGrenadeSpeed, txtGrenadeSpeed, 1000.0D)
        TuningDefault(button, cmdGrenadeLifetime, txtGrenadeLifetime, 2.00D)
        TuningDefault(button, cmdLaserReach, txtLaserReach, 800.00D)
        TuningDefault(button, cmdLaserBounceDelay, txtLaserBounceDelay, 150.00D)
        TuningDefault(button, cmdLaserBounceNum, txtLaserBounceNum, 1.00D)
        TuningDefault(button, cmdLaserBounceCost, txtLaserBouncCost, 0.00D)
        TuningDefault(button, cmdLaserDamage, txtLaserDamage, 5.00D)
    End Sub
    ''' <summary>
    ''' Called by KlickSrvBtn whenever a mode other than instagib is chosen, and by the New button.
    ''' </summary>
    Private Sub resetInstagib()
        checkBroadcastKills.Checked = False
        checkInstaBounceDmg.Checked = True
        checkInstaDmg.Checked = True
        CheckKillsSend.Checked = False
        checkLaserjumps.Checked = True
        checkKillingSpree.Checked = False
        txtSpawnProtect.Text = "0"
    End Sub

    ''' <summary>
    ''' Restores race defaults; the rank site field starts as "none".
    ''' </summary>
    Private Sub resetRace()
        checkStrip.Checked = False
        checkInfiniteAmmo.Checked = False
        checkTeleport.Checked = False
        checkTeleportGrenade.Checked = False
        checkTeleportKill.Checked = False
        checkRocketJumpDmg.Checked = True
        checkCheckpointSave.Checked = False
        checkIpScore.Checked = True
        txtRegen.Text = "0"
        txtPickupRespawn.Text = "1"
        txtBoostMulti.Text = "10"
        txtBoostPower.Text = "0"
        txtJumperPower.Text = "0"
        txtReservedSlots.Text = "0"
        txtReservedSlotsPass.Text = ""
        txtRankSite.Text = "none"
    End Sub

    ''' <summary>
    ''' Restores teemo defaults: class limits of 4 engineers, 2 medics, 1 spy and 2 turrets, with
    ''' every class and overheating enabled.
    ''' </summary>
    Private Sub resetTeemo()
        txtMaxEngineers.Text = "4"
        txtMaxMedics.Text = "2"
        txtMaxSpys.Text = "1"
        txtMaxTurrets.Text = "2"
        checkShowMedic.Checked = True
        checkUseEngineer.Checked = True
        checkUseGeneral.Checked = True
        checkUseHooker.Checked = True
        checkUseMedic.Checked = True
        checkUseSpy.Checked = True
        checkCanOverheat.Checked = True
    End Sub

    ''' <summary>
    ''' Restores dummy drag defaults; both teleport and dummy hook are on, and endless drag is off.
    ''' </summary>
    Private Sub resetDummyDrag()
        txtSpeedUpMult.Text = "10"
        txtSpeedUpAdd.Text = "0"
        txtJumperAdd.Text = "0"
        txtHammerPower.Text = "10"
        txtNoHookTime.Text = "10"
        checkTeleport2.Checked = True
        checkDummyHook.Checked = True
        checkEndlessDrag.Checked = False
    End Sub

    ''' <summary>
    ''' Zombie mode has one field of its own, the number of human lives, which defaults to 10.
    ''' </summary>
    Private Sub resetZombie()
        txtLives.Text = "10"
    End Sub


End Class
