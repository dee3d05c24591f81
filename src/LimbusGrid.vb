Imports Microsoft.VisualBasic.ControlChars

Partial Public Class LimbusGrid
    Inherits System.Windows.Forms.UserControl


#Region "Designer"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LimbusGrid))
        '
        'Label414
        '
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label410.Location = New System.Drawing.Point(20, 48)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(69, 31)
        Me.Label410.TabIndex = 8
        Me.Label410.Text = "Second Floor"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label408.Location = New System.Drawing.Point(34, 17)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(55, 31)
        Me.Label408.TabIndex = 8
        Me.Label408.Text = "First Floor"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label436.Location = New System.Drawing.Point(378, 172)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(278, 31)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "3 Designator (SMN), 3 Abductor (THF), Charmer (BLM), Skulker (NIN)"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label417.Location = New System.Drawing.Point(95, 79)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(277, 31)
        Me.Label417.TabIndex = 15
        Me.Label417.Text = "BLM  MNK  RNG  THF  WAR  WHM"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label429.Location = New System.Drawing.Point(378, 141)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(278, 31)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "Guard CCXX (WAR), Guard LXXIII (BLM), " & Global.Microsoft.VisualBasic.vbCrLf & "Guard CXLVIII " & _
            "(RNG), Guard CCCXI (PLD)"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label409.Location = New System.Drawing.Point(95, 48)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(277, 31)
        Me.Label409.TabIndex = 15
        Me.Label409.Text = "MNK  RNG  THF"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label421.Location = New System.Drawing.Point(378, 110)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(278, 31)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "4 Kindred Black Mage, Kindred Summoner, " & Global.Microsoft.VisualBasic.vbCrLf & "Kindred Warrior, K" & _
            "indred Dark Knight"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label403.Location = New System.Drawing.Point(95, 17)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(277, 31)
        Me.Label403.TabIndex = 15
        Me.Label403.Text = "DRG  MNK  NIN  THF  WHM"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label413.Location = New System.Drawing.Point(378, 79)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(278, 31)
        Me.Label413.TabIndex = 0
        Me.Label413.Text = "2 Telchines Monk, Telchines White Mage, " & Global.Microsoft.VisualBasic.vbCrLf & "Telchines Dragoon" & _
            ", Telchines Bard"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label390.Location = New System.Drawing.Point(378, 17)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(278, 31)
        Me.Label390.TabIndex = 0
        Me.Label390.Text = "4 Moblin Dustman (RDM), 2 Goblin Slaughterman (WAR)"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label407.Location = New System.Drawing.Point(378, 48)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(278, 31)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "Kari (MNK), Beli (RNG), Thrym (WAR), Skadi (BST)"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox270
        '
        Me.GroupBox270.Controls.Add(Me.Label749)
        Me.GroupBox270.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox270.Name = "GroupBox270"
        Me.GroupBox270.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox270.TabIndex = 4
        Me.GroupBox270.TabStop = False
        Me.GroupBox270.Text = "Special Information"
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(6, 17)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(803, 126)
        Me.Label749.TabIndex = 0
        Me.Label749.Text = resources.GetString("Label749.Text")
        '
        'GroupBox229
        '
        Me.GroupBox229.Controls.Add(Me.TableLayoutPanel50)
        Me.GroupBox229.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox229.Name = "GroupBox229"
        Me.GroupBox229.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox229.TabIndex = 3
        Me.GroupBox229.TabStop = False
        Me.GroupBox229.Text = "Reward"
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.ColumnCount = 2
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel50.Controls.Add(Me.Label263, 1, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.Label271, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label267, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.Label274, 1, 0)
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 2
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel50.TabIndex = 13
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(63, 93)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(85, 32)
        Me.Label263.TabIndex = 5
        Me.Label263.Text = "Ivory"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label271.Location = New System.Drawing.Point(8, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(49, 93)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "Material:"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label267.Location = New System.Drawing.Point(25, 93)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(32, 32)
        Me.Label267.TabIndex = 2
        Me.Label267.Text = "Chip:"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label274.Location = New System.Drawing.Point(63, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(85, 93)
        Me.Label274.TabIndex = 6
        Me.Label274.Text = "BLM  DRG  MNK  NIN  PLD  RNG  SMN  THF  WAR  WHM"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox230
        '
        Me.GroupBox230.Controls.Add(Me.TableLayoutPanel49)
        Me.GroupBox230.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox230.Name = "GroupBox230"
        Me.GroupBox230.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox230.TabIndex = 2
        Me.GroupBox230.TabStop = False
        Me.GroupBox230.Text = "Entry"
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.ColumnCount = 2
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.Label280, 1, 2)
        Me.TableLayoutPanel49.Controls.Add(Me.Label285, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label281, 1, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.Label284, 0, 1)
        Me.TableLayoutPanel49.Controls.Add(Me.Label282, 1, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label283, 0, 2)
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 3
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel49.TabIndex = 12
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label280.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label280.Location = New System.Drawing.Point(63, 50)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(85, 25)
        Me.Label280.TabIndex = 5
        Me.Label280.Text = "None"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label285.Location = New System.Drawing.Point(23, 0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(34, 25)
        Me.Label285.TabIndex = 0
        Me.Label285.Text = "Crag:"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label281.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(63, 25)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(85, 25)
        Me.Label281.TabIndex = 4
        Me.Label281.Text = "White"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label284.Location = New System.Drawing.Point(23, 25)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(34, 25)
        Me.Label284.TabIndex = 1
        Me.Label284.Text = "Card:"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label282.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label282.Location = New System.Drawing.Point(63, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(85, 25)
        Me.Label282.TabIndex = 3
        Me.Label282.Text = "Holla"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label283.Location = New System.Drawing.Point(25, 50)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(32, 25)
        Me.Label283.TabIndex = 2
        Me.Label283.Text = "Chip:"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabTemenosEastern
        '
        Me.tabTemenosEastern.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosEastern.Controls.Add(Me.GroupBox243)
        Me.tabTemenosEastern.Controls.Add(Me.GroupBox285)
        Me.tabTemenosEastern.Controls.Add(Me.GroupBox231)
        Me.tabTemenosEastern.Controls.Add(Me.GroupBox232)
        Me.tabTemenosEastern.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosEastern.Name = "tabTemenosEastern"
        Me.tabTemenosEastern.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosEastern.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosEastern.TabIndex = 2
        Me.tabTemenosEastern.Text = "Eastern"
        '
        'GroupBox243
        '
        Me.GroupBox243.Controls.Add(Me.TableLayoutPanel54)
        Me.GroupBox243.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox243.Name = "GroupBox243"
        Me.GroupBox243.Size = New System.Drawing.Size(671, 263)
        Me.GroupBox243.TabIndex = 7
        Me.GroupBox243.TabStop = False
        Me.GroupBox243.Text = "Floor Information"
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.ColumnCount = 3
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.Label517, 2, 7)
        Me.TableLayoutPanel54.Controls.Add(Me.Label520, 1, 7)
        Me.TableLayoutPanel54.Controls.Add(Me.Label508, 2, 6)
        Me.TableLayoutPanel54.Controls.Add(Me.Label511, 1, 6)
        Me.TableLayoutPanel54.Controls.Add(Me.Label499, 2, 5)
        Me.TableLayoutPanel54.Controls.Add(Me.Label501, 1, 5)
        Me.TableLayoutPanel54.Controls.Add(Me.Label490, 2, 4)
        Me.TableLayoutPanel54.Controls.Add(Me.Label492, 1, 4)
        Me.TableLayoutPanel54.Controls.Add(Me.Label480, 2, 3)
        Me.TableLayoutPanel54.Controls.Add(Me.Label483, 1, 3)
        Me.TableLayoutPanel54.Controls.Add(Me.Label473, 2, 2)
        Me.TableLayoutPanel54.Controls.Add(Me.Label474, 1, 2)
        Me.TableLayoutPanel54.Controls.Add(Me.Label464, 2, 1)
        Me.TableLayoutPanel54.Controls.Add(Me.Label466, 1, 1)
        Me.TableLayoutPanel54.Controls.Add(Me.Label455, 2, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label456, 1, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label457, 0, 7)
        Me.TableLayoutPanel54.Controls.Add(Me.Label459, 0, 6)
        Me.TableLayoutPanel54.Controls.Add(Me.Label460, 0, 5)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1403, 0, 4)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1457, 0, 3)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1458, 0, 2)
        Me.TableLayoutPanel54.Controls.Add(Me.Label1459, 0, 1)
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 8
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.333276!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(659, 237)
        Me.TableLayoutPanel54.TabIndex = 15
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label517.Location = New System.Drawing.Point(378, 203)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(278, 34)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "2 Dark Elemental"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label520.Location = New System.Drawing.Point(95, 203)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(277, 34)
        Me.Label520.TabIndex = 15
        Me.Label520.Text = "BLM  BST  DRK  PLD  RNG"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label508.Location = New System.Drawing.Point(378, 172)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(278, 31)
        Me.Label508.TabIndex = 0
        Me.Label508.Text = "4 Water Elemental"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label511.Location = New System.Drawing.Point(95, 172)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(277, 31)
        Me.Label511.TabIndex = 15
        Me.Label511.Text = "BLM  BRD  BST  DRG  PLD  RNG  THF"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label499.Location = New System.Drawing.Point(378, 141)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(278, 31)
        Me.Label499.TabIndex = 0
        Me.Label499.Text = "4 Thunder Elemental"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label501.Location = New System.Drawing.Point(95, 141)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(277, 31)
        Me.Label501.TabIndex = 15
        Me.Label501.Text = "BST  DRK  PLD  RDM  THF"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label490.Location = New System.Drawing.Point(378, 110)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(278, 31)
        Me.Label490.TabIndex = 0
        Me.Label490.Text = "4 Earth Elemental"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label492.Location = New System.Drawing.Point(95, 110)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(277, 31)
        Me.Label492.TabIndex = 15
        Me.Label492.Text = "DRG  DRK  RNG  THF"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label480.Location = New System.Drawing.Point(378, 79)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(278, 31)
        Me.Label480.TabIndex = 0
        Me.Label480.Text = "4 Air Elemental"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label483.Location = New System.Drawing.Point(95, 79)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(277, 31)
        Me.Label483.TabIndex = 15
        Me.Label483.Text = "DRK  PLD  RNG  SAM"
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label473.Location = New System.Drawing.Point(378, 48)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(278, 31)
        Me.Label473.TabIndex = 0
        Me.Label473.Text = "4 Ice Elemental"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label474.Location = New System.Drawing.Point(95, 48)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(277, 31)
        Me.Label474.TabIndex = 15
        Me.Label474.Text = "BLM  DRG  PLD  RDM  RNG  SAM  SMN"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label464.Location = New System.Drawing.Point(378, 17)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(278, 31)
        Me.Label464.TabIndex = 0
        Me.Label464.Text = "4 Fire Elemental"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label466.Location = New System.Drawing.Point(95, 17)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(277, 31)
        Me.Label466.TabIndex = 15
        Me.Label466.Text = "BLM  BST  DRK  RNG"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label455.Location = New System.Drawing.Point(378, 0)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(278, 17)
        Me.Label455.TabIndex = 8
        Me.Label455.Text = "Enemies"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label456.Location = New System.Drawing.Point(95, 0)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(277, 17)
        Me.Label456.TabIndex = 8
        Me.Label456.Text = "Artifact +1"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label457.Location = New System.Drawing.Point(15, 203)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(74, 34)
        Me.Label457.TabIndex = 8
        Me.Label457.Text = "Seventh Floor"
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label459.Location = New System.Drawing.Point(31, 172)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(58, 31)
        Me.Label459.TabIndex = 8
        Me.Label459.Text = "Sixth Floor"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label460.Location = New System.Drawing.Point(33, 141)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(56, 31)
        Me.Label460.TabIndex = 8
        Me.Label460.Text = "Fifth Floor"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1403
        '
        Me.Label1403.AutoSize = True
        Me.Label1403.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1403.Location = New System.Drawing.Point(23, 110)
        Me.Label1403.Name = "Label1403"
        Me.Label1403.Size = New System.Drawing.Size(66, 31)
        Me.Label1403.TabIndex = 8
        Me.Label1403.Text = "Fourth Floor"
        Me.Label1403.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1457
        '
        Me.Label1457.AutoSize = True
        Me.Label1457.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1457.Location = New System.Drawing.Point(31, 79)
        Me.Label1457.Name = "Label1457"
        Me.Label1457.Size = New System.Drawing.Size(58, 31)
        Me.Label1457.TabIndex = 8
        Me.Label1457.Text = "Third Floor"
        Me.Label1457.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1458
        '
        Me.Label1458.AutoSize = True
        Me.Label1458.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1458.Location = New System.Drawing.Point(20, 48)
        Me.Label1458.Name = "Label1458"
        Me.Label1458.Size = New System.Drawing.Size(69, 31)
        Me.Label1458.TabIndex = 8
        Me.Label1458.Text = "Second Floor"
        Me.Label1458.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1459
        '
        Me.Label1459.AutoSize = True
        Me.Label1459.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1459.Location = New System.Drawing.Point(34, 17)
        Me.Label1459.Name = "Label1459"
        Me.Label1459.Size = New System.Drawing.Size(55, 31)
        Me.Label1459.TabIndex = 8
        Me.Label1459.Text = "First Floor"
        Me.Label1459.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox285
        '
        Me.GroupBox285.Controls.Add(Me.Label523)
        Me.GroupBox285.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox285.Name = "GroupBox285"
        Me.GroupBox285.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox285.TabIndex = 6
        Me.GroupBox285.TabStop = False
        Me.GroupBox285.Text = "Special Information"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(6, 17)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(621, 28)
        Me.Label523.TabIndex = 0
        Me.Label523.Text = "Elemental sets drop all three types of chests.  There are two Treasure type chest" & _
            "s and one contains an Avatar." & Global.Microsoft.VisualBasic.vbCrLf & "If the Avatar spawns, kill it and open another available chest."
        '
        'GroupBox231
        '
        Me.GroupBox231.Controls.Add(Me.TableLayoutPanel53)
        Me.GroupBox231.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox231.Name = "GroupBox231"
        Me.GroupBox231.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox231.TabIndex = 3
        Me.GroupBox231.TabStop = False
        Me.GroupBox231.Text = "Reward"
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.ColumnCount = 2
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.Label287, 1, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.Label291, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.Label289, 0, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.Label293, 1, 0)
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 2
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel53.TabIndex = 13
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Crimson
        Me.Label287.Location = New System.Drawing.Point(63, 93)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(85, 32)
        Me.Label287.TabIndex = 5
        Me.Label287.Text = "Scarlet"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label291.Location = New System.Drawing.Point(8, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(49, 93)
        Me.Label291.TabIndex = 0
        Me.Label291.Text = "Material:"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label289.Location = New System.Drawing.Point(25, 93)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(32, 32)
        Me.Label289.TabIndex = 2
        Me.Label289.Text = "Chip:"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label293.Location = New System.Drawing.Point(63, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(85, 93)
        Me.Label293.TabIndex = 6
        Me.Label293.Text = "BLM  BRD  BST  DRG  DRK  PLD  RDM  RNG  SAM  THF"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox232
        '
        Me.GroupBox232.Controls.Add(Me.TableLayoutPanel52)
        Me.GroupBox232.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox232.Name = "GroupBox232"
        Me.GroupBox232.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox232.TabIndex = 2
        Me.GroupBox232.TabStop = False
        Me.GroupBox232.Text = "Entry"
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.ColumnCount = 2
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.Label299, 1, 2)
        Me.TableLayoutPanel52.Controls.Add(Me.Label304, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label300, 1, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label303, 0, 1)
        Me.TableLayoutPanel52.Controls.Add(Me.Label301, 1, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label302, 0, 2)
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 3
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel52.TabIndex = 12
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label299.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label299.Location = New System.Drawing.Point(63, 50)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(85, 25)
        Me.Label299.TabIndex = 5
        Me.Label299.Text = "None"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label304.Location = New System.Drawing.Point(23, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(34, 25)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "Crag:"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label300.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(63, 25)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(85, 25)
        Me.Label300.TabIndex = 4
        Me.Label300.Text = "White"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label303.Location = New System.Drawing.Point(23, 25)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(34, 25)
        Me.Label303.TabIndex = 1
        Me.Label303.Text = "Card:"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label301.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label301.Location = New System.Drawing.Point(63, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(85, 25)
        Me.Label301.TabIndex = 3
        Me.Label301.Text = "Holla"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label302.Location = New System.Drawing.Point(25, 50)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(32, 25)
        Me.Label302.TabIndex = 2
        Me.Label302.Text = "Chip:"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabTemenosCentral1
        '
        Me.tabTemenosCentral1.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosCentral1.Controls.Add(Me.GroupBox244)
        Me.tabTemenosCentral1.Controls.Add(Me.GroupBox286)
        Me.tabTemenosCentral1.Controls.Add(Me.GroupBox233)
        Me.tabTemenosCentral1.Controls.Add(Me.GroupBox234)
        Me.tabTemenosCentral1.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosCentral1.Name = "tabTemenosCentral1"
        Me.tabTemenosCentral1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosCentral1.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosCentral1.TabIndex = 3
        Me.tabTemenosCentral1.Text = "Central 1st Floor"
        '
        'GroupBox244
        '
        Me.GroupBox244.Controls.Add(Me.GroupBox290)
        Me.GroupBox244.Controls.Add(Me.GroupBox288)
        Me.GroupBox244.Controls.Add(Me.GroupBox289)
        Me.GroupBox244.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox244.Name = "GroupBox244"
        Me.GroupBox244.Size = New System.Drawing.Size(671, 263)
        Me.GroupBox244.TabIndex = 6
        Me.GroupBox244.TabStop = False
        Me.GroupBox244.Text = "Enemies"
        '
        'GroupBox290
        '
        Me.GroupBox290.Controls.Add(Me.TableLayoutPanel59)
        Me.GroupBox290.Location = New System.Drawing.Point(448, 20)
        Me.GroupBox290.Name = "GroupBox290"
        Me.GroupBox290.Size = New System.Drawing.Size(215, 132)
        Me.GroupBox290.TabIndex = 2
        Me.GroupBox290.TabStop = False
        Me.GroupBox290.Text = "Pair 3"
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.ColumnCount = 1
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.Controls.Add(Me.Label488, 0, 1)
        Me.TableLayoutPanel59.Controls.Add(Me.Label487, 0, 0)
        Me.TableLayoutPanel59.Location = New System.Drawing.Point(6, 29)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        Me.TableLayoutPanel59.RowCount = 2
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel59.Size = New System.Drawing.Size(203, 75)
        Me.TableLayoutPanel59.TabIndex = 13
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label488.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.Location = New System.Drawing.Point(3, 37)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(104, 38)
        Me.Label488.TabIndex = 5
        Me.Label488.Text = "Enhanced Dragon"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label487.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(3, 0)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(109, 37)
        Me.Label487.TabIndex = 4
        Me.Label487.Text = "Enhanced Ahriman"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox288
        '
        Me.GroupBox288.Controls.Add(Me.TableLayoutPanel57)
        Me.GroupBox288.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox288.Name = "GroupBox288"
        Me.GroupBox288.Size = New System.Drawing.Size(215, 132)
        Me.GroupBox288.TabIndex = 0
        Me.GroupBox288.TabStop = False
        Me.GroupBox288.Text = "Pair 1"
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.ColumnCount = 1
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel57.Controls.Add(Me.Label479, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label478, 0, 1)
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(6, 29)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 2
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(203, 75)
        Me.TableLayoutPanel57.TabIndex = 13
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label479.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.Location = New System.Drawing.Point(3, 0)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(69, 37)
        Me.Label479.TabIndex = 2
        Me.Label479.Text = "Airi (Ghost)"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label478.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(3, 37)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(169, 38)
        Me.Label478.TabIndex = 3
        Me.Label478.Text = "Temenos Cleaner (Magic Pot)"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox289
        '
        Me.GroupBox289.Controls.Add(Me.TableLayoutPanel58)
        Me.GroupBox289.Location = New System.Drawing.Point(227, 20)
        Me.GroupBox289.Name = "GroupBox289"
        Me.GroupBox289.Size = New System.Drawing.Size(215, 132)
        Me.GroupBox289.TabIndex = 1
        Me.GroupBox289.TabStop = False
        Me.GroupBox289.Text = "Pair 2"
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.ColumnCount = 1
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.Controls.Add(Me.Label482, 0, 1)
        Me.TableLayoutPanel58.Controls.Add(Me.Label481, 0, 0)
        Me.TableLayoutPanel58.Location = New System.Drawing.Point(6, 29)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        Me.TableLayoutPanel58.RowCount = 2
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel58.Size = New System.Drawing.Size(203, 75)
        Me.TableLayoutPanel58.TabIndex = 13
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label482.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.Location = New System.Drawing.Point(3, 37)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(146, 38)
        Me.Label482.TabIndex = 5
        Me.Label482.Text = "Temenos Weapon (RDM)"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label481.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.Location = New System.Drawing.Point(3, 0)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(118, 37)
        Me.Label481.TabIndex = 4
        Me.Label481.Text = "Iruci (BLM Skeleton)"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox286
        '
        Me.GroupBox286.Controls.Add(Me.Label477)
        Me.GroupBox286.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox286.Name = "GroupBox286"
        Me.GroupBox286.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox286.TabIndex = 5
        Me.GroupBox286.TabStop = False
        Me.GroupBox286.Text = "Special Information"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(6, 17)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(623, 14)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = "Monsters are paired together and are strengthened after the other is defeated.  On" & _
            "e Treausre type chest only."
        '
        'GroupBox233
        '
        Me.GroupBox233.Controls.Add(Me.TableLayoutPanel56)
        Me.GroupBox233.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox233.Name = "GroupBox233"
        Me.GroupBox233.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox233.TabIndex = 3
        Me.GroupBox233.TabStop = False
        Me.GroupBox233.Text = "Reward"
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.ColumnCount = 2
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel56.Controls.Add(Me.Label306, 1, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label310, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label308, 0, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label312, 1, 0)
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 2
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel56.TabIndex = 13
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label306.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Orchid
        Me.Label306.Location = New System.Drawing.Point(63, 93)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(85, 32)
        Me.Label306.TabIndex = 5
        Me.Label306.Text = "Orchid"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label310.Location = New System.Drawing.Point(8, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(49, 93)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "Material:"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label308.Location = New System.Drawing.Point(25, 93)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(32, 32)
        Me.Label308.TabIndex = 2
        Me.Label308.Text = "Chip:"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label312.Location = New System.Drawing.Point(63, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(85, 93)
        Me.Label312.TabIndex = 6
        Me.Label312.Text = "BRD  RDM  SAM  SMN  WAR"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox234
        '
        Me.GroupBox234.Controls.Add(Me.TableLayoutPanel55)
        Me.GroupBox234.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox234.Name = "GroupBox234"
        Me.GroupBox234.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox234.TabIndex = 2
        Me.GroupBox234.TabStop = False
        Me.GroupBox234.Text = "Entry"
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.ColumnCount = 2
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.Label318, 1, 2)
        Me.TableLayoutPanel55.Controls.Add(Me.Label323, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.Label319, 1, 1)
        Me.TableLayoutPanel55.Controls.Add(Me.Label322, 0, 1)
        Me.TableLayoutPanel55.Controls.Add(Me.Label321, 0, 2)
        Me.TableLayoutPanel55.Controls.Add(Me.Label320, 1, 0)
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 3
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel55.TabIndex = 12
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label318.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label318.Location = New System.Drawing.Point(63, 50)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(85, 25)
        Me.Label318.TabIndex = 5
        Me.Label318.Text = "Emerald"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label323.Location = New System.Drawing.Point(23, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(34, 25)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "Crag:"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label319.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(63, 25)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(85, 25)
        Me.Label319.TabIndex = 4
        Me.Label319.Text = "White"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label322.Location = New System.Drawing.Point(23, 25)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(34, 25)
        Me.Label322.TabIndex = 1
        Me.Label322.Text = "Card:"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label321.Location = New System.Drawing.Point(25, 50)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(32, 25)
        Me.Label321.TabIndex = 2
        Me.Label321.Text = "Chip:"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label320.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label320.Location = New System.Drawing.Point(63, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(85, 25)
        Me.Label320.TabIndex = 3
        Me.Label320.Text = "Holla"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTemenosCentral2
        '
        Me.tabTemenosCentral2.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosCentral2.Controls.Add(Me.GroupBox291)
        Me.tabTemenosCentral2.Controls.Add(Me.GroupBox235)
        Me.tabTemenosCentral2.Controls.Add(Me.GroupBox236)
        Me.tabTemenosCentral2.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosCentral2.Name = "tabTemenosCentral2"
        Me.tabTemenosCentral2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosCentral2.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosCentral2.TabIndex = 4
        Me.tabTemenosCentral2.Text = "Central 2nd Floor"
        '
        'GroupBox291
        '
        Me.GroupBox291.Controls.Add(Me.Label489)
        Me.GroupBox291.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox291.Name = "GroupBox291"
        Me.GroupBox291.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox291.TabIndex = 6
        Me.GroupBox291.TabStop = False
        Me.GroupBox291.Text = "Special Information"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.Location = New System.Drawing.Point(6, 17)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(714, 42)
        Me.Label489.TabIndex = 0
        Me.Label489.Text = resources.GetString("Label489.Text")
        '
        'GroupBox235
        '
        Me.GroupBox235.Controls.Add(Me.TableLayoutPanel61)
        Me.GroupBox235.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox235.Name = "GroupBox235"
        Me.GroupBox235.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox235.TabIndex = 3
        Me.GroupBox235.TabStop = False
        Me.GroupBox235.Text = "Reward"
        '
        'TableLayoutPanel61
        '
        Me.TableLayoutPanel61.ColumnCount = 2
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.Label325, 1, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.Label329, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label331, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label327, 0, 1)
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 2
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel61.TabIndex = 13
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label325.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label325.Location = New System.Drawing.Point(63, 93)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(85, 32)
        Me.Label325.TabIndex = 5
        Me.Label325.Text = "Cerulean"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label329.Location = New System.Drawing.Point(8, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(49, 93)
        Me.Label329.TabIndex = 0
        Me.Label329.Text = "Material:"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label331.Location = New System.Drawing.Point(63, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(85, 93)
        Me.Label331.TabIndex = 6
        Me.Label331.Text = "BLM  BST  DRK  PLD  RNG"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label327.Location = New System.Drawing.Point(25, 93)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(32, 32)
        Me.Label327.TabIndex = 2
        Me.Label327.Text = "Chip:"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox236
        '
        Me.GroupBox236.Controls.Add(Me.TableLayoutPanel60)
        Me.GroupBox236.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox236.Name = "GroupBox236"
        Me.GroupBox236.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox236.TabIndex = 2
        Me.GroupBox236.TabStop = False
        Me.GroupBox236.Text = "Entry"
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.ColumnCount = 2
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel60.Controls.Add(Me.Label337, 1, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.Label342, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.Label338, 1, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.Label341, 0, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.Label340, 0, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.Label339, 1, 0)
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(6, 20)

    End Sub


#End Region

End Class
