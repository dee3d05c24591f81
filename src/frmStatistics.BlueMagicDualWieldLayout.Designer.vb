Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'txtStatisticsMagicHealingCurePotencyIIRange
        '
        Me.txtStatisticsMagicHealingCurePotencyIIRange.Location = New System.Drawing.Point(70, 38)
        Me.txtStatisticsMagicHealingCurePotencyIIRange.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIRange.Name = "txtStatisticsMagicHealingCurePotencyIIRange"
        Me.txtStatisticsMagicHealingCurePotencyIIRange.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIRange.TabIndex = 2
        Me.txtStatisticsMagicHealingCurePotencyIIRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIBack
        '
        Me.txtStatisticsMagicHealingCurePotencyIIBack.Location = New System.Drawing.Point(6, 116)
        Me.txtStatisticsMagicHealingCurePotencyIIBack.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIBack.Name = "txtStatisticsMagicHealingCurePotencyIIBack"
        Me.txtStatisticsMagicHealingCurePotencyIIBack.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIBack.TabIndex = 12
        Me.txtStatisticsMagicHealingCurePotencyIIBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIWaist
        '
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.Location = New System.Drawing.Point(38, 116)
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.Name = "txtStatisticsMagicHealingCurePotencyIIWaist"
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.TabIndex = 13
        Me.txtStatisticsMagicHealingCurePotencyIIWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIBody
        '
        Me.txtStatisticsMagicHealingCurePotencyIIBody.Location = New System.Drawing.Point(6, 90)
        Me.txtStatisticsMagicHealingCurePotencyIIBody.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIBody.Name = "txtStatisticsMagicHealingCurePotencyIIBody"
        Me.txtStatisticsMagicHealingCurePotencyIIBody.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIBody.TabIndex = 8
        Me.txtStatisticsMagicHealingCurePotencyIIBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIHands
        '
        Me.txtStatisticsMagicHealingCurePotencyIIHands.Location = New System.Drawing.Point(38, 90)
        Me.txtStatisticsMagicHealingCurePotencyIIHands.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIHands.Name = "txtStatisticsMagicHealingCurePotencyIIHands"
        Me.txtStatisticsMagicHealingCurePotencyIIHands.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIHands.TabIndex = 9
        Me.txtStatisticsMagicHealingCurePotencyIIHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIHead
        '
        Me.txtStatisticsMagicHealingCurePotencyIIHead.Location = New System.Drawing.Point(6, 64)
        Me.txtStatisticsMagicHealingCurePotencyIIHead.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIHead.Name = "txtStatisticsMagicHealingCurePotencyIIHead"
        Me.txtStatisticsMagicHealingCurePotencyIIHead.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIHead.TabIndex = 4
        Me.txtStatisticsMagicHealingCurePotencyIIHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIINeck
        '
        Me.txtStatisticsMagicHealingCurePotencyIINeck.Location = New System.Drawing.Point(38, 64)
        Me.txtStatisticsMagicHealingCurePotencyIINeck.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIINeck.Name = "txtStatisticsMagicHealingCurePotencyIINeck"
        Me.txtStatisticsMagicHealingCurePotencyIINeck.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIINeck.TabIndex = 5
        Me.txtStatisticsMagicHealingCurePotencyIINeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIISub
        '
        Me.txtStatisticsMagicHealingCurePotencyIISub.Location = New System.Drawing.Point(38, 38)
        Me.txtStatisticsMagicHealingCurePotencyIISub.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIISub.Name = "txtStatisticsMagicHealingCurePotencyIISub"
        Me.txtStatisticsMagicHealingCurePotencyIISub.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIISub.TabIndex = 1
        Me.txtStatisticsMagicHealingCurePotencyIISub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIMain
        '
        Me.txtStatisticsMagicHealingCurePotencyIIMain.Location = New System.Drawing.Point(6, 38)
        Me.txtStatisticsMagicHealingCurePotencyIIMain.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIMain.Name = "txtStatisticsMagicHealingCurePotencyIIMain"
        Me.txtStatisticsMagicHealingCurePotencyIIMain.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIMain.TabIndex = 0
        Me.txtStatisticsMagicHealingCurePotencyIIMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(21, 17)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(93, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Equipment Boxes:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpStatisticsMagicHealingCurePotencyPlus
        '
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyFeet)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyRing2)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyEar2)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyAmmo)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyLegs)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyRing1)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyEar1)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyRange)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyBack)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyWaist)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyBody)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyHands)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyHead)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyNeck)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencySub)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyMain)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Controls.Add(Me.Label104)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Location = New System.Drawing.Point(6, 140)
        Me.grpStatisticsMagicHealingCurePotencyPlus.Name = "grpStatisticsMagicHealingCurePotencyPlus"
        Me.grpStatisticsMagicHealingCurePotencyPlus.Size = New System.Drawing.Size(134, 143)
        Me.grpStatisticsMagicHealingCurePotencyPlus.TabIndex = 16
        Me.grpStatisticsMagicHealingCurePotencyPlus.TabStop = False
        Me.grpStatisticsMagicHealingCurePotencyPlus.Text = "Cure Potency+"
        '
        'txtStatisticsMagicHealingCurePotencyFeet
        '
        Me.txtStatisticsMagicHealingCurePotencyFeet.Location = New System.Drawing.Point(102, 116)
        Me.txtStatisticsMagicHealingCurePotencyFeet.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyFeet.Name = "txtStatisticsMagicHealingCurePotencyFeet"
        Me.txtStatisticsMagicHealingCurePotencyFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyFeet.TabIndex = 15
        Me.txtStatisticsMagicHealingCurePotencyFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyRing2
        '
        Me.txtStatisticsMagicHealingCurePotencyRing2.Location = New System.Drawing.Point(102, 90)
        Me.txtStatisticsMagicHealingCurePotencyRing2.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyRing2.Name = "txtStatisticsMagicHealingCurePotencyRing2"
        Me.txtStatisticsMagicHealingCurePotencyRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyRing2.TabIndex = 11
        Me.txtStatisticsMagicHealingCurePotencyRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyEar2
        '
        Me.txtStatisticsMagicHealingCurePotencyEar2.Location = New System.Drawing.Point(102, 64)
        Me.txtStatisticsMagicHealingCurePotencyEar2.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyEar2.Name = "txtStatisticsMagicHealingCurePotencyEar2"
        Me.txtStatisticsMagicHealingCurePotencyEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyEar2.TabIndex = 7
        Me.txtStatisticsMagicHealingCurePotencyEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyAmmo
        '
        Me.txtStatisticsMagicHealingCurePotencyAmmo.Location = New System.Drawing.Point(102, 38)
        Me.txtStatisticsMagicHealingCurePotencyAmmo.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyAmmo.Name = "txtStatisticsMagicHealingCurePotencyAmmo"
        Me.txtStatisticsMagicHealingCurePotencyAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyAmmo.TabIndex = 3
        Me.txtStatisticsMagicHealingCurePotencyAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyLegs
        '
        Me.txtStatisticsMagicHealingCurePotencyLegs.Location = New System.Drawing.Point(70, 116)
        Me.txtStatisticsMagicHealingCurePotencyLegs.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyLegs.Name = "txtStatisticsMagicHealingCurePotencyLegs"
        Me.txtStatisticsMagicHealingCurePotencyLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyLegs.TabIndex = 14
        Me.txtStatisticsMagicHealingCurePotencyLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyRing1
        '
        Me.txtStatisticsMagicHealingCurePotencyRing1.Location = New System.Drawing.Point(70, 90)
        Me.txtStatisticsMagicHealingCurePotencyRing1.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyRing1.Name = "txtStatisticsMagicHealingCurePotencyRing1"
        Me.txtStatisticsMagicHealingCurePotencyRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyRing1.TabIndex = 10
        Me.txtStatisticsMagicHealingCurePotencyRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyEar1
        '
        Me.txtStatisticsMagicHealingCurePotencyEar1.Location = New System.Drawing.Point(70, 64)
        Me.txtStatisticsMagicHealingCurePotencyEar1.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyEar1.Name = "txtStatisticsMagicHealingCurePotencyEar1"
        Me.txtStatisticsMagicHealingCurePotencyEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyEar1.TabIndex = 6
        Me.txtStatisticsMagicHealingCurePotencyEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyRange
        '
        Me.txtStatisticsMagicHealingCurePotencyRange.Location = New System.Drawing.Point(70, 38)
        Me.txtStatisticsMagicHealingCurePotencyRange.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyRange.Name = "txtStatisticsMagicHealingCurePotencyRange"
        Me.txtStatisticsMagicHealingCurePotencyRange.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyRange.TabIndex = 2
        Me.txtStatisticsMagicHealingCurePotencyRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyBack
        '
        Me.txtStatisticsMagicHealingCurePotencyBack.Location = New System.Drawing.Point(6, 116)
        Me.txtStatisticsMagicHealingCurePotencyBack.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyBack.Name = "txtStatisticsMagicHealingCurePotencyBack"
        Me.txtStatisticsMagicHealingCurePotencyBack.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyBack.TabIndex = 12
        Me.txtStatisticsMagicHealingCurePotencyBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyWaist
        '
        Me.txtStatisticsMagicHealingCurePotencyWaist.Location = New System.Drawing.Point(38, 116)
        Me.txtStatisticsMagicHealingCurePotencyWaist.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyWaist.Name = "txtStatisticsMagicHealingCurePotencyWaist"
        Me.txtStatisticsMagicHealingCurePotencyWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyWaist.TabIndex = 13
        Me.txtStatisticsMagicHealingCurePotencyWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyBody
        '
        Me.txtStatisticsMagicHealingCurePotencyBody.Location = New System.Drawing.Point(6, 90)
        Me.txtStatisticsMagicHealingCurePotencyBody.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyBody.Name = "txtStatisticsMagicHealingCurePotencyBody"
        Me.txtStatisticsMagicHealingCurePotencyBody.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyBody.TabIndex = 8
        Me.txtStatisticsMagicHealingCurePotencyBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyHands
        '
        Me.txtStatisticsMagicHealingCurePotencyHands.Location = New System.Drawing.Point(38, 90)
        Me.txtStatisticsMagicHealingCurePotencyHands.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyHands.Name = "txtStatisticsMagicHealingCurePotencyHands"
        Me.txtStatisticsMagicHealingCurePotencyHands.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyHands.TabIndex = 9
        Me.txtStatisticsMagicHealingCurePotencyHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyHead
        '
        Me.txtStatisticsMagicHealingCurePotencyHead.Location = New System.Drawing.Point(6, 64)
        Me.txtStatisticsMagicHealingCurePotencyHead.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyHead.Name = "txtStatisticsMagicHealingCurePotencyHead"
        Me.txtStatisticsMagicHealingCurePotencyHead.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyHead.TabIndex = 4
        Me.txtStatisticsMagicHealingCurePotencyHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyNeck
        '
        Me.txtStatisticsMagicHealingCurePotencyNeck.Location = New System.Drawing.Point(38, 64)
        Me.txtStatisticsMagicHealingCurePotencyNeck.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyNeck.Name = "txtStatisticsMagicHealingCurePotencyNeck"
        Me.txtStatisticsMagicHealingCurePotencyNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyNeck.TabIndex = 5
        Me.txtStatisticsMagicHealingCurePotencyNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencySub
        '
        Me.txtStatisticsMagicHealingCurePotencySub.Location = New System.Drawing.Point(38, 38)
        Me.txtStatisticsMagicHealingCurePotencySub.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencySub.Name = "txtStatisticsMagicHealingCurePotencySub"
        Me.txtStatisticsMagicHealingCurePotencySub.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencySub.TabIndex = 1
        Me.txtStatisticsMagicHealingCurePotencySub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyMain
        '
        Me.txtStatisticsMagicHealingCurePotencyMain.Location = New System.Drawing.Point(6, 38)
        Me.txtStatisticsMagicHealingCurePotencyMain.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyMain.Name = "txtStatisticsMagicHealingCurePotencyMain"
        Me.txtStatisticsMagicHealingCurePotencyMain.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyMain.TabIndex = 0
        Me.txtStatisticsMagicHealingCurePotencyMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(21, 17)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(93, 13)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "Equipment Boxes:"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingHealingSkill
        '
        Me.lblStatisticsMagicHealingHealingSkill.AutoSize = True
        Me.lblStatisticsMagicHealingHealingSkill.Location = New System.Drawing.Point(27, 35)
        Me.lblStatisticsMagicHealingHealingSkill.Name = "lblStatisticsMagicHealingHealingSkill"
        Me.lblStatisticsMagicHealingHealingSkill.Size = New System.Drawing.Size(66, 13)
        Me.lblStatisticsMagicHealingHealingSkill.TabIndex = 16
        Me.lblStatisticsMagicHealingHealingSkill.Text = "Healing Skill:"
        Me.lblStatisticsMagicHealingHealingSkill.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(35, 116)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(58, 13)
        Me.Label105.TabIndex = 16
        Me.Label105.Text = "Potency+:"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatisticsMagicHealingHealingSkill
        '
        Me.txtStatisticsMagicHealingHealingSkill.Location = New System.Drawing.Point(99, 32)
        Me.txtStatisticsMagicHealingHealingSkill.MaxLength = 3
        Me.txtStatisticsMagicHealingHealingSkill.Name = "txtStatisticsMagicHealingHealingSkill"
        Me.txtStatisticsMagicHealingHealingSkill.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingHealingSkill.TabIndex = 0
        Me.txtStatisticsMagicHealingHealingSkill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVITPlus
        '
        Me.txtStatisticsMagicHealingVITPlus.Location = New System.Drawing.Point(137, 86)
        Me.txtStatisticsMagicHealingVITPlus.MaxLength = 3
        Me.txtStatisticsMagicHealingVITPlus.Name = "txtStatisticsMagicHealingVITPlus"
        Me.txtStatisticsMagicHealingVITPlus.ReadOnly = True
        Me.txtStatisticsMagicHealingVITPlus.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingVITPlus.TabIndex = 6
        Me.txtStatisticsMagicHealingVITPlus.TabStop = False
        Me.txtStatisticsMagicHealingVITPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVIT
        '
        Me.txtStatisticsMagicHealingVIT.Location = New System.Drawing.Point(99, 86)
        Me.txtStatisticsMagicHealingVIT.MaxLength = 3
        Me.txtStatisticsMagicHealingVIT.Name = "txtStatisticsMagicHealingVIT"
        Me.txtStatisticsMagicHealingVIT.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingVIT.TabIndex = 2
        Me.txtStatisticsMagicHealingVIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMNDPlus
        '
        Me.txtStatisticsMagicHealingMNDPlus.Location = New System.Drawing.Point(137, 59)
        Me.txtStatisticsMagicHealingMNDPlus.MaxLength = 3
        Me.txtStatisticsMagicHealingMNDPlus.Name = "txtStatisticsMagicHealingMNDPlus"
        Me.txtStatisticsMagicHealingMNDPlus.ReadOnly = True
        Me.txtStatisticsMagicHealingMNDPlus.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingMNDPlus.TabIndex = 5
        Me.txtStatisticsMagicHealingMNDPlus.TabStop = False
        Me.txtStatisticsMagicHealingMNDPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMND
        '
        Me.txtStatisticsMagicHealingMND.Location = New System.Drawing.Point(99, 59)
        Me.txtStatisticsMagicHealingMND.MaxLength = 3
        Me.txtStatisticsMagicHealingMND.Name = "txtStatisticsMagicHealingMND"
        Me.txtStatisticsMagicHealingMND.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingMND.TabIndex = 1
        Me.txtStatisticsMagicHealingMND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabMagicBlueMagic
        '
        Me.tabMagicBlueMagic.BackColor = System.Drawing.SystemColors.Control
        Me.tabMagicBlueMagic.Controls.Add(Me.lblBlueMagicChecklistTotal)
        Me.tabMagicBlueMagic.Controls.Add(Me.lblBlueMagicChecklistPercent)
        Me.tabMagicBlueMagic.Controls.Add(Me.mpbBlueMagicChecklist)
        Me.tabMagicBlueMagic.Controls.Add(Me.clbBlueMagicSpells)
        Me.tabMagicBlueMagic.Location = New System.Drawing.Point(4, 22)
        Me.tabMagicBlueMagic.Name = "tabMagicBlueMagic"
        Me.tabMagicBlueMagic.Size = New System.Drawing.Size(872, 473)
        Me.tabMagicBlueMagic.TabIndex = 2
        Me.tabMagicBlueMagic.Text = "Blue"
        '
        'lblBlueMagicChecklistTotal
        '
        Me.lblBlueMagicChecklistTotal.Location = New System.Drawing.Point(769, 457)
        Me.lblBlueMagicChecklistTotal.Name = "lblBlueMagicChecklistTotal"
        Me.lblBlueMagicChecklistTotal.Size = New System.Drawing.Size(50, 13)
        Me.lblBlueMagicChecklistTotal.TabIndex = 3
        Me.lblBlueMagicChecklistTotal.Text = "0/196"
        Me.lblBlueMagicChecklistTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBlueMagicChecklistPercent
        '
        Me.lblBlueMagicChecklistPercent.Location = New System.Drawing.Point(825, 457)
        Me.lblBlueMagicChecklistPercent.Name = "lblBlueMagicChecklistPercent"
        Me.lblBlueMagicChecklistPercent.Size = New System.Drawing.Size(44, 13)
        Me.lblBlueMagicChecklistPercent.TabIndex = 2
        Me.lblBlueMagicChecklistPercent.Text = "100%"
        Me.lblBlueMagicChecklistPercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mpbBlueMagicChecklist
        '
        Me.mpbBlueMagicChecklist.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mpbBlueMagicChecklist.BorderColor = System.Drawing.Color.Black
        Me.mpbBlueMagicChecklist.BorderExists = True
        Me.mpbBlueMagicChecklist.Location = New System.Drawing.Point(3, 460)
        Me.mpbBlueMagicChecklist.Maximum = 196
        Me.mpbBlueMagicChecklist.Name = "mpbBlueMagicChecklist"
        Me.mpbBlueMagicChecklist.ProgressColor = System.Drawing.Color.Black
        Me.mpbBlueMagicChecklist.Size = New System.Drawing.Size(760, 10)
        Me.mpbBlueMagicChecklist.TabIndex = 1
        Me.mpbBlueMagicChecklist.Text = "ModernProgressBar1"
        Me.mpbBlueMagicChecklist.Value = 0
        '
        'clbBlueMagicSpells
        '
        Me.clbBlueMagicSpells.BackColor = System.Drawing.SystemColors.Control
        Me.clbBlueMagicSpells.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.clbBlueMagicSpells.CheckOnClick = True
        Me.clbBlueMagicSpells.FormattingEnabled = True
        Me.clbBlueMagicSpells.Items.AddRange(New Object() {"Pollen", "Sandspin", "Foot Kick", "Sprout Smack", "Wild Oats", "Power Attack", "Cocoon", "Metallic Body", "Queasyshroom", "Battle Dance", "Feather Storm", "Head Butt", "Healing Breeze", "Sheep Song", "Helldive", "Cursed Sphere", "Blastbomb", "Bludgeon", "Blood Drain", "Claw Cyclone", "Poison Breath", "Soporific", "Screwdriver", "Bomb Toss", "Grand Slam", "Wild Carrot", "Chaotic Eye", "Sound Blast", "Death Ray", "Smite of Rage", "Digest", "Pinecone Bomb", "Blank Gaze", "Jet Stream", "Uppercut", "Mysterious Light", "Terror Touch", "MP Drainkiss", "Venom Shell", "Stinking Gas", "Blitzstrahl", "Mandibular Bite", "Awful Eye", "Geist Wall", "Magnetite Cloud", "Jettatura", "Blood Saber", "Refueling", "Sickle Slash", "Ice Break", "Self-Destruct", "Frightful Roar", "Cold Wave", "Filamented Hold", "Hecatomb Wave", "Radiant Breath", "Feather Barrier", "Light of Penance", "Flying Hip Press", "Magic Fruit", "Dimensional Death", "Spiral Spin", "Death Scissors", "Eyes On Me", "Bad Breath", "Maelstrom", "Seedspray", "1000 Needles", "Memento Mori", "Body Slam", "Hydro Shot", "Frypan", "Frenetic Rip", "Spinal Cleave", "Voracious Trunk", "Feather Tickle", "Yawn", "Infrasonics", "Zephyr Mantle", "Corrosive Ooze", "Sandspray", "Frost Breath", "Diamondhide", "Enervation", "Firespit", "Warm-Up", "Regurgitation", "Tail Slap", "Hysteric Barrage", "Asuran Claws", "Cannonball", "Amplification", "Heat Breath", "Lowing", "Triumphant Roar", "Saline Coat", "Disseverment", "Sub-zero Smash", "Temporal Shift", "Ram Charge", "Mind Blast", "Actinic Burst", "Reactor Cool", "Magic Hammer", "Exuviation", "Plasma Charge", "Vertical Cleave", "Plenilune Embrace", "Acrid Stream", "Leafstorm", "Cimicine Discharge", "Regeneration", "Animating Wail", "Battery Charge", "Blazing Bound", "Demoralizing Roar", "Final Sting", "Goblin Rush", "Vanity Dive", "Magic Barrier", "Whirl of Rage", "Benthic Typhoon", "Auroral Drape", "Osmosis", "Quad. Continuum", "Fantod", "Thermal Pulse", "Empty Thrash", "Dream Flower", "Occultation", "Charged Whisker", "Winds of Promy.", "Delta Thrust", "Evryone. Grudge", "Reaving Wind", "Barrier Tusk", "Mortal Ray", "Water Bomb", "Heavy Strike", "Dark Orb", "White Wind", "Sudden Lunge", "Thunderbolt", "Harden Shell", "Quadrastrike", "Vapor Spray", "Absolute Terror", "Thunder Breath", "Gates of Hades", "Tourbillion", "O. Counterstance", "Amorphic Spikes", "Pyric Bulwark", "Wind Breath", "Barbed Crescent", "Bilgestorm", "Bloodrake", "Nat. Meditation", "Glutinous Dart", "Paralyzing Triad", "Tem. Upheaval", "Embalming Earth", "Rending Deluge", "Foul Waters", "Retinal Glare", "Droning Whirlwind", "Carcharian Verve", "Blistering Roar", "Erratic Flutter", "Subduction", "Thrashing Assault", "Diffusion Ray", "Rail Cannon", "Restoral", "Sinker Drill", "Uproot", "Crashing Thunder", "Polar Roar", "Sweeping Gouge", "Molting Plumage", "Nectarous Deluge", "Atra. Libations", "Searing Tempest", "Blinding Fulgor", "Spectral Floe", "Scouring Spate", "Anvil Lightning", "Silent Storm", "Entomb", "Tenebral Crush", "Saurian Slide", "Palling Salvo", "Mighty Guard", "Cruel Joke", "Cesspool", "Tearing Gust"})
        Me.clbBlueMagicSpells.Location = New System.Drawing.Point(3, 3)
        Me.clbBlueMagicSpells.MultiColumn = True
        Me.clbBlueMagicSpells.Name = "clbBlueMagicSpells"
        Me.clbBlueMagicSpells.Size = New System.Drawing.Size(866, 448)
        Me.clbBlueMagicSpells.TabIndex = 0
        '
        'chkDelayKenkonken119III
        '
        Me.chkDelayKenkonken119III.AutoSize = True
        Me.chkDelayKenkonken119III.Enabled = False
        Me.chkDelayKenkonken119III.Location = New System.Drawing.Point(941, 538)
        Me.chkDelayKenkonken119III.Name = "chkDelayKenkonken119III"
        Me.chkDelayKenkonken119III.Size = New System.Drawing.Size(59, 17)
        Me.chkDelayKenkonken119III.TabIndex = 76
        Me.chkDelayKenkonken119III.Text = "119 III"
        Me.chkDelayKenkonken119III.UseVisualStyleBackColor = True
        Me.chkDelayKenkonken119III.Visible = False
        '
        'chkDelayConcentration
        '
        Me.chkDelayConcentration.AutoSize = True
        Me.chkDelayConcentration.Location = New System.Drawing.Point(947, 503)
        Me.chkDelayConcentration.Name = "chkDelayConcentration"
        Me.chkDelayConcentration.Size = New System.Drawing.Size(94, 17)
        Me.chkDelayConcentration.TabIndex = 35
        Me.chkDelayConcentration.Text = "Concentration"
        Me.chkDelayConcentration.UseVisualStyleBackColor = True
        '
        'chkDelayHasteBelt
        '
        Me.chkDelayHasteBelt.AutoSize = True
        Me.chkDelayHasteBelt.Location = New System.Drawing.Point(477, 593)
        Me.chkDelayHasteBelt.Name = "chkDelayHasteBelt"
        Me.chkDelayHasteBelt.Size = New System.Drawing.Size(75, 17)
        Me.chkDelayHasteBelt.TabIndex = 36
        Me.chkDelayHasteBelt.Text = "Haste Belt"
        Me.chkDelayHasteBelt.UseVisualStyleBackColor = True
        '
        'tabCStatisticsDelayDWMA
        '
        Me.tabCStatisticsDelayDWMA.Controls.Add(Me.tabStatisticsDelayDualWield)
        Me.tabCStatisticsDelayDWMA.Controls.Add(Me.tabStatisticsDelayMartialArts)
        Me.tabCStatisticsDelayDWMA.Location = New System.Drawing.Point(941, 564)
        Me.tabCStatisticsDelayDWMA.Name = "tabCStatisticsDelayDWMA"
        Me.tabCStatisticsDelayDWMA.SelectedIndex = 0
        Me.tabCStatisticsDelayDWMA.Size = New System.Drawing.Size(249, 278)
        Me.tabCStatisticsDelayDWMA.TabIndex = 55
        '
        'tabStatisticsDelayDualWield
        '
        Me.tabStatisticsDelayDualWield.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatisticsDelayDualWield.Controls.Add(Me.Button1)
        Me.tabStatisticsDelayDualWield.Location = New System.Drawing.Point(4, 22)
        Me.tabStatisticsDelayDualWield.Name = "tabStatisticsDelayDualWield"
        Me.tabStatisticsDelayDualWield.Size = New System.Drawing.Size(241, 252)
        Me.tabStatisticsDelayDualWield.TabIndex = 0
        Me.tabStatisticsDelayDualWield.Text = "Dual Wield"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(850, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(19, 238)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = ">"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tabStatisticsDelayMartialArts
        '
        Me.tabStatisticsDelayMartialArts.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatisticsDelayMartialArts.Location = New System.Drawing.Point(4, 22)
        Me.tabStatisticsDelayMartialArts.Name = "tabStatisticsDelayMartialArts"
        Me.tabStatisticsDelayMartialArts.Size = New System.Drawing.Size(241, 252)
        Me.tabStatisticsDelayMartialArts.TabIndex = 1
        Me.tabStatisticsDelayMartialArts.Text = "Martial Arts"
        '
        'chkDelayThurandautChapeau
        '
        Me.chkDelayThurandautChapeau.AutoSize = True
        Me.chkDelayThurandautChapeau.Location = New System.Drawing.Point(1077, 315)
        Me.chkDelayThurandautChapeau.Name = "chkDelayThurandautChapeau"
        Me.chkDelayThurandautChapeau.Size = New System.Drawing.Size(128, 17)
        Me.chkDelayThurandautChapeau.TabIndex = 51
        Me.chkDelayThurandautChapeau.Text = "Thurandaut Chapeau"
        Me.chkDelayThurandautChapeau.UseVisualStyleBackColor = True
        '
        'chkDelaySkadiCuirie1
        '
        Me.chkDelaySkadiCuirie1.AutoSize = True
        Me.chkDelaySkadiCuirie1.Location = New System.Drawing.Point(1077, 335)
        Me.chkDelaySkadiCuirie1.Name = "chkDelaySkadiCuirie1"
        Me.chkDelaySkadiCuirie1.Size = New System.Drawing.Size(105, 17)
        Me.chkDelaySkadiCuirie1.TabIndex = 50
        Me.chkDelaySkadiCuirie1.Text = "Skadi's Cuirie +1"
        Me.chkDelaySkadiCuirie1.UseVisualStyleBackColor = True
        '
        'chkDelayNuskusSash
        '
        Me.chkDelayNuskusSash.AutoSize = True
        Me.chkDelayNuskusSash.Location = New System.Drawing.Point(1077, 257)
        Me.chkDelayNuskusSash.Name = "chkDelayNuskusSash"
        Me.chkDelayNuskusSash.Size = New System.Drawing.Size(88, 17)
        Me.chkDelayNuskusSash.TabIndex = 32
        Me.chkDelayNuskusSash.Text = "Nusku's Sash"
        Me.chkDelayNuskusSash.UseVisualStyleBackColor = True
        '
        'chkDelayUguisu
        '
        Me.chkDelayUguisu.AutoSize = True
        Me.chkDelayUguisu.Location = New System.Drawing.Point(1077, 295)
        Me.chkDelayUguisu.Name = "chkDelayUguisu"
        Me.chkDelayUguisu.Size = New System.Drawing.Size(58, 17)
        Me.chkDelayUguisu.TabIndex = 49
        Me.chkDelayUguisu.Text = "Uguisu"
        Me.chkDelayUguisu.UseVisualStyleBackColor = True
        '
        'chkDelayIgaSet2
        '
        Me.chkDelayIgaSet2.AutoSize = True
        Me.chkDelayIgaSet2.Enabled = False
        Me.chkDelayIgaSet2.Location = New System.Drawing.Point(1207, 397)
        Me.chkDelayIgaSet2.Name = "chkDelayIgaSet2"
        Me.chkDelayIgaSet2.Size = New System.Drawing.Size(78, 17)
        Me.chkDelayIgaSet2.TabIndex = 30
        Me.chkDelayIgaSet2.Text = "Iga Set +2"
        Me.chkDelayIgaSet2.UseVisualStyleBackColor = True
        Me.chkDelayIgaSet2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1071, 375)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Augmentation"
        '
        'chkDelayIgaMimikazari
        '
        Me.chkDelayIgaMimikazari.AutoSize = True
        Me.chkDelayIgaMimikazari.Location = New System.Drawing.Point(1207, 275)
        Me.chkDelayIgaMimikazari.Name = "chkDelayIgaMimikazari"
        Me.chkDelayIgaMimikazari.Size = New System.Drawing.Size(93, 17)
        Me.chkDelayIgaMimikazari.TabIndex = 47
        Me.chkDelayIgaMimikazari.Text = "Iga Mimikazari"
        Me.chkDelayIgaMimikazari.UseVisualStyleBackColor = True
        '
        'chkDelayKogaHakama
        '
        Me.chkDelayKogaHakama.AutoSize = True
        Me.chkDelayKogaHakama.Location = New System.Drawing.Point(1207, 257)
        Me.chkDelayKogaHakama.Name = "chkDelayKogaHakama"
        Me.chkDelayKogaHakama.Size = New System.Drawing.Size(91, 17)
        Me.chkDelayKogaHakama.TabIndex = 28
        Me.chkDelayKogaHakama.Text = "Koga Hakama"
        Me.chkDelayKogaHakama.UseVisualStyleBackColor = True
        '
        'cmbDelayCharisCasaque
        '
        Me.cmbDelayCharisCasaque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayCharisCasaque.Enabled = False
        Me.cmbDelayCharisCasaque.FormattingEnabled = True
        Me.cmbDelayCharisCasaque.Items.AddRange(New Object() {"+1", "+2"})
        Me.cmbDelayCharisCasaque.Location = New System.Drawing.Point(1302, 291)
        Me.cmbDelayCharisCasaque.Name = "cmbDelayCharisCasaque"
        Me.cmbDelayCharisCasaque.Size = New System.Drawing.Size(40, 21)
        Me.cmbDelayCharisCasaque.TabIndex = 46
        '
        'chkDelayCharisNecklace
        '
        Me.chkDelayCharisNecklace.AutoSize = True
        Me.chkDelayCharisNecklace.Location = New System.Drawing.Point(1207, 315)
        Me.chkDelayCharisNecklace.Name = "chkDelayCharisNecklace"
        Me.chkDelayCharisNecklace.Size = New System.Drawing.Size(101, 17)
        Me.chkDelayCharisNecklace.TabIndex = 30
        Me.chkDelayCharisNecklace.Text = "Charis Necklace"
        Me.chkDelayCharisNecklace.UseVisualStyleBackColor = True
        '
        'cmbDelayKogaHakama
        '
        Me.cmbDelayKogaHakama.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayKogaHakama.Enabled = False
        Me.cmbDelayKogaHakama.FormattingEnabled = True
        Me.cmbDelayKogaHakama.Items.AddRange(New Object() {"", "+1", "+2"})
        Me.cmbDelayKogaHakama.Location = New System.Drawing.Point(1295, 253)
        Me.cmbDelayKogaHakama.Name = "cmbDelayKogaHakama"
        Me.cmbDelayKogaHakama.Size = New System.Drawing.Size(40, 21)
        Me.cmbDelayKogaHakama.TabIndex = 46
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(1151, 381)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 10)
        Me.Label2.TabIndex = 43
        '
        'chkDelayKogaChainmail2
        '
        Me.chkDelayKogaChainmail2.AutoSize = True
        Me.chkDelayKogaChainmail2.Location = New System.Drawing.Point(1207, 237)
        Me.chkDelayKogaChainmail2.Name = "chkDelayKogaChainmail2"
        Me.chkDelayKogaChainmail2.Size = New System.Drawing.Size(115, 17)
        Me.chkDelayKogaChainmail2.TabIndex = 45
        Me.chkDelayKogaChainmail2.Text = "Koga Chainmail +2"
        Me.chkDelayKogaChainmail2.UseVisualStyleBackColor = True
        '
        'chkDelayNinjaChainmail
        '
        Me.chkDelayNinjaChainmail.AutoSize = True
        Me.chkDelayNinjaChainmail.Location = New System.Drawing.Point(1207, 217)
        Me.chkDelayNinjaChainmail.Name = "chkDelayNinjaChainmail"
        Me.chkDelayNinjaChainmail.Size = New System.Drawing.Size(98, 17)
        Me.chkDelayNinjaChainmail.TabIndex = 27
        Me.chkDelayNinjaChainmail.Text = "Ninja Chainmail"
        Me.chkDelayNinjaChainmail.UseVisualStyleBackColor = True
        '
        'chkDelayCharisCasaque
        '
        Me.chkDelayCharisCasaque.AutoSize = True
        Me.chkDelayCharisCasaque.Location = New System.Drawing.Point(1207, 295)
        Me.chkDelayCharisCasaque.Name = "chkDelayCharisCasaque"
        Me.chkDelayCharisCasaque.Size = New System.Drawing.Size(101, 17)
        Me.chkDelayCharisCasaque.TabIndex = 41
        Me.chkDelayCharisCasaque.Text = "Charis Casaque"
        Me.chkDelayCharisCasaque.UseVisualStyleBackColor = True
        '
        'chkDelayDWAugmentBody3
        '
        Me.chkDelayDWAugmentBody3.AutoSize = True
        Me.chkDelayDWAugmentBody3.Location = New System.Drawing.Point(1077, 397)
        Me.chkDelayDWAugmentBody3.Name = "chkDelayDWAugmentBody3"
        Me.chkDelayDWAugmentBody3.Size = New System.Drawing.Size(75, 17)
        Me.chkDelayDWAugmentBody3.TabIndex = 29
        Me.chkDelayDWAugmentBody3.Text = "Body (+3)"
        Me.chkDelayDWAugmentBody3.UseVisualStyleBackColor = True
        '
        'chkDelayIgaZukin2
        '
        Me.chkDelayIgaZukin2.AutoSize = True
        Me.chkDelayIgaZukin2.Location = New System.Drawing.Point(1207, 197)
        Me.chkDelayIgaZukin2.Name = "chkDelayIgaZukin2"
        Me.chkDelayIgaZukin2.Size = New System.Drawing.Size(87, 17)
        Me.chkDelayIgaZukin2.TabIndex = 29
        Me.chkDelayIgaZukin2.Text = "Iga Zukin +2"
        Me.chkDelayIgaZukin2.UseVisualStyleBackColor = True
        '
        'chkDelayAuricDagger
        '
        Me.chkDelayAuricDagger.AutoSize = True
        Me.chkDelayAuricDagger.Location = New System.Drawing.Point(1207, 335)
        Me.chkDelayAuricDagger.Name = "chkDelayAuricDagger"
        Me.chkDelayAuricDagger.Size = New System.Drawing.Size(88, 17)
        Me.chkDelayAuricDagger.TabIndex = 31
        Me.chkDelayAuricDagger.Text = "Auric Dagger"
        Me.chkDelayAuricDagger.UseVisualStyleBackColor = True
        '
        'chkDelaySarashi
        '
        Me.chkDelaySarashi.AutoSize = True
        Me.chkDelaySarashi.Location = New System.Drawing.Point(1077, 237)
        Me.chkDelaySarashi.Name = "chkDelaySarashi"
        Me.chkDelaySarashi.Size = New System.Drawing.Size(61, 17)
        Me.chkDelaySarashi.TabIndex = 24
        Me.chkDelaySarashi.Text = "Sarashi"
        Me.chkDelaySarashi.UseVisualStyleBackColor = True
        '
        'chkDelayTantraCyclas2
        '
        Me.chkDelayTantraCyclas2.AutoSize = True
        Me.chkDelayTantraCyclas2.Location = New System.Drawing.Point(941, 370)
        Me.chkDelayTantraCyclas2.Name = "chkDelayTantraCyclas2"
        Me.chkDelayTantraCyclas2.Size = New System.Drawing.Size(109, 17)
        Me.chkDelayTantraCyclas2.TabIndex = 39
        Me.chkDelayTantraCyclas2.Text = "Tantra Cyclas +2"
        Me.chkDelayTantraCyclas2.UseVisualStyleBackColor = True
        '
        'chkDelayKenkonkenTPReduction
        '
        Me.chkDelayKenkonkenTPReduction.AutoSize = True
        Me.chkDelayKenkonkenTPReduction.Checked = True
        Me.chkDelayKenkonkenTPReduction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDelayKenkonkenTPReduction.Enabled = False
        Me.chkDelayKenkonkenTPReduction.Location = New System.Drawing.Point(1091, 486)
        Me.chkDelayKenkonkenTPReduction.Name = "chkDelayKenkonkenTPReduction"
        Me.chkDelayKenkonkenTPReduction.Size = New System.Drawing.Size(89, 17)
        Me.chkDelayKenkonkenTPReduction.TabIndex = 36
        Me.chkDelayKenkonkenTPReduction.Text = "TP Reduction"
        Me.chkDelayKenkonkenTPReduction.UseVisualStyleBackColor = True
        '
        'cmbDelayKenkonken
        '
        Me.cmbDelayKenkonken.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayKenkonken.Enabled = False
        Me.cmbDelayKenkonken.FormattingEnabled = True
        Me.cmbDelayKenkonken.Items.AddRange(New Object() {"90", "85", "80", "75"})
        Me.cmbDelayKenkonken.Location = New System.Drawing.Point(1140, 461)
        Me.cmbDelayKenkonken.Name = "cmbDelayKenkonken"
        Me.cmbDelayKenkonken.Size = New System.Drawing.Size(40, 21)
        Me.cmbDelayKenkonken.TabIndex = 35
        '
        'chkDelayCirquePantaloni2
        '
        Me.chkDelayCirquePantaloni2.AutoSize = True
        Me.chkDelayCirquePantaloni2.Location = New System.Drawing.Point(1056, 425)
        Me.chkDelayCirquePantaloni2.Name = "chkDelayCirquePantaloni2"
        Me.chkDelayCirquePantaloni2.Size = New System.Drawing.Size(121, 17)
        Me.chkDelayCirquePantaloni2.TabIndex = 34
        Me.chkDelayCirquePantaloni2.Text = "Cirque Pantaloni +2"
        Me.chkDelayCirquePantaloni2.UseVisualStyleBackColor = True
        '
        'chkDelayShaolinBelt
        '
        Me.chkDelayShaolinBelt.AutoSize = True
        Me.chkDelayShaolinBelt.Enabled = False
        Me.chkDelayShaolinBelt.Location = New System.Drawing.Point(941, 483)
        Me.chkDelayShaolinBelt.Name = "chkDelayShaolinBelt"
        Me.chkDelayShaolinBelt.Size = New System.Drawing.Size(81, 17)
        Me.chkDelayShaolinBelt.TabIndex = 33
        Me.chkDelayShaolinBelt.Text = "Shaolin Belt"
        Me.chkDelayShaolinBelt.UseVisualStyleBackColor = True
        '
        'chkDelayCirqueNecklace
        '
        Me.chkDelayCirqueNecklace.AutoSize = True
        Me.chkDelayCirqueNecklace.Enabled = False
        Me.chkDelayCirqueNecklace.Location = New System.Drawing.Point(941, 463)
        Me.chkDelayCirqueNecklace.Name = "chkDelayCirqueNecklace"
        Me.chkDelayCirqueNecklace.Size = New System.Drawing.Size(102, 17)
        Me.chkDelayCirqueNecklace.TabIndex = 32
        Me.chkDelayCirqueNecklace.Text = "Cirque Necklace"
        Me.chkDelayCirqueNecklace.UseVisualStyleBackColor = True
        '
        'chkDelayCirquePantaloni1
        '
        Me.chkDelayCirquePantaloni1.AutoSize = True
        Me.chkDelayCirquePantaloni1.Enabled = False
        Me.chkDelayCirquePantaloni1.Location = New System.Drawing.Point(1056, 405)
        Me.chkDelayCirquePantaloni1.Name = "chkDelayCirquePantaloni1"
        Me.chkDelayCirquePantaloni1.Size = New System.Drawing.Size(121, 17)
        Me.chkDelayCirquePantaloni1.TabIndex = 30
        Me.chkDelayCirquePantaloni1.Text = "Cirque Pantaloni +1"
        Me.chkDelayCirquePantaloni1.UseVisualStyleBackColor = True
        '
        'chkDelayWrestlersMantle
        '
        Me.chkDelayWrestlersMantle.AutoSize = True
        Me.chkDelayWrestlersMantle.Location = New System.Drawing.Point(941, 405)
        Me.chkDelayWrestlersMantle.Name = "chkDelayWrestlersMantle"
        Me.chkDelayWrestlersMantle.Size = New System.Drawing.Size(109, 17)
        Me.chkDelayWrestlersMantle.TabIndex = 30
        Me.chkDelayWrestlersMantle.Text = "Wrestler's Mantle"
        Me.chkDelayWrestlersMantle.UseVisualStyleBackColor = True
        '
        'GroupBox62
        '
        Me.GroupBox62.Location = New System.Drawing.Point(1077, 19)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(206, 150)
        Me.GroupBox62.TabIndex = 23
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Environment"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(1308, 104)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(15, 13)
        Me.Label99.TabIndex = 16
        Me.Label99.Text = "+"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(1308, 131)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 13)
        Me.Label98.TabIndex = 16
        Me.Label98.Text = "+"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpStatisticsDelayOutputDualWield
        '
        Me.grpStatisticsDelayOutputDualWield.Location = New System.Drawing.Point(967, 41)
        Me.grpStatisticsDelayOutputDualWield.Name = "grpStatisticsDelayOutputDualWield"
        Me.grpStatisticsDelayOutputDualWield.Size = New System.Drawing.Size(104, 94)
        Me.grpStatisticsDelayOutputDualWield.TabIndex = 32
        Me.grpStatisticsDelayOutputDualWield.TabStop = False
        Me.grpStatisticsDelayOutputDualWield.Text = "Dual Wield"
        '
        'Label1405
        '
        Me.Label1405.AutoSize = True
        Me.Label1405.Location = New System.Drawing.Point(975, 139)
        Me.Label1405.Name = "Label1405"
        Me.Label1405.Size = New System.Drawing.Size(52, 13)
        Me.Label1405.TabIndex = 31
        Me.Label1405.Text = "Store TP:"
        Me.Label1405.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(1125, 538)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(155, 2)
        Me.Label24.TabIndex = 43
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(1045, 532)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Augmentation"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1308, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "+"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1329, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "+"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1329, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "+"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1329, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "+"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1354, 74)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "+"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1354, 101)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "+"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(1354, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "+"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(1375, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "+"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(1375, 94)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "+"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(1375, 121)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "+"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbDelayMain
        '
        Me.cmbDelayMain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayMain.FormattingEnabled = True
        Me.cmbDelayMain.Location = New System.Drawing.Point(612, 564)
        Me.cmbDelayMain.Name = "cmbDelayMain"
        Me.cmbDelayMain.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayMain.TabIndex = 44
        '
        'cmbDelaySub
        '
        Me.cmbDelaySub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelaySub.FormattingEnabled = True
        Me.cmbDelaySub.Location = New System.Drawing.Point(612, 591)
        Me.cmbDelaySub.Name = "cmbDelaySub"
        Me.cmbDelaySub.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelaySub.TabIndex = 44
        '
        'cmbDelayRange
        '
        Me.cmbDelayRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayRange.FormattingEnabled = True
        Me.cmbDelayRange.Location = New System.Drawing.Point(612, 618)
        Me.cmbDelayRange.Name = "cmbDelayRange"
        Me.cmbDelayRange.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayRange.TabIndex = 44
        '
        'cmbDelayAmmo
        '
        Me.cmbDelayAmmo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayAmmo.FormattingEnabled = True
        Me.cmbDelayAmmo.Location = New System.Drawing.Point(612, 645)
        Me.cmbDelayAmmo.Name = "cmbDelayAmmo"
        Me.cmbDelayAmmo.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayAmmo.TabIndex = 44
        '
        'cmbDelayHead
        '
        Me.cmbDelayHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayHead.FormattingEnabled = True
        Me.cmbDelayHead.Location = New System.Drawing.Point(612, 672)
        Me.cmbDelayHead.Name = "cmbDelayHead"
        Me.cmbDelayHead.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayHead.TabIndex = 44
        '
        'cmbDelayNeck
        '
        Me.cmbDelayNeck.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayNeck.FormattingEnabled = True
        Me.cmbDelayNeck.Location = New System.Drawing.Point(612, 699)
        Me.cmbDelayNeck.Name = "cmbDelayNeck"
        Me.cmbDelayNeck.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayNeck.TabIndex = 44
        '
        'cmbDelayEar1
        '
        Me.cmbDelayEar1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayEar1.FormattingEnabled = True
        Me.cmbDelayEar1.Location = New System.Drawing.Point(612, 726)
        Me.cmbDelayEar1.Name = "cmbDelayEar1"
        Me.cmbDelayEar1.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayEar1.TabIndex = 44
        '
        'cmbDelayEar2
        '
        Me.cmbDelayEar2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayEar2.FormattingEnabled = True
        Me.cmbDelayEar2.Location = New System.Drawing.Point(612, 753)
        Me.cmbDelayEar2.Name = "cmbDelayEar2"
        Me.cmbDelayEar2.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayEar2.TabIndex = 44
        '
        'cmbDelayBody
        '
        Me.cmbDelayBody.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayBody.FormattingEnabled = True
        Me.cmbDelayBody.Location = New System.Drawing.Point(737, 564)
        Me.cmbDelayBody.Name = "cmbDelayBody"
        Me.cmbDelayBody.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayBody.TabIndex = 44
        '
        'cmbDelayHands
        '
        Me.cmbDelayHands.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayHands.FormattingEnabled = True
        Me.cmbDelayHands.Location = New System.Drawing.Point(737, 591)
        Me.cmbDelayHands.Name = "cmbDelayHands"
        Me.cmbDelayHands.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayHands.TabIndex = 44
        '
        'cmbDelayRing1
        '
        Me.cmbDelayRing1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayRing1.FormattingEnabled = True
        Me.cmbDelayRing1.Location = New System.Drawing.Point(737, 618)
        Me.cmbDelayRing1.Name = "cmbDelayRing1"
        Me.cmbDelayRing1.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayRing1.TabIndex = 44
        '
        'cmbDelayRing2
        '
        Me.cmbDelayRing2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayRing2.FormattingEnabled = True
        Me.cmbDelayRing2.Location = New System.Drawing.Point(737, 645)
        Me.cmbDelayRing2.Name = "cmbDelayRing2"
        Me.cmbDelayRing2.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayRing2.TabIndex = 44
        '
        'cmbDelayBack
        '
        Me.cmbDelayBack.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayBack.FormattingEnabled = True
        Me.cmbDelayBack.Location = New System.Drawing.Point(737, 672)
        Me.cmbDelayBack.Name = "cmbDelayBack"
        Me.cmbDelayBack.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayBack.TabIndex = 44
        '
        'cmbDelayWaist
        '
        Me.cmbDelayWaist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayWaist.FormattingEnabled = True
        Me.cmbDelayWaist.Location = New System.Drawing.Point(737, 699)
        Me.cmbDelayWaist.Name = "cmbDelayWaist"
        Me.cmbDelayWaist.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayWaist.TabIndex = 44
        '
        'cmbDelayLegs
        '
        Me.cmbDelayLegs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayLegs.FormattingEnabled = True
        Me.cmbDelayLegs.Location = New System.Drawing.Point(737, 726)
        Me.cmbDelayLegs.Name = "cmbDelayLegs"
        Me.cmbDelayLegs.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayLegs.TabIndex = 44
        '
        'cmbDelayFeet
        '
        Me.cmbDelayFeet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayFeet.FormattingEnabled = True
        Me.cmbDelayFeet.Location = New System.Drawing.Point(737, 753)
        Me.cmbDelayFeet.Name = "cmbDelayFeet"
        Me.cmbDelayFeet.Size = New System.Drawing.Size(119, 21)
        Me.cmbDelayFeet.TabIndex = 44
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(61, 564)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(26, 21)
        Me.TextBox17.TabIndex = 44
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(162, 564)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(26, 21)
        Me.TextBox18.TabIndex = 44
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(376, 591)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(26, 21)
        Me.TextBox19.TabIndex = 44
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(323, 591)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(26, 21)
        Me.TextBox20.TabIndex = 44
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(384, 646)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(26, 21)
        Me.TextBox21.TabIndex = 44
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(416, 646)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(26, 21)
        Me.TextBox22.TabIndex = 44
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(448, 646)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(26, 21)
        Me.TextBox23.TabIndex = 44
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(480, 646)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(26, 21)
        Me.TextBox24.TabIndex = 44
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(384, 673)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(26, 21)
        Me.TextBox25.TabIndex = 44
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(416, 673)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(26, 21)
        Me.TextBox26.TabIndex = 44
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(448, 673)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(26, 21)
        Me.TextBox27.TabIndex = 44
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(480, 673)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(26, 21)
        Me.TextBox28.TabIndex = 44
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(384, 700)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(26, 21)
        Me.TextBox29.TabIndex = 44
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(416, 700)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(26, 21)
        Me.TextBox30.TabIndex = 44
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(448, 700)
        Me.TextBox31.Name = "TextBox31"
    End Sub

End Class
