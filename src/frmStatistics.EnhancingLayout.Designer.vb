Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.cmbStatisticsSkillCapsSkillEnhancements4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements4.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements4.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements4.Location = New System.Drawing.Point(3, 168)
        Me.cmbStatisticsSkillCapsSkillEnhancements4.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements4.Name = "cmbStatisticsSkillCapsSkillEnhancements4"
        Me.cmbStatisticsSkillCapsSkillEnhancements4.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements4.TabIndex = 19
        'cmbStatisticsSkillCapsSkillEnhancements4Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.Location = New System.Drawing.Point(111, 168)
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements4Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements4Merits.TabIndex = 20
        'txtStatisticsSkillCapsSkillEnhancements4Gear
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.Location = New System.Drawing.Point(155, 168)
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.Name = "txtStatisticsSkillCapsSkillEnhancements4Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.TabIndex = 21
        Me.txtStatisticsSkillCapsSkillEnhancements4Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Location = New System.Drawing.Point(111, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 18)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "Merits"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Location = New System.Drawing.Point(155, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(32, 18)
        Me.Label89.TabIndex = 2
        Me.Label89.Text = "Gear"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cmbStatisticsSkillCapsSkillEnhancements1
        Me.cmbStatisticsSkillCapsSkillEnhancements1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements1.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements1.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements1.Location = New System.Drawing.Point(3, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements1.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements1.Name = "cmbStatisticsSkillCapsSkillEnhancements1"
        Me.cmbStatisticsSkillCapsSkillEnhancements1.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements1.TabIndex = 10
        'cmbStatisticsSkillCapsSkillEnhancements1Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.Location = New System.Drawing.Point(111, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements1Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements1Merits.TabIndex = 11
        'txtStatisticsSkillCapsSkillEnhancements1Gear
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.Location = New System.Drawing.Point(155, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.Name = "txtStatisticsSkillCapsSkillEnhancements1Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.TabIndex = 12
        Me.txtStatisticsSkillCapsSkillEnhancements1Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtStatisticsSkillCapsSkillEnhancements3Gear
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.Location = New System.Drawing.Point(155, 119)
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.Name = "txtStatisticsSkillCapsSkillEnhancements3Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.TabIndex = 18
        Me.txtStatisticsSkillCapsSkillEnhancements3Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbStatisticsSkillCapsSkillEnhancements2
        Me.cmbStatisticsSkillCapsSkillEnhancements2.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements2.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements2.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements2.Location = New System.Drawing.Point(3, 70)
        Me.cmbStatisticsSkillCapsSkillEnhancements2.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements2.Name = "cmbStatisticsSkillCapsSkillEnhancements2"
        Me.cmbStatisticsSkillCapsSkillEnhancements2.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements2.TabIndex = 13
        'cmbStatisticsSkillCapsSkillEnhancements3Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.Location = New System.Drawing.Point(111, 119)
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements3Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements3Merits.TabIndex = 17
        'txtStatisticsSkillCapsSkillEnhancements2Gear
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.Location = New System.Drawing.Point(155, 70)
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.Name = "txtStatisticsSkillCapsSkillEnhancements2Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.TabIndex = 15
        Me.txtStatisticsSkillCapsSkillEnhancements2Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbStatisticsSkillCapsSkillEnhancements3
        Me.cmbStatisticsSkillCapsSkillEnhancements3.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements3.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements3.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements3.Location = New System.Drawing.Point(3, 119)
        Me.cmbStatisticsSkillCapsSkillEnhancements3.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements3.Name = "cmbStatisticsSkillCapsSkillEnhancements3"
        Me.cmbStatisticsSkillCapsSkillEnhancements3.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements3.TabIndex = 16
        'cmbStatisticsSkillCapsSkillEnhancements2Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.Location = New System.Drawing.Point(111, 70)
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements2Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements2Merits.TabIndex = 14
        'cmbStatisticsSkillCapsSkillEnhancements5Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.Location = New System.Drawing.Point(111, 217)
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements5Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements5Merits.TabIndex = 23
        'cmbStatisticsSkillCapsSkillEnhancements6
        Me.cmbStatisticsSkillCapsSkillEnhancements6.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements6.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements6.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements6.Location = New System.Drawing.Point(3, 266)
        Me.cmbStatisticsSkillCapsSkillEnhancements6.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements6.Name = "cmbStatisticsSkillCapsSkillEnhancements6"
        Me.cmbStatisticsSkillCapsSkillEnhancements6.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements6.TabIndex = 25
        'cmbStatisticsSkillCapsSkillEnhancements6Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.Location = New System.Drawing.Point(111, 266)
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements6Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements6Merits.TabIndex = 26
        'txtStatisticsSkillCapsSkillEnhancements6Gear
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.Location = New System.Drawing.Point(155, 266)
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.Name = "txtStatisticsSkillCapsSkillEnhancements6Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.TabIndex = 27
        Me.txtStatisticsSkillCapsSkillEnhancements6Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbStatisticsSkillCapsSkillEnhancements7
        Me.cmbStatisticsSkillCapsSkillEnhancements7.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements7.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements7.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements7.Location = New System.Drawing.Point(3, 315)
        Me.cmbStatisticsSkillCapsSkillEnhancements7.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements7.Name = "cmbStatisticsSkillCapsSkillEnhancements7"
        Me.cmbStatisticsSkillCapsSkillEnhancements7.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements7.TabIndex = 28
        'cmbStatisticsSkillCapsSkillEnhancements7Merits
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.Enabled = False
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.Location = New System.Drawing.Point(111, 315)
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.Name = "cmbStatisticsSkillCapsSkillEnhancements7Merits"
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.Size = New System.Drawing.Size(38, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements7Merits.TabIndex = 29
        'txtStatisticsSkillCapsSkillEnhancements7Gear
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.Location = New System.Drawing.Point(155, 315)
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.Name = "txtStatisticsSkillCapsSkillEnhancements7Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.TabIndex = 30
        Me.txtStatisticsSkillCapsSkillEnhancements7Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label768
        Me.Label768.AutoSize = True
        Me.Label768.ForeColor = System.Drawing.Color.Blue
        Me.Label768.Location = New System.Drawing.Point(14, 78)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(33, 13)
        Me.Label768.TabIndex = 62
        Me.Label768.Text = "Job 3"
        Me.Label768.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cmbStatisticsSkillCapsJob3
        Me.cmbStatisticsSkillCapsJob3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsJob3.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsJob3.Items.AddRange(New Object() {"Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster", "Dancer", "Scholar", "Scholar (Light Arts)", "Scholar (Dark Arts)", "Geomancer", "Rune Fencer"})
        Me.cmbStatisticsSkillCapsJob3.Location = New System.Drawing.Point(80, 74)
        Me.cmbStatisticsSkillCapsJob3.MaxDropDownItems = 25
        Me.cmbStatisticsSkillCapsJob3.Name = "cmbStatisticsSkillCapsJob3"
        Me.cmbStatisticsSkillCapsJob3.Size = New System.Drawing.Size(120, 21)
        Me.cmbStatisticsSkillCapsJob3.TabIndex = 5
        'txtStatisticsSkillCapsLevel3
        Me.txtStatisticsSkillCapsLevel3.Location = New System.Drawing.Point(53, 75)
        Me.txtStatisticsSkillCapsLevel3.MaxLength = 2
        Me.txtStatisticsSkillCapsLevel3.Name = "txtStatisticsSkillCapsLevel3"
        Me.txtStatisticsSkillCapsLevel3.Size = New System.Drawing.Size(21, 21)
        Me.txtStatisticsSkillCapsLevel3.TabIndex = 4
        Me.txtStatisticsSkillCapsLevel3.Text = "99"
        Me.txtStatisticsSkillCapsLevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label366
        Me.Label366.AutoSize = True
        Me.Label366.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label366.Location = New System.Drawing.Point(14, 51)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(33, 13)
        Me.Label366.TabIndex = 59
        Me.Label366.Text = "Job 2"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label365
        Me.Label365.AutoSize = True
        Me.Label365.ForeColor = System.Drawing.Color.DarkRed
        Me.Label365.Location = New System.Drawing.Point(14, 24)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(33, 13)
        Me.Label365.TabIndex = 58
        Me.Label365.Text = "Job 1"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cmbStatisticsSkillCapsJob2
        Me.cmbStatisticsSkillCapsJob2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsJob2.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsJob2.Items.AddRange(New Object() {"Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster", "Dancer", "Scholar", "Scholar (Light Arts)", "Scholar (Dark Arts)", "Geomancer", "Rune Fencer"})
        Me.cmbStatisticsSkillCapsJob2.Location = New System.Drawing.Point(80, 47)
        Me.cmbStatisticsSkillCapsJob2.MaxDropDownItems = 25
        Me.cmbStatisticsSkillCapsJob2.Name = "cmbStatisticsSkillCapsJob2"
        Me.cmbStatisticsSkillCapsJob2.Size = New System.Drawing.Size(120, 21)
        Me.cmbStatisticsSkillCapsJob2.TabIndex = 3
        'txtStatisticsSkillCapsLevel2
        Me.txtStatisticsSkillCapsLevel2.Location = New System.Drawing.Point(53, 48)
        Me.txtStatisticsSkillCapsLevel2.MaxLength = 2
        Me.txtStatisticsSkillCapsLevel2.Name = "txtStatisticsSkillCapsLevel2"
        Me.txtStatisticsSkillCapsLevel2.Size = New System.Drawing.Size(21, 21)
        Me.txtStatisticsSkillCapsLevel2.TabIndex = 2
        Me.txtStatisticsSkillCapsLevel2.Text = "99"
        Me.txtStatisticsSkillCapsLevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbStatisticsSkillCapsJob
        Me.cmbStatisticsSkillCapsJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsJob.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsJob.Items.AddRange(New Object() {"Warrior", "Monk", "White Mage", "Black Mage", "Red Mage", "Thief", "Paladin", "Dark Knight", "Beastmaster", "Bard", "Ranger", "Samurai", "Ninja", "Dragoon", "Summoner", "Blue Mage", "Corsair", "Puppetmaster", "Dancer", "Scholar", "Scholar (Light Arts)", "Scholar (Dark Arts)", "Geomancer", "Rune Fencer"})
        Me.cmbStatisticsSkillCapsJob.Location = New System.Drawing.Point(80, 20)
        Me.cmbStatisticsSkillCapsJob.MaxDropDownItems = 25
        Me.cmbStatisticsSkillCapsJob.Name = "cmbStatisticsSkillCapsJob"
        Me.cmbStatisticsSkillCapsJob.Size = New System.Drawing.Size(120, 21)
        Me.cmbStatisticsSkillCapsJob.TabIndex = 1
        'txtStatisticsSkillCapsLevel
        Me.txtStatisticsSkillCapsLevel.Location = New System.Drawing.Point(53, 21)
        Me.txtStatisticsSkillCapsLevel.MaxLength = 2
        Me.txtStatisticsSkillCapsLevel.Name = "txtStatisticsSkillCapsLevel"
        Me.txtStatisticsSkillCapsLevel.Size = New System.Drawing.Size(21, 21)
        Me.txtStatisticsSkillCapsLevel.TabIndex = 0
        Me.txtStatisticsSkillCapsLevel.Text = "99"
        Me.txtStatisticsSkillCapsLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tabStatisticsMagic
        Me.tabStatisticsMagic.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatisticsMagic.Controls.Add(Me.tabCMagic)
        Me.tabStatisticsMagic.Location = New System.Drawing.Point(4, 22)
        Me.tabStatisticsMagic.Name = "tabStatisticsMagic"
        Me.tabStatisticsMagic.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatisticsMagic.Size = New System.Drawing.Size(892, 511)
        Me.tabStatisticsMagic.TabIndex = 1
        Me.tabStatisticsMagic.Text = "Magic"
        'tabCMagic
        Me.tabCMagic.Controls.Add(Me.tabMagicEnhancing)
        Me.tabCMagic.Controls.Add(Me.tabMagicHealing)
        Me.tabCMagic.Controls.Add(Me.tabMagicBlueMagic)
        Me.tabCMagic.Location = New System.Drawing.Point(6, 6)
        Me.tabCMagic.Name = "tabCMagic"
        Me.tabCMagic.SelectedIndex = 0
        Me.tabCMagic.Size = New System.Drawing.Size(880, 499)
        Me.tabCMagic.TabIndex = 1
        'tabMagicEnhancing
        Me.tabMagicEnhancing.BackColor = System.Drawing.SystemColors.Control
        Me.tabMagicEnhancing.Controls.Add(Me.tabCEnhancing)
        Me.tabMagicEnhancing.Location = New System.Drawing.Point(4, 22)
        Me.tabMagicEnhancing.Name = "tabMagicEnhancing"
        Me.tabMagicEnhancing.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMagicEnhancing.Size = New System.Drawing.Size(872, 473)
        Me.tabMagicEnhancing.TabIndex = 0
        Me.tabMagicEnhancing.Text = "Enhancing"
        'tabCEnhancing
        Me.tabCEnhancing.Controls.Add(Me.tabMagicEnhancingStoneskin)
        Me.tabCEnhancing.Controls.Add(Me.tabMagicEnhancingEnSpell)
        Me.tabCEnhancing.Location = New System.Drawing.Point(6, 6)
        Me.tabCEnhancing.Name = "tabCEnhancing"
        Me.tabCEnhancing.SelectedIndex = 0
        Me.tabCEnhancing.Size = New System.Drawing.Size(860, 461)
        Me.tabCEnhancing.TabIndex = 0
        'tabMagicEnhancingStoneskin
        Me.tabMagicEnhancingStoneskin.BackColor = System.Drawing.SystemColors.Control
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingShedirSeraweels)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingNodensGorget)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingEarthcryEarring)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingSiegelSash)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingHavenHose)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingStoneMufflers)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.Label177)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.GroupBox371)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.GroupBox95)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.chkEnhancingStoneGorget)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.Label185)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.grpStoneskinDisplay)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.cmbEnhancingPhalanxIIMerits)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.txtMindSkill)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.Label774)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.txtEnhancingSkill)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.lblEnhancingTotalMind)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.txtMindSkillPlus)
        Me.tabMagicEnhancingStoneskin.Controls.Add(Me.Label759)
        Me.tabMagicEnhancingStoneskin.Location = New System.Drawing.Point(4, 22)
        Me.tabMagicEnhancingStoneskin.Name = "tabMagicEnhancingStoneskin"
        Me.tabMagicEnhancingStoneskin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMagicEnhancingStoneskin.Size = New System.Drawing.Size(852, 435)
        Me.tabMagicEnhancingStoneskin.TabIndex = 0
        Me.tabMagicEnhancingStoneskin.Text = "Stoneskin and Phalanx"
        'chkEnhancingShedirSeraweels
        Me.chkEnhancingShedirSeraweels.AutoSize = True
        Me.chkEnhancingShedirSeraweels.Location = New System.Drawing.Point(141, 144)
        Me.chkEnhancingShedirSeraweels.Name = "chkEnhancingShedirSeraweels"
        Me.chkEnhancingShedirSeraweels.Size = New System.Drawing.Size(108, 17)
        Me.chkEnhancingShedirSeraweels.TabIndex = 26
        Me.chkEnhancingShedirSeraweels.Text = "Shedir Seraweels"
        Me.chkEnhancingShedirSeraweels.UseVisualStyleBackColor = True
        'chkEnhancingNodensGorget
        Me.chkEnhancingNodensGorget.AutoSize = True
        Me.chkEnhancingNodensGorget.Location = New System.Drawing.Point(141, 98)
        Me.chkEnhancingNodensGorget.Name = "chkEnhancingNodensGorget"
        Me.chkEnhancingNodensGorget.Size = New System.Drawing.Size(98, 17)
        Me.chkEnhancingNodensGorget.TabIndex = 25
        Me.chkEnhancingNodensGorget.Text = "Nodens Gorget"
        Me.chkEnhancingNodensGorget.UseVisualStyleBackColor = True
        'chkEnhancingEarthcryEarring
        Me.chkEnhancingEarthcryEarring.AutoSize = True
        Me.chkEnhancingEarthcryEarring.Location = New System.Drawing.Point(23, 190)
        Me.chkEnhancingEarthcryEarring.Name = "chkEnhancingEarthcryEarring"
        Me.chkEnhancingEarthcryEarring.Size = New System.Drawing.Size(104, 17)
        Me.chkEnhancingEarthcryEarring.TabIndex = 24
        Me.chkEnhancingEarthcryEarring.Text = "Earthcry Earring"
        Me.chkEnhancingEarthcryEarring.UseVisualStyleBackColor = True
        'chkEnhancingSiegelSash
        Me.chkEnhancingSiegelSash.AutoSize = True
        Me.chkEnhancingSiegelSash.Location = New System.Drawing.Point(23, 167)
        Me.chkEnhancingSiegelSash.Name = "chkEnhancingSiegelSash"
        Me.chkEnhancingSiegelSash.Size = New System.Drawing.Size(80, 17)
        Me.chkEnhancingSiegelSash.TabIndex = 23
        Me.chkEnhancingSiegelSash.Text = "Siegel Sash"
        Me.chkEnhancingSiegelSash.UseVisualStyleBackColor = True
        'chkEnhancingHavenHose
        Me.chkEnhancingHavenHose.AutoSize = True
        Me.chkEnhancingHavenHose.Location = New System.Drawing.Point(23, 144)
        Me.chkEnhancingHavenHose.Name = "chkEnhancingHavenHose"
        Me.chkEnhancingHavenHose.Size = New System.Drawing.Size(84, 17)
        Me.chkEnhancingHavenHose.TabIndex = 22
        Me.chkEnhancingHavenHose.Text = "Haven Hose"
        Me.chkEnhancingHavenHose.UseVisualStyleBackColor = True
        'chkEnhancingStoneMufflers
        Me.chkEnhancingStoneMufflers.AutoSize = True
        Me.chkEnhancingStoneMufflers.Location = New System.Drawing.Point(23, 121)
        Me.chkEnhancingStoneMufflers.Name = "chkEnhancingStoneMufflers"
        Me.chkEnhancingStoneMufflers.Size = New System.Drawing.Size(96, 17)
        Me.chkEnhancingStoneMufflers.TabIndex = 21
        Me.chkEnhancingStoneMufflers.Text = "Stone Mufflers"
        Me.chkEnhancingStoneMufflers.UseVisualStyleBackColor = True
        'Label177
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(20, 21)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(80, 13)
        Me.Label177.TabIndex = 5
        Me.Label177.Text = "Enhancing Skill:"
        'GroupBox371
        Me.GroupBox371.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox371.Location = New System.Drawing.Point(443, 79)
        Me.GroupBox371.Name = "GroupBox371"
        Me.GroupBox371.Size = New System.Drawing.Size(181, 67)
        Me.GroupBox371.TabIndex = 11
        Me.GroupBox371.TabStop = False
        Me.GroupBox371.Text = "Phalanx II"
        'TableLayoutPanel13
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label772, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.lblPhalanxIIDamage, 1, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(12, 22)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(157, 23)
        Me.TableLayoutPanel13.TabIndex = 24
        'Label772
        Me.Label772.AutoSize = True
        Me.Label772.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label772.Location = New System.Drawing.Point(7, 0)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(99, 23)
        Me.Label772.TabIndex = 2
        Me.Label772.Text = "Damage Absorbed:"
        Me.Label772.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblPhalanxIIDamage
        Me.lblPhalanxIIDamage.AutoSize = True
        Me.lblPhalanxIIDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPhalanxIIDamage.ForeColor = System.Drawing.Color.Green
        Me.lblPhalanxIIDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblPhalanxIIDamage.Name = "lblPhalanxIIDamage"
        Me.lblPhalanxIIDamage.Size = New System.Drawing.Size(42, 23)
        Me.lblPhalanxIIDamage.TabIndex = 0
        Me.lblPhalanxIIDamage.Text = "0"
        Me.lblPhalanxIIDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox95
        Me.GroupBox95.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox95.Location = New System.Drawing.Point(443, 6)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(181, 67)
        Me.GroupBox95.TabIndex = 9
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "Phalanx"
        'TableLayoutPanel12
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label203, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.lblPhalanxDamage, 1, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(12, 22)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(157, 23)
        Me.TableLayoutPanel12.TabIndex = 23
        'Label203
        Me.Label203.AutoSize = True
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label203.Location = New System.Drawing.Point(7, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(99, 23)
        Me.Label203.TabIndex = 2
        Me.Label203.Text = "Damage Absorbed:"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblPhalanxDamage
        Me.lblPhalanxDamage.AutoSize = True
        Me.lblPhalanxDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPhalanxDamage.ForeColor = System.Drawing.Color.Green
        Me.lblPhalanxDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblPhalanxDamage.Name = "lblPhalanxDamage"
        Me.lblPhalanxDamage.Size = New System.Drawing.Size(42, 23)
        Me.lblPhalanxDamage.TabIndex = 0
        Me.lblPhalanxDamage.Text = "0"
        Me.lblPhalanxDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'chkEnhancingStoneGorget
        Me.chkEnhancingStoneGorget.AutoSize = True
        Me.chkEnhancingStoneGorget.Location = New System.Drawing.Point(23, 98)
        Me.chkEnhancingStoneGorget.Name = "chkEnhancingStoneGorget"
        Me.chkEnhancingStoneGorget.Size = New System.Drawing.Size(90, 17)
        Me.chkEnhancingStoneGorget.TabIndex = 20
        Me.chkEnhancingStoneGorget.Text = "Stone Gorget"
        Me.chkEnhancingStoneGorget.UseVisualStyleBackColor = True
        'Label185
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(40, 47)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(60, 13)
        Me.Label185.TabIndex = 7
        Me.Label185.Text = "Total MND:"
        'grpStoneskinDisplay
        Me.grpStoneskinDisplay.Controls.Add(Me.GroupBox369)
        Me.grpStoneskinDisplay.Controls.Add(Me.TableLayoutPanel11)
        Me.grpStoneskinDisplay.Location = New System.Drawing.Point(256, 6)
        Me.grpStoneskinDisplay.Name = "grpStoneskinDisplay"
        Me.grpStoneskinDisplay.Size = New System.Drawing.Size(181, 140)
        Me.grpStoneskinDisplay.TabIndex = 8
        Me.grpStoneskinDisplay.TabStop = False
        Me.grpStoneskinDisplay.Text = "Stoneskin (Maximum: 350)"
        'GroupBox369
        Me.GroupBox369.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox369.Location = New System.Drawing.Point(6, 49)
        Me.GroupBox369.Name = "GroupBox369"
        Me.GroupBox369.Size = New System.Drawing.Size(169, 85)
        Me.GroupBox369.TabIndex = 5
        Me.GroupBox369.TabStop = False
        Me.GroupBox369.Text = "Maximize (Choose Either)"
        'TableLayoutPanel10
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label766, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.lblStoneskinInformationEnhancing, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label765, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.lblStoneskinInformationMind, 1, 1)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(157, 59)
        Me.TableLayoutPanel10.TabIndex = 22
        'Label766
        Me.Label766.AutoSize = True
        Me.Label766.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label766.Location = New System.Drawing.Point(46, 29)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(60, 30)
        Me.Label766.TabIndex = 6
        Me.Label766.Text = "Total MND:"
        Me.Label766.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblStoneskinInformationEnhancing
        Me.lblStoneskinInformationEnhancing.AutoSize = True
        Me.lblStoneskinInformationEnhancing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStoneskinInformationEnhancing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStoneskinInformationEnhancing.Location = New System.Drawing.Point(112, 0)
        Me.lblStoneskinInformationEnhancing.Name = "lblStoneskinInformationEnhancing"
        Me.lblStoneskinInformationEnhancing.Size = New System.Drawing.Size(42, 29)
        Me.lblStoneskinInformationEnhancing.TabIndex = 3
        Me.lblStoneskinInformationEnhancing.Text = "540"
        Me.lblStoneskinInformationEnhancing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label765
        Me.Label765.AutoSize = True
        Me.Label765.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label765.Location = New System.Drawing.Point(26, 0)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(80, 29)
        Me.Label765.TabIndex = 4
        Me.Label765.Text = "Enhancing Skill:"
        Me.Label765.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblStoneskinInformationMind
        Me.lblStoneskinInformationMind.AutoSize = True
        Me.lblStoneskinInformationMind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStoneskinInformationMind.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStoneskinInformationMind.Location = New System.Drawing.Point(112, 29)
        Me.lblStoneskinInformationMind.Name = "lblStoneskinInformationMind"
        Me.lblStoneskinInformationMind.Size = New System.Drawing.Size(42, 30)
        Me.lblStoneskinInformationMind.TabIndex = 5
        Me.lblStoneskinInformationMind.Text = "180"
        Me.lblStoneskinInformationMind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TableLayoutPanel11
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.lblStoneskinDamage, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label193, 0, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(12, 20)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(157, 23)
        Me.TableLayoutPanel11.TabIndex = 22
        'lblStoneskinDamage
        Me.lblStoneskinDamage.AutoSize = True
        Me.lblStoneskinDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStoneskinDamage.ForeColor = System.Drawing.Color.Green
        Me.lblStoneskinDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblStoneskinDamage.Name = "lblStoneskinDamage"
        Me.lblStoneskinDamage.Size = New System.Drawing.Size(42, 23)
        Me.lblStoneskinDamage.TabIndex = 0
        Me.lblStoneskinDamage.Text = "0"
        Me.lblStoneskinDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label193
        Me.Label193.AutoSize = True
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label193.Location = New System.Drawing.Point(7, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(99, 23)
        Me.Label193.TabIndex = 2
        Me.Label193.Text = "Damage Absorbed:"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'cmbEnhancingPhalanxIIMerits
        Me.cmbEnhancingPhalanxIIMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnhancingPhalanxIIMerits.FormattingEnabled = True
        Me.cmbEnhancingPhalanxIIMerits.Items.AddRange(New Object() {"0 Merits", "1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        Me.cmbEnhancingPhalanxIIMerits.Location = New System.Drawing.Point(106, 71)
        Me.cmbEnhancingPhalanxIIMerits.MaxDropDownItems = 10
        Me.cmbEnhancingPhalanxIIMerits.Name = "cmbEnhancingPhalanxIIMerits"
        Me.cmbEnhancingPhalanxIIMerits.Size = New System.Drawing.Size(76, 21)
        Me.cmbEnhancingPhalanxIIMerits.TabIndex = 19
        'txtMindSkill
        Me.txtMindSkill.Location = New System.Drawing.Point(106, 44)
        Me.txtMindSkill.MaxLength = 3
        Me.txtMindSkill.Name = "txtMindSkill"
        Me.txtMindSkill.Size = New System.Drawing.Size(32, 21)
        Me.txtMindSkill.TabIndex = 1
        Me.txtMindSkill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label774
        Me.Label774.AutoSize = True
        Me.Label774.Location = New System.Drawing.Point(40, 74)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(60, 13)
        Me.Label774.TabIndex = 18
        Me.Label774.Text = "Phalanx II:"
        'txtEnhancingSkill
        Me.txtEnhancingSkill.Location = New System.Drawing.Point(106, 18)
        Me.txtEnhancingSkill.MaxLength = 3
        Me.txtEnhancingSkill.Name = "txtEnhancingSkill"
        Me.txtEnhancingSkill.Size = New System.Drawing.Size(32, 21)
        Me.txtEnhancingSkill.TabIndex = 0
        Me.txtEnhancingSkill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblEnhancingTotalMind
        Me.lblEnhancingTotalMind.AutoSize = True
        Me.lblEnhancingTotalMind.Location = New System.Drawing.Point(191, 47)
        Me.lblEnhancingTotalMind.Name = "lblEnhancingTotalMind"
        Me.lblEnhancingTotalMind.Size = New System.Drawing.Size(13, 13)
        Me.lblEnhancingTotalMind.TabIndex = 16
        Me.lblEnhancingTotalMind.Text = "0"
        Me.lblEnhancingTotalMind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtMindSkillPlus
        Me.txtMindSkillPlus.Location = New System.Drawing.Point(153, 44)
        Me.txtMindSkillPlus.MaxLength = 3
        Me.txtMindSkillPlus.Name = "txtMindSkillPlus"
        Me.txtMindSkillPlus.Size = New System.Drawing.Size(32, 21)
        Me.txtMindSkillPlus.TabIndex = 8
        Me.txtMindSkillPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label759
        Me.Label759.Location = New System.Drawing.Point(138, 47)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(12, 13)
        Me.Label759.TabIndex = 15
        Me.Label759.Text = "+"
        'tabMagicEnhancingEnSpell
        Me.tabMagicEnhancingEnSpell.BackColor = System.Drawing.SystemColors.Control
        Me.tabMagicEnhancingEnSpell.Controls.Add(Me.GroupBox545)
        Me.tabMagicEnhancingEnSpell.Controls.Add(Me.GroupBox542)
        Me.tabMagicEnhancingEnSpell.Controls.Add(Me.GroupBox534)
        Me.tabMagicEnhancingEnSpell.Controls.Add(Me.GroupBox535)
        Me.tabMagicEnhancingEnSpell.Controls.Add(Me.GroupBox372)
        Me.tabMagicEnhancingEnSpell.Location = New System.Drawing.Point(4, 22)
        Me.tabMagicEnhancingEnSpell.Name = "tabMagicEnhancingEnSpell"
        Me.tabMagicEnhancingEnSpell.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMagicEnhancingEnSpell.Size = New System.Drawing.Size(852, 435)
        Me.tabMagicEnhancingEnSpell.TabIndex = 1
        Me.tabMagicEnhancingEnSpell.Text = "En-Spell"
        'GroupBox545
        Me.GroupBox545.Controls.Add(Me.txtEnhancingSkillEnSpell)
        Me.GroupBox545.Controls.Add(Me.Label1454)
        Me.GroupBox545.Controls.Add(Me.Label314)
        Me.GroupBox545.Controls.Add(Me.txtEnhancingSkillEnSpellMelee)
        Me.GroupBox545.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox545.Name = "GroupBox545"
        Me.GroupBox545.Size = New System.Drawing.Size(229, 97)
        Me.GroupBox545.TabIndex = 27
        Me.GroupBox545.TabStop = False
        Me.GroupBox545.Text = "Enhancing Skill"
        'txtEnhancingSkillEnSpell
        Me.txtEnhancingSkillEnSpell.Location = New System.Drawing.Point(145, 21)
        Me.txtEnhancingSkillEnSpell.MaxLength = 3
        Me.txtEnhancingSkillEnSpell.Name = "txtEnhancingSkillEnSpell"
        Me.txtEnhancingSkillEnSpell.Size = New System.Drawing.Size(32, 21)
        Me.txtEnhancingSkillEnSpell.TabIndex = 22
        Me.txtEnhancingSkillEnSpell.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label1454
        Me.Label1454.AutoSize = True
        Me.Label1454.Location = New System.Drawing.Point(66, 63)
        Me.Label1454.Name = "Label1454"
        Me.Label1454.Size = New System.Drawing.Size(73, 13)
        Me.Label1454.TabIndex = 26
        Me.Label1454.Text = "During Melee:"
        'Label314
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(51, 24)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(88, 13)
        Me.Label314.TabIndex = 23
        Me.Label314.Text = "At En-Spell Cast:"
        'txtEnhancingSkillEnSpellMelee
        Me.txtEnhancingSkillEnSpellMelee.Location = New System.Drawing.Point(145, 60)
        Me.txtEnhancingSkillEnSpellMelee.MaxLength = 3
        Me.txtEnhancingSkillEnSpellMelee.Name = "txtEnhancingSkillEnSpellMelee"
        Me.txtEnhancingSkillEnSpellMelee.Size = New System.Drawing.Size(32, 21)
        Me.txtEnhancingSkillEnSpellMelee.TabIndex = 25
        Me.txtEnhancingSkillEnSpellMelee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox542
        Me.GroupBox542.Controls.Add(Me.GroupBox544)
        Me.GroupBox542.Controls.Add(Me.GroupBox543)
        Me.GroupBox542.Location = New System.Drawing.Point(256, 75)
        Me.GroupBox542.Name = "GroupBox542"
        Me.GroupBox542.Size = New System.Drawing.Size(181, 199)
        Me.GroupBox542.TabIndex = 24
        Me.GroupBox542.TabStop = False
        Me.GroupBox542.Text = "En-Spell II"
        'GroupBox544
        Me.GroupBox544.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox544.Location = New System.Drawing.Point(6, 93)
        Me.GroupBox544.Name = "GroupBox544"
        Me.GroupBox544.Size = New System.Drawing.Size(169, 100)
        Me.GroupBox544.TabIndex = 25
        Me.GroupBox544.TabStop = False
        Me.GroupBox544.Text = "Maximum Damage"
        'TableLayoutPanel14
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label1450, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.lblEnSpellIIAttacksRequired, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label1452, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblEnSpellIIMaximumDamage, 1, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(157, 74)
        Me.TableLayoutPanel14.TabIndex = 28
        'Label1450
        Me.Label1450.AutoSize = True
        Me.Label1450.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1450.Location = New System.Drawing.Point(13, 37)
        Me.Label1450.Name = "Label1450"
        Me.Label1450.Size = New System.Drawing.Size(93, 37)
        Me.Label1450.TabIndex = 5
        Me.Label1450.Text = "Attacks Required:"
        Me.Label1450.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblEnSpellIIAttacksRequired
        Me.lblEnSpellIIAttacksRequired.AutoSize = True
        Me.lblEnSpellIIAttacksRequired.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnSpellIIAttacksRequired.ForeColor = System.Drawing.Color.Green
        Me.lblEnSpellIIAttacksRequired.Location = New System.Drawing.Point(112, 37)
        Me.lblEnSpellIIAttacksRequired.Name = "lblEnSpellIIAttacksRequired"
        Me.lblEnSpellIIAttacksRequired.Size = New System.Drawing.Size(42, 37)
        Me.lblEnSpellIIAttacksRequired.TabIndex = 6
        Me.lblEnSpellIIAttacksRequired.Text = "0"
        Me.lblEnSpellIIAttacksRequired.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label1452
        Me.Label1452.AutoSize = True
        Me.Label1452.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1452.Location = New System.Drawing.Point(24, 0)
        Me.Label1452.Name = "Label1452"
        Me.Label1452.Size = New System.Drawing.Size(82, 37)
        Me.Label1452.TabIndex = 4
        Me.Label1452.Text = "Effect Damage:"
        Me.Label1452.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblEnSpellIIMaximumDamage
        Me.lblEnSpellIIMaximumDamage.AutoSize = True
        Me.lblEnSpellIIMaximumDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnSpellIIMaximumDamage.ForeColor = System.Drawing.Color.Green
        Me.lblEnSpellIIMaximumDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblEnSpellIIMaximumDamage.Name = "lblEnSpellIIMaximumDamage"
        Me.lblEnSpellIIMaximumDamage.Size = New System.Drawing.Size(42, 37)
        Me.lblEnSpellIIMaximumDamage.TabIndex = 3
        Me.lblEnSpellIIMaximumDamage.Text = "0"
        Me.lblEnSpellIIMaximumDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox543
        Me.GroupBox543.Controls.Add(Me.TableLayoutPanel15)
        Me.GroupBox543.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox543.Name = "GroupBox543"
        Me.GroupBox543.Size = New System.Drawing.Size(169, 63)
        Me.GroupBox543.TabIndex = 5
        Me.GroupBox543.TabStop = False
        Me.GroupBox543.Text = "Initial Damage"
        'TableLayoutPanel15
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label276, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblEnSpellIIDamage, 1, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(157, 23)
        Me.TableLayoutPanel15.TabIndex = 28
        'Label276
        Me.Label276.AutoSize = True
        Me.Label276.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label276.Location = New System.Drawing.Point(24, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(82, 23)
        Me.Label276.TabIndex = 2
        Me.Label276.Text = "Effect Damage:"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblEnSpellIIDamage
        Me.lblEnSpellIIDamage.AutoSize = True
        Me.lblEnSpellIIDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnSpellIIDamage.ForeColor = System.Drawing.Color.Green
        Me.lblEnSpellIIDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblEnSpellIIDamage.Name = "lblEnSpellIIDamage"
        Me.lblEnSpellIIDamage.Size = New System.Drawing.Size(42, 23)
        Me.lblEnSpellIIDamage.TabIndex = 0
        Me.lblEnSpellIIDamage.Text = "0"
        Me.lblEnSpellIIDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox534
        Me.GroupBox534.Controls.Add(Me.chkEnhancingEnSpellDayOpposite)
        Me.GroupBox534.Controls.Add(Me.chkEnhancingEnSpellDayNeutral)
        Me.GroupBox534.Controls.Add(Me.chkEnhancingEnSpellDayCorresponding)
        Me.GroupBox534.Location = New System.Drawing.Point(6, 222)
        Me.GroupBox534.Name = "GroupBox534"
        Me.GroupBox534.Size = New System.Drawing.Size(229, 107)
        Me.GroupBox534.TabIndex = 1
        Me.GroupBox534.TabStop = False
        Me.GroupBox534.Text = "Day"
        'chkEnhancingEnSpellDayOpposite
        Me.chkEnhancingEnSpellDayOpposite.AutoSize = True
        Me.chkEnhancingEnSpellDayOpposite.Location = New System.Drawing.Point(17, 74)
        Me.chkEnhancingEnSpellDayOpposite.Name = "chkEnhancingEnSpellDayOpposite"
        Me.chkEnhancingEnSpellDayOpposite.Size = New System.Drawing.Size(109, 17)
        Me.chkEnhancingEnSpellDayOpposite.TabIndex = 0
        Me.chkEnhancingEnSpellDayOpposite.TabStop = True
        Me.chkEnhancingEnSpellDayOpposite.Text = "Opposite Element"
        Me.chkEnhancingEnSpellDayOpposite.UseVisualStyleBackColor = True
        'chkEnhancingEnSpellDayNeutral
        Me.chkEnhancingEnSpellDayNeutral.AutoSize = True
        Me.chkEnhancingEnSpellDayNeutral.Location = New System.Drawing.Point(17, 20)
        Me.chkEnhancingEnSpellDayNeutral.Name = "chkEnhancingEnSpellDayNeutral"
        Me.chkEnhancingEnSpellDayNeutral.Size = New System.Drawing.Size(101, 17)
        Me.chkEnhancingEnSpellDayNeutral.TabIndex = 0
        Me.chkEnhancingEnSpellDayNeutral.TabStop = True
        Me.chkEnhancingEnSpellDayNeutral.Text = "Neutral Element"
        Me.chkEnhancingEnSpellDayNeutral.UseVisualStyleBackColor = True
        'chkEnhancingEnSpellDayCorresponding
        Me.chkEnhancingEnSpellDayCorresponding.AutoSize = True
        Me.chkEnhancingEnSpellDayCorresponding.Location = New System.Drawing.Point(17, 47)
        Me.chkEnhancingEnSpellDayCorresponding.Name = "chkEnhancingEnSpellDayCorresponding"
        Me.chkEnhancingEnSpellDayCorresponding.Size = New System.Drawing.Size(136, 17)
        Me.chkEnhancingEnSpellDayCorresponding.TabIndex = 0
        Me.chkEnhancingEnSpellDayCorresponding.TabStop = True
        Me.chkEnhancingEnSpellDayCorresponding.Text = "Corresponding Element"
        Me.chkEnhancingEnSpellDayCorresponding.UseVisualStyleBackColor = True
        'GroupBox535
        Me.GroupBox535.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox535.Location = New System.Drawing.Point(256, 6)
        Me.GroupBox535.Name = "GroupBox535"
        Me.GroupBox535.Size = New System.Drawing.Size(181, 63)
        Me.GroupBox535.TabIndex = 12
        Me.GroupBox535.TabStop = False
        Me.GroupBox535.Text = "En-Spell I"
        'TableLayoutPanel16
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label313, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.lblEnSpellDamage, 1, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(12, 20)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(157, 23)
    End Sub

End Class
