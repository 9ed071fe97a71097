' Saves every setting on the form to an XML file the user picks. Clicking Save shows the dialog,
' then ReadCommands rebuilds the shared objCommands field from the controls, and WriteToXmlFile
' serializes that object to the chosen path. Text boxes that hold numbers are converted with CInt
' or CDbl, and a few controls are read through their Value instead of their Text. Multi-line
' server info is stored on one line, with each line break written as the two characters \n.
' getServerType maps the selected server-type button to the string saved with the rest of the
' settings.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Save Dialog"


    ''' <summary>
    ''' Nothing is read or written unless the dialog returns OK, so cancelling leaves objCommands as
    ''' it was before the click.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The order matters: WriteToXmlFile serializes whatever objCommands holds at the
            ' moment, so writing before this call would save the object from an earlier read.
            ReadCommands()
            ' The file is opened only here, after every field has been read. If any CInt or CDbl
            ' in ReadCommands throws, no file is created and an existing file is left untouched.
            WriteToXmlFile(objCommands, SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Reads every field of the form into objCommands. Save writes the result to a file and
    ''' DoSettings turns it into the server config.
    ''' </summary>
    Private Sub ReadCommands()
            ' A new cls_commands is built on every read, so no value from an earlier save carries
            ' into this file.
            objCommands = New cls_commands
            'Server settings
            objCommands.ServerType = getServerType()
            objCommands.Online = CheckCheckboxen(radioOnline)
            objCommands.Highbandwidth = CheckCheckboxen(checkHighBandwidth)
            objCommands.Tournamentmode = CheckCheckboxen(CheckTournamentMode)
            objCommands.Powerups = CheckCheckboxen(CheckPowerups)
            objCommands.Spamrpotection = CheckCheckboxen(CheckSpamprotection)
            objCommands.Teamdamage = CheckCheckboxen(checkTeamdamage)
            ' CInt on text rounds half to even and follows the current culture, so "2.5" becomes 2
            ' and "3.5" becomes 4, while an empty or non-numeric box throws before any file is
            ' opened.
            objCommands.KickVoteBantime = CInt(txtVoteKickBantime.Text)
            objCommands.Kickvote = CheckCheckboxen(CheckKickVote)
            ' Free-text fields are copied exactly as typed, with no trimming or checks, so an
            ' empty password box is saved as an empty string.
            objCommands.Servername = txtServername.Text
            objCommands.Password = txtPassword.Text
            objCommands.RconPassword = txtRconPassword.Text
            objCommands.Scorelimit = CInt(txtScorelimit.Text)
            objCommands.Timelimit = CInt(txtTimelimit.Text)
            objCommands.Gametype = txtGametype.Text
            objCommands.Warmup = CInt(txtWarmup.Text)
            objCommands.RoundPerMaps = CInt(txtRoundPerMap.Text)
            objCommands.SpectatorSlots = CInt(txtSpectatorslots.Text)
            objCommands.MaxClients = CInt(txtClients.Text)
            objCommands.Teambalancetime = CInt(txtTeambalancetime.Text)

            'Binding settings
            objCommands.Port = CInt(txtPort.Text)
            ' The external port is kept as text and never converted, so unlike Port a non-numeric
            ' value here does not stop the save.
            objCommands.ExPort = txtExternelPort.Text
            objCommands.BindAddres = txtBindAdress.Text
            'Server Info 
            objCommands.Motd = Replace(Replace(EditServerInfo.txtServerInfo.Text, vbNewLine, "\n"), vbLf, "\n")

            'Maps
            objCommands.Map = txtMap.Text
            objCommands.Maprotation = txtMaprotation.Text

            'Votemanagement
            Dim count As Integer = addvoteForm.listVotes.Items.Count
            ' Only slots 0 to count-1 are filled; with three votes in the list, indexes 0, 1 and 2
            ' are set, and with an empty list the loop body never runs.
            For i As Integer = 0 To count - 1
                objCommands.Votes(i) = CStr(addvoteForm.listVotes.Items(i))
            Next
            'Tuning settings
            objCommands.GroundControlSpeed = CDbl(txtGroundControlSpeed.Text)
            ' CDbl parses with the current culture's decimal separator, so the same typed value
            ' can read differently on machines with different regional settings.
            objCommands.GroundControlAccel = CDbl(txtGroundControlAccel.Text)
            objCommands.GroundFriction = CDbl(txtGroundFriction.Text)
            objCommands.GroundJumpImpulse = CDbl(txtGroundJumpImpulse.Text)
            objCommands.AirControlSpeed = CDbl(txtAirControlSpeed.Text)
            objCommands.AirControlAccel = CDbl(txtAirControlAccel.Text)
            objCommands.AirFriction = CDbl(txtAirFriction.Text)
            objCommands.AirJumpImpulse = CDbl(txtAirJumpImpulse.Text)
            objCommands.VelrampStart = CDbl(txtVelrampStart.Text)
            objCommands.VelrampRange = CDbl(txtVelrampRange.Text)
            objCommands.VelrampCurvature = CDbl(txtVelrampCurvature.Text)
            objCommands.HookLength = CDbl(txtHookLength.Text)
            objCommands.HookFireSpeed = CDbl(txtHookFireSpeed.Text)
            objCommands.HookDragAccel = CDbl(txtHookDragAccel.Text)
            objCommands.HookDragSpeed = CDbl(txtHookDragSpeed.Text)
            objCommands.Gravity = CDbl(txtGravity.Text)
            objCommands.GunCurvature = CDbl(txtGunCurvature.Text)
            objCommands.GunSpeed = CDbl(txtGunSpeed.Text)
            objCommands.GunLifetime = CDbl(txtGunLifetime.Text)
            objCommands.ShotgunCurvature = CDbl(txtShotgunCurvature.Text)
            objCommands.ShotgunSpeed = CDbl(txtShotgunSpeed.Text)
            objCommands.ShotgunSpeedDiff = CDbl(txtShotgunSpeedDiff.Text)
            objCommands.ShotgunLifetime = CDbl(txtShotgunLifetime.Text)
            objCommands.GrenadeCurvature = CDbl(txtGrenadeCurvature.Text)
            objCommands.GrenadeSpeed = CDbl(txtGrenadeSpeed.Text)
            objCommands.GrenadeLifetime = CDbl(txtGrenadeLifetime.Text)
            objCommands.LaserReach = CDbl(txtLaserReach.Text)
            objCommands.LaserBounceDelay = CDbl(txtLaserBounceDelay.Text)
            objCommands.LaserBounceNum = CDbl(txtLaserBounceNum.Text)
            objCommands.LaserBounceCost = CDbl(txtLaserBouncCost.Text)
            objCommands.LaserDamage = CDbl(txtLaserDamage.Text)

            'Teemo Settings
            objCommands.BroadcastKills = CheckCheckboxen(checkBroadcastKills)
            objCommands.InstagibBounceDmg = CheckCheckboxen(checkInstaBounceDmg)
            objCommands.InstagibDmg = CheckCheckboxen(checkInstaDmg)
            objCommands.KillsSend = CheckCheckboxen(CheckKillsSend)
            objCommands.LaserJumps = CheckCheckboxen(checkLaserjumps)
            objCommands.KillingSpreeMessages = CheckCheckboxen(checkKillingSpree)
            ' Spawn protection is a whole number, so it follows the same rounding and failure
            ' rules as the other CInt fields.
            objCommands.SpawnProtection = CInt(txtSpawnProtect.Text)

            'Zombie Settings
            objCommands.Strip = CheckCheckboxen(checkStrip)
            'Instagib Settings
            objCommands.InfiniteAmmo = CheckCheckboxen(checkInfiniteAmmo)
            objCommands.Teleport = CheckCheckboxen(checkTeleport)
            objCommands.TeleportGrenade = CheckCheckboxen(checkTeleportGrenade)
            objCommands.TeleportKill = CheckCheckboxen(checkTeleportKill)
            objCommands.RocketJumpDmg = CheckCheckboxen(checkRocketJumpDmg)

            'Race Settings
            objCommands.CheckpointSave = CheckCheckboxen(checkCheckpointSave)
            objCommands.IpScore = CheckCheckboxen(checkIpScore)

            'TeeMo settings   
            objCommands.PlayerHooking = CheckCheckboxen(checkPlayerHooking)
            objCommands.PlayerCollision = CheckCheckboxen(checkPlayerCollision)
            objCommands.Regen = CInt(txtRegen.Text)
            objCommands.PickupRespawn = CInt(txtPickupRespawn.Text)
            objCommands.BoostMulti = CInt(txtBoostMulti.Text)
            objCommands.BoostPower = CInt(txtBoostPower.Text)
            objCommands.JumperPower = CInt(txtJumperPower.Text)

            'ReservedSlots
            objCommands.ReservedSlots = CInt(txtReservedSlots.Text)
            objCommands.ReservedSlotsPass = txtReservedSlotsPass.Text
            'Rank Management
            objCommands.RankSite = txtRankSite.Text
            'Server Limits
            objCommands.MaxEngineers = CInt(txtMaxEngineers.Text)
            objCommands.MaxMedics = CInt(txtMaxMedics.Text)
            objCommands.MaxSpys = CInt(txtMaxSpys.Text)
            objCommands.MaxTurrets = CInt(txtMaxTurrets.Text)
            'Classes
            objCommands.ShowMedic = CheckCheckboxen(checkShowMedic)
            objCommands.UseEngineer = CheckCheckboxen(checkUseEngineer)
            objCommands.UseGeneral = CheckCheckboxen(checkUseGeneral)
            objCommands.UseHooker = CheckCheckboxen(checkUseHooker)
            objCommands.UseMedic = CheckCheckboxen(checkUseMedic)
            objCommands.UseSpy = CheckCheckboxen(checkUseSpy)
            objCommands.CanOverheat = CheckCheckboxen(checkCanOverheat)
            objCommands.SpeedUpMult = CInt(txtSpeedUpMult.Text)
            objCommands.SpeedUpAdd = CInt(txtSpeedUpAdd.Text)
            objCommands.JumperAdd = CInt(txtJumperAdd.Text)
            objCommands.HammerPower = CInt(txtHammerPower.Text)
            objCommands.NoHookTime = CInt(txtNoHookTime.Text)
            objCommands.Teleport2 = CheckCheckboxen(checkTeleport2)
            objCommands.DummyHook = CheckCheckboxen(checkDummyHook)
            objCommands.EndlessDrag = CheckCheckboxen(checkEndlessDrag)
            objCommands.HumanLives = CInt(txtLives.Text)
            objCommands.StartGun = CheckCheckboxen(checkStartGun)
            objCommands.StartShotgun = CheckCheckboxen(checkStartShotgun)
            objCommands.StartLaser = CheckCheckboxen(checkStartLaser)
            objCommands.StartGrenade = CheckCheckboxen(checkStartGrenade)
            ' These controls are read through Value, not Text, so the conversion starts from the
            ' control's numeric value and CInt rounds half to even, turning 2.5 into 2 and 3.5
            ' into 4.
            objCommands.Regeneration = CInt(txtRegeneration.Value)
            objCommands.SpeedUpMult2 = CInt(txtSpeedUpMult2.Value)
            objCommands.SpeedUpAdd2 = CInt(txtSpeedUpAdd2.Value)
            objCommands.JumperAdd2 = CInt(txtJumperAdd2.Value)
            objCommands.GravityAdd = CInt(txtGravityAdd.Value)

            objCommands.NewRound = CInt(txtNewRound.Value)
            objCommands.NextVote = CInt(txtNextVote.Value)
            objCommands.TeleportNum = CInt(txtTeleportNum.Value)
            objCommands.InfiniteJump = CheckCheckboxen(checkInfiniteJump)
            objCommands.Jumpboost = CheckCheckboxen(checkJumpboost)
            objCommands.Jetpack = CheckCheckboxen(checkJetpack)

            objCommands.SpawnPickups = CheckCheckboxen(checkSpawnPickups)
            objCommands.SpawnWeapons = CheckCheckboxen(checkSpawnWeapons)
            objCommands.SpecCatch = CheckCheckboxen(checkSpecCatch)


            objCommands.RainbowAdmin = CheckCheckboxen(checkRainbowAdmin)
            objCommands.RainbowAll = CheckCheckboxen(checkRainbowAll)
            objCommands.RainbowTeam = CheckCheckboxen(checkRainbowTeam)
            objCommands.Strip2 = CheckCheckboxen(checkStrip2)
            objCommands.DeathtileChangeTeam = CheckCheckboxen(checkDeathtileChangeTeam)

            objCommands.Weapons = CheckCheckboxen(checkWeapons)
            objCommands.Selfdamage = CheckCheckboxen(checkSelfdamage)
            objCommands.Teleport3 = CheckCheckboxen(checkTeleport3)
            objCommands.ShowName = CheckCheckboxen(checkShowName)
            objCommands.Instagib = CheckCheckboxen(checkInstagib)
            ' A new form setting reaches the file only if it is assigned in this method, because
            ' any property not set here keeps the value a new cls_commands starts with.
            objCommands.Laserjumps2 = CheckCheckboxen(checkLaserjumps2)
    End Sub
    'Write commands Object to XML
    Public Sub WriteToXmlFile(ByVal pv_objObject As Object, ByVal pv_strFilePath As String)
        ' The serializer is built from the runtime type of the argument, so the XML layout follows
        ' whichever class is actually passed in, here cls_commands.
        Dim objStreamWriter As New System.Xml.Serialization.XmlSerializer(pv_objObject.GetType)
        ' FileMode.Create makes a new file or cuts an existing one to zero length, so a successful
        ' save always replaces the old contents completely.
        Dim objfilestream As New System.IO.FileStream(pv_strFilePath, System.IO.FileMode.Create)
        objStreamWriter.Serialize(objfilestream, pv_objObject)
        ' Closing the stream flushes the serialized bytes to disk; until then part of the XML may
        ' still be buffered.
        objfilestream.Close()
    End Sub
    ''' <summary>
    ''' Having no As clause, the function returns Object, but every path returns one of the seven
    ''' strings below.
    ''' </summary>
    Public Function getServerType()
        ' "normal" is the fallback, so when no server-type button is checked the file still
        ' records a normal server.
        Dim servertype As String = "normal"
        ' The buttons are tested in this fixed order and the first checked one wins, so if two
        ' were somehow checked, the earlier one in the chain decides.
        If cmdNormalServer.Checked Then
            servertype = "normal"
        ElseIf cmdInstagibServer.Checked Then
            servertype = "instagib"
        ElseIf cmdRaceServer.Checked Then
            servertype = "race"
        ElseIf cmdTeeMoServer.Checked Then
            servertype = "teemo"
        ElseIf cmdDummyDragServer.Checked Then
            servertype = "dummy drag"
        ElseIf cmdZombieServer.Checked Then
            servertype = "zombie"
        ElseIf cmdCatchingServer.Checked Then
            servertype = "catching"
        End If
        ' The returned string is stored unchanged as ServerType, so any change to these spellings
        ' changes what the saved file contains.
        Return servertype
    End Function
#End Region


End Class
