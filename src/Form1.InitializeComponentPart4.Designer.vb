Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'checkTeleport2
        '
        Me.checkTeleport2.AutoSize = True
        Me.checkTeleport2.Checked = True
        Me.checkTeleport2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkTeleport2.Location = New System.Drawing.Point(9, 165)
        Me.checkTeleport2.Name = "checkTeleport2"
        Me.checkTeleport2.Size = New System.Drawing.Size(65, 17)
        Me.checkTeleport2.TabIndex = 0
        Me.checkTeleport2.Text = "Teleport"
        Me.checkTeleport2.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 107)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(82, 13)
        Me.Label64.TabIndex = 34
        Me.Label64.Text = "Hammer Power:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(101, 13)
        Me.Label63.TabIndex = 28
        Me.Label63.Text = "Boost Multiplication:"
        '
        'txtJumperAdd
        '
        Me.txtJumperAdd.Location = New System.Drawing.Point(142, 66)
        Me.txtJumperAdd.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtJumperAdd.Name = "txtJumperAdd"
        Me.txtJumperAdd.Size = New System.Drawing.Size(84, 20)
        Me.txtJumperAdd.TabIndex = 33
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 42)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 13)
        Me.Label62.TabIndex = 29
        Me.Label62.Text = "Boost Power:"
        '
        'txtSpeedUpAdd
        '
        Me.txtSpeedUpAdd.Location = New System.Drawing.Point(142, 40)
        Me.txtSpeedUpAdd.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtSpeedUpAdd.Name = "txtSpeedUpAdd"
        Me.txtSpeedUpAdd.Size = New System.Drawing.Size(84, 20)
        Me.txtSpeedUpAdd.TabIndex = 32
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 68)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 13)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "Jumper Power:"
        '
        'txtSpeedUpMult
        '
        Me.txtSpeedUpMult.Location = New System.Drawing.Point(142, 14)
        Me.txtSpeedUpMult.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtSpeedUpMult.Name = "txtSpeedUpMult"
        Me.txtSpeedUpMult.Size = New System.Drawing.Size(84, 20)
        Me.txtSpeedUpMult.TabIndex = 31
        Me.txtSpeedUpMult.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'tabpageZombie
        '
        Me.tabpageZombie.Controls.Add(Me.GroupBox10)
        Me.tabpageZombie.Location = New System.Drawing.Point(4, 44)
        Me.tabpageZombie.Name = "tabpageZombie"
        Me.tabpageZombie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageZombie.Size = New System.Drawing.Size(486, 297)
        Me.tabpageZombie.TabIndex = 5
        Me.tabpageZombie.Text = "Zombie"
        Me.tabpageZombie.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.txtLives)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(212, 44)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(72, 13)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Human Lives:"
        '
        'txtLives
        '
        Me.txtLives.Location = New System.Drawing.Point(103, 14)
        Me.txtLives.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtLives.Name = "txtLives"
        Me.txtLives.Size = New System.Drawing.Size(100, 20)
        Me.txtLives.TabIndex = 1
        Me.txtLives.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'tabpageCatching
        '
        Me.tabpageCatching.Controls.Add(Me.GroupBox14)
        Me.tabpageCatching.Controls.Add(Me.GroupBox13)
        Me.tabpageCatching.Controls.Add(Me.GroupBox12)
        Me.tabpageCatching.Controls.Add(Me.GroupBox11)
        Me.tabpageCatching.Location = New System.Drawing.Point(4, 44)
        Me.tabpageCatching.Name = "tabpageCatching"
        Me.tabpageCatching.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageCatching.Size = New System.Drawing.Size(486, 297)
        Me.tabpageCatching.TabIndex = 6
        Me.tabpageCatching.Text = "Catching"
        Me.tabpageCatching.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.checkDeathtileChangeTeam)
        Me.GroupBox14.Controls.Add(Me.checkStrip2)
        Me.GroupBox14.Controls.Add(Me.checkLaserjumps2)
        Me.GroupBox14.Controls.Add(Me.checkRainbowAll)
        Me.GroupBox14.Controls.Add(Me.checkRainbowTeam)
        Me.GroupBox14.Controls.Add(Me.checkRainbowAdmin)
        Me.GroupBox14.Controls.Add(Me.checkInstagib)
        Me.GroupBox14.Controls.Add(Me.checkSpawnWeapons)
        Me.GroupBox14.Controls.Add(Me.checkSpawnPickups)
        Me.GroupBox14.Controls.Add(Me.checkTeleport3)
        Me.GroupBox14.Controls.Add(Me.checkSpecCatch)
        Me.GroupBox14.Controls.Add(Me.checkSelfdamage)
        Me.GroupBox14.Controls.Add(Me.checkWeapons)
        Me.GroupBox14.Controls.Add(Me.checkShowName)
        Me.GroupBox14.Location = New System.Drawing.Point(252, 78)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(228, 230)
        Me.GroupBox14.TabIndex = 45
        Me.GroupBox14.TabStop = False
        '
        'checkDeathtileChangeTeam
        '
        Me.checkDeathtileChangeTeam.AutoSize = True
        Me.checkDeathtileChangeTeam.Location = New System.Drawing.Point(9, 176)
        Me.checkDeathtileChangeTeam.Name = "checkDeathtileChangeTeam"
        Me.checkDeathtileChangeTeam.Size = New System.Drawing.Size(143, 17)
        Me.checkDeathtileChangeTeam.TabIndex = 15
        Me.checkDeathtileChangeTeam.Text = "Deathtiles Change Team"
        Me.checkDeathtileChangeTeam.UseVisualStyleBackColor = True
        '
        'checkStrip2
        '
        Me.checkStrip2.AutoSize = True
        Me.checkStrip2.Location = New System.Drawing.Point(9, 153)
        Me.checkStrip2.Name = "checkStrip2"
        Me.checkStrip2.Size = New System.Drawing.Size(152, 17)
        Me.checkStrip2.TabIndex = 14
        Me.checkStrip2.Text = "Lose weapon after teleport"
        Me.checkStrip2.UseVisualStyleBackColor = True
        '
        'checkLaserjumps2
        '
        Me.checkLaserjumps2.AutoSize = True
        Me.checkLaserjumps2.Location = New System.Drawing.Point(133, 130)
        Me.checkLaserjumps2.Name = "checkLaserjumps2"
        Me.checkLaserjumps2.Size = New System.Drawing.Size(79, 17)
        Me.checkLaserjumps2.TabIndex = 13
        Me.checkLaserjumps2.Text = "Laserjumps"
        Me.checkLaserjumps2.UseVisualStyleBackColor = True
        '
        'checkRainbowAll
        '
        Me.checkRainbowAll.AutoSize = True
        Me.checkRainbowAll.Location = New System.Drawing.Point(9, 84)
        Me.checkRainbowAll.Name = "checkRainbowAll"
        Me.checkRainbowAll.Size = New System.Drawing.Size(82, 17)
        Me.checkRainbowAll.TabIndex = 12
        Me.checkRainbowAll.Text = "Rainbow All"
        Me.checkRainbowAll.UseVisualStyleBackColor = True
        '
        'checkRainbowTeam
        '
        Me.checkRainbowTeam.AutoSize = True
        Me.checkRainbowTeam.Location = New System.Drawing.Point(9, 130)
        Me.checkRainbowTeam.Name = "checkRainbowTeam"
        Me.checkRainbowTeam.Size = New System.Drawing.Size(98, 17)
        Me.checkRainbowTeam.TabIndex = 11
        Me.checkRainbowTeam.Text = "Rainbow Team"
        Me.checkRainbowTeam.UseVisualStyleBackColor = True
        '
        'checkRainbowAdmin
        '
        Me.checkRainbowAdmin.AutoSize = True
        Me.checkRainbowAdmin.Location = New System.Drawing.Point(9, 107)
        Me.checkRainbowAdmin.Name = "checkRainbowAdmin"
        Me.checkRainbowAdmin.Size = New System.Drawing.Size(100, 17)
        Me.checkRainbowAdmin.TabIndex = 10
        Me.checkRainbowAdmin.Text = "Rainbow Admin"
        Me.checkRainbowAdmin.UseVisualStyleBackColor = True
        '
        'checkInstagib
        '
        Me.checkInstagib.AutoSize = True
        Me.checkInstagib.Location = New System.Drawing.Point(133, 107)
        Me.checkInstagib.Name = "checkInstagib"
        Me.checkInstagib.Size = New System.Drawing.Size(63, 17)
        Me.checkInstagib.TabIndex = 9
        Me.checkInstagib.Text = "Instagib"
        Me.checkInstagib.UseVisualStyleBackColor = True
        '
        'checkSpawnWeapons
        '
        Me.checkSpawnWeapons.AutoSize = True
        Me.checkSpawnWeapons.Location = New System.Drawing.Point(9, 38)
        Me.checkSpawnWeapons.Name = "checkSpawnWeapons"
        Me.checkSpawnWeapons.Size = New System.Drawing.Size(108, 17)
        Me.checkSpawnWeapons.TabIndex = 8
        Me.checkSpawnWeapons.Text = "Spawn Weapons"
        Me.checkSpawnWeapons.UseVisualStyleBackColor = True
        '
        'checkSpawnPickups
        '
        Me.checkSpawnPickups.AutoSize = True
        Me.checkSpawnPickups.Location = New System.Drawing.Point(9, 15)
        Me.checkSpawnPickups.Name = "checkSpawnPickups"
        Me.checkSpawnPickups.Size = New System.Drawing.Size(100, 17)
        Me.checkSpawnPickups.TabIndex = 7
        Me.checkSpawnPickups.Text = "Spawn Pickups"
        Me.checkSpawnPickups.UseVisualStyleBackColor = True
        '
        'checkTeleport3
        '
        Me.checkTeleport3.AutoSize = True
        Me.checkTeleport3.Location = New System.Drawing.Point(133, 61)
        Me.checkTeleport3.Name = "checkTeleport3"
        Me.checkTeleport3.Size = New System.Drawing.Size(65, 17)
        Me.checkTeleport3.TabIndex = 6
        Me.checkTeleport3.Text = "Teleport"
        Me.checkTeleport3.UseVisualStyleBackColor = True
        '
        'checkSpecCatch
        '
        Me.checkSpecCatch.AutoSize = True
        Me.checkSpecCatch.Location = New System.Drawing.Point(9, 61)
        Me.checkSpecCatch.Name = "checkSpecCatch"
        Me.checkSpecCatch.Size = New System.Drawing.Size(82, 17)
        Me.checkSpecCatch.TabIndex = 5
        Me.checkSpecCatch.Text = "Spec Catch"
        Me.checkSpecCatch.UseVisualStyleBackColor = True
        '
        'checkSelfdamage
        '
        Me.checkSelfdamage.AutoSize = True
        Me.checkSelfdamage.Location = New System.Drawing.Point(133, 38)
        Me.checkSelfdamage.Name = "checkSelfdamage"
        Me.checkSelfdamage.Size = New System.Drawing.Size(82, 17)
        Me.checkSelfdamage.TabIndex = 4
        Me.checkSelfdamage.Text = "Selfdamage"
        Me.checkSelfdamage.UseVisualStyleBackColor = True
        '
        'checkWeapons
        '
        Me.checkWeapons.AutoSize = True
        Me.checkWeapons.Checked = True
        Me.checkWeapons.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkWeapons.Location = New System.Drawing.Point(133, 15)
        Me.checkWeapons.Name = "checkWeapons"
        Me.checkWeapons.Size = New System.Drawing.Size(72, 17)
        Me.checkWeapons.TabIndex = 1
        Me.checkWeapons.Text = "Weapons"
        Me.checkWeapons.UseVisualStyleBackColor = True
        '
        'checkShowName
        '
        Me.checkShowName.AutoSize = True
        Me.checkShowName.Location = New System.Drawing.Point(133, 84)
        Me.checkShowName.Name = "checkShowName"
        Me.checkShowName.Size = New System.Drawing.Size(84, 17)
        Me.checkShowName.TabIndex = 0
        Me.checkShowName.Text = "Show Name"
        Me.checkShowName.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label69)
        Me.GroupBox13.Controls.Add(Me.txtTeleportNum)
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Controls.Add(Me.Label74)
        Me.GroupBox13.Controls.Add(Me.Label70)
        Me.GroupBox13.Controls.Add(Me.txtNewRound)
        Me.GroupBox13.Controls.Add(Me.Label68)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.Label67)
        Me.GroupBox13.Controls.Add(Me.txtGravityAdd)
        Me.GroupBox13.Controls.Add(Me.txtRegeneration)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.txtNextVote)
        Me.GroupBox13.Controls.Add(Me.txtJumperAdd2)
        Me.GroupBox13.Controls.Add(Me.txtSpeedUpMult2)
        Me.GroupBox13.Controls.Add(Me.txtSpeedUpAdd2)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 78)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(228, 230)
        Me.GroupBox13.TabIndex = 44
        Me.GroupBox13.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(74, 13)
        Me.Label69.TabIndex = 28
        Me.Label69.Text = "Regeneration:"
        '
        'txtTeleportNum
        '
        Me.txtTeleportNum.Location = New System.Drawing.Point(138, 196)
        Me.txtTeleportNum.Maximum = New Decimal(New Integer() {78, 0, 0, 0})
        Me.txtTeleportNum.Name = "txtTeleportNum"
        Me.txtTeleportNum.Size = New System.Drawing.Size(84, 20)
        Me.txtTeleportNum.TabIndex = 43
        Me.txtTeleportNum.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 172)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(86, 13)
        Me.Label71.TabIndex = 29
        Me.Label71.Text = "Next Vote (sec.):"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 198)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(106, 13)
        Me.Label74.TabIndex = 42
        Me.Label74.Text = "Number of Teleports:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 42)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(101, 13)
        Me.Label70.TabIndex = 30
        Me.Label70.Text = "Boost Multiplication:"
        '
        'txtNewRound
        '
        Me.txtNewRound.Location = New System.Drawing.Point(138, 144)
        Me.txtNewRound.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtNewRound.Name = "txtNewRound"
        Me.txtNewRound.Size = New System.Drawing.Size(84, 20)
        Me.txtNewRound.TabIndex = 41
        Me.txtNewRound.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 68)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(70, 13)
        Me.Label68.TabIndex = 31
        Me.Label68.Text = "Boost Power:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 146)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(96, 13)
        Me.Label73.TabIndex = 40
        Me.Label73.Text = "New Round (sec.):"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 94)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 13)
        Me.Label67.TabIndex = 32
        Me.Label67.Text = "Jumper Power:"
        '
        'txtGravityAdd
        '
        Me.txtGravityAdd.Location = New System.Drawing.Point(138, 118)
        Me.txtGravityAdd.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtGravityAdd.Name = "txtGravityAdd"
        Me.txtGravityAdd.Size = New System.Drawing.Size(84, 20)
        Me.txtGravityAdd.TabIndex = 39
        '
        'txtRegeneration
        '
        Me.txtRegeneration.Location = New System.Drawing.Point(138, 14)
        Me.txtRegeneration.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtRegeneration.Name = "txtRegeneration"
        Me.txtRegeneration.Size = New System.Drawing.Size(84, 20)
        Me.txtRegeneration.TabIndex = 33
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 120)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 13)
        Me.Label72.TabIndex = 38
        Me.Label72.Text = "Gravity Power:"
        '
        'txtNextVote
        '
        Me.txtNextVote.Location = New System.Drawing.Point(138, 170)
        Me.txtNextVote.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtNextVote.Name = "txtNextVote"
        Me.txtNextVote.Size = New System.Drawing.Size(84, 20)
        Me.txtNextVote.TabIndex = 34
        Me.txtNextVote.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'txtJumperAdd2
        '
        Me.txtJumperAdd2.Location = New System.Drawing.Point(138, 92)
        Me.txtJumperAdd2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtJumperAdd2.Name = "txtJumperAdd2"
        Me.txtJumperAdd2.Size = New System.Drawing.Size(84, 20)
        Me.txtJumperAdd2.TabIndex = 37
        '
        'txtSpeedUpMult2
        '
        Me.txtSpeedUpMult2.Location = New System.Drawing.Point(138, 40)
        Me.txtSpeedUpMult2.Name = "txtSpeedUpMult2"
        Me.txtSpeedUpMult2.Size = New System.Drawing.Size(84, 20)
        Me.txtSpeedUpMult2.TabIndex = 35
        Me.txtSpeedUpMult2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txtSpeedUpAdd2
        '
        Me.txtSpeedUpAdd2.Location = New System.Drawing.Point(138, 66)
        Me.txtSpeedUpAdd2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.txtSpeedUpAdd2.Name = "txtSpeedUpAdd2"
        Me.txtSpeedUpAdd2.Size = New System.Drawing.Size(84, 20)
        Me.txtSpeedUpAdd2.TabIndex = 36
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.checkJetpack)
        Me.GroupBox12.Controls.Add(Me.checkJumpboost)
        Me.GroupBox12.Controls.Add(Me.checkInfiniteJump)
        Me.GroupBox12.Location = New System.Drawing.Point(252, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(228, 66)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "For Admin"
        '
        'checkJetpack
        '
        Me.checkJetpack.AutoSize = True
        Me.checkJetpack.Checked = True
        Me.checkJetpack.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkJetpack.Location = New System.Drawing.Point(9, 19)
        Me.checkJetpack.Name = "checkJetpack"
        Me.checkJetpack.Size = New System.Drawing.Size(64, 17)
        Me.checkJetpack.TabIndex = 2
        Me.checkJetpack.Text = "Jetpack"
        Me.checkJetpack.UseVisualStyleBackColor = True
        '
        'checkJumpboost
        '
        Me.checkJumpboost.AutoSize = True
        Me.checkJumpboost.Location = New System.Drawing.Point(118, 19)
        Me.checkJumpboost.Name = "checkJumpboost"
        Me.checkJumpboost.Size = New System.Drawing.Size(77, 17)
        Me.checkJumpboost.TabIndex = 2
        Me.checkJumpboost.Text = "Jumpboost"
        Me.checkJumpboost.UseVisualStyleBackColor = True
        '
        'checkInfiniteJump
        '
        Me.checkInfiniteJump.AutoSize = True
        Me.checkInfiniteJump.Location = New System.Drawing.Point(9, 43)
        Me.checkInfiniteJump.Name = "checkInfiniteJump"
        Me.checkInfiniteJump.Size = New System.Drawing.Size(85, 17)
        Me.checkInfiniteJump.TabIndex = 2
        Me.checkInfiniteJump.Text = "Infinite Jump"
        Me.checkInfiniteJump.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.checkStartGrenade)
        Me.GroupBox11.Controls.Add(Me.checkStartLaser)
        Me.GroupBox11.Controls.Add(Me.checkStartGun)
        Me.GroupBox11.Controls.Add(Me.checkStartShotgun)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(229, 66)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Start Weapon"
        '
        'checkStartGrenade
        '
        Me.checkStartGrenade.AutoSize = True
        Me.checkStartGrenade.Checked = True
        Me.checkStartGrenade.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkStartGrenade.Location = New System.Drawing.Point(101, 42)
        Me.checkStartGrenade.Name = "checkStartGrenade"
        Me.checkStartGrenade.Size = New System.Drawing.Size(67, 17)
        Me.checkStartGrenade.TabIndex = 3
        Me.checkStartGrenade.Text = "Grenade"
        Me.checkStartGrenade.UseVisualStyleBackColor = True
        '
        'checkStartLaser
        '
        Me.checkStartLaser.AutoSize = True
        Me.checkStartLaser.Checked = True
        Me.checkStartLaser.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkStartLaser.Location = New System.Drawing.Point(9, 42)
        Me.checkStartLaser.Name = "checkStartLaser"
        Me.checkStartLaser.Size = New System.Drawing.Size(52, 17)
        Me.checkStartLaser.TabIndex = 4
        Me.checkStartLaser.Text = "Laser"
        Me.checkStartLaser.UseVisualStyleBackColor = True
        '
        'checkStartGun
        '
        Me.checkStartGun.AutoSize = True
        Me.checkStartGun.Checked = True
        Me.checkStartGun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkStartGun.Location = New System.Drawing.Point(9, 19)
        Me.checkStartGun.Name = "checkStartGun"
        Me.checkStartGun.Size = New System.Drawing.Size(46, 17)
        Me.checkStartGun.TabIndex = 1
        Me.checkStartGun.Text = "Gun"
        Me.checkStartGun.UseVisualStyleBackColor = True
        '
        'checkStartShotgun
        '
        Me.checkStartShotgun.AutoSize = True
        Me.checkStartShotgun.Checked = True
        Me.checkStartShotgun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkStartShotgun.Location = New System.Drawing.Point(101, 19)
        Me.checkStartShotgun.Name = "checkStartShotgun"
        Me.checkStartShotgun.Size = New System.Drawing.Size(66, 17)
        Me.checkStartShotgun.TabIndex = 2
        Me.checkStartShotgun.Text = "Shotgun"
        Me.checkStartShotgun.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.SeaShell
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdToolNew, Me.cmdToolOpen, Me.cmdToolSave, Me.ToolStripSeparator4, Me.cmdToolRunSrv, Me.cmdToolRunTW})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(496, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(50, 346)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cmdToolNew
        '
        Me.cmdToolNew.Image = My.Resources.Resources.document_48
        Me.cmdToolNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdToolNew.Name = "cmdToolNew"
        Me.cmdToolNew.Size = New System.Drawing.Size(48, 49)
        Me.cmdToolNew.Text = "New"
        Me.cmdToolNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdToolOpen
        '
        Me.cmdToolOpen.Image = My.Resources.Resources.folder_48
        Me.cmdToolOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdToolOpen.Name = "cmdToolOpen"
        Me.cmdToolOpen.Size = New System.Drawing.Size(48, 49)
        Me.cmdToolOpen.Text = "Open"
        Me.cmdToolOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdToolSave
        '
        Me.cmdToolSave.Image = My.Resources.Resources.save_48
        Me.cmdToolSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdToolSave.Name = "cmdToolSave"
        Me.cmdToolSave.Size = New System.Drawing.Size(48, 49)
        Me.cmdToolSave.Text = "Save"
        Me.cmdToolSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(48, 6)
        '
        'cmdToolRunSrv
        '
        Me.cmdToolRunSrv.Image = My.Resources.Resources.RunSrv
        Me.cmdToolRunSrv.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdToolRunSrv.Name = "cmdToolRunSrv"
        Me.cmdToolRunSrv.Size = New System.Drawing.Size(48, 49)
        Me.cmdToolRunSrv.Text = "Run Srv"
        Me.cmdToolRunSrv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdToolRunTW
        '
        Me.cmdToolRunTW.Image = My.Resources.Resources.tw
        Me.cmdToolRunTW.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdToolRunTW.Name = "cmdToolRunTW"
        Me.cmdToolRunTW.Size = New System.Drawing.Size(48, 49)
        Me.cmdToolRunTW.Text = "Run TW"
        Me.cmdToolRunTW.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(48, 6)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "XML Files (*.xml)|*.xml"
        Me.SaveFileDialog1.Title = "Save Settings"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "XML Files (*.xml)|*.xml"
        Me.OpenFileDialog1.Title = "Open Settings"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.white_corner
        Me.PictureBox1.Location = New System.Drawing.Point(476, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 370)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabOne)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teeworlds Server Creator 3.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tabOne.ResumeLayout(False)
        Me.TabPageNormal.ResumeLayout(False)
        Me.TabPageNormal.PerformLayout()
        CType(Me.txtPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txtVoteKickBantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeambalancetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpectatorslots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundPerMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarmup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtTimelimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScorelimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabPageInsta.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txtSpawnProtect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpageRace.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.txtReservedSlots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumperPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoostPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoostMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickupRespawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabPageTuning.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.txtVelrampStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelrampRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGravity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHookDragSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAirJumpImpulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAirFriction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAirControlAccel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAirControlSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHookDragAccel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHookFireSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHookLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelrampCurvature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroundJumpImpulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroundFriction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroundControlAccel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroundControlSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.txtShotgunSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLaserReach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrenadeLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrenadeSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrenadeCurvature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotgunLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotgunSpeedDiff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLaserDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotgunCurvature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLaserBouncCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGunLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLaserBounceNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGunSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLaserBounceDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGunCurvature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpageTeemo.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.txtMaxEngineers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxSpys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxMedics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxTurrets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpageDummyDrag.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.txtNoHookTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHammerPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumperAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpeedUpAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpeedUpMult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpageZombie.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.txtLives, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpageCatching.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.txtTeleportNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGravityAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegeneration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNextVote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumperAdd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpeedUpMult2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpeedUpAdd2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
