Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TableLayoutPanel2.Controls.Add(Me.Label161, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsPolearm, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsArchery, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsKatana, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsGreatKatana, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsClub, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatisticsSkillCapsStaff, 4, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 111)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(648, 85)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'lblStatisticsSkillCapsMarksmanship3
        '
        Me.lblStatisticsSkillCapsMarksmanship3.AutoSize = True
        Me.lblStatisticsSkillCapsMarksmanship3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsMarksmanship3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsMarksmanship3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsMarksmanship3.Location = New System.Drawing.Point(555, 63)
        Me.lblStatisticsSkillCapsMarksmanship3.Name = "lblStatisticsSkillCapsMarksmanship3"
        Me.lblStatisticsSkillCapsMarksmanship3.Size = New System.Drawing.Size(90, 22)
        Me.lblStatisticsSkillCapsMarksmanship3.TabIndex = 141
        Me.lblStatisticsSkillCapsMarksmanship3.Text = "--"
        Me.lblStatisticsSkillCapsMarksmanship3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsArchery3
        '
        Me.lblStatisticsSkillCapsArchery3.AutoSize = True
        Me.lblStatisticsSkillCapsArchery3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsArchery3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsArchery3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsArchery3.Location = New System.Drawing.Point(463, 63)
        Me.lblStatisticsSkillCapsArchery3.Name = "lblStatisticsSkillCapsArchery3"
        Me.lblStatisticsSkillCapsArchery3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsArchery3.TabIndex = 141
        Me.lblStatisticsSkillCapsArchery3.Text = "--"
        Me.lblStatisticsSkillCapsArchery3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsStaff3
        '
        Me.lblStatisticsSkillCapsStaff3.AutoSize = True
        Me.lblStatisticsSkillCapsStaff3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsStaff3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsStaff3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsStaff3.Location = New System.Drawing.Point(371, 63)
        Me.lblStatisticsSkillCapsStaff3.Name = "lblStatisticsSkillCapsStaff3"
        Me.lblStatisticsSkillCapsStaff3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsStaff3.TabIndex = 141
        Me.lblStatisticsSkillCapsStaff3.Text = "--"
        Me.lblStatisticsSkillCapsStaff3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsClub3
        '
        Me.lblStatisticsSkillCapsClub3.AutoSize = True
        Me.lblStatisticsSkillCapsClub3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsClub3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsClub3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsClub3.Location = New System.Drawing.Point(279, 63)
        Me.lblStatisticsSkillCapsClub3.Name = "lblStatisticsSkillCapsClub3"
        Me.lblStatisticsSkillCapsClub3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsClub3.TabIndex = 141
        Me.lblStatisticsSkillCapsClub3.Text = "--"
        Me.lblStatisticsSkillCapsClub3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatKatana3
        '
        Me.lblStatisticsSkillCapsGreatKatana3.AutoSize = True
        Me.lblStatisticsSkillCapsGreatKatana3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatKatana3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatKatana3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsGreatKatana3.Location = New System.Drawing.Point(187, 63)
        Me.lblStatisticsSkillCapsGreatKatana3.Name = "lblStatisticsSkillCapsGreatKatana3"
        Me.lblStatisticsSkillCapsGreatKatana3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsGreatKatana3.TabIndex = 141
        Me.lblStatisticsSkillCapsGreatKatana3.Text = "--"
        Me.lblStatisticsSkillCapsGreatKatana3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsKatana3
        '
        Me.lblStatisticsSkillCapsKatana3.AutoSize = True
        Me.lblStatisticsSkillCapsKatana3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsKatana3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsKatana3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsKatana3.Location = New System.Drawing.Point(95, 63)
        Me.lblStatisticsSkillCapsKatana3.Name = "lblStatisticsSkillCapsKatana3"
        Me.lblStatisticsSkillCapsKatana3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsKatana3.TabIndex = 141
        Me.lblStatisticsSkillCapsKatana3.Text = "--"
        Me.lblStatisticsSkillCapsKatana3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsPolearm3
        '
        Me.lblStatisticsSkillCapsPolearm3.AutoSize = True
        Me.lblStatisticsSkillCapsPolearm3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsPolearm3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsPolearm3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsPolearm3.Location = New System.Drawing.Point(3, 63)
        Me.lblStatisticsSkillCapsPolearm3.Name = "lblStatisticsSkillCapsPolearm3"
        Me.lblStatisticsSkillCapsPolearm3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsPolearm3.TabIndex = 141
        Me.lblStatisticsSkillCapsPolearm3.Text = "--"
        Me.lblStatisticsSkillCapsPolearm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsMarksmanship2
        '
        Me.lblStatisticsSkillCapsMarksmanship2.AutoSize = True
        Me.lblStatisticsSkillCapsMarksmanship2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsMarksmanship2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsMarksmanship2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsMarksmanship2.Location = New System.Drawing.Point(555, 42)
        Me.lblStatisticsSkillCapsMarksmanship2.Name = "lblStatisticsSkillCapsMarksmanship2"
        Me.lblStatisticsSkillCapsMarksmanship2.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsMarksmanship2.TabIndex = 139
        Me.lblStatisticsSkillCapsMarksmanship2.Text = "--"
        Me.lblStatisticsSkillCapsMarksmanship2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(3, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(86, 21)
        Me.Label126.TabIndex = 69
        Me.Label126.Text = "Polearm"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsArchery2
        '
        Me.lblStatisticsSkillCapsArchery2.AutoSize = True
        Me.lblStatisticsSkillCapsArchery2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsArchery2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsArchery2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsArchery2.Location = New System.Drawing.Point(463, 42)
        Me.lblStatisticsSkillCapsArchery2.Name = "lblStatisticsSkillCapsArchery2"
        Me.lblStatisticsSkillCapsArchery2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsArchery2.TabIndex = 138
        Me.lblStatisticsSkillCapsArchery2.Text = "--"
        Me.lblStatisticsSkillCapsArchery2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(95, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(86, 21)
        Me.Label134.TabIndex = 71
        Me.Label134.Text = "Katana"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsStaff2
        '
        Me.lblStatisticsSkillCapsStaff2.AutoSize = True
        Me.lblStatisticsSkillCapsStaff2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsStaff2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsStaff2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsStaff2.Location = New System.Drawing.Point(371, 42)
        Me.lblStatisticsSkillCapsStaff2.Name = "lblStatisticsSkillCapsStaff2"
        Me.lblStatisticsSkillCapsStaff2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsStaff2.TabIndex = 137
        Me.lblStatisticsSkillCapsStaff2.Text = "--"
        Me.lblStatisticsSkillCapsStaff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(187, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(86, 21)
        Me.Label147.TabIndex = 73
        Me.Label147.Text = "Great Katana"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsClub2
        '
        Me.lblStatisticsSkillCapsClub2.AutoSize = True
        Me.lblStatisticsSkillCapsClub2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsClub2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsClub2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsClub2.Location = New System.Drawing.Point(279, 42)
        Me.lblStatisticsSkillCapsClub2.Name = "lblStatisticsSkillCapsClub2"
        Me.lblStatisticsSkillCapsClub2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsClub2.TabIndex = 136
        Me.lblStatisticsSkillCapsClub2.Text = "--"
        Me.lblStatisticsSkillCapsClub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(279, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(86, 21)
        Me.Label149.TabIndex = 75
        Me.Label149.Text = "Club"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatKatana2
        '
        Me.lblStatisticsSkillCapsGreatKatana2.AutoSize = True
        Me.lblStatisticsSkillCapsGreatKatana2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatKatana2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatKatana2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsGreatKatana2.Location = New System.Drawing.Point(187, 42)
        Me.lblStatisticsSkillCapsGreatKatana2.Name = "lblStatisticsSkillCapsGreatKatana2"
        Me.lblStatisticsSkillCapsGreatKatana2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatKatana2.TabIndex = 135
        Me.lblStatisticsSkillCapsGreatKatana2.Text = "--"
        Me.lblStatisticsSkillCapsGreatKatana2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(371, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(86, 21)
        Me.Label153.TabIndex = 77
        Me.Label153.Text = "Staff"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsKatana2
        '
        Me.lblStatisticsSkillCapsKatana2.AutoSize = True
        Me.lblStatisticsSkillCapsKatana2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsKatana2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsKatana2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsKatana2.Location = New System.Drawing.Point(95, 42)
        Me.lblStatisticsSkillCapsKatana2.Name = "lblStatisticsSkillCapsKatana2"
        Me.lblStatisticsSkillCapsKatana2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsKatana2.TabIndex = 134
        Me.lblStatisticsSkillCapsKatana2.Text = "--"
        Me.lblStatisticsSkillCapsKatana2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(463, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(86, 21)
        Me.Label157.TabIndex = 79
        Me.Label157.Text = "Archery"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsMarksmanship
        '
        Me.lblStatisticsSkillCapsMarksmanship.AutoSize = True
        Me.lblStatisticsSkillCapsMarksmanship.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsMarksmanship.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsMarksmanship.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsMarksmanship.Location = New System.Drawing.Point(555, 21)
        Me.lblStatisticsSkillCapsMarksmanship.Name = "lblStatisticsSkillCapsMarksmanship"
        Me.lblStatisticsSkillCapsMarksmanship.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsMarksmanship.TabIndex = 117
        Me.lblStatisticsSkillCapsMarksmanship.Text = "--"
        Me.lblStatisticsSkillCapsMarksmanship.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsPolearm2
        '
        Me.lblStatisticsSkillCapsPolearm2.AutoSize = True
        Me.lblStatisticsSkillCapsPolearm2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsPolearm2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsPolearm2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsPolearm2.Location = New System.Drawing.Point(3, 42)
        Me.lblStatisticsSkillCapsPolearm2.Name = "lblStatisticsSkillCapsPolearm2"
        Me.lblStatisticsSkillCapsPolearm2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsPolearm2.TabIndex = 133
        Me.lblStatisticsSkillCapsPolearm2.Text = "--"
        Me.lblStatisticsSkillCapsPolearm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(555, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(90, 21)
        Me.Label161.TabIndex = 81
        Me.Label161.Text = "Marksmanship"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsPolearm
        '
        Me.lblStatisticsSkillCapsPolearm.AutoSize = True
        Me.lblStatisticsSkillCapsPolearm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsPolearm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsPolearm.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsPolearm.Location = New System.Drawing.Point(3, 21)
        Me.lblStatisticsSkillCapsPolearm.Name = "lblStatisticsSkillCapsPolearm"
        Me.lblStatisticsSkillCapsPolearm.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsPolearm.TabIndex = 106
        Me.lblStatisticsSkillCapsPolearm.Text = "--"
        Me.lblStatisticsSkillCapsPolearm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsArchery
        '
        Me.lblStatisticsSkillCapsArchery.AutoSize = True
        Me.lblStatisticsSkillCapsArchery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsArchery.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsArchery.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsArchery.Location = New System.Drawing.Point(463, 21)
        Me.lblStatisticsSkillCapsArchery.Name = "lblStatisticsSkillCapsArchery"
        Me.lblStatisticsSkillCapsArchery.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsArchery.TabIndex = 116
        Me.lblStatisticsSkillCapsArchery.Text = "--"
        Me.lblStatisticsSkillCapsArchery.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsKatana
        '
        Me.lblStatisticsSkillCapsKatana.AutoSize = True
        Me.lblStatisticsSkillCapsKatana.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsKatana.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsKatana.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsKatana.Location = New System.Drawing.Point(95, 21)
        Me.lblStatisticsSkillCapsKatana.Name = "lblStatisticsSkillCapsKatana"
        Me.lblStatisticsSkillCapsKatana.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsKatana.TabIndex = 108
        Me.lblStatisticsSkillCapsKatana.Text = "--"
        Me.lblStatisticsSkillCapsKatana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatKatana
        '
        Me.lblStatisticsSkillCapsGreatKatana.AutoSize = True
        Me.lblStatisticsSkillCapsGreatKatana.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatKatana.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatKatana.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsGreatKatana.Location = New System.Drawing.Point(187, 21)
        Me.lblStatisticsSkillCapsGreatKatana.Name = "lblStatisticsSkillCapsGreatKatana"
        Me.lblStatisticsSkillCapsGreatKatana.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatKatana.TabIndex = 110
        Me.lblStatisticsSkillCapsGreatKatana.Text = "--"
        Me.lblStatisticsSkillCapsGreatKatana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsClub
        '
        Me.lblStatisticsSkillCapsClub.AutoSize = True
        Me.lblStatisticsSkillCapsClub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsClub.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsClub.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsClub.Location = New System.Drawing.Point(279, 21)
        Me.lblStatisticsSkillCapsClub.Name = "lblStatisticsSkillCapsClub"
        Me.lblStatisticsSkillCapsClub.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsClub.TabIndex = 112
        Me.lblStatisticsSkillCapsClub.Text = "--"
        Me.lblStatisticsSkillCapsClub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsStaff
        '
        Me.lblStatisticsSkillCapsStaff.AutoSize = True
        Me.lblStatisticsSkillCapsStaff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsStaff.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsStaff.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsStaff.Location = New System.Drawing.Point(371, 21)
        Me.lblStatisticsSkillCapsStaff.Name = "lblStatisticsSkillCapsStaff"
        Me.lblStatisticsSkillCapsStaff.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsStaff.TabIndex = 114
        Me.lblStatisticsSkillCapsStaff.Text = "--"
        Me.lblStatisticsSkillCapsStaff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsScythe3, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatAxe3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsAxe3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatSword3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsSword3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsDagger3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsHandtoHand3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsScythe2, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatAxe2, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label77, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsAxe2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label73, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatSword2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label84, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsSword2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label94, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsDagger2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label106, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsHandtoHand2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label114, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsHandtoHand, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsDagger, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsSword, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatSword, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsAxe, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsGreatAxe, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatisticsSkillCapsScythe, 6, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(648, 85)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'lblStatisticsSkillCapsScythe3
        '
        Me.lblStatisticsSkillCapsScythe3.AutoSize = True
        Me.lblStatisticsSkillCapsScythe3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsScythe3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsScythe3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsScythe3.Location = New System.Drawing.Point(555, 63)
        Me.lblStatisticsSkillCapsScythe3.Name = "lblStatisticsSkillCapsScythe3"
        Me.lblStatisticsSkillCapsScythe3.Size = New System.Drawing.Size(90, 22)
        Me.lblStatisticsSkillCapsScythe3.TabIndex = 141
        Me.lblStatisticsSkillCapsScythe3.Text = "--"
        Me.lblStatisticsSkillCapsScythe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatAxe3
        '
        Me.lblStatisticsSkillCapsGreatAxe3.AutoSize = True
        Me.lblStatisticsSkillCapsGreatAxe3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatAxe3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatAxe3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsGreatAxe3.Location = New System.Drawing.Point(463, 63)
        Me.lblStatisticsSkillCapsGreatAxe3.Name = "lblStatisticsSkillCapsGreatAxe3"
        Me.lblStatisticsSkillCapsGreatAxe3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsGreatAxe3.TabIndex = 141
        Me.lblStatisticsSkillCapsGreatAxe3.Text = "--"
        Me.lblStatisticsSkillCapsGreatAxe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsAxe3
        '
        Me.lblStatisticsSkillCapsAxe3.AutoSize = True
        Me.lblStatisticsSkillCapsAxe3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsAxe3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsAxe3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsAxe3.Location = New System.Drawing.Point(371, 63)
        Me.lblStatisticsSkillCapsAxe3.Name = "lblStatisticsSkillCapsAxe3"
        Me.lblStatisticsSkillCapsAxe3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsAxe3.TabIndex = 141
        Me.lblStatisticsSkillCapsAxe3.Text = "--"
        Me.lblStatisticsSkillCapsAxe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatSword3
        '
        Me.lblStatisticsSkillCapsGreatSword3.AutoSize = True
        Me.lblStatisticsSkillCapsGreatSword3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatSword3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatSword3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsGreatSword3.Location = New System.Drawing.Point(279, 63)
        Me.lblStatisticsSkillCapsGreatSword3.Name = "lblStatisticsSkillCapsGreatSword3"
        Me.lblStatisticsSkillCapsGreatSword3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsGreatSword3.TabIndex = 141
        Me.lblStatisticsSkillCapsGreatSword3.Text = "--"
        Me.lblStatisticsSkillCapsGreatSword3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSword3
        '
        Me.lblStatisticsSkillCapsSword3.AutoSize = True
        Me.lblStatisticsSkillCapsSword3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSword3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSword3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsSword3.Location = New System.Drawing.Point(187, 63)
        Me.lblStatisticsSkillCapsSword3.Name = "lblStatisticsSkillCapsSword3"
        Me.lblStatisticsSkillCapsSword3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsSword3.TabIndex = 141
        Me.lblStatisticsSkillCapsSword3.Text = "--"
        Me.lblStatisticsSkillCapsSword3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDagger3
        '
        Me.lblStatisticsSkillCapsDagger3.AutoSize = True
        Me.lblStatisticsSkillCapsDagger3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDagger3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDagger3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsDagger3.Location = New System.Drawing.Point(95, 63)
        Me.lblStatisticsSkillCapsDagger3.Name = "lblStatisticsSkillCapsDagger3"
        Me.lblStatisticsSkillCapsDagger3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsDagger3.TabIndex = 141
        Me.lblStatisticsSkillCapsDagger3.Text = "--"
        Me.lblStatisticsSkillCapsDagger3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandtoHand3
        '
        Me.lblStatisticsSkillCapsHandtoHand3.AutoSize = True
        Me.lblStatisticsSkillCapsHandtoHand3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandtoHand3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandtoHand3.ForeColor = System.Drawing.Color.Blue
        Me.lblStatisticsSkillCapsHandtoHand3.Location = New System.Drawing.Point(3, 63)
        Me.lblStatisticsSkillCapsHandtoHand3.Name = "lblStatisticsSkillCapsHandtoHand3"
        Me.lblStatisticsSkillCapsHandtoHand3.Size = New System.Drawing.Size(86, 22)
        Me.lblStatisticsSkillCapsHandtoHand3.TabIndex = 141
        Me.lblStatisticsSkillCapsHandtoHand3.Text = "--"
        Me.lblStatisticsSkillCapsHandtoHand3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsScythe2
        '
        Me.lblStatisticsSkillCapsScythe2.AutoSize = True
        Me.lblStatisticsSkillCapsScythe2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsScythe2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsScythe2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsScythe2.Location = New System.Drawing.Point(555, 42)
        Me.lblStatisticsSkillCapsScythe2.Name = "lblStatisticsSkillCapsScythe2"
        Me.lblStatisticsSkillCapsScythe2.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsScythe2.TabIndex = 146
        Me.lblStatisticsSkillCapsScythe2.Text = "--"
        Me.lblStatisticsSkillCapsScythe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(3, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(86, 21)
        Me.Label68.TabIndex = 55
        Me.Label68.Text = "Hand-to-Hand"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatAxe2
        '
        Me.lblStatisticsSkillCapsGreatAxe2.AutoSize = True
        Me.lblStatisticsSkillCapsGreatAxe2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatAxe2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatAxe2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsGreatAxe2.Location = New System.Drawing.Point(463, 42)
        Me.lblStatisticsSkillCapsGreatAxe2.Name = "lblStatisticsSkillCapsGreatAxe2"
        Me.lblStatisticsSkillCapsGreatAxe2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatAxe2.TabIndex = 145
        Me.lblStatisticsSkillCapsGreatAxe2.Text = "--"
        Me.lblStatisticsSkillCapsGreatAxe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(95, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(86, 21)
        Me.Label77.TabIndex = 57
        Me.Label77.Text = "Dagger"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsAxe2
        '
        Me.lblStatisticsSkillCapsAxe2.AutoSize = True
        Me.lblStatisticsSkillCapsAxe2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsAxe2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsAxe2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsAxe2.Location = New System.Drawing.Point(371, 42)
        Me.lblStatisticsSkillCapsAxe2.Name = "lblStatisticsSkillCapsAxe2"
        Me.lblStatisticsSkillCapsAxe2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsAxe2.TabIndex = 144
        Me.lblStatisticsSkillCapsAxe2.Text = "--"
        Me.lblStatisticsSkillCapsAxe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(187, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(86, 21)
        Me.Label73.TabIndex = 59
        Me.Label73.Text = "Sword"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatSword2
        '
        Me.lblStatisticsSkillCapsGreatSword2.AutoSize = True
        Me.lblStatisticsSkillCapsGreatSword2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatSword2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatSword2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsGreatSword2.Location = New System.Drawing.Point(279, 42)
        Me.lblStatisticsSkillCapsGreatSword2.Name = "lblStatisticsSkillCapsGreatSword2"
        Me.lblStatisticsSkillCapsGreatSword2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatSword2.TabIndex = 143
        Me.lblStatisticsSkillCapsGreatSword2.Text = "--"
        Me.lblStatisticsSkillCapsGreatSword2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(279, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(86, 21)
        Me.Label84.TabIndex = 61
        Me.Label84.Text = "Great Sword"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSword2
        '
        Me.lblStatisticsSkillCapsSword2.AutoSize = True
        Me.lblStatisticsSkillCapsSword2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSword2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSword2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsSword2.Location = New System.Drawing.Point(187, 42)
        Me.lblStatisticsSkillCapsSword2.Name = "lblStatisticsSkillCapsSword2"
        Me.lblStatisticsSkillCapsSword2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsSword2.TabIndex = 142
        Me.lblStatisticsSkillCapsSword2.Text = "--"
        Me.lblStatisticsSkillCapsSword2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(371, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(86, 21)
        Me.Label94.TabIndex = 63
        Me.Label94.Text = "Axe"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDagger2
        '
        Me.lblStatisticsSkillCapsDagger2.AutoSize = True
        Me.lblStatisticsSkillCapsDagger2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDagger2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDagger2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsDagger2.Location = New System.Drawing.Point(95, 42)
        Me.lblStatisticsSkillCapsDagger2.Name = "lblStatisticsSkillCapsDagger2"
        Me.lblStatisticsSkillCapsDagger2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDagger2.TabIndex = 141
        Me.lblStatisticsSkillCapsDagger2.Text = "--"
        Me.lblStatisticsSkillCapsDagger2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(463, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(86, 21)
        Me.Label106.TabIndex = 65
        Me.Label106.Text = "Great Axe"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandtoHand2
        '
        Me.lblStatisticsSkillCapsHandtoHand2.AutoSize = True
        Me.lblStatisticsSkillCapsHandtoHand2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandtoHand2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandtoHand2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblStatisticsSkillCapsHandtoHand2.Location = New System.Drawing.Point(3, 42)
        Me.lblStatisticsSkillCapsHandtoHand2.Name = "lblStatisticsSkillCapsHandtoHand2"
        Me.lblStatisticsSkillCapsHandtoHand2.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsHandtoHand2.TabIndex = 140
        Me.lblStatisticsSkillCapsHandtoHand2.Text = "--"
        Me.lblStatisticsSkillCapsHandtoHand2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(555, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(90, 21)
        Me.Label114.TabIndex = 67
        Me.Label114.Text = "Scythe"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsHandtoHand
        '
        Me.lblStatisticsSkillCapsHandtoHand.AutoSize = True
        Me.lblStatisticsSkillCapsHandtoHand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsHandtoHand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsHandtoHand.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsHandtoHand.Location = New System.Drawing.Point(3, 21)
        Me.lblStatisticsSkillCapsHandtoHand.Name = "lblStatisticsSkillCapsHandtoHand"
        Me.lblStatisticsSkillCapsHandtoHand.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsHandtoHand.TabIndex = 93
        Me.lblStatisticsSkillCapsHandtoHand.Text = "--"
        Me.lblStatisticsSkillCapsHandtoHand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsDagger
        '
        Me.lblStatisticsSkillCapsDagger.AutoSize = True
        Me.lblStatisticsSkillCapsDagger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsDagger.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsDagger.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsDagger.Location = New System.Drawing.Point(95, 21)
        Me.lblStatisticsSkillCapsDagger.Name = "lblStatisticsSkillCapsDagger"
        Me.lblStatisticsSkillCapsDagger.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsDagger.TabIndex = 95
        Me.lblStatisticsSkillCapsDagger.Text = "--"
        Me.lblStatisticsSkillCapsDagger.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsSword
        '
        Me.lblStatisticsSkillCapsSword.AutoSize = True
        Me.lblStatisticsSkillCapsSword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsSword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsSword.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsSword.Location = New System.Drawing.Point(187, 21)
        Me.lblStatisticsSkillCapsSword.Name = "lblStatisticsSkillCapsSword"
        Me.lblStatisticsSkillCapsSword.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsSword.TabIndex = 97
        Me.lblStatisticsSkillCapsSword.Text = "--"
        Me.lblStatisticsSkillCapsSword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatSword
        '
        Me.lblStatisticsSkillCapsGreatSword.AutoSize = True
        Me.lblStatisticsSkillCapsGreatSword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatSword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatSword.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsGreatSword.Location = New System.Drawing.Point(279, 21)
        Me.lblStatisticsSkillCapsGreatSword.Name = "lblStatisticsSkillCapsGreatSword"
        Me.lblStatisticsSkillCapsGreatSword.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatSword.TabIndex = 99
        Me.lblStatisticsSkillCapsGreatSword.Text = "--"
        Me.lblStatisticsSkillCapsGreatSword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsAxe
        '
        Me.lblStatisticsSkillCapsAxe.AutoSize = True
        Me.lblStatisticsSkillCapsAxe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsAxe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsAxe.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsAxe.Location = New System.Drawing.Point(371, 21)
        Me.lblStatisticsSkillCapsAxe.Name = "lblStatisticsSkillCapsAxe"
        Me.lblStatisticsSkillCapsAxe.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsAxe.TabIndex = 101
        Me.lblStatisticsSkillCapsAxe.Text = "--"
        Me.lblStatisticsSkillCapsAxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsGreatAxe
        '
        Me.lblStatisticsSkillCapsGreatAxe.AutoSize = True
        Me.lblStatisticsSkillCapsGreatAxe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsGreatAxe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsGreatAxe.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsGreatAxe.Location = New System.Drawing.Point(463, 21)
        Me.lblStatisticsSkillCapsGreatAxe.Name = "lblStatisticsSkillCapsGreatAxe"
        Me.lblStatisticsSkillCapsGreatAxe.Size = New System.Drawing.Size(86, 21)
        Me.lblStatisticsSkillCapsGreatAxe.TabIndex = 103
        Me.lblStatisticsSkillCapsGreatAxe.Text = "--"
        Me.lblStatisticsSkillCapsGreatAxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatisticsSkillCapsScythe
        '
        Me.lblStatisticsSkillCapsScythe.AutoSize = True
        Me.lblStatisticsSkillCapsScythe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatisticsSkillCapsScythe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatisticsSkillCapsScythe.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatisticsSkillCapsScythe.Location = New System.Drawing.Point(555, 21)
        Me.lblStatisticsSkillCapsScythe.Name = "lblStatisticsSkillCapsScythe"
        Me.lblStatisticsSkillCapsScythe.Size = New System.Drawing.Size(90, 21)
        Me.lblStatisticsSkillCapsScythe.TabIndex = 104
        Me.lblStatisticsSkillCapsScythe.Text = "--"
        Me.lblStatisticsSkillCapsScythe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.GroupBox52)
        Me.GroupBox112.Controls.Add(Me.Label768)
        Me.GroupBox112.Controls.Add(Me.cmbStatisticsSkillCapsJob3)
        Me.GroupBox112.Controls.Add(Me.txtStatisticsSkillCapsLevel3)
        Me.GroupBox112.Controls.Add(Me.Label366)
        Me.GroupBox112.Controls.Add(Me.Label365)
        Me.GroupBox112.Controls.Add(Me.cmbStatisticsSkillCapsJob2)
        Me.GroupBox112.Controls.Add(Me.txtStatisticsSkillCapsLevel2)
        Me.GroupBox112.Controls.Add(Me.cmbStatisticsSkillCapsJob)
        Me.GroupBox112.Controls.Add(Me.txtStatisticsSkillCapsLevel)
        Me.GroupBox112.Location = New System.Drawing.Point(672, 6)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(214, 499)
        Me.GroupBox112.TabIndex = 2
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = "Player Information"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.TableLayoutPanel103)
        Me.GroupBox52.Location = New System.Drawing.Point(6, 102)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(202, 391)
        Me.GroupBox52.TabIndex = 63
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Skill Enhancements"
        '
        'TableLayoutPanel103
        '
        Me.TableLayoutPanel103.ColumnCount = 3
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 57.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.5!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.5!))
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements5Gear, 2, 5)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements5, 0, 5)
        Me.TableLayoutPanel103.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements4, 0, 4)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements4Merits, 1, 4)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements4Gear, 2, 4)
        Me.TableLayoutPanel103.Controls.Add(Me.Label87, 1, 0)
        Me.TableLayoutPanel103.Controls.Add(Me.Label89, 2, 0)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements1, 0, 1)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements1Merits, 1, 1)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements1Gear, 2, 1)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements3Gear, 2, 3)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements2, 0, 2)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements3Merits, 1, 3)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements2Gear, 2, 2)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements3, 0, 3)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements2Merits, 1, 2)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements5Merits, 1, 5)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements6, 0, 6)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements6Merits, 1, 6)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements6Gear, 2, 6)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements7, 0, 7)
        Me.TableLayoutPanel103.Controls.Add(Me.cmbStatisticsSkillCapsSkillEnhancements7Merits, 1, 7)
        Me.TableLayoutPanel103.Controls.Add(Me.txtStatisticsSkillCapsSkillEnhancements7Gear, 2, 7)
        Me.TableLayoutPanel103.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel103.Name = "TableLayoutPanel103"
        Me.TableLayoutPanel103.RowCount = 8
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0005!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.57136!))
        Me.TableLayoutPanel103.Size = New System.Drawing.Size(190, 365)
        Me.TableLayoutPanel103.TabIndex = 19
        '
        'txtStatisticsSkillCapsSkillEnhancements5Gear
        '
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.Enabled = False
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.Location = New System.Drawing.Point(155, 217)
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.MaxLength = 2
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.Name = "txtStatisticsSkillCapsSkillEnhancements5Gear"
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.TabIndex = 24
        Me.txtStatisticsSkillCapsSkillEnhancements5Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbStatisticsSkillCapsSkillEnhancements5
        '
        Me.cmbStatisticsSkillCapsSkillEnhancements5.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbStatisticsSkillCapsSkillEnhancements5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsSkillCapsSkillEnhancements5.FormattingEnabled = True
        Me.cmbStatisticsSkillCapsSkillEnhancements5.Items.AddRange(New Object() {"", "Hand-to-Hand", "Dagger", "Sword", "Great Sword", "Axe", "Great Axe", "Scythe", "Polearm", "Katana", "Great Katana", "Club", "Staff", "Archery", "Marksmanship", "Throwing", "Guard", "Evasion", "Shield", "Parrying", "Divine", "Healing", "Enhancing", "Enfeebling", "Elemental", "Dark", "Summoning", "Ninjutsu", "Singing", "String", "Wind", "Blue Magic", "Geomancy", "Handbell"})
        Me.cmbStatisticsSkillCapsSkillEnhancements5.Location = New System.Drawing.Point(3, 217)
        Me.cmbStatisticsSkillCapsSkillEnhancements5.MaxDropDownItems = 50
        Me.cmbStatisticsSkillCapsSkillEnhancements5.Name = "cmbStatisticsSkillCapsSkillEnhancements5"
        Me.cmbStatisticsSkillCapsSkillEnhancements5.Size = New System.Drawing.Size(102, 21)
        Me.cmbStatisticsSkillCapsSkillEnhancements5.TabIndex = 22
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Location = New System.Drawing.Point(3, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(102, 18)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "Skill"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbStatisticsSkillCapsSkillEnhancements4
        '
        Me.cmbStatisticsSkillCapsSkillEnhancements4.Dock = System.Windows.Forms.DockStyle.Top
    End Sub

End Class
