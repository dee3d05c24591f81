Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.tabCStatistics.SuspendLayout()
        Me.tabStatisticsAccuracy.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox436.SuspendLayout()
        Me.grpAccuracyWeaponType.SuspendLayout()
        Me.GroupBox480.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpAccuracyFoodSongMelee.SuspendLayout()
        Me.GroupBox476.SuspendLayout()
        Me.GroupBox475.SuspendLayout()
        Me.grpAccuracyAccuracyPlus.SuspendLayout()
        Me.grpAccuracyBlueMage.SuspendLayout()
        Me.tabStatisticsDelay.SuspendLayout()
        Me.grpDelayMartialArts.SuspendLayout()
        CType(Me.numDelayMartialArtsJP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDelayDualWield.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.numDelayWeaponSkillTPWSHits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStatisticsDelayOutputMeleeHaste.SuspendLayout()
        Me.grpDelayCorsairRolls.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpDelayBardSongs.SuspendLayout()
        CType(Me.trbStatisticsDelayMarchEnhancement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDelaySpells.SuspendLayout()
        Me.grpDelayJobAbilityTrait.SuspendLayout()
        Me.grpDelayMiscellaneous.SuspendLayout()
        Me.grpStatisticsDelayHasteEquipment.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.GroupBox510.SuspendLayout()
        Me.tabStatisticsSkillCaps.SuspendLayout()
        Me.GroupBox552.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox549.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox112.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.TableLayoutPanel103.SuspendLayout()
        Me.tabStatisticsMagic.SuspendLayout()
        Me.tabCMagic.SuspendLayout()
        Me.tabMagicEnhancing.SuspendLayout()
        Me.tabCEnhancing.SuspendLayout()
        Me.tabMagicEnhancingStoneskin.SuspendLayout()
        Me.GroupBox371.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.grpStoneskinDisplay.SuspendLayout()
        Me.GroupBox369.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.tabMagicEnhancingEnSpell.SuspendLayout()
        Me.GroupBox545.SuspendLayout()
        Me.GroupBox542.SuspendLayout()
        Me.GroupBox544.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.GroupBox543.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.GroupBox534.SuspendLayout()
        Me.GroupBox535.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.GroupBox372.SuspendLayout()
        Me.tabMagicHealing.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.grpStatisticsMagicHealingWeather.SuspendLayout()
        Me.grpStatisticsMagicHealingHealingSkillPlus.SuspendLayout()
        Me.grpStatisticsMagicHealingDay.SuspendLayout()
        Me.grpStatisticsMagicHealingJobAbilities.SuspendLayout()
        Me.grpStatisticsMagicHealingVITPlus.SuspendLayout()
        Me.grpStatisticsMagicHealingMNDCHRPlus.SuspendLayout()
        Me.tlpStatisticsMagicHealingBlueMagic.SuspendLayout()
        Me.TableLayoutPanel104.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grpStatisticsMagicHealingCurePotencyPlus.SuspendLayout()
        Me.tabMagicBlueMagic.SuspendLayout()
        Me.tabCStatisticsDelayDWMA.SuspendLayout()
        Me.tabStatisticsDelayDualWield.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabCStatistics
        '
        Me.tabCStatistics.Controls.Add(Me.tabStatisticsAccuracy)
        Me.tabCStatistics.Controls.Add(Me.tabStatisticsDelay)
        Me.tabCStatistics.Controls.Add(Me.tabStatisticsSkillCaps)
        Me.tabCStatistics.Controls.Add(Me.tabStatisticsMagic)
        Me.tabCStatistics.Location = New System.Drawing.Point(12, 12)
        Me.tabCStatistics.Name = "tabCStatistics"
        Me.tabCStatistics.SelectedIndex = 0
        Me.tabCStatistics.Size = New System.Drawing.Size(900, 537)
        Me.tabCStatistics.TabIndex = 2
        '
        'tabStatisticsAccuracy
        '
        Me.tabStatisticsAccuracy.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatisticsAccuracy.Controls.Add(Me.TableLayoutPanel6)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label35)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label34)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label33)
        Me.tabStatisticsAccuracy.Controls.Add(Me.GroupBox8)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyLevel)
        Me.tabStatisticsAccuracy.Controls.Add(Me.GroupBox436)
        Me.tabStatisticsAccuracy.Controls.Add(Me.cmbAccuracyMainJob)
        Me.tabStatisticsAccuracy.Controls.Add(Me.grpAccuracyWeaponType)
        Me.tabStatisticsAccuracy.Controls.Add(Me.cmbAccuracySubJob)
        Me.tabStatisticsAccuracy.Controls.Add(Me.GroupBox480)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label618)
        Me.tabStatisticsAccuracy.Controls.Add(Me.grpAccuracyFoodSongMelee)
        Me.tabStatisticsAccuracy.Controls.Add(Me.lblAccuracyDexAgi)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyDex)
        Me.tabStatisticsAccuracy.Controls.Add(Me.grpAccuracyAccuracyPlus)
        Me.tabStatisticsAccuracy.Controls.Add(Me.lblAccuracyAccuracyPlus)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label755)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyWeaponSkillWeapon)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyWeaponSkill)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyDexPlus)
        Me.tabStatisticsAccuracy.Controls.Add(Me.Label753)
        Me.tabStatisticsAccuracy.Controls.Add(Me.txtAccuracyEquipment)
        Me.tabStatisticsAccuracy.Controls.Add(Me.grpAccuracyBlueMage)
        Me.tabStatisticsAccuracy.Location = New System.Drawing.Point(4, 22)
        Me.tabStatisticsAccuracy.Name = "tabStatisticsAccuracy"
        Me.tabStatisticsAccuracy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatisticsAccuracy.Size = New System.Drawing.Size(892, 511)
        Me.tabStatisticsAccuracy.TabIndex = 0
        Me.tabStatisticsAccuracy.Text = "Accuracy"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.lblAccuracyTotal, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1415, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.lblAccuracyHitRate, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.lblAccuracyTotalAccuracy, 0, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(456, 16)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(356, 44)
        Me.TableLayoutPanel6.TabIndex = 41
        '
        'lblAccuracyTotal
        '
        Me.lblAccuracyTotal.AutoSize = True
        Me.lblAccuracyTotal.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblAccuracyTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuracyTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblAccuracyTotal.Location = New System.Drawing.Point(181, 0)
        Me.lblAccuracyTotal.Name = "lblAccuracyTotal"
        Me.lblAccuracyTotal.Size = New System.Drawing.Size(14, 22)
        Me.lblAccuracyTotal.TabIndex = 12
        Me.lblAccuracyTotal.Text = "0"
        Me.lblAccuracyTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1415
        '
        Me.Label1415.AutoSize = True
        Me.Label1415.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1415.Location = New System.Drawing.Point(74, 22)
        Me.Label1415.Name = "Label1415"
        Me.Label1415.Size = New System.Drawing.Size(101, 22)
        Me.Label1415.TabIndex = 36
        Me.Label1415.Text = "Estimated Hit-Rate:"
        Me.Label1415.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAccuracyHitRate
        '
        Me.lblAccuracyHitRate.AutoSize = True
        Me.lblAccuracyHitRate.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblAccuracyHitRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuracyHitRate.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblAccuracyHitRate.Location = New System.Drawing.Point(181, 22)
        Me.lblAccuracyHitRate.Name = "lblAccuracyHitRate"
        Me.lblAccuracyHitRate.Size = New System.Drawing.Size(27, 22)
        Me.lblAccuracyHitRate.TabIndex = 35
        Me.lblAccuracyHitRate.Text = "0%"
        Me.lblAccuracyHitRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAccuracyTotalAccuracy
        '
        Me.lblAccuracyTotalAccuracy.AutoSize = True
        Me.lblAccuracyTotalAccuracy.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAccuracyTotalAccuracy.Location = New System.Drawing.Point(93, 0)
        Me.lblAccuracyTotalAccuracy.Name = "lblAccuracyTotalAccuracy"
        Me.lblAccuracyTotalAccuracy.Size = New System.Drawing.Size(82, 22)
        Me.lblAccuracyTotalAccuracy.TabIndex = 28
        Me.lblAccuracyTotalAccuracy.Text = "Total Accuracy:"
        Me.lblAccuracyTotalAccuracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(112, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(15, 13)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "+"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(46, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 13)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "On Weapon:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "On Status Display:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.radAccuracyAccuracyTypeRanged)
        Me.GroupBox8.Controls.Add(Me.radAccuracyAccuracyTypeMelee)
        Me.GroupBox8.Location = New System.Drawing.Point(320, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(97, 67)
        Me.GroupBox8.TabIndex = 37
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Accuracy Type"
        '
        'radAccuracyAccuracyTypeRanged
        '
        Me.radAccuracyAccuracyTypeRanged.AutoSize = True
        Me.radAccuracyAccuracyTypeRanged.Location = New System.Drawing.Point(11, 43)
        Me.radAccuracyAccuracyTypeRanged.Name = "radAccuracyAccuracyTypeRanged"
        Me.radAccuracyAccuracyTypeRanged.Size = New System.Drawing.Size(62, 17)
        Me.radAccuracyAccuracyTypeRanged.TabIndex = 1
        Me.radAccuracyAccuracyTypeRanged.Text = "Ranged"
        Me.radAccuracyAccuracyTypeRanged.UseVisualStyleBackColor = True
        '
        'radAccuracyAccuracyTypeMelee
        '
        Me.radAccuracyAccuracyTypeMelee.AutoSize = True
        Me.radAccuracyAccuracyTypeMelee.Checked = True
        Me.radAccuracyAccuracyTypeMelee.Location = New System.Drawing.Point(11, 20)
        Me.radAccuracyAccuracyTypeMelee.Name = "radAccuracyAccuracyTypeMelee"
        Me.radAccuracyAccuracyTypeMelee.Size = New System.Drawing.Size(53, 17)
        Me.radAccuracyAccuracyTypeMelee.TabIndex = 0
        Me.radAccuracyAccuracyTypeMelee.TabStop = True
        Me.radAccuracyAccuracyTypeMelee.Text = "Melee"
        Me.radAccuracyAccuracyTypeMelee.UseVisualStyleBackColor = True
        '
        'txtAccuracyLevel
        '
        Me.txtAccuracyLevel.Location = New System.Drawing.Point(15, 17)
        Me.txtAccuracyLevel.MaxLength = 2
        Me.txtAccuracyLevel.Name = "txtAccuracyLevel"
        Me.txtAccuracyLevel.Size = New System.Drawing.Size(21, 21)
        Me.txtAccuracyLevel.TabIndex = 0
        Me.txtAccuracyLevel.Text = "99"
        Me.txtAccuracyLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox436
        '
        Me.GroupBox436.Controls.Add(Me.cmbStatisticsAccuracyMonsters)
        Me.GroupBox436.Controls.Add(Me.chkStatisticsAccuracyFeint)
        Me.GroupBox436.Controls.Add(Me.chkStatisticsAccuracyGravity)
        Me.GroupBox436.Controls.Add(Me.txtAccuracyMonsterEvasion)
        Me.GroupBox436.Controls.Add(Me.Label1413)
        Me.GroupBox436.Controls.Add(Me.txtAccuracyMonsterLevel)
        Me.GroupBox436.Controls.Add(Me.Label1411)
        Me.GroupBox436.Location = New System.Drawing.Point(431, 66)
        Me.GroupBox436.Name = "GroupBox436"
        Me.GroupBox436.Size = New System.Drawing.Size(205, 107)
        Me.GroupBox436.TabIndex = 34
        Me.GroupBox436.TabStop = False
        Me.GroupBox436.Text = "Enemy Information"
        '
        'cmbStatisticsAccuracyMonsters
        '
        Me.cmbStatisticsAccuracyMonsters.BackColor = System.Drawing.SystemColors.Control
        Me.cmbStatisticsAccuracyMonsters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsAccuracyMonsters.FormattingEnabled = True
        Me.cmbStatisticsAccuracyMonsters.Items.AddRange(New Object() {"No Food", "Ambrosia", "Black Curry", "Boiled Tuna Head", "Bream Risotto", "Bream Sushi", "Bream Sushi +1", "Carp Sushi", "Crab Sushi", "Crab Sushi +1", "Dorado Sushi", "Dorado Sushi +1", "Eyeball Soup", "Fatty Tuna Sushi", "Hedgehog Pie", "Ikra Gunkan", "Ikra Gunkan +1", "Jack-o'-Lantern", "Marinara Pizza", "Marinara Pizza +1", "Optical Soup", "Porcupine Pie", "Rice Dumpling", "Sea Bass Croute", "Sea Spray Risotto", "Seafood Stewpot", "Sole Sushi", "Sole Sushi +1", "Sopa Pez Blanco", "Squid Sushi", "Squid Sushi +1", "Tentacle Sushi", "Tentacle Sushi +1", "Tuna Sushi", "Urchin Sushi", "Urchin Sushi +1", "Whitefish Stew", "Yahata Sushi"})
        Me.cmbStatisticsAccuracyMonsters.Location = New System.Drawing.Point(34, 70)
        Me.cmbStatisticsAccuracyMonsters.MaxDropDownItems = 50
        Me.cmbStatisticsAccuracyMonsters.Name = "cmbStatisticsAccuracyMonsters"
        Me.cmbStatisticsAccuracyMonsters.Size = New System.Drawing.Size(137, 21)
        Me.cmbStatisticsAccuracyMonsters.TabIndex = 31
        Me.cmbStatisticsAccuracyMonsters.Visible = False
        '
        'chkStatisticsAccuracyFeint
        '
        Me.chkStatisticsAccuracyFeint.AutoSize = True
        Me.chkStatisticsAccuracyFeint.Location = New System.Drawing.Point(135, 45)
        Me.chkStatisticsAccuracyFeint.Name = "chkStatisticsAccuracyFeint"
        Me.chkStatisticsAccuracyFeint.Size = New System.Drawing.Size(50, 17)
        Me.chkStatisticsAccuracyFeint.TabIndex = 11
        Me.chkStatisticsAccuracyFeint.Text = "Feint"
        Me.chkStatisticsAccuracyFeint.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyGravity
        '
        Me.chkStatisticsAccuracyGravity.AutoSize = True
        Me.chkStatisticsAccuracyGravity.Location = New System.Drawing.Point(135, 18)
        Me.chkStatisticsAccuracyGravity.Name = "chkStatisticsAccuracyGravity"
        Me.chkStatisticsAccuracyGravity.Size = New System.Drawing.Size(61, 17)
        Me.chkStatisticsAccuracyGravity.TabIndex = 10
        Me.chkStatisticsAccuracyGravity.Text = "Gravity"
        Me.chkStatisticsAccuracyGravity.UseVisualStyleBackColor = True
        '
        'txtAccuracyMonsterEvasion
        '
        Me.txtAccuracyMonsterEvasion.Location = New System.Drawing.Point(76, 43)
        Me.txtAccuracyMonsterEvasion.MaxLength = 3
        Me.txtAccuracyMonsterEvasion.Name = "txtAccuracyMonsterEvasion"
        Me.txtAccuracyMonsterEvasion.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyMonsterEvasion.TabIndex = 8
        Me.txtAccuracyMonsterEvasion.Text = "426"
        Me.txtAccuracyMonsterEvasion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1413
        '
        Me.Label1413.AutoSize = True
        Me.Label1413.Location = New System.Drawing.Point(22, 46)
        Me.Label1413.Name = "Label1413"
        Me.Label1413.Size = New System.Drawing.Size(48, 13)
        Me.Label1413.TabIndex = 9
        Me.Label1413.Text = "Evasion:"
        Me.Label1413.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAccuracyMonsterLevel
        '
        Me.txtAccuracyMonsterLevel.Location = New System.Drawing.Point(76, 16)
        Me.txtAccuracyMonsterLevel.MaxLength = 3
        Me.txtAccuracyMonsterLevel.Name = "txtAccuracyMonsterLevel"
        Me.txtAccuracyMonsterLevel.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyMonsterLevel.TabIndex = 6
        Me.txtAccuracyMonsterLevel.Text = "104"
        Me.txtAccuracyMonsterLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1411
        '
        Me.Label1411.AutoSize = True
        Me.Label1411.Location = New System.Drawing.Point(34, 19)
        Me.Label1411.Name = "Label1411"
        Me.Label1411.Size = New System.Drawing.Size(36, 13)
        Me.Label1411.TabIndex = 7
        Me.Label1411.Text = "Level:"
        Me.Label1411.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbAccuracyMainJob
        '
        Me.cmbAccuracyMainJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccuracyMainJob.FormattingEnabled = True
        Me.cmbAccuracyMainJob.Items.AddRange(New Object() {"Unlisted Main-Job", "Ranger", "Dragoon", "Blue Mage", "Dancer"})
        Me.cmbAccuracyMainJob.Location = New System.Drawing.Point(42, 17)
        Me.cmbAccuracyMainJob.Name = "cmbAccuracyMainJob"
        Me.cmbAccuracyMainJob.Size = New System.Drawing.Size(113, 21)
        Me.cmbAccuracyMainJob.TabIndex = 1
        '
        'grpAccuracyWeaponType
        '
        Me.grpAccuracyWeaponType.Controls.Add(Me.chkStatisticsAccuracyTwoHanded)
        Me.grpAccuracyWeaponType.Enabled = False
        Me.grpAccuracyWeaponType.Location = New System.Drawing.Point(289, 335)
        Me.grpAccuracyWeaponType.Name = "grpAccuracyWeaponType"
        Me.grpAccuracyWeaponType.Size = New System.Drawing.Size(136, 40)
        Me.grpAccuracyWeaponType.TabIndex = 33
        Me.grpAccuracyWeaponType.TabStop = False
        Me.grpAccuracyWeaponType.Text = "Weapon Type"
        Me.grpAccuracyWeaponType.Visible = False
        '
        'chkStatisticsAccuracyTwoHanded
        '
        Me.chkStatisticsAccuracyTwoHanded.AutoSize = True
        Me.chkStatisticsAccuracyTwoHanded.Location = New System.Drawing.Point(25, 17)
        Me.chkStatisticsAccuracyTwoHanded.Name = "chkStatisticsAccuracyTwoHanded"
        Me.chkStatisticsAccuracyTwoHanded.Size = New System.Drawing.Size(87, 17)
        Me.chkStatisticsAccuracyTwoHanded.TabIndex = 0
        Me.chkStatisticsAccuracyTwoHanded.Text = "Two-Handed"
        Me.chkStatisticsAccuracyTwoHanded.UseVisualStyleBackColor = True
        '
        'cmbAccuracySubJob
        '
        Me.cmbAccuracySubJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccuracySubJob.FormattingEnabled = True
        Me.cmbAccuracySubJob.Items.AddRange(New Object() {"Unlisted Sub-Job", "Ranger", "Dragoon", "Dancer"})
        Me.cmbAccuracySubJob.Location = New System.Drawing.Point(179, 17)
        Me.cmbAccuracySubJob.Name = "cmbAccuracySubJob"
        Me.cmbAccuracySubJob.Size = New System.Drawing.Size(110, 21)
        Me.cmbAccuracySubJob.TabIndex = 2
        '
        'GroupBox480
        '
        Me.GroupBox480.Controls.Add(Me.cmbStatisticsAccuracyClosedPositionMerits)
        Me.GroupBox480.Controls.Add(Me.GroupBox1)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracySouleater)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyAggressor)
        Me.GroupBox480.Controls.Add(Me.cmbStatisticsAccuracyAmbushMerits)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyFocus)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyClosedPosition)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyTempleCrown)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyHasso)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyYonin)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyComposure)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyAmbush)
        Me.GroupBox480.Controls.Add(Me.chkStatisticsAccuracyInnin)
        Me.GroupBox480.Location = New System.Drawing.Point(431, 179)
        Me.GroupBox480.Name = "GroupBox480"
        Me.GroupBox480.Size = New System.Drawing.Size(205, 326)
        Me.GroupBox480.TabIndex = 32
        Me.GroupBox480.TabStop = False
        Me.GroupBox480.Text = "Job Abilities and Traits"
        '
        'cmbStatisticsAccuracyClosedPositionMerits
        '
        Me.cmbStatisticsAccuracyClosedPositionMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsAccuracyClosedPositionMerits.Enabled = False
        Me.cmbStatisticsAccuracyClosedPositionMerits.FormattingEnabled = True
        Me.cmbStatisticsAccuracyClosedPositionMerits.Items.AddRange(New Object() {"1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        Me.cmbStatisticsAccuracyClosedPositionMerits.Location = New System.Drawing.Point(110, 72)
        Me.cmbStatisticsAccuracyClosedPositionMerits.Name = "cmbStatisticsAccuracyClosedPositionMerits"
        Me.cmbStatisticsAccuracyClosedPositionMerits.Size = New System.Drawing.Size(76, 21)
        Me.cmbStatisticsAccuracyClosedPositionMerits.TabIndex = 43
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbStatisticsAccuracyHunterRoll)
        Me.GroupBox1.Controls.Add(Me.chkStatisticsAccuracyHunterRoll)
        Me.GroupBox1.Controls.Add(Me.chkStatisticsAccuracyHunterRollRNG)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 250)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(193, 70)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Phantom Roll"
        '
        'cmbStatisticsAccuracyHunterRoll
        '
        Me.cmbStatisticsAccuracyHunterRoll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsAccuracyHunterRoll.Enabled = False
        Me.cmbStatisticsAccuracyHunterRoll.FormattingEnabled = True
        Me.cmbStatisticsAccuracyHunterRoll.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "Bust"})
        Me.cmbStatisticsAccuracyHunterRoll.Location = New System.Drawing.Point(111, 20)
        Me.cmbStatisticsAccuracyHunterRoll.MaxDropDownItems = 20
        Me.cmbStatisticsAccuracyHunterRoll.Name = "cmbStatisticsAccuracyHunterRoll"
        Me.cmbStatisticsAccuracyHunterRoll.Size = New System.Drawing.Size(50, 21)
        Me.cmbStatisticsAccuracyHunterRoll.TabIndex = 47
        '
        'chkStatisticsAccuracyHunterRoll
        '
        Me.chkStatisticsAccuracyHunterRoll.AutoSize = True
        Me.chkStatisticsAccuracyHunterRoll.Location = New System.Drawing.Point(19, 22)
        Me.chkStatisticsAccuracyHunterRoll.Name = "chkStatisticsAccuracyHunterRoll"
        Me.chkStatisticsAccuracyHunterRoll.Size = New System.Drawing.Size(86, 17)
        Me.chkStatisticsAccuracyHunterRoll.TabIndex = 44
        Me.chkStatisticsAccuracyHunterRoll.Text = "Hunter's Roll"
        Me.chkStatisticsAccuracyHunterRoll.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyHunterRollRNG
        '
        Me.chkStatisticsAccuracyHunterRollRNG.AutoSize = True
        Me.chkStatisticsAccuracyHunterRollRNG.Enabled = False
        Me.chkStatisticsAccuracyHunterRollRNG.Location = New System.Drawing.Point(96, 47)
        Me.chkStatisticsAccuracyHunterRollRNG.Name = "chkStatisticsAccuracyHunterRollRNG"
        Me.chkStatisticsAccuracyHunterRollRNG.Size = New System.Drawing.Size(86, 17)
        Me.chkStatisticsAccuracyHunterRollRNG.TabIndex = 45
        Me.chkStatisticsAccuracyHunterRollRNG.Text = "With Ranger"
        Me.chkStatisticsAccuracyHunterRollRNG.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracySouleater
        '
        Me.chkStatisticsAccuracySouleater.AutoSize = True
        Me.chkStatisticsAccuracySouleater.Location = New System.Drawing.Point(6, 209)
        Me.chkStatisticsAccuracySouleater.Name = "chkStatisticsAccuracySouleater"
        Me.chkStatisticsAccuracySouleater.Size = New System.Drawing.Size(72, 17)
        Me.chkStatisticsAccuracySouleater.TabIndex = 33
        Me.chkStatisticsAccuracySouleater.Text = "Souleater"
        Me.chkStatisticsAccuracySouleater.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyAggressor
        '
        Me.chkStatisticsAccuracyAggressor.AutoSize = True
        Me.chkStatisticsAccuracyAggressor.Location = New System.Drawing.Point(6, 20)
        Me.chkStatisticsAccuracyAggressor.Name = "chkStatisticsAccuracyAggressor"
        Me.chkStatisticsAccuracyAggressor.Size = New System.Drawing.Size(75, 17)
        Me.chkStatisticsAccuracyAggressor.TabIndex = 32
        Me.chkStatisticsAccuracyAggressor.Text = "Aggressor"
        Me.chkStatisticsAccuracyAggressor.UseVisualStyleBackColor = True
        '
        'cmbStatisticsAccuracyAmbushMerits
        '
        Me.cmbStatisticsAccuracyAmbushMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsAccuracyAmbushMerits.Enabled = False
        Me.cmbStatisticsAccuracyAmbushMerits.FormattingEnabled = True
        Me.cmbStatisticsAccuracyAmbushMerits.Items.AddRange(New Object() {"1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        Me.cmbStatisticsAccuracyAmbushMerits.Location = New System.Drawing.Point(110, 45)
        Me.cmbStatisticsAccuracyAmbushMerits.Name = "cmbStatisticsAccuracyAmbushMerits"
        Me.cmbStatisticsAccuracyAmbushMerits.Size = New System.Drawing.Size(76, 21)
        Me.cmbStatisticsAccuracyAmbushMerits.TabIndex = 42
        '
        'chkStatisticsAccuracyFocus
        '
        Me.chkStatisticsAccuracyFocus.AutoSize = True
        Me.chkStatisticsAccuracyFocus.Location = New System.Drawing.Point(6, 128)
        Me.chkStatisticsAccuracyFocus.Name = "chkStatisticsAccuracyFocus"
        Me.chkStatisticsAccuracyFocus.Size = New System.Drawing.Size(54, 17)
        Me.chkStatisticsAccuracyFocus.TabIndex = 32
        Me.chkStatisticsAccuracyFocus.Text = "Focus"
        Me.chkStatisticsAccuracyFocus.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyClosedPosition
        '
        Me.chkStatisticsAccuracyClosedPosition.AutoSize = True
        Me.chkStatisticsAccuracyClosedPosition.Location = New System.Drawing.Point(6, 74)
        Me.chkStatisticsAccuracyClosedPosition.Name = "chkStatisticsAccuracyClosedPosition"
        Me.chkStatisticsAccuracyClosedPosition.Size = New System.Drawing.Size(98, 17)
        Me.chkStatisticsAccuracyClosedPosition.TabIndex = 42
        Me.chkStatisticsAccuracyClosedPosition.Text = "Closed Position"
        Me.chkStatisticsAccuracyClosedPosition.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyTempleCrown
        '
        Me.chkStatisticsAccuracyTempleCrown.AutoSize = True
        Me.chkStatisticsAccuracyTempleCrown.Enabled = False
        Me.chkStatisticsAccuracyTempleCrown.Location = New System.Drawing.Point(83, 128)
        Me.chkStatisticsAccuracyTempleCrown.Name = "chkStatisticsAccuracyTempleCrown"
        Me.chkStatisticsAccuracyTempleCrown.Size = New System.Drawing.Size(94, 17)
        Me.chkStatisticsAccuracyTempleCrown.TabIndex = 34
        Me.chkStatisticsAccuracyTempleCrown.Text = "Temple Crown"
        Me.chkStatisticsAccuracyTempleCrown.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyHasso
        '
        Me.chkStatisticsAccuracyHasso.AutoSize = True
        Me.chkStatisticsAccuracyHasso.Location = New System.Drawing.Point(6, 155)
        Me.chkStatisticsAccuracyHasso.Name = "chkStatisticsAccuracyHasso"
        Me.chkStatisticsAccuracyHasso.Size = New System.Drawing.Size(55, 17)
        Me.chkStatisticsAccuracyHasso.TabIndex = 38
        Me.chkStatisticsAccuracyHasso.Text = "Hasso"
        Me.chkStatisticsAccuracyHasso.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyYonin
        '
        Me.chkStatisticsAccuracyYonin.AutoSize = True
        Me.chkStatisticsAccuracyYonin.Location = New System.Drawing.Point(83, 182)
        Me.chkStatisticsAccuracyYonin.Name = "chkStatisticsAccuracyYonin"
        Me.chkStatisticsAccuracyYonin.Size = New System.Drawing.Size(52, 17)
        Me.chkStatisticsAccuracyYonin.TabIndex = 41
        Me.chkStatisticsAccuracyYonin.Text = "Yonin"
        Me.chkStatisticsAccuracyYonin.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyComposure
        '
        Me.chkStatisticsAccuracyComposure.AutoSize = True
        Me.chkStatisticsAccuracyComposure.Location = New System.Drawing.Point(6, 101)
        Me.chkStatisticsAccuracyComposure.Name = "chkStatisticsAccuracyComposure"
        Me.chkStatisticsAccuracyComposure.Size = New System.Drawing.Size(80, 17)
        Me.chkStatisticsAccuracyComposure.TabIndex = 39
        Me.chkStatisticsAccuracyComposure.Text = "Composure"
        Me.chkStatisticsAccuracyComposure.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyAmbush
        '
        Me.chkStatisticsAccuracyAmbush.AutoSize = True
        Me.chkStatisticsAccuracyAmbush.Location = New System.Drawing.Point(6, 47)
        Me.chkStatisticsAccuracyAmbush.Name = "chkStatisticsAccuracyAmbush"
        Me.chkStatisticsAccuracyAmbush.Size = New System.Drawing.Size(64, 17)
        Me.chkStatisticsAccuracyAmbush.TabIndex = 45
        Me.chkStatisticsAccuracyAmbush.Text = "Ambush"
        Me.chkStatisticsAccuracyAmbush.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracyInnin
        '
        Me.chkStatisticsAccuracyInnin.AutoSize = True
        Me.chkStatisticsAccuracyInnin.Location = New System.Drawing.Point(6, 182)
        Me.chkStatisticsAccuracyInnin.Name = "chkStatisticsAccuracyInnin"
        Me.chkStatisticsAccuracyInnin.Size = New System.Drawing.Size(50, 17)
        Me.chkStatisticsAccuracyInnin.TabIndex = 40
        Me.chkStatisticsAccuracyInnin.Text = "Innin"
        Me.chkStatisticsAccuracyInnin.UseVisualStyleBackColor = True
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Location = New System.Drawing.Point(161, 20)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(11, 13)
        Me.Label618.TabIndex = 4
        Me.Label618.Text = "/"
        '
        'grpAccuracyFoodSongMelee
        '
        Me.grpAccuracyFoodSongMelee.Controls.Add(Me.GroupBox476)
        Me.grpAccuracyFoodSongMelee.Controls.Add(Me.GroupBox475)
        Me.grpAccuracyFoodSongMelee.Controls.Add(Me.cmbStatisticsAccuracyFood)
        Me.grpAccuracyFoodSongMelee.Location = New System.Drawing.Point(161, 179)
        Me.grpAccuracyFoodSongMelee.Name = "grpAccuracyFoodSongMelee"
        Me.grpAccuracyFoodSongMelee.Size = New System.Drawing.Size(264, 150)
        Me.grpAccuracyFoodSongMelee.TabIndex = 29
        Me.grpAccuracyFoodSongMelee.TabStop = False
        Me.grpAccuracyFoodSongMelee.Text = "Food and Song Effects"
        '
        'GroupBox476
        '
        Me.GroupBox476.Controls.Add(Me.chkStatisticsAccuracySongI)
        Me.GroupBox476.Controls.Add(Me.chkStatisticsAccuracySongII)
        Me.GroupBox476.Controls.Add(Me.chkStatisticsAccuracySoulVoice)
        Me.GroupBox476.Location = New System.Drawing.Point(161, 20)
        Me.GroupBox476.Name = "GroupBox476"
        Me.GroupBox476.Size = New System.Drawing.Size(95, 124)
        Me.GroupBox476.TabIndex = 31
        Me.GroupBox476.TabStop = False
        Me.GroupBox476.Text = "Bard Songs"
        '
        'chkStatisticsAccuracySongI
        '
        Me.chkStatisticsAccuracySongI.AutoSize = True
        Me.chkStatisticsAccuracySongI.Location = New System.Drawing.Point(11, 31)
        Me.chkStatisticsAccuracySongI.Name = "chkStatisticsAccuracySongI"
        Me.chkStatisticsAccuracySongI.Size = New System.Drawing.Size(73, 17)
        Me.chkStatisticsAccuracySongI.TabIndex = 32
        Me.chkStatisticsAccuracySongI.Text = "Madrigal I"
        Me.chkStatisticsAccuracySongI.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracySongII
        '
        Me.chkStatisticsAccuracySongII.AutoSize = True
        Me.chkStatisticsAccuracySongII.Location = New System.Drawing.Point(11, 54)
        Me.chkStatisticsAccuracySongII.Name = "chkStatisticsAccuracySongII"
        Me.chkStatisticsAccuracySongII.Size = New System.Drawing.Size(77, 17)
        Me.chkStatisticsAccuracySongII.TabIndex = 32
        Me.chkStatisticsAccuracySongII.Text = "Madrigal II"
        Me.chkStatisticsAccuracySongII.UseVisualStyleBackColor = True
        '
        'chkStatisticsAccuracySoulVoice
        '
        Me.chkStatisticsAccuracySoulVoice.AutoSize = True
        Me.chkStatisticsAccuracySoulVoice.Location = New System.Drawing.Point(11, 77)
        Me.chkStatisticsAccuracySoulVoice.Name = "chkStatisticsAccuracySoulVoice"
        Me.chkStatisticsAccuracySoulVoice.Size = New System.Drawing.Size(74, 17)
        Me.chkStatisticsAccuracySoulVoice.TabIndex = 33
        Me.chkStatisticsAccuracySoulVoice.Text = "Soul Voice"
        Me.chkStatisticsAccuracySoulVoice.UseVisualStyleBackColor = True
        '
        'GroupBox475
        '
        Me.GroupBox475.Controls.Add(Me.txtStatisticsAccuracyFood)
        Me.GroupBox475.Location = New System.Drawing.Point(6, 47)
        Me.GroupBox475.Name = "GroupBox475"
        Me.GroupBox475.Size = New System.Drawing.Size(149, 97)
        Me.GroupBox475.TabIndex = 34
        Me.GroupBox475.TabStop = False
        Me.GroupBox475.Text = "Food Effect"
        '
        'txtStatisticsAccuracyFood
        '
        Me.txtStatisticsAccuracyFood.BackColor = System.Drawing.SystemColors.Control
        Me.txtStatisticsAccuracyFood.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStatisticsAccuracyFood.Location = New System.Drawing.Point(6, 20)
        Me.txtStatisticsAccuracyFood.Multiline = True
        Me.txtStatisticsAccuracyFood.Name = "txtStatisticsAccuracyFood"
        Me.txtStatisticsAccuracyFood.ReadOnly = True
        Me.txtStatisticsAccuracyFood.Size = New System.Drawing.Size(137, 71)
        Me.txtStatisticsAccuracyFood.TabIndex = 34
        Me.txtStatisticsAccuracyFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbStatisticsAccuracyFood
        '
        Me.cmbStatisticsAccuracyFood.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsAccuracyFood.FormattingEnabled = True
        Me.cmbStatisticsAccuracyFood.Location = New System.Drawing.Point(12, 20)
        Me.cmbStatisticsAccuracyFood.MaxDropDownItems = 40
        Me.cmbStatisticsAccuracyFood.Name = "cmbStatisticsAccuracyFood"
        Me.cmbStatisticsAccuracyFood.Size = New System.Drawing.Size(137, 21)
        Me.cmbStatisticsAccuracyFood.TabIndex = 30
        '
        'lblAccuracyDexAgi
        '
        Me.lblAccuracyDexAgi.AutoSize = True
        Me.lblAccuracyDexAgi.Location = New System.Drawing.Point(47, 47)
        Me.lblAccuracyDexAgi.Name = "lblAccuracyDexAgi"
        Me.lblAccuracyDexAgi.Size = New System.Drawing.Size(30, 13)
        Me.lblAccuracyDexAgi.TabIndex = 5
        Me.lblAccuracyDexAgi.Text = "DEX:"
        Me.lblAccuracyDexAgi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAccuracyDex
        '
        Me.txtAccuracyDex.Location = New System.Drawing.Point(83, 44)
        Me.txtAccuracyDex.MaxLength = 3
        Me.txtAccuracyDex.Name = "txtAccuracyDex"
        Me.txtAccuracyDex.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyDex.TabIndex = 3
        Me.txtAccuracyDex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpAccuracyAccuracyPlus
        '
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyFeet)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyRing2)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyEar2)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyAmmo)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyLegs)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyRing1)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyEar1)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyRange)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyWaist)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyHands)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyNeck)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracySub)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyBack)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyBody)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyHead)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.txtAccuracyMain)
        Me.grpAccuracyAccuracyPlus.Controls.Add(Me.Label756)
        Me.grpAccuracyAccuracyPlus.Location = New System.Drawing.Point(9, 179)
        Me.grpAccuracyAccuracyPlus.Name = "grpAccuracyAccuracyPlus"
        Me.grpAccuracyAccuracyPlus.Size = New System.Drawing.Size(146, 150)
        Me.grpAccuracyAccuracyPlus.TabIndex = 15
        Me.grpAccuracyAccuracyPlus.TabStop = False
        Me.grpAccuracyAccuracyPlus.Text = "Accuracy+"
        '
        'txtAccuracyFeet
        '
        Me.txtAccuracyFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtAccuracyFeet.MaxLength = 3
        Me.txtAccuracyFeet.Name = "txtAccuracyFeet"
        Me.txtAccuracyFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyFeet.TabIndex = 23
        Me.txtAccuracyFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyRing2
        '
        Me.txtAccuracyRing2.Location = New System.Drawing.Point(108, 90)
        Me.txtAccuracyRing2.MaxLength = 3
        Me.txtAccuracyRing2.Name = "txtAccuracyRing2"
        Me.txtAccuracyRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyRing2.TabIndex = 19
        Me.txtAccuracyRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyEar2
        '
        Me.txtAccuracyEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtAccuracyEar2.MaxLength = 3
        Me.txtAccuracyEar2.Name = "txtAccuracyEar2"
        Me.txtAccuracyEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyEar2.TabIndex = 15
        Me.txtAccuracyEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyAmmo
        '
        Me.txtAccuracyAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtAccuracyAmmo.MaxLength = 3
        Me.txtAccuracyAmmo.Name = "txtAccuracyAmmo"
        Me.txtAccuracyAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyAmmo.TabIndex = 11
        Me.txtAccuracyAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyLegs
        '
        Me.txtAccuracyLegs.Location = New System.Drawing.Point(76, 116)
        Me.txtAccuracyLegs.MaxLength = 3
        Me.txtAccuracyLegs.Name = "txtAccuracyLegs"
        Me.txtAccuracyLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyLegs.TabIndex = 22
        Me.txtAccuracyLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyRing1
        '
        Me.txtAccuracyRing1.Location = New System.Drawing.Point(76, 90)
        Me.txtAccuracyRing1.MaxLength = 3
        Me.txtAccuracyRing1.Name = "txtAccuracyRing1"
        Me.txtAccuracyRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyRing1.TabIndex = 18
        Me.txtAccuracyRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyEar1
        '
        Me.txtAccuracyEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtAccuracyEar1.MaxLength = 3
        Me.txtAccuracyEar1.Name = "txtAccuracyEar1"
        Me.txtAccuracyEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyEar1.TabIndex = 14
        Me.txtAccuracyEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyRange
        '
        Me.txtAccuracyRange.Location = New System.Drawing.Point(76, 38)
        Me.txtAccuracyRange.MaxLength = 3
        Me.txtAccuracyRange.Name = "txtAccuracyRange"
        Me.txtAccuracyRange.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyRange.TabIndex = 10
        Me.txtAccuracyRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyWaist
        '
        Me.txtAccuracyWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtAccuracyWaist.MaxLength = 3
        Me.txtAccuracyWaist.Name = "txtAccuracyWaist"
        Me.txtAccuracyWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyWaist.TabIndex = 21
        Me.txtAccuracyWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyHands
        '
        Me.txtAccuracyHands.Location = New System.Drawing.Point(44, 90)
        Me.txtAccuracyHands.MaxLength = 3
        Me.txtAccuracyHands.Name = "txtAccuracyHands"
        Me.txtAccuracyHands.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyHands.TabIndex = 17
        Me.txtAccuracyHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyNeck
        '
        Me.txtAccuracyNeck.Location = New System.Drawing.Point(44, 64)
        Me.txtAccuracyNeck.MaxLength = 3
        Me.txtAccuracyNeck.Name = "txtAccuracyNeck"
        Me.txtAccuracyNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyNeck.TabIndex = 13
        Me.txtAccuracyNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracySub
        '
        Me.txtAccuracySub.Location = New System.Drawing.Point(44, 38)
        Me.txtAccuracySub.MaxLength = 3
        Me.txtAccuracySub.Name = "txtAccuracySub"
        Me.txtAccuracySub.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracySub.TabIndex = 9
        Me.txtAccuracySub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyBack
        '
        Me.txtAccuracyBack.Location = New System.Drawing.Point(12, 116)
        Me.txtAccuracyBack.MaxLength = 3
        Me.txtAccuracyBack.Name = "txtAccuracyBack"
        Me.txtAccuracyBack.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyBack.TabIndex = 20
        Me.txtAccuracyBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyBody
        '
        Me.txtAccuracyBody.Location = New System.Drawing.Point(12, 90)
        Me.txtAccuracyBody.MaxLength = 3
        Me.txtAccuracyBody.Name = "txtAccuracyBody"
        Me.txtAccuracyBody.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyBody.TabIndex = 16
        Me.txtAccuracyBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyHead
        '
        Me.txtAccuracyHead.Location = New System.Drawing.Point(12, 64)
        Me.txtAccuracyHead.MaxLength = 3
        Me.txtAccuracyHead.Name = "txtAccuracyHead"
        Me.txtAccuracyHead.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyHead.TabIndex = 12
        Me.txtAccuracyHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyMain
        '
        Me.txtAccuracyMain.Location = New System.Drawing.Point(12, 38)
        Me.txtAccuracyMain.MaxLength = 3
        Me.txtAccuracyMain.Name = "txtAccuracyMain"
        Me.txtAccuracyMain.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyMain.TabIndex = 8
        Me.txtAccuracyMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label756
        '
        Me.Label756.AutoSize = True
        Me.Label756.Location = New System.Drawing.Point(27, 17)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(93, 13)
        Me.Label756.TabIndex = 13
        Me.Label756.Text = "Equipment Boxes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label756.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAccuracyAccuracyPlus
        '
        Me.lblAccuracyAccuracyPlus.AutoSize = True
        Me.lblAccuracyAccuracyPlus.Location = New System.Drawing.Point(14, 153)
        Me.lblAccuracyAccuracyPlus.Name = "lblAccuracyAccuracyPlus"
        Me.lblAccuracyAccuracyPlus.Size = New System.Drawing.Size(63, 13)
        Me.lblAccuracyAccuracyPlus.TabIndex = 7
        Me.lblAccuracyAccuracyPlus.Text = "Accuracy+:"
        Me.lblAccuracyAccuracyPlus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.Location = New System.Drawing.Point(112, 47)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(15, 13)
        Me.Label755.TabIndex = 14
        Me.Label755.Text = "+"
        '
        'txtAccuracyWeaponSkillWeapon
        '
        Me.txtAccuracyWeaponSkillWeapon.Location = New System.Drawing.Point(129, 118)
        Me.txtAccuracyWeaponSkillWeapon.MaxLength = 3
        Me.txtAccuracyWeaponSkillWeapon.Name = "txtAccuracyWeaponSkillWeapon"
        Me.txtAccuracyWeaponSkillWeapon.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyWeaponSkillWeapon.TabIndex = 6
        Me.txtAccuracyWeaponSkillWeapon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyWeaponSkill
        '
        Me.txtAccuracyWeaponSkill.Location = New System.Drawing.Point(129, 91)
        Me.txtAccuracyWeaponSkill.MaxLength = 3
        Me.txtAccuracyWeaponSkill.Name = "txtAccuracyWeaponSkill"
        Me.txtAccuracyWeaponSkill.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyWeaponSkill.TabIndex = 5
        Me.txtAccuracyWeaponSkill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccuracyDexPlus
        '
        Me.txtAccuracyDexPlus.Location = New System.Drawing.Point(129, 44)
        Me.txtAccuracyDexPlus.MaxLength = 3
        Me.txtAccuracyDexPlus.Name = "txtAccuracyDexPlus"
        Me.txtAccuracyDexPlus.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyDexPlus.TabIndex = 4
        Me.txtAccuracyDexPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.Location = New System.Drawing.Point(9, 73)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(68, 13)
        Me.Label753.TabIndex = 9
        Me.Label753.Text = "Combat Skill:"
        Me.Label753.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAccuracyEquipment
        '
        Me.txtAccuracyEquipment.Location = New System.Drawing.Point(129, 150)
        Me.txtAccuracyEquipment.MaxLength = 3
        Me.txtAccuracyEquipment.Name = "txtAccuracyEquipment"
        Me.txtAccuracyEquipment.Size = New System.Drawing.Size(26, 21)
        Me.txtAccuracyEquipment.TabIndex = 7
        Me.txtAccuracyEquipment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpAccuracyBlueMage
        '
        Me.grpAccuracyBlueMage.Controls.Add(Me.chkAccuracyBlueMage)
        Me.grpAccuracyBlueMage.Controls.Add(Me.Label754)
        Me.grpAccuracyBlueMage.Enabled = False
        Me.grpAccuracyBlueMage.Location = New System.Drawing.Point(161, 43)
        Me.grpAccuracyBlueMage.Name = "grpAccuracyBlueMage"
        Me.grpAccuracyBlueMage.Size = New System.Drawing.Size(122, 76)
        Me.grpAccuracyBlueMage.TabIndex = 11
        Me.grpAccuracyBlueMage.TabStop = False
        Me.grpAccuracyBlueMage.Text = "Blue Mage"
        '
        'chkAccuracyBlueMage
        '
        Me.chkAccuracyBlueMage.AutoSize = True
        Me.chkAccuracyBlueMage.Location = New System.Drawing.Point(39, 50)
        Me.chkAccuracyBlueMage.Name = "chkAccuracyBlueMage"
        Me.chkAccuracyBlueMage.Size = New System.Drawing.Size(43, 17)
        Me.chkAccuracyBlueMage.TabIndex = 7
        Me.chkAccuracyBlueMage.Text = "Yes"
        Me.chkAccuracyBlueMage.UseVisualStyleBackColor = True
        '
        'Label754
        '
        Me.Label754.AutoSize = True
        Me.Label754.Location = New System.Drawing.Point(20, 16)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(83, 26)
        Me.Label754.TabIndex = 0
        Me.Label754.Text = "Accuracy Bonus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Job Trait"
        Me.Label754.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabStatisticsDelay
        '
        Me.tabStatisticsDelay.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayMartialArts)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayDualWield)
        Me.tabStatisticsDelay.Controls.Add(Me.GroupBox4)
        Me.tabStatisticsDelay.Controls.Add(Me.GroupBox3)
        Me.tabStatisticsDelay.Controls.Add(Me.GroupBox6)
        Me.tabStatisticsDelay.Controls.Add(Me.grpStatisticsDelayOutputMeleeHaste)
        Me.tabStatisticsDelay.Controls.Add(Me.cmbDelayMainJob)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayCorsairRolls)
        Me.tabStatisticsDelay.Controls.Add(Me.txtDelayLevel)
        Me.tabStatisticsDelay.Controls.Add(Me.GroupBox2)
        Me.tabStatisticsDelay.Controls.Add(Me.cmbDelaySubJob)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayBardSongs)
        Me.tabStatisticsDelay.Controls.Add(Me.Label778)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelaySpells)
        Me.tabStatisticsDelay.Controls.Add(Me.Label777)
        Me.tabStatisticsDelay.Controls.Add(Me.txtDelayWeaponMain)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayJobAbilityTrait)
        Me.tabStatisticsDelay.Controls.Add(Me.txtDelayWeaponSub)
        Me.tabStatisticsDelay.Controls.Add(Me.grpDelayMiscellaneous)
        Me.tabStatisticsDelay.Controls.Add(Me.grpStatisticsDelayHasteEquipment)
        Me.tabStatisticsDelay.Controls.Add(Me.TableLayoutPanel17)
        Me.tabStatisticsDelay.Controls.Add(Me.lblDelayPlus)
        Me.tabStatisticsDelay.Controls.Add(Me.chkDelayFootwork)
        Me.tabStatisticsDelay.Controls.Add(Me.GroupBox510)
        Me.tabStatisticsDelay.Location = New System.Drawing.Point(4, 22)
        Me.tabStatisticsDelay.Name = "tabStatisticsDelay"
        Me.tabStatisticsDelay.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatisticsDelay.Size = New System.Drawing.Size(892, 511)
        Me.tabStatisticsDelay.TabIndex = 3
        Me.tabStatisticsDelay.Text = "Delay"
        '
        'grpDelayMartialArts
        '
        Me.grpDelayMartialArts.Controls.Add(Me.lblDelayMartialArtsJP)
        Me.grpDelayMartialArts.Controls.Add(Me.numDelayMartialArtsJP)
        Me.grpDelayMartialArts.Controls.Add(Me.chkDelayMartialArts550JPGiftPUP)
        Me.grpDelayMartialArts.Controls.Add(Me.chkDelayMartialArts1200JPGiftMNK)
        Me.grpDelayMartialArts.Controls.Add(Me.chkDelayMartialArts100JPGiftMNK)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsDisplayJob)
        Me.grpDelayMartialArts.Controls.Add(Me.Label6)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsDisplayRank)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsDisplayOther)
        Me.grpDelayMartialArts.Controls.Add(Me.Label3)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsMain)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsRing2)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsRanged)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsBody)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsHands)
        Me.grpDelayMartialArts.Controls.Add(Me.chkDelayKenkonken)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsAmmo)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsWaist)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsRing1)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsEar2)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsSub)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsFeet)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsHead)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsEar1)
        Me.grpDelayMartialArts.Controls.Add(Me.Label7)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsBack)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsLegs)
        Me.grpDelayMartialArts.Controls.Add(Me.txtDelayMartialArtsNeck)
        Me.grpDelayMartialArts.Location = New System.Drawing.Point(15, 227)
        Me.grpDelayMartialArts.Name = "grpDelayMartialArts"
        Me.grpDelayMartialArts.Size = New System.Drawing.Size(242, 278)
        Me.grpDelayMartialArts.TabIndex = 38
        Me.grpDelayMartialArts.TabStop = False
        Me.grpDelayMartialArts.Text = "Martial Arts"
        '
        'lblDelayMartialArtsJP
        '
        Me.lblDelayMartialArtsJP.AutoSize = True
        Me.lblDelayMartialArtsJP.Location = New System.Drawing.Point(18, 226)
        Me.lblDelayMartialArtsJP.Name = "lblDelayMartialArtsJP"
        Me.lblDelayMartialArtsJP.Size = New System.Drawing.Size(80, 13)
        Me.lblDelayMartialArtsJP.TabIndex = 45
        Me.lblDelayMartialArtsJP.Text = "Martial Arts JP:"
        Me.lblDelayMartialArtsJP.Visible = False
        '
        'numDelayMartialArtsJP
        '
        Me.numDelayMartialArtsJP.BackColor = System.Drawing.SystemColors.Control
        Me.numDelayMartialArtsJP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numDelayMartialArtsJP.Location = New System.Drawing.Point(104, 226)
        Me.numDelayMartialArtsJP.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numDelayMartialArtsJP.Name = "numDelayMartialArtsJP"
        Me.numDelayMartialArtsJP.ReadOnly = True
        Me.numDelayMartialArtsJP.Size = New System.Drawing.Size(29, 17)
        Me.numDelayMartialArtsJP.TabIndex = 73
        Me.numDelayMartialArtsJP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDelayMartialArtsJP.Visible = False
        '
        'chkDelayMartialArts550JPGiftPUP
        '
        Me.chkDelayMartialArts550JPGiftPUP.AutoSize = True
        Me.chkDelayMartialArts550JPGiftPUP.Location = New System.Drawing.Point(36, 249)
        Me.chkDelayMartialArts550JPGiftPUP.Name = "chkDelayMartialArts550JPGiftPUP"
        Me.chkDelayMartialArts550JPGiftPUP.Size = New System.Drawing.Size(78, 17)
        Me.chkDelayMartialArts550JPGiftPUP.TabIndex = 75
        Me.chkDelayMartialArts550JPGiftPUP.Text = "550 JP Gift"
        Me.chkDelayMartialArts550JPGiftPUP.UseVisualStyleBackColor = True
        Me.chkDelayMartialArts550JPGiftPUP.Visible = False
        '
        'chkDelayMartialArts1200JPGiftMNK
        '
        Me.chkDelayMartialArts1200JPGiftMNK.AutoSize = True
        Me.chkDelayMartialArts1200JPGiftMNK.Location = New System.Drawing.Point(36, 249)
        Me.chkDelayMartialArts1200JPGiftMNK.Name = "chkDelayMartialArts1200JPGiftMNK"
        Me.chkDelayMartialArts1200JPGiftMNK.Size = New System.Drawing.Size(84, 17)
        Me.chkDelayMartialArts1200JPGiftMNK.TabIndex = 74
        Me.chkDelayMartialArts1200JPGiftMNK.Text = "1200 JP Gift"
        Me.chkDelayMartialArts1200JPGiftMNK.UseVisualStyleBackColor = True
        Me.chkDelayMartialArts1200JPGiftMNK.Visible = False
        '
        'chkDelayMartialArts100JPGiftMNK
        '
        Me.chkDelayMartialArts100JPGiftMNK.AutoSize = True
        Me.chkDelayMartialArts100JPGiftMNK.Location = New System.Drawing.Point(36, 229)
        Me.chkDelayMartialArts100JPGiftMNK.Name = "chkDelayMartialArts100JPGiftMNK"
        Me.chkDelayMartialArts100JPGiftMNK.Size = New System.Drawing.Size(78, 17)
        Me.chkDelayMartialArts100JPGiftMNK.TabIndex = 74
        Me.chkDelayMartialArts100JPGiftMNK.Text = "100 JP Gift"
        Me.chkDelayMartialArts100JPGiftMNK.UseVisualStyleBackColor = True
        Me.chkDelayMartialArts100JPGiftMNK.Visible = False
        '
        'txtDelayMartialArtsDisplayJob
        '
        Me.txtDelayMartialArtsDisplayJob.Location = New System.Drawing.Point(27, 171)
        Me.txtDelayMartialArtsDisplayJob.MaxLength = 15
        Me.txtDelayMartialArtsDisplayJob.Name = "txtDelayMartialArtsDisplayJob"
        Me.txtDelayMartialArtsDisplayJob.ReadOnly = True
        Me.txtDelayMartialArtsDisplayJob.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayMartialArtsDisplayJob.TabIndex = 70
        Me.txtDelayMartialArtsDisplayJob.Text = "0"
        Me.txtDelayMartialArtsDisplayJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
    End Sub

End Class
