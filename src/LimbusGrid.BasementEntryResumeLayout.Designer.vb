Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Label898
        '
        Me.Label898.AutoSize = True
        Me.Label898.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label898.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label898.ForeColor = System.Drawing.Color.DimGray
        Me.Label898.Location = New System.Drawing.Point(3, 25)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(145, 25)
        Me.Label898.TabIndex = 10
        Me.Label898.Text = "Metal Chip"
        Me.Label898.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label899
        '
        Me.Label899.AutoSize = True
        Me.Label899.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label899.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.Location = New System.Drawing.Point(3, 0)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(145, 25)
        Me.Label899.TabIndex = 9
        Me.Label899.Text = "Ancient Beastcoins"
        Me.Label899.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox426
        '
        Me.GroupBox426.Controls.Add(Me.TableLayoutPanel70)
        Me.GroupBox426.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox426.Name = "GroupBox426"
        Me.GroupBox426.Size = New System.Drawing.Size(163, 106)
        Me.GroupBox426.TabIndex = 3
        Me.GroupBox426.TabStop = False
        Me.GroupBox426.Text = "Entry"
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.ColumnCount = 2
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.Label892, 1, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.Label897, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.Label893, 1, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.Label896, 0, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.Label895, 0, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.Label894, 1, 0)
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 3
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(151, 75)
        Me.TableLayoutPanel70.TabIndex = 12
        '
        'Label892
        '
        Me.Label892.AutoSize = True
        Me.Label892.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label892.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label892.ForeColor = System.Drawing.Color.DimGray
        Me.Label892.Location = New System.Drawing.Point(63, 50)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(85, 25)
        Me.Label892.TabIndex = 5
        Me.Label892.Text = "Metal"
        Me.Label892.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label897
        '
        Me.Label897.AutoSize = True
        Me.Label897.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label897.Location = New System.Drawing.Point(23, 0)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(34, 25)
        Me.Label897.TabIndex = 0
        Me.Label897.Text = "Crag:"
        Me.Label897.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label893
        '
        Me.Label893.AutoSize = True
        Me.Label893.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label893.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label893.Location = New System.Drawing.Point(63, 25)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(85, 25)
        Me.Label893.TabIndex = 4
        Me.Label893.Text = "White"
        Me.Label893.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label896.Location = New System.Drawing.Point(23, 25)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(34, 25)
        Me.Label896.TabIndex = 1
        Me.Label896.Text = "Card:"
        Me.Label896.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label895.Location = New System.Drawing.Point(25, 50)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(32, 25)
        Me.Label895.TabIndex = 2
        Me.Label895.Text = "Chip:"
        Me.Label895.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label894
        '
        Me.Label894.AutoSize = True
        Me.Label894.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label894.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label894.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label894.Location = New System.Drawing.Point(63, 0)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(85, 25)
        Me.Label894.TabIndex = 3
        Me.Label894.Text = "Holla"
        Me.Label894.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LimbusGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tabLimbus)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "LimbusGrid"
        Me.Size = New System.Drawing.Size(880, 499)
        Me.tabLimbus.ResumeLayout(False)
        Me.tabLimbusGeneral.ResumeLayout(False)
        Me.GroupBox484.ResumeLayout(False)
        Me.GroupBox484.PerformLayout()
        Me.tabLimbusApollyon.ResumeLayout(False)
        Me.tabCLimbusApollyon.ResumeLayout(False)
        Me.tabApollyonNW.ResumeLayout(False)
        Me.GroupBox110.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.GroupBox301.ResumeLayout(False)
        Me.GroupBox301.PerformLayout()
        Me.GroupBox302.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.GroupBox303.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.tabApollyonSW.ResumeLayout(False)
        Me.GroupBox111.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        Me.GroupBox307.ResumeLayout(False)
        Me.GroupBox307.PerformLayout()
        Me.GroupBox308.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.GroupBox309.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.tabApollyonNE.ResumeLayout(False)
        Me.GroupBox313.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.GroupBox304.ResumeLayout(False)
        Me.GroupBox304.PerformLayout()
        Me.GroupBox305.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.GroupBox306.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        Me.tabApollyonSE.ResumeLayout(False)
        Me.GroupBox314.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel33.PerformLayout()
        Me.GroupBox310.ResumeLayout(False)
        Me.GroupBox310.PerformLayout()
        Me.GroupBox311.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanel32.PerformLayout()
        Me.GroupBox312.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel31.PerformLayout()
        Me.tabApollyonCentral.ResumeLayout(False)
        Me.GroupBox363.ResumeLayout(False)
        Me.GroupBox363.PerformLayout()
        Me.GroupBox331.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel38.PerformLayout()
        Me.GroupBox332.ResumeLayout(False)
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel34.PerformLayout()
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel37.PerformLayout()
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        Me.tabApollyonCS.ResumeLayout(False)
        Me.GroupBox212.ResumeLayout(False)
        Me.GroupBox213.ResumeLayout(False)
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.TableLayoutPanel45.PerformLayout()
        Me.GroupBox424.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel44.PerformLayout()
        Me.GroupBox425.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel43.PerformLayout()
        Me.GroupBox211.ResumeLayout(False)
        Me.GroupBox211.PerformLayout()
        Me.GroupBox210.ResumeLayout(False)
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel40.PerformLayout()
        Me.GroupBox209.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel39.PerformLayout()
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel41.PerformLayout()
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel42.PerformLayout()
        Me.tabLimbusTemenos.ResumeLayout(False)
        Me.tabCLimbusTemenos.ResumeLayout(False)
        Me.tabTemenosWestern.ResumeLayout(False)
        Me.GroupBox316.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.TableLayoutPanel48.PerformLayout()
        Me.GroupBox239.ResumeLayout(False)
        Me.GroupBox239.PerformLayout()
        Me.GroupBox228.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel47.PerformLayout()
        Me.GroupBox96.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel46.PerformLayout()
        Me.tabTemenosNorthern.ResumeLayout(False)
        Me.GroupBox242.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.TableLayoutPanel51.PerformLayout()
        Me.GroupBox270.ResumeLayout(False)
        Me.GroupBox270.PerformLayout()
        Me.GroupBox229.ResumeLayout(False)
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.TableLayoutPanel50.PerformLayout()
        Me.GroupBox230.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.TableLayoutPanel49.PerformLayout()
        Me.tabTemenosEastern.ResumeLayout(False)
        Me.GroupBox243.ResumeLayout(False)
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.TableLayoutPanel54.PerformLayout()
        Me.GroupBox285.ResumeLayout(False)
        Me.GroupBox285.PerformLayout()
        Me.GroupBox231.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.TableLayoutPanel53.PerformLayout()
        Me.GroupBox232.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.TableLayoutPanel52.PerformLayout()
        Me.tabTemenosCentral1.ResumeLayout(False)
        Me.GroupBox244.ResumeLayout(False)
        Me.GroupBox290.ResumeLayout(False)
        Me.TableLayoutPanel59.ResumeLayout(False)
        Me.TableLayoutPanel59.PerformLayout()
        Me.GroupBox288.ResumeLayout(False)
        Me.TableLayoutPanel57.ResumeLayout(False)
        Me.TableLayoutPanel57.PerformLayout()
        Me.GroupBox289.ResumeLayout(False)
        Me.TableLayoutPanel58.ResumeLayout(False)
        Me.TableLayoutPanel58.PerformLayout()
        Me.GroupBox286.ResumeLayout(False)
        Me.GroupBox286.PerformLayout()
        Me.GroupBox233.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        Me.TableLayoutPanel56.PerformLayout()
        Me.GroupBox234.ResumeLayout(False)
        Me.TableLayoutPanel55.ResumeLayout(False)
        Me.TableLayoutPanel55.PerformLayout()
        Me.tabTemenosCentral2.ResumeLayout(False)
        Me.GroupBox291.ResumeLayout(False)
        Me.GroupBox291.PerformLayout()
        Me.GroupBox235.ResumeLayout(False)
        Me.TableLayoutPanel61.ResumeLayout(False)
        Me.TableLayoutPanel61.PerformLayout()
        Me.GroupBox236.ResumeLayout(False)
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.TableLayoutPanel60.PerformLayout()
        Me.tabTemenosCentral3.ResumeLayout(False)
        Me.GroupBox293.ResumeLayout(False)
        Me.GroupBox294.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        Me.TableLayoutPanel66.PerformLayout()
        Me.GroupBox295.ResumeLayout(False)
        Me.TableLayoutPanel65.ResumeLayout(False)
        Me.TableLayoutPanel65.PerformLayout()
        Me.GroupBox296.ResumeLayout(False)
        Me.TableLayoutPanel64.ResumeLayout(False)
        Me.TableLayoutPanel64.PerformLayout()
        Me.GroupBox292.ResumeLayout(False)
        Me.GroupBox292.PerformLayout()
        Me.GroupBox237.ResumeLayout(False)
        Me.TableLayoutPanel63.ResumeLayout(False)
        Me.TableLayoutPanel63.PerformLayout()
        Me.GroupBox238.ResumeLayout(False)
        Me.TableLayoutPanel62.ResumeLayout(False)
        Me.TableLayoutPanel62.PerformLayout()
        Me.tabTemenosCentral4.ResumeLayout(False)
        Me.GroupBox297.ResumeLayout(False)
        Me.TableLayoutPanel69.ResumeLayout(False)
        Me.TableLayoutPanel69.PerformLayout()
        Me.GroupBox240.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.TableLayoutPanel67.PerformLayout()
        Me.TableLayoutPanel68.ResumeLayout(False)
        Me.TableLayoutPanel68.PerformLayout()
        Me.tabTemenosBasement1.ResumeLayout(False)
        Me.GroupBox427.ResumeLayout(False)
        Me.TableLayoutPanel71.ResumeLayout(False)
        Me.TableLayoutPanel71.PerformLayout()
        Me.GroupBox426.ResumeLayout(False)
        Me.TableLayoutPanel70.ResumeLayout(False)
        Me.TableLayoutPanel70.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
