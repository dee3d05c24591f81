Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.tabApollyonSE.Controls.Add(Me.GroupBox314)
        Me.tabApollyonSE.Controls.Add(Me.GroupBox310)
        Me.tabApollyonSE.Controls.Add(Me.GroupBox311)
        Me.tabApollyonSE.Controls.Add(Me.GroupBox312)
        Me.tabApollyonSE.Text = "SE"
        Me.GroupBox314.Controls.Add(Me.TableLayoutPanel33)
        Me.GroupBox314.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox314.Size = New System.Drawing.Size(671, 263)
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.Controls.Add(Me.Label729, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label727, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label724, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label721, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label717, 2, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label709, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label703, 1, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label697, 2, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label692, 0, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.Label567, 1, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.Label711, 2, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.Label710, 0, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.Label705, 1, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.Label695, 2, 4)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel33.RowCount = 5
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(659, 237)
        Me.Label729.AutoSize = True
        Me.Label727.AutoSize = True
        Me.Label724.AutoSize = True
        Me.Label721.AutoSize = True
        Me.Label717.AutoSize = True
        Me.Label709.AutoSize = True
        Me.Label703.AutoSize = True
        Me.Label697.AutoSize = True
        Me.Label692.AutoSize = True
        Me.Label567.AutoSize = True
        Me.Label711.AutoSize = True
        Me.Label710.AutoSize = True
        Me.Label705.AutoSize = True
        Me.Label695.AutoSize = True
        Me.GroupBox310.Controls.Add(Me.Label748)
        Me.GroupBox310.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox310.Size = New System.Drawing.Size(840, 154)
        Me.Label748.AutoSize = True
        Me.Label748.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox311.Controls.Add(Me.TableLayoutPanel32)
        Me.GroupBox311.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox311.Size = New System.Drawing.Size(163, 151)
        Me.TableLayoutPanel32.ColumnCount = 2
        Me.TableLayoutPanel32.Controls.Add(Me.Label609, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label608, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label613, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label611, 1, 1)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel32.RowCount = 2
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(151, 125)
        Me.Label609.AutoSize = True
        Me.Label608.AutoSize = True
        Me.Label613.AutoSize = True
        Me.Label611.AutoSize = True
        Me.GroupBox312.Controls.Add(Me.TableLayoutPanel31)
        Me.GroupBox312.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox312.Size = New System.Drawing.Size(163, 106)
        Me.TableLayoutPanel31.ColumnCount = 2
        Me.TableLayoutPanel31.Controls.Add(Me.Label621, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label626, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label622, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label624, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label623, 0, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.Label625, 1, 2)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel31.RowCount = 3
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(151, 75)
        Me.Label621.AutoSize = True
        Me.Label626.AutoSize = True
        Me.Label622.AutoSize = True
        Me.Label624.AutoSize = True
        Me.Label623.AutoSize = True
        Me.Label625.AutoSize = True
        Me.tabApollyonCentral.Controls.Add(Me.GroupBox363)
        Me.tabApollyonCentral.Controls.Add(Me.GroupBox331)
        Me.tabApollyonCentral.Controls.Add(Me.GroupBox332)
        Me.tabApollyonCentral.Text = "Central"
        Me.GroupBox363.Controls.Add(Me.Label750)
        Me.GroupBox363.Location = New System.Drawing.Point(217, 6)
        Me.GroupBox363.Size = New System.Drawing.Size(629, 151)
        Me.Label750.AutoSize = True
        Me.Label750.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox331.Controls.Add(Me.TableLayoutPanel38)
        Me.GroupBox331.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox331.Size = New System.Drawing.Size(840, 266)
        Me.TableLayoutPanel38.ColumnCount = 3
        Me.TableLayoutPanel38.Controls.Add(Me.Label607, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label719, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label720, 2, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label733, 0, 1)
        Me.TableLayoutPanel38.Controls.Add(Me.Label735, 1, 1)
        Me.TableLayoutPanel38.Controls.Add(Me.Label737, 2, 1)
        Me.TableLayoutPanel38.Controls.Add(Me.Label832, 0, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.Label843, 1, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.Label941, 2, 2)
        Me.TableLayoutPanel38.Controls.Add(Me.Label938, 0, 3)
        Me.TableLayoutPanel38.Controls.Add(Me.Label936, 1, 3)
        Me.TableLayoutPanel38.Controls.Add(Me.Label924, 2, 3)
        Me.TableLayoutPanel38.Controls.Add(Me.Label851, 0, 4)
        Me.TableLayoutPanel38.Controls.Add(Me.Label850, 1, 4)
        Me.TableLayoutPanel38.Controls.Add(Me.Label848, 2, 4)
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel38.RowCount = 5
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(828, 204)
        Me.Label607.AutoSize = True
        Me.Label719.AutoSize = True
        Me.Label720.AutoSize = True
        Me.Label733.AutoSize = True
        Me.Label735.AutoSize = True
        Me.Label737.AutoSize = True
        Me.Label832.AutoSize = True
        Me.Label843.AutoSize = True
        Me.Label941.AutoSize = True
        Me.Label938.AutoSize = True
        Me.Label936.AutoSize = True
        Me.Label924.AutoSize = True
        Me.Label851.AutoSize = True
        Me.Label850.AutoSize = True
        Me.Label848.AutoSize = True
        Me.GroupBox332.Controls.Add(Me.TableLayoutPanel34)
        Me.GroupBox332.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox332.Size = New System.Drawing.Size(205, 106)
        Me.TableLayoutPanel34.ColumnCount = 2
        Me.TableLayoutPanel34.Controls.Add(Me.Label681, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.TableLayoutPanel37, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label680, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.TableLayoutPanel36, 1, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label679, 0, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.TableLayoutPanel35, 1, 2)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel34.RowCount = 3
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(190, 75)
        Me.Label681.AutoSize = True
        Me.TableLayoutPanel37.ColumnCount = 4
        Me.TableLayoutPanel37.Controls.Add(Me.Label686, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label674, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label675, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label676, 3, 0)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.RowCount = 1
        Me.Label686.AutoSize = True
        Me.Label674.AutoSize = True
        Me.Label675.AutoSize = True
        Me.Label676.AutoSize = True
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.Controls.Add(Me.Label677, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label685, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label684, 2, 0)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.RowCount = 1
        Me.Label677.AutoSize = True
        Me.Label685.AutoSize = True
        Me.Label684.AutoSize = True
        Me.TableLayoutPanel35.ColumnCount = 3
        Me.TableLayoutPanel35.Controls.Add(Me.Label678, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label683, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label682, 2, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.RowCount = 1
        Me.Label678.AutoSize = True
        Me.Label683.AutoSize = True
        Me.Label682.AutoSize = True
        Me.Label680.AutoSize = True
        Me.Label679.AutoSize = True
        Me.tabApollyonCS.Controls.Add(Me.GroupBox212)
        Me.tabApollyonCS.Controls.Add(Me.GroupBox211)
        Me.tabApollyonCS.Controls.Add(Me.GroupBox210)
        Me.tabApollyonCS.Controls.Add(Me.GroupBox209)
        Me.tabApollyonCS.Text = "CS"
        Me.GroupBox212.Controls.Add(Me.GroupBox213)
        Me.GroupBox212.Controls.Add(Me.GroupBox424)
        Me.GroupBox212.Controls.Add(Me.GroupBox425)
        Me.GroupBox212.Location = New System.Drawing.Point(217, 6)
        Me.GroupBox212.Size = New System.Drawing.Size(629, 193)
        Me.GroupBox213.Controls.Add(Me.TableLayoutPanel45)
        Me.GroupBox213.Location = New System.Drawing.Point(419, 18)
        Me.GroupBox213.Size = New System.Drawing.Size(194, 169)
        Me.TableLayoutPanel45.ColumnCount = 1
        Me.TableLayoutPanel45.Controls.Add(Me.Label874, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label864, 0, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.Label871, 0, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.Label872, 0, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.Label875, 0, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.Label873, 0, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.Label876, 0, 3)
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel45.RowCount = 7
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(182, 143)
        Me.Label874.AutoSize = True
        Me.Label864.AutoSize = True
        Me.Label871.AutoSize = True
        Me.Label872.AutoSize = True
        Me.Label875.AutoSize = True
    End Sub

End Class
