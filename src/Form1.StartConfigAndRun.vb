Imports System.IO
Imports System.Globalization
Imports System.Reflection

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Start"
    ''' <summary>
    ''' Prepares the folders and the settings file, applies the saved language, starts in normal
    ''' mode and fills the map lists.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets up the per-user Teeworlds folders and settings file on startup, then turns the
        ' form's fields into a server config and starts the game or server from the install
        ' folder. DoSettings calls ReadCommands to refresh objCommands, then writes fixed server
        ' variables, votes, tuning values and the options for the chosen server type. ConfigValue
        ' looks up each field by name with reflection, so every name in the lists must match a
        ' public instance field of cls_commands, ignoring case. cmdRunSrv_Click writes that text
        ' to tsc_server.cfg and passes it to the server.
        appdata = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Directory.CreateDirectory(appdata + "\Teeworlds\maps")
        Directory.CreateDirectory(appdata + "\Teeworlds\downloadedmaps")
        Directory.CreateDirectory(appdata + "\Teeworlds\lang")

        Settings = New cls_TSC_Settings
        ' Defaults are written only when no settings file exists yet, so an existing file is never
        ' overwritten at startup.
        If Not File.Exists(appdata + "\Teeworlds\TSC_Settings.xml") Then
            WriteToXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")
        End If
        LoadFromXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")

        ' Any language value other than "ger", including an empty one, selects English.
        If Settings.Language = "ger" Then
            cmdDeutsch_Click(Nothing, Nothing)
        Else
            cmdEnglish_Click(Nothing, Nothing)
        End If
        cmdNew_Click(Nothing, Nothing)
        Form3.refreshmaps()
    End Sub
#End Region

#Region "Helpers"
    ''' <summary>
    ''' 1 for a checked CheckBox or RadioButton, else 0.
    ''' </summary>
    Public Function CheckCheckboxen(ByVal box As Object) As Integer
        ' box is late bound, so any object with a Checked property works; one without it throws at
        ' run time.
        If box.Checked Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' Adds the name without extension of each matching file to a ListBox, ComboBox or ListView.
    ''' A folder that doesn't exist adds nothing.
    ''' </summary>
    Public Sub LoadFilesIntoComboBox(ByVal folder As String, ByVal pattern As String, ByVal list As Object)
        ' A missing folder is skipped quietly. Directory.GetFiles would throw
        ' DirectoryNotFoundException on it.
        If Not Directory.Exists(folder) Then Exit Sub
        For Each mapFile As String In Directory.GetFiles(folder, pattern)
            ' Items.Add is late bound, so list may be any control whose Items has an Add taking a
            ' String. "dm1.map" is added as "dm1".
            list.Items.Add(Path.GetFileNameWithoutExtension(mapFile))
        Next
    End Sub
#End Region

#Region "Server config"
    ' Game server variable = cls_commands field.
    Private Const ServerVariables As String = "sv_name=Servername password=Password sv_rcon_password=RconPassword " & _
        "sv_port=Port sv_external_port=ExPort bindaddr=BindAddres sv_register=Online sv_high_bandwidth=Highbandwidth " & _
        "sv_tournament_mode=Tournamentmode sv_powerups=Powerups sv_spamprotection=Spamrpotection sv_teamdamage=Teamdamage " & _
        "sv_vote_kick=Kickvote sv_vote_kick_bantime=KickVoteBantime sv_scorelimit=Scorelimit sv_timelimit=Timelimit " & _
        "sv_gametype=Gametype sv_warmup=Warmup sv_rounds_per_map=RoundPerMaps sv_spectator_slots=SpectatorSlots " & _
        "sv_max_clients=MaxClients sv_teambalance_time=Teambalancetime sv_motd=Motd sv_map=Map sv_maprotation=Maprotation"

    ' Tuning names; without the underscores each is the name of its cls_commands field.
    Private Const TuneVariables As String = "ground_control_speed ground_control_accel ground_friction " & _
        "ground_jump_impulse air_jump_impulse air_control_speed air_control_accel air_friction hook_length " & _
        "hook_fire_speed hook_drag_accel hook_drag_speed gravity velramp_start velramp_range velramp_curvature " & _
        "gun_curvature gun_speed gun_lifetime shotgun_curvature shotgun_speed shotgun_speeddiff shotgun_lifetime " & _
        "grenade_curvature grenade_speed grenade_lifetime laser_reach laser_bounce_delay laser_bounce_num " & _
        "laser_bounce_cost laser_damage player_collision player_hooking"

    ''' <summary>
    ''' The cls_commands fields on the page of a server type.
    ''' </summary>
    Private Function ModOptions(ByVal servertype As String) As String()
        ' Matching is exact and case-sensitive against the strings getServerType returns.
        Select Case servertype
            Case "instagib"
                Return Split("BroadcastKills InstagibBounceDmg InstagibDmg KillsSend LaserJumps KillingSpreeMessages SpawnProtection")
            Case "race"
                Return Split("Strip InfiniteAmmo Teleport TeleportGrenade TeleportKill RocketJumpDmg CheckpointSave IpScore " & _
                    "Regen PickupRespawn BoostMulti BoostPower JumperPower ReservedSlots ReservedSlotsPass RankSite")
            Case "teemo"
                Return Split("MaxEngineers MaxMedics MaxSpys MaxTurrets ShowMedic UseEngineer UseGeneral UseHooker UseMedic " & _
                    "UseSpy CanOverheat")
            Case "dummy drag"
                Return Split("SpeedUpMult SpeedUpAdd JumperAdd HammerPower NoHookTime Teleport2 DummyHook EndlessDrag")
            Case "zombie"
                Return Split("HumanLives")
            Case "catching"
                Return Split("StartGun StartShotgun StartLaser StartGrenade Regeneration SpeedUpMult2 SpeedUpAdd2 JumperAdd2 " & _
                    "GravityAdd NewRound NextVote TeleportNum InfiniteJump Jumpboost Jetpack SpawnPickups SpawnWeapons " & _
                    "SpecCatch RainbowAdmin RainbowAll RainbowTeam Strip2 DeathtileChangeTeam Weapons Selfdamage Teleport3 " & _
                    "ShowName Instagib Laserjumps2")
        End Select
        ' "normal" and any unmatched type get an empty array, so DoSettings adds no sv_ lines for
        ' them.
        Return New String() {}
    End Function

    ''' <summary>
    ''' The server config for what the form holds now: one "name value" command per line.
    ''' </summary>
    Public Function DoSettings() As String
        ReadCommands()
        Dim config As New System.Text.StringBuilder
        For Each variable As String In Split(ServerVariables)
            ' Split without a delimiter splits on spaces, so no entry may contain one.
            ' "sv_port=Port" gives the command name "sv_port" and the field "Port", written as
            ' "sv_port 8303" when Port holds 8303.
            config.AppendLine(Split(variable, "=")(0) & " " & ConfigValue(Split(variable, "=")(1)))
        Next
        For Each vote As String In objCommands.Votes
            ' Each vote's text goes after add_vote as it stands, with no quoting.
            config.AppendLine("add_vote " & vote)
        Next
        ' Tuning lines are written only while the Tuning tab is present in tabOne.
        If tabOne.TabPages.Contains(tabPageTuning) Then
            For Each tune As String In Split(TuneVariables)
                ' Removing underscores gives the field name: "hook_fire_speed" becomes
                ' "hookfirespeed", which the case-insensitive lookup matches to HookFireSpeed.
                config.AppendLine("tune " & tune & " " & ConfigValue(Replace(tune, "_", "")))
            Next
        End If
        ' ModOptions gets the same string that was saved, so each option becomes a lowercased sv_
        ' command, for example "HumanLives" becomes "sv_humanlives".
        For Each modOption As String In ModOptions(getServerType())
            config.AppendLine("sv_" & modOption.ToLower() & " " & ConfigValue(modOption))
        Next
        Return config.ToString()
    End Function

    ''' <summary>
    ''' A field of objCommands as the config writes it: text in double quotes, numbers with "."
    ''' as the decimal separator.
    ''' </summary>
    Private Function ConfigValue(ByVal field As String) As String
        ' The lookup ignores case. GetField returns Nothing for a name with no public instance
        ' field, and GetValue then throws.
        Dim value As Object = GetType(cls_commands).GetField(field, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(objCommands)
        ' An empty or Nothing string is written as "" so that the command still has a value. "My
        ' server" is written with its quotes.
        If value Is Nothing OrElse TypeOf value Is String Then Return """" & value & """"
        ' The invariant culture keeps "." as the decimal separator, so 0.5 is written as "0.5"
        ' even where the current culture would give "0,5".
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function
#End Region

#Region "Menus and buttons"
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdMapManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMapManager.Click
        Form3.Show()
    End Sub

    Private Sub cmdTeeworldsPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTeeworldsPath.Click
        ' Form5's OK and Cancel enable the main window again.
        Form5.txtTeeworldsPath.Text = Settings.TeeworldsPath
        Me.Enabled = False
        Form5.Show()
    End Sub

    ''' <summary>
    ''' This event also fires when the form is disabled, so the settings are reloaded only when it
    ''' becomes enabled again.
    ''' </summary>
    Private Sub Form1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Back from a window: Form5 may have saved a new install folder.
        If Me.Enabled Then Form5.LoadFromXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")
    End Sub

    Private Sub cmdShowServerInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowServerInfo.Click
        EditServerInfo.Location = Me.Location + tabOne.Location + GroupBox3.Location + cmdShowServerInfo.Location
        Me.Enabled = False
        OpenWindow(EditServerInfo)
    End Sub

    Private Sub cmdOpenDialogMaprotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenDialogMaprotation.Click
        ' Form4's Add and Cancel enable the main window again.
        Me.Enabled = False
        Form4.Show()
    End Sub

    Private Sub radioOnline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioOnline.CheckedChanged, radioOffline.CheckedChanged
        ' High Bandwidth is only for an offline server.
        checkHighBandwidth.Enabled = radioOffline.Checked
    End Sub

    Private Sub cmdTuning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmdGroundControlSpeed.Click, cmdGroundControlAccel.Click, cmdGroundFriction.Click, cmdGroundJumpImpulse.Click, _
        cmdAirControlSpeed.Click, cmdAirControlAccel.Click, cmdAirFriction.Click, cmdAirJumpImpulse.Click, _
        cmdVelrampStart.Click, cmdVelrampRange.Click, cmdVelrampCurvature.Click, cmdHookLength.Click, _
        cmdHookFireSpeed.Click, cmdHookDragAccel.Click, cmdHookDragSpeed.Click, cmdGravity.Click, _
        cmdGunCurvature.Click, cmdGunSpeed.Click, cmdGunLifetime.Click, cmdShotgunCurvature.Click, _
        cmdShotgunSpeed.Click, cmdShotgunSpeedDiff.Click, cmdShotgunLifetime.Click, cmdGrenadeCurvature.Click, _
        cmdGrenadeSpeed.Click, cmdGrenadeLifetime.Click, cmdLaserReach.Click, cmdLaserBounceDelay.Click, _
        cmdLaserBounceNum.Click, cmdLaserBounceCost.Click, cmdLaserDamage.Click
        resetTuning(sender)
    End Sub

    ''' <summary>
    ''' Sets a tuning value to its default: every value when button is Nothing, else only the value
    ''' beside that button.
    ''' </summary>
    Private Sub TuningDefault(ByVal button As Object, ByVal cmd As Button, ByVal box As NumericUpDown, ByVal value As Decimal)
        ' Reference comparison picks out the one button that was clicked. Passing Nothing resets
        ' every box that this is called with.
        If button Is Nothing OrElse button Is cmd Then box.Value = value
    End Sub
#End Region

#Region "Run"
    Private Sub cmdRunSrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunSrv.Click, cmdToolRunSrv.Click
        ' The server reads the generated config from a file in the install folder.
        File.WriteAllText(Path.Combine(Settings.TeeworldsPath, "tsc_server.cfg"), DoSettings())
        StartInInstallFolder("teeworlds_srv.exe", "-f tsc_server.cfg")
    End Sub

    Private Sub cmdRunTW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunTW.Click, cmdToolRunTW.Click
        StartInInstallFolder("teeworlds.exe", "")
    End Sub

    Private Sub StartInInstallFolder(ByVal program As String, ByVal arguments As String)
        ' The program path is built from the saved install folder. Process.Start throws if no file
        ' exists there.
        Dim start As New ProcessStartInfo(Path.Combine(Settings.TeeworldsPath, program), arguments)
        ' Using the install folder as the working directory lets the relative name tsc_server.cfg
        ' resolve to the file just written.
        start.WorkingDirectory = Settings.TeeworldsPath
        ' With shell execute off, the file is started directly as an executable.
        start.UseShellExecute = False
        Process.Start(start)
    End Sub
#End Region

End Class
