Partial Class frmSkillchains
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSkillchains))
        Me.GroupBox353 = New System.Windows.Forms.GroupBox
        Me.chkSkillchainsSteps6 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsSteps5 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsTrust = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsSteps4 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsCampaign = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsSteps3 = New System.Windows.Forms.CheckBox
        Me.chkLevel3 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsSteps2 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsEmpyrean = New System.Windows.Forms.CheckBox
        Me.chkWeaknessIce = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsRelic = New System.Windows.Forms.CheckBox
        Me.chkLevel2 = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsMythic = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.chkLevel1 = New System.Windows.Forms.CheckBox
        Me.chkWeaknessDark = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.chkWeaknessLight = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.chkWeaknessLightning = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.chkWeaknessWater = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.chkWeaknessEarth = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkWeaknessWind = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkWeaknessFire = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox113 = New System.Windows.Forms.GroupBox
        Me.txtSCPlayer2Level = New System.Windows.Forms.TextBox
        Me.cmbSCPlayer2SubJob = New System.Windows.Forms.ComboBox
        Me.Label855 = New System.Windows.Forms.Label
        Me.cmbSCPlayer2MainJob = New System.Windows.Forms.ComboBox
        Me.cmbSCPlayer1SubJob = New System.Windows.Forms.ComboBox
        Me.Label854 = New System.Windows.Forms.Label
        Me.cmbSCPlayer1MainJob = New System.Windows.Forms.ComboBox
        Me.txtSCPlayer1Level = New System.Windows.Forms.TextBox
        Me.Label853 = New System.Windows.Forms.Label
        Me.Label852 = New System.Windows.Forms.Label
        Me.GroupBox355 = New System.Windows.Forms.GroupBox
        Me.rtbDisplaySkillchains = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbWeaponSkill5 = New System.Windows.Forms.ComboBox
        Me.cmbWeaponSkill4 = New System.Windows.Forms.ComboBox
        Me.cmbWeaponSkill3 = New System.Windows.Forms.ComboBox
        Me.cmbWeapon5 = New System.Windows.Forms.ComboBox
        Me.cmbWeapon4 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbWeapon3 = New System.Windows.Forms.ComboBox
        Me.butSCSwapWeapons = New System.Windows.Forms.Button
        Me.cmbWeaponSkill2 = New System.Windows.Forms.ComboBox
        Me.cmbWeaponSkill1 = New System.Windows.Forms.ComboBox
        Me.cmbWeapon2 = New System.Windows.Forms.ComboBox
        Me.lblSkillchainArrow = New System.Windows.Forms.Label
        Me.cmbWeapon1 = New System.Windows.Forms.ComboBox
        Me.GroupBox298 = New System.Windows.Forms.GroupBox
        Me.butLESave = New System.Windows.Forms.Button
        Me.butLEClear = New System.Windows.Forms.Button
        Me.txtLEInput = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.butLEOpen = New System.Windows.Forms.Button
        Me.lblLE300Solo = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLE300Level3 = New System.Windows.Forms.Label
        Me.numLESolo = New System.Windows.Forms.NumericUpDown
        Me.lblLE300Level2 = New System.Windows.Forms.Label
        Me.lblLE300Level1 = New System.Windows.Forms.Label
        Me.Label746 = New System.Windows.Forms.Label
        Me.lblLETotal = New System.Windows.Forms.Label
        Me.numLELevel3 = New System.Windows.Forms.NumericUpDown
        Me.numLELevel2 = New System.Windows.Forms.NumericUpDown
        Me.Label541 = New System.Windows.Forms.Label
        Me.numLELevel1 = New System.Windows.Forms.NumericUpDown
        Me.Label542 = New System.Windows.Forms.Label
        Me.Label540 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbWeapon6 = New System.Windows.Forms.ComboBox
        Me.cmbWeaponSkill6 = New System.Windows.Forms.ComboBox
        Me.chkSkillchainsMerit = New System.Windows.Forms.CheckBox
        Me.chkSkillchainsQuest = New System.Windows.Forms.CheckBox
        Me.clbWeaponSkill1 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill1More = New System.Windows.Forms.Label
        Me.lblWeaponSkill1 = New System.Windows.Forms.Label
        Me.clbWeaponSkill2 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill2More = New System.Windows.Forms.Label
        Me.lblWeaponSkill2 = New System.Windows.Forms.Label
        Me.clbWeaponSkill3 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill3More = New System.Windows.Forms.Label
        Me.lblWeaponSkill3 = New System.Windows.Forms.Label
        Me.clbWeaponSkill4 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill4More = New System.Windows.Forms.Label
        Me.lblWeaponSkill4 = New System.Windows.Forms.Label
        Me.clbWeaponSkill5 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill5More = New System.Windows.Forms.Label
        Me.lblWeaponSkill5 = New System.Windows.Forms.Label
        Me.clbWeaponSkill6 = New System.Windows.Forms.CheckedListBox
        Me.lblWeaponSkill6More = New System.Windows.Forms.Label
        Me.lblWeaponSkill6 = New System.Windows.Forms.Label
        Me.butWeaponSkill1More = New System.Windows.Forms.Button
        Me.butWeaponSkill2More = New System.Windows.Forms.Button
        Me.butWeaponSkill3More = New System.Windows.Forms.Button
        Me.butWeaponSkill4More = New System.Windows.Forms.Button
        Me.butWeaponSkill5More = New System.Windows.Forms.Button
        Me.butWeaponSkill6More = New System.Windows.Forms.Button
        Me.panWeaponSkillNumber1 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber1 = New System.Windows.Forms.Label
        Me.panWeaponSkillNumber2 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber2 = New System.Windows.Forms.Label
        Me.panWeaponSkillNumber3 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber3 = New System.Windows.Forms.Label
        Me.panWeaponSkillNumber4 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber4 = New System.Windows.Forms.Label
        Me.panWeaponSkillNumber5 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber5 = New System.Windows.Forms.Label
        Me.panWeaponSkillNumber6 = New System.Windows.Forms.Panel
        Me.lblWeaponSkillNumber6 = New System.Windows.Forms.Label
        Me.chkLevel4 = New System.Windows.Forms.CheckBox
        Me.chkLevel4AM = New System.Windows.Forms.CheckBox
        Me.numLevel4AM = New System.Windows.Forms.NumericUpDown
        Me.GroupBox113.SuspendLayout()
        Me.GroupBox355.SuspendLayout()
        Me.GroupBox298.SuspendLayout()
        CType(Me.numLESolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panWeaponSkillNumber1.SuspendLayout()
        Me.panWeaponSkillNumber2.SuspendLayout()
        Me.panWeaponSkillNumber3.SuspendLayout()
        Me.panWeaponSkillNumber4.SuspendLayout()
        Me.panWeaponSkillNumber5.SuspendLayout()
        Me.panWeaponSkillNumber6.SuspendLayout()
        CType(Me.numLevel4AM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox353
        '
        Me.GroupBox353.Location = New System.Drawing.Point(449, 640)
        Me.GroupBox353.Name = "GroupBox353"
        Me.GroupBox353.Size = New System.Drawing.Size(259, 298)
        Me.GroupBox353.TabIndex = 5
        Me.GroupBox353.TabStop = False
        Me.GroupBox353.Text = "Result Filters"
        '
        'chkSkillchainsSteps6
        '
        Me.chkSkillchainsSteps6.AutoSize = True
        Me.chkSkillchainsSteps6.Checked = True
        Me.chkSkillchainsSteps6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsSteps6.Location = New System.Drawing.Point(784, 147)
        Me.chkSkillchainsSteps6.Name = "chkSkillchainsSteps6"
        Me.chkSkillchainsSteps6.Size = New System.Drawing.Size(62, 17)
        Me.chkSkillchainsSteps6.TabIndex = 2
        Me.chkSkillchainsSteps6.Text = "6 Steps"
        Me.chkSkillchainsSteps6.UseVisualStyleBackColor = True
        '
        'chkSkillchainsSteps5
        '
        Me.chkSkillchainsSteps5.AutoSize = True
        Me.chkSkillchainsSteps5.Checked = True
        Me.chkSkillchainsSteps5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsSteps5.Location = New System.Drawing.Point(697, 147)
        Me.chkSkillchainsSteps5.Name = "chkSkillchainsSteps5"
        Me.chkSkillchainsSteps5.Size = New System.Drawing.Size(62, 17)
        Me.chkSkillchainsSteps5.TabIndex = 2
        Me.chkSkillchainsSteps5.Text = "5 Steps"
        Me.chkSkillchainsSteps5.UseVisualStyleBackColor = True
        '
        'chkSkillchainsTrust
        '
        Me.chkSkillchainsTrust.AutoSize = True
        Me.chkSkillchainsTrust.Location = New System.Drawing.Point(795, 232)
        Me.chkSkillchainsTrust.Name = "chkSkillchainsTrust"
        Me.chkSkillchainsTrust.Size = New System.Drawing.Size(68, 17)
        Me.chkSkillchainsTrust.TabIndex = 3
        Me.chkSkillchainsTrust.Text = "Trust (T)"
        Me.chkSkillchainsTrust.UseVisualStyleBackColor = True
        '
        'chkSkillchainsSteps4
        '
        Me.chkSkillchainsSteps4.AutoSize = True
        Me.chkSkillchainsSteps4.Checked = True
        Me.chkSkillchainsSteps4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsSteps4.Location = New System.Drawing.Point(824, 124)
        Me.chkSkillchainsSteps4.Name = "chkSkillchainsSteps4"
        Me.chkSkillchainsSteps4.Size = New System.Drawing.Size(62, 17)
        Me.chkSkillchainsSteps4.TabIndex = 2
        Me.chkSkillchainsSteps4.Text = "4 Steps"
        Me.chkSkillchainsSteps4.UseVisualStyleBackColor = True
        '
        'chkSkillchainsCampaign
        '
        Me.chkSkillchainsCampaign.AutoSize = True
        Me.chkSkillchainsCampaign.Location = New System.Drawing.Point(795, 209)
        Me.chkSkillchainsCampaign.Name = "chkSkillchainsCampaign"
        Me.chkSkillchainsCampaign.Size = New System.Drawing.Size(91, 17)
        Me.chkSkillchainsCampaign.TabIndex = 3
        Me.chkSkillchainsCampaign.Text = "Campaign (C)"
        Me.chkSkillchainsCampaign.UseVisualStyleBackColor = True
        '
        'chkSkillchainsSteps3
        '
        Me.chkSkillchainsSteps3.AutoSize = True
        Me.chkSkillchainsSteps3.Checked = True
        Me.chkSkillchainsSteps3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsSteps3.Location = New System.Drawing.Point(739, 124)
        Me.chkSkillchainsSteps3.Name = "chkSkillchainsSteps3"
        Me.chkSkillchainsSteps3.Size = New System.Drawing.Size(62, 17)
        Me.chkSkillchainsSteps3.TabIndex = 1
        Me.chkSkillchainsSteps3.Text = "3 Steps"
        Me.chkSkillchainsSteps3.UseVisualStyleBackColor = True
        '
        'chkLevel3
        '
        Me.chkLevel3.AutoSize = True
        Me.chkLevel3.Checked = True
        Me.chkLevel3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLevel3.Location = New System.Drawing.Point(832, 300)
        Me.chkLevel3.Name = "chkLevel3"
        Me.chkLevel3.Size = New System.Drawing.Size(60, 17)
        Me.chkLevel3.TabIndex = 2
        Me.chkLevel3.Text = "Level 3"
        Me.chkLevel3.UseVisualStyleBackColor = True
        '
        'chkSkillchainsSteps2
        '
        Me.chkSkillchainsSteps2.AutoSize = True
        Me.chkSkillchainsSteps2.Checked = True
        Me.chkSkillchainsSteps2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsSteps2.Location = New System.Drawing.Point(664, 124)
        Me.chkSkillchainsSteps2.Name = "chkSkillchainsSteps2"
        Me.chkSkillchainsSteps2.Size = New System.Drawing.Size(62, 17)
        Me.chkSkillchainsSteps2.TabIndex = 0
        Me.chkSkillchainsSteps2.Text = "2 Steps"
        Me.chkSkillchainsSteps2.UseVisualStyleBackColor = True
        '
        'chkSkillchainsEmpyrean
        '
        Me.chkSkillchainsEmpyrean.AutoSize = True
        Me.chkSkillchainsEmpyrean.Checked = True
        Me.chkSkillchainsEmpyrean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsEmpyrean.Location = New System.Drawing.Point(664, 232)
        Me.chkSkillchainsEmpyrean.Name = "chkSkillchainsEmpyrean"
        Me.chkSkillchainsEmpyrean.Size = New System.Drawing.Size(91, 17)
        Me.chkSkillchainsEmpyrean.TabIndex = 2
        Me.chkSkillchainsEmpyrean.Text = "Empyrean (E)"
        Me.chkSkillchainsEmpyrean.UseVisualStyleBackColor = True
        '
        'chkWeaknessIce
        '
        Me.chkWeaknessIce.AutoSize = True
        Me.chkWeaknessIce.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkWeaknessIce.Location = New System.Drawing.Point(721, 384)
        Me.chkWeaknessIce.Name = "chkWeaknessIce"
        Me.chkWeaknessIce.Size = New System.Drawing.Size(41, 17)
        Me.chkWeaknessIce.TabIndex = 5
        Me.chkWeaknessIce.Text = "Ice"
        Me.chkWeaknessIce.UseVisualStyleBackColor = True
        '
        'chkSkillchainsRelic
        '
        Me.chkSkillchainsRelic.AutoSize = True
        Me.chkSkillchainsRelic.Checked = True
        Me.chkSkillchainsRelic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsRelic.Location = New System.Drawing.Point(664, 186)
        Me.chkSkillchainsRelic.Name = "chkSkillchainsRelic"
        Me.chkSkillchainsRelic.Size = New System.Drawing.Size(66, 17)
        Me.chkSkillchainsRelic.TabIndex = 1
        Me.chkSkillchainsRelic.Text = "Relic (R)"
        Me.chkSkillchainsRelic.UseVisualStyleBackColor = True
        '
        'chkLevel2
        '
        Me.chkLevel2.AutoSize = True
        Me.chkLevel2.Checked = True
        Me.chkLevel2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLevel2.Location = New System.Drawing.Point(744, 300)
        Me.chkLevel2.Name = "chkLevel2"
        Me.chkLevel2.Size = New System.Drawing.Size(60, 17)
        Me.chkLevel2.TabIndex = 1
        Me.chkLevel2.Text = "Level 2"
        Me.chkLevel2.UseVisualStyleBackColor = True
        '
        'chkSkillchainsMythic
        '
        Me.chkSkillchainsMythic.AutoSize = True
        Me.chkSkillchainsMythic.Checked = True
        Me.chkSkillchainsMythic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsMythic.Location = New System.Drawing.Point(664, 209)
        Me.chkSkillchainsMythic.Name = "chkSkillchainsMythic"
        Me.chkSkillchainsMythic.Size = New System.Drawing.Size(76, 17)
        Me.chkSkillchainsMythic.TabIndex = 0
        Me.chkSkillchainsMythic.Text = "Mythic (M)"
        Me.chkSkillchainsMythic.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(653, 345)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 13)
        Me.Label15.TabIndex = 127
        Me.Label15.Text = "Monster Weakness"
        '
        'chkLevel1
        '
        Me.chkLevel1.AutoSize = True
        Me.chkLevel1.Checked = True
        Me.chkLevel1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLevel1.Location = New System.Drawing.Point(664, 300)
        Me.chkLevel1.Name = "chkLevel1"
        Me.chkLevel1.Size = New System.Drawing.Size(60, 17)
        Me.chkLevel1.TabIndex = 0
        Me.chkLevel1.Text = "Level 1"
        Me.chkLevel1.UseVisualStyleBackColor = True
        '
        'chkWeaknessDark
        '
        Me.chkWeaknessDark.AutoSize = True
        Me.chkWeaknessDark.Location = New System.Drawing.Point(850, 384)
        Me.chkWeaknessDark.Name = "chkWeaknessDark"
        Me.chkWeaknessDark.Size = New System.Drawing.Size(48, 17)
        Me.chkWeaknessDark.TabIndex = 7
        Me.chkWeaknessDark.Text = "Dark"
        Me.chkWeaknessDark.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(757, 351)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(143, 2)
        Me.Label14.TabIndex = 128
        '
        'chkWeaknessLight
        '
        Me.chkWeaknessLight.AutoSize = True
        Me.chkWeaknessLight.ForeColor = System.Drawing.Color.DimGray
        Me.chkWeaknessLight.Location = New System.Drawing.Point(850, 361)
        Me.chkWeaknessLight.Name = "chkWeaknessLight"
        Me.chkWeaknessLight.Size = New System.Drawing.Size(49, 17)
        Me.chkWeaknessLight.TabIndex = 3
        Me.chkWeaknessLight.Text = "Light"
        Me.chkWeaknessLight.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(653, 284)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "Skillchain Levels"
        '
        'chkWeaknessLightning
        '
        Me.chkWeaknessLightning.AutoSize = True
        Me.chkWeaknessLightning.ForeColor = System.Drawing.Color.Purple
        Me.chkWeaknessLightning.Location = New System.Drawing.Point(776, 361)
        Me.chkWeaknessLightning.Name = "chkWeaknessLightning"
        Me.chkWeaknessLightning.Size = New System.Drawing.Size(69, 17)
        Me.chkWeaknessLightning.TabIndex = 2
        Me.chkWeaknessLightning.Text = "Lightning"
        Me.chkWeaknessLightning.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(741, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(159, 2)
        Me.Label12.TabIndex = 128
        '
        'chkWeaknessWater
        '
        Me.chkWeaknessWater.AutoSize = True
        Me.chkWeaknessWater.ForeColor = System.Drawing.Color.Blue
        Me.chkWeaknessWater.Location = New System.Drawing.Point(776, 384)
        Me.chkWeaknessWater.Name = "chkWeaknessWater"
        Me.chkWeaknessWater.Size = New System.Drawing.Size(56, 17)
        Me.chkWeaknessWater.TabIndex = 6
        Me.chkWeaknessWater.Text = "Water"
        Me.chkWeaknessWater.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(653, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 13)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = "Special Weapon Skills"
        '
        'chkWeaknessEarth
        '
        Me.chkWeaknessEarth.AutoSize = True
        Me.chkWeaknessEarth.ForeColor = System.Drawing.Color.SaddleBrown
        Me.chkWeaknessEarth.Location = New System.Drawing.Point(664, 384)
        Me.chkWeaknessEarth.Name = "chkWeaknessEarth"
        Me.chkWeaknessEarth.Size = New System.Drawing.Size(52, 17)
        Me.chkWeaknessEarth.TabIndex = 4
        Me.chkWeaknessEarth.Text = "Earth"
        Me.chkWeaknessEarth.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(767, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 2)
        Me.Label10.TabIndex = 128
        '
        'chkWeaknessWind
        '
        Me.chkWeaknessWind.AutoSize = True
        Me.chkWeaknessWind.ForeColor = System.Drawing.Color.Green
        Me.chkWeaknessWind.Location = New System.Drawing.Point(721, 361)
        Me.chkWeaknessWind.Name = "chkWeaknessWind"
        Me.chkWeaknessWind.Size = New System.Drawing.Size(50, 17)
        Me.chkWeaknessWind.TabIndex = 1
        Me.chkWeaknessWind.Text = "Wind"
        Me.chkWeaknessWind.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(653, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "Skillchain Steps"
        '
        'chkWeaknessFire
        '
        Me.chkWeaknessFire.AutoSize = True
        Me.chkWeaknessFire.ForeColor = System.Drawing.Color.Red
        Me.chkWeaknessFire.Location = New System.Drawing.Point(664, 361)
        Me.chkWeaknessFire.Name = "chkWeaknessFire"
        Me.chkWeaknessFire.Size = New System.Drawing.Size(44, 17)
        Me.chkWeaknessFire.TabIndex = 0
        Me.chkWeaknessFire.Text = "Fire"
        Me.chkWeaknessFire.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(738, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 2)
        Me.Label9.TabIndex = 128
        '
        'GroupBox113
        '
        Me.GroupBox113.Controls.Add(Me.txtSCPlayer2Level)
        Me.GroupBox113.Controls.Add(Me.cmbSCPlayer2SubJob)
        Me.GroupBox113.Controls.Add(Me.Label855)
        Me.GroupBox113.Controls.Add(Me.cmbSCPlayer2MainJob)
        Me.GroupBox113.Controls.Add(Me.cmbSCPlayer1SubJob)
        Me.GroupBox113.Controls.Add(Me.Label854)
        Me.GroupBox113.Controls.Add(Me.cmbSCPlayer1MainJob)
        Me.GroupBox113.Controls.Add(Me.txtSCPlayer1Level)
        Me.GroupBox113.Controls.Add(Me.Label853)
        Me.GroupBox113.Controls.Add(Me.Label852)
        Me.GroupBox113.Enabled = False
        Me.GroupBox113.Location = New System.Drawing.Point(900, 591)
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.Size = New System.Drawing.Size(322, 77)
        Me.GroupBox113.TabIndex = 2
        Me.GroupBox113.TabStop = False
        Me.GroupBox113.Text = "Player Information"
        Me.GroupBox113.Visible = False
        '
        'txtSCPlayer2Level
        '
        Me.txtSCPlayer2Level.Location = New System.Drawing.Point(36, 50)
        Me.txtSCPlayer2Level.MaxLength = 2
        Me.txtSCPlayer2Level.Name = "txtSCPlayer2Level"
        Me.txtSCPlayer2Level.Size = New System.Drawing.Size(21, 21)
        Me.txtSCPlayer2Level.TabIndex = 10
        Me.txtSCPlayer2Level.Text = "75"
        Me.txtSCPlayer2Level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbSCPlayer2SubJob
        '
        Me.cmbSCPlayer2SubJob.BackColor = System.Drawing.SystemColors.Control
        Me.cmbSCPlayer2SubJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSCPlayer2SubJob.FormattingEnabled = True
        Me.cmbSCPlayer2SubJob.Items.AddRange(New Object() {"No Sub Job", "Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster "})
        Me.cmbSCPlayer2SubJob.Location = New System.Drawing.Point(171, 49)
        Me.cmbSCPlayer2SubJob.MaxDropDownItems = 4
        Me.cmbSCPlayer2SubJob.Name = "cmbSCPlayer2SubJob"
        Me.cmbSCPlayer2SubJob.Size = New System.Drawing.Size(95, 21)
        Me.cmbSCPlayer2SubJob.TabIndex = 13
        '
        'Label855
        '
        Me.Label855.Location = New System.Drawing.Point(158, 53)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(13, 13)
        Me.Label855.TabIndex = 12
        Me.Label855.Text = "/"
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSCPlayer2MainJob
        '
        Me.cmbSCPlayer2MainJob.BackColor = System.Drawing.SystemColors.Control
        Me.cmbSCPlayer2MainJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSCPlayer2MainJob.FormattingEnabled = True
        Me.cmbSCPlayer2MainJob.Items.AddRange(New Object() {"Any Main Job", "Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster "})
        Me.cmbSCPlayer2MainJob.Location = New System.Drawing.Point(63, 49)
        Me.cmbSCPlayer2MainJob.MaxDropDownItems = 4
        Me.cmbSCPlayer2MainJob.Name = "cmbSCPlayer2MainJob"
        Me.cmbSCPlayer2MainJob.Size = New System.Drawing.Size(95, 21)
        Me.cmbSCPlayer2MainJob.TabIndex = 11
        '
        'cmbSCPlayer1SubJob
        '
        Me.cmbSCPlayer1SubJob.BackColor = System.Drawing.SystemColors.Control
        Me.cmbSCPlayer1SubJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSCPlayer1SubJob.FormattingEnabled = True
        Me.cmbSCPlayer1SubJob.Items.AddRange(New Object() {"No Sub Job", "Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster "})
        Me.cmbSCPlayer1SubJob.Location = New System.Drawing.Point(171, 20)
        Me.cmbSCPlayer1SubJob.MaxDropDownItems = 4
        Me.cmbSCPlayer1SubJob.Name = "cmbSCPlayer1SubJob"
        Me.cmbSCPlayer1SubJob.Size = New System.Drawing.Size(95, 21)
        Me.cmbSCPlayer1SubJob.TabIndex = 9
        '
        'Label854
        '
        Me.Label854.Location = New System.Drawing.Point(158, 24)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(13, 13)
        Me.Label854.TabIndex = 8
        Me.Label854.Text = "/"
        Me.Label854.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSCPlayer1MainJob
        '
        Me.cmbSCPlayer1MainJob.BackColor = System.Drawing.SystemColors.Control
        Me.cmbSCPlayer1MainJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSCPlayer1MainJob.FormattingEnabled = True
        Me.cmbSCPlayer1MainJob.Items.AddRange(New Object() {"Any Main Job", "Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster "})
        Me.cmbSCPlayer1MainJob.Location = New System.Drawing.Point(63, 20)
        Me.cmbSCPlayer1MainJob.MaxDropDownItems = 4
        Me.cmbSCPlayer1MainJob.Name = "cmbSCPlayer1MainJob"
        Me.cmbSCPlayer1MainJob.Size = New System.Drawing.Size(95, 21)
        Me.cmbSCPlayer1MainJob.TabIndex = 7
        '
        'txtSCPlayer1Level
        '
        Me.txtSCPlayer1Level.Location = New System.Drawing.Point(36, 21)
        Me.txtSCPlayer1Level.MaxLength = 2
        Me.txtSCPlayer1Level.Name = "txtSCPlayer1Level"
        Me.txtSCPlayer1Level.Size = New System.Drawing.Size(21, 21)
        Me.txtSCPlayer1Level.TabIndex = 6
        Me.txtSCPlayer1Level.Text = "75"
        Me.txtSCPlayer1Level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label853
        '
        Me.Label853.ForeColor = System.Drawing.Color.DarkRed
        Me.Label853.Location = New System.Drawing.Point(17, 53)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(13, 13)
        Me.Label853.TabIndex = 5
        Me.Label853.Text = "2"
        Me.Label853.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label852
        '
        Me.Label852.ForeColor = System.Drawing.Color.DarkRed
        Me.Label852.Location = New System.Drawing.Point(17, 24)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(13, 13)
        Me.Label852.TabIndex = 4
        Me.Label852.Text = "1"
        Me.Label852.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox355
        '
        Me.GroupBox355.Controls.Add(Me.rtbDisplaySkillchains)
        Me.GroupBox355.Location = New System.Drawing.Point(12, 108)
        Me.GroupBox355.Name = "GroupBox355"
        Me.GroupBox355.Size = New System.Drawing.Size(635, 441)
        Me.GroupBox355.TabIndex = 4
        Me.GroupBox355.TabStop = False
        Me.GroupBox355.Text = "Skillchain Calculator"
        '
        'rtbDisplaySkillchains
        '
        Me.rtbDisplaySkillchains.BackColor = System.Drawing.SystemColors.Control
        Me.rtbDisplaySkillchains.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDisplaySkillchains.DetectUrls = False
        Me.rtbDisplaySkillchains.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDisplaySkillchains.Location = New System.Drawing.Point(6, 20)
        Me.rtbDisplaySkillchains.Name = "rtbDisplaySkillchains"
        Me.rtbDisplaySkillchains.ReadOnly = True
        Me.rtbDisplaySkillchains.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbDisplaySkillchains.Size = New System.Drawing.Size(623, 415)
        Me.rtbDisplaySkillchains.TabIndex = 0
        Me.rtbDisplaySkillchains.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(197, 644)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = ">"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWeaponSkill5
        '
        Me.cmbWeaponSkill5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill5.FormattingEnabled = True
        Me.cmbWeaponSkill5.Location = New System.Drawing.Point(945, 155)
        Me.cmbWeaponSkill5.MaxDropDownItems = 100
        Me.cmbWeaponSkill5.Name = "cmbWeaponSkill5"
        Me.cmbWeaponSkill5.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill5.TabIndex = 21
        '
        'cmbWeaponSkill4
        '
        Me.cmbWeaponSkill4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill4.FormattingEnabled = True
        Me.cmbWeaponSkill4.Location = New System.Drawing.Point(945, 128)
        Me.cmbWeaponSkill4.MaxDropDownItems = 100
        Me.cmbWeaponSkill4.Name = "cmbWeaponSkill4"
        Me.cmbWeaponSkill4.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill4.TabIndex = 21
        '
        'cmbWeaponSkill3
        '
        Me.cmbWeaponSkill3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill3.FormattingEnabled = True
        Me.cmbWeaponSkill3.Location = New System.Drawing.Point(945, 95)
        Me.cmbWeaponSkill3.MaxDropDownItems = 100
        Me.cmbWeaponSkill3.Name = "cmbWeaponSkill3"
        Me.cmbWeaponSkill3.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill3.TabIndex = 20
        '
        'cmbWeapon5
        '
        Me.cmbWeapon5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon5.FormattingEnabled = True
        Me.cmbWeapon5.Items.AddRange(New Object() {"None", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "BST Jug Pet"})
        Me.cmbWeapon5.Location = New System.Drawing.Point(616, 25)
        Me.cmbWeapon5.MaxDropDownItems = 50
        Me.cmbWeapon5.Name = "cmbWeapon5"
        Me.cmbWeapon5.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon5.TabIndex = 19
        '
        'cmbWeapon4
        '
        Me.cmbWeapon4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon4.FormattingEnabled = True
        Me.cmbWeapon4.Items.AddRange(New Object() {"None", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "BST Jug Pet"})
        Me.cmbWeapon4.Location = New System.Drawing.Point(465, 25)
        Me.cmbWeapon4.MaxDropDownItems = 50
        Me.cmbWeapon4.Name = "cmbWeapon4"
        Me.cmbWeapon4.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon4.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(623, 591)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = ">"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(379, 644)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = ">"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWeapon3
        '
        Me.cmbWeapon3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon3.FormattingEnabled = True
        Me.cmbWeapon3.Items.AddRange(New Object() {"None", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "BST Jug Pet"})
        Me.cmbWeapon3.Location = New System.Drawing.Point(314, 25)
        Me.cmbWeapon3.MaxDropDownItems = 50
        Me.cmbWeapon3.Name = "cmbWeapon3"
        Me.cmbWeapon3.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon3.TabIndex = 17
        '
        'butSCSwapWeapons
        '
        Me.butSCSwapWeapons.Location = New System.Drawing.Point(968, 240)
        Me.butSCSwapWeapons.Name = "butSCSwapWeapons"
        Me.butSCSwapWeapons.Size = New System.Drawing.Size(103, 23)
        Me.butSCSwapWeapons.TabIndex = 16
        Me.butSCSwapWeapons.Text = "&Swap Weapons"
        Me.butSCSwapWeapons.UseVisualStyleBackColor = True
        '
        'cmbWeaponSkill2
        '
        Me.cmbWeaponSkill2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill2.FormattingEnabled = True
        Me.cmbWeaponSkill2.Location = New System.Drawing.Point(945, 55)
        Me.cmbWeaponSkill2.MaxDropDownItems = 100
        Me.cmbWeaponSkill2.Name = "cmbWeaponSkill2"
        Me.cmbWeaponSkill2.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill2.TabIndex = 8
        '
        'cmbWeaponSkill1
        '
        Me.cmbWeaponSkill1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill1.FormattingEnabled = True
        Me.cmbWeaponSkill1.Location = New System.Drawing.Point(945, 25)
        Me.cmbWeaponSkill1.MaxDropDownItems = 100
        Me.cmbWeaponSkill1.Name = "cmbWeaponSkill1"
        Me.cmbWeaponSkill1.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill1.TabIndex = 6
        '
        'cmbWeapon2
        '
        Me.cmbWeapon2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon2.FormattingEnabled = True
        Me.cmbWeapon2.Items.AddRange(New Object() {"Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "BST Jug Pet"})
        Me.cmbWeapon2.Location = New System.Drawing.Point(163, 25)
        Me.cmbWeapon2.MaxDropDownItems = 50
        Me.cmbWeapon2.Name = "cmbWeapon2"
        Me.cmbWeapon2.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon2.TabIndex = 5
        '
        'lblSkillchainArrow
        '
        Me.lblSkillchainArrow.AutoSize = True
        Me.lblSkillchainArrow.Location = New System.Drawing.Point(15, 644)
        Me.lblSkillchainArrow.Name = "lblSkillchainArrow"
        Me.lblSkillchainArrow.Size = New System.Drawing.Size(15, 13)
        Me.lblSkillchainArrow.TabIndex = 3
        Me.lblSkillchainArrow.Text = ">"
        Me.lblSkillchainArrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWeapon1
        '
        Me.cmbWeapon1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon1.FormattingEnabled = True
        Me.cmbWeapon1.Items.AddRange(New Object() {"Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "Konzen-ittai", "Wild Flourish", "BST Jug Pet"})
        Me.cmbWeapon1.Location = New System.Drawing.Point(12, 25)
        Me.cmbWeapon1.MaxDropDownItems = 50
        Me.cmbWeapon1.Name = "cmbWeapon1"
        Me.cmbWeapon1.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon1.TabIndex = 1
        '
        'GroupBox298
        '
        Me.GroupBox298.Controls.Add(Me.butLESave)
        Me.GroupBox298.Controls.Add(Me.butLEClear)
        Me.GroupBox298.Controls.Add(Me.txtLEInput)
        Me.GroupBox298.Controls.Add(Me.Label5)
        Me.GroupBox298.Controls.Add(Me.butLEOpen)
        Me.GroupBox298.Controls.Add(Me.lblLE300Solo)
        Me.GroupBox298.Controls.Add(Me.Label6)
        Me.GroupBox298.Controls.Add(Me.Label3)
        Me.GroupBox298.Controls.Add(Me.Label4)
        Me.GroupBox298.Controls.Add(Me.lblLE300Level3)
        Me.GroupBox298.Controls.Add(Me.numLESolo)
        Me.GroupBox298.Controls.Add(Me.lblLE300Level2)
        Me.GroupBox298.Controls.Add(Me.lblLE300Level1)
        Me.GroupBox298.Controls.Add(Me.Label746)
        Me.GroupBox298.Controls.Add(Me.lblLETotal)
        Me.GroupBox298.Controls.Add(Me.numLELevel3)
        Me.GroupBox298.Controls.Add(Me.numLELevel2)
        Me.GroupBox298.Controls.Add(Me.Label541)
        Me.GroupBox298.Controls.Add(Me.numLELevel1)
        Me.GroupBox298.Controls.Add(Me.Label542)
        Me.GroupBox298.Controls.Add(Me.Label540)
        Me.GroupBox298.Location = New System.Drawing.Point(653, 412)
        Me.GroupBox298.Name = "GroupBox298"
        Me.GroupBox298.Size = New System.Drawing.Size(259, 137)
        Me.GroupBox298.TabIndex = 6
        Me.GroupBox298.TabStop = False
        Me.GroupBox298.Text = "Weapon Skill Points"
        '
        'butLESave
        '
        Me.butLESave.Location = New System.Drawing.Point(91, 107)
        Me.butLESave.Name = "butLESave"
        Me.butLESave.Size = New System.Drawing.Size(75, 23)
        Me.butLESave.TabIndex = 21
        Me.butLESave.Text = "&Save Points"
        Me.butLESave.UseVisualStyleBackColor = True
        '
        'butLEClear
        '
        Me.butLEClear.Location = New System.Drawing.Point(172, 107)
        Me.butLEClear.Name = "butLEClear"
        Me.butLEClear.Size = New System.Drawing.Size(75, 23)
        Me.butLEClear.TabIndex = 22
        Me.butLEClear.Text = "&Clear Points"
        Me.butLEClear.UseVisualStyleBackColor = True
        '
        'txtLEInput
        '
        Me.txtLEInput.Location = New System.Drawing.Point(221, 80)
        Me.txtLEInput.MaxLength = 4
        Me.txtLEInput.Name = "txtLEInput"
        Me.txtLEInput.Size = New System.Drawing.Size(32, 21)
        Me.txtLEInput.TabIndex = 48
        Me.txtLEInput.Text = "500"
        Me.txtLEInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Remaining"
        '
        'butLEOpen
        '
        Me.butLEOpen.Location = New System.Drawing.Point(10, 107)
        Me.butLEOpen.Name = "butLEOpen"
        Me.butLEOpen.Size = New System.Drawing.Size(75, 23)
        Me.butLEOpen.TabIndex = 20
        Me.butLEOpen.Text = "&Open Points"
        Me.butLEOpen.UseVisualStyleBackColor = True
        '
        'lblLE300Solo
        '
        Me.lblLE300Solo.Location = New System.Drawing.Point(27, 83)
        Me.lblLE300Solo.Name = "lblLE300Solo"
        Me.lblLE300Solo.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Solo.TabIndex = 12
        Me.lblLE300Solo.Text = "500"
        Me.lblLE300Solo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(68, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(185, 2)
        Me.Label6.TabIndex = 47
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Current"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(56, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(197, 2)
        Me.Label4.TabIndex = 45
        '
        'lblLE300Level3
        '
        Me.lblLE300Level3.Location = New System.Drawing.Point(177, 83)
        Me.lblLE300Level3.Name = "lblLE300Level3"
        Me.lblLE300Level3.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level3.TabIndex = 7
        Me.lblLE300Level3.Text = "100"
        Me.lblLE300Level3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numLESolo
        '
        Me.numLESolo.BackColor = System.Drawing.SystemColors.Control
        Me.numLESolo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLESolo.Location = New System.Drawing.Point(19, 49)
        Me.numLESolo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLESolo.Name = "numLESolo"
        Me.numLESolo.ReadOnly = True
        Me.numLESolo.Size = New System.Drawing.Size(43, 17)
        Me.numLESolo.TabIndex = 2
        Me.numLESolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLE300Level2
        '
        Me.lblLE300Level2.Location = New System.Drawing.Point(127, 83)
        Me.lblLE300Level2.Name = "lblLE300Level2"
        Me.lblLE300Level2.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level2.TabIndex = 6
        Me.lblLE300Level2.Text = "167"
        Me.lblLE300Level2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLE300Level1
        '
        Me.lblLE300Level1.Location = New System.Drawing.Point(77, 83)
        Me.lblLE300Level1.Name = "lblLE300Level1"
        Me.lblLE300Level1.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level1.TabIndex = 5
        Me.lblLE300Level1.Text = "250"
        Me.lblLE300Level1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Location = New System.Drawing.Point(7, 33)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(55, 13)
        Me.Label746.TabIndex = 8
        Me.Label746.Text = "Solo/Start"
        '
        'lblLETotal
        '
        Me.lblLETotal.ForeColor = System.Drawing.Color.Green
        Me.lblLETotal.Location = New System.Drawing.Point(218, 33)
        Me.lblLETotal.Name = "lblLETotal"
        Me.lblLETotal.Size = New System.Drawing.Size(35, 18)
        Me.lblLETotal.TabIndex = 7
        Me.lblLETotal.Text = "0"
        Me.lblLETotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numLELevel3
        '
        Me.numLELevel3.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel3.Location = New System.Drawing.Point(169, 49)
        Me.numLELevel3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numLELevel3.Name = "numLELevel3"
        Me.numLELevel3.ReadOnly = True
        Me.numLELevel3.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel3.TabIndex = 6
        Me.numLELevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numLELevel2
        '
        Me.numLELevel2.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel2.Location = New System.Drawing.Point(119, 49)
        Me.numLELevel2.Maximum = New Decimal(New Integer() {333, 0, 0, 0})
        Me.numLELevel2.Name = "numLELevel2"
        Me.numLELevel2.ReadOnly = True
        Me.numLELevel2.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel2.TabIndex = 5
        Me.numLELevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(121, 33)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(41, 13)
        Me.Label541.TabIndex = 1
        Me.Label541.Text = "Level 2"
        '
        'numLELevel1
        '
        Me.numLELevel1.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel1.Location = New System.Drawing.Point(69, 49)
        Me.numLELevel1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numLELevel1.Name = "numLELevel1"
        Me.numLELevel1.ReadOnly = True
        Me.numLELevel1.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel1.TabIndex = 3
        Me.numLELevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(171, 33)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(41, 13)
        Me.Label542.TabIndex = 2
        Me.Label542.Text = "Level 3"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(71, 33)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(41, 13)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = "Level 1"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(124, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(788, 2)
        Me.Label16.TabIndex = 128
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Weapon Information"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(743, 644)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = ">"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWeapon6
        '
        Me.cmbWeapon6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon6.FormattingEnabled = True
        Me.cmbWeapon6.Items.AddRange(New Object() {"None", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Avatar", "Blue Magic", "Harlequin/Stormwaker", "Sharpshot", "Valoredge", "Immanence", "BST Jug Pet"})
        Me.cmbWeapon6.Location = New System.Drawing.Point(767, 25)
        Me.cmbWeapon6.MaxDropDownItems = 50
        Me.cmbWeapon6.Name = "cmbWeapon6"
        Me.cmbWeapon6.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeapon6.TabIndex = 19
        '
        'cmbWeaponSkill6
        '
        Me.cmbWeaponSkill6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeaponSkill6.FormattingEnabled = True
        Me.cmbWeaponSkill6.Location = New System.Drawing.Point(945, 188)
        Me.cmbWeaponSkill6.MaxDropDownItems = 100
        Me.cmbWeaponSkill6.Name = "cmbWeaponSkill6"
        Me.cmbWeaponSkill6.Size = New System.Drawing.Size(145, 21)
        Me.cmbWeaponSkill6.TabIndex = 21
        '
        'chkSkillchainsMerit
        '
        Me.chkSkillchainsMerit.AutoSize = True
        Me.chkSkillchainsMerit.Checked = True
        Me.chkSkillchainsMerit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsMerit.Location = New System.Drawing.Point(664, 255)
        Me.chkSkillchainsMerit.Name = "chkSkillchainsMerit"
        Me.chkSkillchainsMerit.Size = New System.Drawing.Size(77, 17)
        Me.chkSkillchainsMerit.TabIndex = 3
        Me.chkSkillchainsMerit.Text = "Merit (MM)"
        Me.chkSkillchainsMerit.UseVisualStyleBackColor = True
        '
        'chkSkillchainsQuest
        '
        Me.chkSkillchainsQuest.AutoSize = True
        Me.chkSkillchainsQuest.Checked = True
        Me.chkSkillchainsQuest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkillchainsQuest.Location = New System.Drawing.Point(795, 186)
        Me.chkSkillchainsQuest.Name = "chkSkillchainsQuest"
        Me.chkSkillchainsQuest.Size = New System.Drawing.Size(74, 17)
        Me.chkSkillchainsQuest.TabIndex = 3
        Me.chkSkillchainsQuest.Text = "Quest (Q)"
        Me.chkSkillchainsQuest.UseVisualStyleBackColor = True
        '
        'clbWeaponSkill1
        '
        Me.clbWeaponSkill1.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill1.CheckOnClick = True
        Me.clbWeaponSkill1.FormattingEnabled = True
        Me.clbWeaponSkill1.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill1.Name = "clbWeaponSkill1"
        Me.clbWeaponSkill1.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill1.TabIndex = 130
        Me.clbWeaponSkill1.Visible = False
        '
        'lblWeaponSkill1More
        '
        Me.lblWeaponSkill1More.AutoSize = True
        Me.lblWeaponSkill1More.Location = New System.Drawing.Point(960, 305)
        Me.lblWeaponSkill1More.Name = "lblWeaponSkill1More"
        Me.lblWeaponSkill1More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill1More.TabIndex = 131
        Me.lblWeaponSkill1More.Text = "..."
        '
        'lblWeaponSkill1
        '
        Me.lblWeaponSkill1.AutoSize = True
        Me.lblWeaponSkill1.Location = New System.Drawing.Point(12, 55)
        Me.lblWeaponSkill1.Name = "lblWeaponSkill1"
        Me.lblWeaponSkill1.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill1.TabIndex = 132
        Me.lblWeaponSkill1.Text = "-Any Weapon Skill-"
        '
        'clbWeaponSkill2
        '
        Me.clbWeaponSkill2.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill2.CheckOnClick = True
        Me.clbWeaponSkill2.FormattingEnabled = True
        Me.clbWeaponSkill2.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill2.Name = "clbWeaponSkill2"
        Me.clbWeaponSkill2.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill2.TabIndex = 130
        Me.clbWeaponSkill2.Visible = False
        '
        'lblWeaponSkill2More
        '
        Me.lblWeaponSkill2More.AutoSize = True
        Me.lblWeaponSkill2More.Location = New System.Drawing.Point(985, 305)
        Me.lblWeaponSkill2More.Name = "lblWeaponSkill2More"
        Me.lblWeaponSkill2More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill2More.TabIndex = 131
        Me.lblWeaponSkill2More.Text = "..."
        '
        'lblWeaponSkill2
        '
        Me.lblWeaponSkill2.AutoSize = True
        Me.lblWeaponSkill2.Location = New System.Drawing.Point(160, 55)
        Me.lblWeaponSkill2.Name = "lblWeaponSkill2"
        Me.lblWeaponSkill2.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill2.TabIndex = 132
        Me.lblWeaponSkill2.Text = "-Any Weapon Skill-"
        '
        'clbWeaponSkill3
        '
        Me.clbWeaponSkill3.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill3.CheckOnClick = True
        Me.clbWeaponSkill3.FormattingEnabled = True
        Me.clbWeaponSkill3.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill3.Name = "clbWeaponSkill3"
        Me.clbWeaponSkill3.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill3.TabIndex = 130
        Me.clbWeaponSkill3.Visible = False
        '
        'lblWeaponSkill3More
        '
        Me.lblWeaponSkill3More.AutoSize = True
        Me.lblWeaponSkill3More.Location = New System.Drawing.Point(1010, 305)
        Me.lblWeaponSkill3More.Name = "lblWeaponSkill3More"
        Me.lblWeaponSkill3More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill3More.TabIndex = 131
        Me.lblWeaponSkill3More.Text = "..."
        '
        'lblWeaponSkill3
        '
        Me.lblWeaponSkill3.AutoSize = True
        Me.lblWeaponSkill3.Location = New System.Drawing.Point(311, 55)
        Me.lblWeaponSkill3.Name = "lblWeaponSkill3"
        Me.lblWeaponSkill3.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill3.TabIndex = 132
        Me.lblWeaponSkill3.Text = "-Any Weapon Skill-"
        '
        'clbWeaponSkill4
        '
        Me.clbWeaponSkill4.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill4.CheckOnClick = True
        Me.clbWeaponSkill4.FormattingEnabled = True
        Me.clbWeaponSkill4.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill4.Name = "clbWeaponSkill4"
        Me.clbWeaponSkill4.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill4.TabIndex = 130
        Me.clbWeaponSkill4.Visible = False
        '
        'lblWeaponSkill4More
        '
        Me.lblWeaponSkill4More.AutoSize = True
        Me.lblWeaponSkill4More.Location = New System.Drawing.Point(1035, 305)
        Me.lblWeaponSkill4More.Name = "lblWeaponSkill4More"
        Me.lblWeaponSkill4More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill4More.TabIndex = 131
        Me.lblWeaponSkill4More.Text = "..."
        '
        'lblWeaponSkill4
        '
        Me.lblWeaponSkill4.AutoSize = True
        Me.lblWeaponSkill4.Location = New System.Drawing.Point(462, 55)
        Me.lblWeaponSkill4.Name = "lblWeaponSkill4"
        Me.lblWeaponSkill4.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill4.TabIndex = 132
        Me.lblWeaponSkill4.Text = "-Any Weapon Skill-"
        '
        'clbWeaponSkill5
        '
        Me.clbWeaponSkill5.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill5.CheckOnClick = True
        Me.clbWeaponSkill5.FormattingEnabled = True
        Me.clbWeaponSkill5.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill5.Name = "clbWeaponSkill5"
        Me.clbWeaponSkill5.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill5.TabIndex = 130
        Me.clbWeaponSkill5.Visible = False
        '
        'lblWeaponSkill5More
        '
        Me.lblWeaponSkill5More.AutoSize = True
        Me.lblWeaponSkill5More.Location = New System.Drawing.Point(1060, 305)
        Me.lblWeaponSkill5More.Name = "lblWeaponSkill5More"
        Me.lblWeaponSkill5More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill5More.TabIndex = 131
        Me.lblWeaponSkill5More.Text = "..."
        '
        'lblWeaponSkill5
        '
        Me.lblWeaponSkill5.AutoSize = True
        Me.lblWeaponSkill5.Location = New System.Drawing.Point(613, 55)
        Me.lblWeaponSkill5.Name = "lblWeaponSkill5"
        Me.lblWeaponSkill5.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill5.TabIndex = 132
        Me.lblWeaponSkill5.Text = "-Any Weapon Skill-"
        '
        'clbWeaponSkill6
        '
        Me.clbWeaponSkill6.BackColor = System.Drawing.SystemColors.Control
        Me.clbWeaponSkill6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clbWeaponSkill6.CheckOnClick = True
        Me.clbWeaponSkill6.FormattingEnabled = True
        Me.clbWeaponSkill6.Location = New System.Drawing.Point(945, 77)
        Me.clbWeaponSkill6.Name = "clbWeaponSkill6"
        Me.clbWeaponSkill6.Size = New System.Drawing.Size(145, 98)
        Me.clbWeaponSkill6.TabIndex = 130
        Me.clbWeaponSkill6.Visible = False
        '
        'lblWeaponSkill6More
        '
        Me.lblWeaponSkill6More.AutoSize = True
        Me.lblWeaponSkill6More.Location = New System.Drawing.Point(1085, 305)
        Me.lblWeaponSkill6More.Name = "lblWeaponSkill6More"
        Me.lblWeaponSkill6More.Size = New System.Drawing.Size(19, 13)
        Me.lblWeaponSkill6More.TabIndex = 131
        Me.lblWeaponSkill6More.Text = "..."
        '
        'lblWeaponSkill6
        '
        Me.lblWeaponSkill6.AutoSize = True
        Me.lblWeaponSkill6.Location = New System.Drawing.Point(764, 55)
        Me.lblWeaponSkill6.Name = "lblWeaponSkill6"
        Me.lblWeaponSkill6.Size = New System.Drawing.Size(97, 13)
        Me.lblWeaponSkill6.TabIndex = 132
        Me.lblWeaponSkill6.Text = "-Any Weapon Skill-"
        '
        'butWeaponSkill1More
        '
        Me.butWeaponSkill1More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill1More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill1More.Location = New System.Drawing.Point(129, 51)
        Me.butWeaponSkill1More.Name = "butWeaponSkill1More"
        Me.butWeaponSkill1More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill1More.TabIndex = 133
        Me.butWeaponSkill1More.Text = "..."
        Me.butWeaponSkill1More.UseVisualStyleBackColor = True
        '
        'butWeaponSkill2More
        '
        Me.butWeaponSkill2More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill2More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill2More.Location = New System.Drawing.Point(280, 51)
        Me.butWeaponSkill2More.Name = "butWeaponSkill2More"
        Me.butWeaponSkill2More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill2More.TabIndex = 133
        Me.butWeaponSkill2More.Text = "..."
        Me.butWeaponSkill2More.UseVisualStyleBackColor = True
        '
        'butWeaponSkill3More
        '
        Me.butWeaponSkill3More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill3More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill3More.Location = New System.Drawing.Point(431, 51)
        Me.butWeaponSkill3More.Name = "butWeaponSkill3More"
        Me.butWeaponSkill3More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill3More.TabIndex = 133
        Me.butWeaponSkill3More.Text = "..."
        Me.butWeaponSkill3More.UseVisualStyleBackColor = True
        '
        'butWeaponSkill4More
        '
        Me.butWeaponSkill4More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill4More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill4More.Location = New System.Drawing.Point(582, 51)
        Me.butWeaponSkill4More.Name = "butWeaponSkill4More"
        Me.butWeaponSkill4More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill4More.TabIndex = 133
        Me.butWeaponSkill4More.Text = "..."
        Me.butWeaponSkill4More.UseVisualStyleBackColor = True
        '
        'butWeaponSkill5More
        '
        Me.butWeaponSkill5More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill5More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill5More.Location = New System.Drawing.Point(733, 51)
        Me.butWeaponSkill5More.Name = "butWeaponSkill5More"
        Me.butWeaponSkill5More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill5More.TabIndex = 133
        Me.butWeaponSkill5More.Text = "..."
        Me.butWeaponSkill5More.UseVisualStyleBackColor = True
        '
        'butWeaponSkill6More
        '
        Me.butWeaponSkill6More.FlatAppearance.BorderSize = 0
        Me.butWeaponSkill6More.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butWeaponSkill6More.Location = New System.Drawing.Point(884, 51)
        Me.butWeaponSkill6More.Name = "butWeaponSkill6More"
        Me.butWeaponSkill6More.Size = New System.Drawing.Size(28, 20)
        Me.butWeaponSkill6More.TabIndex = 133
        Me.butWeaponSkill6More.Text = "..."
        Me.butWeaponSkill6More.UseVisualStyleBackColor = True
        '
        'panWeaponSkillNumber1
        '
        Me.panWeaponSkillNumber1.Controls.Add(Me.lblWeaponSkillNumber1)
        Me.panWeaponSkillNumber1.Location = New System.Drawing.Point(69, 77)
        Me.panWeaponSkillNumber1.Name = "panWeaponSkillNumber1"
        Me.panWeaponSkillNumber1.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber1.TabIndex = 136
        '
        'lblWeaponSkillNumber1
        '
        Me.lblWeaponSkillNumber1.AllowDrop = True
        Me.lblWeaponSkillNumber1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber1.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber1.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber1.Name = "lblWeaponSkillNumber1"
        Me.lblWeaponSkillNumber1.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber1.TabIndex = 0
        Me.lblWeaponSkillNumber1.Text = "1"
        Me.lblWeaponSkillNumber1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panWeaponSkillNumber2
        '
        Me.panWeaponSkillNumber2.Controls.Add(Me.lblWeaponSkillNumber2)
        Me.panWeaponSkillNumber2.Location = New System.Drawing.Point(220, 77)
        Me.panWeaponSkillNumber2.Name = "panWeaponSkillNumber2"
        Me.panWeaponSkillNumber2.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber2.TabIndex = 136
        '
        'lblWeaponSkillNumber2
        '
        Me.lblWeaponSkillNumber2.AllowDrop = True
        Me.lblWeaponSkillNumber2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber2.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber2.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber2.Name = "lblWeaponSkillNumber2"
        Me.lblWeaponSkillNumber2.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber2.TabIndex = 0
        Me.lblWeaponSkillNumber2.Text = "2"
        Me.lblWeaponSkillNumber2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panWeaponSkillNumber3
        '
        Me.panWeaponSkillNumber3.Controls.Add(Me.lblWeaponSkillNumber3)
        Me.panWeaponSkillNumber3.Location = New System.Drawing.Point(371, 77)
        Me.panWeaponSkillNumber3.Name = "panWeaponSkillNumber3"
        Me.panWeaponSkillNumber3.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber3.TabIndex = 136
        '
        'lblWeaponSkillNumber3
        '
        Me.lblWeaponSkillNumber3.AllowDrop = True
        Me.lblWeaponSkillNumber3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber3.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber3.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber3.Name = "lblWeaponSkillNumber3"
        Me.lblWeaponSkillNumber3.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber3.TabIndex = 0
        Me.lblWeaponSkillNumber3.Text = "3"
        Me.lblWeaponSkillNumber3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panWeaponSkillNumber4
        '
        Me.panWeaponSkillNumber4.Controls.Add(Me.lblWeaponSkillNumber4)
        Me.panWeaponSkillNumber4.Location = New System.Drawing.Point(522, 77)
        Me.panWeaponSkillNumber4.Name = "panWeaponSkillNumber4"
        Me.panWeaponSkillNumber4.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber4.TabIndex = 136
        '
        'lblWeaponSkillNumber4
        '
        Me.lblWeaponSkillNumber4.AllowDrop = True
        Me.lblWeaponSkillNumber4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber4.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber4.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber4.Name = "lblWeaponSkillNumber4"
        Me.lblWeaponSkillNumber4.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber4.TabIndex = 0
        Me.lblWeaponSkillNumber4.Text = "4"
        Me.lblWeaponSkillNumber4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panWeaponSkillNumber5
        '
        Me.panWeaponSkillNumber5.Controls.Add(Me.lblWeaponSkillNumber5)
        Me.panWeaponSkillNumber5.Location = New System.Drawing.Point(673, 77)
        Me.panWeaponSkillNumber5.Name = "panWeaponSkillNumber5"
        Me.panWeaponSkillNumber5.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber5.TabIndex = 136
        '
        'lblWeaponSkillNumber5
        '
        Me.lblWeaponSkillNumber5.AllowDrop = True
        Me.lblWeaponSkillNumber5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber5.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber5.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber5.Name = "lblWeaponSkillNumber5"
        Me.lblWeaponSkillNumber5.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber5.TabIndex = 0
        Me.lblWeaponSkillNumber5.Text = "5"
        Me.lblWeaponSkillNumber5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panWeaponSkillNumber6
        '
        Me.panWeaponSkillNumber6.Controls.Add(Me.lblWeaponSkillNumber6)
        Me.panWeaponSkillNumber6.Location = New System.Drawing.Point(824, 77)
        Me.panWeaponSkillNumber6.Name = "panWeaponSkillNumber6"
        Me.panWeaponSkillNumber6.Size = New System.Drawing.Size(30, 21)
        Me.panWeaponSkillNumber6.TabIndex = 136
        '
        'lblWeaponSkillNumber6
        '
        Me.lblWeaponSkillNumber6.AllowDrop = True
        Me.lblWeaponSkillNumber6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeaponSkillNumber6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeaponSkillNumber6.ForeColor = System.Drawing.Color.Purple
        Me.lblWeaponSkillNumber6.Location = New System.Drawing.Point(0, 0)
        Me.lblWeaponSkillNumber6.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWeaponSkillNumber6.Name = "lblWeaponSkillNumber6"
        Me.lblWeaponSkillNumber6.Size = New System.Drawing.Size(30, 21)
        Me.lblWeaponSkillNumber6.TabIndex = 0
        Me.lblWeaponSkillNumber6.Text = "6"
        Me.lblWeaponSkillNumber6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLevel4
        '
        Me.chkLevel4.AutoSize = True
        Me.chkLevel4.Location = New System.Drawing.Point(664, 324)
        Me.chkLevel4.Name = "chkLevel4"
        Me.chkLevel4.Size = New System.Drawing.Size(95, 17)
        Me.chkLevel4.TabIndex = 137
        Me.chkLevel4.Text = "Aeonic Level 4"
        Me.chkLevel4.UseVisualStyleBackColor = True
        '
        'chkLevel4AM
        '
        Me.chkLevel4AM.AutoSize = True
        Me.chkLevel4AM.Location = New System.Drawing.Point(775, 324)
        Me.chkLevel4AM.Name = "chkLevel4AM"
        Me.chkLevel4AM.Size = New System.Drawing.Size(81, 17)
        Me.chkLevel4AM.TabIndex = 138
        Me.chkLevel4AM.Text = "AM Pre-SC:"
        Me.chkLevel4AM.UseVisualStyleBackColor = True
        '
        'numLevel4AM
        '
        Me.numLevel4AM.BackColor = System.Drawing.SystemColors.Control
        Me.numLevel4AM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLevel4AM.Enabled = False
        Me.numLevel4AM.Location = New System.Drawing.Point(862, 325)
        Me.numLevel4AM.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numLevel4AM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLevel4AM.Name = "numLevel4AM"
        Me.numLevel4AM.ReadOnly = True
        Me.numLevel4AM.Size = New System.Drawing.Size(30, 17)
        Me.numLevel4AM.TabIndex = 139
        Me.numLevel4AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLevel4AM.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'frmSkillchains
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1250, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.numLevel4AM)
        Me.Controls.Add(Me.chkLevel4AM)
        Me.Controls.Add(Me.chkLevel4)
        Me.Controls.Add(Me.butWeaponSkill6More)
        Me.Controls.Add(Me.butWeaponSkill5More)
        Me.Controls.Add(Me.butWeaponSkill4More)
        Me.Controls.Add(Me.butWeaponSkill3More)
        Me.Controls.Add(Me.butWeaponSkill2More)
        Me.Controls.Add(Me.butWeaponSkill1More)
        Me.Controls.Add(Me.lblWeaponSkill6)
        Me.Controls.Add(Me.lblWeaponSkill6More)
        Me.Controls.Add(Me.lblWeaponSkill5)
        Me.Controls.Add(Me.lblWeaponSkill5More)
        Me.Controls.Add(Me.lblWeaponSkill4)
        Me.Controls.Add(Me.lblWeaponSkill4More)
        Me.Controls.Add(Me.lblWeaponSkill3)
        Me.Controls.Add(Me.clbWeaponSkill6)
        Me.Controls.Add(Me.lblWeaponSkill3More)
        Me.Controls.Add(Me.clbWeaponSkill5)
        Me.Controls.Add(Me.lblWeaponSkill2)
        Me.Controls.Add(Me.clbWeaponSkill4)
        Me.Controls.Add(Me.lblWeaponSkill2More)
        Me.Controls.Add(Me.clbWeaponSkill3)
        Me.Controls.Add(Me.lblWeaponSkill1)
        Me.Controls.Add(Me.clbWeaponSkill2)
        Me.Controls.Add(Me.lblWeaponSkill1More)
        Me.Controls.Add(Me.clbWeaponSkill1)
        Me.Controls.Add(Me.chkSkillchainsSteps6)
        Me.Controls.Add(Me.chkSkillchainsSteps5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkSkillchainsTrust)
        Me.Controls.Add(Me.cmbWeaponSkill6)
        Me.Controls.Add(Me.chkSkillchainsSteps4)
        Me.Controls.Add(Me.cmbWeaponSkill5)
        Me.Controls.Add(Me.chkSkillchainsQuest)
        Me.Controls.Add(Me.chkSkillchainsMerit)
        Me.Controls.Add(Me.GroupBox298)
        Me.Controls.Add(Me.chkSkillchainsCampaign)
        Me.Controls.Add(Me.cmbWeaponSkill4)
        Me.Controls.Add(Me.chkSkillchainsSteps3)
        Me.Controls.Add(Me.GroupBox113)
        Me.Controls.Add(Me.chkLevel3)
        Me.Controls.Add(Me.cmbWeaponSkill3)
        Me.Controls.Add(Me.chkSkillchainsSteps2)
        Me.Controls.Add(Me.GroupBox353)
        Me.Controls.Add(Me.chkSkillchainsEmpyrean)
        Me.Controls.Add(Me.cmbWeapon6)
        Me.Controls.Add(Me.chkWeaknessIce)
        Me.Controls.Add(Me.cmbWeapon5)
        Me.Controls.Add(Me.chkSkillchainsRelic)
        Me.Controls.Add(Me.GroupBox355)
        Me.Controls.Add(Me.chkLevel2)
        Me.Controls.Add(Me.cmbWeapon4)
        Me.Controls.Add(Me.chkSkillchainsMythic)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.chkLevel1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.chkWeaknessDark)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.chkWeaknessLight)
        Me.Controls.Add(Me.cmbWeapon3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmbWeapon1)
        Me.Controls.Add(Me.chkWeaknessLightning)
        Me.Controls.Add(Me.butSCSwapWeapons)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblSkillchainArrow)
        Me.Controls.Add(Me.chkWeaknessWater)
        Me.Controls.Add(Me.cmbWeaponSkill2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbWeapon2)
        Me.Controls.Add(Me.chkWeaknessEarth)
        Me.Controls.Add(Me.cmbWeaponSkill1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.chkWeaknessWind)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chkWeaknessFire)
        Me.Controls.Add(Me.panWeaponSkillNumber1)
        Me.Controls.Add(Me.panWeaponSkillNumber2)
        Me.Controls.Add(Me.panWeaponSkillNumber3)
        Me.Controls.Add(Me.panWeaponSkillNumber4)
        Me.Controls.Add(Me.panWeaponSkillNumber5)
        Me.Controls.Add(Me.panWeaponSkillNumber6)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSkillchains"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmSkillchains"
        Me.GroupBox113.ResumeLayout(False)
        Me.GroupBox113.PerformLayout()
        Me.GroupBox355.ResumeLayout(False)
        Me.GroupBox298.ResumeLayout(False)
        Me.GroupBox298.PerformLayout()
        CType(Me.numLESolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panWeaponSkillNumber1.ResumeLayout(False)
        Me.panWeaponSkillNumber2.ResumeLayout(False)
        Me.panWeaponSkillNumber3.ResumeLayout(False)
        Me.panWeaponSkillNumber4.ResumeLayout(False)
        Me.panWeaponSkillNumber5.ResumeLayout(False)
        Me.panWeaponSkillNumber6.ResumeLayout(False)
        CType(Me.numLevel4AM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
