Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label1288.Location = New System.Drawing.Point(15, 78)
        Me.Label1289.AutoSize = True
        Me.Label1289.Location = New System.Drawing.Point(15, 154)
        Me.Label1290.AutoSize = True
        Me.Label1290.Location = New System.Drawing.Point(15, 173)
        Me.Label1291.AutoSize = True
        Me.Label1291.Location = New System.Drawing.Point(15, 192)
        Me.Label1292.AutoSize = True
        Me.Label1292.Location = New System.Drawing.Point(15, 211)
        Me.Label1293.AutoSize = True
        Me.Label1293.Location = New System.Drawing.Point(15, 230)
        Me.Label1294.AutoSize = True
        Me.Label1294.Location = New System.Drawing.Point(15, 268)
        Me.Label1295.AutoSize = True
        Me.Label1295.Location = New System.Drawing.Point(15, 287)
        Me.Label1296.AutoSize = True
        Me.Label1296.Location = New System.Drawing.Point(15, 306)
        Me.Label1297.AutoSize = True
        Me.Label1297.Location = New System.Drawing.Point(114, 40)
        Me.Label1298.AutoSize = True
        Me.Label1298.Location = New System.Drawing.Point(114, 59)
        Me.Label1434.AutoSize = True
        Me.Label1434.Location = New System.Drawing.Point(114, 78)
        Me.Label1435.AutoSize = True
        Me.Label1435.Location = New System.Drawing.Point(114, 154)
        Me.Label1436.AutoSize = True
        Me.Label1436.Location = New System.Drawing.Point(114, 173)
        Me.Label1437.AutoSize = True
        Me.Label1437.Location = New System.Drawing.Point(114, 192)
        Me.Label1438.AutoSize = True
        Me.Label1438.Location = New System.Drawing.Point(114, 211)
        Me.Label1439.AutoSize = True
        Me.Label1439.Location = New System.Drawing.Point(114, 230)
        Me.Label1440.AutoSize = True
        Me.Label1440.Location = New System.Drawing.Point(114, 268)
        Me.Label1441.AutoSize = True
        Me.Label1441.Location = New System.Drawing.Point(114, 287)
        Me.Label1442.AutoSize = True
        Me.Label1442.Location = New System.Drawing.Point(114, 306)
        Me.Label1443.AutoSize = True
        Me.Label1443.Location = New System.Drawing.Point(114, 344)
        Me.Label1444.AutoSize = True
        Me.Label1444.Location = New System.Drawing.Point(114, 363)
        Me.Label1445.AutoSize = True
        Me.Label1445.Location = New System.Drawing.Point(114, 382)
        Me.Label1446.AutoSize = True
        Me.Label1446.Location = New System.Drawing.Point(114, 401)
        Me.tabLimbusApollyon.Controls.Add(Me.tabCLimbusApollyon)
        Me.tabLimbusApollyon.Text = "Apollyon"
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonNW)
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonSW)
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonNE)
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonSE)
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonCentral)
        Me.tabCLimbusApollyon.Controls.Add(Me.tabApollyonCS)
        Me.tabCLimbusApollyon.Location = New System.Drawing.Point(6, 6)
        Me.tabCLimbusApollyon.Size = New System.Drawing.Size(860, 461)
        Me.tabApollyonNW.Controls.Add(Me.GroupBox110)
        Me.tabApollyonNW.Controls.Add(Me.GroupBox301)
        Me.tabApollyonNW.Controls.Add(Me.GroupBox302)
        Me.tabApollyonNW.Controls.Add(Me.GroupBox303)
        Me.tabApollyonNW.Text = "NW"
        Me.GroupBox110.Controls.Add(Me.TableLayoutPanel20)
        Me.GroupBox110.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox110.Size = New System.Drawing.Size(671, 263)
        Me.TableLayoutPanel20.ColumnCount = 3
        Me.TableLayoutPanel20.Controls.Add(Me.Label144, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label130, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label120, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label110, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label102, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label88, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label80, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label639, 2, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label638, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label633, 1, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label634, 2, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label629, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label628, 1, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label558, 2, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label557, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label548, 1, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label550, 2, 5)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel20.RowCount = 6
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(659, 237)
        Me.Label144.AutoSize = True
        Me.Label130.AutoSize = True
        Me.Label120.AutoSize = True
        Me.Label110.AutoSize = True
        Me.Label102.AutoSize = True
        Me.Label88.AutoSize = True
        Me.Label80.AutoSize = True
        Me.Label639.AutoSize = True
        Me.Label638.AutoSize = True
        Me.Label633.AutoSize = True
        Me.Label634.AutoSize = True
        Me.Label629.AutoSize = True
        Me.Label628.AutoSize = True
        Me.Label558.AutoSize = True
        Me.Label557.AutoSize = True
        Me.Label548.AutoSize = True
        Me.Label550.AutoSize = True
        Me.GroupBox301.Controls.Add(Me.Label743)
        Me.GroupBox301.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox301.Size = New System.Drawing.Size(840, 154)
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox302.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox302.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox302.Size = New System.Drawing.Size(163, 151)
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.Controls.Add(Me.Label553, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label549, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label555, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label551, 1, 1)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(151, 125)
        Me.Label553.AutoSize = True
        Me.Label549.AutoSize = True
        Me.Label555.AutoSize = True
        Me.Label551.AutoSize = True
        Me.GroupBox303.Controls.Add(Me.TableLayoutPanel18)
        Me.GroupBox303.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox303.Size = New System.Drawing.Size(163, 106)
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.Controls.Add(Me.Label566, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label561, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label563, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label564, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label562, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Label565, 1, 2)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(151, 75)
        Me.Label566.AutoSize = True
        Me.Label561.AutoSize = True
        Me.Label563.AutoSize = True
        Me.Label564.AutoSize = True
        Me.Label562.AutoSize = True
        Me.Label565.AutoSize = True
        Me.tabApollyonSW.Controls.Add(Me.GroupBox111)
        Me.tabApollyonSW.Controls.Add(Me.GroupBox307)
        Me.tabApollyonSW.Controls.Add(Me.GroupBox308)
        Me.tabApollyonSW.Controls.Add(Me.GroupBox309)
        Me.tabApollyonSW.Text = "SW"
        Me.GroupBox111.Controls.Add(Me.TableLayoutPanel26)
        Me.GroupBox111.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox111.Size = New System.Drawing.Size(671, 263)
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.Controls.Add(Me.Label668, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label669, 2, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label663, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label664, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label658, 2, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label643, 0, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label630, 1, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label547, 2, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label159, 0, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label155, 1, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label151, 2, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label600, 0, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label592, 1, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label595, 2, 4)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel26.RowCount = 5
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(659, 237)
        Me.Label668.AutoSize = True
        Me.Label669.AutoSize = True
        Me.Label663.AutoSize = True
        Me.Label664.AutoSize = True
        Me.Label658.AutoSize = True
        Me.Label643.AutoSize = True
        Me.Label630.AutoSize = True
        Me.Label547.AutoSize = True
        Me.Label159.AutoSize = True
        Me.Label155.AutoSize = True
        Me.Label151.AutoSize = True
        Me.Label600.AutoSize = True
        Me.Label592.AutoSize = True
        Me.Label595.AutoSize = True
        Me.GroupBox307.Controls.Add(Me.Label744)
        Me.GroupBox307.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox307.Size = New System.Drawing.Size(840, 154)
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox308.Controls.Add(Me.TableLayoutPanel25)
        Me.GroupBox308.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox308.Size = New System.Drawing.Size(163, 151)
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.Controls.Add(Me.Label589, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label588, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label593, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label591, 1, 1)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(151, 125)
        Me.Label589.AutoSize = True
        Me.Label588.AutoSize = True
        Me.Label593.AutoSize = True
        Me.Label591.AutoSize = True
        Me.GroupBox309.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox309.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox309.Size = New System.Drawing.Size(163, 106)
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.Controls.Add(Me.Label601, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label606, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label602, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label604, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label603, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label605, 1, 2)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel24.RowCount = 3
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(151, 75)
        Me.Label601.AutoSize = True
        Me.Label606.AutoSize = True
        Me.Label602.AutoSize = True
        Me.Label604.AutoSize = True
        Me.Label603.AutoSize = True
        Me.Label605.AutoSize = True
        Me.tabApollyonNE.Controls.Add(Me.GroupBox313)
        Me.tabApollyonNE.Controls.Add(Me.GroupBox304)
        Me.tabApollyonNE.Controls.Add(Me.GroupBox305)
        Me.tabApollyonNE.Controls.Add(Me.GroupBox306)
        Me.tabApollyonNE.Text = "NE"
        Me.GroupBox313.Controls.Add(Me.TableLayoutPanel29)
        Me.GroupBox313.Location = New System.Drawing.Point(175, 6)
        Me.GroupBox313.Size = New System.Drawing.Size(671, 263)
        Me.TableLayoutPanel29.ColumnCount = 3
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel30, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label704, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label699, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label698, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label648, 2, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label647, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.Label645, 1, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.Label599, 2, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.Label587, 0, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.Label579, 1, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.Label570, 2, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.Label694, 0, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.Label693, 1, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.Label688, 2, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.Label575, 0, 5)
        Me.TableLayoutPanel29.Controls.Add(Me.Label572, 1, 5)
        Me.TableLayoutPanel29.Controls.Add(Me.Label580, 2, 5)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel29.RowCount = 6
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(659, 237)
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.Controls.Add(Me.Label716, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label713, 0, 1)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.RowCount = 2
        Me.Label716.AutoSize = True
        Me.Label713.AutoSize = True
        Me.Label704.AutoSize = True
        Me.Label699.AutoSize = True
        Me.Label698.AutoSize = True
        Me.Label648.AutoSize = True
        Me.Label647.AutoSize = True
        Me.Label645.AutoSize = True
        Me.Label599.AutoSize = True
        Me.Label587.AutoSize = True
        Me.Label579.AutoSize = True
        Me.Label570.AutoSize = True
        Me.Label694.AutoSize = True
        Me.Label693.AutoSize = True
        Me.Label688.AutoSize = True
        Me.Label575.AutoSize = True
        Me.Label572.AutoSize = True
        Me.Label580.AutoSize = True
        Me.GroupBox304.Controls.Add(Me.Label747)
        Me.GroupBox304.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox304.Size = New System.Drawing.Size(840, 154)
        Me.Label747.AutoSize = True
        Me.Label747.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox305.Controls.Add(Me.TableLayoutPanel28)
        Me.GroupBox305.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox305.Size = New System.Drawing.Size(163, 151)
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.Controls.Add(Me.Label569, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label568, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label573, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.Label571, 1, 1)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel28.RowCount = 2
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(151, 125)
        Me.Label569.AutoSize = True
        Me.Label568.AutoSize = True
        Me.Label573.AutoSize = True
        Me.Label571.AutoSize = True
        Me.GroupBox306.Controls.Add(Me.TableLayoutPanel27)
        Me.GroupBox306.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox306.Size = New System.Drawing.Size(163, 106)
        Me.TableLayoutPanel27.ColumnCount = 2
        Me.TableLayoutPanel27.Controls.Add(Me.Label581, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label586, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label582, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label584, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label583, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label585, 1, 2)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel27.RowCount = 3
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(151, 75)
        Me.Label581.AutoSize = True
        Me.Label586.AutoSize = True
        Me.Label582.AutoSize = True
        Me.Label584.AutoSize = True
        Me.Label583.AutoSize = True
        Me.Label585.AutoSize = True
    End Sub

End Class
