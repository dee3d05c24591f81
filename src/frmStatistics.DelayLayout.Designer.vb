Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        grpDelaySpells.Controls.Add(chkDelayEmbrava)
        grpDelaySpells.Controls.Add(chkDelayMightyGuard)
        grpDelaySpells.Controls.Add(chkDelayHastegaII)
        grpDelaySpells.Controls.Add(chkDelayErraticFlutter)
        grpDelaySpells.Controls.Add(chkDelayHasteII)
        grpDelaySpells.Controls.Add(chkDelayAnimatingWail)
        grpDelaySpells.Controls.Add(chkDelayHaste)
        grpDelaySpells.Controls.Add(chkDelayRefueling)
        grpDelaySpells.Controls.Add(chkDelayHastega)
        grpDelaySpells.Controls.Add(Label41)
        grpDelaySpells.Controls.Add(Label42)
        grpDelaySpells.Location = New System.Drawing.Point(263, 227)
        grpDelaySpells.Name = "grpDelaySpells"
        grpDelaySpells.Size = New System.Drawing.Size(110, 219)
        grpDelaySpells.TabIndex = 29
        grpDelaySpells.TabStop = False
        grpDelaySpells.Text = "Spells"
        '
        'chkDelayEmbrava
        '
        chkDelayEmbrava.AutoSize = True
        chkDelayEmbrava.Location = New System.Drawing.Point(11, 190)
        chkDelayEmbrava.Name = "chkDelayEmbrava"
        chkDelayEmbrava.Size = New System.Drawing.Size(68, 17)
        chkDelayEmbrava.TabIndex = 9
        chkDelayEmbrava.Text = "Embrava"
        chkDelayEmbrava.UseVisualStyleBackColor = True
        '
        'chkDelayMightyGuard
        '
        chkDelayMightyGuard.AutoSize = True
        chkDelayMightyGuard.Location = New System.Drawing.Point(11, 165)
        chkDelayMightyGuard.Name = "chkDelayMightyGuard"
        chkDelayMightyGuard.Size = New System.Drawing.Size(90, 17)
        chkDelayMightyGuard.TabIndex = 8
        chkDelayMightyGuard.Text = "Mighty Guard"
        chkDelayMightyGuard.UseVisualStyleBackColor = True
        '
        'chkDelayHastegaII
        '
        chkDelayHastegaII.AutoSize = True
        chkDelayHastegaII.Location = New System.Drawing.Point(11, 80)
        chkDelayHastegaII.Name = "chkDelayHastegaII"
        chkDelayHastegaII.Size = New System.Drawing.Size(77, 17)
        chkDelayHastegaII.TabIndex = 4
        chkDelayHastegaII.Text = "Hastega II"
        chkDelayHastegaII.UseVisualStyleBackColor = True
        '
        'chkDelayErraticFlutter
        '
        chkDelayErraticFlutter.AutoSize = True
        chkDelayErraticFlutter.Location = New System.Drawing.Point(11, 140)
        chkDelayErraticFlutter.Name = "chkDelayErraticFlutter"
        chkDelayErraticFlutter.Size = New System.Drawing.Size(92, 17)
        chkDelayErraticFlutter.TabIndex = 7
        chkDelayErraticFlutter.Text = "Erratic Flutter"
        chkDelayErraticFlutter.UseVisualStyleBackColor = True
        '
        'chkDelayHasteII
        '
        chkDelayHasteII.AutoSize = True
        chkDelayHasteII.Location = New System.Drawing.Point(11, 40)
        chkDelayHasteII.Name = "chkDelayHasteII"
        chkDelayHasteII.Size = New System.Drawing.Size(65, 17)
        chkDelayHasteII.TabIndex = 2
        chkDelayHasteII.Text = "Haste II"
        chkDelayHasteII.UseVisualStyleBackColor = True
        '
        'chkDelayAnimatingWail
        '
        chkDelayAnimatingWail.AutoSize = True
        chkDelayAnimatingWail.Location = New System.Drawing.Point(11, 120)
        chkDelayAnimatingWail.Name = "chkDelayAnimatingWail"
        chkDelayAnimatingWail.Size = New System.Drawing.Size(96, 17)
        chkDelayAnimatingWail.TabIndex = 6
        chkDelayAnimatingWail.Text = "Animating Wail"
        chkDelayAnimatingWail.UseVisualStyleBackColor = True
        '
        'chkDelayHaste
        '
        chkDelayHaste.AutoSize = True
        chkDelayHaste.Location = New System.Drawing.Point(11, 20)
        chkDelayHaste.Name = "chkDelayHaste"
        chkDelayHaste.Size = New System.Drawing.Size(54, 17)
        chkDelayHaste.TabIndex = 1
        chkDelayHaste.Text = "Haste"
        chkDelayHaste.UseVisualStyleBackColor = True
        '
        'chkDelayRefueling
        '
        chkDelayRefueling.AutoSize = True
        chkDelayRefueling.Location = New System.Drawing.Point(11, 100)
        chkDelayRefueling.Name = "chkDelayRefueling"
        chkDelayRefueling.Size = New System.Drawing.Size(71, 17)
        chkDelayRefueling.TabIndex = 5
        chkDelayRefueling.Text = "Refueling"
        chkDelayRefueling.UseVisualStyleBackColor = True
        '
        'chkDelayHastega
        '
        chkDelayHastega.AutoSize = True
        chkDelayHastega.Location = New System.Drawing.Point(11, 60)
        chkDelayHastega.Name = "chkDelayHastega"
        chkDelayHastega.Size = New System.Drawing.Size(66, 17)
        chkDelayHastega.TabIndex = 3
        chkDelayHastega.Text = "Hastega"
        chkDelayHastega.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label41.Location = New System.Drawing.Point(6, 160)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(98, 2)
        Label41.TabIndex = 43
        '
        'Label42
        '
        Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label42.Location = New System.Drawing.Point(6, 185)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(98, 2)
        Label42.TabIndex = 43
        '
        'Label777
        '
        Label777.AutoSize = True
        Label777.Location = New System.Drawing.Point(9, 47)
        Label777.Name = "Label777"
        Label777.Size = New System.Drawing.Size(64, 13)
        Label777.TabIndex = 5
        Label777.Text = "Base Delay:"
        Label777.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDelayWeaponMain
        '
        txtDelayWeaponMain.Location = New System.Drawing.Point(100, 44)
        txtDelayWeaponMain.MaxLength = 3
        txtDelayWeaponMain.Name = "txtDelayWeaponMain"
        txtDelayWeaponMain.Size = New System.Drawing.Size(26, 21)
        txtDelayWeaponMain.TabIndex = 3
        txtDelayWeaponMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpDelayJobAbilityTrait
        '
        grpDelayJobAbilityTrait.Controls.Add(chkDelaySpiritSurge)
        grpDelayJobAbilityTrait.Controls.Add(chkStatisticsDelaySnapshot)
        grpDelayJobAbilityTrait.Controls.Add(cmbDelayHasteSambaMerits)
        grpDelayJobAbilityTrait.Controls.Add(chkDelayHasteSamba)
        grpDelayJobAbilityTrait.Controls.Add(chkDelayHasso)
        grpDelayJobAbilityTrait.Controls.Add(cmbStatisticsDelaySnapshotMerits)
        grpDelayJobAbilityTrait.Controls.Add(cmbDelayDesperateBlowsMerits)
        grpDelayJobAbilityTrait.Controls.Add(chkDelayDesperateBlows)
        grpDelayJobAbilityTrait.Location = New System.Drawing.Point(701, 227)
        grpDelayJobAbilityTrait.Name = "grpDelayJobAbilityTrait"
        grpDelayJobAbilityTrait.Size = New System.Drawing.Size(185, 163)
        grpDelayJobAbilityTrait.TabIndex = 36
        grpDelayJobAbilityTrait.TabStop = False
        grpDelayJobAbilityTrait.Text = "Job Ability/Trait"
        '
        'chkDelaySpiritSurge
        '
        chkDelaySpiritSurge.AutoSize = True
        chkDelaySpiritSurge.Location = New System.Drawing.Point(6, 138)
        chkDelaySpiritSurge.Name = "chkDelaySpiritSurge"
        chkDelaySpiritSurge.Size = New System.Drawing.Size(81, 17)
        chkDelaySpiritSurge.TabIndex = 7
        chkDelaySpiritSurge.Text = "Spirit Surge"
        chkDelaySpiritSurge.UseVisualStyleBackColor = True
        '
        'chkStatisticsDelaySnapshot
        '
        chkStatisticsDelaySnapshot.AutoSize = True
        chkStatisticsDelaySnapshot.Location = New System.Drawing.Point(6, 109)
        chkStatisticsDelaySnapshot.Name = "chkStatisticsDelaySnapshot"
        chkStatisticsDelaySnapshot.Size = New System.Drawing.Size(71, 17)
        chkStatisticsDelaySnapshot.TabIndex = 5
        chkStatisticsDelaySnapshot.Text = "Snapshot"
        chkStatisticsDelaySnapshot.UseVisualStyleBackColor = True
        '
        'cmbDelayHasteSambaMerits
        '
        cmbDelayHasteSambaMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDelayHasteSambaMerits.Enabled = False
        cmbDelayHasteSambaMerits.FormattingEnabled = True
        cmbDelayHasteSambaMerits.Items.AddRange(New Object() {"0 Merits", "1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        cmbDelayHasteSambaMerits.Location = New System.Drawing.Point(101, 49)
        cmbDelayHasteSambaMerits.Name = "cmbDelayHasteSambaMerits"
        cmbDelayHasteSambaMerits.Size = New System.Drawing.Size(70, 21)
        cmbDelayHasteSambaMerits.TabIndex = 3
        '
        'chkDelayHasteSamba
        '
        chkDelayHasteSamba.AutoSize = True
        chkDelayHasteSamba.Location = New System.Drawing.Point(6, 51)
        chkDelayHasteSamba.Name = "chkDelayHasteSamba"
        chkDelayHasteSamba.Size = New System.Drawing.Size(89, 17)
        chkDelayHasteSamba.TabIndex = 2
        chkDelayHasteSamba.Text = "Haste Samba"
        chkDelayHasteSamba.UseVisualStyleBackColor = True
        '
        'chkDelayHasso
        '
        chkDelayHasso.AutoSize = True
        chkDelayHasso.Location = New System.Drawing.Point(6, 80)
        chkDelayHasso.Name = "chkDelayHasso"
        chkDelayHasso.Size = New System.Drawing.Size(55, 17)
        chkDelayHasso.TabIndex = 4
        chkDelayHasso.Text = "Hasso"
        chkDelayHasso.UseVisualStyleBackColor = True
        '
        'cmbStatisticsDelaySnapshotMerits
        '
        cmbStatisticsDelaySnapshotMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbStatisticsDelaySnapshotMerits.Enabled = False
        cmbStatisticsDelaySnapshotMerits.FormattingEnabled = True
        cmbStatisticsDelaySnapshotMerits.Items.AddRange(New Object() {"1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        cmbStatisticsDelaySnapshotMerits.Location = New System.Drawing.Point(101, 107)
        cmbStatisticsDelaySnapshotMerits.Name = "cmbStatisticsDelaySnapshotMerits"
        cmbStatisticsDelaySnapshotMerits.Size = New System.Drawing.Size(70, 21)
        cmbStatisticsDelaySnapshotMerits.TabIndex = 6
        '
        'cmbDelayDesperateBlowsMerits
        '
        cmbDelayDesperateBlowsMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDelayDesperateBlowsMerits.Enabled = False
        cmbDelayDesperateBlowsMerits.FormattingEnabled = True
        cmbDelayDesperateBlowsMerits.Items.AddRange(New Object() {"0 Merits", "1 Merit", "2 Merits", "3 Merits", "4 Merits", "5 Merits"})
        cmbDelayDesperateBlowsMerits.Location = New System.Drawing.Point(101, 20)
        cmbDelayDesperateBlowsMerits.Name = "cmbDelayDesperateBlowsMerits"
        cmbDelayDesperateBlowsMerits.Size = New System.Drawing.Size(70, 21)
        cmbDelayDesperateBlowsMerits.TabIndex = 1
        '
        'chkDelayDesperateBlows
        '
        chkDelayDesperateBlows.AutoSize = True
        chkDelayDesperateBlows.Enabled = False
        chkDelayDesperateBlows.Location = New System.Drawing.Point(6, 22)
        chkDelayDesperateBlows.Name = "chkDelayDesperateBlows"
        chkDelayDesperateBlows.Size = New System.Drawing.Size(81, 17)
        chkDelayDesperateBlows.TabIndex = 0
        chkDelayDesperateBlows.Text = "Last Resort"
        chkDelayDesperateBlows.UseVisualStyleBackColor = True
        '
        'txtDelayWeaponSub
        '
        txtDelayWeaponSub.Location = New System.Drawing.Point(138, 44)
        txtDelayWeaponSub.MaxLength = 3
        txtDelayWeaponSub.Name = "txtDelayWeaponSub"
        txtDelayWeaponSub.Size = New System.Drawing.Size(26, 21)
        txtDelayWeaponSub.TabIndex = 4
        txtDelayWeaponSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        txtDelayWeaponSub.Visible = False
        '
        'grpDelayMiscellaneous
        '
        grpDelayMiscellaneous.Controls.Add(chkDelaySwordStrap)
        grpDelayMiscellaneous.Location = New System.Drawing.Point(263, 452)
        grpDelayMiscellaneous.Name = "grpDelayMiscellaneous"
        grpDelayMiscellaneous.Size = New System.Drawing.Size(110, 53)
        grpDelayMiscellaneous.TabIndex = 37
        grpDelayMiscellaneous.TabStop = False
        grpDelayMiscellaneous.Text = "Miscellaneous"
        '
        'chkDelaySwordStrap
        '
        chkDelaySwordStrap.AutoSize = True
        chkDelaySwordStrap.Location = New System.Drawing.Point(11, 20)
        chkDelaySwordStrap.Name = "chkDelaySwordStrap"
        chkDelaySwordStrap.Size = New System.Drawing.Size(85, 17)
        chkDelaySwordStrap.TabIndex = 38
        chkDelaySwordStrap.Text = "Sword Strap"
        chkDelaySwordStrap.UseVisualStyleBackColor = True
        '
        'grpStatisticsDelayHasteEquipment
        '
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteFeet)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteRing2)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteEar2)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteAmmo)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteLegs)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteRing1)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteEar1)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteRanged)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteWaist)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteHands)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteNeck)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteSub)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteBack)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteBody)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteHead)
        grpStatisticsDelayHasteEquipment.Controls.Add(txtDelayHasteMain)
        grpStatisticsDelayHasteEquipment.Controls.Add(Label546)
        grpStatisticsDelayHasteEquipment.Location = New System.Drawing.Point(15, 71)
        grpStatisticsDelayHasteEquipment.Name = "grpStatisticsDelayHasteEquipment"
        grpStatisticsDelayHasteEquipment.Size = New System.Drawing.Size(146, 150)
        grpStatisticsDelayHasteEquipment.TabIndex = 15
        grpStatisticsDelayHasteEquipment.TabStop = False
        grpStatisticsDelayHasteEquipment.Text = "Haste+"
        '
        'txtDelayHasteFeet
        '
        txtDelayHasteFeet.Location = New System.Drawing.Point(108, 116)
        txtDelayHasteFeet.MaxLength = 2
        txtDelayHasteFeet.Name = "txtDelayHasteFeet"
        txtDelayHasteFeet.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteFeet.TabIndex = 23
        txtDelayHasteFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteRing2
        '
        txtDelayHasteRing2.Location = New System.Drawing.Point(108, 90)
        txtDelayHasteRing2.MaxLength = 2
        txtDelayHasteRing2.Name = "txtDelayHasteRing2"
        txtDelayHasteRing2.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteRing2.TabIndex = 19
        txtDelayHasteRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteEar2
        '
        txtDelayHasteEar2.Location = New System.Drawing.Point(108, 64)
        txtDelayHasteEar2.MaxLength = 2
        txtDelayHasteEar2.Name = "txtDelayHasteEar2"
        txtDelayHasteEar2.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteEar2.TabIndex = 15
        txtDelayHasteEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteAmmo
        '
        txtDelayHasteAmmo.Location = New System.Drawing.Point(108, 38)
        txtDelayHasteAmmo.MaxLength = 2
        txtDelayHasteAmmo.Name = "txtDelayHasteAmmo"
        txtDelayHasteAmmo.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteAmmo.TabIndex = 9
        txtDelayHasteAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteLegs
        '
        txtDelayHasteLegs.Location = New System.Drawing.Point(76, 116)
        txtDelayHasteLegs.MaxLength = 2
        txtDelayHasteLegs.Name = "txtDelayHasteLegs"
        txtDelayHasteLegs.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteLegs.TabIndex = 22
        txtDelayHasteLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteRing1
        '
        txtDelayHasteRing1.Location = New System.Drawing.Point(76, 90)
        txtDelayHasteRing1.MaxLength = 2
        txtDelayHasteRing1.Name = "txtDelayHasteRing1"
        txtDelayHasteRing1.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteRing1.TabIndex = 18
        txtDelayHasteRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteEar1
        '
        txtDelayHasteEar1.Location = New System.Drawing.Point(76, 64)
        txtDelayHasteEar1.MaxLength = 2
        txtDelayHasteEar1.Name = "txtDelayHasteEar1"
        txtDelayHasteEar1.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteEar1.TabIndex = 14
        txtDelayHasteEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteRanged
        '
        txtDelayHasteRanged.Location = New System.Drawing.Point(76, 38)
        txtDelayHasteRanged.MaxLength = 2
        txtDelayHasteRanged.Name = "txtDelayHasteRanged"
        txtDelayHasteRanged.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteRanged.TabIndex = 8
        txtDelayHasteRanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteWaist
        '
        txtDelayHasteWaist.Location = New System.Drawing.Point(44, 116)
        txtDelayHasteWaist.MaxLength = 2
        txtDelayHasteWaist.Name = "txtDelayHasteWaist"
        txtDelayHasteWaist.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteWaist.TabIndex = 21
        txtDelayHasteWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteHands
        '
        txtDelayHasteHands.Location = New System.Drawing.Point(44, 90)
        txtDelayHasteHands.MaxLength = 2
        txtDelayHasteHands.Name = "txtDelayHasteHands"
        txtDelayHasteHands.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteHands.TabIndex = 17
        txtDelayHasteHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteNeck
        '
        txtDelayHasteNeck.Location = New System.Drawing.Point(44, 64)
        txtDelayHasteNeck.MaxLength = 2
        txtDelayHasteNeck.Name = "txtDelayHasteNeck"
        txtDelayHasteNeck.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteNeck.TabIndex = 13
        txtDelayHasteNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteSub
        '
        txtDelayHasteSub.Location = New System.Drawing.Point(44, 38)
        txtDelayHasteSub.MaxLength = 2
        txtDelayHasteSub.Name = "txtDelayHasteSub"
        txtDelayHasteSub.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteSub.TabIndex = 7
        txtDelayHasteSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteBack
        '
        txtDelayHasteBack.Location = New System.Drawing.Point(12, 116)
        txtDelayHasteBack.MaxLength = 2
        txtDelayHasteBack.Name = "txtDelayHasteBack"
        txtDelayHasteBack.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteBack.TabIndex = 20
        txtDelayHasteBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteBody
        '
        txtDelayHasteBody.Location = New System.Drawing.Point(12, 90)
        txtDelayHasteBody.MaxLength = 2
        txtDelayHasteBody.Name = "txtDelayHasteBody"
        txtDelayHasteBody.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteBody.TabIndex = 16
        txtDelayHasteBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteHead
        '
        txtDelayHasteHead.Location = New System.Drawing.Point(12, 64)
        txtDelayHasteHead.MaxLength = 2
        txtDelayHasteHead.Name = "txtDelayHasteHead"
        txtDelayHasteHead.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteHead.TabIndex = 12
        txtDelayHasteHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteMain
        '
        txtDelayHasteMain.Location = New System.Drawing.Point(12, 38)
        txtDelayHasteMain.MaxLength = 2
        txtDelayHasteMain.Name = "txtDelayHasteMain"
        txtDelayHasteMain.Size = New System.Drawing.Size(26, 21)
        txtDelayHasteMain.TabIndex = 6
        txtDelayHasteMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label546
        '
        Label546.AutoSize = True
        Label546.Location = New System.Drawing.Point(27, 17)
        Label546.Name = "Label546"
        Label546.Size = New System.Drawing.Size(93, 13)
        Label546.TabIndex = 13
        Label546.Text = "Equipment Boxes:"
        Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel17
        '
        TableLayoutPanel17.ColumnCount = 2
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        TableLayoutPanel17.Controls.Add(Label612, 0, 0)
        TableLayoutPanel17.Controls.Add(lblDelayTPPerHitDescription, 0, 1)
        TableLayoutPanel17.Controls.Add(lblDelayTPH2HDescription, 0, 2)
        TableLayoutPanel17.Controls.Add(lblDelayTotal, 1, 0)
        TableLayoutPanel17.Controls.Add(lblDelayTP, 1, 1)
        TableLayoutPanel17.Controls.Add(lblDelayTPNoH2HSkill, 1, 2)
        TableLayoutPanel17.Location = New System.Drawing.Point(484, 17)
        TableLayoutPanel17.Name = "TableLayoutPanel17"
        TableLayoutPanel17.RowCount = 3
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel17.Size = New System.Drawing.Size(402, 57)
        TableLayoutPanel17.TabIndex = 52
        '
        'Label612
        '
        Label612.AutoSize = True
        Label612.Dock = System.Windows.Forms.DockStyle.Right
        Label612.Location = New System.Drawing.Point(52, 0)
        Label612.Name = "Label612"
        Label612.Size = New System.Drawing.Size(65, 19)
        Label612.TabIndex = 27
        Label612.Text = "Total Delay:"
        Label612.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDelayTPPerHitDescription
        '
        lblDelayTPPerHitDescription.AutoSize = True
        lblDelayTPPerHitDescription.Dock = System.Windows.Forms.DockStyle.Right
        lblDelayTPPerHitDescription.Location = New System.Drawing.Point(59, 19)
        lblDelayTPPerHitDescription.Name = "lblDelayTPPerHitDescription"
        lblDelayTPPerHitDescription.Size = New System.Drawing.Size(58, 19)
        lblDelayTPPerHitDescription.TabIndex = 29
        lblDelayTPPerHitDescription.Text = "TP Per Hit:"
        lblDelayTPPerHitDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDelayTPH2HDescription
        '
        lblDelayTPH2HDescription.AutoSize = True
        lblDelayTPH2HDescription.Dock = System.Windows.Forms.DockStyle.Right
        lblDelayTPH2HDescription.Location = New System.Drawing.Point(29, 38)
        lblDelayTPH2HDescription.Name = "lblDelayTPH2HDescription"
        lblDelayTPH2HDescription.Size = New System.Drawing.Size(88, 19)
        lblDelayTPH2HDescription.TabIndex = 38
        lblDelayTPH2HDescription.Text = "Shield or No Skill:"
        lblDelayTPH2HDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDelayTotal
        '
        lblDelayTotal.AutoSize = True
        lblDelayTotal.Dock = System.Windows.Forms.DockStyle.Left
        lblDelayTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDelayTotal.ForeColor = System.Drawing.Color.DarkGreen
        lblDelayTotal.Location = New System.Drawing.Point(123, 0)
        lblDelayTotal.Name = "lblDelayTotal"
        lblDelayTotal.Size = New System.Drawing.Size(93, 19)
        lblDelayTotal.TabIndex = 12
        lblDelayTotal.Text = "0 (0.0 seconds)"
        lblDelayTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDelayTP
        '
        lblDelayTP.AutoSize = True
        lblDelayTP.Dock = System.Windows.Forms.DockStyle.Left
        lblDelayTP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDelayTP.ForeColor = System.Drawing.Color.DarkGreen
        lblDelayTP.Location = New System.Drawing.Point(123, 19)
        lblDelayTP.Name = "lblDelayTP"
        lblDelayTP.Size = New System.Drawing.Size(128, 19)
        lblDelayTP.TabIndex = 28
        lblDelayTP.Text = "0.0 (0 hits for 100 TP)"
        lblDelayTP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDelayTPNoH2HSkill
        '
        lblDelayTPNoH2HSkill.AutoSize = True
        lblDelayTPNoH2HSkill.Dock = System.Windows.Forms.DockStyle.Left
        lblDelayTPNoH2HSkill.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDelayTPNoH2HSkill.ForeColor = System.Drawing.Color.DarkGreen
        lblDelayTPNoH2HSkill.Location = New System.Drawing.Point(123, 38)
        lblDelayTPNoH2HSkill.Name = "lblDelayTPNoH2HSkill"
        lblDelayTPNoH2HSkill.Size = New System.Drawing.Size(128, 19)
        lblDelayTPNoH2HSkill.TabIndex = 37
        lblDelayTPNoH2HSkill.Text = "0.0 (0 hits for 100 TP)"
        lblDelayTPNoH2HSkill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblDelayTPNoH2HSkill.Visible = False
        '
        'lblDelayPlus
        '
        lblDelayPlus.AutoSize = True
        lblDelayPlus.Location = New System.Drawing.Point(79, 47)
        lblDelayPlus.Name = "lblDelayPlus"
        lblDelayPlus.Size = New System.Drawing.Size(15, 13)
        lblDelayPlus.TabIndex = 26
        lblDelayPlus.Text = "+"
        lblDelayPlus.Visible = False
        '
        'chkDelayFootwork
        '
        chkDelayFootwork.AutoSize = True
        chkDelayFootwork.Location = New System.Drawing.Point(216, 46)
        chkDelayFootwork.Name = "chkDelayFootwork"
        chkDelayFootwork.Size = New System.Drawing.Size(71, 17)
        chkDelayFootwork.TabIndex = 51
        chkDelayFootwork.Text = "Footwork"
        chkDelayFootwork.UseVisualStyleBackColor = True
        chkDelayFootwork.Visible = False
        '
        'GroupBox510
        '
        GroupBox510.Controls.Add(txtDelayStoreTPFeet)
        GroupBox510.Controls.Add(Label4)
        GroupBox510.Controls.Add(txtDelayStoreTPRing2)
        GroupBox510.Controls.Add(Label5)
        GroupBox510.Controls.Add(txtDelayStoreTPEar2)
        GroupBox510.Controls.Add(txtDelayStoreTPAmmo)
        GroupBox510.Controls.Add(txtDelayStoreTPLegs)
        GroupBox510.Controls.Add(txtDelayStoreTPRing1)
        GroupBox510.Controls.Add(txtDelayStoreTPEar1)
        GroupBox510.Controls.Add(txtDelayStoreTPRanged)
        GroupBox510.Controls.Add(txtDelayStoreTPWaist)
        GroupBox510.Controls.Add(txtDelayStoreTPHands)
        GroupBox510.Controls.Add(txtDelayStoreTPNeck)
        GroupBox510.Controls.Add(chkDelayBlueMageStoreTP)
        GroupBox510.Controls.Add(txtDelayStoreTPSub)
        GroupBox510.Controls.Add(txtDelayStoreTPBack)
        GroupBox510.Controls.Add(txtDelayStoreTPBody)
        GroupBox510.Controls.Add(txtDelayStoreTPHead)
        GroupBox510.Controls.Add(txtDelayStoreTPMain)
        GroupBox510.Controls.Add(Label1407)
        GroupBox510.Controls.Add(txtDelayStoreTPJob)
        GroupBox510.Controls.Add(txtDelayStoreTP)
        GroupBox510.Controls.Add(cmbDelayStoreTPMerits)
        GroupBox510.Controls.Add(Label1409)
        GroupBox510.Location = New System.Drawing.Point(167, 71)
        GroupBox510.Name = "GroupBox510"
        GroupBox510.Size = New System.Drawing.Size(267, 150)
        GroupBox510.TabIndex = 16
        GroupBox510.TabStop = False
        GroupBox510.Text = "Store TP+"
        '
        'txtDelayStoreTPFeet
        '
        txtDelayStoreTPFeet.Location = New System.Drawing.Point(108, 116)
        txtDelayStoreTPFeet.MaxLength = 2
        txtDelayStoreTPFeet.Name = "txtDelayStoreTPFeet"
        txtDelayStoreTPFeet.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPFeet.TabIndex = 23
        txtDelayStoreTPFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(169, 17)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(24, 13)
        Label4.TabIndex = 0
        Label4.Text = "Job"
        '
        'txtDelayStoreTPRing2
        '
        txtDelayStoreTPRing2.Location = New System.Drawing.Point(108, 90)
        txtDelayStoreTPRing2.MaxLength = 2
        txtDelayStoreTPRing2.Name = "txtDelayStoreTPRing2"
        txtDelayStoreTPRing2.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPRing2.TabIndex = 19
        txtDelayStoreTPRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(203, 17)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(35, 13)
        Label5.TabIndex = 0
        Label5.Text = "Other"
        '
        'txtDelayStoreTPEar2
        '
        txtDelayStoreTPEar2.Location = New System.Drawing.Point(108, 64)
        txtDelayStoreTPEar2.MaxLength = 2
        txtDelayStoreTPEar2.Name = "txtDelayStoreTPEar2"
        txtDelayStoreTPEar2.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPEar2.TabIndex = 15
        txtDelayStoreTPEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPAmmo
        '
        txtDelayStoreTPAmmo.Location = New System.Drawing.Point(108, 38)
        txtDelayStoreTPAmmo.MaxLength = 2
        txtDelayStoreTPAmmo.Name = "txtDelayStoreTPAmmo"
        txtDelayStoreTPAmmo.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPAmmo.TabIndex = 9
        txtDelayStoreTPAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPLegs
        '
        txtDelayStoreTPLegs.Location = New System.Drawing.Point(76, 116)
        txtDelayStoreTPLegs.MaxLength = 2
        txtDelayStoreTPLegs.Name = "txtDelayStoreTPLegs"
        txtDelayStoreTPLegs.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPLegs.TabIndex = 22
        txtDelayStoreTPLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPRing1
        '
        txtDelayStoreTPRing1.Location = New System.Drawing.Point(76, 90)
        txtDelayStoreTPRing1.MaxLength = 2
        txtDelayStoreTPRing1.Name = "txtDelayStoreTPRing1"
        txtDelayStoreTPRing1.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPRing1.TabIndex = 18
        txtDelayStoreTPRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPEar1
        '
        txtDelayStoreTPEar1.Location = New System.Drawing.Point(76, 64)
        txtDelayStoreTPEar1.MaxLength = 2
        txtDelayStoreTPEar1.Name = "txtDelayStoreTPEar1"
        txtDelayStoreTPEar1.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPEar1.TabIndex = 14
        txtDelayStoreTPEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPRanged
        '
        txtDelayStoreTPRanged.Location = New System.Drawing.Point(76, 38)
        txtDelayStoreTPRanged.MaxLength = 2
        txtDelayStoreTPRanged.Name = "txtDelayStoreTPRanged"
        txtDelayStoreTPRanged.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPRanged.TabIndex = 8
        txtDelayStoreTPRanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPWaist
        '
        txtDelayStoreTPWaist.Location = New System.Drawing.Point(44, 116)
        txtDelayStoreTPWaist.MaxLength = 2
        txtDelayStoreTPWaist.Name = "txtDelayStoreTPWaist"
        txtDelayStoreTPWaist.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPWaist.TabIndex = 21
        txtDelayStoreTPWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPHands
        '
        txtDelayStoreTPHands.Location = New System.Drawing.Point(44, 90)
        txtDelayStoreTPHands.MaxLength = 2
        txtDelayStoreTPHands.Name = "txtDelayStoreTPHands"
        txtDelayStoreTPHands.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPHands.TabIndex = 17
        txtDelayStoreTPHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPNeck
        '
        txtDelayStoreTPNeck.Location = New System.Drawing.Point(44, 64)
        txtDelayStoreTPNeck.MaxLength = 2
        txtDelayStoreTPNeck.Name = "txtDelayStoreTPNeck"
        txtDelayStoreTPNeck.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPNeck.TabIndex = 13
        txtDelayStoreTPNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayBlueMageStoreTP
        '
        chkDelayBlueMageStoreTP.AutoSize = True
        chkDelayBlueMageStoreTP.Location = New System.Drawing.Point(140, 118)
        chkDelayBlueMageStoreTP.Name = "chkDelayBlueMageStoreTP"
        chkDelayBlueMageStoreTP.Size = New System.Drawing.Size(119, 17)
        chkDelayBlueMageStoreTP.TabIndex = 53
        chkDelayBlueMageStoreTP.Text = "Blue Mage Store TP"
        chkDelayBlueMageStoreTP.UseVisualStyleBackColor = True
        chkDelayBlueMageStoreTP.Visible = False
        '
        'txtDelayStoreTPSub
        '
        txtDelayStoreTPSub.Location = New System.Drawing.Point(44, 38)
        txtDelayStoreTPSub.MaxLength = 2
        txtDelayStoreTPSub.Name = "txtDelayStoreTPSub"
        txtDelayStoreTPSub.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPSub.TabIndex = 7
        txtDelayStoreTPSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPBack
        '
        txtDelayStoreTPBack.Location = New System.Drawing.Point(12, 116)
        txtDelayStoreTPBack.MaxLength = 2
        txtDelayStoreTPBack.Name = "txtDelayStoreTPBack"
        txtDelayStoreTPBack.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPBack.TabIndex = 20
        txtDelayStoreTPBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPBody
        '
        txtDelayStoreTPBody.Location = New System.Drawing.Point(12, 90)
        txtDelayStoreTPBody.MaxLength = 2
        txtDelayStoreTPBody.Name = "txtDelayStoreTPBody"
        txtDelayStoreTPBody.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPBody.TabIndex = 16
        txtDelayStoreTPBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPHead
        '
        txtDelayStoreTPHead.Location = New System.Drawing.Point(12, 64)
        txtDelayStoreTPHead.MaxLength = 2
        txtDelayStoreTPHead.Name = "txtDelayStoreTPHead"
        txtDelayStoreTPHead.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPHead.TabIndex = 12
        txtDelayStoreTPHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTPMain
        '
        txtDelayStoreTPMain.Location = New System.Drawing.Point(12, 38)
        txtDelayStoreTPMain.MaxLength = 2
        txtDelayStoreTPMain.Name = "txtDelayStoreTPMain"
        txtDelayStoreTPMain.Size = New System.Drawing.Size(26, 21)
        txtDelayStoreTPMain.TabIndex = 6
        txtDelayStoreTPMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1407
        '
        Label1407.AutoSize = True
        Label1407.Location = New System.Drawing.Point(27, 17)
        Label1407.Name = "Label1407"
        Label1407.Size = New System.Drawing.Size(93, 13)
        Label1407.TabIndex = 13
        Label1407.Text = "Equipment Boxes:"
        Label1407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDelayStoreTPJob
        '
        txtDelayStoreTPJob.Location = New System.Drawing.Point(165, 38)
        txtDelayStoreTPJob.MaxLength = 4
        txtDelayStoreTPJob.Name = "txtDelayStoreTPJob"
        txtDelayStoreTPJob.ReadOnly = True
        txtDelayStoreTPJob.Size = New System.Drawing.Size(32, 21)
        txtDelayStoreTPJob.TabIndex = 33
        txtDelayStoreTPJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayStoreTP
        '
        txtDelayStoreTP.Location = New System.Drawing.Point(203, 38)
        txtDelayStoreTP.MaxLength = 4
        txtDelayStoreTP.Name = "txtDelayStoreTP"
        txtDelayStoreTP.ReadOnly = True
        txtDelayStoreTP.Size = New System.Drawing.Size(32, 21)
        txtDelayStoreTP.TabIndex = 30
        txtDelayStoreTP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbDelayStoreTPMerits
        '
        cmbDelayStoreTPMerits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDelayStoreTPMerits.Enabled = False
        cmbDelayStoreTPMerits.FormattingEnabled = True
        cmbDelayStoreTPMerits.Items.AddRange(New Object() {"0 Store TP", "1 Store TP", "2 Store TP", "3 Store TP", "4 Store TP", "5 Store TP"})
        cmbDelayStoreTPMerits.Location = New System.Drawing.Point(163, 84)
        cmbDelayStoreTPMerits.Name = "cmbDelayStoreTPMerits"
        cmbDelayStoreTPMerits.Size = New System.Drawing.Size(76, 21)
        cmbDelayStoreTPMerits.TabIndex = 35
        '
        'Label1409
        '
        Label1409.AutoSize = True
        Label1409.Location = New System.Drawing.Point(148, 68)
        Label1409.Name = "Label1409"
        Label1409.Size = New System.Drawing.Size(40, 13)
        Label1409.TabIndex = 34
        Label1409.Text = "Merits:"
        Label1409.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabStatisticsSkillCaps
        '
        tabStatisticsSkillCaps.BackColor = System.Drawing.SystemColors.Control
        tabStatisticsSkillCaps.Controls.Add(GroupBox552)
        tabStatisticsSkillCaps.Controls.Add(GroupBox549)
        tabStatisticsSkillCaps.Controls.Add(GroupBox112)
        tabStatisticsSkillCaps.Location = New System.Drawing.Point(4, 22)
        tabStatisticsSkillCaps.Name = "tabStatisticsSkillCaps"
        tabStatisticsSkillCaps.Padding = New System.Windows.Forms.Padding(3)
        tabStatisticsSkillCaps.Size = New System.Drawing.Size(892, 511)
        tabStatisticsSkillCaps.TabIndex = 4
        tabStatisticsSkillCaps.Text = "Skill Caps"
        '
        'GroupBox552
        '
        GroupBox552.Controls.Add(TableLayoutPanel5)
        GroupBox552.Controls.Add(TableLayoutPanel4)
        GroupBox552.Location = New System.Drawing.Point(6, 305)
        GroupBox552.Name = "GroupBox552"
        GroupBox552.Size = New System.Drawing.Size(660, 200)
        GroupBox552.TabIndex = 7
        GroupBox552.TabStop = False
        GroupBox552.Text = "Magic Skills"
        '
        'TableLayoutPanel5
        '
        TableLayoutPanel5.ColumnCount = 7
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsBlueMagic3, 4, 3)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsWind3, 3, 3)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsString3, 2, 3)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsSinging3, 1, 3)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsNinjutsu3, 0, 3)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsBlueMagic2, 4, 2)
        TableLayoutPanel5.Controls.Add(Label942, 0, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsBlueMagic, 4, 1)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsWind2, 3, 2)
        TableLayoutPanel5.Controls.Add(Label940, 1, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsString2, 2, 2)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsWind, 3, 1)
        TableLayoutPanel5.Controls.Add(Label939, 2, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsSinging2, 1, 2)
        TableLayoutPanel5.Controls.Add(Label937, 3, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsString, 2, 1)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsNinjutsu2, 0, 2)
        TableLayoutPanel5.Controls.Add(Label935, 4, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsNinjutsu, 0, 1)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsSinging, 1, 1)
        TableLayoutPanel5.Controls.Add(Label11, 5, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsGeomancy, 5, 1)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsGeomancy2, 5, 2)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsGeomancy3, 5, 3)
        TableLayoutPanel5.Controls.Add(Label32, 6, 0)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsHandbell, 6, 1)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsHandbell2, 6, 2)
        TableLayoutPanel5.Controls.Add(lblStatisticsSkillCapsHandbell3, 6, 3)
        TableLayoutPanel5.Location = New System.Drawing.Point(6, 111)
        TableLayoutPanel5.Name = "TableLayoutPanel5"
        TableLayoutPanel5.RowCount = 4
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel5.Size = New System.Drawing.Size(648, 85)
        TableLayoutPanel5.TabIndex = 6
        '
        'lblStatisticsSkillCapsBlueMagic3
        '
        lblStatisticsSkillCapsBlueMagic3.AutoSize = True
        lblStatisticsSkillCapsBlueMagic3.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsBlueMagic3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsBlueMagic3.ForeColor = System.Drawing.Color.Blue
        lblStatisticsSkillCapsBlueMagic3.Location = New System.Drawing.Point(371, 63)
        lblStatisticsSkillCapsBlueMagic3.Name = "lblStatisticsSkillCapsBlueMagic3"
        lblStatisticsSkillCapsBlueMagic3.Size = New System.Drawing.Size(86, 22)
        lblStatisticsSkillCapsBlueMagic3.TabIndex = 141
        lblStatisticsSkillCapsBlueMagic3.Text = "--"
        lblStatisticsSkillCapsBlueMagic3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsWind3
        '
        lblStatisticsSkillCapsWind3.AutoSize = True
        lblStatisticsSkillCapsWind3.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsWind3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsWind3.ForeColor = System.Drawing.Color.Blue
        lblStatisticsSkillCapsWind3.Location = New System.Drawing.Point(279, 63)
        lblStatisticsSkillCapsWind3.Name = "lblStatisticsSkillCapsWind3"
        lblStatisticsSkillCapsWind3.Size = New System.Drawing.Size(86, 22)
        lblStatisticsSkillCapsWind3.TabIndex = 141
        lblStatisticsSkillCapsWind3.Text = "--"
        lblStatisticsSkillCapsWind3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsString3
        '
        lblStatisticsSkillCapsString3.AutoSize = True
        lblStatisticsSkillCapsString3.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsString3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsString3.ForeColor = System.Drawing.Color.Blue
        lblStatisticsSkillCapsString3.Location = New System.Drawing.Point(187, 63)
        lblStatisticsSkillCapsString3.Name = "lblStatisticsSkillCapsString3"
        lblStatisticsSkillCapsString3.Size = New System.Drawing.Size(86, 22)
        lblStatisticsSkillCapsString3.TabIndex = 141
        lblStatisticsSkillCapsString3.Text = "--"
        lblStatisticsSkillCapsString3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSinging3
        '
        lblStatisticsSkillCapsSinging3.AutoSize = True
        lblStatisticsSkillCapsSinging3.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsSinging3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsSinging3.ForeColor = System.Drawing.Color.Blue
        lblStatisticsSkillCapsSinging3.Location = New System.Drawing.Point(95, 63)
        lblStatisticsSkillCapsSinging3.Name = "lblStatisticsSkillCapsSinging3"
        lblStatisticsSkillCapsSinging3.Size = New System.Drawing.Size(86, 22)
        lblStatisticsSkillCapsSinging3.TabIndex = 141
        lblStatisticsSkillCapsSinging3.Text = "--"
        lblStatisticsSkillCapsSinging3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsNinjutsu3
        '
        lblStatisticsSkillCapsNinjutsu3.AutoSize = True
        lblStatisticsSkillCapsNinjutsu3.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsNinjutsu3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsNinjutsu3.ForeColor = System.Drawing.Color.Blue
        lblStatisticsSkillCapsNinjutsu3.Location = New System.Drawing.Point(3, 63)
        lblStatisticsSkillCapsNinjutsu3.Name = "lblStatisticsSkillCapsNinjutsu3"
        lblStatisticsSkillCapsNinjutsu3.Size = New System.Drawing.Size(86, 22)
        lblStatisticsSkillCapsNinjutsu3.TabIndex = 141
        lblStatisticsSkillCapsNinjutsu3.Text = "--"
        lblStatisticsSkillCapsNinjutsu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsBlueMagic2
        '
        lblStatisticsSkillCapsBlueMagic2.AutoSize = True
        lblStatisticsSkillCapsBlueMagic2.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsBlueMagic2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsBlueMagic2.ForeColor = System.Drawing.Color.DarkGreen
        lblStatisticsSkillCapsBlueMagic2.Location = New System.Drawing.Point(371, 42)
        lblStatisticsSkillCapsBlueMagic2.Name = "lblStatisticsSkillCapsBlueMagic2"
        lblStatisticsSkillCapsBlueMagic2.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsBlueMagic2.TabIndex = 119
        lblStatisticsSkillCapsBlueMagic2.Text = "--"
        lblStatisticsSkillCapsBlueMagic2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label942
        '
        Label942.AutoSize = True
        Label942.Dock = System.Windows.Forms.DockStyle.Fill
        Label942.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label942.Location = New System.Drawing.Point(3, 0)
        Label942.Name = "Label942"
        Label942.Size = New System.Drawing.Size(86, 21)
        Label942.TabIndex = 69
        Label942.Text = "Ninjutsu"
        Label942.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsBlueMagic
        '
        lblStatisticsSkillCapsBlueMagic.AutoSize = True
        lblStatisticsSkillCapsBlueMagic.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsBlueMagic.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsBlueMagic.ForeColor = System.Drawing.Color.DarkRed
        lblStatisticsSkillCapsBlueMagic.Location = New System.Drawing.Point(371, 21)
        lblStatisticsSkillCapsBlueMagic.Name = "lblStatisticsSkillCapsBlueMagic"
        lblStatisticsSkillCapsBlueMagic.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsBlueMagic.TabIndex = 114
        lblStatisticsSkillCapsBlueMagic.Text = "--"
        lblStatisticsSkillCapsBlueMagic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsWind2
        '
        lblStatisticsSkillCapsWind2.AutoSize = True
        lblStatisticsSkillCapsWind2.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsWind2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsWind2.ForeColor = System.Drawing.Color.DarkGreen
        lblStatisticsSkillCapsWind2.Location = New System.Drawing.Point(279, 42)
        lblStatisticsSkillCapsWind2.Name = "lblStatisticsSkillCapsWind2"
        lblStatisticsSkillCapsWind2.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsWind2.TabIndex = 118
        lblStatisticsSkillCapsWind2.Text = "--"
        lblStatisticsSkillCapsWind2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label940
        '
        Label940.AutoSize = True
        Label940.Dock = System.Windows.Forms.DockStyle.Fill
        Label940.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label940.Location = New System.Drawing.Point(95, 0)
        Label940.Name = "Label940"
        Label940.Size = New System.Drawing.Size(86, 21)
        Label940.TabIndex = 71
        Label940.Text = "Singing"
        Label940.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsString2
        '
        lblStatisticsSkillCapsString2.AutoSize = True
        lblStatisticsSkillCapsString2.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsString2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsString2.ForeColor = System.Drawing.Color.DarkGreen
        lblStatisticsSkillCapsString2.Location = New System.Drawing.Point(187, 42)
        lblStatisticsSkillCapsString2.Name = "lblStatisticsSkillCapsString2"
        lblStatisticsSkillCapsString2.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsString2.TabIndex = 117
        lblStatisticsSkillCapsString2.Text = "--"
        lblStatisticsSkillCapsString2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsWind
        '
        lblStatisticsSkillCapsWind.AutoSize = True
        lblStatisticsSkillCapsWind.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsWind.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsWind.ForeColor = System.Drawing.Color.DarkRed
        lblStatisticsSkillCapsWind.Location = New System.Drawing.Point(279, 21)
        lblStatisticsSkillCapsWind.Name = "lblStatisticsSkillCapsWind"
        lblStatisticsSkillCapsWind.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsWind.TabIndex = 112
        lblStatisticsSkillCapsWind.Text = "--"
        lblStatisticsSkillCapsWind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label939
        '
        Label939.AutoSize = True
        Label939.Dock = System.Windows.Forms.DockStyle.Fill
        Label939.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label939.Location = New System.Drawing.Point(187, 0)
        Label939.Name = "Label939"
        Label939.Size = New System.Drawing.Size(86, 21)
        Label939.TabIndex = 73
        Label939.Text = "String"
        Label939.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSinging2
        '
        lblStatisticsSkillCapsSinging2.AutoSize = True
        lblStatisticsSkillCapsSinging2.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsSinging2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsSinging2.ForeColor = System.Drawing.Color.DarkGreen
        lblStatisticsSkillCapsSinging2.Location = New System.Drawing.Point(95, 42)
        lblStatisticsSkillCapsSinging2.Name = "lblStatisticsSkillCapsSinging2"
        lblStatisticsSkillCapsSinging2.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsSinging2.TabIndex = 116
        lblStatisticsSkillCapsSinging2.Text = "--"
        lblStatisticsSkillCapsSinging2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label937
        '
        Label937.AutoSize = True
        Label937.Dock = System.Windows.Forms.DockStyle.Fill
        Label937.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label937.Location = New System.Drawing.Point(279, 0)
        Label937.Name = "Label937"
        Label937.Size = New System.Drawing.Size(86, 21)
        Label937.TabIndex = 75
        Label937.Text = "Wind"
        Label937.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsString
        '
        lblStatisticsSkillCapsString.AutoSize = True
        lblStatisticsSkillCapsString.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsString.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsString.ForeColor = System.Drawing.Color.DarkRed
        lblStatisticsSkillCapsString.Location = New System.Drawing.Point(187, 21)
        lblStatisticsSkillCapsString.Name = "lblStatisticsSkillCapsString"
        lblStatisticsSkillCapsString.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsString.TabIndex = 110
        lblStatisticsSkillCapsString.Text = "--"
        lblStatisticsSkillCapsString.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsNinjutsu2
        '
        lblStatisticsSkillCapsNinjutsu2.AutoSize = True
        lblStatisticsSkillCapsNinjutsu2.Dock = System.Windows.Forms.DockStyle.Fill
        lblStatisticsSkillCapsNinjutsu2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblStatisticsSkillCapsNinjutsu2.ForeColor = System.Drawing.Color.DarkGreen
        lblStatisticsSkillCapsNinjutsu2.Location = New System.Drawing.Point(3, 42)
        lblStatisticsSkillCapsNinjutsu2.Name = "lblStatisticsSkillCapsNinjutsu2"
        lblStatisticsSkillCapsNinjutsu2.Size = New System.Drawing.Size(86, 21)
        lblStatisticsSkillCapsNinjutsu2.TabIndex = 115
    End Sub

End Class
