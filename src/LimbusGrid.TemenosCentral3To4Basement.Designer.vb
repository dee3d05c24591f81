Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        Me.TableLayoutPanel60.RowCount = 3
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel60.TabIndex = 12
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label337.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Crimson
        Me.Label337.Location = New System.Drawing.Point(63, 50)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(85, 25)
        Me.Label337.TabIndex = 5
        Me.Label337.Text = "Scarlet"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label342.Location = New System.Drawing.Point(23, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(34, 25)
        Me.Label342.TabIndex = 0
        Me.Label342.Text = "Crag:"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label338.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(63, 25)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(85, 25)
        Me.Label338.TabIndex = 4
        Me.Label338.Text = "White"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label341.Location = New System.Drawing.Point(23, 25)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(34, 25)
        Me.Label341.TabIndex = 1
        Me.Label341.Text = "Card:"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label340.Location = New System.Drawing.Point(25, 50)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(32, 25)
        Me.Label340.TabIndex = 2
        Me.Label340.Text = "Chip:"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label339.Location = New System.Drawing.Point(63, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(85, 25)
        Me.Label339.TabIndex = 3
        Me.Label339.Text = "Holla"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTemenosCentral3
        '
        Me.tabTemenosCentral3.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosCentral3.Controls.Add(Me.GroupBox293)
        Me.tabTemenosCentral3.Controls.Add(Me.GroupBox292)
        Me.tabTemenosCentral3.Controls.Add(Me.GroupBox237)
        Me.tabTemenosCentral3.Controls.Add(Me.GroupBox238)
        Me.tabTemenosCentral3.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosCentral3.Name = "tabTemenosCentral3"
        Me.tabTemenosCentral3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosCentral3.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosCentral3.TabIndex = 5
        Me.tabTemenosCentral3.Text = "Central 3rd Floor"
        '
        'GroupBox293
        '
        Me.GroupBox293.Controls.Add(Me.GroupBox294)
        Me.GroupBox293.Controls.Add(Me.GroupBox295)
        Me.GroupBox293.Controls.Add(Me.GroupBox296)
        Me.GroupBox293.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox293.Name = "GroupBox293"
        Me.GroupBox293.Size = New System.Drawing.Size(671, 263)
        Me.GroupBox293.TabIndex = 7
        Me.GroupBox293.TabStop = False
        Me.GroupBox293.Text = "Enemies"
        '
        'GroupBox294
        '
        Me.GroupBox294.Controls.Add(Me.TableLayoutPanel66)
        Me.GroupBox294.Location = New System.Drawing.Point(448, 20)
        Me.GroupBox294.Name = "GroupBox294"
        Me.GroupBox294.Size = New System.Drawing.Size(215, 172)
        Me.GroupBox294.TabIndex = 2
        Me.GroupBox294.TabStop = False
        Me.GroupBox294.Text = "Quadav"
        '
        'TableLayoutPanel66
        '
        Me.TableLayoutPanel66.ColumnCount = 1
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.Label533, 0, 6)
        Me.TableLayoutPanel66.Controls.Add(Me.Label496, 0, 5)
        Me.TableLayoutPanel66.Controls.Add(Me.Label535, 0, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.Label534, 0, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.Label536, 0, 4)
        Me.TableLayoutPanel66.Controls.Add(Me.Label497, 0, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.Label532, 0, 3)
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 7
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(203, 143)
        Me.TableLayoutPanel66.TabIndex = 11
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label533.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(3, 120)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(124, 23)
        Me.Label533.TabIndex = 11
        Me.Label533.Text = "Wootz Quadav (DRK)"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label496.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(3, 100)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(144, 20)
        Me.Label496.TabIndex = 14
        Me.Label496.Text = "Whitegold Quadav (THF)"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label535.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label535.Location = New System.Drawing.Point(3, 0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(154, 20)
        Me.Label535.TabIndex = 9
        Me.Label535.Text = "Orichalcum Quadav (WHM)"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label534.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.Location = New System.Drawing.Point(3, 40)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(140, 20)
        Me.Label534.TabIndex = 12
        Me.Label534.Text = "Lightsteel Quadav (PLD)"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label536.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(3, 80)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(161, 20)
        Me.Label536.TabIndex = 10
        Me.Label536.Text = "Star Sapphire Quadav (BLM)"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label497.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(3, 20)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(120, 20)
        Me.Label497.TabIndex = 15
        Me.Label497.Text = "Fossil Quadav (WAR)"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label532.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(3, 60)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(143, 20)
        Me.Label532.TabIndex = 13
        Me.Label532.Text = "Star Ruby Quadav (RDM)"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox295
        '
        Me.GroupBox295.Controls.Add(Me.TableLayoutPanel65)
        Me.GroupBox295.Location = New System.Drawing.Point(227, 20)
        Me.GroupBox295.Name = "GroupBox295"
        Me.GroupBox295.Size = New System.Drawing.Size(215, 172)
        Me.GroupBox295.TabIndex = 1
        Me.GroupBox295.TabStop = False
        Me.GroupBox295.Text = "Yagudo"
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.ColumnCount = 1
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.Controls.Add(Me.Label527, 0, 6)
        Me.TableLayoutPanel65.Controls.Add(Me.Label505, 0, 5)
        Me.TableLayoutPanel65.Controls.Add(Me.Label498, 0, 3)
        Me.TableLayoutPanel65.Controls.Add(Me.Label531, 0, 4)
        Me.TableLayoutPanel65.Controls.Add(Me.Label530, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.Label529, 0, 2)
        Me.TableLayoutPanel65.Controls.Add(Me.Label528, 0, 1)
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 7
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(203, 143)
        Me.TableLayoutPanel65.TabIndex = 11
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label527.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(3, 120)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(137, 23)
        Me.Label527.TabIndex = 13
        Me.Label527.Text = "Yagudo Prelatess (BLM)"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label505.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(3, 100)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(174, 20)
        Me.Label505.TabIndex = 15
        Me.Label505.Text = "Yagudo Knight Templar (SAM)"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label498.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(3, 60)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(141, 20)
        Me.Label498.TabIndex = 14
        Me.Label498.Text = "Yagudo Eradicator (NIN)"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label531.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(3, 80)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(160, 20)
        Me.Label531.TabIndex = 10
        Me.Label531.Text = "Yagudo Kapellmeister (BRD)"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label530.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label530.Location = New System.Drawing.Point(3, 0)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(166, 20)
        Me.Label530.TabIndex = 9
        Me.Label530.Text = "Pee Qoho the Python (SMN)"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label529.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(3, 40)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(150, 20)
        Me.Label529.TabIndex = 12
        Me.Label529.Text = "Yagudo Disciplinant (MNK)"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label528.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(3, 20)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(151, 20)
        Me.Label528.TabIndex = 11
        Me.Label528.Text = "Yagudo Archpriest (WHM)"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox296
        '
        Me.GroupBox296.Controls.Add(Me.TableLayoutPanel64)
        Me.GroupBox296.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox296.Name = "GroupBox296"
        Me.GroupBox296.Size = New System.Drawing.Size(215, 172)
        Me.GroupBox296.TabIndex = 0
        Me.GroupBox296.TabStop = False
        Me.GroupBox296.Text = "Orc"
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.ColumnCount = 1
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.Label507, 0, 6)
        Me.TableLayoutPanel64.Controls.Add(Me.Label524, 0, 5)
        Me.TableLayoutPanel64.Controls.Add(Me.Label506, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.Label515, 0, 4)
        Me.TableLayoutPanel64.Controls.Add(Me.Label525, 0, 3)
        Me.TableLayoutPanel64.Controls.Add(Me.Label516, 0, 1)
        Me.TableLayoutPanel64.Controls.Add(Me.Label526, 0, 2)
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 7
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(203, 143)
        Me.TableLayoutPanel64.TabIndex = 11
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label507.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(3, 120)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(145, 23)
        Me.Label507.TabIndex = 3
        Me.Label507.Text = "Grognard Predator (RNG)"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label524.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(3, 100)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(169, 20)
        Me.Label524.TabIndex = 7
        Me.Label524.Text = "Grognard Neckchopper (DRK)"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label506.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label506.Location = New System.Drawing.Point(3, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(169, 20)
        Me.Label506.TabIndex = 2
        Me.Label506.Text = "Abyssdweller Jhabdebb (PLD)"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label515.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(3, 80)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(157, 20)
        Me.Label515.TabIndex = 4
        Me.Label515.Text = "Grognard Mesmerizer (BLM)"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label525.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(3, 60)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(138, 20)
        Me.Label525.TabIndex = 8
        Me.Label525.Text = "Grognard Impaler (DRG)"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label516.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(3, 20)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(161, 20)
        Me.Label516.TabIndex = 5
        Me.Label516.Text = "Grognard Footsoldier (WAR)"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label526.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(3, 40)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(144, 20)
        Me.Label526.TabIndex = 6
        Me.Label526.Text = "Grognard Grappler (MNK)"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox292
        '
        Me.GroupBox292.Controls.Add(Me.Label491)
        Me.GroupBox292.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox292.Name = "GroupBox292"
        Me.GroupBox292.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox292.TabIndex = 6
        Me.GroupBox292.TabStop = False
        Me.GroupBox292.Text = "Special Information"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label491.Location = New System.Drawing.Point(6, 17)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(582, 14)
        Me.Label491.TabIndex = 0
        Me.Label491.Text = "Three bosses are weakened by killing normal monsters of the same race.  One Treaus" & _
    "re type chest only."
        '
        'GroupBox237
        '
        Me.GroupBox237.Controls.Add(Me.TableLayoutPanel63)
        Me.GroupBox237.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox237.Name = "GroupBox237"
        Me.GroupBox237.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox237.TabIndex = 3
        Me.GroupBox237.TabStop = False
        Me.GroupBox237.Text = "Reward"
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.ColumnCount = 2
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.Label344, 1, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.Label348, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.Label350, 1, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.Label346, 0, 1)
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 2
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel63.TabIndex = 13
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label344.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Silver
        Me.Label344.Location = New System.Drawing.Point(63, 93)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(85, 32)
        Me.Label344.TabIndex = 5
        Me.Label344.Text = "Silver"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label348.Location = New System.Drawing.Point(8, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(49, 93)
        Me.Label348.TabIndex = 0
        Me.Label348.Text = "Material:"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label350.Location = New System.Drawing.Point(63, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(85, 93)
        Me.Label350.TabIndex = 6
        Me.Label350.Text = "DRG  MNK  NIN  THF  WAR  WHM"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label346.Location = New System.Drawing.Point(25, 93)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(32, 32)
        Me.Label346.TabIndex = 2
        Me.Label346.Text = "Chip:"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox238
        '
        Me.GroupBox238.Controls.Add(Me.TableLayoutPanel62)
        Me.GroupBox238.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox238.Name = "GroupBox238"
        Me.GroupBox238.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox238.TabIndex = 2
        Me.GroupBox238.TabStop = False
        Me.GroupBox238.Text = "Entry"
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.ColumnCount = 2
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.Label356, 1, 2)
        Me.TableLayoutPanel62.Controls.Add(Me.Label361, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.Label357, 1, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.Label360, 0, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.Label359, 0, 2)
        Me.TableLayoutPanel62.Controls.Add(Me.Label358, 1, 0)
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 3
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel62.TabIndex = 12
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label356.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(63, 50)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(85, 25)
        Me.Label356.TabIndex = 5
        Me.Label356.Text = "Ivory"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label361.Location = New System.Drawing.Point(23, 0)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(34, 25)
        Me.Label361.TabIndex = 0
        Me.Label361.Text = "Crag:"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label357.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(63, 25)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(85, 25)
        Me.Label357.TabIndex = 4
        Me.Label357.Text = "White"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label360.Location = New System.Drawing.Point(23, 25)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(34, 25)
        Me.Label360.TabIndex = 1
        Me.Label360.Text = "Card:"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label359.Location = New System.Drawing.Point(25, 50)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(32, 25)
        Me.Label359.TabIndex = 2
        Me.Label359.Text = "Chip:"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label358.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label358.Location = New System.Drawing.Point(63, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(85, 25)
        Me.Label358.TabIndex = 3
        Me.Label358.Text = "Holla"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTemenosCentral4
        '
        Me.tabTemenosCentral4.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosCentral4.Controls.Add(Me.GroupBox297)
        Me.tabTemenosCentral4.Controls.Add(Me.GroupBox240)
        Me.tabTemenosCentral4.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosCentral4.Name = "tabTemenosCentral4"
        Me.tabTemenosCentral4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosCentral4.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosCentral4.TabIndex = 6
        Me.tabTemenosCentral4.Text = "Central 4th Floor"
        '
        'GroupBox297
        '
        Me.GroupBox297.Controls.Add(Me.TableLayoutPanel69)
        Me.GroupBox297.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox297.Name = "GroupBox297"
        Me.GroupBox297.Size = New System.Drawing.Size(840, 266)
        Me.GroupBox297.TabIndex = 4
        Me.GroupBox297.TabStop = False
        Me.GroupBox297.Text = "Reward (WHM/BLM/RDM/SMN/BLU)"
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.ColumnCount = 3
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.Label446, 0, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label451, 0, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.Label452, 0, 2)
        Me.TableLayoutPanel69.Controls.Add(Me.Label453, 0, 3)
        Me.TableLayoutPanel69.Controls.Add(Me.Label454, 0, 4)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1460, 1, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1461, 1, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1462, 1, 2)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1463, 2, 4)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1464, 2, 3)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1465, 2, 2)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1466, 2, 1)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1467, 2, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1468, 1, 4)
        Me.TableLayoutPanel69.Controls.Add(Me.Label1469, 1, 3)
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 5
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(828, 204)
        Me.TableLayoutPanel69.TabIndex = 15
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label446.Location = New System.Drawing.Point(28, 0)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(93, 40)
        Me.Label446.TabIndex = 8
        Me.Label446.Text = "Ultima's Cerebrum"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label451.Location = New System.Drawing.Point(48, 40)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(73, 40)
        Me.Label451.TabIndex = 8
        Me.Label451.Text = "Ultima's Heart"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label452.Location = New System.Drawing.Point(52, 80)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(69, 40)
        Me.Label452.TabIndex = 8
        Me.Label452.Text = "Ultima's Claw"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label453.Location = New System.Drawing.Point(58, 120)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(63, 40)
        Me.Label453.TabIndex = 8
        Me.Label453.Text = "Ultima's Leg"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label454.Location = New System.Drawing.Point(59, 160)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(62, 44)
        Me.Label454.TabIndex = 8
        Me.Label454.Text = "Ultima's Tail"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1460
        '
        Me.Label1460.AutoSize = True
        Me.Label1460.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1460.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1460.Location = New System.Drawing.Point(127, 0)
        Me.Label1460.Name = "Label1460"
        Me.Label1460.Size = New System.Drawing.Size(116, 40)
        Me.Label1460.TabIndex = 8
        Me.Label1460.Text = "Nashira Turban (Head)"
        Me.Label1460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1461
        '
        Me.Label1461.AutoSize = True
        Me.Label1461.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1461.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1461.Location = New System.Drawing.Point(127, 40)
        Me.Label1461.Name = "Label1461"
        Me.Label1461.Size = New System.Drawing.Size(119, 40)
        Me.Label1461.TabIndex = 8
        Me.Label1461.Text = "Nashira Manteel (Body)"
        Me.Label1461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1462
        '
        Me.Label1462.AutoSize = True
        Me.Label1462.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1462.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1462.Location = New System.Drawing.Point(127, 80)
        Me.Label1462.Name = "Label1462"
        Me.Label1462.Size = New System.Drawing.Size(117, 40)
        Me.Label1462.TabIndex = 8
        Me.Label1462.Text = "Nashira Gages (Hands)"
        Me.Label1462.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1463
        '
        Me.Label1463.AutoSize = True
        Me.Label1463.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1463.Location = New System.Drawing.Point(292, 160)
        Me.Label1463.Name = "Label1463"
        Me.Label1463.Size = New System.Drawing.Size(423, 44)
        Me.Label1463.TabIndex = 8
        Me.Label1463.Text = "DEF:13 Magic Accuracy+2 Elemental Magic Skill+5 Summoning Magic Skill+5 Haste+1%"
        Me.Label1463.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1464
        '
        Me.Label1464.AutoSize = True
        Me.Label1464.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1464.Location = New System.Drawing.Point(292, 120)
        Me.Label1464.Name = "Label1464"
        Me.Label1464.Size = New System.Drawing.Size(402, 40)
        Me.Label1464.TabIndex = 8
        Me.Label1464.Text = "DEF:30 Divine Magic Skill+5 Enfeebling Magic Skill+5 Magic Accuracy+3 Haste+2%"
        Me.Label1464.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1465
        '
        Me.Label1465.AutoSize = True
        Me.Label1465.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1465.Location = New System.Drawing.Point(292, 80)
        Me.Label1465.Name = "Label1465"
        Me.Label1465.Size = New System.Drawing.Size(370, 40)
        Me.Label1465.TabIndex = 8
        Me.Label1465.Text = "DEF:18 Magic Accuracy+3 Enmity-4 Avatar Perpetuation Cost-1 Haste+1%"
        Me.Label1465.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1466
        '
        Me.Label1466.AutoSize = True
        Me.Label1466.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1466.Location = New System.Drawing.Point(292, 40)
        Me.Label1466.Name = "Label1466"
        Me.Label1466.Size = New System.Drawing.Size(380, 40)
        Me.Label1466.TabIndex = 8
        Me.Label1466.Text = "DEF:41 Healing Magic Skill+5 Dark Magic Skill+5 Magic Accuracy+5 Haste+3%"
        Me.Label1466.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1467
        '
        Me.Label1467.AutoSize = True
        Me.Label1467.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1467.Location = New System.Drawing.Point(292, 0)
        Me.Label1467.Name = "Label1467"
        Me.Label1467.Size = New System.Drawing.Size(373, 40)
        Me.Label1467.TabIndex = 8
        Me.Label1467.Text = "DEF:19 Magic Accuracy+5 Enmity-5 Haste+2% Spell Interruption Rate-10%"
        Me.Label1467.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1468
        '
        Me.Label1468.AutoSize = True
        Me.Label1468.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1468.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1468.Location = New System.Drawing.Point(127, 160)
        Me.Label1468.Name = "Label1468"
        Me.Label1468.Size = New System.Drawing.Size(125, 44)
        Me.Label1468.TabIndex = 8
        Me.Label1468.Text = "Nashira Crackows (Feet)"
        Me.Label1468.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1469
        '
        Me.Label1469.AutoSize = True
        Me.Label1469.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1469.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1469.Location = New System.Drawing.Point(127, 120)
        Me.Label1469.Name = "Label1469"
        Me.Label1469.Size = New System.Drawing.Size(128, 40)
        Me.Label1469.TabIndex = 8
        Me.Label1469.Text = "Nashira Seraweels (Legs)"
        Me.Label1469.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox240
        '
        Me.GroupBox240.Controls.Add(Me.TableLayoutPanel67)
        Me.GroupBox240.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox240.Name = "GroupBox240"
        Me.GroupBox240.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox240.TabIndex = 2
        Me.GroupBox240.TabStop = False
        Me.GroupBox240.Text = "Entry"
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.ColumnCount = 2
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.TableLayoutPanel68, 1, 2)
        Me.TableLayoutPanel67.Controls.Add(Me.Label380, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.Label379, 0, 1)
        Me.TableLayoutPanel67.Controls.Add(Me.Label378, 0, 2)
        Me.TableLayoutPanel67.Controls.Add(Me.Label376, 1, 1)
        Me.TableLayoutPanel67.Controls.Add(Me.Label377, 1, 0)
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 3
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel67.TabIndex = 13
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.ColumnCount = 1
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.Label375, 0, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.Label307, 0, 2)
        Me.TableLayoutPanel68.Controls.Add(Me.Label305, 0, 1)
        Me.TableLayoutPanel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(63, 65)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 3
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(85, 57)
        Me.TableLayoutPanel68.TabIndex = 3
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label375.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Orchid
        Me.Label375.Location = New System.Drawing.Point(3, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(79, 19)
        Me.Label375.TabIndex = 5
        Me.Label375.Text = "Orchid"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label307.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.Silver
        Me.Label307.Location = New System.Drawing.Point(3, 38)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(79, 19)
        Me.Label307.TabIndex = 7
        Me.Label307.Text = "Silver"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label305.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label305.Location = New System.Drawing.Point(3, 19)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(79, 19)
        Me.Label305.TabIndex = 6
        Me.Label305.Text = "Cerulean"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label380.Location = New System.Drawing.Point(23, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(34, 31)
        Me.Label380.TabIndex = 0
        Me.Label380.Text = "Crag:"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label379.Location = New System.Drawing.Point(23, 31)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(34, 31)
        Me.Label379.TabIndex = 1
        Me.Label379.Text = "Card:"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label378.Location = New System.Drawing.Point(25, 62)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(32, 63)
        Me.Label378.TabIndex = 2
        Me.Label378.Text = "Chip:"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label376.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(63, 31)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(85, 31)
        Me.Label376.TabIndex = 4
        Me.Label376.Text = "White"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label377.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label377.Location = New System.Drawing.Point(63, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(85, 31)
        Me.Label377.TabIndex = 3
        Me.Label377.Text = "Holla"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTemenosBasement1
        '
        Me.tabTemenosBasement1.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosBasement1.Controls.Add(Me.GroupBox427)
        Me.tabTemenosBasement1.Controls.Add(Me.GroupBox426)
        Me.tabTemenosBasement1.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosBasement1.Name = "tabTemenosBasement1"
        Me.tabTemenosBasement1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosBasement1.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosBasement1.TabIndex = 7
        Me.tabTemenosBasement1.Text = "Central Basement 1"
        '
        'GroupBox427
        '
        Me.GroupBox427.Controls.Add(Me.TableLayoutPanel71)
        Me.GroupBox427.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox427.Name = "GroupBox427"
        Me.GroupBox427.Size = New System.Drawing.Size(163, 85)
        Me.GroupBox427.TabIndex = 8
        Me.GroupBox427.TabStop = False
        Me.GroupBox427.Text = "Reward"
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.ColumnCount = 1
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.Label898, 0, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.Label899, 0, 0)
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 2
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(151, 50)
        Me.TableLayoutPanel71.TabIndex = 13
    End Sub

End Class
