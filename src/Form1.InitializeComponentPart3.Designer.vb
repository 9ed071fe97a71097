Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'cmdGroundFriction
        '
        Me.cmdGroundFriction.Size = New System.Drawing.Size(37, 20)
        Me.cmdGroundFriction.TabIndex = 8
        Me.cmdGroundFriction.UseVisualStyleBackColor = True
        '
        'txtGroundFriction
        '
        Me.txtGroundFriction.DecimalPlaces = 2
        Me.txtGroundFriction.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGroundFriction.Location = New System.Drawing.Point(124, 58)
        Me.txtGroundFriction.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGroundFriction.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGroundFriction.Name = "txtGroundFriction"
        Me.txtGroundFriction.Size = New System.Drawing.Size(61, 20)
        Me.txtGroundFriction.TabIndex = 7
        Me.txtGroundFriction.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Ground Friction"
        '
        'cmdGroundControlAccel
        '
        Me.cmdGroundControlAccel.Image = My.Resources.Resources.refresh2
        Me.cmdGroundControlAccel.Location = New System.Drawing.Point(191, 32)
        Me.cmdGroundControlAccel.Name = "cmdGroundControlAccel"
        Me.cmdGroundControlAccel.Size = New System.Drawing.Size(37, 20)
        Me.cmdGroundControlAccel.TabIndex = 5
        Me.cmdGroundControlAccel.UseVisualStyleBackColor = True
        '
        'txtGroundControlAccel
        '
        Me.txtGroundControlAccel.DecimalPlaces = 2
        Me.txtGroundControlAccel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGroundControlAccel.Location = New System.Drawing.Point(124, 32)
        Me.txtGroundControlAccel.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGroundControlAccel.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGroundControlAccel.Name = "txtGroundControlAccel"
        Me.txtGroundControlAccel.Size = New System.Drawing.Size(61, 20)
        Me.txtGroundControlAccel.TabIndex = 4
        Me.txtGroundControlAccel.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Ground Control Accel"
        '
        'cmdGroundControlSpeed
        '
        Me.cmdGroundControlSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdGroundControlSpeed.Location = New System.Drawing.Point(191, 6)
        Me.cmdGroundControlSpeed.Name = "cmdGroundControlSpeed"
        Me.cmdGroundControlSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdGroundControlSpeed.TabIndex = 2
        Me.cmdGroundControlSpeed.UseVisualStyleBackColor = True
        '
        'txtGroundControlSpeed
        '
        Me.txtGroundControlSpeed.DecimalPlaces = 2
        Me.txtGroundControlSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGroundControlSpeed.Location = New System.Drawing.Point(124, 6)
        Me.txtGroundControlSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGroundControlSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGroundControlSpeed.Name = "txtGroundControlSpeed"
        Me.txtGroundControlSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtGroundControlSpeed.TabIndex = 1
        Me.txtGroundControlSpeed.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Ground Control Speed"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmdShotgunSpeed)
        Me.TabPage3.Controls.Add(Me.txtShotgunSpeed)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.txtLaserReach)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.txtGrenadeLifetime)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.txtGrenadeSpeed)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.txtGrenadeCurvature)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.txtShotgunLifetime)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.txtShotgunSpeedDiff)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.txtLaserDamage)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.txtShotgunCurvature)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.txtLaserBouncCost)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.txtGunLifetime)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.txtLaserBounceNum)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.txtGunSpeed)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.txtLaserBounceDelay)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.txtGunCurvature)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.cmdLaserReach)
        Me.TabPage3.Controls.Add(Me.cmdGrenadeLifetime)
        Me.TabPage3.Controls.Add(Me.cmdGrenadeSpeed)
        Me.TabPage3.Controls.Add(Me.cmdGrenadeCurvature)
        Me.TabPage3.Controls.Add(Me.cmdShotgunLifetime)
        Me.TabPage3.Controls.Add(Me.cmdShotgunSpeedDiff)
        Me.TabPage3.Controls.Add(Me.cmdLaserDamage)
        Me.TabPage3.Controls.Add(Me.cmdShotgunCurvature)
        Me.TabPage3.Controls.Add(Me.cmdLaserBounceCost)
        Me.TabPage3.Controls.Add(Me.cmdGunLifetime)
        Me.TabPage3.Controls.Add(Me.cmdLaserBounceNum)
        Me.TabPage3.Controls.Add(Me.cmdGunSpeed)
        Me.TabPage3.Controls.Add(Me.cmdLaserBounceDelay)
        Me.TabPage3.Controls.Add(Me.cmdGunCurvature)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(466, 276)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Weapon"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmdShotgunSpeed
        '
        Me.cmdShotgunSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdShotgunSpeed.Location = New System.Drawing.Point(191, 110)
        Me.cmdShotgunSpeed.Name = "cmdShotgunSpeed"
        Me.cmdShotgunSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdShotgunSpeed.TabIndex = 59
        Me.cmdShotgunSpeed.UseVisualStyleBackColor = True
        '
        'txtShotgunSpeed
        '
        Me.txtShotgunSpeed.DecimalPlaces = 2
        Me.txtShotgunSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtShotgunSpeed.Location = New System.Drawing.Point(124, 110)
        Me.txtShotgunSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtShotgunSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtShotgunSpeed.Name = "txtShotgunSpeed"
        Me.txtShotgunSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtShotgunSpeed.TabIndex = 58
        Me.txtShotgunSpeed.Value = New Decimal(New Integer() {2750, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 112)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(81, 13)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Shotgun Speed"
        '
        'txtLaserReach
        '
        Me.txtLaserReach.DecimalPlaces = 2
        Me.txtLaserReach.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtLaserReach.Location = New System.Drawing.Point(352, 6)
        Me.txtLaserReach.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtLaserReach.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtLaserReach.Name = "txtLaserReach"
        Me.txtLaserReach.Size = New System.Drawing.Size(61, 20)
        Me.txtLaserReach.TabIndex = 55
        Me.txtLaserReach.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(234, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 13)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Laser Reach"
        '
        'txtGrenadeLifetime
        '
        Me.txtGrenadeLifetime.DecimalPlaces = 2
        Me.txtGrenadeLifetime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGrenadeLifetime.Location = New System.Drawing.Point(124, 240)
        Me.txtGrenadeLifetime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGrenadeLifetime.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGrenadeLifetime.Name = "txtGrenadeLifetime"
        Me.txtGrenadeLifetime.Size = New System.Drawing.Size(61, 20)
        Me.txtGrenadeLifetime.TabIndex = 52
        Me.txtGrenadeLifetime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 242)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(87, 13)
        Me.Label48.TabIndex = 51
        Me.Label48.Text = "Grenade Lifetime"
        '
        'txtGrenadeSpeed
        '
        Me.txtGrenadeSpeed.DecimalPlaces = 2
        Me.txtGrenadeSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGrenadeSpeed.Location = New System.Drawing.Point(124, 214)
        Me.txtGrenadeSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGrenadeSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGrenadeSpeed.Name = "txtGrenadeSpeed"
        Me.txtGrenadeSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtGrenadeSpeed.TabIndex = 49
        Me.txtGrenadeSpeed.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 216)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(82, 13)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "Grenade Speed"
        '
        'txtGrenadeCurvature
        '
        Me.txtGrenadeCurvature.DecimalPlaces = 2
        Me.txtGrenadeCurvature.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGrenadeCurvature.Location = New System.Drawing.Point(124, 188)
        Me.txtGrenadeCurvature.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGrenadeCurvature.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGrenadeCurvature.Name = "txtGrenadeCurvature"
        Me.txtGrenadeCurvature.Size = New System.Drawing.Size(61, 20)
        Me.txtGrenadeCurvature.TabIndex = 46
        Me.txtGrenadeCurvature.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 190)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(97, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Grenade Curvature"
        '
        'txtShotgunLifetime
        '
        Me.txtShotgunLifetime.DecimalPlaces = 2
        Me.txtShotgunLifetime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtShotgunLifetime.Location = New System.Drawing.Point(124, 162)
        Me.txtShotgunLifetime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtShotgunLifetime.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtShotgunLifetime.Name = "txtShotgunLifetime"
        Me.txtShotgunLifetime.Size = New System.Drawing.Size(61, 20)
        Me.txtShotgunLifetime.TabIndex = 43
        Me.txtShotgunLifetime.Value = New Decimal(New Integer() {20, 0, 0, 131072})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 164)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(86, 13)
        Me.Label45.TabIndex = 42
        Me.Label45.Text = "Shotgun Lifetime"
        '
        'txtShotgunSpeedDiff
        '
        Me.txtShotgunSpeedDiff.DecimalPlaces = 2
        Me.txtShotgunSpeedDiff.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtShotgunSpeedDiff.Location = New System.Drawing.Point(124, 136)
        Me.txtShotgunSpeedDiff.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtShotgunSpeedDiff.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtShotgunSpeedDiff.Name = "txtShotgunSpeedDiff"
        Me.txtShotgunSpeedDiff.Size = New System.Drawing.Size(61, 20)
        Me.txtShotgunSpeedDiff.TabIndex = 40
        Me.txtShotgunSpeedDiff.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 138)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(103, 13)
        Me.Label46.TabIndex = 39
        Me.Label46.Text = "Shotgun Speed Diff."
        '
        'txtLaserDamage
        '
        Me.txtLaserDamage.DecimalPlaces = 2
        Me.txtLaserDamage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtLaserDamage.Location = New System.Drawing.Point(352, 110)
        Me.txtLaserDamage.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtLaserDamage.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtLaserDamage.Name = "txtLaserDamage"
        Me.txtLaserDamage.Size = New System.Drawing.Size(61, 20)
        Me.txtLaserDamage.TabIndex = 37
        Me.txtLaserDamage.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(234, 112)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Laser Damage"
        '
        'txtShotgunCurvature
        '
        Me.txtShotgunCurvature.DecimalPlaces = 2
        Me.txtShotgunCurvature.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtShotgunCurvature.Location = New System.Drawing.Point(124, 84)
        Me.txtShotgunCurvature.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtShotgunCurvature.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtShotgunCurvature.Name = "txtShotgunCurvature"
        Me.txtShotgunCurvature.Size = New System.Drawing.Size(61, 20)
        Me.txtShotgunCurvature.TabIndex = 34
        Me.txtShotgunCurvature.Value = New Decimal(New Integer() {125, 0, 0, 131072})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 86)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 13)
        Me.Label42.TabIndex = 33
        Me.Label42.Text = "Shotgun Curvature"
        '
        'txtLaserBouncCost
        '
        Me.txtLaserBouncCost.DecimalPlaces = 2
        Me.txtLaserBouncCost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtLaserBouncCost.Location = New System.Drawing.Point(352, 84)
        Me.txtLaserBouncCost.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtLaserBouncCost.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtLaserBouncCost.Name = "txtLaserBouncCost"
        Me.txtLaserBouncCost.Size = New System.Drawing.Size(61, 20)
        Me.txtLaserBouncCost.TabIndex = 31
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(234, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 13)
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "Laser Bounce Cost"
        '
        'txtGunLifetime
        '
        Me.txtGunLifetime.DecimalPlaces = 2
        Me.txtGunLifetime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGunLifetime.Location = New System.Drawing.Point(124, 58)
        Me.txtGunLifetime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGunLifetime.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGunLifetime.Name = "txtGunLifetime"
        Me.txtGunLifetime.Size = New System.Drawing.Size(61, 20)
        Me.txtGunLifetime.TabIndex = 28
        Me.txtGunLifetime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 13)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "Gun Lifetime"
        '
        'txtLaserBounceNum
        '
        Me.txtLaserBounceNum.DecimalPlaces = 2
        Me.txtLaserBounceNum.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtLaserBounceNum.Location = New System.Drawing.Point(352, 58)
        Me.txtLaserBounceNum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtLaserBounceNum.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtLaserBounceNum.Name = "txtLaserBounceNum"
        Me.txtLaserBounceNum.Size = New System.Drawing.Size(61, 20)
        Me.txtLaserBounceNum.TabIndex = 25
        Me.txtLaserBounceNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(234, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(98, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "Laser Bounce Num"
        '
        'txtGunSpeed
        '
        Me.txtGunSpeed.DecimalPlaces = 2
        Me.txtGunSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGunSpeed.Location = New System.Drawing.Point(124, 32)
        Me.txtGunSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGunSpeed.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGunSpeed.Name = "txtGunSpeed"
        Me.txtGunSpeed.Size = New System.Drawing.Size(61, 20)
        Me.txtGunSpeed.TabIndex = 22
        Me.txtGunSpeed.Value = New Decimal(New Integer() {2200, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 34)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 13)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "Gun Speed"
        '
        'txtLaserBounceDelay
        '
        Me.txtLaserBounceDelay.DecimalPlaces = 2
        Me.txtLaserBounceDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtLaserBounceDelay.Location = New System.Drawing.Point(352, 32)
        Me.txtLaserBounceDelay.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtLaserBounceDelay.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtLaserBounceDelay.Name = "txtLaserBounceDelay"
        Me.txtLaserBounceDelay.Size = New System.Drawing.Size(61, 20)
        Me.txtLaserBounceDelay.TabIndex = 19
        Me.txtLaserBounceDelay.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(234, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(103, 13)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "Laser Bounce Delay"
        '
        'txtGunCurvature
        '
        Me.txtGunCurvature.DecimalPlaces = 2
        Me.txtGunCurvature.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtGunCurvature.Location = New System.Drawing.Point(124, 6)
        Me.txtGunCurvature.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtGunCurvature.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.txtGunCurvature.Name = "txtGunCurvature"
        Me.txtGunCurvature.Size = New System.Drawing.Size(61, 20)
        Me.txtGunCurvature.TabIndex = 16
        Me.txtGunCurvature.Value = New Decimal(New Integer() {125, 0, 0, 131072})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Gun Curvature"
        '
        'cmdLaserReach
        '
        Me.cmdLaserReach.Image = My.Resources.Resources.refresh2
        Me.cmdLaserReach.Location = New System.Drawing.Point(419, 6)
        Me.cmdLaserReach.Name = "cmdLaserReach"
        Me.cmdLaserReach.Size = New System.Drawing.Size(37, 20)
        Me.cmdLaserReach.TabIndex = 56
        Me.cmdLaserReach.UseVisualStyleBackColor = True
        '
        'cmdGrenadeLifetime
        '
        Me.cmdGrenadeLifetime.Image = My.Resources.Resources.refresh2
        Me.cmdGrenadeLifetime.Location = New System.Drawing.Point(191, 240)
        Me.cmdGrenadeLifetime.Name = "cmdGrenadeLifetime"
        Me.cmdGrenadeLifetime.Size = New System.Drawing.Size(37, 20)
        Me.cmdGrenadeLifetime.TabIndex = 53
        Me.cmdGrenadeLifetime.UseVisualStyleBackColor = True
        '
        'cmdGrenadeSpeed
        '
        Me.cmdGrenadeSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdGrenadeSpeed.Location = New System.Drawing.Point(191, 214)
        Me.cmdGrenadeSpeed.Name = "cmdGrenadeSpeed"
        Me.cmdGrenadeSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdGrenadeSpeed.TabIndex = 50
        Me.cmdGrenadeSpeed.UseVisualStyleBackColor = True
        '
        'cmdGrenadeCurvature
        '
        Me.cmdGrenadeCurvature.Image = My.Resources.Resources.refresh2
        Me.cmdGrenadeCurvature.Location = New System.Drawing.Point(191, 188)
        Me.cmdGrenadeCurvature.Name = "cmdGrenadeCurvature"
        Me.cmdGrenadeCurvature.Size = New System.Drawing.Size(37, 20)
        Me.cmdGrenadeCurvature.TabIndex = 47
        Me.cmdGrenadeCurvature.UseVisualStyleBackColor = True
        '
        'cmdShotgunLifetime
        '
        Me.cmdShotgunLifetime.Image = My.Resources.Resources.refresh2
        Me.cmdShotgunLifetime.Location = New System.Drawing.Point(191, 162)
        Me.cmdShotgunLifetime.Name = "cmdShotgunLifetime"
        Me.cmdShotgunLifetime.Size = New System.Drawing.Size(37, 20)
        Me.cmdShotgunLifetime.TabIndex = 44
        Me.cmdShotgunLifetime.UseVisualStyleBackColor = True
        '
        'cmdShotgunSpeedDiff
        '
        Me.cmdShotgunSpeedDiff.Image = My.Resources.Resources.refresh2
        Me.cmdShotgunSpeedDiff.Location = New System.Drawing.Point(191, 136)
        Me.cmdShotgunSpeedDiff.Name = "cmdShotgunSpeedDiff"
        Me.cmdShotgunSpeedDiff.Size = New System.Drawing.Size(37, 20)
        Me.cmdShotgunSpeedDiff.TabIndex = 41
        Me.cmdShotgunSpeedDiff.UseVisualStyleBackColor = True
        '
        'cmdLaserDamage
        '
        Me.cmdLaserDamage.Image = My.Resources.Resources.refresh2
        Me.cmdLaserDamage.Location = New System.Drawing.Point(419, 110)
        Me.cmdLaserDamage.Name = "cmdLaserDamage"
        Me.cmdLaserDamage.Size = New System.Drawing.Size(37, 20)
        Me.cmdLaserDamage.TabIndex = 38
        Me.cmdLaserDamage.UseVisualStyleBackColor = True
        '
        'cmdShotgunCurvature
        '
        Me.cmdShotgunCurvature.Image = My.Resources.Resources.refresh2
        Me.cmdShotgunCurvature.Location = New System.Drawing.Point(191, 84)
        Me.cmdShotgunCurvature.Name = "cmdShotgunCurvature"
        Me.cmdShotgunCurvature.Size = New System.Drawing.Size(37, 20)
        Me.cmdShotgunCurvature.TabIndex = 35
        Me.cmdShotgunCurvature.UseVisualStyleBackColor = True
        '
        'cmdLaserBounceCost
        '
        Me.cmdLaserBounceCost.Image = My.Resources.Resources.refresh2
        Me.cmdLaserBounceCost.Location = New System.Drawing.Point(419, 84)
        Me.cmdLaserBounceCost.Name = "cmdLaserBounceCost"
        Me.cmdLaserBounceCost.Size = New System.Drawing.Size(37, 20)
        Me.cmdLaserBounceCost.TabIndex = 32
        Me.cmdLaserBounceCost.UseVisualStyleBackColor = True
        '
        'cmdGunLifetime
        '
        Me.cmdGunLifetime.Image = My.Resources.Resources.refresh2
        Me.cmdGunLifetime.Location = New System.Drawing.Point(191, 58)
        Me.cmdGunLifetime.Name = "cmdGunLifetime"
        Me.cmdGunLifetime.Size = New System.Drawing.Size(37, 20)
        Me.cmdGunLifetime.TabIndex = 29
        Me.cmdGunLifetime.UseVisualStyleBackColor = True
        '
        'cmdLaserBounceNum
        '
        Me.cmdLaserBounceNum.Image = My.Resources.Resources.refresh2
        Me.cmdLaserBounceNum.Location = New System.Drawing.Point(419, 58)
        Me.cmdLaserBounceNum.Name = "cmdLaserBounceNum"
        Me.cmdLaserBounceNum.Size = New System.Drawing.Size(37, 20)
        Me.cmdLaserBounceNum.TabIndex = 26
        Me.cmdLaserBounceNum.UseVisualStyleBackColor = True
        '
        'cmdGunSpeed
        '
        Me.cmdGunSpeed.Image = My.Resources.Resources.refresh2
        Me.cmdGunSpeed.Location = New System.Drawing.Point(191, 32)
        Me.cmdGunSpeed.Name = "cmdGunSpeed"
        Me.cmdGunSpeed.Size = New System.Drawing.Size(37, 20)
        Me.cmdGunSpeed.TabIndex = 23
        Me.cmdGunSpeed.UseVisualStyleBackColor = True
        '
        'cmdLaserBounceDelay
        '
        Me.cmdLaserBounceDelay.Image = My.Resources.Resources.refresh2
        Me.cmdLaserBounceDelay.Location = New System.Drawing.Point(419, 32)
        Me.cmdLaserBounceDelay.Name = "cmdLaserBounceDelay"
        Me.cmdLaserBounceDelay.Size = New System.Drawing.Size(37, 20)
        Me.cmdLaserBounceDelay.TabIndex = 20
        Me.cmdLaserBounceDelay.UseVisualStyleBackColor = True
        '
        'cmdGunCurvature
        '
        Me.cmdGunCurvature.Image = My.Resources.Resources.refresh2
        Me.cmdGunCurvature.Location = New System.Drawing.Point(191, 6)
        Me.cmdGunCurvature.Name = "cmdGunCurvature"
        Me.cmdGunCurvature.Size = New System.Drawing.Size(37, 20)
        Me.cmdGunCurvature.TabIndex = 17
        Me.cmdGunCurvature.UseVisualStyleBackColor = True
        '
        'tabpageTeemo
        '
        Me.tabpageTeemo.Controls.Add(Me.GroupBox8)
        Me.tabpageTeemo.Controls.Add(Me.GroupBox7)
        Me.tabpageTeemo.Location = New System.Drawing.Point(4, 44)
        Me.tabpageTeemo.Name = "tabpageTeemo"
        Me.tabpageTeemo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageTeemo.Size = New System.Drawing.Size(486, 297)
        Me.tabpageTeemo.TabIndex = 4
        Me.tabpageTeemo.Text = "TeeMo"
        Me.tabpageTeemo.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.checkShowMedic)
        Me.GroupBox8.Controls.Add(Me.checkUseGeneral)
        Me.GroupBox8.Controls.Add(Me.checkUseEngineer)
        Me.GroupBox8.Controls.Add(Me.checkUseHooker)
        Me.GroupBox8.Controls.Add(Me.checkCanOverheat)
        Me.GroupBox8.Controls.Add(Me.checkUseMedic)
        Me.GroupBox8.Controls.Add(Me.checkUseSpy)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(222, 183)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        '
        'checkShowMedic
        '
        Me.checkShowMedic.AutoSize = True
        Me.checkShowMedic.Checked = True
        Me.checkShowMedic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkShowMedic.Location = New System.Drawing.Point(17, 19)
        Me.checkShowMedic.Name = "checkShowMedic"
        Me.checkShowMedic.Size = New System.Drawing.Size(108, 17)
        Me.checkShowMedic.TabIndex = 10
        Me.checkShowMedic.Text = "Show medic Icon"
        Me.checkShowMedic.UseVisualStyleBackColor = True
        '
        'checkUseGeneral
        '
        Me.checkUseGeneral.AutoSize = True
        Me.checkUseGeneral.Checked = True
        Me.checkUseGeneral.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkUseGeneral.Location = New System.Drawing.Point(17, 88)
        Me.checkUseGeneral.Name = "checkUseGeneral"
        Me.checkUseGeneral.Size = New System.Drawing.Size(103, 17)
        Me.checkUseGeneral.TabIndex = 13
        Me.checkUseGeneral.Text = "Can use general"
        Me.checkUseGeneral.UseVisualStyleBackColor = True
        '
        'checkUseEngineer
        '
        Me.checkUseEngineer.AutoSize = True
        Me.checkUseEngineer.Checked = True
        Me.checkUseEngineer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkUseEngineer.Location = New System.Drawing.Point(17, 42)
        Me.checkUseEngineer.Name = "checkUseEngineer"
        Me.checkUseEngineer.Size = New System.Drawing.Size(109, 17)
        Me.checkUseEngineer.TabIndex = 11
        Me.checkUseEngineer.Text = "Can use engineer"
        Me.checkUseEngineer.UseVisualStyleBackColor = True
        '
        'checkUseHooker
        '
        Me.checkUseHooker.AutoSize = True
        Me.checkUseHooker.Checked = True
        Me.checkUseHooker.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkUseHooker.Location = New System.Drawing.Point(17, 111)
        Me.checkUseHooker.Name = "checkUseHooker"
        Me.checkUseHooker.Size = New System.Drawing.Size(101, 17)
        Me.checkUseHooker.TabIndex = 14
        Me.checkUseHooker.Text = "Can use hooker"
        Me.checkUseHooker.UseVisualStyleBackColor = True
        '
        'checkCanOverheat
        '
        Me.checkCanOverheat.AutoSize = True
        Me.checkCanOverheat.Checked = True
        Me.checkCanOverheat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkCanOverheat.Location = New System.Drawing.Point(17, 157)
        Me.checkCanOverheat.Name = "checkCanOverheat"
        Me.checkCanOverheat.Size = New System.Drawing.Size(138, 17)
        Me.checkCanOverheat.TabIndex = 16
        Me.checkCanOverheat.Text = "Weapons can overheat"
        Me.checkCanOverheat.UseVisualStyleBackColor = True
        '
        'checkUseMedic
        '
        Me.checkUseMedic.AutoSize = True
        Me.checkUseMedic.Checked = True
        Me.checkUseMedic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkUseMedic.Location = New System.Drawing.Point(17, 134)
        Me.checkUseMedic.Name = "checkUseMedic"
        Me.checkUseMedic.Size = New System.Drawing.Size(96, 17)
        Me.checkUseMedic.TabIndex = 15
        Me.checkUseMedic.Text = "Can use medic"
        Me.checkUseMedic.UseVisualStyleBackColor = True
        '
        'checkUseSpy
        '
        Me.checkUseSpy.AutoSize = True
        Me.checkUseSpy.Checked = True
        Me.checkUseSpy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkUseSpy.Location = New System.Drawing.Point(17, 65)
        Me.checkUseSpy.Name = "checkUseSpy"
        Me.checkUseSpy.Size = New System.Drawing.Size(84, 17)
        Me.checkUseSpy.TabIndex = 12
        Me.checkUseSpy.Text = "Can use spy"
        Me.checkUseSpy.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.txtMaxEngineers)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.txtMaxSpys)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.txtMaxMedics)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.txtMaxTurrets)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(222, 119)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "max Engineers:"
        '
        'txtMaxEngineers
        '
        Me.txtMaxEngineers.Location = New System.Drawing.Point(122, 14)
        Me.txtMaxEngineers.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.txtMaxEngineers.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMaxEngineers.Name = "txtMaxEngineers"
        Me.txtMaxEngineers.Size = New System.Drawing.Size(85, 20)
        Me.txtMaxEngineers.TabIndex = 3
        Me.txtMaxEngineers.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 42)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 13)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "max Spys:"
        '
        'txtMaxSpys
        '
        Me.txtMaxSpys.Location = New System.Drawing.Point(122, 40)
        Me.txtMaxSpys.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.txtMaxSpys.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMaxSpys.Name = "txtMaxSpys"
        Me.txtMaxSpys.Size = New System.Drawing.Size(85, 20)
        Me.txtMaxSpys.TabIndex = 5
        Me.txtMaxSpys.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 68)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 13)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "max Medics:"
        '
        'txtMaxMedics
        '
        Me.txtMaxMedics.Location = New System.Drawing.Point(122, 66)
        Me.txtMaxMedics.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.txtMaxMedics.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMaxMedics.Name = "txtMaxMedics"
        Me.txtMaxMedics.Size = New System.Drawing.Size(85, 20)
        Me.txtMaxMedics.TabIndex = 7
        Me.txtMaxMedics.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 94)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 13)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "max Turrets of Laser:"
        '
        'txtMaxTurrets
        '
        Me.txtMaxTurrets.Location = New System.Drawing.Point(122, 92)
        Me.txtMaxTurrets.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.txtMaxTurrets.Name = "txtMaxTurrets"
        Me.txtMaxTurrets.Size = New System.Drawing.Size(85, 20)
        Me.txtMaxTurrets.TabIndex = 9
        Me.txtMaxTurrets.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'tabpageDummyDrag
        '
        Me.tabpageDummyDrag.Controls.Add(Me.GroupBox9)
        Me.tabpageDummyDrag.Location = New System.Drawing.Point(4, 44)
        Me.tabpageDummyDrag.Name = "tabpageDummyDrag"
        Me.tabpageDummyDrag.Size = New System.Drawing.Size(486, 297)
        Me.tabpageDummyDrag.TabIndex = 0
        Me.tabpageDummyDrag.Text = "Dummy Drag"
        Me.tabpageDummyDrag.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtNoHookTime)
        Me.GroupBox9.Controls.Add(Me.checkEndlessDrag)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.checkDummyHook)
        Me.GroupBox9.Controls.Add(Me.txtHammerPower)
        Me.GroupBox9.Controls.Add(Me.checkTeleport2)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.txtJumperAdd)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.txtSpeedUpAdd)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.txtSpeedUpMult)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(239, 240)
        Me.GroupBox9.TabIndex = 34
        Me.GroupBox9.TabStop = False
        '
        'txtNoHookTime
        '
        Me.txtNoHookTime.Location = New System.Drawing.Point(142, 131)
        Me.txtNoHookTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtNoHookTime.Name = "txtNoHookTime"
        Me.txtNoHookTime.Size = New System.Drawing.Size(84, 20)
        Me.txtNoHookTime.TabIndex = 37
        Me.txtNoHookTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'checkEndlessDrag
        '
        Me.checkEndlessDrag.AutoSize = True
        Me.checkEndlessDrag.Location = New System.Drawing.Point(9, 211)
        Me.checkEndlessDrag.Name = "checkEndlessDrag"
        Me.checkEndlessDrag.Size = New System.Drawing.Size(89, 17)
        Me.checkEndlessDrag.TabIndex = 2
        Me.checkEndlessDrag.Text = "Endless Drag"
        Me.checkEndlessDrag.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 133)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(108, 13)
        Me.Label65.TabIndex = 36
        Me.Label65.Text = "No Hook Time (sec.):"
        '
        'checkDummyHook
        '
        Me.checkDummyHook.AutoSize = True
        Me.checkDummyHook.Checked = True
        Me.checkDummyHook.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkDummyHook.Location = New System.Drawing.Point(9, 188)
        Me.checkDummyHook.Name = "checkDummyHook"
        Me.checkDummyHook.Size = New System.Drawing.Size(114, 17)
        Me.checkDummyHook.TabIndex = 1
        Me.checkDummyHook.Text = "Only Dummy Hook"
        Me.checkDummyHook.UseVisualStyleBackColor = True
        '
        'txtHammerPower
        '
        Me.txtHammerPower.Location = New System.Drawing.Point(142, 105)
        Me.txtHammerPower.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtHammerPower.Name = "txtHammerPower"
        Me.txtHammerPower.Size = New System.Drawing.Size(84, 20)
        Me.txtHammerPower.TabIndex = 35
        Me.txtHammerPower.Value = New Decimal(New Integer() {10, 0, 0, 0})
    End Sub
End Class
