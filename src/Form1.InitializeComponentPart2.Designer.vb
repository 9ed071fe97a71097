Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label4
        '
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Scorelimit:"
        '
        'txtRconPassword
        '
        Me.txtRconPassword.Location = New System.Drawing.Point(111, 65)
        Me.txtRconPassword.Name = "txtRconPassword"
        Me.txtRconPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtRconPassword.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Rcon Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(111, 39)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Password:"
        '
        'txtServername
        '
        Me.txtServername.Location = New System.Drawing.Point(111, 13)
        Me.txtServername.Name = "txtServername"
        Me.txtServername.Size = New System.Drawing.Size(100, 20)
        Me.txtServername.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Servername:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radioOffline)
        Me.GroupBox1.Controls.Add(Me.radioOnline)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(217, 27)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'radioOffline
        '
        Me.radioOffline.AutoSize = True
        Me.radioOffline.Location = New System.Drawing.Point(7, 8)
        Me.radioOffline.Name = "radioOffline"
        Me.radioOffline.Size = New System.Drawing.Size(55, 17)
        Me.radioOffline.TabIndex = 1
        Me.radioOffline.Text = "Offline"
        Me.radioOffline.UseVisualStyleBackColor = True
        '
        'radioOnline
        '
        Me.radioOnline.AutoSize = True
        Me.radioOnline.Checked = True
        Me.radioOnline.Location = New System.Drawing.Point(126, 8)
        Me.radioOnline.Name = "radioOnline"
        Me.radioOnline.Size = New System.Drawing.Size(55, 17)
        Me.radioOnline.TabIndex = 0
        Me.radioOnline.TabStop = True
        Me.radioOnline.Text = "Online"
        Me.radioOnline.UseVisualStyleBackColor = True
        '
        'tabPageInsta
        '
        Me.tabPageInsta.BackColor = System.Drawing.SystemColors.Window
        Me.tabPageInsta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.tabPageInsta.Controls.Add(Me.GroupBox4)
        Me.tabPageInsta.ImageIndex = 0
        Me.tabPageInsta.Location = New System.Drawing.Point(4, 44)
        Me.tabPageInsta.Name = "tabPageInsta"
        Me.tabPageInsta.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageInsta.Size = New System.Drawing.Size(486, 297)
        Me.tabPageInsta.TabIndex = 1
        Me.tabPageInsta.Text = "Instagib"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.checkBroadcastKills)
        Me.GroupBox4.Controls.Add(Me.txtSpawnProtect)
        Me.GroupBox4.Controls.Add(Me.checkInstaBounceDmg)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.checkInstaDmg)
        Me.GroupBox4.Controls.Add(Me.checkKillingSpree)
        Me.GroupBox4.Controls.Add(Me.CheckKillsSend)
        Me.GroupBox4.Controls.Add(Me.checkLaserjumps)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(152, 217)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        '
        'checkBroadcastKills
        '
        Me.checkBroadcastKills.AutoSize = True
        Me.checkBroadcastKills.Location = New System.Drawing.Point(6, 19)
        Me.checkBroadcastKills.Name = "checkBroadcastKills"
        Me.checkBroadcastKills.Size = New System.Drawing.Size(95, 17)
        Me.checkBroadcastKills.TabIndex = 0
        Me.checkBroadcastKills.Text = "Broadcast Kills"
        Me.checkBroadcastKills.UseVisualStyleBackColor = True
        '
        'txtSpawnProtect
        '
        Me.txtSpawnProtect.Location = New System.Drawing.Point(9, 183)
        Me.txtSpawnProtect.Name = "txtSpawnProtect"
        Me.txtSpawnProtect.Size = New System.Drawing.Size(125, 20)
        Me.txtSpawnProtect.TabIndex = 7
        '
        'checkInstaBounceDmg
        '
        Me.checkInstaBounceDmg.AutoSize = True
        Me.checkInstaBounceDmg.Checked = True
        Me.checkInstaBounceDmg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkInstaBounceDmg.Location = New System.Drawing.Point(6, 42)
        Me.checkInstaBounceDmg.Name = "checkInstaBounceDmg"
        Me.checkInstaBounceDmg.Size = New System.Drawing.Size(128, 17)
        Me.checkInstaBounceDmg.TabIndex = 1
        Me.checkInstaBounceDmg.Text = "Instagib Bounce Dmg"
        Me.checkInstaBounceDmg.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 167)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Spawn Protection in sec.:"
        '
        'checkInstaDmg
        '
        Me.checkInstaDmg.AutoSize = True
        Me.checkInstaDmg.Checked = True
        Me.checkInstaDmg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkInstaDmg.Location = New System.Drawing.Point(6, 65)
        Me.checkInstaDmg.Name = "checkInstaDmg"
        Me.checkInstaDmg.Size = New System.Drawing.Size(88, 17)
        Me.checkInstaDmg.TabIndex = 2
        Me.checkInstaDmg.Text = "Instagib Dmg"
        Me.checkInstaDmg.UseVisualStyleBackColor = True
        '
        'checkKillingSpree
        '
        Me.checkKillingSpree.AutoSize = True
        Me.checkKillingSpree.Location = New System.Drawing.Point(6, 134)
        Me.checkKillingSpree.Name = "checkKillingSpree"
        Me.checkKillingSpree.Size = New System.Drawing.Size(135, 17)
        Me.checkKillingSpree.TabIndex = 5
        Me.checkKillingSpree.Text = "Killing Spree Messages"
        Me.checkKillingSpree.UseVisualStyleBackColor = True
        '
        'CheckKillsSend
        '
        Me.CheckKillsSend.AutoSize = True
        Me.CheckKillsSend.Location = New System.Drawing.Point(6, 88)
        Me.CheckKillsSend.Name = "CheckKillsSend"
        Me.CheckKillsSend.Size = New System.Drawing.Size(72, 17)
        Me.CheckKillsSend.TabIndex = 3
        Me.CheckKillsSend.Text = "Kills Send"
        Me.CheckKillsSend.UseVisualStyleBackColor = True
        '
        'checkLaserjumps
        '
        Me.checkLaserjumps.AutoSize = True
        Me.checkLaserjumps.Checked = True
        Me.checkLaserjumps.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkLaserjumps.Location = New System.Drawing.Point(6, 111)
        Me.checkLaserjumps.Name = "checkLaserjumps"
        Me.checkLaserjumps.Size = New System.Drawing.Size(79, 17)
        Me.checkLaserjumps.TabIndex = 4
        Me.checkLaserjumps.Text = "Laserjumps"
        Me.checkLaserjumps.UseVisualStyleBackColor = True
        '
        'tabpageRace
        '
        Me.tabpageRace.Controls.Add(Me.GroupBox6)
        Me.tabpageRace.Controls.Add(Me.GroupBox5)
        Me.tabpageRace.Location = New System.Drawing.Point(4, 44)
        Me.tabpageRace.Name = "tabpageRace"
        Me.tabpageRace.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageRace.Size = New System.Drawing.Size(486, 297)
        Me.tabpageRace.TabIndex = 3
        Me.tabpageRace.Text = "Race"
        Me.tabpageRace.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtRankSite)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.txtReservedSlotsPass)
        Me.GroupBox6.Controls.Add(Me.txtReservedSlots)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.txtJumperPower)
        Me.GroupBox6.Controls.Add(Me.txtBoostPower)
        Me.GroupBox6.Controls.Add(Me.txtBoostMulti)
        Me.GroupBox6.Controls.Add(Me.txtPickupRespawn)
        Me.GroupBox6.Controls.Add(Me.txtRegen)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Location = New System.Drawing.Point(214, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(259, 229)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = False
        '
        'txtRankSite
        '
        Me.txtRankSite.Location = New System.Drawing.Point(169, 200)
        Me.txtRankSite.Name = "txtRankSite"
        Me.txtRankSite.Size = New System.Drawing.Size(84, 20)
        Me.txtRankSite.TabIndex = 35
        Me.txtRankSite.Text = "none"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 202)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 13)
        Me.Label54.TabIndex = 34
        Me.Label54.Text = "Rank Site:"
        '
        'txtReservedSlotsPass
        '
        Me.txtReservedSlotsPass.Location = New System.Drawing.Point(169, 174)
        Me.txtReservedSlotsPass.Name = "txtReservedSlotsPass"
        Me.txtReservedSlotsPass.Size = New System.Drawing.Size(84, 20)
        Me.txtReservedSlotsPass.TabIndex = 32
        '
        'txtReservedSlots
        '
        Me.txtReservedSlots.Location = New System.Drawing.Point(169, 148)
        Me.txtReservedSlots.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.txtReservedSlots.Name = "txtReservedSlots"
        Me.txtReservedSlots.Size = New System.Drawing.Size(84, 20)
        Me.txtReservedSlots.TabIndex = 31
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 150)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(82, 13)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "Reserved Slots:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 176)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(131, 13)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "Reserved Slots Password:"
        '
        'txtJumperPower
        '
        Me.txtJumperPower.Location = New System.Drawing.Point(169, 122)
        Me.txtJumperPower.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtJumperPower.Name = "txtJumperPower"
        Me.txtJumperPower.Size = New System.Drawing.Size(84, 20)
        Me.txtJumperPower.TabIndex = 27
        '
        'txtBoostPower
        '
        Me.txtBoostPower.Location = New System.Drawing.Point(169, 96)
        Me.txtBoostPower.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtBoostPower.Name = "txtBoostPower"
        Me.txtBoostPower.Size = New System.Drawing.Size(84, 20)
        Me.txtBoostPower.TabIndex = 26
        '
        'txtBoostMulti
        '
        Me.txtBoostMulti.Location = New System.Drawing.Point(169, 70)
        Me.txtBoostMulti.Name = "txtBoostMulti"
        Me.txtBoostMulti.Size = New System.Drawing.Size(84, 20)
        Me.txtBoostMulti.TabIndex = 25
        Me.txtBoostMulti.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txtPickupRespawn
        '
        Me.txtPickupRespawn.Location = New System.Drawing.Point(169, 44)
        Me.txtPickupRespawn.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPickupRespawn.Name = "txtPickupRespawn"
        Me.txtPickupRespawn.Size = New System.Drawing.Size(84, 20)
        Me.txtPickupRespawn.TabIndex = 23
        Me.txtPickupRespawn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtRegen
        '
        Me.txtRegen.Location = New System.Drawing.Point(169, 18)
        Me.txtRegen.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtRegen.Name = "txtRegen"
        Me.txtRegen.Size = New System.Drawing.Size(84, 20)
        Me.txtRegen.TabIndex = 22
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 124)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 13)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Jumper Power:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 98)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(70, 13)
        Me.Label56.TabIndex = 17
        Me.Label56.Text = "Boost Power:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(74, 13)
        Me.Label52.TabIndex = 13
        Me.Label52.Text = "Regeneration:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(101, 13)
        Me.Label55.TabIndex = 16
        Me.Label55.Text = "Boost Multiplication:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 46)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(91, 13)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Pickup Respawn:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.checkStrip)
        Me.GroupBox5.Controls.Add(Me.checkInfiniteAmmo)
        Me.GroupBox5.Controls.Add(Me.checkTeleport)
        Me.GroupBox5.Controls.Add(Me.checkIpScore)
        Me.GroupBox5.Controls.Add(Me.checkTeleportGrenade)
        Me.GroupBox5.Controls.Add(Me.checkCheckpointSave)
        Me.GroupBox5.Controls.Add(Me.checkTeleportKill)
        Me.GroupBox5.Controls.Add(Me.checkRocketJumpDmg)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 229)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'checkStrip
        '
        Me.checkStrip.AutoSize = True
        Me.checkStrip.Location = New System.Drawing.Point(9, 19)
        Me.checkStrip.Name = "checkStrip"
        Me.checkStrip.Size = New System.Drawing.Size(169, 17)
        Me.checkStrip.TabIndex = 0
        Me.checkStrip.Text = "Lose weapon after teleporting "
        Me.checkStrip.UseVisualStyleBackColor = True
        '
        'checkInfiniteAmmo
        '
        Me.checkInfiniteAmmo.AutoSize = True
        Me.checkInfiniteAmmo.Location = New System.Drawing.Point(9, 42)
        Me.checkInfiniteAmmo.Name = "checkInfiniteAmmo"
        Me.checkInfiniteAmmo.Size = New System.Drawing.Size(89, 17)
        Me.checkInfiniteAmmo.TabIndex = 1
        Me.checkInfiniteAmmo.Text = "Infinite Ammo"
        Me.checkInfiniteAmmo.UseVisualStyleBackColor = True
        '
        'checkTeleport
        '
        Me.checkTeleport.AutoSize = True
        Me.checkTeleport.Location = New System.Drawing.Point(9, 65)
        Me.checkTeleport.Name = "checkTeleport"
        Me.checkTeleport.Size = New System.Drawing.Size(65, 17)
        Me.checkTeleport.TabIndex = 2
        Me.checkTeleport.Text = "Teleport"
        Me.checkTeleport.UseVisualStyleBackColor = True
        '
        'checkIpScore
        '
        Me.checkIpScore.AutoSize = True
        Me.checkIpScore.Checked = True
        Me.checkIpScore.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkIpScore.Location = New System.Drawing.Point(9, 180)
        Me.checkIpScore.Name = "checkIpScore"
        Me.checkIpScore.Size = New System.Drawing.Size(104, 17)
        Me.checkIpScore.TabIndex = 7
        Me.checkIpScore.Text = "IP Score System"
        Me.checkIpScore.UseVisualStyleBackColor = True
        '
        'checkTeleportGrenade
        '
        Me.checkTeleportGrenade.AutoSize = True
        Me.checkTeleportGrenade.Location = New System.Drawing.Point(9, 88)
        Me.checkTeleportGrenade.Name = "checkTeleportGrenade"
        Me.checkTeleportGrenade.Size = New System.Drawing.Size(109, 17)
        Me.checkTeleportGrenade.TabIndex = 3
        Me.checkTeleportGrenade.Text = "Teleport Grenade"
        Me.checkTeleportGrenade.UseVisualStyleBackColor = True
        '
        'checkCheckpointSave
        '
        Me.checkCheckpointSave.AutoSize = True
        Me.checkCheckpointSave.Location = New System.Drawing.Point(9, 157)
        Me.checkCheckpointSave.Name = "checkCheckpointSave"
        Me.checkCheckpointSave.Size = New System.Drawing.Size(108, 17)
        Me.checkCheckpointSave.TabIndex = 6
        Me.checkCheckpointSave.Text = "Checkpoint Save"
        Me.checkCheckpointSave.UseVisualStyleBackColor = True
        '
        'checkTeleportKill
        '
        Me.checkTeleportKill.AutoSize = True
        Me.checkTeleportKill.Location = New System.Drawing.Point(9, 111)
        Me.checkTeleportKill.Name = "checkTeleportKill"
        Me.checkTeleportKill.Size = New System.Drawing.Size(81, 17)
        Me.checkTeleportKill.TabIndex = 4
        Me.checkTeleportKill.Text = "Teleport Kill"
        Me.checkTeleportKill.UseVisualStyleBackColor = True
        '
        'checkRocketJumpDmg
        '
        Me.checkRocketJumpDmg.AutoSize = True
        Me.checkRocketJumpDmg.Checked = True
        Me.checkRocketJumpDmg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkRocketJumpDmg.Location = New System.Drawing.Point(9, 134)
        Me.checkRocketJumpDmg.Name = "checkRocketJumpDmg"
        Me.checkRocketJumpDmg.Size = New System.Drawing.Size(132, 17)
        Me.checkRocketJumpDmg.TabIndex = 5
        Me.checkRocketJumpDmg.Text = "Rocket Jump Damage"
        Me.checkRocketJumpDmg.UseVisualStyleBackColor = True
        '
        'tabPageTuning
        '
        Me.tabPageTuning.Controls.Add(Me.TabControl1)
        Me.tabPageTuning.Location = New System.Drawing.Point(4, 44)
        Me.tabPageTuning.Name = "tabPageTuning"
        Me.tabPageTuning.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageTuning.Size = New System.Drawing.Size(486, 297)
        Me.tabPageTuning.TabIndex = 2
        Me.tabPageTuning.Text = "Tuning"
        Me.tabPageTuning.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(98, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(474, 302)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.checkPlayerCollision)
        Me.TabPage2.Controls.Add(Me.checkPlayerHooking)
        Me.TabPage2.Controls.Add(Me.cmdVelrampStart)
        Me.TabPage2.Controls.Add(Me.txtVelrampStart)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.cmdVelrampRange)
        Me.TabPage2.Controls.Add(Me.txtVelrampRange)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.cmdGravity)
        Me.TabPage2.Controls.Add(Me.txtGravity)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.cmdHookDragSpeed)
        Me.TabPage2.Controls.Add(Me.txtHookDragSpeed)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.cmdAirJumpImpulse)
        Me.TabPage2.Controls.Add(Me.txtAirJumpImpulse)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.cmdAirFriction)
        Me.TabPage2.Controls.Add(Me.txtAirFriction)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.cmdAirControlAccel)
        Me.TabPage2.Controls.Add(Me.txtAirControlAccel)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.cmdAirControlSpeed)
        Me.TabPage2.Controls.Add(Me.txtAirControlSpeed)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.cmdHookDragAccel)
        Me.TabPage2.Controls.Add(Me.txtHookDragAccel)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.cmdHookFireSpeed)
        Me.TabPage2.Controls.Add(Me.txtHookFireSpeed)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.cmdHookLength)
        Me.TabPage2.Controls.Add(Me.txtHookLength)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.cmdVelrampCurvature)
        Me.TabPage2.Controls.Add(Me.txtVelrampCurvature)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.cmdGroundJumpImpulse)
        Me.TabPage2.Controls.Add(Me.txtGroundJumpImpulse)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.cmdGroundFriction)
        Me.TabPage2.Controls.Add(Me.txtGroundFriction)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.cmdGroundControlAccel)
        Me.TabPage2.Controls.Add(Me.txtGroundControlAccel)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.cmdGroundControlSpeed)
        Me.TabPage2.Controls.Add(Me.txtGroundControlSpeed)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(466, 276)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Physics"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'checkPlayerCollision
        '
        Me.checkPlayerCollision.AutoSize = True
        Me.checkPlayerCollision.Checked = True
        Me.checkPlayerCollision.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkPlayerCollision.Location = New System.Drawing.Point(352, 165)
        Me.checkPlayerCollision.Name = "checkPlayerCollision"
        Me.checkPlayerCollision.Size = New System.Drawing.Size(96, 17)
        Me.checkPlayerCollision.TabIndex = 49
        Me.checkPlayerCollision.Text = "Player Collision"
        Me.checkPlayerCollision.UseVisualStyleBackColor = True
        '
        'checkPlayerHooking
        '
        Me.checkPlayerHooking.AutoSize = True
        Me.checkPlayerHooking.Checked = True
        Me.checkPlayerHooking.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkPlayerHooking.Location = New System.Drawing.Point(237, 165)
        Me.checkPlayerHooking.Name = "checkPlayerHooking"
        Me.checkPlayerHooking.Size = New System.Drawing.Size(98, 17)
        Me.checkPlayerHooking.TabIndex = 48
        Me.checkPlayerHooking.Text = "Player Hooking"
        Me.checkPlayerHooking.UseVisualStyleBackColor = True
        '
        'cmdVelrampStart
        '
        Me.cmdVelrampStart.Image = My.Resources.Resources.refresh2
        Me.cmdVelrampStart.Location = New System.Drawing.Point(191, 214)
        Me.cmdVelrampStart.Name = "cmdVelrampStart"
        Me.cmdVelrampStart.Size = New System.Drawing.Size(37, 20)
        Me.cmdVelrampStart.TabIndex = 47
        Me.cmdVelrampStart.UseVisualStyleBackColor = True
        '
        'txtVelrampStart
        '
        Me.txtVelrampStart.DecimalPlaces = 2
        Me.txtVelrampStart.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtVelrampStart.Location = New System.Drawing.Point(124, 214)
        Me.txtVelrampStart.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtVelrampStart.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtVelrampStart.Name = "txtVelrampStart"
        Me.txtVelrampStart.Size = New System.Drawing.Size(61, 20)
        Me.txtVelrampStart.TabIndex = 46
        Me.txtVelrampStart.Value = New Decimal(New Integer() {550, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 216)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 13)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Velramp Start"
        '
        'cmdVelrampRange
        '
        Me.cmdVelrampRange.Image = My.Resources.Resources.refresh2
        Me.cmdVelrampRange.Location = New System.Drawing.Point(191, 240)
        Me.cmdVelrampRange.Name = "cmdVelrampRange"
        Me.cmdVelrampRange.Size = New System.Drawing.Size(37, 20)
        Me.cmdVelrampRange.TabIndex = 44
        Me.cmdVelrampRange.UseVisualStyleBackColor = True
        '
        'txtVelrampRange
        '
        Me.txtVelrampRange.DecimalPlaces = 2
        Me.txtVelrampRange.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtVelrampRange.Location = New System.Drawing.Point(124, 240)
        Me.txtVelrampRange.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtVelrampRange.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtVelrampRange.Name = "txtVelrampRange"
        Me.txtVelrampRange.Size = New System.Drawing.Size(61, 20)
        Me.txtVelrampRange.TabIndex = 43
        Me.txtVelrampRange.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 242)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 13)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Velramp Range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmdGravity
        '
        Me.cmdGravity.Image = My.Resources.Resources.refresh2
        Me.cmdGravity.Location = New System.Drawing.Point(419, 136)
        Me.cmdGravity.Name = "cmdGravity"
        Me.cmdGravity.Size = New System.Drawing.Size(37, 20)
        Me.cmdGravity.TabIndex = 41
        Me.cmdGravity.UseVisualStyleBackColor = True
        '
        'txtGravity
        '
        Me.txtGravity.DecimalPlaces = 2
        Me.txtGravity.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGravity.Location = New System.Drawing.Point(352, 136)
        Me.txtGravity.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGravity.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGravity.Name = "txtGravity"
        Me.txtGravity.Size = New System.Drawing.Size(61, 20)
        Me.txtGravity.TabIndex = 40
        Me.txtGravity.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(234, 138)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 13)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "Gravity"
        '
        'cmdHookDragSpeed
        '
        Me.cmdHookDragSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdHookDragSpeed.Location = New System.Drawing.Point(419, 110)
        Me.cmdHookDragSpeed.Name = "cmdHookDragSpeed"
        Me.cmdHookDragSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdHookDragSpeed.TabIndex = 38
        Me.cmdHookDragSpeed.UseVisualStyleBackColor = True
        '
        'txtHookDragSpeed
        '
        Me.txtHookDragSpeed.DecimalPlaces = 2
        Me.txtHookDragSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtHookDragSpeed.Location = New System.Drawing.Point(352, 110)
        Me.txtHookDragSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtHookDragSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtHookDragSpeed.Name = "txtHookDragSpeed"
        Me.txtHookDragSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtHookDragSpeed.TabIndex = 37
        Me.txtHookDragSpeed.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(234, 112)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 13)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "Hook Drag Speed"
        '
        'cmdAirJumpImpulse
        '
        Me.cmdAirJumpImpulse.Image = My.Resources.Resources.refresh2
        Me.cmdAirJumpImpulse.Location = New System.Drawing.Point(191, 188)
        Me.cmdAirJumpImpulse.Name = "cmdAirJumpImpulse"
        Me.cmdAirJumpImpulse.Size = New System.Drawing.Size(37, 20)
        Me.cmdAirJumpImpulse.TabIndex = 35
        Me.cmdAirJumpImpulse.UseVisualStyleBackColor = True
        '
        'txtAirJumpImpulse
        '
        Me.txtAirJumpImpulse.DecimalPlaces = 2
        Me.txtAirJumpImpulse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtAirJumpImpulse.Location = New System.Drawing.Point(124, 188)
        Me.txtAirJumpImpulse.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtAirJumpImpulse.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtAirJumpImpulse.Name = "txtAirJumpImpulse"
        Me.txtAirJumpImpulse.Size = New System.Drawing.Size(61, 20)
        Me.txtAirJumpImpulse.TabIndex = 34
        Me.txtAirJumpImpulse.Value = New Decimal(New Integer() {120, 0, 0, 65536})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 190)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(86, 13)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "Air Jump Impulse"
        '
        'cmdAirFriction
        '
        Me.cmdAirFriction.Image = My.Resources.Resources.refresh2
        Me.cmdAirFriction.Location = New System.Drawing.Point(191, 162)
        Me.cmdAirFriction.Name = "cmdAirFriction"
        Me.cmdAirFriction.Size = New System.Drawing.Size(37, 20)
        Me.cmdAirFriction.TabIndex = 32
        Me.cmdAirFriction.UseVisualStyleBackColor = True
        '
        'txtAirFriction
        '
        Me.txtAirFriction.DecimalPlaces = 2
        Me.txtAirFriction.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtAirFriction.Location = New System.Drawing.Point(124, 162)
        Me.txtAirFriction.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtAirFriction.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtAirFriction.Name = "txtAirFriction"
        Me.txtAirFriction.Size = New System.Drawing.Size(61, 20)
        Me.txtAirFriction.TabIndex = 31
        Me.txtAirFriction.Value = New Decimal(New Integer() {95, 0, 0, 131072})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 164)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "Air Friction"
        '
        'cmdAirControlAccel
        '
        Me.cmdAirControlAccel.Image = My.Resources.Resources.refresh2
        Me.cmdAirControlAccel.Location = New System.Drawing.Point(191, 136)
        Me.cmdAirControlAccel.Name = "cmdAirControlAccel"
        Me.cmdAirControlAccel.Size = New System.Drawing.Size(37, 20)
        Me.cmdAirControlAccel.TabIndex = 29
        Me.cmdAirControlAccel.UseVisualStyleBackColor = True
        '
        'txtAirControlAccel
        '
        Me.txtAirControlAccel.DecimalPlaces = 2
        Me.txtAirControlAccel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtAirControlAccel.Location = New System.Drawing.Point(124, 136)
        Me.txtAirControlAccel.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtAirControlAccel.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtAirControlAccel.Name = "txtAirControlAccel"
        Me.txtAirControlAccel.Size = New System.Drawing.Size(61, 20)
        Me.txtAirControlAccel.TabIndex = 28
        Me.txtAirControlAccel.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 138)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 13)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "Air Control Accel"
        '
        'cmdAirControlSpeed
        '
        Me.cmdAirControlSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdAirControlSpeed.Location = New System.Drawing.Point(191, 110)
        Me.cmdAirControlSpeed.Name = "cmdAirControlSpeed"
        Me.cmdAirControlSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdAirControlSpeed.TabIndex = 26
        Me.cmdAirControlSpeed.UseVisualStyleBackColor = True
        '
        'txtAirControlSpeed
        '
        Me.txtAirControlSpeed.DecimalPlaces = 2
        Me.txtAirControlSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtAirControlSpeed.Location = New System.Drawing.Point(124, 110)
        Me.txtAirControlSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtAirControlSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtAirControlSpeed.Name = "txtAirControlSpeed"
        Me.txtAirControlSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtAirControlSpeed.TabIndex = 25
        Me.txtAirControlSpeed.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 112)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(89, 13)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "Air Control Speed"
        '
        'cmdHookDragAccel
        '
        Me.cmdHookDragAccel.Image = My.Resources.Resources.refresh2
        Me.cmdHookDragAccel.Location = New System.Drawing.Point(419, 84)
        Me.cmdHookDragAccel.Name = "cmdHookDragAccel"
        Me.cmdHookDragAccel.Size = New System.Drawing.Size(37, 20)
        Me.cmdHookDragAccel.TabIndex = 23
        Me.cmdHookDragAccel.UseVisualStyleBackColor = True
        '
        'txtHookDragAccel
        '
        Me.txtHookDragAccel.DecimalPlaces = 2
        Me.txtHookDragAccel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtHookDragAccel.Location = New System.Drawing.Point(352, 84)
        Me.txtHookDragAccel.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtHookDragAccel.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtHookDragAccel.Name = "txtHookDragAccel"
        Me.txtHookDragAccel.Size = New System.Drawing.Size(61, 20)
        Me.txtHookDragAccel.TabIndex = 22
        Me.txtHookDragAccel.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(234, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 13)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "Hook Drag Accel"
        '
        'cmdHookFireSpeed
        '
        Me.cmdHookFireSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdHookFireSpeed.Location = New System.Drawing.Point(419, 58)
        Me.cmdHookFireSpeed.Name = "cmdHookFireSpeed"
        Me.cmdHookFireSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdHookFireSpeed.TabIndex = 20
        Me.cmdHookFireSpeed.UseVisualStyleBackColor = True
        '
        'txtHookFireSpeed
        '
        Me.txtHookFireSpeed.DecimalPlaces = 2
        Me.txtHookFireSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtHookFireSpeed.Location = New System.Drawing.Point(352, 58)
        Me.txtHookFireSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtHookFireSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtHookFireSpeed.Name = "txtHookFireSpeed"
        Me.txtHookFireSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtHookFireSpeed.TabIndex = 19
        Me.txtHookFireSpeed.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(234, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Hook Fire Speed"
        '
        'cmdHookLength
        '
        Me.cmdHookLength.Image = My.Resources.Resources.refresh2
        Me.cmdHookLength.Location = New System.Drawing.Point(419, 32)
        Me.cmdHookLength.Name = "cmdHookLength"
        Me.cmdHookLength.Size = New System.Drawing.Size(37, 20)
        Me.cmdHookLength.TabIndex = 17
        Me.cmdHookLength.UseVisualStyleBackColor = True
        '
        'txtHookLength
        '
        Me.txtHookLength.DecimalPlaces = 2
        Me.txtHookLength.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtHookLength.Location = New System.Drawing.Point(352, 32)
        Me.txtHookLength.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtHookLength.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtHookLength.Name = "txtHookLength"
        Me.txtHookLength.Size = New System.Drawing.Size(61, 20)
        Me.txtHookLength.TabIndex = 16
        Me.txtHookLength.Value = New Decimal(New Integer() {380, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(234, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 13)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Hook Length"
        '
        'cmdVelrampCurvature
        '
        Me.cmdVelrampCurvature.Image = My.Resources.Resources.refresh2
        Me.cmdVelrampCurvature.Location = New System.Drawing.Point(419, 6)
        Me.cmdVelrampCurvature.Name = "cmdVelrampCurvature"
        Me.cmdVelrampCurvature.Size = New System.Drawing.Size(37, 20)
        Me.cmdVelrampCurvature.TabIndex = 14
        Me.cmdVelrampCurvature.UseVisualStyleBackColor = True
        '
        'txtVelrampCurvature
        '
        Me.txtVelrampCurvature.DecimalPlaces = 2
        Me.txtVelrampCurvature.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtVelrampCurvature.Location = New System.Drawing.Point(352, 6)
        Me.txtVelrampCurvature.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtVelrampCurvature.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtVelrampCurvature.Name = "txtVelrampCurvature"
        Me.txtVelrampCurvature.Size = New System.Drawing.Size(61, 20)
        Me.txtVelrampCurvature.TabIndex = 13
        Me.txtVelrampCurvature.Value = New Decimal(New Integer() {14, 0, 0, 65536})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(234, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(94, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Velramp Curvature"
        '
        'cmdGroundJumpImpulse
        '
        Me.cmdGroundJumpImpulse.Image = My.Resources.Resources.refresh2
        Me.cmdGroundJumpImpulse.Location = New System.Drawing.Point(191, 84)
        Me.cmdGroundJumpImpulse.Name = "cmdGroundJumpImpulse"
        Me.cmdGroundJumpImpulse.Size = New System.Drawing.Size(37, 20)
        Me.cmdGroundJumpImpulse.TabIndex = 11
        Me.cmdGroundJumpImpulse.UseVisualStyleBackColor = True
        '
        'txtGroundJumpImpulse
        '
        Me.txtGroundJumpImpulse.DecimalPlaces = 2
        Me.txtGroundJumpImpulse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGroundJumpImpulse.Location = New System.Drawing.Point(124, 84)
        Me.txtGroundJumpImpulse.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGroundJumpImpulse.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGroundJumpImpulse.Name = "txtGroundJumpImpulse"
        Me.txtGroundJumpImpulse.Size = New System.Drawing.Size(61, 20)
        Me.txtGroundJumpImpulse.TabIndex = 10
        Me.txtGroundJumpImpulse.Value = New Decimal(New Integer() {132, 0, 0, 65536})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Ground Jump Impulse"
        '
        'cmdGroundFriction
        '
        Me.cmdGroundFriction.Image = My.Resources.Resources.refresh2
        Me.cmdGroundFriction.Location = New System.Drawing.Point(191, 58)
        Me.cmdGroundFriction.Name = "cmdGroundFriction"
    End Sub

End Class
