Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNew = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdExit = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdServerType = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNormalServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdInstagibServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdRaceServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdTeeMoServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdDummyDragServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdZombieServer = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdCatchingServer = New System.Windows.Forms.ToolStripMenuItem
        Me.RunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdRunSrv = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdRunTW = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdMapManager = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdCode = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdLanguage = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdEnglish = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdDeutsch = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdTeeworldsPath = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.tabOne = New System.Windows.Forms.TabControl
        Me.TabPageNormal = New System.Windows.Forms.TabPage
        Me.txtBindAdress = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtExternelPort = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.checkHighBandwidth = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdShowAddvote = New System.Windows.Forms.Button
        Me.cmdShowServerInfo = New System.Windows.Forms.Button
        Me.txtVoteKickBantime = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.CheckKickVote = New System.Windows.Forms.CheckBox
        Me.CheckSpamprotection = New System.Windows.Forms.CheckBox
        Me.CheckTournamentMode = New System.Windows.Forms.CheckBox
        Me.CheckPowerups = New System.Windows.Forms.CheckBox
        Me.checkTeamdamage = New System.Windows.Forms.CheckBox
        Me.cmdOpenDialogMaprotation = New System.Windows.Forms.Button
        Me.txtMaprotation = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtMap = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTeambalancetime = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtClients = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSpectatorslots = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtRoundPerMap = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWarmup = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtGametype = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTimelimit = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtScorelimit = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRconPassword = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtServername = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radioOffline = New System.Windows.Forms.RadioButton
        Me.radioOnline = New System.Windows.Forms.RadioButton
        Me.tabPageInsta = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.checkBroadcastKills = New System.Windows.Forms.CheckBox
        Me.txtSpawnProtect = New System.Windows.Forms.NumericUpDown
        Me.checkInstaBounceDmg = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.checkInstaDmg = New System.Windows.Forms.CheckBox
        Me.checkKillingSpree = New System.Windows.Forms.CheckBox
        Me.CheckKillsSend = New System.Windows.Forms.CheckBox
        Me.checkLaserjumps = New System.Windows.Forms.CheckBox
        Me.tabpageRace = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtRankSite = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtReservedSlotsPass = New System.Windows.Forms.TextBox
        Me.txtReservedSlots = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtJumperPower = New System.Windows.Forms.NumericUpDown
        Me.txtBoostPower = New System.Windows.Forms.NumericUpDown
        Me.txtBoostMulti = New System.Windows.Forms.NumericUpDown
        Me.txtPickupRespawn = New System.Windows.Forms.NumericUpDown
        Me.txtRegen = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.checkStrip = New System.Windows.Forms.CheckBox
        Me.checkInfiniteAmmo = New System.Windows.Forms.CheckBox
        Me.checkTeleport = New System.Windows.Forms.CheckBox
        Me.checkIpScore = New System.Windows.Forms.CheckBox
        Me.checkTeleportGrenade = New System.Windows.Forms.CheckBox
        Me.checkCheckpointSave = New System.Windows.Forms.CheckBox
        Me.checkTeleportKill = New System.Windows.Forms.CheckBox
        Me.checkRocketJumpDmg = New System.Windows.Forms.CheckBox
        Me.tabPageTuning = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.checkPlayerCollision = New System.Windows.Forms.CheckBox
        Me.checkPlayerHooking = New System.Windows.Forms.CheckBox
        Me.cmdVelrampStart = New System.Windows.Forms.Button
        Me.txtVelrampStart = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmdVelrampRange = New System.Windows.Forms.Button
        Me.txtVelrampRange = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.cmdGravity = New System.Windows.Forms.Button
        Me.txtGravity = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.cmdHookDragSpeed = New System.Windows.Forms.Button
        Me.txtHookDragSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmdAirJumpImpulse = New System.Windows.Forms.Button
        Me.txtAirJumpImpulse = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmdAirFriction = New System.Windows.Forms.Button
        Me.txtAirFriction = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.cmdAirControlAccel = New System.Windows.Forms.Button
        Me.txtAirControlAccel = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.cmdAirControlSpeed = New System.Windows.Forms.Button
        Me.txtAirControlSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmdHookDragAccel = New System.Windows.Forms.Button
        Me.txtHookDragAccel = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmdHookFireSpeed = New System.Windows.Forms.Button
        Me.txtHookFireSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmdHookLength = New System.Windows.Forms.Button
        Me.txtHookLength = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmdVelrampCurvature = New System.Windows.Forms.Button
        Me.txtVelrampCurvature = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdGroundJumpImpulse = New System.Windows.Forms.Button
        Me.txtGroundJumpImpulse = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmdGroundFriction = New System.Windows.Forms.Button
        Me.txtGroundFriction = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdGroundControlAccel = New System.Windows.Forms.Button
        Me.txtGroundControlAccel = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmdGroundControlSpeed = New System.Windows.Forms.Button
        Me.txtGroundControlSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cmdShotgunSpeed = New System.Windows.Forms.Button
        Me.txtShotgunSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtLaserReach = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtGrenadeLifetime = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtGrenadeSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtGrenadeCurvature = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtShotgunLifetime = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtShotgunSpeedDiff = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtLaserDamage = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtShotgunCurvature = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtLaserBouncCost = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtGunLifetime = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtLaserBounceNum = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtGunSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtLaserBounceDelay = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtGunCurvature = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmdLaserReach = New System.Windows.Forms.Button
        Me.cmdGrenadeLifetime = New System.Windows.Forms.Button
        Me.cmdGrenadeSpeed = New System.Windows.Forms.Button
        Me.cmdGrenadeCurvature = New System.Windows.Forms.Button
        Me.cmdShotgunLifetime = New System.Windows.Forms.Button
        Me.cmdShotgunSpeedDiff = New System.Windows.Forms.Button
        Me.cmdLaserDamage = New System.Windows.Forms.Button
        Me.cmdShotgunCurvature = New System.Windows.Forms.Button
        Me.cmdLaserBounceCost = New System.Windows.Forms.Button
        Me.cmdGunLifetime = New System.Windows.Forms.Button
        Me.cmdLaserBounceNum = New System.Windows.Forms.Button
        Me.cmdGunSpeed = New System.Windows.Forms.Button
        Me.cmdLaserBounceDelay = New System.Windows.Forms.Button
        Me.cmdGunCurvature = New System.Windows.Forms.Button
        Me.tabpageTeemo = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.checkShowMedic = New System.Windows.Forms.CheckBox
        Me.checkUseGeneral = New System.Windows.Forms.CheckBox
        Me.checkUseEngineer = New System.Windows.Forms.CheckBox
        Me.checkUseHooker = New System.Windows.Forms.CheckBox
        Me.checkCanOverheat = New System.Windows.Forms.CheckBox
        Me.checkUseMedic = New System.Windows.Forms.CheckBox
        Me.checkUseSpy = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtMaxEngineers = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtMaxSpys = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtMaxMedics = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtMaxTurrets = New System.Windows.Forms.NumericUpDown
        Me.tabpageDummyDrag = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtNoHookTime = New System.Windows.Forms.NumericUpDown
        Me.checkEndlessDrag = New System.Windows.Forms.CheckBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.checkDummyHook = New System.Windows.Forms.CheckBox
        Me.txtHammerPower = New System.Windows.Forms.NumericUpDown
        Me.checkTeleport2 = New System.Windows.Forms.CheckBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtJumperAdd = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtSpeedUpAdd = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtSpeedUpMult = New System.Windows.Forms.NumericUpDown
        Me.tabpageZombie = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtLives = New System.Windows.Forms.NumericUpDown
        Me.tabpageCatching = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.checkDeathtileChangeTeam = New System.Windows.Forms.CheckBox
        Me.checkStrip2 = New System.Windows.Forms.CheckBox
        Me.checkLaserjumps2 = New System.Windows.Forms.CheckBox
        Me.checkRainbowAll = New System.Windows.Forms.CheckBox
        Me.checkRainbowTeam = New System.Windows.Forms.CheckBox
        Me.checkRainbowAdmin = New System.Windows.Forms.CheckBox
        Me.checkInstagib = New System.Windows.Forms.CheckBox
        Me.checkSpawnWeapons = New System.Windows.Forms.CheckBox
        Me.checkSpawnPickups = New System.Windows.Forms.CheckBox
        Me.checkTeleport3 = New System.Windows.Forms.CheckBox
        Me.checkSpecCatch = New System.Windows.Forms.CheckBox
        Me.checkSelfdamage = New System.Windows.Forms.CheckBox
        Me.checkWeapons = New System.Windows.Forms.CheckBox
        Me.checkShowName = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtTeleportNum = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtNewRound = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtGravityAdd = New System.Windows.Forms.NumericUpDown
        Me.txtRegeneration = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtNextVote = New System.Windows.Forms.NumericUpDown
        Me.txtJumperAdd2 = New System.Windows.Forms.NumericUpDown
        Me.txtSpeedUpMult2 = New System.Windows.Forms.NumericUpDown
        Me.txtSpeedUpAdd2 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.checkJetpack = New System.Windows.Forms.CheckBox
        Me.checkJumpboost = New System.Windows.Forms.CheckBox
        Me.checkInfiniteJump = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.checkStartGrenade = New System.Windows.Forms.CheckBox
        Me.checkStartLaser = New System.Windows.Forms.CheckBox
        Me.checkStartGun = New System.Windows.Forms.CheckBox
        Me.checkStartShotgun = New System.Windows.Forms.CheckBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cmdToolNew = New System.Windows.Forms.ToolStripButton
        Me.cmdToolOpen = New System.Windows.Forms.ToolStripButton
        Me.cmdToolSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdToolRunSrv = New System.Windows.Forms.ToolStripButton
        Me.cmdToolRunTW = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.tabOne.SuspendLayout()
        Me.TabPageNormal.SuspendLayout()
        CType(Me.txtPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtVoteKickBantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeambalancetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpectatorslots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundPerMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarmup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtTimelimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScorelimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabPageInsta.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtSpawnProtect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpageRace.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.txtReservedSlots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumperPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoostPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoostMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPickupRespawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.tabPageTuning.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.txtVelrampStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelrampRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGravity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHookDragSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAirJumpImpulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAirFriction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAirControlAccel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAirControlSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHookDragAccel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHookFireSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHookLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelrampCurvature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroundJumpImpulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroundFriction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroundControlAccel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroundControlSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.txtShotgunSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLaserReach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrenadeLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrenadeSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrenadeCurvature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotgunLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotgunSpeedDiff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLaserDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotgunCurvature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLaserBouncCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGunLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLaserBounceNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGunSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLaserBounceDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGunCurvature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpageTeemo.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.txtMaxEngineers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxSpys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxMedics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxTurrets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpageDummyDrag.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.txtNoHookTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHammerPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumperAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpeedUpAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpeedUpMult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpageZombie.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.txtLives, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpageCatching.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.txtTeleportNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewRound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGravityAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegeneration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNextVote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumperAdd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpeedUpMult2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpeedUpAdd2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SeaShell
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.cmdServerType, Me.RunToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.cmdSettings, Me.ToolStripMenuItem2})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(546, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdNew, Me.cmdOpen, Me.cmdSave, Me.ToolStripSeparator3, Me.cmdExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'cmdNew
        '
        Me.cmdNew.Image = My.Resources.Resources._21
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.ShortcutKeyDisplayString = ""
        Me.cmdNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.cmdNew.Size = New System.Drawing.Size(154, 22)
        Me.cmdNew.Text = "New"
        '
        'cmdOpen
        '
        Me.cmdOpen.Image = My.Resources.Resources._47
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.cmdOpen.Size = New System.Drawing.Size(154, 22)
        Me.cmdOpen.Text = "Open"
        '
        'cmdSave
        '
        Me.cmdSave.Image = My.Resources.Resources._45
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.cmdSave.Size = New System.Drawing.Size(154, 22)
        Me.cmdSave.Text = "Save"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(151, 6)
        '
        'cmdExit
        '
        Me.cmdExit.Image = My.Resources.Resources._01
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.cmdExit.Size = New System.Drawing.Size(154, 22)
        Me.cmdExit.Text = "Exit"
        '
        'cmdServerType
        '
        Me.cmdServerType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdNormalServer, Me.cmdInstagibServer, Me.cmdRaceServer, Me.cmdTeeMoServer, Me.cmdDummyDragServer, Me.cmdZombieServer, Me.cmdCatchingServer})
        Me.cmdServerType.Name = "cmdServerType"
        Me.cmdServerType.Size = New System.Drawing.Size(78, 20)
        Me.cmdServerType.Text = "Server Type"
        '
        'cmdNormalServer
        '
        Me.cmdNormalServer.Checked = True
        Me.cmdNormalServer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cmdNormalServer.Name = "cmdNormalServer"
        Me.cmdNormalServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdNormalServer.Text = "Normal Server"
        '
        'cmdInstagibServer
        '
        Me.cmdInstagibServer.Name = "cmdInstagibServer"
        Me.cmdInstagibServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdInstagibServer.Text = "Instagib Server"
        '
        'cmdRaceServer
        '
        Me.cmdRaceServer.Name = "cmdRaceServer"
        Me.cmdRaceServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdRaceServer.Text = "Race Server"
        '
        'cmdTeeMoServer
        '
        Me.cmdTeeMoServer.Name = "cmdTeeMoServer"
        Me.cmdTeeMoServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdTeeMoServer.Text = "TeeMo Server"
        '
        'cmdDummyDragServer
        '
        Me.cmdDummyDragServer.Name = "cmdDummyDragServer"
        Me.cmdDummyDragServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdDummyDragServer.Text = "Dummy Drag Server"
        '
        'cmdZombieServer
        '
        Me.cmdZombieServer.Name = "cmdZombieServer"
        Me.cmdZombieServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdZombieServer.Text = "Zombie Server"
        '
        'cmdCatchingServer
        '
        Me.cmdCatchingServer.Name = "cmdCatchingServer"
        Me.cmdCatchingServer.Size = New System.Drawing.Size(181, 22)
        Me.cmdCatchingServer.Text = "Catching Server"
        '
        'RunToolStripMenuItem
        '
        Me.RunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdRunSrv, Me.cmdRunTW})
        Me.RunToolStripMenuItem.Name = "RunToolStripMenuItem"
        Me.RunToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.RunToolStripMenuItem.Text = "Run"
        '
        'cmdRunSrv
        '
        Me.cmdRunSrv.Image = My.Resources.Resources.RunSrv
        Me.cmdRunSrv.Name = "cmdRunSrv"
        Me.cmdRunSrv.Size = New System.Drawing.Size(156, 22)
        Me.cmdRunSrv.Text = "Run Server"
        '
        'cmdRunTW
        '
        Me.cmdRunTW.Image = My.Resources.Resources.tw
        Me.cmdRunTW.Name = "cmdRunTW"
        Me.cmdRunTW.Size = New System.Drawing.Size(156, 22)
        Me.cmdRunTW.Text = "Run Teeworlds"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdMapManager, Me.cmdCode})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'cmdMapManager
        '
        Me.cmdMapManager.Image = My.Resources.Resources._36
        Me.cmdMapManager.Name = "cmdMapManager"
        Me.cmdMapManager.Size = New System.Drawing.Size(150, 22)
        Me.cmdMapManager.Text = "Map Manager"
        '
        'cmdCode
        '
        Me.cmdCode.Image = My.Resources.Resources._22
        Me.cmdCode.Name = "cmdCode"
        Me.cmdCode.Size = New System.Drawing.Size(150, 22)
        Me.cmdCode.Text = "Code"
        '
        'cmdSettings
        '
        Me.cmdSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdLanguage, Me.cmdTeeworldsPath})
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(58, 20)
        Me.cmdSettings.Text = "Settings"
        '
        'cmdLanguage
        '
        Me.cmdLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdEnglish, Me.cmdDeutsch})
        Me.cmdLanguage.Image = My.Resources.Resources._26
        Me.cmdLanguage.Name = "cmdLanguage"
        Me.cmdLanguage.Size = New System.Drawing.Size(181, 22)
        Me.cmdLanguage.Text = "Language"
        '
        'cmdEnglish
        '
        Me.cmdEnglish.Image = My.Resources.Resources.english
        Me.cmdEnglish.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdEnglish.Name = "cmdEnglish"
        Me.cmdEnglish.Size = New System.Drawing.Size(159, 22)
        Me.cmdEnglish.Text = "English"
        '
        'cmdDeutsch
        '
        Me.cmdDeutsch.Image = My.Resources.Resources.german
        Me.cmdDeutsch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdDeutsch.Name = "cmdDeutsch"
        Me.cmdDeutsch.Size = New System.Drawing.Size(159, 22)
        Me.cmdDeutsch.Text = "Deutsch"
        '
        'cmdTeeworldsPath
        '
        Me.cmdTeeworldsPath.Image = My.Resources.Resources._41
        Me.cmdTeeworldsPath.Name = "cmdTeeworldsPath"
        Me.cmdTeeworldsPath.Size = New System.Drawing.Size(181, 22)
        Me.cmdTeeworldsPath.Text = "Teeworlds Directory"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.cmdHelp})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources._06
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'cmdHelp
        '
        Me.cmdHelp.Image = My.Resources.Resources.help_16
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(152, 22)
        Me.cmdHelp.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'tabOne
        '
        Me.tabOne.Controls.Add(Me.TabPageNormal)
        Me.tabOne.Controls.Add(Me.tabPageInsta)
        Me.tabOne.Controls.Add(Me.tabpageRace)
        Me.tabOne.Controls.Add(Me.tabPageTuning)
        Me.tabOne.Controls.Add(Me.tabpageTeemo)
        Me.tabOne.Controls.Add(Me.tabpageDummyDrag)
        Me.tabOne.Controls.Add(Me.tabpageZombie)
        Me.tabOne.Controls.Add(Me.tabpageCatching)
        Me.tabOne.ItemSize = New System.Drawing.Size(96, 20)
        Me.tabOne.Location = New System.Drawing.Point(0, 27)
        Me.tabOne.Multiline = True
        Me.tabOne.Name = "tabOne"
        Me.tabOne.SelectedIndex = 0
        Me.tabOne.Size = New System.Drawing.Size(494, 345)
        Me.tabOne.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabOne.TabIndex = 5
        '
        'TabPageNormal
        '
        Me.TabPageNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageNormal.Controls.Add(Me.txtBindAdress)
        Me.TabPageNormal.Controls.Add(Me.Label14)
        Me.TabPageNormal.Controls.Add(Me.txtExternelPort)
        Me.TabPageNormal.Controls.Add(Me.Label13)
        Me.TabPageNormal.Controls.Add(Me.txtPort)
        Me.TabPageNormal.Controls.Add(Me.Label12)
        Me.TabPageNormal.Controls.Add(Me.checkHighBandwidth)
        Me.TabPageNormal.Controls.Add(Me.GroupBox3)
        Me.TabPageNormal.Controls.Add(Me.GroupBox2)
        Me.TabPageNormal.Controls.Add(Me.GroupBox1)
        Me.TabPageNormal.Location = New System.Drawing.Point(4, 44)
        Me.TabPageNormal.Name = "TabPageNormal"
        Me.TabPageNormal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageNormal.Size = New System.Drawing.Size(486, 297)
        Me.TabPageNormal.TabIndex = 0
        Me.TabPageNormal.Text = "Normal"
        Me.TabPageNormal.UseVisualStyleBackColor = True
        '
        'txtBindAdress
        '
        Me.txtBindAdress.Location = New System.Drawing.Point(117, 107)
        Me.txtBindAdress.Name = "txtBindAdress"
        Me.txtBindAdress.Size = New System.Drawing.Size(100, 20)
        Me.txtBindAdress.TabIndex = 68
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Bind Address:"
        '
        'txtExternelPort
        '
        Me.txtExternelPort.Location = New System.Drawing.Point(117, 84)
        Me.txtExternelPort.Name = "txtExternelPort"
        Me.txtExternelPort.Size = New System.Drawing.Size(100, 20)
        Me.txtExternelPort.TabIndex = 63
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "external Port:"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(117, 62)
        Me.txtPort.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(100, 20)
        Me.txtPort.TabIndex = 65
        Me.txtPort.Value = New Decimal(New Integer() {8303, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Port:"
        '
        'checkHighBandwidth
        '
        Me.checkHighBandwidth.AutoSize = True
        Me.checkHighBandwidth.Enabled = False
        Me.checkHighBandwidth.Location = New System.Drawing.Point(13, 39)
        Me.checkHighBandwidth.Name = "checkHighBandwidth"
        Me.checkHighBandwidth.Size = New System.Drawing.Size(101, 17)
        Me.checkHighBandwidth.TabIndex = 62
        Me.checkHighBandwidth.Text = "High Bandwidth"
        Me.checkHighBandwidth.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdShowAddvote)
        Me.GroupBox3.Controls.Add(Me.cmdShowServerInfo)
        Me.GroupBox3.Controls.Add(Me.txtVoteKickBantime)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.CheckKickVote)
        Me.GroupBox3.Controls.Add(Me.CheckSpamprotection)
        Me.GroupBox3.Controls.Add(Me.CheckTournamentMode)
        Me.GroupBox3.Controls.Add(Me.CheckPowerups)
        Me.GroupBox3.Controls.Add(Me.checkTeamdamage)
        Me.GroupBox3.Controls.Add(Me.cmdOpenDialogMaprotation)
        Me.GroupBox3.Controls.Add(Me.txtMaprotation)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtMap)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtTeambalancetime)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtClients)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtSpectatorslots)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtRoundPerMap)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtWarmup)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(229, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(252, 307)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        '
        'cmdShowAddvote
        '
        Me.cmdShowAddvote.Location = New System.Drawing.Point(141, 226)
        Me.cmdShowAddvote.Name = "cmdShowAddvote"
        Me.cmdShowAddvote.Size = New System.Drawing.Size(100, 23)
        Me.cmdShowAddvote.TabIndex = 67
        Me.cmdShowAddvote.Text = "Addvotes"
        Me.cmdShowAddvote.UseVisualStyleBackColor = True
        '
        'cmdShowServerInfo
        '
        Me.cmdShowServerInfo.Location = New System.Drawing.Point(12, 226)
        Me.cmdShowServerInfo.Name = "cmdShowServerInfo"
        Me.cmdShowServerInfo.Size = New System.Drawing.Size(100, 23)
        Me.cmdShowServerInfo.TabIndex = 66
        Me.cmdShowServerInfo.Text = "Server Info"
        Me.cmdShowServerInfo.UseVisualStyleBackColor = True
        '
        'txtVoteKickBantime
        '
        Me.txtVoteKickBantime.Location = New System.Drawing.Point(140, 70)
        Me.txtVoteKickBantime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtVoteKickBantime.Name = "txtVoteKickBantime"
        Me.txtVoteKickBantime.Size = New System.Drawing.Size(100, 20)
        Me.txtVoteKickBantime.TabIndex = 64
        Me.txtVoteKickBantime.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 72)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(125, 13)
        Me.Label75.TabIndex = 65
        Me.Label75.Text = "Kick Vote Bantime (min.):"
        '
        'CheckKickVote
        '
        Me.CheckKickVote.AutoSize = True
        Me.CheckKickVote.Checked = True
        Me.CheckKickVote.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckKickVote.Location = New System.Drawing.Point(10, 49)
        Me.CheckKickVote.Name = "CheckKickVote"
        Me.CheckKickVote.Size = New System.Drawing.Size(79, 17)
        Me.CheckKickVote.TabIndex = 62
        Me.CheckKickVote.Text = "Kick voting"
        Me.CheckKickVote.UseVisualStyleBackColor = True
        '
        'CheckSpamprotection
        '
        Me.CheckSpamprotection.AutoSize = True
        Me.CheckSpamprotection.Checked = True
        Me.CheckSpamprotection.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckSpamprotection.Location = New System.Drawing.Point(10, 30)
        Me.CheckSpamprotection.Name = "CheckSpamprotection"
        Me.CheckSpamprotection.Size = New System.Drawing.Size(100, 17)
        Me.CheckSpamprotection.TabIndex = 60
        Me.CheckSpamprotection.Text = "Spamprotection"
        Me.CheckSpamprotection.UseVisualStyleBackColor = True
        '
        'CheckTournamentMode
        '
        Me.CheckTournamentMode.AutoSize = True
        Me.CheckTournamentMode.Location = New System.Drawing.Point(10, 12)
        Me.CheckTournamentMode.Name = "CheckTournamentMode"
        Me.CheckTournamentMode.Size = New System.Drawing.Size(113, 17)
        Me.CheckTournamentMode.TabIndex = 59
        Me.CheckTournamentMode.Text = "Tournament Mode"
        Me.CheckTournamentMode.UseVisualStyleBackColor = True
        '
        'CheckPowerups
        '
        Me.CheckPowerups.AutoSize = True
        Me.CheckPowerups.Checked = True
        Me.CheckPowerups.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPowerups.Location = New System.Drawing.Point(140, 12)
        Me.CheckPowerups.Name = "CheckPowerups"
        Me.CheckPowerups.Size = New System.Drawing.Size(73, 17)
        Me.CheckPowerups.TabIndex = 58
        Me.CheckPowerups.Text = "Powerups"
        Me.CheckPowerups.UseVisualStyleBackColor = True
        '
        'checkTeamdamage
        '
        Me.checkTeamdamage.AutoSize = True
        Me.checkTeamdamage.Location = New System.Drawing.Point(140, 30)
        Me.checkTeamdamage.Name = "checkTeamdamage"
        Me.checkTeamdamage.Size = New System.Drawing.Size(91, 17)
        Me.checkTeamdamage.TabIndex = 57
        Me.checkTeamdamage.Text = "Teamdamage"
        Me.checkTeamdamage.UseVisualStyleBackColor = True
        '
        'cmdOpenDialogMaprotation
        '
        Me.cmdOpenDialogMaprotation.Image = My.Resources.Resources.zoom
        Me.cmdOpenDialogMaprotation.Location = New System.Drawing.Point(216, 280)
        Me.cmdOpenDialogMaprotation.Name = "cmdOpenDialogMaprotation"
        Me.cmdOpenDialogMaprotation.Size = New System.Drawing.Size(24, 23)
        Me.cmdOpenDialogMaprotation.TabIndex = 54
        Me.cmdOpenDialogMaprotation.UseVisualStyleBackColor = True
        '
        'txtMaprotation
        '
        Me.txtMaprotation.Location = New System.Drawing.Point(79, 282)
        Me.txtMaprotation.Name = "txtMaprotation"
        Me.txtMaprotation.Size = New System.Drawing.Size(139, 20)
        Me.txtMaprotation.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 286)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 13)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Maprotation:"
        '
        'txtMap
        '
        Me.txtMap.FormattingEnabled = True
        Me.txtMap.Location = New System.Drawing.Point(80, 255)
        Me.txtMap.Name = "txtMap"
        Me.txtMap.Size = New System.Drawing.Size(161, 21)
        Me.txtMap.Sorted = True
        Me.txtMap.TabIndex = 51
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 259)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Map:"
        '
        'txtTeambalancetime
        '
        Me.txtTeambalancetime.Location = New System.Drawing.Point(141, 200)
        Me.txtTeambalancetime.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtTeambalancetime.Name = "txtTeambalancetime"
        Me.txtTeambalancetime.Size = New System.Drawing.Size(100, 20)
        Me.txtTeambalancetime.TabIndex = 44
        Me.txtTeambalancetime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 13)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Teambalancetime (min.):"
        '
        'txtClients
        '
        Me.txtClients.Location = New System.Drawing.Point(141, 174)
        Me.txtClients.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.txtClients.Name = "txtClients"
        Me.txtClients.Size = New System.Drawing.Size(100, 20)
        Me.txtClients.TabIndex = 42
        Me.txtClients.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 13)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "max. Clients:"
        '
        'txtSpectatorslots
        '
        Me.txtSpectatorslots.Location = New System.Drawing.Point(141, 148)
        Me.txtSpectatorslots.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.txtSpectatorslots.Name = "txtSpectatorslots"
        Me.txtSpectatorslots.Size = New System.Drawing.Size(100, 20)
        Me.txtSpectatorslots.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Spectatorslots:"
        '
        'txtRoundPerMap
        '
        Me.txtRoundPerMap.Location = New System.Drawing.Point(141, 122)
        Me.txtRoundPerMap.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtRoundPerMap.Name = "txtRoundPerMap"
        Me.txtRoundPerMap.Size = New System.Drawing.Size(100, 20)
        Me.txtRoundPerMap.TabIndex = 38
        Me.txtRoundPerMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Rounds per map:"
        '
        'txtWarmup
        '
        Me.txtWarmup.Location = New System.Drawing.Point(141, 96)
        Me.txtWarmup.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtWarmup.Name = "txtWarmup"
        Me.txtWarmup.Size = New System.Drawing.Size(100, 20)
        Me.txtWarmup.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Warmup (sec.):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtGametype)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtTimelimit)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtScorelimit)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtRconPassword)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPassword)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtServername)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(217, 180)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'txtGametype
        '
        Me.txtGametype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtGametype.FormattingEnabled = True
        Me.txtGametype.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtGametype.Location = New System.Drawing.Point(111, 148)
        Me.txtGametype.Name = "txtGametype"
        Me.txtGametype.Size = New System.Drawing.Size(100, 21)
        Me.txtGametype.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Gametype:"
        '
        'txtTimelimit
        '
        Me.txtTimelimit.Location = New System.Drawing.Point(111, 122)
        Me.txtTimelimit.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtTimelimit.Name = "txtTimelimit"
        Me.txtTimelimit.Size = New System.Drawing.Size(100, 20)
        Me.txtTimelimit.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Timelimit (min.):"
        '
        'txtScorelimit
        '
        Me.txtScorelimit.Location = New System.Drawing.Point(111, 94)
        Me.txtScorelimit.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtScorelimit.Name = "txtScorelimit"
        Me.txtScorelimit.Size = New System.Drawing.Size(100, 20)
        Me.txtScorelimit.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
