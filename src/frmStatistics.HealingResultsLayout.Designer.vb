Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindRing2)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindRange)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindBody)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindHands)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindAmmo)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindWaist)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindRing1)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindEar2)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindSub)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindFeet)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindHead)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindEar1)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.Label8)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindBack)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindLegs)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindNeck)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Location = New System.Drawing.Point(286, 140)
        Me.grpStatisticsMagicHealingMNDCHRPlus.Name = "grpStatisticsMagicHealingMNDCHRPlus"
        Me.grpStatisticsMagicHealingMNDCHRPlus.Size = New System.Drawing.Size(134, 143)
        Me.grpStatisticsMagicHealingMNDCHRPlus.TabIndex = 18
        Me.grpStatisticsMagicHealingMNDCHRPlus.TabStop = False
        Me.grpStatisticsMagicHealingMNDCHRPlus.Text = "MND+"
        '
        'txtStatisticsMagicHealingMindMain
        '
        Me.txtStatisticsMagicHealingMindMain.Location = New System.Drawing.Point(6, 38)
        Me.txtStatisticsMagicHealingMindMain.MaxLength = 2
        Me.txtStatisticsMagicHealingMindMain.Name = "txtStatisticsMagicHealingMindMain"
        Me.txtStatisticsMagicHealingMindMain.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindMain.TabIndex = 41
        Me.txtStatisticsMagicHealingMindMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindRing2
        '
        Me.txtStatisticsMagicHealingMindRing2.Location = New System.Drawing.Point(102, 90)
        Me.txtStatisticsMagicHealingMindRing2.MaxLength = 2
        Me.txtStatisticsMagicHealingMindRing2.Name = "txtStatisticsMagicHealingMindRing2"
        Me.txtStatisticsMagicHealingMindRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindRing2.TabIndex = 53
        Me.txtStatisticsMagicHealingMindRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindRange
        '
        Me.txtStatisticsMagicHealingMindRange.Location = New System.Drawing.Point(70, 38)
        Me.txtStatisticsMagicHealingMindRange.MaxLength = 2
        Me.txtStatisticsMagicHealingMindRange.Name = "txtStatisticsMagicHealingMindRange"
        Me.txtStatisticsMagicHealingMindRange.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindRange.TabIndex = 43
        Me.txtStatisticsMagicHealingMindRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindBody
        '
        Me.txtStatisticsMagicHealingMindBody.Location = New System.Drawing.Point(6, 90)
        Me.txtStatisticsMagicHealingMindBody.MaxLength = 2
        Me.txtStatisticsMagicHealingMindBody.Name = "txtStatisticsMagicHealingMindBody"
        Me.txtStatisticsMagicHealingMindBody.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindBody.TabIndex = 50
        Me.txtStatisticsMagicHealingMindBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindHands
        '
        Me.txtStatisticsMagicHealingMindHands.Location = New System.Drawing.Point(38, 90)
        Me.txtStatisticsMagicHealingMindHands.MaxLength = 2
        Me.txtStatisticsMagicHealingMindHands.Name = "txtStatisticsMagicHealingMindHands"
        Me.txtStatisticsMagicHealingMindHands.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindHands.TabIndex = 51
        Me.txtStatisticsMagicHealingMindHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindAmmo
        '
        Me.txtStatisticsMagicHealingMindAmmo.Location = New System.Drawing.Point(102, 38)
        Me.txtStatisticsMagicHealingMindAmmo.MaxLength = 2
        Me.txtStatisticsMagicHealingMindAmmo.Name = "txtStatisticsMagicHealingMindAmmo"
        Me.txtStatisticsMagicHealingMindAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindAmmo.TabIndex = 44
        Me.txtStatisticsMagicHealingMindAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindWaist
        '
        Me.txtStatisticsMagicHealingMindWaist.Location = New System.Drawing.Point(38, 116)
        Me.txtStatisticsMagicHealingMindWaist.MaxLength = 2
        Me.txtStatisticsMagicHealingMindWaist.Name = "txtStatisticsMagicHealingMindWaist"
        Me.txtStatisticsMagicHealingMindWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindWaist.TabIndex = 55
        Me.txtStatisticsMagicHealingMindWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindRing1
        '
        Me.txtStatisticsMagicHealingMindRing1.Location = New System.Drawing.Point(70, 90)
        Me.txtStatisticsMagicHealingMindRing1.MaxLength = 2
        Me.txtStatisticsMagicHealingMindRing1.Name = "txtStatisticsMagicHealingMindRing1"
        Me.txtStatisticsMagicHealingMindRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindRing1.TabIndex = 52
        Me.txtStatisticsMagicHealingMindRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindEar2
        '
        Me.txtStatisticsMagicHealingMindEar2.Location = New System.Drawing.Point(102, 64)
        Me.txtStatisticsMagicHealingMindEar2.MaxLength = 2
        Me.txtStatisticsMagicHealingMindEar2.Name = "txtStatisticsMagicHealingMindEar2"
        Me.txtStatisticsMagicHealingMindEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindEar2.TabIndex = 49
        Me.txtStatisticsMagicHealingMindEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindSub
        '
        Me.txtStatisticsMagicHealingMindSub.Location = New System.Drawing.Point(38, 38)
        Me.txtStatisticsMagicHealingMindSub.MaxLength = 2
        Me.txtStatisticsMagicHealingMindSub.Name = "txtStatisticsMagicHealingMindSub"
        Me.txtStatisticsMagicHealingMindSub.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindSub.TabIndex = 42
        Me.txtStatisticsMagicHealingMindSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindFeet
        '
        Me.txtStatisticsMagicHealingMindFeet.Location = New System.Drawing.Point(102, 116)
        Me.txtStatisticsMagicHealingMindFeet.MaxLength = 2
        Me.txtStatisticsMagicHealingMindFeet.Name = "txtStatisticsMagicHealingMindFeet"
        Me.txtStatisticsMagicHealingMindFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindFeet.TabIndex = 57
        Me.txtStatisticsMagicHealingMindFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindHead
        '
        Me.txtStatisticsMagicHealingMindHead.Location = New System.Drawing.Point(6, 64)
        Me.txtStatisticsMagicHealingMindHead.MaxLength = 2
        Me.txtStatisticsMagicHealingMindHead.Name = "txtStatisticsMagicHealingMindHead"
        Me.txtStatisticsMagicHealingMindHead.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindHead.TabIndex = 45
        Me.txtStatisticsMagicHealingMindHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindEar1
        '
        Me.txtStatisticsMagicHealingMindEar1.Location = New System.Drawing.Point(70, 64)
        Me.txtStatisticsMagicHealingMindEar1.MaxLength = 2
        Me.txtStatisticsMagicHealingMindEar1.Name = "txtStatisticsMagicHealingMindEar1"
        Me.txtStatisticsMagicHealingMindEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindEar1.TabIndex = 48
        Me.txtStatisticsMagicHealingMindEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Equipment Boxes:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatisticsMagicHealingMindBack
        '
        Me.txtStatisticsMagicHealingMindBack.Location = New System.Drawing.Point(6, 116)
        Me.txtStatisticsMagicHealingMindBack.MaxLength = 2
        Me.txtStatisticsMagicHealingMindBack.Name = "txtStatisticsMagicHealingMindBack"
        Me.txtStatisticsMagicHealingMindBack.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindBack.TabIndex = 54
        Me.txtStatisticsMagicHealingMindBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindLegs
        '
        Me.txtStatisticsMagicHealingMindLegs.Location = New System.Drawing.Point(70, 116)
        Me.txtStatisticsMagicHealingMindLegs.MaxLength = 2
        Me.txtStatisticsMagicHealingMindLegs.Name = "txtStatisticsMagicHealingMindLegs"
        Me.txtStatisticsMagicHealingMindLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindLegs.TabIndex = 56
        Me.txtStatisticsMagicHealingMindLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMindNeck
        '
        Me.txtStatisticsMagicHealingMindNeck.Location = New System.Drawing.Point(38, 64)
        Me.txtStatisticsMagicHealingMindNeck.MaxLength = 2
        Me.txtStatisticsMagicHealingMindNeck.Name = "txtStatisticsMagicHealingMindNeck"
        Me.txtStatisticsMagicHealingMindNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingMindNeck.TabIndex = 47
        Me.txtStatisticsMagicHealingMindNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(214, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 13)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Food"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(250, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Other"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpStatisticsMagicHealingBlueMagic
        '
        Me.tlpStatisticsMagicHealingBlueMagic.ColumnCount = 3
        Me.tlpStatisticsMagicHealingBlueMagic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpStatisticsMagicHealingBlueMagic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStatisticsMagicHealingBlueMagic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label166, 0, 6)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label121, 0, 5)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingExuviation, 1, 5)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingExuviationHPMP, 2, 5)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingMagicFruitHPMP, 2, 4)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingMagicFruit, 1, 4)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label119, 0, 4)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label118, 0, 3)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingWildCarrot, 1, 3)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingWildCarrotHPMP, 2, 3)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingHealingBreezeHPMP, 2, 2)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingHealingBreeze, 1, 2)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label117, 0, 2)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.Label116, 0, 1)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingPollen, 1, 1)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingPollenHPMP, 2, 1)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingPleniluneEmbrace, 1, 6)
        Me.tlpStatisticsMagicHealingBlueMagic.Controls.Add(Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP, 2, 6)
        Me.tlpStatisticsMagicHealingBlueMagic.Location = New System.Drawing.Point(602, 189)
        Me.tlpStatisticsMagicHealingBlueMagic.Name = "tlpStatisticsMagicHealingBlueMagic"
        Me.tlpStatisticsMagicHealingBlueMagic.RowCount = 7
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.0048!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.tlpStatisticsMagicHealingBlueMagic.Size = New System.Drawing.Size(237, 167)
        Me.tlpStatisticsMagicHealingBlueMagic.TabIndex = 22
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label166.ForeColor = System.Drawing.Color.Purple
        Me.Label166.Location = New System.Drawing.Point(18, 140)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(97, 27)
        Me.Label166.TabIndex = 24
        Me.Label166.Text = "Plenilune Embrace:"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label121.ForeColor = System.Drawing.Color.Purple
        Me.Label121.Location = New System.Drawing.Point(54, 116)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(61, 24)
        Me.Label121.TabIndex = 23
        Me.Label121.Text = "Exuviation:"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingExuviation
        '
        Me.lblStatisticsMagicHealingExuviation.AutoSize = True
        Me.lblStatisticsMagicHealingExuviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingExuviation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingExuviation.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingExuviation.Location = New System.Drawing.Point(121, 116)
        Me.lblStatisticsMagicHealingExuviation.Name = "lblStatisticsMagicHealingExuviation"
        Me.lblStatisticsMagicHealingExuviation.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingExuviation.TabIndex = 23
        Me.lblStatisticsMagicHealingExuviation.Text = "450"
        Me.lblStatisticsMagicHealingExuviation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingExuviationHPMP
        '
        Me.lblStatisticsMagicHealingExuviationHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingExuviationHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingExuviationHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingExuviationHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingExuviationHPMP.Location = New System.Drawing.Point(180, 116)
        Me.lblStatisticsMagicHealingExuviationHPMP.Name = "lblStatisticsMagicHealingExuviationHPMP"
        Me.lblStatisticsMagicHealingExuviationHPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingExuviationHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingExuviationHPMP.Text = "0"
        Me.lblStatisticsMagicHealingExuviationHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingMagicFruitHPMP
        '
        Me.lblStatisticsMagicHealingMagicFruitHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingMagicFruitHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Location = New System.Drawing.Point(180, 92)
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Name = "lblStatisticsMagicHealingMagicFruitHPMP"
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingMagicFruitHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingMagicFruitHPMP.Text = "0"
        Me.lblStatisticsMagicHealingMagicFruitHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingMagicFruit
        '
        Me.lblStatisticsMagicHealingMagicFruit.AutoSize = True
        Me.lblStatisticsMagicHealingMagicFruit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingMagicFruit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingMagicFruit.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingMagicFruit.Location = New System.Drawing.Point(121, 92)
        Me.lblStatisticsMagicHealingMagicFruit.Name = "lblStatisticsMagicHealingMagicFruit"
        Me.lblStatisticsMagicHealingMagicFruit.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingMagicFruit.TabIndex = 23
        Me.lblStatisticsMagicHealingMagicFruit.Text = "270"
        Me.lblStatisticsMagicHealingMagicFruit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label119.ForeColor = System.Drawing.Color.Purple
        Me.Label119.Location = New System.Drawing.Point(52, 92)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(63, 24)
        Me.Label119.TabIndex = 23
        Me.Label119.Text = "Magic Fruit:"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label118.ForeColor = System.Drawing.Color.Purple
        Me.Label118.Location = New System.Drawing.Point(50, 68)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(65, 24)
        Me.Label118.TabIndex = 23
        Me.Label118.Text = "Wild Carrot:"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingWildCarrot
        '
        Me.lblStatisticsMagicHealingWildCarrot.AutoSize = True
        Me.lblStatisticsMagicHealingWildCarrot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingWildCarrot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingWildCarrot.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingWildCarrot.Location = New System.Drawing.Point(121, 68)
        Me.lblStatisticsMagicHealingWildCarrot.Name = "lblStatisticsMagicHealingWildCarrot"
        Me.lblStatisticsMagicHealingWildCarrot.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingWildCarrot.TabIndex = 23
        Me.lblStatisticsMagicHealingWildCarrot.Text = "130"
        Me.lblStatisticsMagicHealingWildCarrot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingWildCarrotHPMP
        '
        Me.lblStatisticsMagicHealingWildCarrotHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingWildCarrotHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Location = New System.Drawing.Point(180, 68)
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Name = "lblStatisticsMagicHealingWildCarrotHPMP"
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingWildCarrotHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingWildCarrotHPMP.Text = "0"
        Me.lblStatisticsMagicHealingWildCarrotHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingHealingBreezeHPMP
        '
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Location = New System.Drawing.Point(180, 44)
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Name = "lblStatisticsMagicHealingHealingBreezeHPMP"
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.Text = "0"
        Me.lblStatisticsMagicHealingHealingBreezeHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingHealingBreeze
        '
        Me.lblStatisticsMagicHealingHealingBreeze.AutoSize = True
        Me.lblStatisticsMagicHealingHealingBreeze.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingHealingBreeze.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingHealingBreeze.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingHealingBreeze.Location = New System.Drawing.Point(121, 44)
        Me.lblStatisticsMagicHealingHealingBreeze.Name = "lblStatisticsMagicHealingHealingBreeze"
        Me.lblStatisticsMagicHealingHealingBreeze.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingHealingBreeze.TabIndex = 23
        Me.lblStatisticsMagicHealingHealingBreeze.Text = "60"
        Me.lblStatisticsMagicHealingHealingBreeze.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label117.ForeColor = System.Drawing.Color.Purple
        Me.Label117.Location = New System.Drawing.Point(33, 44)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(82, 24)
        Me.Label117.TabIndex = 23
        Me.Label117.Text = "Healing Breeze:"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label116.ForeColor = System.Drawing.Color.Purple
        Me.Label116.Location = New System.Drawing.Point(76, 20)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(39, 24)
        Me.Label116.TabIndex = 23
        Me.Label116.Text = "Pollen:"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingPollen
        '
        Me.lblStatisticsMagicHealingPollen.AutoSize = True
        Me.lblStatisticsMagicHealingPollen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingPollen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingPollen.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingPollen.Location = New System.Drawing.Point(121, 20)
        Me.lblStatisticsMagicHealingPollen.Name = "lblStatisticsMagicHealingPollen"
        Me.lblStatisticsMagicHealingPollen.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingPollen.TabIndex = 23
        Me.lblStatisticsMagicHealingPollen.Text = "10"
        Me.lblStatisticsMagicHealingPollen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingPollenHPMP
        '
        Me.lblStatisticsMagicHealingPollenHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingPollenHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingPollenHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingPollenHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingPollenHPMP.Location = New System.Drawing.Point(180, 20)
        Me.lblStatisticsMagicHealingPollenHPMP.Name = "lblStatisticsMagicHealingPollenHPMP"
        Me.lblStatisticsMagicHealingPollenHPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingPollenHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingPollenHPMP.Text = "0"
        Me.lblStatisticsMagicHealingPollenHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingPleniluneEmbrace
        '
        Me.lblStatisticsMagicHealingPleniluneEmbrace.AutoSize = True
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingPleniluneEmbrace.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Location = New System.Drawing.Point(121, 140)
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Name = "lblStatisticsMagicHealingPleniluneEmbrace"
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Size = New System.Drawing.Size(53, 27)
        Me.lblStatisticsMagicHealingPleniluneEmbrace.TabIndex = 24
        Me.lblStatisticsMagicHealingPleniluneEmbrace.Text = "350"
        Me.lblStatisticsMagicHealingPleniluneEmbrace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingPleniluneEmbraceHPMP
        '
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Location = New System.Drawing.Point(180, 140)
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Name = "lblStatisticsMagicHealingPleniluneEmbraceHPMP"
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Size = New System.Drawing.Size(54, 27)
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.TabIndex = 24
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.Text = "0"
        Me.lblStatisticsMagicHealingPleniluneEmbraceHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(176, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 13)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "Atma"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel104
        '
        Me.TableLayoutPanel104.ColumnCount = 3
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure1, 1, 1)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureI, 0, 1)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureII, 0, 2)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureIII, 0, 3)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureIV, 0, 4)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureV, 0, 5)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureVI, 0, 6)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure2, 1, 2)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure3, 1, 3)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure4, 1, 4)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure5, 1, 5)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure6, 1, 6)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure1HPMP, 2, 1)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure2HPMP, 2, 2)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure3HPMP, 2, 3)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure4HPMP, 2, 4)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure5HPMP, 2, 5)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCure6HPMP, 2, 6)
        Me.TableLayoutPanel104.Controls.Add(Me.Label122, 1, 0)
        Me.TableLayoutPanel104.Controls.Add(Me.lblStatisticsMagicHealingCureHPMP, 2, 0)
        Me.TableLayoutPanel104.Location = New System.Drawing.Point(602, 16)
        Me.TableLayoutPanel104.Name = "TableLayoutPanel104"
        Me.TableLayoutPanel104.RowCount = 7
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.0048!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.66586!))
        Me.TableLayoutPanel104.Size = New System.Drawing.Size(237, 167)
        Me.TableLayoutPanel104.TabIndex = 22
        '
        'lblStatisticsMagicHealingCure1
        '
        Me.lblStatisticsMagicHealingCure1.AutoSize = True
        Me.lblStatisticsMagicHealingCure1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure1.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure1.Location = New System.Drawing.Point(121, 20)
        Me.lblStatisticsMagicHealingCure1.Name = "lblStatisticsMagicHealingCure1"
        Me.lblStatisticsMagicHealingCure1.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingCure1.TabIndex = 23
        Me.lblStatisticsMagicHealingCure1.Text = "10"
        Me.lblStatisticsMagicHealingCure1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCureI
        '
        Me.lblStatisticsMagicHealingCureI.AutoSize = True
        Me.lblStatisticsMagicHealingCureI.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureI.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureI.Location = New System.Drawing.Point(74, 20)
        Me.lblStatisticsMagicHealingCureI.Name = "lblStatisticsMagicHealingCureI"
        Me.lblStatisticsMagicHealingCureI.Size = New System.Drawing.Size(41, 24)
        Me.lblStatisticsMagicHealingCureI.TabIndex = 23
        Me.lblStatisticsMagicHealingCureI.Text = "Cure I:"
        Me.lblStatisticsMagicHealingCureI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCureII
        '
        Me.lblStatisticsMagicHealingCureII.AutoSize = True
        Me.lblStatisticsMagicHealingCureII.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureII.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureII.Location = New System.Drawing.Point(70, 44)
        Me.lblStatisticsMagicHealingCureII.Name = "lblStatisticsMagicHealingCureII"
        Me.lblStatisticsMagicHealingCureII.Size = New System.Drawing.Size(45, 24)
        Me.lblStatisticsMagicHealingCureII.TabIndex = 23
        Me.lblStatisticsMagicHealingCureII.Text = "Cure II:"
        Me.lblStatisticsMagicHealingCureII.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCureIII
        '
        Me.lblStatisticsMagicHealingCureIII.AutoSize = True
        Me.lblStatisticsMagicHealingCureIII.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureIII.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureIII.Location = New System.Drawing.Point(66, 68)
        Me.lblStatisticsMagicHealingCureIII.Name = "lblStatisticsMagicHealingCureIII"
        Me.lblStatisticsMagicHealingCureIII.Size = New System.Drawing.Size(49, 24)
        Me.lblStatisticsMagicHealingCureIII.TabIndex = 23
        Me.lblStatisticsMagicHealingCureIII.Text = "Cure III:"
        Me.lblStatisticsMagicHealingCureIII.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCureIV
        '
        Me.lblStatisticsMagicHealingCureIV.AutoSize = True
        Me.lblStatisticsMagicHealingCureIV.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureIV.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureIV.Location = New System.Drawing.Point(68, 92)
        Me.lblStatisticsMagicHealingCureIV.Name = "lblStatisticsMagicHealingCureIV"
        Me.lblStatisticsMagicHealingCureIV.Size = New System.Drawing.Size(47, 24)
        Me.lblStatisticsMagicHealingCureIV.TabIndex = 23
        Me.lblStatisticsMagicHealingCureIV.Text = "Cure IV:"
        Me.lblStatisticsMagicHealingCureIV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCureV
        '
        Me.lblStatisticsMagicHealingCureV.AutoSize = True
        Me.lblStatisticsMagicHealingCureV.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureV.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureV.Location = New System.Drawing.Point(72, 116)
        Me.lblStatisticsMagicHealingCureV.Name = "lblStatisticsMagicHealingCureV"
        Me.lblStatisticsMagicHealingCureV.Size = New System.Drawing.Size(43, 24)
        Me.lblStatisticsMagicHealingCureV.TabIndex = 23
        Me.lblStatisticsMagicHealingCureV.Text = "Cure V:"
        Me.lblStatisticsMagicHealingCureV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCureVI
        '
        Me.lblStatisticsMagicHealingCureVI.AutoSize = True
        Me.lblStatisticsMagicHealingCureVI.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingCureVI.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureVI.Location = New System.Drawing.Point(68, 140)
        Me.lblStatisticsMagicHealingCureVI.Name = "lblStatisticsMagicHealingCureVI"
        Me.lblStatisticsMagicHealingCureVI.Size = New System.Drawing.Size(47, 27)
        Me.lblStatisticsMagicHealingCureVI.TabIndex = 23
        Me.lblStatisticsMagicHealingCureVI.Text = "Cure VI:"
        Me.lblStatisticsMagicHealingCureVI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatisticsMagicHealingCure2
        '
        Me.lblStatisticsMagicHealingCure2.AutoSize = True
        Me.lblStatisticsMagicHealingCure2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure2.Location = New System.Drawing.Point(121, 44)
        Me.lblStatisticsMagicHealingCure2.Name = "lblStatisticsMagicHealingCure2"
        Me.lblStatisticsMagicHealingCure2.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingCure2.TabIndex = 23
        Me.lblStatisticsMagicHealingCure2.Text = "60"
        Me.lblStatisticsMagicHealingCure2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure3
        '
        Me.lblStatisticsMagicHealingCure3.AutoSize = True
        Me.lblStatisticsMagicHealingCure3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure3.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure3.Location = New System.Drawing.Point(121, 68)
        Me.lblStatisticsMagicHealingCure3.Name = "lblStatisticsMagicHealingCure3"
        Me.lblStatisticsMagicHealingCure3.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingCure3.TabIndex = 23
        Me.lblStatisticsMagicHealingCure3.Text = "130"
        Me.lblStatisticsMagicHealingCure3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure4
        '
        Me.lblStatisticsMagicHealingCure4.AutoSize = True
        Me.lblStatisticsMagicHealingCure4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure4.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure4.Location = New System.Drawing.Point(121, 92)
        Me.lblStatisticsMagicHealingCure4.Name = "lblStatisticsMagicHealingCure4"
        Me.lblStatisticsMagicHealingCure4.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingCure4.TabIndex = 23
        Me.lblStatisticsMagicHealingCure4.Text = "270"
        Me.lblStatisticsMagicHealingCure4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure5
        '
        Me.lblStatisticsMagicHealingCure5.AutoSize = True
        Me.lblStatisticsMagicHealingCure5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure5.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure5.Location = New System.Drawing.Point(121, 116)
        Me.lblStatisticsMagicHealingCure5.Name = "lblStatisticsMagicHealingCure5"
        Me.lblStatisticsMagicHealingCure5.Size = New System.Drawing.Size(53, 24)
        Me.lblStatisticsMagicHealingCure5.TabIndex = 23
        Me.lblStatisticsMagicHealingCure5.Text = "450"
        Me.lblStatisticsMagicHealingCure5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure6
        '
        Me.lblStatisticsMagicHealingCure6.AutoSize = True
        Me.lblStatisticsMagicHealingCure6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure6.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsMagicHealingCure6.Location = New System.Drawing.Point(121, 140)
        Me.lblStatisticsMagicHealingCure6.Name = "lblStatisticsMagicHealingCure6"
        Me.lblStatisticsMagicHealingCure6.Size = New System.Drawing.Size(53, 27)
        Me.lblStatisticsMagicHealingCure6.TabIndex = 23
        Me.lblStatisticsMagicHealingCure6.Text = "660"
        Me.lblStatisticsMagicHealingCure6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure1HPMP
        '
        Me.lblStatisticsMagicHealingCure1HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure1HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure1HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure1HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure1HPMP.Location = New System.Drawing.Point(180, 20)
        Me.lblStatisticsMagicHealingCure1HPMP.Name = "lblStatisticsMagicHealingCure1HPMP"
        Me.lblStatisticsMagicHealingCure1HPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingCure1HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure1HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure1HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure2HPMP
        '
        Me.lblStatisticsMagicHealingCure2HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure2HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure2HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure2HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure2HPMP.Location = New System.Drawing.Point(180, 44)
        Me.lblStatisticsMagicHealingCure2HPMP.Name = "lblStatisticsMagicHealingCure2HPMP"
        Me.lblStatisticsMagicHealingCure2HPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingCure2HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure2HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure2HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure3HPMP
        '
        Me.lblStatisticsMagicHealingCure3HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure3HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure3HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure3HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure3HPMP.Location = New System.Drawing.Point(180, 68)
        Me.lblStatisticsMagicHealingCure3HPMP.Name = "lblStatisticsMagicHealingCure3HPMP"
        Me.lblStatisticsMagicHealingCure3HPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingCure3HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure3HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure3HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure4HPMP
        '
        Me.lblStatisticsMagicHealingCure4HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure4HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure4HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure4HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure4HPMP.Location = New System.Drawing.Point(180, 92)
        Me.lblStatisticsMagicHealingCure4HPMP.Name = "lblStatisticsMagicHealingCure4HPMP"
        Me.lblStatisticsMagicHealingCure4HPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingCure4HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure4HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure4HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure5HPMP
        '
        Me.lblStatisticsMagicHealingCure5HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure5HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure5HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure5HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure5HPMP.Location = New System.Drawing.Point(180, 116)
        Me.lblStatisticsMagicHealingCure5HPMP.Name = "lblStatisticsMagicHealingCure5HPMP"
        Me.lblStatisticsMagicHealingCure5HPMP.Size = New System.Drawing.Size(54, 24)
        Me.lblStatisticsMagicHealingCure5HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure5HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure5HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCure6HPMP
        '
        Me.lblStatisticsMagicHealingCure6HPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCure6HPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCure6HPMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsMagicHealingCure6HPMP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatisticsMagicHealingCure6HPMP.Location = New System.Drawing.Point(180, 140)
        Me.lblStatisticsMagicHealingCure6HPMP.Name = "lblStatisticsMagicHealingCure6HPMP"
        Me.lblStatisticsMagicHealingCure6HPMP.Size = New System.Drawing.Size(54, 27)
        Me.lblStatisticsMagicHealingCure6HPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCure6HPMP.Text = "0"
        Me.lblStatisticsMagicHealingCure6HPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label122.ForeColor = System.Drawing.Color.Purple
        Me.Label122.Location = New System.Drawing.Point(121, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(53, 20)
        Me.Label122.TabIndex = 23
        Me.Label122.Text = "Heal"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingCureHPMP
        '
        Me.lblStatisticsMagicHealingCureHPMP.AutoSize = True
        Me.lblStatisticsMagicHealingCureHPMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsMagicHealingCureHPMP.ForeColor = System.Drawing.Color.Purple
        Me.lblStatisticsMagicHealingCureHPMP.Location = New System.Drawing.Point(180, 0)
        Me.lblStatisticsMagicHealingCureHPMP.Name = "lblStatisticsMagicHealingCureHPMP"
        Me.lblStatisticsMagicHealingCureHPMP.Size = New System.Drawing.Size(54, 20)
        Me.lblStatisticsMagicHealingCureHPMP.TabIndex = 23
        Me.lblStatisticsMagicHealingCureHPMP.Text = "HP/MP"
        Me.lblStatisticsMagicHealingCureHPMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsMagicHealingVITTotal
        '
        Me.lblStatisticsMagicHealingVITTotal.AutoSize = True
        Me.lblStatisticsMagicHealingVITTotal.Location = New System.Drawing.Point(289, 89)
        Me.lblStatisticsMagicHealingVITTotal.Name = "lblStatisticsMagicHealingVITTotal"
        Me.lblStatisticsMagicHealingVITTotal.Size = New System.Drawing.Size(13, 13)
        Me.lblStatisticsMagicHealingVITTotal.TabIndex = 20
        Me.lblStatisticsMagicHealingVITTotal.Text = "0"
        '
        'lblStatisticsMagicHealingHealingSkillTotal
        '
        Me.lblStatisticsMagicHealingHealingSkillTotal.AutoSize = True
        Me.lblStatisticsMagicHealingHealingSkillTotal.Location = New System.Drawing.Point(289, 35)
        Me.lblStatisticsMagicHealingHealingSkillTotal.Name = "lblStatisticsMagicHealingHealingSkillTotal"
        Me.lblStatisticsMagicHealingHealingSkillTotal.Size = New System.Drawing.Size(13, 13)
        Me.lblStatisticsMagicHealingHealingSkillTotal.TabIndex = 20
        Me.lblStatisticsMagicHealingHealingSkillTotal.Text = "0"
        '
        'lblStatisticsMagicHealingMNDTotal
        '
        Me.lblStatisticsMagicHealingMNDTotal.AutoSize = True
        Me.lblStatisticsMagicHealingMNDTotal.Location = New System.Drawing.Point(289, 62)
        Me.lblStatisticsMagicHealingMNDTotal.Name = "lblStatisticsMagicHealingMNDTotal"
        Me.lblStatisticsMagicHealingMNDTotal.Size = New System.Drawing.Size(13, 13)
        Me.lblStatisticsMagicHealingMNDTotal.TabIndex = 20
        Me.lblStatisticsMagicHealingMNDTotal.Text = "0"
        '
        'txtStatisticsMagicHealingCurePotencyIITotal
        '
        Me.txtStatisticsMagicHealingCurePotencyIITotal.Location = New System.Drawing.Point(175, 113)
        Me.txtStatisticsMagicHealingCurePotencyIITotal.Name = "txtStatisticsMagicHealingCurePotencyIITotal"
        Me.txtStatisticsMagicHealingCurePotencyIITotal.ReadOnly = True
        Me.txtStatisticsMagicHealingCurePotencyIITotal.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingCurePotencyIITotal.TabIndex = 3
        Me.txtStatisticsMagicHealingCurePotencyIITotal.TabStop = False
        Me.txtStatisticsMagicHealingCurePotencyIITotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyTotal
        '
        Me.txtStatisticsMagicHealingCurePotencyTotal.Location = New System.Drawing.Point(99, 113)
        Me.txtStatisticsMagicHealingCurePotencyTotal.Name = "txtStatisticsMagicHealingCurePotencyTotal"
        Me.txtStatisticsMagicHealingCurePotencyTotal.ReadOnly = True
        Me.txtStatisticsMagicHealingCurePotencyTotal.Size = New System.Drawing.Size(70, 21)
        Me.txtStatisticsMagicHealingCurePotencyTotal.TabIndex = 3
        Me.txtStatisticsMagicHealingCurePotencyTotal.TabStop = False
        Me.txtStatisticsMagicHealingCurePotencyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIFeet)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIRing2)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIEar2)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIAmmo)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIILegs)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIRing1)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIEar1)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIRange)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIBack)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIWaist)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIBody)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIHands)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIHead)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIINeck)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIISub)
        Me.GroupBox5.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIIMain)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 289)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(134, 143)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Cure Potency II+"
        '
        'txtStatisticsMagicHealingCurePotencyIIFeet
        '
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.Location = New System.Drawing.Point(102, 116)
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.Name = "txtStatisticsMagicHealingCurePotencyIIFeet"
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.TabIndex = 15
        Me.txtStatisticsMagicHealingCurePotencyIIFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIRing2
        '
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.Location = New System.Drawing.Point(102, 90)
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.Name = "txtStatisticsMagicHealingCurePotencyIIRing2"
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.TabIndex = 11
        Me.txtStatisticsMagicHealingCurePotencyIIRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIEar2
        '
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.Location = New System.Drawing.Point(102, 64)
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.Name = "txtStatisticsMagicHealingCurePotencyIIEar2"
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.TabIndex = 7
        Me.txtStatisticsMagicHealingCurePotencyIIEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIAmmo
        '
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.Location = New System.Drawing.Point(102, 38)
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.Name = "txtStatisticsMagicHealingCurePotencyIIAmmo"
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.TabIndex = 3
        Me.txtStatisticsMagicHealingCurePotencyIIAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIILegs
        '
        Me.txtStatisticsMagicHealingCurePotencyIILegs.Location = New System.Drawing.Point(70, 116)
        Me.txtStatisticsMagicHealingCurePotencyIILegs.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIILegs.Name = "txtStatisticsMagicHealingCurePotencyIILegs"
        Me.txtStatisticsMagicHealingCurePotencyIILegs.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIILegs.TabIndex = 14
        Me.txtStatisticsMagicHealingCurePotencyIILegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIRing1
        '
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.Location = New System.Drawing.Point(70, 90)
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.Name = "txtStatisticsMagicHealingCurePotencyIIRing1"
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.TabIndex = 10
        Me.txtStatisticsMagicHealingCurePotencyIIRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingCurePotencyIIEar1
        '
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.Location = New System.Drawing.Point(70, 64)
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.MaxLength = 2
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.Name = "txtStatisticsMagicHealingCurePotencyIIEar1"
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.TabIndex = 6
        Me.txtStatisticsMagicHealingCurePotencyIIEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub
End Class
