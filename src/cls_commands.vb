''' <summary>
''' Holds one server configuration as public fields with no validation, so any range checks must
''' happen where these values are set or written out.
''' </summary>
Public Class cls_commands
    Public ServerType As String
    Public Online As Integer
    Public Highbandwidth As Integer
    Public Tournamentmode As Integer
    Public Powerups As Integer
    Public Spamrpotection As Integer
    Public Teamdamage As Integer
    Public KickVoteBantime As Integer
    Public Kickvote As Integer
    Public Servername As String
    Public Password As String
    Public RconPassword As String
    Public Scorelimit As Integer
    Public Timelimit As Integer
    Public Gametype As String
    Public Warmup As Integer
    Public RoundPerMaps As Integer
    Public SpectatorSlots As Integer
    Public MaxClients As Integer
    Public Teambalancetime As Integer
    Public Port As Integer
    Public ExPort As String
    Public BindAddres As String
    Public Motd As String
    Public Map As String
    Public Maprotation As String
    ''' <summary>
    ''' The array length is fixed when the object is created, from the vote list's item count at
    ''' that moment. An empty list gives a zero-length array, and votes added to the list later do
    ''' not resize it. The list on addvoteForm must be reachable whenever this class is
    ''' instantiated.
    ''' </summary>
    Public Votes(TSC.addvoteForm.listVotes.Items.Count - 1) As String
    ''' <summary>
    ''' Fields are grouped by their trailing tag (TWEAK, tone, MOD); new fields belong with the
    ''' matching group.
    ''' </summary>
    Public BroadcastKills As Integer 'TWEAK
    Public InstagibBounceDmg As Integer 'TWEAK
    Public InstagibDmg As Integer 'TWEAK
    Public KillsSend As Integer 'TWEAK
    Public LaserJumps As Integer 'TWEAK
    Public KillingSpreeMessages As Integer 'TWEAK
    Public SpawnProtection As Integer 'TWEAK
    ''' <summary>
    ''' Physics values are Double so that fractional tuning values are kept; the Integer fields in
    ''' this class hold whole numbers only.
    ''' </summary>
    Public GroundControlSpeed As Double 'tone
    Public GroundControlAccel As Double 'tone
    Public GroundFriction As Double 'tone
    Public GroundJumpImpulse As Double 'tone
    Public AirControlSpeed As Double 'tone
    Public AirControlAccel As Double 'tone
    Public AirFriction As Double 'tone
    Public AirJumpImpulse As Double 'tone
    Public VelrampStart As Double 'tone
    Public VelrampRange As Double 'tone
    Public VelrampCurvature As Double 'tone
    Public HookLength As Double 'tone
    Public HookFireSpeed As Double 'tone
    Public HookDragAccel As Double 'tone
    Public HookDragSpeed As Double 'tone
    Public Gravity As Double 'tone
    Public PlayerHooking As Integer 'tone
    Public PlayerCollision As Integer 'tone
    Public GunCurvature As Double 'tone
    Public GunSpeed As Double 'tone
    Public GunLifetime As Double 'tone
    Public ShotgunCurvature As Double 'tone
    Public ShotgunSpeed As Double 'tone
    Public ShotgunSpeedDiff As Double 'tone
    Public ShotgunLifetime As Double 'tone
    Public GrenadeCurvature As Double 'tone
    Public GrenadeSpeed As Double 'tone
    Public GrenadeLifetime As Double 'tone
    Public LaserReach As Double 'tone
    Public LaserBounceDelay As Double 'tone
    Public LaserBounceNum As Double 'tone
    Public LaserBounceCost As Double 'tone
    Public LaserDamage As Double 'tone
    ''' <summary>
    ''' Most mod fields are Integer, so a fractional entry must be rounded or rejected before it is
    ''' stored here.
    ''' </summary>
    Public Strip As Integer 'MOD
    Public InfiniteAmmo As Integer 'MOD
    Public Teleport As Integer 'MOD
    Public TeleportGrenade As Integer 'MOD
    Public TeleportKill As Integer 'MOD
    Public RocketJumpDmg As Integer 'MOD
    Public CheckpointSave As Integer 'MOD
    Public IpScore As Integer 'MOD
    Public Regen As Integer 'MOD
    Public PickupRespawn As Integer 'MOD
    Public BoostMulti As Integer 'MOD
    Public BoostPower As Integer 'MOD
    Public JumperPower As Integer 'MOD
    Public ReservedSlots As Integer 'MOD
    Public ReservedSlotsPass As String 'MOD
    Public RankSite As String 'MOD
    Public MaxEngineers As Integer 'MOD
    Public MaxMedics As Integer 'MOD
    Public MaxSpys As Integer 'MOD
    Public MaxTurrets As Integer 'MOD
    Public ShowMedic As Integer 'MOD
    Public UseEngineer As Integer 'MOD
    Public UseGeneral As Integer 'MOD
    Public UseHooker As Integer 'MOD
    Public UseMedic As Integer 'MOD
    Public UseSpy As Integer 'MOD
    Public CanOverheat As Integer 'MOD
    Public SpeedUpMult As Integer 'MOD
    Public SpeedUpAdd As Integer 'MOD
    Public JumperAdd As Integer 'MOD
    Public HammerPower As Integer 'MOD
    Public NoHookTime As Integer 'MOD
    Public Teleport2 As Integer 'MOD
    Public DummyHook As Integer 'MOD
    Public EndlessDrag As Integer 'MOD
    Public HumanLives As Integer 'MOD
    Public StartGun As Integer 'MOD
    Public StartShotgun As Integer 'MOD
    Public StartLaser As Integer 'MOD
    Public StartGrenade As Integer 'MOD
    Public Regeneration As Integer 'MOD
    Public SpeedUpMult2 As Integer 'MOD
    Public SpeedUpAdd2 As Integer 'MOD
    Public JumperAdd2 As Integer 'MOD
    Public GravityAdd As Integer 'MOD
    Public NewRound As Integer 'MOD
    Public NextVote As Integer 'MOD
    Public TeleportNum As Integer 'MOD
    Public InfiniteJump As Integer 'MOD
    Public Jumpboost As Integer 'MOD
    Public Jetpack As Integer 'MOD
    Public SpawnPickups As Integer 'MOD
    Public SpawnWeapons As Integer 'MOD
    Public SpecCatch As Integer 'MOD
    Public RainbowAdmin As Integer 'MOD
    Public RainbowAll As Integer 'MOD
    Public RainbowTeam As Integer 'MOD
    Public Strip2 As Integer 'MOD
    Public DeathtileChangeTeam As Integer 'MOD
    Public Weapons As Integer 'MOD
    Public Selfdamage As Integer 'MOD
    Public Teleport3 As Integer 'MOD
    Public ShowName As Integer 'MOD
    Public Instagib As Integer 'MOD
    Public Laserjumps2 As Integer 'MOD
End Class
