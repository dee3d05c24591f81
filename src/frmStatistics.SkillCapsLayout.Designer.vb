Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.lblStatisticsSkillCapsNinjutsu2.Text = "--"
        Me.lblStatisticsSkillCapsNinjutsu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label935
        '
        Me.Label935.AutoSize = True
        Me.Label935.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label935.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label935.Location = New System.Drawing.Point(371, 0)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(86, 21)
        Me.Label935.TabIndex = 77
        Me.Label935.Text = "Blue Magic"
        Me.Label935.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsNinjutsu
        '
        Me.lblStatisticsSkillCapsNinjutsu.AutoSize = True
        Me.lblStatisticsSkillCapsNinjutsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsNinjutsu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsNinjutsu.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsNinjutsu.Location = New System.Drawing.Point(3, 21)
        Me.lblStatisticsSkillCapsNinjutsu.Name = "lblStatisticsSkillCapsNinjutsu"
        Me.lblStatisticsSkillCapsNinjutsu.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsNinjutsu.TabIndex = 106
        Me.lblStatisticsSkillCapsNinjutsu.Text = "--"
        Me.lblStatisticsSkillCapsNinjutsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSinging
        '
        Me.lblStatisticsSkillCapsSinging.AutoSize = True
        Me.lblStatisticsSkillCapsSinging.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSinging.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSinging.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsSinging.Location = New System.Drawing.Point(95, 21)
        Me.lblStatisticsSkillCapsSinging.Name = "lblStatisticsSkillCapsSinging"
        Me.lblStatisticsSkillCapsSinging.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsSinging.TabIndex = 108
        Me.lblStatisticsSkillCapsSinging.Text = "--"
        Me.lblStatisticsSkillCapsSinging.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(463, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 21)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Geomancy"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGeomancy
        '
        Me.lblStatisticsSkillCapsGeomancy.AutoSize = True
        Me.lblStatisticsSkillCapsGeomancy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGeomancy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGeomancy.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsGeomancy.Location = New System.Drawing.Point(463, 21)
        Me.lblStatisticsSkillCapsGeomancy.Name = "lblStatisticsSkillCapsGeomancy"
        Me.lblStatisticsSkillCapsGeomancy.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGeomancy.TabIndex = 143
        Me.lblStatisticsSkillCapsGeomancy.Text = "--"
        Me.lblStatisticsSkillCapsGeomancy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGeomancy2
        '
        Me.lblStatisticsSkillCapsGeomancy2.AutoSize = True
        Me.lblStatisticsSkillCapsGeomancy2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGeomancy2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGeomancy2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsGeomancy2.Location = New System.Drawing.Point(463, 42)
        Me.lblStatisticsSkillCapsGeomancy2.Name = "lblStatisticsSkillCapsGeomancy2"
        Me.lblStatisticsSkillCapsGeomancy2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGeomancy2.TabIndex = 144
        Me.lblStatisticsSkillCapsGeomancy2.Text = "--"
        Me.lblStatisticsSkillCapsGeomancy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGeomancy3
        '
        Me.lblStatisticsSkillCapsGeomancy3.AutoSize = True
        Me.lblStatisticsSkillCapsGeomancy3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGeomancy3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGeomancy3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsGeomancy3.Location = New System.Drawing.Point(463, 63)
        Me.lblStatisticsSkillCapsGeomancy3.Name = "lblStatisticsSkillCapsGeomancy3"
        Me.lblStatisticsSkillCapsGeomancy3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsGeomancy3.TabIndex = 145
        Me.lblStatisticsSkillCapsGeomancy3.Text = "--"
        Me.lblStatisticsSkillCapsGeomancy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(555, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 21)
        Me.Label32.TabIndex = 146
        Me.Label32.Text = "Handbell"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandbell
        '
        Me.lblStatisticsSkillCapsHandbell.AutoSize = True
        Me.lblStatisticsSkillCapsHandbell.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandbell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandbell.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsHandbell.Location = New System.Drawing.Point(555, 21)
        Me.lblStatisticsSkillCapsHandbell.Name = "lblStatisticsSkillCapsHandbell"
        Me.lblStatisticsSkillCapsHandbell.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsHandbell.TabIndex = 147
        Me.lblStatisticsSkillCapsHandbell.Text = "--"
        Me.lblStatisticsSkillCapsHandbell.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandbell2
        '
        Me.lblStatisticsSkillCapsHandbell2.AutoSize = True
        Me.lblStatisticsSkillCapsHandbell2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandbell2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandbell2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsHandbell2.Location = New System.Drawing.Point(555, 42)
        Me.lblStatisticsSkillCapsHandbell2.Name = "lblStatisticsSkillCapsHandbell2"
        Me.lblStatisticsSkillCapsHandbell2.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsHandbell2.TabIndex = 148
        Me.lblStatisticsSkillCapsHandbell2.Text = "--"
        Me.lblStatisticsSkillCapsHandbell2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandbell3
        '
        Me.lblStatisticsSkillCapsHandbell3.AutoSize = True
        Me.lblStatisticsSkillCapsHandbell3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandbell3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandbell3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsHandbell3.Location = New System.Drawing.Point(555, 63)
        Me.lblStatisticsSkillCapsHandbell3.Name = "lblStatisticsSkillCapsHandbell3"
        Me.lblStatisticsSkillCapsHandbell3.Size = New System.Drawing.Size(90, 22)
        Me.lblStatisticsSkillCapsHandbell3.TabIndex = 149
        Me.lblStatisticsSkillCapsHandbell3.Text = "--"
        Me.lblStatisticsSkillCapsHandbell3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 7
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsSummoning3, 6, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDark3, 5, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsElemental3, 4, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnfeebling3, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnhancing3, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsHealing3, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDivine3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsSummoning2, 6, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label956, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDark2, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label954, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsElemental2, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label952, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnfeebling2, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label950, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnhancing2, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label948, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsHealing2, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label946, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsSummoning, 6, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDivine2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label944, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDivine, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsDark, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsHealing, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnhancing, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsEnfeebling, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatisticsSkillCapsElemental, 4, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(648, 85)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'lblStatisticsSkillCapsSummoning3
        '
        Me.lblStatisticsSkillCapsSummoning3.AutoSize = True
        Me.lblStatisticsSkillCapsSummoning3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSummoning3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSummoning3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsSummoning3.Location = New System.Drawing.Point(555, 63)
        Me.lblStatisticsSkillCapsSummoning3.Name = "lblStatisticsSkillCapsSummoning3"
        Me.lblStatisticsSkillCapsSummoning3.Size = New System.Drawing.Size(90, 22)
        Me.lblStatisticsSkillCapsSummoning3.TabIndex = 141
        Me.lblStatisticsSkillCapsSummoning3.Text = "--"
        Me.lblStatisticsSkillCapsSummoning3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDark3
        '
        Me.lblStatisticsSkillCapsDark3.AutoSize = True
        Me.lblStatisticsSkillCapsDark3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDark3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDark3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsDark3.Location = New System.Drawing.Point(463, 63)
        Me.lblStatisticsSkillCapsDark3.Name = "lblStatisticsSkillCapsDark3"
        Me.lblStatisticsSkillCapsDark3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsDark3.TabIndex = 141
        Me.lblStatisticsSkillCapsDark3.Text = "--"
        Me.lblStatisticsSkillCapsDark3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsElemental3
        '
        Me.lblStatisticsSkillCapsElemental3.AutoSize = True
        Me.lblStatisticsSkillCapsElemental3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsElemental3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsElemental3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsElemental3.Location = New System.Drawing.Point(371, 63)
        Me.lblStatisticsSkillCapsElemental3.Name = "lblStatisticsSkillCapsElemental3"
        Me.lblStatisticsSkillCapsElemental3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsElemental3.TabIndex = 141
        Me.lblStatisticsSkillCapsElemental3.Text = "--"
        Me.lblStatisticsSkillCapsElemental3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnfeebling3
        '
        Me.lblStatisticsSkillCapsEnfeebling3.AutoSize = True
        Me.lblStatisticsSkillCapsEnfeebling3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnfeebling3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnfeebling3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsEnfeebling3.Location = New System.Drawing.Point(279, 63)
        Me.lblStatisticsSkillCapsEnfeebling3.Name = "lblStatisticsSkillCapsEnfeebling3"
        Me.lblStatisticsSkillCapsEnfeebling3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsEnfeebling3.TabIndex = 141
        Me.lblStatisticsSkillCapsEnfeebling3.Text = "--"
        Me.lblStatisticsSkillCapsEnfeebling3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnhancing3
        '
        Me.lblStatisticsSkillCapsEnhancing3.AutoSize = True
        Me.lblStatisticsSkillCapsEnhancing3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnhancing3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnhancing3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsEnhancing3.Location = New System.Drawing.Point(187, 63)
        Me.lblStatisticsSkillCapsEnhancing3.Name = "lblStatisticsSkillCapsEnhancing3"
        Me.lblStatisticsSkillCapsEnhancing3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsEnhancing3.TabIndex = 141
        Me.lblStatisticsSkillCapsEnhancing3.Text = "--"
        Me.lblStatisticsSkillCapsEnhancing3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHealing3
        '
        Me.lblStatisticsSkillCapsHealing3.AutoSize = True
        Me.lblStatisticsSkillCapsHealing3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHealing3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHealing3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsHealing3.Location = New System.Drawing.Point(95, 63)
        Me.lblStatisticsSkillCapsHealing3.Name = "lblStatisticsSkillCapsHealing3"
        Me.lblStatisticsSkillCapsHealing3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsHealing3.TabIndex = 141
        Me.lblStatisticsSkillCapsHealing3.Text = "--"
        Me.lblStatisticsSkillCapsHealing3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDivine3
        '
        Me.lblStatisticsSkillCapsDivine3.AutoSize = True
        Me.lblStatisticsSkillCapsDivine3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDivine3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDivine3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsDivine3.Location = New System.Drawing.Point(3, 63)
        Me.lblStatisticsSkillCapsDivine3.Name = "lblStatisticsSkillCapsDivine3"
        Me.lblStatisticsSkillCapsDivine3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsDivine3.TabIndex = 141
        Me.lblStatisticsSkillCapsDivine3.Text = "--"
        Me.lblStatisticsSkillCapsDivine3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSummoning2
        '
        Me.lblStatisticsSkillCapsSummoning2.AutoSize = True
        Me.lblStatisticsSkillCapsSummoning2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSummoning2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSummoning2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsSummoning2.Location = New System.Drawing.Point(555, 42)
        Me.lblStatisticsSkillCapsSummoning2.Name = "lblStatisticsSkillCapsSummoning2"
        Me.lblStatisticsSkillCapsSummoning2.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsSummoning2.TabIndex = 126
        Me.lblStatisticsSkillCapsSummoning2.Text = "--"
        Me.lblStatisticsSkillCapsSummoning2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label956
        '
        Me.Label956.AutoSize = True
        Me.Label956.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label956.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label956.Location = New System.Drawing.Point(3, 0)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(86, 21)
        Me.Label956.TabIndex = 55
        Me.Label956.Text = "Divine"
        Me.Label956.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDark2
        '
        Me.lblStatisticsSkillCapsDark2.AutoSize = True
        Me.lblStatisticsSkillCapsDark2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDark2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDark2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsDark2.Location = New System.Drawing.Point(463, 42)
        Me.lblStatisticsSkillCapsDark2.Name = "lblStatisticsSkillCapsDark2"
        Me.lblStatisticsSkillCapsDark2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDark2.TabIndex = 125
        Me.lblStatisticsSkillCapsDark2.Text = "--"
        Me.lblStatisticsSkillCapsDark2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label954
        '
        Me.Label954.AutoSize = True
        Me.Label954.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label954.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label954.Location = New System.Drawing.Point(95, 0)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(86, 21)
        Me.Label954.TabIndex = 57
        Me.Label954.Text = "Healing"
        Me.Label954.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsElemental2
        '
        Me.lblStatisticsSkillCapsElemental2.AutoSize = True
        Me.lblStatisticsSkillCapsElemental2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsElemental2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsElemental2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsElemental2.Location = New System.Drawing.Point(371, 42)
        Me.lblStatisticsSkillCapsElemental2.Name = "lblStatisticsSkillCapsElemental2"
        Me.lblStatisticsSkillCapsElemental2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsElemental2.TabIndex = 124
        Me.lblStatisticsSkillCapsElemental2.Text = "--"
        Me.lblStatisticsSkillCapsElemental2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label952
        '
        Me.Label952.AutoSize = True
        Me.Label952.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label952.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label952.Location = New System.Drawing.Point(187, 0)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(86, 21)
        Me.Label952.TabIndex = 59
        Me.Label952.Text = "Enhancing"
        Me.Label952.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnfeebling2
        '
        Me.lblStatisticsSkillCapsEnfeebling2.AutoSize = True
        Me.lblStatisticsSkillCapsEnfeebling2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnfeebling2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnfeebling2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsEnfeebling2.Location = New System.Drawing.Point(279, 42)
        Me.lblStatisticsSkillCapsEnfeebling2.Name = "lblStatisticsSkillCapsEnfeebling2"
        Me.lblStatisticsSkillCapsEnfeebling2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEnfeebling2.TabIndex = 123
        Me.lblStatisticsSkillCapsEnfeebling2.Text = "--"
        Me.lblStatisticsSkillCapsEnfeebling2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label950
        '
        Me.Label950.AutoSize = True
        Me.Label950.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label950.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.Location = New System.Drawing.Point(279, 0)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(86, 21)
        Me.Label950.TabIndex = 61
        Me.Label950.Text = "Enfeebling"
        Me.Label950.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnhancing2
        '
        Me.lblStatisticsSkillCapsEnhancing2.AutoSize = True
        Me.lblStatisticsSkillCapsEnhancing2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnhancing2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnhancing2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsEnhancing2.Location = New System.Drawing.Point(187, 42)
        Me.lblStatisticsSkillCapsEnhancing2.Name = "lblStatisticsSkillCapsEnhancing2"
        Me.lblStatisticsSkillCapsEnhancing2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEnhancing2.TabIndex = 122
        Me.lblStatisticsSkillCapsEnhancing2.Text = "--"
        Me.lblStatisticsSkillCapsEnhancing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label948
        '
        Me.Label948.AutoSize = True
        Me.Label948.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label948.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.Location = New System.Drawing.Point(371, 0)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(86, 21)
        Me.Label948.TabIndex = 63
        Me.Label948.Text = "Elemental"
        Me.Label948.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHealing2
        '
        Me.lblStatisticsSkillCapsHealing2.AutoSize = True
        Me.lblStatisticsSkillCapsHealing2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHealing2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHealing2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsHealing2.Location = New System.Drawing.Point(95, 42)
        Me.lblStatisticsSkillCapsHealing2.Name = "lblStatisticsSkillCapsHealing2"
        Me.lblStatisticsSkillCapsHealing2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsHealing2.TabIndex = 121
        Me.lblStatisticsSkillCapsHealing2.Text = "--"
        Me.lblStatisticsSkillCapsHealing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label946
        '
        Me.Label946.AutoSize = True
        Me.Label946.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label946.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label946.Location = New System.Drawing.Point(463, 0)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(86, 21)
        Me.Label946.TabIndex = 65
        Me.Label946.Text = "Dark"
        Me.Label946.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSummoning
        '
        Me.lblStatisticsSkillCapsSummoning.AutoSize = True
        Me.lblStatisticsSkillCapsSummoning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSummoning.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSummoning.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsSummoning.Location = New System.Drawing.Point(555, 21)
        Me.lblStatisticsSkillCapsSummoning.Name = "lblStatisticsSkillCapsSummoning"
        Me.lblStatisticsSkillCapsSummoning.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsSummoning.TabIndex = 104
        Me.lblStatisticsSkillCapsSummoning.Text = "--"
        Me.lblStatisticsSkillCapsSummoning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDivine2
        '
        Me.lblStatisticsSkillCapsDivine2.AutoSize = True
        Me.lblStatisticsSkillCapsDivine2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDivine2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDivine2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsDivine2.Location = New System.Drawing.Point(3, 42)
        Me.lblStatisticsSkillCapsDivine2.Name = "lblStatisticsSkillCapsDivine2"
        Me.lblStatisticsSkillCapsDivine2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDivine2.TabIndex = 120
        Me.lblStatisticsSkillCapsDivine2.Text = "--"
        Me.lblStatisticsSkillCapsDivine2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label944.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label944.Location = New System.Drawing.Point(555, 0)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(90, 21)
        Me.Label944.TabIndex = 67
        Me.Label944.Text = "Summoning"
        Me.Label944.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDivine
        '
        Me.lblStatisticsSkillCapsDivine.AutoSize = True
        Me.lblStatisticsSkillCapsDivine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDivine.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDivine.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsDivine.Location = New System.Drawing.Point(3, 21)
        Me.lblStatisticsSkillCapsDivine.Name = "lblStatisticsSkillCapsDivine"
        Me.lblStatisticsSkillCapsDivine.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDivine.TabIndex = 93
        Me.lblStatisticsSkillCapsDivine.Text = "--"
        Me.lblStatisticsSkillCapsDivine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDark
        '
        Me.lblStatisticsSkillCapsDark.AutoSize = True
        Me.lblStatisticsSkillCapsDark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDark.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDark.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsDark.Location = New System.Drawing.Point(463, 21)
        Me.lblStatisticsSkillCapsDark.Name = "lblStatisticsSkillCapsDark"
        Me.lblStatisticsSkillCapsDark.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDark.TabIndex = 103
        Me.lblStatisticsSkillCapsDark.Text = "--"
        Me.lblStatisticsSkillCapsDark.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHealing
        '
        Me.lblStatisticsSkillCapsHealing.AutoSize = True
        Me.lblStatisticsSkillCapsHealing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHealing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHealing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsHealing.Location = New System.Drawing.Point(95, 21)
        Me.lblStatisticsSkillCapsHealing.Name = "lblStatisticsSkillCapsHealing"
        Me.lblStatisticsSkillCapsHealing.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsHealing.TabIndex = 95
        Me.lblStatisticsSkillCapsHealing.Text = "--"
        Me.lblStatisticsSkillCapsHealing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnhancing
        '
        Me.lblStatisticsSkillCapsEnhancing.AutoSize = True
        Me.lblStatisticsSkillCapsEnhancing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnhancing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnhancing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsEnhancing.Location = New System.Drawing.Point(187, 21)
        Me.lblStatisticsSkillCapsEnhancing.Name = "lblStatisticsSkillCapsEnhancing"
        Me.lblStatisticsSkillCapsEnhancing.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEnhancing.TabIndex = 97
        Me.lblStatisticsSkillCapsEnhancing.Text = "--"
        Me.lblStatisticsSkillCapsEnhancing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEnfeebling
        '
        Me.lblStatisticsSkillCapsEnfeebling.AutoSize = True
        Me.lblStatisticsSkillCapsEnfeebling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEnfeebling.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEnfeebling.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsEnfeebling.Location = New System.Drawing.Point(279, 21)
        Me.lblStatisticsSkillCapsEnfeebling.Name = "lblStatisticsSkillCapsEnfeebling"
        Me.lblStatisticsSkillCapsEnfeebling.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEnfeebling.TabIndex = 99
        Me.lblStatisticsSkillCapsEnfeebling.Text = "--"
        Me.lblStatisticsSkillCapsEnfeebling.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsElemental
        '
        Me.lblStatisticsSkillCapsElemental.AutoSize = True
        Me.lblStatisticsSkillCapsElemental.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsElemental.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsElemental.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsElemental.Location = New System.Drawing.Point(371, 21)
        Me.lblStatisticsSkillCapsElemental.Name = "lblStatisticsSkillCapsElemental"
        Me.lblStatisticsSkillCapsElemental.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsElemental.TabIndex = 101
        Me.lblStatisticsSkillCapsElemental.Text = "--"
        Me.lblStatisticsSkillCapsElemental.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox549
        '
        Me.GroupBox549.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox549.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox549.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox549.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox549.Name = "GroupBox549"
        Me.GroupBox549.Size = New System.Drawing.Size(660, 293)
        Me.GroupBox549.TabIndex = 5
        Me.GroupBox549.TabStop = False
        Me.GroupBox549.Text = "Combat Skills"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsParrying3, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsShield3, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsEvasion3, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsGuard3, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsThrowing3, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsParrying2, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label837, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsParrying, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsShield2, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label841, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsEvasion2, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsShield, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label845, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsGuard2, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label849, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsEvasion, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsThrowing2, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label838, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsThrowing, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblStatisticsSkillCapsGuard, 1, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 202)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(648, 85)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'lblStatisticsSkillCapsParrying3
        '
        Me.lblStatisticsSkillCapsParrying3.AutoSize = True
        Me.lblStatisticsSkillCapsParrying3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsParrying3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsParrying3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsParrying3.Location = New System.Drawing.Point(371, 63)
        Me.lblStatisticsSkillCapsParrying3.Name = "lblStatisticsSkillCapsParrying3"
        Me.lblStatisticsSkillCapsParrying3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsParrying3.TabIndex = 141
        Me.lblStatisticsSkillCapsParrying3.Text = "--"
        Me.lblStatisticsSkillCapsParrying3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsShield3
        '
        Me.lblStatisticsSkillCapsShield3.AutoSize = True
        Me.lblStatisticsSkillCapsShield3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsShield3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsShield3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsShield3.Location = New System.Drawing.Point(279, 63)
        Me.lblStatisticsSkillCapsShield3.Name = "lblStatisticsSkillCapsShield3"
        Me.lblStatisticsSkillCapsShield3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsShield3.TabIndex = 141
        Me.lblStatisticsSkillCapsShield3.Text = "--"
        Me.lblStatisticsSkillCapsShield3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEvasion3
        '
        Me.lblStatisticsSkillCapsEvasion3.AutoSize = True
        Me.lblStatisticsSkillCapsEvasion3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEvasion3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEvasion3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsEvasion3.Location = New System.Drawing.Point(187, 63)
        Me.lblStatisticsSkillCapsEvasion3.Name = "lblStatisticsSkillCapsEvasion3"
        Me.lblStatisticsSkillCapsEvasion3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsEvasion3.TabIndex = 141
        Me.lblStatisticsSkillCapsEvasion3.Text = "--"
        Me.lblStatisticsSkillCapsEvasion3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGuard3
        '
        Me.lblStatisticsSkillCapsGuard3.AutoSize = True
        Me.lblStatisticsSkillCapsGuard3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGuard3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGuard3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsGuard3.Location = New System.Drawing.Point(95, 63)
        Me.lblStatisticsSkillCapsGuard3.Name = "lblStatisticsSkillCapsGuard3"
        Me.lblStatisticsSkillCapsGuard3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsGuard3.TabIndex = 141
        Me.lblStatisticsSkillCapsGuard3.Text = "--"
        Me.lblStatisticsSkillCapsGuard3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsThrowing3
        '
        Me.lblStatisticsSkillCapsThrowing3.AutoSize = True
        Me.lblStatisticsSkillCapsThrowing3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsThrowing3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsThrowing3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsThrowing3.Location = New System.Drawing.Point(3, 63)
        Me.lblStatisticsSkillCapsThrowing3.Name = "lblStatisticsSkillCapsThrowing3"
        Me.lblStatisticsSkillCapsThrowing3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsThrowing3.TabIndex = 141
        Me.lblStatisticsSkillCapsThrowing3.Text = "--"
        Me.lblStatisticsSkillCapsThrowing3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsParrying2
        '
        Me.lblStatisticsSkillCapsParrying2.AutoSize = True
        Me.lblStatisticsSkillCapsParrying2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsParrying2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsParrying2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsParrying2.Location = New System.Drawing.Point(371, 42)
        Me.lblStatisticsSkillCapsParrying2.Name = "lblStatisticsSkillCapsParrying2"
        Me.lblStatisticsSkillCapsParrying2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsParrying2.TabIndex = 132
        Me.lblStatisticsSkillCapsParrying2.Text = "--"
        Me.lblStatisticsSkillCapsParrying2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label837.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.Location = New System.Drawing.Point(3, 0)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(86, 21)
        Me.Label837.TabIndex = 83
        Me.Label837.Text = "Throwing"
        Me.Label837.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsParrying
        '
        Me.lblStatisticsSkillCapsParrying.AutoSize = True
        Me.lblStatisticsSkillCapsParrying.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsParrying.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsParrying.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsParrying.Location = New System.Drawing.Point(371, 21)
        Me.lblStatisticsSkillCapsParrying.Name = "lblStatisticsSkillCapsParrying"
        Me.lblStatisticsSkillCapsParrying.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsParrying.TabIndex = 127
        Me.lblStatisticsSkillCapsParrying.Text = "--"
        Me.lblStatisticsSkillCapsParrying.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsShield2
        '
        Me.lblStatisticsSkillCapsShield2.AutoSize = True
        Me.lblStatisticsSkillCapsShield2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsShield2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsShield2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsShield2.Location = New System.Drawing.Point(279, 42)
        Me.lblStatisticsSkillCapsShield2.Name = "lblStatisticsSkillCapsShield2"
        Me.lblStatisticsSkillCapsShield2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsShield2.TabIndex = 131
        Me.lblStatisticsSkillCapsShield2.Text = "--"
        Me.lblStatisticsSkillCapsShield2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label841.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.Location = New System.Drawing.Point(95, 0)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(86, 21)
        Me.Label841.TabIndex = 85
        Me.Label841.Text = "Guard"
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEvasion2
        '
        Me.lblStatisticsSkillCapsEvasion2.AutoSize = True
        Me.lblStatisticsSkillCapsEvasion2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEvasion2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEvasion2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsEvasion2.Location = New System.Drawing.Point(187, 42)
        Me.lblStatisticsSkillCapsEvasion2.Name = "lblStatisticsSkillCapsEvasion2"
        Me.lblStatisticsSkillCapsEvasion2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEvasion2.TabIndex = 130
        Me.lblStatisticsSkillCapsEvasion2.Text = "--"
        Me.lblStatisticsSkillCapsEvasion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsShield
        '
        Me.lblStatisticsSkillCapsShield.AutoSize = True
        Me.lblStatisticsSkillCapsShield.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsShield.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsShield.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsShield.Location = New System.Drawing.Point(279, 21)
        Me.lblStatisticsSkillCapsShield.Name = "lblStatisticsSkillCapsShield"
        Me.lblStatisticsSkillCapsShield.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsShield.TabIndex = 125
        Me.lblStatisticsSkillCapsShield.Text = "--"
        Me.lblStatisticsSkillCapsShield.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label845.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(187, 0)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(86, 21)
        Me.Label845.TabIndex = 87
        Me.Label845.Text = "Evasion"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGuard2
        '
        Me.lblStatisticsSkillCapsGuard2.AutoSize = True
        Me.lblStatisticsSkillCapsGuard2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGuard2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGuard2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsGuard2.Location = New System.Drawing.Point(95, 42)
        Me.lblStatisticsSkillCapsGuard2.Name = "lblStatisticsSkillCapsGuard2"
        Me.lblStatisticsSkillCapsGuard2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGuard2.TabIndex = 129
        Me.lblStatisticsSkillCapsGuard2.Text = "--"
        Me.lblStatisticsSkillCapsGuard2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label849.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.Location = New System.Drawing.Point(279, 0)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(86, 21)
        Me.Label849.TabIndex = 89
        Me.Label849.Text = "Shield"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsEvasion
        '
        Me.lblStatisticsSkillCapsEvasion.AutoSize = True
        Me.lblStatisticsSkillCapsEvasion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsEvasion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsEvasion.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsEvasion.Location = New System.Drawing.Point(187, 21)
        Me.lblStatisticsSkillCapsEvasion.Name = "lblStatisticsSkillCapsEvasion"
        Me.lblStatisticsSkillCapsEvasion.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsEvasion.TabIndex = 123
        Me.lblStatisticsSkillCapsEvasion.Text = "--"
        Me.lblStatisticsSkillCapsEvasion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsThrowing2
        '
        Me.lblStatisticsSkillCapsThrowing2.AutoSize = True
        Me.lblStatisticsSkillCapsThrowing2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsThrowing2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsThrowing2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsThrowing2.Location = New System.Drawing.Point(3, 42)
        Me.lblStatisticsSkillCapsThrowing2.Name = "lblStatisticsSkillCapsThrowing2"
        Me.lblStatisticsSkillCapsThrowing2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsThrowing2.TabIndex = 128
        Me.lblStatisticsSkillCapsThrowing2.Text = "--"
        Me.lblStatisticsSkillCapsThrowing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label838
        '
        Me.Label838.AutoSize = True
        Me.Label838.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label838.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(371, 0)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(86, 21)
        Me.Label838.TabIndex = 92
        Me.Label838.Text = "Parrying"
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsThrowing
        '
        Me.lblStatisticsSkillCapsThrowing.AutoSize = True
        Me.lblStatisticsSkillCapsThrowing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsThrowing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsThrowing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsThrowing.Location = New System.Drawing.Point(3, 21)
        Me.lblStatisticsSkillCapsThrowing.Name = "lblStatisticsSkillCapsThrowing"
        Me.lblStatisticsSkillCapsThrowing.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsThrowing.TabIndex = 119
        Me.lblStatisticsSkillCapsThrowing.Text = "--"
        Me.lblStatisticsSkillCapsThrowing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGuard
        '
        Me.lblStatisticsSkillCapsGuard.AutoSize = True
        Me.lblStatisticsSkillCapsGuard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGuard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGuard.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsGuard.Location = New System.Drawing.Point(95, 21)
        Me.lblStatisticsSkillCapsGuard.Name = "lblStatisticsSkillCapsGuard"
        Me.lblStatisticsSkillCapsGuard.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGuard.TabIndex = 121
        Me.lblStatisticsSkillCapsGuard.Text = "--"
        Me.lblStatisticsSkillCapsGuard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsMarksmanship3, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsArchery3, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsStaff3, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsClub3, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsGreatKatana3, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsKatana3, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsPolearm3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsMarksmanship2, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label126, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsArchery2, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label134, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsStaff2, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label147, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsClub2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label149, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsGreatKatana2, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label153, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsKatana2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label157, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsMarksmanship, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsPolearm2, 0, 2)
    End Sub

End Class
