Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LimbusGrid))
        Me.Label875.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label873.AutoSize = True
        Me.Label873.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label873.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.Location = New System.Drawing.Point(3, 20)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(174, 20)
        Me.Label873.TabIndex = 15
        Me.Label873.Text = "Yagudo Knight Templar (SAM)"
        Me.Label873.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label876.AutoSize = True
        Me.Label876.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label876.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label876.Location = New System.Drawing.Point(3, 60)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(150, 20)
        Me.Label876.TabIndex = 13
        Me.Label876.Text = "Yagudo Disciplinant (MNK)"
        Me.Label876.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox424.Controls.Add(Me.TableLayoutPanel44)
        Me.GroupBox424.Location = New System.Drawing.Point(219, 18)
        Me.GroupBox424.Name = "GroupBox424"
        Me.GroupBox424.Size = New System.Drawing.Size(194, 169)
        Me.GroupBox424.TabIndex = 1
        Me.GroupBox424.TabStop = False
        Me.GroupBox424.Text = "W: Piercing, Nukes R: Slashing"
        Me.TableLayoutPanel44.ColumnCount = 1
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.Label883, 0, 6)
        Me.TableLayoutPanel44.Controls.Add(Me.Label880, 0, 5)
        Me.TableLayoutPanel44.Controls.Add(Me.Label877, 0, 3)
        Me.TableLayoutPanel44.Controls.Add(Me.Label882, 0, 4)
        Me.TableLayoutPanel44.Controls.Add(Me.Label878, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label879, 0, 2)
        Me.TableLayoutPanel44.Controls.Add(Me.Label881, 0, 1)
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 7
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(182, 143)
        Me.TableLayoutPanel44.TabIndex = 10
        Me.Label883.AutoSize = True
        Me.Label883.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label883.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.Location = New System.Drawing.Point(3, 120)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(161, 23)
        Me.Label883.TabIndex = 13
        Me.Label883.Text = "Star Sapphire Quadav (BLM)"
        Me.Label883.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label880.AutoSize = True
        Me.Label880.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label880.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label880.Location = New System.Drawing.Point(3, 100)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(140, 20)
        Me.Label880.TabIndex = 15
        Me.Label880.Text = "Lightsteel Quadav (PLD)"
        Me.Label880.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label877.AutoSize = True
        Me.Label877.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label877.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label877.Location = New System.Drawing.Point(3, 60)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(143, 20)
        Me.Label877.TabIndex = 14
        Me.Label877.Text = "Star Ruby Quadav (RDM)"
        Me.Label877.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label882.AutoSize = True
        Me.Label882.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label882.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.Location = New System.Drawing.Point(3, 80)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(144, 20)
        Me.Label882.TabIndex = 10
        Me.Label882.Text = "Whitegold Quadav (THF)"
        Me.Label882.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label878.AutoSize = True
        Me.Label878.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label878.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label878.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label878.Location = New System.Drawing.Point(3, 0)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(152, 20)
        Me.Label878.TabIndex = 9
        Me.Label878.Text = "Na'Qba Chirurgeon (WHM)"
        Me.Label878.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label879.AutoSize = True
        Me.Label879.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label879.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.Location = New System.Drawing.Point(3, 40)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(120, 20)
        Me.Label879.TabIndex = 12
        Me.Label879.Text = "Fossil Quadav (WAR)"
        Me.Label879.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label881.AutoSize = True
        Me.Label881.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label881.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label881.Location = New System.Drawing.Point(3, 20)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(124, 20)
        Me.Label881.TabIndex = 11
        Me.Label881.Text = "Wootz Quadav (DRK)"
        Me.Label881.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox425.Controls.Add(Me.TableLayoutPanel43)
        Me.GroupBox425.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox425.Name = "GroupBox425"
        Me.GroupBox425.Size = New System.Drawing.Size(207, 169)
        Me.GroupBox425.TabIndex = 0
        Me.GroupBox425.TabStop = False
        Me.GroupBox425.Text = "W: Slashing R: Blunt, Piercing, Nukes"
        Me.TableLayoutPanel43.ColumnCount = 1
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.Label889, 0, 6)
        Me.TableLayoutPanel43.Controls.Add(Me.Label884, 0, 5)
        Me.TableLayoutPanel43.Controls.Add(Me.Label885, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label888, 0, 4)
        Me.TableLayoutPanel43.Controls.Add(Me.Label887, 0, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.Label886, 0, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label890, 0, 2)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 7
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(195, 143)
        Me.TableLayoutPanel43.TabIndex = 10
        Me.Label889.AutoSize = True
        Me.Label889.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label889.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label889.Location = New System.Drawing.Point(3, 120)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(138, 23)
        Me.Label889.TabIndex = 3
        Me.Label889.Text = "Grognard Impaler (DRG)"
        Me.Label889.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label884.AutoSize = True
        Me.Label884.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label884.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label884.Location = New System.Drawing.Point(3, 100)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(144, 20)
        Me.Label884.TabIndex = 7
        Me.Label884.Text = "Grognard Grappler (MNK)"
        Me.Label884.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label885.AutoSize = True
        Me.Label885.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label885.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label885.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label885.Location = New System.Drawing.Point(3, 0)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(179, 20)
        Me.Label885.TabIndex = 2
        Me.Label885.Text = "Carnagechief Jackbodokk (PLD)"
        Me.Label885.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label888.AutoSize = True
        Me.Label888.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label888.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label888.Location = New System.Drawing.Point(3, 80)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(145, 20)
        Me.Label888.TabIndex = 4
        Me.Label888.Text = "Grognard Predator (RNG)"
        Me.Label888.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label887.AutoSize = True
        Me.Label887.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label887.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label887.Location = New System.Drawing.Point(3, 60)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(157, 20)
        Me.Label887.TabIndex = 8
        Me.Label887.Text = "Grognard Mesmerizer (BLM)"
        Me.Label887.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label886.AutoSize = True
        Me.Label886.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label886.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label886.Location = New System.Drawing.Point(3, 20)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(169, 20)
        Me.Label886.TabIndex = 5
        Me.Label886.Text = "Grognard Neckchopper (DRK)"
        Me.Label886.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label890.AutoSize = True
        Me.Label890.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label890.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.Location = New System.Drawing.Point(3, 40)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(161, 20)
        Me.Label890.TabIndex = 6
        Me.Label890.Text = "Grognard Footsoldier (WAR)"
        Me.Label890.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox211.Controls.Add(Me.Label863)
        Me.GroupBox211.Location = New System.Drawing.Point(6, 205)
        Me.GroupBox211.Name = "GroupBox211"
        Me.GroupBox211.Size = New System.Drawing.Size(840, 224)
        Me.GroupBox211.TabIndex = 8
        Me.GroupBox211.TabStop = False
        Me.GroupBox211.Text = "Special Information"
        Me.Label863.AutoSize = True
        Me.Label863.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label863.Location = New System.Drawing.Point(6, 17)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(517, 70)
        Me.Label863.TabIndex = 0
        Me.Label863.Text = resources.GetString("Label863.Text")
        Me.GroupBox210.Controls.Add(Me.TableLayoutPanel40)
        Me.GroupBox210.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox210.Name = "GroupBox210"
        Me.GroupBox210.Size = New System.Drawing.Size(205, 81)
        Me.GroupBox210.TabIndex = 7
        Me.GroupBox210.TabStop = False
        Me.GroupBox210.Text = "Reward"
        Me.TableLayoutPanel40.ColumnCount = 1
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.Label891, 0, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label46, 0, 0)
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 2
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(190, 50)
        Me.TableLayoutPanel40.TabIndex = 13
        Me.Label891.AutoSize = True
        Me.Label891.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label891.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label891.ForeColor = System.Drawing.Color.DimGray
        Me.Label891.Location = New System.Drawing.Point(3, 25)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(184, 25)
        Me.Label891.TabIndex = 10
        Me.Label891.Text = "Metal Chip"
        Me.Label891.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(3, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(184, 25)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Ancient Beastcoins"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox209.Controls.Add(Me.TableLayoutPanel39)
        Me.GroupBox209.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox209.Name = "GroupBox209"
        Me.GroupBox209.Size = New System.Drawing.Size(205, 106)
        Me.GroupBox209.TabIndex = 6
        Me.GroupBox209.TabStop = False
        Me.GroupBox209.Text = "Entry"
        Me.TableLayoutPanel39.ColumnCount = 2
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.TableLayoutPanel41, 1, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.Label865, 1, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.TableLayoutPanel42, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label868, 0, 2)
        Me.TableLayoutPanel39.Controls.Add(Me.Label870, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label869, 0, 1)
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 3
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(190, 75)
        Me.TableLayoutPanel39.TabIndex = 12
        Me.TableLayoutPanel41.ColumnCount = 3
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.Label866, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label857, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label858, 1, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(60, 28)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(127, 19)
        Me.TableLayoutPanel41.TabIndex = 3
        Me.Label866.AutoSize = True
        Me.Label866.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label866.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label866.ForeColor = System.Drawing.Color.Red
        Me.Label866.Location = New System.Drawing.Point(3, 0)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(44, 19)
        Me.Label866.TabIndex = 4
        Me.Label866.Text = "Red"
        Me.Label866.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label857.AutoSize = True
        Me.Label857.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label857.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label857.ForeColor = System.Drawing.Color.Black
        Me.Label857.Location = New System.Drawing.Point(78, 0)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(46, 19)
        Me.Label857.TabIndex = 11
        Me.Label857.Text = "Black"
        Me.Label857.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label858.AutoSize = True
        Me.Label858.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label858.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label858.Location = New System.Drawing.Point(53, 0)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(19, 19)
        Me.Label858.TabIndex = 10
        Me.Label858.Text = "/"
        Me.Label858.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label865.AutoSize = True
        Me.Label865.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label865.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label865.ForeColor = System.Drawing.Color.DimGray
        Me.Label865.Location = New System.Drawing.Point(60, 50)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(127, 25)
        Me.Label865.TabIndex = 5
        Me.Label865.Text = "Metal"
        Me.Label865.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel42.ColumnCount = 3
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.Label867, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label859, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label862, 2, 0)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(60, 3)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(127, 19)
        Me.TableLayoutPanel42.TabIndex = 3
        Me.Label867.AutoSize = True
        Me.Label867.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label867.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label867.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label867.Location = New System.Drawing.Point(3, 0)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(44, 19)
        Me.Label867.TabIndex = 3
        Me.Label867.Text = "Dem"
        Me.Label867.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label859.AutoSize = True
        Me.Label859.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label859.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label859.Location = New System.Drawing.Point(53, 0)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(19, 19)
        Me.Label859.TabIndex = 9
        Me.Label859.Text = "/"
        Me.Label859.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label862.AutoSize = True
        Me.Label862.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label862.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label862.ForeColor = System.Drawing.Color.Olive
        Me.Label862.Location = New System.Drawing.Point(78, 0)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(46, 19)
        Me.Label862.TabIndex = 8
        Me.Label862.Text = "Mea"
        Me.Label862.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label868.AutoSize = True
        Me.Label868.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label868.Location = New System.Drawing.Point(22, 50)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(32, 25)
        Me.Label868.TabIndex = 2
        Me.Label868.Text = "Chip:"
        Me.Label868.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label870.AutoSize = True
        Me.Label870.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label870.Location = New System.Drawing.Point(20, 0)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(34, 25)
        Me.Label870.TabIndex = 0
        Me.Label870.Text = "Crag:"
        Me.Label870.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label869.AutoSize = True
        Me.Label869.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label869.Location = New System.Drawing.Point(20, 25)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(34, 25)
        Me.Label869.TabIndex = 1
        Me.Label869.Text = "Card:"
        Me.Label869.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tabLimbusTemenos.BackColor = System.Drawing.SystemColors.Control
        Me.tabLimbusTemenos.Controls.Add(Me.tabCLimbusTemenos)
        Me.tabLimbusTemenos.Location = New System.Drawing.Point(4, 22)
        Me.tabLimbusTemenos.Name = "tabLimbusTemenos"
        Me.tabLimbusTemenos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLimbusTemenos.Size = New System.Drawing.Size(872, 473)
        Me.tabLimbusTemenos.TabIndex = 1
        Me.tabLimbusTemenos.Text = "Temenos"
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosWestern)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosNorthern)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosEastern)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosCentral1)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosCentral2)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosCentral3)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosCentral4)
        Me.tabCLimbusTemenos.Controls.Add(Me.tabTemenosBasement1)
        Me.tabCLimbusTemenos.Location = New System.Drawing.Point(6, 6)
        Me.tabCLimbusTemenos.Name = "tabCLimbusTemenos"
        Me.tabCLimbusTemenos.SelectedIndex = 0
        Me.tabCLimbusTemenos.Size = New System.Drawing.Size(860, 461)
        Me.tabCLimbusTemenos.TabIndex = 0
        Me.tabTemenosWestern.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosWestern.Controls.Add(Me.GroupBox316)
        Me.tabTemenosWestern.Controls.Add(Me.GroupBox239)
        Me.tabTemenosWestern.Controls.Add(Me.GroupBox228)
        Me.tabTemenosWestern.Controls.Add(Me.GroupBox96)
        Me.tabTemenosWestern.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosWestern.Name = "tabTemenosWestern"
        Me.tabTemenosWestern.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosWestern.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosWestern.TabIndex = 0
        Me.tabTemenosWestern.Text = "Western"
        Me.GroupBox316.Controls.Add(Me.TableLayoutPanel48)
        Me.GroupBox316.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox316.Name = "GroupBox316"
        Me.GroupBox316.Size = New System.Drawing.Size(671, 263)
        Me.GroupBox316.TabIndex = 3
        Me.GroupBox316.TabStop = False
        Me.GroupBox316.Text = "Floor Information"
        Me.TableLayoutPanel48.ColumnCount = 3
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.Label372, 2, 6)
        Me.TableLayoutPanel48.Controls.Add(Me.Label373, 1, 6)
        Me.TableLayoutPanel48.Controls.Add(Me.Label367, 2, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label368, 1, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label362, 2, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.Label363, 1, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.Label955, 2, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label953, 1, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label951, 0, 7)
        Me.TableLayoutPanel48.Controls.Add(Me.Label949, 0, 6)
        Me.TableLayoutPanel48.Controls.Add(Me.Label947, 0, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label945, 0, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.Label673, 0, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label667, 0, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label662, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label345, 2, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label347, 1, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label328, 2, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label330, 1, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label326, 2, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label311, 1, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label389, 1, 7)
        Me.TableLayoutPanel48.Controls.Add(Me.Label388, 2, 7)
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 8
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.347069!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.23271!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2367!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(659, 237)
        Me.TableLayoutPanel48.TabIndex = 14
        Me.Label372.AutoSize = True
        Me.Label372.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label372.Location = New System.Drawing.Point(378, 172)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(278, 31)
        Me.Label372.TabIndex = 0
        Me.Label372.Text = "6 Enhanced Pugil"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label373.AutoSize = True
        Me.Label373.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label373.Location = New System.Drawing.Point(95, 172)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(277, 31)
        Me.Label373.TabIndex = 15
        Me.Label373.Text = "BRD  NIN  SMN  WAR  WHM"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label367.AutoSize = True
        Me.Label367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label367.Location = New System.Drawing.Point(378, 141)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(278, 31)
        Me.Label367.TabIndex = 0
        Me.Label367.Text = "6 Enhanced Slime"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label368.AutoSize = True
        Me.Label368.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label368.Location = New System.Drawing.Point(95, 141)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(277, 31)
        Me.Label368.TabIndex = 15
        Me.Label368.Text = "BRD  MNK  RDM  SMN  WAR  WHM"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label362.AutoSize = True
        Me.Label362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label362.Location = New System.Drawing.Point(378, 110)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(278, 31)
        Me.Label362.TabIndex = 0
        Me.Label362.Text = "9 Enhanced Lizard"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label363.AutoSize = True
        Me.Label363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label363.Location = New System.Drawing.Point(95, 110)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(277, 31)
        Me.Label363.TabIndex = 15
        Me.Label363.Text = "BST  DRK  MNK  RDM  SAM  SMN  WAR"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label955.AutoSize = True
        Me.Label955.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label955.Location = New System.Drawing.Point(378, 0)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(278, 17)
        Me.Label955.TabIndex = 8
        Me.Label955.Text = "Enemies"
        Me.Label955.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label953.AutoSize = True
        Me.Label953.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label953.Location = New System.Drawing.Point(95, 0)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(277, 17)
        Me.Label953.TabIndex = 8
        Me.Label953.Text = "Artifact +1"
        Me.Label953.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label951.AutoSize = True
        Me.Label951.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label951.Location = New System.Drawing.Point(15, 203)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(74, 34)
        Me.Label951.TabIndex = 8
        Me.Label951.Text = "Seventh Floor"
        Me.Label951.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label949.AutoSize = True
        Me.Label949.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label949.Location = New System.Drawing.Point(31, 172)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(58, 31)
        Me.Label949.TabIndex = 8
        Me.Label949.Text = "Sixth Floor"
        Me.Label949.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label947.AutoSize = True
        Me.Label947.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label947.Location = New System.Drawing.Point(33, 141)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(56, 31)
        Me.Label947.TabIndex = 8
        Me.Label947.Text = "Fifth Floor"
        Me.Label947.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label945.AutoSize = True
        Me.Label945.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label945.Location = New System.Drawing.Point(23, 110)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(66, 31)
        Me.Label945.TabIndex = 8
        Me.Label945.Text = "Fourth Floor"
        Me.Label945.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label673.AutoSize = True
        Me.Label673.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label673.Location = New System.Drawing.Point(31, 79)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(58, 31)
        Me.Label673.TabIndex = 8
        Me.Label673.Text = "Third Floor"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label667.AutoSize = True
        Me.Label667.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label667.Location = New System.Drawing.Point(20, 48)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(69, 31)
        Me.Label667.TabIndex = 8
        Me.Label667.Text = "Second Floor"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label662.AutoSize = True
        Me.Label662.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label662.Location = New System.Drawing.Point(34, 17)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(55, 31)
        Me.Label662.TabIndex = 8
        Me.Label662.Text = "First Floor"
        Me.Label662.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label345.AutoSize = True
        Me.Label345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label345.Location = New System.Drawing.Point(378, 79)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(278, 31)
        Me.Label345.TabIndex = 0
        Me.Label345.Text = "6 Enhanced Beetle"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label347.AutoSize = True
        Me.Label347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label347.Location = New System.Drawing.Point(95, 79)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(277, 31)
        Me.Label347.TabIndex = 15
        Me.Label347.Text = "BRD  BST  RDM  SAM  SMN  WAR  WHM"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label328.AutoSize = True
        Me.Label328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label328.Location = New System.Drawing.Point(378, 48)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(278, 31)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "9 Enhanced Mandragora"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label330.AutoSize = True
        Me.Label330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label330.Location = New System.Drawing.Point(95, 48)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(277, 31)
        Me.Label330.TabIndex = 15
        Me.Label330.Text = "BRD  BST  DRK  RDM  SAM"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label326.AutoSize = True
        Me.Label326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label326.Location = New System.Drawing.Point(378, 17)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(278, 31)
        Me.Label326.TabIndex = 0
        Me.Label326.Text = "9 Enhanced Tiger"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label311.AutoSize = True
        Me.Label311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label311.Location = New System.Drawing.Point(95, 17)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(277, 31)
        Me.Label311.TabIndex = 15
        Me.Label311.Text = "BRD  RDM  DRK  MNK"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label389.AutoSize = True
        Me.Label389.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label389.Location = New System.Drawing.Point(95, 203)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(277, 34)
        Me.Label389.TabIndex = 15
        Me.Label389.Text = "BRD  SAM  WAR"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label388.AutoSize = True
        Me.Label388.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label388.Location = New System.Drawing.Point(378, 203)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(278, 34)
        Me.Label388.TabIndex = 0
        Me.Label388.Text = "6 Enhanced Vulture"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox239.Controls.Add(Me.Label309)
        Me.GroupBox239.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox239.Name = "GroupBox239"
        Me.GroupBox239.Size = New System.Drawing.Size(840, 154)
        Me.GroupBox239.TabIndex = 2
        Me.GroupBox239.TabStop = False
        Me.GroupBox239.Text = "Special Information"
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(6, 17)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(487, 14)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "Monster sets on the first six floors randomly drop one to three chests.  Open all " & _
            "chests."
        Me.GroupBox228.Controls.Add(Me.TableLayoutPanel47)
        Me.GroupBox228.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox228.Name = "GroupBox228"
        Me.GroupBox228.Size = New System.Drawing.Size(163, 151)
        Me.GroupBox228.TabIndex = 1
        Me.GroupBox228.TabStop = False
        Me.GroupBox228.Text = "Reward"
        Me.TableLayoutPanel47.ColumnCount = 2
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.Label217, 1, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label222, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label219, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label220, 0, 1)
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 2
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(151, 125)
        Me.TableLayoutPanel47.TabIndex = 13
        Me.Label217.AutoSize = True
        Me.Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label217.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label217.Location = New System.Drawing.Point(63, 93)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(85, 32)
        Me.Label217.TabIndex = 5
        Me.Label217.Text = "Emerald"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label222.AutoSize = True
        Me.Label222.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label222.Location = New System.Drawing.Point(8, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(49, 93)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "Material:"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label219.AutoSize = True
        Me.Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label219.Location = New System.Drawing.Point(63, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(85, 93)
        Me.Label219.TabIndex = 6
        Me.Label219.Text = "BRD  BST  DRK  MNK  NIN  RDM  SAM  SMN  WAR  WHM"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label220.AutoSize = True
        Me.Label220.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label220.Location = New System.Drawing.Point(25, 93)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(32, 32)
        Me.Label220.TabIndex = 2
        Me.Label220.Text = "Chip:"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox96.Controls.Add(Me.TableLayoutPanel46)
        Me.GroupBox96.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox96.TabIndex = 0
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "Entry"
        Me.TableLayoutPanel46.ColumnCount = 2
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.Label216, 1, 2)
        Me.TableLayoutPanel46.Controls.Add(Me.Label207, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label215, 1, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Label209, 0, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Label213, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label211, 0, 2)
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 3
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel46.TabIndex = 12
        Me.Label216.AutoSize = True
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label216.Location = New System.Drawing.Point(63, 50)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(85, 25)
        Me.Label216.TabIndex = 5
        Me.Label216.Text = "None"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label207.AutoSize = True
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label207.Location = New System.Drawing.Point(23, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(34, 25)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "Crag:"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label215.AutoSize = True
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label215.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(63, 25)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(85, 25)
        Me.Label215.TabIndex = 4
        Me.Label215.Text = "White"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label209.AutoSize = True
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label209.Location = New System.Drawing.Point(23, 25)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(34, 25)
        Me.Label209.TabIndex = 1
        Me.Label209.Text = "Card:"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label213.AutoSize = True
        Me.Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label213.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label213.Location = New System.Drawing.Point(63, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(85, 25)
        Me.Label213.TabIndex = 3
        Me.Label213.Text = "Holla"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label211.AutoSize = True
        Me.Label211.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label211.Location = New System.Drawing.Point(25, 50)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(32, 25)
        Me.Label211.TabIndex = 2
        Me.Label211.Text = "Chip:"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tabTemenosNorthern.BackColor = System.Drawing.SystemColors.Control
        Me.tabTemenosNorthern.Controls.Add(Me.GroupBox242)
        Me.tabTemenosNorthern.Controls.Add(Me.GroupBox270)
        Me.tabTemenosNorthern.Controls.Add(Me.GroupBox229)
        Me.tabTemenosNorthern.Controls.Add(Me.GroupBox230)
        Me.tabTemenosNorthern.Location = New System.Drawing.Point(4, 22)
        Me.tabTemenosNorthern.Name = "tabTemenosNorthern"
        Me.tabTemenosNorthern.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemenosNorthern.Size = New System.Drawing.Size(852, 435)
        Me.tabTemenosNorthern.TabIndex = 1
        Me.tabTemenosNorthern.Text = "Northern"
        Me.GroupBox242.Controls.Add(Me.TableLayoutPanel51)
        Me.GroupBox242.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox242.Name = "GroupBox242"
        Me.GroupBox242.Size = New System.Drawing.Size(671, 263)
        Me.GroupBox242.TabIndex = 5
        Me.GroupBox242.TabStop = False
        Me.GroupBox242.Text = "Floor Information"
        Me.TableLayoutPanel51.ColumnCount = 3
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.Label443, 1, 7)
        Me.TableLayoutPanel51.Controls.Add(Me.Label438, 1, 6)
        Me.TableLayoutPanel51.Controls.Add(Me.Label442, 2, 7)
        Me.TableLayoutPanel51.Controls.Add(Me.Label432, 1, 5)
        Me.TableLayoutPanel51.Controls.Add(Me.Label425, 1, 4)
        Me.TableLayoutPanel51.Controls.Add(Me.Label450, 2, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.Label449, 1, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.Label447, 0, 7)
        Me.TableLayoutPanel51.Controls.Add(Me.Label430, 0, 6)
        Me.TableLayoutPanel51.Controls.Add(Me.Label423, 0, 5)
        Me.TableLayoutPanel51.Controls.Add(Me.Label422, 0, 4)
        Me.TableLayoutPanel51.Controls.Add(Me.Label414, 0, 3)
        Me.TableLayoutPanel51.Controls.Add(Me.Label410, 0, 2)
        Me.TableLayoutPanel51.Controls.Add(Me.Label408, 0, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label436, 2, 6)
        Me.TableLayoutPanel51.Controls.Add(Me.Label417, 1, 3)
        Me.TableLayoutPanel51.Controls.Add(Me.Label429, 2, 5)
        Me.TableLayoutPanel51.Controls.Add(Me.Label409, 1, 2)
        Me.TableLayoutPanel51.Controls.Add(Me.Label421, 2, 4)
        Me.TableLayoutPanel51.Controls.Add(Me.Label403, 1, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label413, 2, 3)
        Me.TableLayoutPanel51.Controls.Add(Me.Label390, 2, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.Label407, 2, 2)
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 8
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.333276!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.2381!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(659, 237)
        Me.TableLayoutPanel51.TabIndex = 14
        Me.Label443.AutoSize = True
        Me.Label443.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label443.Location = New System.Drawing.Point(95, 203)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(277, 34)
        Me.Label443.TabIndex = 15
        Me.Label443.Text = "DRG  MNK  NIN  THF  WHM"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label438.AutoSize = True
        Me.Label438.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label438.Location = New System.Drawing.Point(95, 172)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(277, 31)
        Me.Label438.TabIndex = 15
        Me.Label438.Text = "DRG  MNK  NIN  PLD  WAR  WHM"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label442.AutoSize = True
        Me.Label442.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label442.Location = New System.Drawing.Point(378, 203)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(278, 34)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "2 Goblin Theurgist (BLM), 2 Goblin Fencer (RDM), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Goblin Warlord (DRK)"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label432.AutoSize = True
        Me.Label432.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label432.Location = New System.Drawing.Point(95, 141)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(277, 31)
        Me.Label432.TabIndex = 15
        Me.Label432.Text = "BLM  DRG  NIN  SMN  THF"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label425.AutoSize = True
        Me.Label425.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label425.Location = New System.Drawing.Point(95, 110)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(277, 31)
        Me.Label425.TabIndex = 15
        Me.Label425.Text = "DRG  PLD  SMN  THF  WHM"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label450.AutoSize = True
        Me.Label450.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label450.Location = New System.Drawing.Point(378, 0)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(278, 17)
        Me.Label450.TabIndex = 8
        Me.Label450.Text = "Enemies"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label449.AutoSize = True
        Me.Label449.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label449.Location = New System.Drawing.Point(95, 0)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(277, 17)
        Me.Label449.TabIndex = 8
        Me.Label449.Text = "Artifact +1"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label447.AutoSize = True
        Me.Label447.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label447.Location = New System.Drawing.Point(15, 203)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(74, 34)
        Me.Label447.TabIndex = 8
        Me.Label447.Text = "Seventh Floor"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label430.AutoSize = True
        Me.Label430.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label430.Location = New System.Drawing.Point(31, 172)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(58, 31)
        Me.Label430.TabIndex = 8
        Me.Label430.Text = "Sixth Floor"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label423.AutoSize = True
        Me.Label423.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label423.Location = New System.Drawing.Point(33, 141)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(56, 31)
        Me.Label423.TabIndex = 8
        Me.Label423.Text = "Fifth Floor"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label422.AutoSize = True
        Me.Label422.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label422.Location = New System.Drawing.Point(23, 110)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(66, 31)
        Me.Label422.TabIndex = 8
        Me.Label422.Text = "Fourth Floor"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label414.AutoSize = True
        Me.Label414.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label414.Location = New System.Drawing.Point(31, 79)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(58, 31)
        Me.Label414.TabIndex = 8
        Me.Label414.Text = "Third Floor"
    End Sub

End Class
