Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label6.Location = New System.Drawing.Point(37, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Job"
        '
        'txtDelayMartialArtsDisplayRank
        '
        Me.txtDelayMartialArtsDisplayRank.Location = New System.Drawing.Point(27, 198)
        Me.txtDelayMartialArtsDisplayRank.MaxLength = 15
        Me.txtDelayMartialArtsDisplayRank.Name = "txtDelayMartialArtsDisplayRank"
        Me.txtDelayMartialArtsDisplayRank.ReadOnly = True
        Me.txtDelayMartialArtsDisplayRank.Size = New System.Drawing.Size(92, 21)
        Me.txtDelayMartialArtsDisplayRank.TabIndex = 72
        Me.txtDelayMartialArtsDisplayRank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsDisplayOther
        '
        Me.txtDelayMartialArtsDisplayOther.Location = New System.Drawing.Point(76, 171)
        Me.txtDelayMartialArtsDisplayOther.MaxLength = 15
        Me.txtDelayMartialArtsDisplayOther.Name = "txtDelayMartialArtsDisplayOther"
        Me.txtDelayMartialArtsDisplayOther.ReadOnly = True
        Me.txtDelayMartialArtsDisplayOther.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayMartialArtsDisplayOther.TabIndex = 71
        Me.txtDelayMartialArtsDisplayOther.Text = "0"
        Me.txtDelayMartialArtsDisplayOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(80, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Other"
        '
        'txtDelayMartialArtsMain
        '
        Me.txtDelayMartialArtsMain.Location = New System.Drawing.Point(12, 38)
        Me.txtDelayMartialArtsMain.MaxLength = 2
        Me.txtDelayMartialArtsMain.Name = "txtDelayMartialArtsMain"
        Me.txtDelayMartialArtsMain.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsMain.TabIndex = 24
        Me.txtDelayMartialArtsMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsRing2
        '
        Me.txtDelayMartialArtsRing2.Location = New System.Drawing.Point(108, 90)
        Me.txtDelayMartialArtsRing2.MaxLength = 2
        Me.txtDelayMartialArtsRing2.Name = "txtDelayMartialArtsRing2"
        Me.txtDelayMartialArtsRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsRing2.TabIndex = 36
        Me.txtDelayMartialArtsRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsRanged
        '
        Me.txtDelayMartialArtsRanged.Location = New System.Drawing.Point(76, 38)
        Me.txtDelayMartialArtsRanged.MaxLength = 2
        Me.txtDelayMartialArtsRanged.Name = "txtDelayMartialArtsRanged"
        Me.txtDelayMartialArtsRanged.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsRanged.TabIndex = 26
        Me.txtDelayMartialArtsRanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsBody
        '
        Me.txtDelayMartialArtsBody.Location = New System.Drawing.Point(12, 90)
        Me.txtDelayMartialArtsBody.MaxLength = 2
        Me.txtDelayMartialArtsBody.Name = "txtDelayMartialArtsBody"
        Me.txtDelayMartialArtsBody.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsBody.TabIndex = 33
        Me.txtDelayMartialArtsBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsHands
        '
        Me.txtDelayMartialArtsHands.Location = New System.Drawing.Point(44, 90)
        Me.txtDelayMartialArtsHands.MaxLength = 2
        Me.txtDelayMartialArtsHands.Name = "txtDelayMartialArtsHands"
        Me.txtDelayMartialArtsHands.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsHands.TabIndex = 34
        Me.txtDelayMartialArtsHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayKenkonken
        '
        Me.chkDelayKenkonken.AutoSize = True
        Me.chkDelayKenkonken.Location = New System.Drawing.Point(140, 34)
        Me.chkDelayKenkonken.Name = "chkDelayKenkonken"
        Me.chkDelayKenkonken.Size = New System.Drawing.Size(99, 17)
        Me.chkDelayKenkonken.TabIndex = 31
        Me.chkDelayKenkonken.Text = "Kenkonken 119"
        Me.chkDelayKenkonken.UseVisualStyleBackColor = True
        Me.chkDelayKenkonken.Visible = False
        '
        'txtDelayMartialArtsAmmo
        '
        Me.txtDelayMartialArtsAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtDelayMartialArtsAmmo.MaxLength = 2
        Me.txtDelayMartialArtsAmmo.Name = "txtDelayMartialArtsAmmo"
        Me.txtDelayMartialArtsAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsAmmo.TabIndex = 27
        Me.txtDelayMartialArtsAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsWaist
        '
        Me.txtDelayMartialArtsWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtDelayMartialArtsWaist.MaxLength = 2
        Me.txtDelayMartialArtsWaist.Name = "txtDelayMartialArtsWaist"
        Me.txtDelayMartialArtsWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsWaist.TabIndex = 38
        Me.txtDelayMartialArtsWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsRing1
        '
        Me.txtDelayMartialArtsRing1.Location = New System.Drawing.Point(76, 90)
        Me.txtDelayMartialArtsRing1.MaxLength = 2
        Me.txtDelayMartialArtsRing1.Name = "txtDelayMartialArtsRing1"
        Me.txtDelayMartialArtsRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsRing1.TabIndex = 35
        Me.txtDelayMartialArtsRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsEar2
        '
        Me.txtDelayMartialArtsEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtDelayMartialArtsEar2.MaxLength = 2
        Me.txtDelayMartialArtsEar2.Name = "txtDelayMartialArtsEar2"
        Me.txtDelayMartialArtsEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsEar2.TabIndex = 32
        Me.txtDelayMartialArtsEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsSub
        '
        Me.txtDelayMartialArtsSub.Location = New System.Drawing.Point(44, 38)
        Me.txtDelayMartialArtsSub.MaxLength = 2
        Me.txtDelayMartialArtsSub.Name = "txtDelayMartialArtsSub"
        Me.txtDelayMartialArtsSub.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsSub.TabIndex = 25
        Me.txtDelayMartialArtsSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsFeet
        '
        Me.txtDelayMartialArtsFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtDelayMartialArtsFeet.MaxLength = 2
        Me.txtDelayMartialArtsFeet.Name = "txtDelayMartialArtsFeet"
        Me.txtDelayMartialArtsFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsFeet.TabIndex = 40
        Me.txtDelayMartialArtsFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsHead
        '
        Me.txtDelayMartialArtsHead.Location = New System.Drawing.Point(12, 64)
        Me.txtDelayMartialArtsHead.MaxLength = 2
        Me.txtDelayMartialArtsHead.Name = "txtDelayMartialArtsHead"
        Me.txtDelayMartialArtsHead.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsHead.TabIndex = 28
        Me.txtDelayMartialArtsHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsEar1
        '
        Me.txtDelayMartialArtsEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtDelayMartialArtsEar1.MaxLength = 2
        Me.txtDelayMartialArtsEar1.Name = "txtDelayMartialArtsEar1"
        Me.txtDelayMartialArtsEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsEar1.TabIndex = 31
        Me.txtDelayMartialArtsEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Equipment Boxes:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDelayMartialArtsBack
        '
        Me.txtDelayMartialArtsBack.Location = New System.Drawing.Point(12, 116)
        Me.txtDelayMartialArtsBack.MaxLength = 2
        Me.txtDelayMartialArtsBack.Name = "txtDelayMartialArtsBack"
        Me.txtDelayMartialArtsBack.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsBack.TabIndex = 37
        Me.txtDelayMartialArtsBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsLegs
        '
        Me.txtDelayMartialArtsLegs.Location = New System.Drawing.Point(76, 116)
        Me.txtDelayMartialArtsLegs.MaxLength = 2
        Me.txtDelayMartialArtsLegs.Name = "txtDelayMartialArtsLegs"
        Me.txtDelayMartialArtsLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsLegs.TabIndex = 39
        Me.txtDelayMartialArtsLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayMartialArtsNeck
        '
        Me.txtDelayMartialArtsNeck.Location = New System.Drawing.Point(44, 64)
        Me.txtDelayMartialArtsNeck.MaxLength = 2
        Me.txtDelayMartialArtsNeck.Name = "txtDelayMartialArtsNeck"
        Me.txtDelayMartialArtsNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayMartialArtsNeck.TabIndex = 30
        Me.txtDelayMartialArtsNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpDelayDualWield
        '
        Me.grpDelayDualWield.Controls.Add(Me.chkDelayDualWield550JPGift)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldDisplayJob)
        Me.grpDelayDualWield.Controls.Add(Me.chkDelayDelveEarringSet)
        Me.grpDelayDualWield.Controls.Add(Me.Label315)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldDisplayOther)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldMain)
        Me.grpDelayDualWield.Controls.Add(Me.Label316)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldWaist)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldDisplayJobPercent)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldEar2)
        Me.grpDelayDualWield.Controls.Add(Me.chkDelaySuppanomimi)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldDisplayOtherPercent)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldFeet)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldEar1)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldBack)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldNeck)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldLegs)
        Me.grpDelayDualWield.Controls.Add(Me.Label1456)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldHead)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldSub)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldRing1)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldAmmo)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldHands)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldBody)
        Me.grpDelayDualWield.Controls.Add(Me.chkDelayPatentiaSash)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldRanged)
        Me.grpDelayDualWield.Controls.Add(Me.txtDelayDualWieldRing2)
        Me.grpDelayDualWield.Controls.Add(Me.chkDelayRaidersBoomerang)
        Me.grpDelayDualWield.Enabled = False
        Me.grpDelayDualWield.Location = New System.Drawing.Point(15, 227)
        Me.grpDelayDualWield.Name = "grpDelayDualWield"
        Me.grpDelayDualWield.Size = New System.Drawing.Size(242, 278)
        Me.grpDelayDualWield.TabIndex = 17
        Me.grpDelayDualWield.TabStop = False
        Me.grpDelayDualWield.Text = "Dual Wield"
        '
        'chkDelayDualWield550JPGift
        '
        Me.chkDelayDualWield550JPGift.AutoSize = True
        Me.chkDelayDualWield550JPGift.Location = New System.Drawing.Point(36, 229)
        Me.chkDelayDualWield550JPGift.Name = "chkDelayDualWield550JPGift"
        Me.chkDelayDualWield550JPGift.Size = New System.Drawing.Size(78, 17)
        Me.chkDelayDualWield550JPGift.TabIndex = 32
        Me.chkDelayDualWield550JPGift.Text = "550 JP Gift"
        Me.chkDelayDualWield550JPGift.UseVisualStyleBackColor = True
        Me.chkDelayDualWield550JPGift.Visible = False
        '
        'txtDelayDualWieldDisplayJob
        '
        Me.txtDelayDualWieldDisplayJob.Location = New System.Drawing.Point(27, 171)
        Me.txtDelayDualWieldDisplayJob.MaxLength = 15
        Me.txtDelayDualWieldDisplayJob.Name = "txtDelayDualWieldDisplayJob"
        Me.txtDelayDualWieldDisplayJob.ReadOnly = True
        Me.txtDelayDualWieldDisplayJob.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayDualWieldDisplayJob.TabIndex = 31
        Me.txtDelayDualWieldDisplayJob.Text = "0"
        Me.txtDelayDualWieldDisplayJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayDelveEarringSet
        '
        Me.chkDelayDelveEarringSet.AutoSize = True
        Me.chkDelayDelveEarringSet.Location = New System.Drawing.Point(140, 54)
        Me.chkDelayDelveEarringSet.Name = "chkDelayDelveEarringSet"
        Me.chkDelayDelveEarringSet.Size = New System.Drawing.Size(95, 17)
        Me.chkDelayDelveEarringSet.TabIndex = 52
        Me.chkDelayDelveEarringSet.Text = "Delve Earrings"
        Me.chkDelayDelveEarringSet.UseVisualStyleBackColor = True
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(37, 152)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(24, 13)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "Job"
        '
        'txtDelayDualWieldDisplayOther
        '
        Me.txtDelayDualWieldDisplayOther.Location = New System.Drawing.Point(76, 171)
        Me.txtDelayDualWieldDisplayOther.MaxLength = 15
        Me.txtDelayDualWieldDisplayOther.Name = "txtDelayDualWieldDisplayOther"
        Me.txtDelayDualWieldDisplayOther.ReadOnly = True
        Me.txtDelayDualWieldDisplayOther.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayDualWieldDisplayOther.TabIndex = 31
        Me.txtDelayDualWieldDisplayOther.Text = "0"
        Me.txtDelayDualWieldDisplayOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldMain
        '
        Me.txtDelayDualWieldMain.Location = New System.Drawing.Point(12, 38)
        Me.txtDelayDualWieldMain.MaxLength = 2
        Me.txtDelayDualWieldMain.Name = "txtDelayDualWieldMain"
        Me.txtDelayDualWieldMain.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldMain.TabIndex = 6
        Me.txtDelayDualWieldMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(80, 152)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(35, 13)
        Me.Label316.TabIndex = 0
        Me.Label316.Text = "Other"
        '
        'txtDelayDualWieldWaist
        '
        Me.txtDelayDualWieldWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtDelayDualWieldWaist.MaxLength = 2
        Me.txtDelayDualWieldWaist.Name = "txtDelayDualWieldWaist"
        Me.txtDelayDualWieldWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldWaist.TabIndex = 21
        Me.txtDelayDualWieldWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldDisplayJobPercent
        '
        Me.txtDelayDualWieldDisplayJobPercent.Location = New System.Drawing.Point(27, 198)
        Me.txtDelayDualWieldDisplayJobPercent.MaxLength = 15
        Me.txtDelayDualWieldDisplayJobPercent.Name = "txtDelayDualWieldDisplayJobPercent"
        Me.txtDelayDualWieldDisplayJobPercent.ReadOnly = True
        Me.txtDelayDualWieldDisplayJobPercent.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayDualWieldDisplayJobPercent.TabIndex = 31
        Me.txtDelayDualWieldDisplayJobPercent.Text = "0"
        Me.txtDelayDualWieldDisplayJobPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldEar2
        '
        Me.txtDelayDualWieldEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtDelayDualWieldEar2.MaxLength = 2
        Me.txtDelayDualWieldEar2.Name = "txtDelayDualWieldEar2"
        Me.txtDelayDualWieldEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldEar2.TabIndex = 15
        Me.txtDelayDualWieldEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelaySuppanomimi
        '
        Me.chkDelaySuppanomimi.AutoSize = True
        Me.chkDelaySuppanomimi.Location = New System.Drawing.Point(140, 34)
        Me.chkDelaySuppanomimi.Name = "chkDelaySuppanomimi"
        Me.chkDelaySuppanomimi.Size = New System.Drawing.Size(88, 17)
        Me.chkDelaySuppanomimi.TabIndex = 26
        Me.chkDelaySuppanomimi.Text = "Suppanomimi"
        Me.chkDelaySuppanomimi.UseVisualStyleBackColor = True
        '
        'txtDelayDualWieldDisplayOtherPercent
        '
        Me.txtDelayDualWieldDisplayOtherPercent.Location = New System.Drawing.Point(76, 198)
        Me.txtDelayDualWieldDisplayOtherPercent.MaxLength = 15
        Me.txtDelayDualWieldDisplayOtherPercent.Name = "txtDelayDualWieldDisplayOtherPercent"
        Me.txtDelayDualWieldDisplayOtherPercent.ReadOnly = True
        Me.txtDelayDualWieldDisplayOtherPercent.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayDualWieldDisplayOtherPercent.TabIndex = 31
        Me.txtDelayDualWieldDisplayOtherPercent.Text = "0"
        Me.txtDelayDualWieldDisplayOtherPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldFeet
        '
        Me.txtDelayDualWieldFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtDelayDualWieldFeet.MaxLength = 2
        Me.txtDelayDualWieldFeet.Name = "txtDelayDualWieldFeet"
        Me.txtDelayDualWieldFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldFeet.TabIndex = 23
        Me.txtDelayDualWieldFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldEar1
        '
        Me.txtDelayDualWieldEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtDelayDualWieldEar1.MaxLength = 2
        Me.txtDelayDualWieldEar1.Name = "txtDelayDualWieldEar1"
        Me.txtDelayDualWieldEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldEar1.TabIndex = 14
        Me.txtDelayDualWieldEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldBack
        '
        Me.txtDelayDualWieldBack.Location = New System.Drawing.Point(12, 116)
        Me.txtDelayDualWieldBack.MaxLength = 2
        Me.txtDelayDualWieldBack.Name = "txtDelayDualWieldBack"
        Me.txtDelayDualWieldBack.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldBack.TabIndex = 20
        Me.txtDelayDualWieldBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldNeck
        '
        Me.txtDelayDualWieldNeck.Location = New System.Drawing.Point(44, 64)
        Me.txtDelayDualWieldNeck.MaxLength = 2
        Me.txtDelayDualWieldNeck.Name = "txtDelayDualWieldNeck"
        Me.txtDelayDualWieldNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldNeck.TabIndex = 13
        Me.txtDelayDualWieldNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldLegs
        '
        Me.txtDelayDualWieldLegs.Location = New System.Drawing.Point(76, 116)
        Me.txtDelayDualWieldLegs.MaxLength = 2
        Me.txtDelayDualWieldLegs.Name = "txtDelayDualWieldLegs"
        Me.txtDelayDualWieldLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldLegs.TabIndex = 22
        Me.txtDelayDualWieldLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1456
        '
        Me.Label1456.AutoSize = True
        Me.Label1456.Location = New System.Drawing.Point(27, 17)
        Me.Label1456.Name = "Label1456"
        Me.Label1456.Size = New System.Drawing.Size(93, 13)
        Me.Label1456.TabIndex = 13
        Me.Label1456.Text = "Equipment Boxes:"
        Me.Label1456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDelayDualWieldHead
        '
        Me.txtDelayDualWieldHead.Location = New System.Drawing.Point(12, 64)
        Me.txtDelayDualWieldHead.MaxLength = 2
        Me.txtDelayDualWieldHead.Name = "txtDelayDualWieldHead"
        Me.txtDelayDualWieldHead.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldHead.TabIndex = 12
        Me.txtDelayDualWieldHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldSub
        '
        Me.txtDelayDualWieldSub.Location = New System.Drawing.Point(44, 38)
        Me.txtDelayDualWieldSub.MaxLength = 2
        Me.txtDelayDualWieldSub.Name = "txtDelayDualWieldSub"
        Me.txtDelayDualWieldSub.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldSub.TabIndex = 7
        Me.txtDelayDualWieldSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldRing1
        '
        Me.txtDelayDualWieldRing1.Location = New System.Drawing.Point(76, 90)
        Me.txtDelayDualWieldRing1.MaxLength = 2
        Me.txtDelayDualWieldRing1.Name = "txtDelayDualWieldRing1"
        Me.txtDelayDualWieldRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldRing1.TabIndex = 18
        Me.txtDelayDualWieldRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldAmmo
        '
        Me.txtDelayDualWieldAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtDelayDualWieldAmmo.MaxLength = 2
        Me.txtDelayDualWieldAmmo.Name = "txtDelayDualWieldAmmo"
        Me.txtDelayDualWieldAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldAmmo.TabIndex = 9
        Me.txtDelayDualWieldAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldHands
        '
        Me.txtDelayDualWieldHands.Location = New System.Drawing.Point(44, 90)
        Me.txtDelayDualWieldHands.MaxLength = 2
        Me.txtDelayDualWieldHands.Name = "txtDelayDualWieldHands"
        Me.txtDelayDualWieldHands.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldHands.TabIndex = 17
        Me.txtDelayDualWieldHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldBody
        '
        Me.txtDelayDualWieldBody.Location = New System.Drawing.Point(12, 90)
        Me.txtDelayDualWieldBody.MaxLength = 2
        Me.txtDelayDualWieldBody.Name = "txtDelayDualWieldBody"
        Me.txtDelayDualWieldBody.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldBody.TabIndex = 16
        Me.txtDelayDualWieldBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayPatentiaSash
        '
        Me.chkDelayPatentiaSash.AutoSize = True
        Me.chkDelayPatentiaSash.Location = New System.Drawing.Point(140, 77)
        Me.chkDelayPatentiaSash.Name = "chkDelayPatentiaSash"
        Me.chkDelayPatentiaSash.Size = New System.Drawing.Size(92, 17)
        Me.chkDelayPatentiaSash.TabIndex = 48
        Me.chkDelayPatentiaSash.Text = "Patentia Sash"
        Me.chkDelayPatentiaSash.UseVisualStyleBackColor = True
        '
        'txtDelayDualWieldRanged
        '
        Me.txtDelayDualWieldRanged.Location = New System.Drawing.Point(76, 38)
        Me.txtDelayDualWieldRanged.MaxLength = 2
        Me.txtDelayDualWieldRanged.Name = "txtDelayDualWieldRanged"
        Me.txtDelayDualWieldRanged.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldRanged.TabIndex = 8
        Me.txtDelayDualWieldRanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayDualWieldRing2
        '
        Me.txtDelayDualWieldRing2.Location = New System.Drawing.Point(108, 90)
        Me.txtDelayDualWieldRing2.MaxLength = 2
        Me.txtDelayDualWieldRing2.Name = "txtDelayDualWieldRing2"
        Me.txtDelayDualWieldRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayDualWieldRing2.TabIndex = 19
        Me.txtDelayDualWieldRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayRaidersBoomerang
        '
        Me.chkDelayRaidersBoomerang.AutoSize = True
        Me.chkDelayRaidersBoomerang.Location = New System.Drawing.Point(140, 100)
        Me.chkDelayRaidersBoomerang.Name = "chkDelayRaidersBoomerang"
        Me.chkDelayRaidersBoomerang.Size = New System.Drawing.Size(80, 30)
        Me.chkDelayRaidersBoomerang.TabIndex = 34
        Me.chkDelayRaidersBoomerang.Text = "Raider's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Boomerang"
        Me.chkDelayRaidersBoomerang.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkDelayCatastropheAG)
        Me.GroupBox4.Controls.Add(Me.chkDelayCatastrophe)
        Me.GroupBox4.Location = New System.Drawing.Point(617, 396)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(107, 109)
        Me.GroupBox4.TabIndex = 60
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Aftermath"
        '
        'chkDelayCatastropheAG
        '
        Me.chkDelayCatastropheAG.AutoSize = True
        Me.chkDelayCatastropheAG.Enabled = False
        Me.chkDelayCatastropheAG.Location = New System.Drawing.Point(33, 43)
        Me.chkDelayCatastropheAG.Name = "chkDelayCatastropheAG"
        Me.chkDelayCatastropheAG.Size = New System.Drawing.Size(59, 17)
        Me.chkDelayCatastropheAG.TabIndex = 40
        Me.chkDelayCatastropheAG.Text = "119 III"
        Me.chkDelayCatastropheAG.UseVisualStyleBackColor = True
        '
        'chkDelayCatastrophe
        '
        Me.chkDelayCatastrophe.AutoSize = True
        Me.chkDelayCatastrophe.Location = New System.Drawing.Point(6, 20)
        Me.chkDelayCatastrophe.Name = "chkDelayCatastrophe"
        Me.chkDelayCatastrophe.Size = New System.Drawing.Size(86, 17)
        Me.chkDelayCatastrophe.TabIndex = 39
        Me.chkDelayCatastrophe.Text = "Catastrophe"
        Me.chkDelayCatastrophe.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoEminent)
        Me.GroupBox3.Controls.Add(Me.txtDelayGeoTotal)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoSylvieUC)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoCornelia)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoBolster)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoEntrust)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoIndi)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoEA)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoBoG)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoGeo)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoNepoteDunna)
        Me.GroupBox3.Controls.Add(Me.txtDelayGeoGeomancy)
        Me.GroupBox3.Controls.Add(Me.chkDelayGeoIdris)
        Me.GroupBox3.Controls.Add(Me.txtDelayGeoHandbell)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Location = New System.Drawing.Point(518, 227)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(177, 163)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Geomancy Haste"
        '
        'chkDelayGeoEminent
        '
        Me.chkDelayGeoEminent.AutoSize = True
        Me.chkDelayGeoEminent.Enabled = False
        Me.chkDelayGeoEminent.Location = New System.Drawing.Point(73, 92)
        Me.chkDelayGeoEminent.Name = "chkDelayGeoEminent"
        Me.chkDelayGeoEminent.Size = New System.Drawing.Size(64, 17)
        Me.chkDelayGeoEminent.TabIndex = 9
        Me.chkDelayGeoEminent.Text = "Eminent"
        Me.chkDelayGeoEminent.UseVisualStyleBackColor = True
        '
        'txtDelayGeoTotal
        '
        Me.txtDelayGeoTotal.Enabled = False
        Me.txtDelayGeoTotal.Location = New System.Drawing.Point(142, 45)
        Me.txtDelayGeoTotal.MaxLength = 3
        Me.txtDelayGeoTotal.Name = "txtDelayGeoTotal"
        Me.txtDelayGeoTotal.ReadOnly = True
        Me.txtDelayGeoTotal.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayGeoTotal.TabIndex = 6
        Me.txtDelayGeoTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayGeoSylvieUC
        '
        Me.chkDelayGeoSylvieUC.AutoSize = True
        Me.chkDelayGeoSylvieUC.Location = New System.Drawing.Point(92, 142)
        Me.chkDelayGeoSylvieUC.Name = "chkDelayGeoSylvieUC"
        Me.chkDelayGeoSylvieUC.Size = New System.Drawing.Size(79, 17)
        Me.chkDelayGeoSylvieUC.TabIndex = 14
        Me.chkDelayGeoSylvieUC.Text = "Sylvie (UC)"
        Me.chkDelayGeoSylvieUC.UseVisualStyleBackColor = True
        '
        'chkDelayGeoCornelia
        '
        Me.chkDelayGeoCornelia.AutoSize = True
        Me.chkDelayGeoCornelia.Location = New System.Drawing.Point(6, 142)
        Me.chkDelayGeoCornelia.Name = "chkDelayGeoCornelia"
        Me.chkDelayGeoCornelia.Size = New System.Drawing.Size(65, 17)
        Me.chkDelayGeoCornelia.TabIndex = 13
        Me.chkDelayGeoCornelia.Text = "Cornelia"
        Me.chkDelayGeoCornelia.UseVisualStyleBackColor = True
        '
        'chkDelayGeoBolster
        '
        Me.chkDelayGeoBolster.AutoSize = True
        Me.chkDelayGeoBolster.Enabled = False
        Me.chkDelayGeoBolster.Location = New System.Drawing.Point(110, 117)
        Me.chkDelayGeoBolster.Name = "chkDelayGeoBolster"
        Me.chkDelayGeoBolster.Size = New System.Drawing.Size(59, 17)
        Me.chkDelayGeoBolster.TabIndex = 12
        Me.chkDelayGeoBolster.Text = "Bolster"
        Me.chkDelayGeoBolster.UseVisualStyleBackColor = True
        '
        'chkDelayGeoEntrust
        '
        Me.chkDelayGeoEntrust.AutoSize = True
        Me.chkDelayGeoEntrust.Location = New System.Drawing.Point(107, 20)
        Me.chkDelayGeoEntrust.Name = "chkDelayGeoEntrust"
        Me.chkDelayGeoEntrust.Size = New System.Drawing.Size(61, 17)
        Me.chkDelayGeoEntrust.TabIndex = 3
        Me.chkDelayGeoEntrust.Text = "Entrust"
        Me.chkDelayGeoEntrust.UseVisualStyleBackColor = True
        '
        'chkDelayGeoIndi
        '
        Me.chkDelayGeoIndi.AutoSize = True
        Me.chkDelayGeoIndi.Location = New System.Drawing.Point(57, 20)
        Me.chkDelayGeoIndi.Name = "chkDelayGeoIndi"
        Me.chkDelayGeoIndi.Size = New System.Drawing.Size(44, 17)
        Me.chkDelayGeoIndi.TabIndex = 2
        Me.chkDelayGeoIndi.Text = "Indi"
        Me.chkDelayGeoIndi.UseVisualStyleBackColor = True
        '
        'chkDelayGeoEA
        '
        Me.chkDelayGeoEA.AutoSize = True
        Me.chkDelayGeoEA.Enabled = False
        Me.chkDelayGeoEA.Location = New System.Drawing.Point(14, 117)
        Me.chkDelayGeoEA.Name = "chkDelayGeoEA"
        Me.chkDelayGeoEA.Size = New System.Drawing.Size(39, 17)
        Me.chkDelayGeoEA.TabIndex = 10
        Me.chkDelayGeoEA.Text = "EA"
        Me.chkDelayGeoEA.UseVisualStyleBackColor = True
        '
        'chkDelayGeoBoG
        '
        Me.chkDelayGeoBoG.AutoSize = True
        Me.chkDelayGeoBoG.Enabled = False
        Me.chkDelayGeoBoG.Location = New System.Drawing.Point(59, 117)
        Me.chkDelayGeoBoG.Name = "chkDelayGeoBoG"
        Me.chkDelayGeoBoG.Size = New System.Drawing.Size(45, 17)
        Me.chkDelayGeoBoG.TabIndex = 11
        Me.chkDelayGeoBoG.Text = "BoG"
        Me.chkDelayGeoBoG.UseVisualStyleBackColor = True
        '
        'chkDelayGeoGeo
        '
        Me.chkDelayGeoGeo.AutoSize = True
        Me.chkDelayGeoGeo.Location = New System.Drawing.Point(6, 20)
        Me.chkDelayGeoGeo.Name = "chkDelayGeoGeo"
        Me.chkDelayGeoGeo.Size = New System.Drawing.Size(45, 17)
        Me.chkDelayGeoGeo.TabIndex = 1
        Me.chkDelayGeoGeo.Text = "Geo"
        Me.chkDelayGeoGeo.UseVisualStyleBackColor = True
        '
        'chkDelayGeoNepoteDunna
        '
        Me.chkDelayGeoNepoteDunna.AutoSize = True
        Me.chkDelayGeoNepoteDunna.Enabled = False
        Me.chkDelayGeoNepoteDunna.Location = New System.Drawing.Point(73, 72)
        Me.chkDelayGeoNepoteDunna.Name = "chkDelayGeoNepoteDunna"
        Me.chkDelayGeoNepoteDunna.Size = New System.Drawing.Size(96, 17)
        Me.chkDelayGeoNepoteDunna.TabIndex = 8
        Me.chkDelayGeoNepoteDunna.Text = "Nepote/Dunna"
        Me.chkDelayGeoNepoteDunna.UseVisualStyleBackColor = True
        '
        'txtDelayGeoGeomancy
        '
        Me.txtDelayGeoGeomancy.Enabled = False
        Me.txtDelayGeoGeomancy.Location = New System.Drawing.Point(51, 45)
        Me.txtDelayGeoGeomancy.MaxLength = 3
        Me.txtDelayGeoGeomancy.Name = "txtDelayGeoGeomancy"
        Me.txtDelayGeoGeomancy.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayGeoGeomancy.TabIndex = 4
        Me.txtDelayGeoGeomancy.Text = "450"
        Me.txtDelayGeoGeomancy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDelayGeoIdris
        '
        Me.chkDelayGeoIdris.AutoSize = True
        Me.chkDelayGeoIdris.Enabled = False
        Me.chkDelayGeoIdris.Location = New System.Drawing.Point(14, 72)
        Me.chkDelayGeoIdris.Name = "chkDelayGeoIdris"
        Me.chkDelayGeoIdris.Size = New System.Drawing.Size(47, 17)
        Me.chkDelayGeoIdris.TabIndex = 7
        Me.chkDelayGeoIdris.Text = "Idris"
        Me.chkDelayGeoIdris.UseVisualStyleBackColor = True
        '
        'txtDelayGeoHandbell
        '
        Me.txtDelayGeoHandbell.Enabled = False
        Me.txtDelayGeoHandbell.Location = New System.Drawing.Point(107, 45)
        Me.txtDelayGeoHandbell.MaxLength = 3
        Me.txtDelayGeoHandbell.Name = "txtDelayGeoHandbell"
        Me.txtDelayGeoHandbell.Size = New System.Drawing.Size(26, 21)
        Me.txtDelayGeoHandbell.TabIndex = 5
        Me.txtDelayGeoHandbell.Text = "450"
        Me.txtDelayGeoHandbell.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(83, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 13)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "H:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(27, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(18, 13)
        Me.Label36.TabIndex = 59
        Me.Label36.Text = "G:"
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Location = New System.Drawing.Point(6, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(165, 2)
        Me.Label38.TabIndex = 43
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Location = New System.Drawing.Point(6, 137)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(165, 2)
        Me.Label39.TabIndex = 43
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.radDelayWeaponSkillTPCustom)
        Me.GroupBox6.Controls.Add(Me.numDelayWeaponSkillTPWSHits)
        Me.GroupBox6.Controls.Add(Me.txtDelayWeaponSkillTPCustom)
        Me.GroupBox6.Controls.Add(Me.radDelayWeaponSkillTPWSHits)
        Me.GroupBox6.Location = New System.Drawing.Point(465, 112)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(135, 94)
        Me.GroupBox6.TabIndex = 58
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Weapon Skill TP"
        '
        'radDelayWeaponSkillTPCustom
        '
        Me.radDelayWeaponSkillTPCustom.AutoSize = True
        Me.radDelayWeaponSkillTPCustom.Checked = True
        Me.radDelayWeaponSkillTPCustom.Location = New System.Drawing.Point(11, 46)
        Me.radDelayWeaponSkillTPCustom.Name = "radDelayWeaponSkillTPCustom"
        Me.radDelayWeaponSkillTPCustom.Size = New System.Drawing.Size(65, 17)
        Me.radDelayWeaponSkillTPCustom.TabIndex = 2
        Me.radDelayWeaponSkillTPCustom.TabStop = True
        Me.radDelayWeaponSkillTPCustom.Text = "Custom:"
        Me.radDelayWeaponSkillTPCustom.UseVisualStyleBackColor = True
        '
        'numDelayWeaponSkillTPWSHits
        '
        Me.numDelayWeaponSkillTPWSHits.BackColor = System.Drawing.SystemColors.Control
        Me.numDelayWeaponSkillTPWSHits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numDelayWeaponSkillTPWSHits.Enabled = False
        Me.numDelayWeaponSkillTPWSHits.Location = New System.Drawing.Point(83, 22)
        Me.numDelayWeaponSkillTPWSHits.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numDelayWeaponSkillTPWSHits.Name = "numDelayWeaponSkillTPWSHits"
        Me.numDelayWeaponSkillTPWSHits.Size = New System.Drawing.Size(43, 17)
        Me.numDelayWeaponSkillTPWSHits.TabIndex = 1
        Me.numDelayWeaponSkillTPWSHits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayWeaponSkillTPCustom
        '
        Me.txtDelayWeaponSkillTPCustom.Location = New System.Drawing.Point(83, 45)
        Me.txtDelayWeaponSkillTPCustom.MaxLength = 4
        Me.txtDelayWeaponSkillTPCustom.Name = "txtDelayWeaponSkillTPCustom"
        Me.txtDelayWeaponSkillTPCustom.Size = New System.Drawing.Size(43, 21)
        Me.txtDelayWeaponSkillTPCustom.TabIndex = 56
        Me.txtDelayWeaponSkillTPCustom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radDelayWeaponSkillTPWSHits
        '
        Me.radDelayWeaponSkillTPWSHits.AutoSize = True
        Me.radDelayWeaponSkillTPWSHits.Location = New System.Drawing.Point(11, 20)
        Me.radDelayWeaponSkillTPWSHits.Name = "radDelayWeaponSkillTPWSHits"
        Me.radDelayWeaponSkillTPWSHits.Size = New System.Drawing.Size(66, 17)
        Me.radDelayWeaponSkillTPWSHits.TabIndex = 0
        Me.radDelayWeaponSkillTPWSHits.Text = "WS Hits:"
        Me.radDelayWeaponSkillTPWSHits.UseVisualStyleBackColor = True
        '
        'grpStatisticsDelayOutputMeleeHaste
        '
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteTotalPercent)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayEquipment)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.Label277)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.Label288)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.Label295)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayJobAbilityPercent)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayJobAbility)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayEquipmentPercent)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayMagicPercent)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteDisplayMagic)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.txtDelayHasteTotal)
        Me.grpStatisticsDelayOutputMeleeHaste.Controls.Add(Me.Label775)
        Me.grpStatisticsDelayOutputMeleeHaste.Location = New System.Drawing.Point(606, 112)
        Me.grpStatisticsDelayOutputMeleeHaste.Name = "grpStatisticsDelayOutputMeleeHaste"
        Me.grpStatisticsDelayOutputMeleeHaste.Size = New System.Drawing.Size(280, 94)
        Me.grpStatisticsDelayOutputMeleeHaste.TabIndex = 33
        Me.grpStatisticsDelayOutputMeleeHaste.TabStop = False
        Me.grpStatisticsDelayOutputMeleeHaste.Text = "Melee Haste"
        '
        'txtDelayHasteTotalPercent
        '
        Me.txtDelayHasteTotalPercent.Location = New System.Drawing.Point(209, 63)
        Me.txtDelayHasteTotalPercent.MaxLength = 3
        Me.txtDelayHasteTotalPercent.Name = "txtDelayHasteTotalPercent"
        Me.txtDelayHasteTotalPercent.ReadOnly = True
        Me.txtDelayHasteTotalPercent.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteTotalPercent.TabIndex = 32
        Me.txtDelayHasteTotalPercent.Text = "0"
        Me.txtDelayHasteTotalPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteDisplayEquipment
        '
        Me.txtDelayHasteDisplayEquipment.Location = New System.Drawing.Point(11, 36)
        Me.txtDelayHasteDisplayEquipment.MaxLength = 15
        Me.txtDelayHasteDisplayEquipment.Name = "txtDelayHasteDisplayEquipment"
        Me.txtDelayHasteDisplayEquipment.ReadOnly = True
        Me.txtDelayHasteDisplayEquipment.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayEquipment.TabIndex = 31
        Me.txtDelayHasteDisplayEquipment.Text = "0"
        Me.txtDelayHasteDisplayEquipment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(13, 17)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(57, 13)
        Me.Label277.TabIndex = 0
        Me.Label277.Text = "Equipment"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(90, 17)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(34, 13)
        Me.Label288.TabIndex = 0
        Me.Label288.Text = "Magic"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(145, 17)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(56, 13)
        Me.Label295.TabIndex = 0
        Me.Label295.Text = "Job Ability"
        '
        'txtDelayHasteDisplayJobAbilityPercent
        '
        Me.txtDelayHasteDisplayJobAbilityPercent.Location = New System.Drawing.Point(143, 63)
        Me.txtDelayHasteDisplayJobAbilityPercent.MaxLength = 15
        Me.txtDelayHasteDisplayJobAbilityPercent.Name = "txtDelayHasteDisplayJobAbilityPercent"
        Me.txtDelayHasteDisplayJobAbilityPercent.ReadOnly = True
        Me.txtDelayHasteDisplayJobAbilityPercent.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayJobAbilityPercent.TabIndex = 31
        Me.txtDelayHasteDisplayJobAbilityPercent.Text = "0"
        Me.txtDelayHasteDisplayJobAbilityPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteDisplayJobAbility
        '
        Me.txtDelayHasteDisplayJobAbility.Location = New System.Drawing.Point(143, 36)
        Me.txtDelayHasteDisplayJobAbility.MaxLength = 15
        Me.txtDelayHasteDisplayJobAbility.Name = "txtDelayHasteDisplayJobAbility"
        Me.txtDelayHasteDisplayJobAbility.ReadOnly = True
        Me.txtDelayHasteDisplayJobAbility.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayJobAbility.TabIndex = 31
        Me.txtDelayHasteDisplayJobAbility.Text = "0"
        Me.txtDelayHasteDisplayJobAbility.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteDisplayEquipmentPercent
        '
        Me.txtDelayHasteDisplayEquipmentPercent.Location = New System.Drawing.Point(11, 63)
        Me.txtDelayHasteDisplayEquipmentPercent.MaxLength = 15
        Me.txtDelayHasteDisplayEquipmentPercent.Name = "txtDelayHasteDisplayEquipmentPercent"
        Me.txtDelayHasteDisplayEquipmentPercent.ReadOnly = True
        Me.txtDelayHasteDisplayEquipmentPercent.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayEquipmentPercent.TabIndex = 31
        Me.txtDelayHasteDisplayEquipmentPercent.Text = "0"
        Me.txtDelayHasteDisplayEquipmentPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteDisplayMagicPercent
        '
        Me.txtDelayHasteDisplayMagicPercent.Location = New System.Drawing.Point(77, 63)
        Me.txtDelayHasteDisplayMagicPercent.MaxLength = 15
        Me.txtDelayHasteDisplayMagicPercent.Name = "txtDelayHasteDisplayMagicPercent"
        Me.txtDelayHasteDisplayMagicPercent.ReadOnly = True
        Me.txtDelayHasteDisplayMagicPercent.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayMagicPercent.TabIndex = 31
        Me.txtDelayHasteDisplayMagicPercent.Text = "0"
        Me.txtDelayHasteDisplayMagicPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteDisplayMagic
        '
        Me.txtDelayHasteDisplayMagic.Location = New System.Drawing.Point(77, 36)
        Me.txtDelayHasteDisplayMagic.MaxLength = 15
        Me.txtDelayHasteDisplayMagic.Name = "txtDelayHasteDisplayMagic"
        Me.txtDelayHasteDisplayMagic.ReadOnly = True
        Me.txtDelayHasteDisplayMagic.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteDisplayMagic.TabIndex = 31
        Me.txtDelayHasteDisplayMagic.Text = "0"
        Me.txtDelayHasteDisplayMagic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelayHasteTotal
        '
        Me.txtDelayHasteTotal.Location = New System.Drawing.Point(209, 36)
        Me.txtDelayHasteTotal.MaxLength = 3
        Me.txtDelayHasteTotal.Name = "txtDelayHasteTotal"
        Me.txtDelayHasteTotal.ReadOnly = True
        Me.txtDelayHasteTotal.Size = New System.Drawing.Size(60, 21)
        Me.txtDelayHasteTotal.TabIndex = 5
        Me.txtDelayHasteTotal.Text = "0"
        Me.txtDelayHasteTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label775
        '
        Me.Label775.AutoSize = True
        Me.Label775.Location = New System.Drawing.Point(223, 17)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(31, 13)
        Me.Label775.TabIndex = 9
        Me.Label775.Text = "Total"
        '
        'cmbDelayMainJob
        '
        Me.cmbDelayMainJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelayMainJob.FormattingEnabled = True
        Me.cmbDelayMainJob.Items.AddRange(New Object() {"Unlisted Main-Job", "Monk", "Ninja (Dual Wield)", "Puppetmaster", "Other Hand-to-Hand", "Samurai", "Dancer", "Blue Mage", "Thief", "Dark Knight", "Ranged Attack"})
        Me.cmbDelayMainJob.Location = New System.Drawing.Point(42, 17)
        Me.cmbDelayMainJob.MaxDropDownItems = 20
        Me.cmbDelayMainJob.Name = "cmbDelayMainJob"
        Me.cmbDelayMainJob.Size = New System.Drawing.Size(122, 21)
        Me.cmbDelayMainJob.TabIndex = 1
        '
        'grpDelayCorsairRolls
        '
        Me.grpDelayCorsairRolls.Controls.Add(Me.chkStatisticsDelayBlitzersRoll)
        Me.grpDelayCorsairRolls.Controls.Add(Me.chkStatisticsDelaySamuraiRoll)
        Me.grpDelayCorsairRolls.Controls.Add(Me.cmbStatisticsDelayBlitzersRoll)
        Me.grpDelayCorsairRolls.Controls.Add(Me.chkStatisticsDelaySamuraiRollSAM)
        Me.grpDelayCorsairRolls.Controls.Add(Me.cmbStatisticsDelaySamuraiRoll)
        Me.grpDelayCorsairRolls.Location = New System.Drawing.Point(730, 396)
        Me.grpDelayCorsairRolls.Name = "grpDelayCorsairRolls"
        Me.grpDelayCorsairRolls.Size = New System.Drawing.Size(156, 109)
        Me.grpDelayCorsairRolls.TabIndex = 39
        Me.grpDelayCorsairRolls.TabStop = False
        Me.grpDelayCorsairRolls.Text = "Corsair Rolls"
        '
        'chkStatisticsDelayBlitzersRoll
        '
        Me.chkStatisticsDelayBlitzersRoll.AutoSize = True
        Me.chkStatisticsDelayBlitzersRoll.Location = New System.Drawing.Point(6, 70)
        Me.chkStatisticsDelayBlitzersRoll.Name = "chkStatisticsDelayBlitzersRoll"
        Me.chkStatisticsDelayBlitzersRoll.Size = New System.Drawing.Size(82, 17)
        Me.chkStatisticsDelayBlitzersRoll.TabIndex = 51
        Me.chkStatisticsDelayBlitzersRoll.Text = "Blitzer's Roll"
        Me.chkStatisticsDelayBlitzersRoll.UseVisualStyleBackColor = True
        '
        'chkStatisticsDelaySamuraiRoll
        '
        Me.chkStatisticsDelaySamuraiRoll.AutoSize = True
        Me.chkStatisticsDelaySamuraiRoll.Location = New System.Drawing.Point(6, 20)
        Me.chkStatisticsDelaySamuraiRoll.Name = "chkStatisticsDelaySamuraiRoll"
        Me.chkStatisticsDelaySamuraiRoll.Size = New System.Drawing.Size(84, 17)
        Me.chkStatisticsDelaySamuraiRoll.TabIndex = 40
        Me.chkStatisticsDelaySamuraiRoll.Text = "Samurai Roll"
        Me.chkStatisticsDelaySamuraiRoll.UseVisualStyleBackColor = True
        '
        'cmbStatisticsDelayBlitzersRoll
        '
        Me.cmbStatisticsDelayBlitzersRoll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsDelayBlitzersRoll.Enabled = False
        Me.cmbStatisticsDelayBlitzersRoll.FormattingEnabled = True
        Me.cmbStatisticsDelayBlitzersRoll.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "Bust"})
        Me.cmbStatisticsDelayBlitzersRoll.Location = New System.Drawing.Point(96, 68)
        Me.cmbStatisticsDelayBlitzersRoll.MaxDropDownItems = 20
        Me.cmbStatisticsDelayBlitzersRoll.Name = "cmbStatisticsDelayBlitzersRoll"
        Me.cmbStatisticsDelayBlitzersRoll.Size = New System.Drawing.Size(50, 21)
        Me.cmbStatisticsDelayBlitzersRoll.TabIndex = 52
        '
        'chkStatisticsDelaySamuraiRollSAM
        '
        Me.chkStatisticsDelaySamuraiRollSAM.AutoSize = True
        Me.chkStatisticsDelaySamuraiRollSAM.Enabled = False
        Me.chkStatisticsDelaySamuraiRollSAM.Location = New System.Drawing.Point(57, 45)
        Me.chkStatisticsDelaySamuraiRollSAM.Name = "chkStatisticsDelaySamuraiRollSAM"
        Me.chkStatisticsDelaySamuraiRollSAM.Size = New System.Drawing.Size(89, 17)
        Me.chkStatisticsDelaySamuraiRollSAM.TabIndex = 50
        Me.chkStatisticsDelaySamuraiRollSAM.Text = "With Samurai"
        Me.chkStatisticsDelaySamuraiRollSAM.UseVisualStyleBackColor = True
        '
        'cmbStatisticsDelaySamuraiRoll
        '
        Me.cmbStatisticsDelaySamuraiRoll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsDelaySamuraiRoll.Enabled = False
        Me.cmbStatisticsDelaySamuraiRoll.FormattingEnabled = True
        Me.cmbStatisticsDelaySamuraiRoll.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "Bust"})
        Me.cmbStatisticsDelaySamuraiRoll.Location = New System.Drawing.Point(96, 18)
        Me.cmbStatisticsDelaySamuraiRoll.MaxDropDownItems = 20
        Me.cmbStatisticsDelaySamuraiRoll.Name = "cmbStatisticsDelaySamuraiRoll"
        Me.cmbStatisticsDelaySamuraiRoll.Size = New System.Drawing.Size(50, 21)
        Me.cmbStatisticsDelaySamuraiRoll.TabIndex = 48
        '
        'txtDelayLevel
        '
        Me.txtDelayLevel.Location = New System.Drawing.Point(15, 17)
        Me.txtDelayLevel.MaxLength = 2
        Me.txtDelayLevel.Name = "txtDelayLevel"
        Me.txtDelayLevel.Size = New System.Drawing.Size(21, 21)
        Me.txtDelayLevel.TabIndex = 0
        Me.txtDelayLevel.Text = "99"
        Me.txtDelayLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaAscendingOne)
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaWingedEnigma)
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaNightmares)
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaFutureFabulous)
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaDunes)
        Me.GroupBox2.Controls.Add(Me.chkDelayAtmaDeepDevourer)
        Me.GroupBox2.Location = New System.Drawing.Point(379, 396)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 110)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Atma"
        '
        'chkDelayAtmaAscendingOne
        '
        Me.chkDelayAtmaAscendingOne.AutoSize = True
        Me.chkDelayAtmaAscendingOne.Location = New System.Drawing.Point(11, 20)
        Me.chkDelayAtmaAscendingOne.Name = "chkDelayAtmaAscendingOne"
        Me.chkDelayAtmaAscendingOne.Size = New System.Drawing.Size(98, 17)
        Me.chkDelayAtmaAscendingOne.TabIndex = 0
        Me.chkDelayAtmaAscendingOne.Text = "Ascending One"
        Me.chkDelayAtmaAscendingOne.UseVisualStyleBackColor = True
        '
        'chkDelayAtmaWingedEnigma
        '
        Me.chkDelayAtmaWingedEnigma.AutoSize = True
        Me.chkDelayAtmaWingedEnigma.Location = New System.Drawing.Point(11, 80)
        Me.chkDelayAtmaWingedEnigma.Name = "chkDelayAtmaWingedEnigma"
        Me.chkDelayAtmaWingedEnigma.Size = New System.Drawing.Size(99, 17)
        Me.chkDelayAtmaWingedEnigma.TabIndex = 5
        Me.chkDelayAtmaWingedEnigma.Text = "Winged Enigma"
        Me.chkDelayAtmaWingedEnigma.UseVisualStyleBackColor = True
        '
        'chkDelayAtmaNightmares
        '
        Me.chkDelayAtmaNightmares.AutoSize = True
        Me.chkDelayAtmaNightmares.Location = New System.Drawing.Point(11, 60)
        Me.chkDelayAtmaNightmares.Name = "chkDelayAtmaNightmares"
        Me.chkDelayAtmaNightmares.Size = New System.Drawing.Size(80, 17)
        Me.chkDelayAtmaNightmares.TabIndex = 4
        Me.chkDelayAtmaNightmares.Text = "Nightmares"
        Me.chkDelayAtmaNightmares.UseVisualStyleBackColor = True
        '
        'chkDelayAtmaFutureFabulous
        '
        Me.chkDelayAtmaFutureFabulous.AutoSize = True
        Me.chkDelayAtmaFutureFabulous.Location = New System.Drawing.Point(11, 40)
        Me.chkDelayAtmaFutureFabulous.Name = "chkDelayAtmaFutureFabulous"
        Me.chkDelayAtmaFutureFabulous.Size = New System.Drawing.Size(104, 17)
        Me.chkDelayAtmaFutureFabulous.TabIndex = 2
        Me.chkDelayAtmaFutureFabulous.Text = "Future Fabulous"
        Me.chkDelayAtmaFutureFabulous.UseVisualStyleBackColor = True
        '
        'chkDelayAtmaDunes
        '
        Me.chkDelayAtmaDunes.AutoSize = True
        Me.chkDelayAtmaDunes.Location = New System.Drawing.Point(121, 40)
        Me.chkDelayAtmaDunes.Name = "chkDelayAtmaDunes"
        Me.chkDelayAtmaDunes.Size = New System.Drawing.Size(56, 17)
        Me.chkDelayAtmaDunes.TabIndex = 3
        Me.chkDelayAtmaDunes.Text = "Dunes"
        Me.chkDelayAtmaDunes.UseVisualStyleBackColor = True
        '
        'chkDelayAtmaDeepDevourer
        '
        Me.chkDelayAtmaDeepDevourer.AutoSize = True
        Me.chkDelayAtmaDeepDevourer.Location = New System.Drawing.Point(121, 20)
        Me.chkDelayAtmaDeepDevourer.Name = "chkDelayAtmaDeepDevourer"
        Me.chkDelayAtmaDeepDevourer.Size = New System.Drawing.Size(99, 17)
        Me.chkDelayAtmaDeepDevourer.TabIndex = 1
        Me.chkDelayAtmaDeepDevourer.Text = "Deep Devourer"
        Me.chkDelayAtmaDeepDevourer.UseVisualStyleBackColor = True
        '
        'cmbDelaySubJob
        '
        Me.cmbDelaySubJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelaySubJob.FormattingEnabled = True
        Me.cmbDelaySubJob.Items.AddRange(New Object() {"Unlisted Sub-Job", "Ninja (Dual Wield)", "Monk", "Puppetmaster", "Samurai", "Dancer"})
        Me.cmbDelaySubJob.Location = New System.Drawing.Point(187, 17)
        Me.cmbDelaySubJob.MaxDropDownItems = 20
        Me.cmbDelaySubJob.Name = "cmbDelaySubJob"
        Me.cmbDelaySubJob.Size = New System.Drawing.Size(122, 21)
        Me.cmbDelaySubJob.TabIndex = 2
        '
        'grpDelayBardSongs
        '
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelayBardTrust)
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelayMarchH)
        Me.grpDelayBardSongs.Controls.Add(Me.trbStatisticsDelayMarchEnhancement)
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelayMarchI)
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelayMarchII)
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelayMarcato)
        Me.grpDelayBardSongs.Controls.Add(Me.chkDelaySoulVoice)
        Me.grpDelayBardSongs.Controls.Add(Me.Label40)
        Me.grpDelayBardSongs.Location = New System.Drawing.Point(379, 227)
        Me.grpDelayBardSongs.Name = "grpDelayBardSongs"
        Me.grpDelayBardSongs.Size = New System.Drawing.Size(133, 163)
        Me.grpDelayBardSongs.TabIndex = 32
        Me.grpDelayBardSongs.TabStop = False
        Me.grpDelayBardSongs.Text = "Bard Songs"
        '
        'chkDelayBardTrust
        '
        Me.chkDelayBardTrust.AutoSize = True
        Me.chkDelayBardTrust.Location = New System.Drawing.Point(11, 143)
        Me.chkDelayBardTrust.Name = "chkDelayBardTrust"
        Me.chkDelayBardTrust.Size = New System.Drawing.Size(51, 17)
        Me.chkDelayBardTrust.TabIndex = 7
        Me.chkDelayBardTrust.Text = "Trust"
        Me.chkDelayBardTrust.UseVisualStyleBackColor = True
        '
        'chkDelayMarchH
        '
        Me.chkDelayMarchH.AutoSize = True
        Me.chkDelayMarchH.Location = New System.Drawing.Point(11, 66)
        Me.chkDelayMarchH.Name = "chkDelayMarchH"
        Me.chkDelayMarchH.Size = New System.Drawing.Size(65, 17)
        Me.chkDelayMarchH.TabIndex = 3
        Me.chkDelayMarchH.Text = "H March"
        Me.chkDelayMarchH.UseVisualStyleBackColor = True
        '
        'trbStatisticsDelayMarchEnhancement
        '
        Me.trbStatisticsDelayMarchEnhancement.LargeChange = 1
        Me.trbStatisticsDelayMarchEnhancement.Location = New System.Drawing.Point(82, 12)
        Me.trbStatisticsDelayMarchEnhancement.Maximum = 8
        Me.trbStatisticsDelayMarchEnhancement.Name = "trbStatisticsDelayMarchEnhancement"
        Me.trbStatisticsDelayMarchEnhancement.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trbStatisticsDelayMarchEnhancement.Size = New System.Drawing.Size(45, 85)
        Me.trbStatisticsDelayMarchEnhancement.TabIndex = 4
        '
        'chkDelayMarchI
        '
        Me.chkDelayMarchI.AutoSize = True
        Me.chkDelayMarchI.Location = New System.Drawing.Point(11, 20)
        Me.chkDelayMarchI.Name = "chkDelayMarchI"
        Me.chkDelayMarchI.Size = New System.Drawing.Size(65, 17)
        Me.chkDelayMarchI.TabIndex = 1
        Me.chkDelayMarchI.Text = "A March"
        Me.chkDelayMarchI.UseVisualStyleBackColor = True
        '
        'chkDelayMarchII
        '
        Me.chkDelayMarchII.AutoSize = True
        Me.chkDelayMarchII.Location = New System.Drawing.Point(11, 43)
        Me.chkDelayMarchII.Name = "chkDelayMarchII"
        Me.chkDelayMarchII.Size = New System.Drawing.Size(64, 17)
        Me.chkDelayMarchII.TabIndex = 2
        Me.chkDelayMarchII.Text = "V March"
        Me.chkDelayMarchII.UseVisualStyleBackColor = True
        '
        'chkDelayMarcato
        '
        Me.chkDelayMarcato.AutoSize = True
        Me.chkDelayMarcato.Location = New System.Drawing.Point(11, 118)
        Me.chkDelayMarcato.Name = "chkDelayMarcato"
        Me.chkDelayMarcato.Size = New System.Drawing.Size(65, 17)
        Me.chkDelayMarcato.TabIndex = 6
        Me.chkDelayMarcato.Text = "Marcato"
        Me.chkDelayMarcato.UseVisualStyleBackColor = True
        '
        'chkDelaySoulVoice
        '
        Me.chkDelaySoulVoice.AutoSize = True
        Me.chkDelaySoulVoice.Location = New System.Drawing.Point(11, 95)
        Me.chkDelaySoulVoice.Name = "chkDelaySoulVoice"
        Me.chkDelaySoulVoice.Size = New System.Drawing.Size(74, 17)
        Me.chkDelaySoulVoice.TabIndex = 5
        Me.chkDelaySoulVoice.Text = "Soul Voice"
        Me.chkDelaySoulVoice.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Location = New System.Drawing.Point(6, 138)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(121, 2)
        Me.Label40.TabIndex = 43
        '
        'Label778
        '
        Me.Label778.AutoSize = True
        Me.Label778.Location = New System.Drawing.Point(170, 20)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(11, 13)
        Me.Label778.TabIndex = 4
        Me.Label778.Text = "/"
        '
    End Sub

End Class
