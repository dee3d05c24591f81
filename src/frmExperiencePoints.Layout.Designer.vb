Partial Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExperiencePoints))
        Me.butCopyExp = New System.Windows.Forms.Button()
        Me.GroupBox411 = New System.Windows.Forms.GroupBox()
        Me.GroupBox423 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblExpTotalsEXP = New System.Windows.Forms.Label()
        Me.Label842 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label846 = New System.Windows.Forms.Label()
        Me.lblExpTotalsHours = New System.Windows.Forms.Label()
        Me.Label844 = New System.Windows.Forms.Label()
        Me.lblExpTotalsKills = New System.Windows.Forms.Label()
        Me.GroupBox422 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblExpDesiredLevels = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label836 = New System.Windows.Forms.Label()
        Me.lblExpDesiredOverall = New System.Windows.Forms.Label()
        Me.Label839 = New System.Windows.Forms.Label()
        Me.lblExpDesiredJobs = New System.Windows.Forms.Label()
        Me.Label840 = New System.Windows.Forms.Label()
        Me.lblExpDesiredMerits = New System.Windows.Forms.Label()
        Me.GroupBox418 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblExpEarnedOverall = New System.Windows.Forms.Label()
        Me.Label820 = New System.Windows.Forms.Label()
        Me.lblExpEarnedMerits = New System.Windows.Forms.Label()
        Me.Label831 = New System.Windows.Forms.Label()
        Me.lblExpEarnedJobs = New System.Windows.Forms.Label()
        Me.Label824 = New System.Windows.Forms.Label()
        Me.lblExpEarnedLevels = New System.Windows.Forms.Label()
        Me.GroupBox404 = New System.Windows.Forms.GroupBox()
        Me.Label847 = New System.Windows.Forms.Label()
        Me.Label818 = New System.Windows.Forms.Label()
        Me.Label819 = New System.Windows.Forms.Label()
        Me.txtExpPerHour = New System.Windows.Forms.TextBox()
        Me.txtExpPerMonster = New System.Windows.Forms.TextBox()
        Me.GroupBox397 = New System.Windows.Forms.GroupBox()
        Me.Label1097 = New System.Windows.Forms.Label()
        Me.txtExpStoredLimitPoints = New System.Windows.Forms.TextBox()
        Me.Label1096 = New System.Windows.Forms.Label()
        Me.numExpMeritsDesired = New System.Windows.Forms.NumericUpDown()
        Me.Label807 = New System.Windows.Forms.Label()
        Me.Label808 = New System.Windows.Forms.Label()
        Me.txtExpMeritsCurrent = New System.Windows.Forms.TextBox()
        Me.GroupBox386 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblExpMaatCompleted = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblExpMaatAvailable = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat15 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat14 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired15 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat13 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired19 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat12 = New System.Windows.Forms.CheckBox()
        Me.Label788 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat11 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired10 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat10 = New System.Windows.Forms.CheckBox()
        Me.txtExpJobsBuffer9 = New System.Windows.Forms.TextBox()
        Me.chkExpJobsMaat9 = New System.Windows.Forms.CheckBox()
        Me.Label789 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat8 = New System.Windows.Forms.CheckBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat7 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired14 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat6 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired16 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat5 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat4 = New System.Windows.Forms.CheckBox()
        Me.Label806 = New System.Windows.Forms.Label()
        Me.chkExpJobsMaat3 = New System.Windows.Forms.CheckBox()
        Me.txtExpJobsBuffer8 = New System.Windows.Forms.TextBox()
        Me.chkExpJobsMaat2 = New System.Windows.Forms.CheckBox()
        Me.numExpJobsDesired9 = New System.Windows.Forms.NumericUpDown()
        Me.chkExpJobsMaat1 = New System.Windows.Forms.CheckBox()
        Me.Label790 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired13 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired17 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired20 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired11 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer10 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label794 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired12 = New System.Windows.Forms.NumericUpDown()
        Me.Label739 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired18 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer22 = New System.Windows.Forms.TextBox()
        Me.numExpJobsDesired21 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsDesired1 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent11 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer7 = New System.Windows.Forms.TextBox()
        Me.numExpJobsDesired8 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent10 = New System.Windows.Forms.NumericUpDown()
        Me.Label795 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer12 = New System.Windows.Forms.TextBox()
        Me.txtExpJobsBuffer21 = New System.Windows.Forms.TextBox()
        Me.Label812 = New System.Windows.Forms.Label()
        Me.numExpJobsCurrent12 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent9 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent19 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer18 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent8 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent1 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent18 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer11 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent7 = New System.Windows.Forms.NumericUpDown()
        Me.Label784 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired4 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer5 = New System.Windows.Forms.TextBox()
        Me.txtExpJobsBuffer20 = New System.Windows.Forms.TextBox()
        Me.Label813 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer2 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent13 = New System.Windows.Forms.NumericUpDown()
        Me.Label802 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired22 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer13 = New System.Windows.Forms.TextBox()
        Me.txtExpJobsBuffer17 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent6 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent2 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent17 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsDesired7 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent22 = New System.Windows.Forms.NumericUpDown()
        Me.Label783 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer3 = New System.Windows.Forms.TextBox()
        Me.numExpJobsDesired2 = New System.Windows.Forms.NumericUpDown()
        Me.Label801 = New System.Windows.Forms.Label()
        Me.Label814 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired5 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent14 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent5 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent20 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer14 = New System.Windows.Forms.TextBox()
        Me.txtExpJobsBuffer16 = New System.Windows.Forms.TextBox()
        Me.txtExpJobsBuffer19 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent3 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent16 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsDesired6 = New System.Windows.Forms.NumericUpDown()
        Me.Label800 = New System.Windows.Forms.Label()
        Me.Label782 = New System.Windows.Forms.Label()
        Me.numExpJobsDesired3 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer4 = New System.Windows.Forms.TextBox()
        Me.Label781 = New System.Windows.Forms.Label()
        Me.Label796 = New System.Windows.Forms.Label()
        Me.txtExpJobsBuffer1 = New System.Windows.Forms.TextBox()
        Me.numExpJobsCurrent15 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent4 = New System.Windows.Forms.NumericUpDown()
        Me.numExpJobsCurrent21 = New System.Windows.Forms.NumericUpDown()
        Me.txtExpJobsBuffer15 = New System.Windows.Forms.TextBox()
        Me.GroupBox411.SuspendLayout()
        Me.GroupBox423.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.GroupBox422.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox418.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox404.SuspendLayout()
        Me.GroupBox397.SuspendLayout()
        CType(Me.numExpMeritsDesired, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox386.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.numExpJobsDesired15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsDesired3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpJobsCurrent21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butCopyExp
        '
        Me.butCopyExp.Location = New System.Drawing.Point(540, 526)
        Me.butCopyExp.Name = "butCopyExp"
        Me.butCopyExp.Size = New System.Drawing.Size(75, 23)
        Me.butCopyExp.TabIndex = 68
        Me.butCopyExp.Text = "Co&py"
        Me.butCopyExp.UseVisualStyleBackColor = True
        '
        'GroupBox411
        '
        Me.GroupBox411.Controls.Add(Me.GroupBox423)
        Me.GroupBox411.Controls.Add(Me.GroupBox422)
        Me.GroupBox411.Controls.Add(Me.GroupBox418)
        Me.GroupBox411.Location = New System.Drawing.Point(484, 12)
        Me.GroupBox411.Name = "GroupBox411"
        Me.GroupBox411.Size = New System.Drawing.Size(428, 202)
        Me.GroupBox411.TabIndex = 67
        Me.GroupBox411.TabStop = False
        Me.GroupBox411.Text = "Experience Points Summary"
        '
        'GroupBox423
        '
        Me.GroupBox423.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox423.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox423.Location = New System.Drawing.Point(6, 133)
        Me.GroupBox423.Name = "GroupBox423"
        Me.GroupBox423.Size = New System.Drawing.Size(416, 63)
        Me.GroupBox423.TabIndex = 2
        Me.GroupBox423.TabStop = False
        Me.GroupBox423.Text = "Completion Totals"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.lblExpTotalsEXP, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label842, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(205, 37)
        Me.TableLayoutPanel9.TabIndex = 64
        '
        'lblExpTotalsEXP
        '
        Me.lblExpTotalsEXP.AutoSize = True
        Me.lblExpTotalsEXP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpTotalsEXP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblExpTotalsEXP.Location = New System.Drawing.Point(85, 0)
        Me.lblExpTotalsEXP.Name = "lblExpTotalsEXP"
        Me.lblExpTotalsEXP.Size = New System.Drawing.Size(117, 37)
        Me.lblExpTotalsEXP.TabIndex = 7
        Me.lblExpTotalsEXP.Text = "0"
        Me.lblExpTotalsEXP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label842.Location = New System.Drawing.Point(50, 0)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(29, 37)
        Me.Label842.TabIndex = 6
        Me.Label842.Text = "EXP:"
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label846, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.lblExpTotalsHours, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label844, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblExpTotalsKills, 1, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(217, 20)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(190, 37)
        Me.TableLayoutPanel8.TabIndex = 64
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label846.Location = New System.Drawing.Point(7, 18)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(85, 19)
        Me.Label846.TabIndex = 10
        Me.Label846.Text = "Remaining Time:"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpTotalsHours
        '
        Me.lblExpTotalsHours.AutoSize = True
        Me.lblExpTotalsHours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpTotalsHours.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpTotalsHours.Location = New System.Drawing.Point(98, 18)
        Me.lblExpTotalsHours.Name = "lblExpTotalsHours"
        Me.lblExpTotalsHours.Size = New System.Drawing.Size(89, 19)
        Me.lblExpTotalsHours.TabIndex = 11
        Me.lblExpTotalsHours.Text = "--"
        Me.lblExpTotalsHours.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label844.Location = New System.Drawing.Point(12, 0)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(80, 18)
        Me.Label844.TabIndex = 8
        Me.Label844.Text = "Remaining Kills:"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpTotalsKills
        '
        Me.lblExpTotalsKills.AutoSize = True
        Me.lblExpTotalsKills.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpTotalsKills.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpTotalsKills.Location = New System.Drawing.Point(98, 0)
        Me.lblExpTotalsKills.Name = "lblExpTotalsKills"
        Me.lblExpTotalsKills.Size = New System.Drawing.Size(89, 18)
        Me.lblExpTotalsKills.TabIndex = 9
        Me.lblExpTotalsKills.Text = "--"
        Me.lblExpTotalsKills.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox422
        '
        Me.GroupBox422.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox422.Location = New System.Drawing.Point(217, 21)
        Me.GroupBox422.Name = "GroupBox422"
        Me.GroupBox422.Size = New System.Drawing.Size(205, 106)
        Me.GroupBox422.TabIndex = 1
        Me.GroupBox422.TabStop = False
        Me.GroupBox422.Text = "Desired"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.lblExpDesiredLevels, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label836, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.lblExpDesiredOverall, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label839, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.lblExpDesiredJobs, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label840, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.lblExpDesiredMerits, 1, 2)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(193, 80)
        Me.TableLayoutPanel7.TabIndex = 65
        '
        'lblExpDesiredLevels
        '
        Me.lblExpDesiredLevels.AutoSize = True
        Me.lblExpDesiredLevels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpDesiredLevels.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpDesiredLevels.Location = New System.Drawing.Point(99, 0)
        Me.lblExpDesiredLevels.Name = "lblExpDesiredLevels"
        Me.lblExpDesiredLevels.Size = New System.Drawing.Size(91, 20)
        Me.lblExpDesiredLevels.TabIndex = 69
        Me.lblExpDesiredLevels.Text = "22"
        Me.lblExpDesiredLevels.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Location = New System.Drawing.Point(52, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Levels:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label836.Location = New System.Drawing.Point(48, 60)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(45, 20)
        Me.Label836.TabIndex = 4
        Me.Label836.Text = "Overall:"
        Me.Label836.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpDesiredOverall
        '
        Me.lblExpDesiredOverall.AutoSize = True
        Me.lblExpDesiredOverall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpDesiredOverall.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpDesiredOverall.Location = New System.Drawing.Point(99, 60)
        Me.lblExpDesiredOverall.Name = "lblExpDesiredOverall"
        Me.lblExpDesiredOverall.Size = New System.Drawing.Size(91, 20)
        Me.lblExpDesiredOverall.TabIndex = 5
        Me.lblExpDesiredOverall.Text = "0"
        Me.lblExpDesiredOverall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label839.Location = New System.Drawing.Point(26, 40)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(67, 20)
        Me.Label839.TabIndex = 1
        Me.Label839.Text = "From Merits:"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpDesiredJobs
        '
        Me.lblExpDesiredJobs.AutoSize = True
        Me.lblExpDesiredJobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpDesiredJobs.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpDesiredJobs.Location = New System.Drawing.Point(99, 20)
        Me.lblExpDesiredJobs.Name = "lblExpDesiredJobs"
        Me.lblExpDesiredJobs.Size = New System.Drawing.Size(91, 20)
        Me.lblExpDesiredJobs.TabIndex = 2
        Me.lblExpDesiredJobs.Text = "0"
        Me.lblExpDesiredJobs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label840.Location = New System.Drawing.Point(5, 20)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(88, 20)
        Me.Label840.TabIndex = 0
        Me.Label840.Text = "From Job Levels:"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpDesiredMerits
        '
        Me.lblExpDesiredMerits.AutoSize = True
        Me.lblExpDesiredMerits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpDesiredMerits.ForeColor = System.Drawing.Color.DarkRed
        Me.lblExpDesiredMerits.Location = New System.Drawing.Point(99, 40)
        Me.lblExpDesiredMerits.Name = "lblExpDesiredMerits"
        Me.lblExpDesiredMerits.Size = New System.Drawing.Size(91, 20)
        Me.lblExpDesiredMerits.TabIndex = 3
        Me.lblExpDesiredMerits.Text = "0"
        Me.lblExpDesiredMerits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox418
        '
        Me.GroupBox418.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox418.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox418.Name = "GroupBox418"
        Me.GroupBox418.Size = New System.Drawing.Size(205, 106)
        Me.GroupBox418.TabIndex = 0
        Me.GroupBox418.TabStop = False
        Me.GroupBox418.Text = "Earned"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblExpEarnedOverall, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label820, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.lblExpEarnedMerits, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label831, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblExpEarnedJobs, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label824, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblExpEarnedLevels, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(193, 80)
        Me.TableLayoutPanel6.TabIndex = 64
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(52, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 20)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Levels:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpEarnedOverall
        '
        Me.lblExpEarnedOverall.AutoSize = True
        Me.lblExpEarnedOverall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpEarnedOverall.ForeColor = System.Drawing.Color.Green
        Me.lblExpEarnedOverall.Location = New System.Drawing.Point(99, 60)
        Me.lblExpEarnedOverall.Name = "lblExpEarnedOverall"
        Me.lblExpEarnedOverall.Size = New System.Drawing.Size(91, 20)
        Me.lblExpEarnedOverall.TabIndex = 5
        Me.lblExpEarnedOverall.Text = "0"
        Me.lblExpEarnedOverall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label820.Location = New System.Drawing.Point(5, 20)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(88, 20)
        Me.Label820.TabIndex = 0
        Me.Label820.Text = "From Job Levels:"
        Me.Label820.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpEarnedMerits
        '
        Me.lblExpEarnedMerits.AutoSize = True
        Me.lblExpEarnedMerits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpEarnedMerits.ForeColor = System.Drawing.Color.Green
        Me.lblExpEarnedMerits.Location = New System.Drawing.Point(99, 40)
        Me.lblExpEarnedMerits.Name = "lblExpEarnedMerits"
        Me.lblExpEarnedMerits.Size = New System.Drawing.Size(91, 20)
        Me.lblExpEarnedMerits.TabIndex = 3
        Me.lblExpEarnedMerits.Text = "0"
        Me.lblExpEarnedMerits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label831.Location = New System.Drawing.Point(48, 60)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(45, 20)
        Me.Label831.TabIndex = 4
        Me.Label831.Text = "Overall:"
        Me.Label831.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpEarnedJobs
        '
        Me.lblExpEarnedJobs.AutoSize = True
        Me.lblExpEarnedJobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpEarnedJobs.ForeColor = System.Drawing.Color.Green
        Me.lblExpEarnedJobs.Location = New System.Drawing.Point(99, 20)
        Me.lblExpEarnedJobs.Name = "lblExpEarnedJobs"
        Me.lblExpEarnedJobs.Size = New System.Drawing.Size(91, 20)
        Me.lblExpEarnedJobs.TabIndex = 2
        Me.lblExpEarnedJobs.Text = "0"
        Me.lblExpEarnedJobs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label824.Location = New System.Drawing.Point(26, 40)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(67, 20)
        Me.Label824.TabIndex = 1
        Me.Label824.Text = "From Merits:"
        Me.Label824.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExpEarnedLevels
        '
        Me.lblExpEarnedLevels.AutoSize = True
        Me.lblExpEarnedLevels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpEarnedLevels.ForeColor = System.Drawing.Color.Green
        Me.lblExpEarnedLevels.Location = New System.Drawing.Point(99, 0)
        Me.lblExpEarnedLevels.Name = "lblExpEarnedLevels"
        Me.lblExpEarnedLevels.Size = New System.Drawing.Size(91, 20)
        Me.lblExpEarnedLevels.TabIndex = 69
        Me.lblExpEarnedLevels.Text = "22"
        Me.lblExpEarnedLevels.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox404
        '
        Me.GroupBox404.Controls.Add(Me.Label847)
        Me.GroupBox404.Controls.Add(Me.Label818)
        Me.GroupBox404.Controls.Add(Me.Label819)
        Me.GroupBox404.Controls.Add(Me.txtExpPerHour)
        Me.GroupBox404.Controls.Add(Me.txtExpPerMonster)
        Me.GroupBox404.Location = New System.Drawing.Point(484, 220)
        Me.GroupBox404.Name = "GroupBox404"
        Me.GroupBox404.Size = New System.Drawing.Size(170, 85)
        Me.GroupBox404.TabIndex = 66
        Me.GroupBox404.TabStop = False
        Me.GroupBox404.Text = "Current Rate"
        '
        'Label847
        '
        Me.Label847.Location = New System.Drawing.Point(145, 23)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(12, 13)
        Me.Label847.TabIndex = 57
        Me.Label847.Text = "K"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(18, 49)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(90, 13)
        Me.Label818.TabIndex = 56
        Me.Label818.Text = "EXP Per Monster:"
        Me.Label818.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(34, 23)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(74, 13)
        Me.Label819.TabIndex = 55
        Me.Label819.Text = "EXP Per Hour:"
        Me.Label819.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtExpPerHour
        '
        Me.txtExpPerHour.Location = New System.Drawing.Point(114, 20)
        Me.txtExpPerHour.MaxLength = 5
        Me.txtExpPerHour.Name = "txtExpPerHour"
        Me.txtExpPerHour.Size = New System.Drawing.Size(30, 21)
        Me.txtExpPerHour.TabIndex = 38
        Me.txtExpPerHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpPerMonster
        '
        Me.txtExpPerMonster.Location = New System.Drawing.Point(114, 46)
        Me.txtExpPerMonster.MaxLength = 4
        Me.txtExpPerMonster.Name = "txtExpPerMonster"
        Me.txtExpPerMonster.Size = New System.Drawing.Size(30, 21)
        Me.txtExpPerMonster.TabIndex = 39
        Me.txtExpPerMonster.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox397
        '
        Me.GroupBox397.Controls.Add(Me.Label1097)
        Me.GroupBox397.Controls.Add(Me.txtExpStoredLimitPoints)
        Me.GroupBox397.Controls.Add(Me.Label1096)
        Me.GroupBox397.Controls.Add(Me.numExpMeritsDesired)
        Me.GroupBox397.Controls.Add(Me.Label807)
        Me.GroupBox397.Controls.Add(Me.Label808)
        Me.GroupBox397.Controls.Add(Me.txtExpMeritsCurrent)
        Me.GroupBox397.Location = New System.Drawing.Point(660, 220)
        Me.GroupBox397.Name = "GroupBox397"
        Me.GroupBox397.Size = New System.Drawing.Size(252, 86)
        Me.GroupBox397.TabIndex = 65
        Me.GroupBox397.TabStop = False
        Me.GroupBox397.Text = "Merit Points"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.Location = New System.Drawing.Point(187, 49)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(48, 13)
        Me.Label1097.TabIndex = 55
        Me.Label1097.Text = "/ 10,000"
        Me.Label1097.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtExpStoredLimitPoints
        '
        Me.txtExpStoredLimitPoints.Location = New System.Drawing.Point(146, 46)
        Me.txtExpStoredLimitPoints.MaxLength = 4
        Me.txtExpStoredLimitPoints.Name = "txtExpStoredLimitPoints"
        Me.txtExpStoredLimitPoints.Size = New System.Drawing.Size(35, 21)
        Me.txtExpStoredLimitPoints.TabIndex = 54
        Me.txtExpStoredLimitPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.Location = New System.Drawing.Point(143, 23)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(95, 13)
        Me.Label1096.TabIndex = 53
        Me.Label1096.Text = "Stored Limit Points"
        Me.Label1096.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numExpMeritsDesired
        '
        Me.numExpMeritsDesired.BackColor = System.Drawing.SystemColors.Control
        Me.numExpMeritsDesired.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpMeritsDesired.Location = New System.Drawing.Point(72, 50)
        Me.numExpMeritsDesired.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numExpMeritsDesired.Name = "numExpMeritsDesired"
        Me.numExpMeritsDesired.ReadOnly = True
        Me.numExpMeritsDesired.Size = New System.Drawing.Size(51, 17)
        Me.numExpMeritsDesired.TabIndex = 37
        Me.numExpMeritsDesired.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Location = New System.Drawing.Point(17, 49)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(47, 13)
        Me.Label807.TabIndex = 52
        Me.Label807.Text = "Desired:"
        Me.Label807.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Location = New System.Drawing.Point(25, 23)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(39, 13)
        Me.Label808.TabIndex = 51
        Me.Label808.Text = "Spent:"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtExpMeritsCurrent
        '
        Me.txtExpMeritsCurrent.Location = New System.Drawing.Point(70, 20)
        Me.txtExpMeritsCurrent.MaxLength = 4
        Me.txtExpMeritsCurrent.Name = "txtExpMeritsCurrent"
        Me.txtExpMeritsCurrent.Size = New System.Drawing.Size(38, 21)
        Me.txtExpMeritsCurrent.TabIndex = 36
        Me.txtExpMeritsCurrent.Text = "0"
        Me.txtExpMeritsCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox386
        '
        Me.GroupBox386.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox386.Controls.Add(Me.Label14)
        Me.GroupBox386.Controls.Add(Me.Label15)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat15)
        Me.GroupBox386.Controls.Add(Me.Label4)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat14)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired15)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat13)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired19)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat12)
        Me.GroupBox386.Controls.Add(Me.Label788)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat11)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired10)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat10)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer9)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat9)
        Me.GroupBox386.Controls.Add(Me.Label789)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat8)
        Me.GroupBox386.Controls.Add(Me.Label218)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat7)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired14)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat6)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired16)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat5)
        Me.GroupBox386.Controls.Add(Me.Label1)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat4)
        Me.GroupBox386.Controls.Add(Me.Label806)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat3)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer8)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat2)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired9)
        Me.GroupBox386.Controls.Add(Me.chkExpJobsMaat1)
        Me.GroupBox386.Controls.Add(Me.Label790)
        Me.GroupBox386.Controls.Add(Me.Label12)
        Me.GroupBox386.Controls.Add(Me.Label221)
        Me.GroupBox386.Controls.Add(Me.Label13)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired13)
        Me.GroupBox386.Controls.Add(Me.Label10)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired17)
        Me.GroupBox386.Controls.Add(Me.Label11)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired20)
        Me.GroupBox386.Controls.Add(Me.Label8)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer6)
        Me.GroupBox386.Controls.Add(Me.Label9)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired11)
        Me.GroupBox386.Controls.Add(Me.Label6)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer10)
        Me.GroupBox386.Controls.Add(Me.Label7)
        Me.GroupBox386.Controls.Add(Me.Label794)
        Me.GroupBox386.Controls.Add(Me.Label223)
        Me.GroupBox386.Controls.Add(Me.Label5)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired12)
        Me.GroupBox386.Controls.Add(Me.Label739)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired18)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer22)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired21)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired1)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent11)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer7)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired8)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent10)
        Me.GroupBox386.Controls.Add(Me.Label795)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer12)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer21)
        Me.GroupBox386.Controls.Add(Me.Label812)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent12)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent9)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent19)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer18)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent8)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent1)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent18)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer11)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent7)
        Me.GroupBox386.Controls.Add(Me.Label784)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired4)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer5)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer20)
        Me.GroupBox386.Controls.Add(Me.Label813)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer2)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent13)
        Me.GroupBox386.Controls.Add(Me.Label802)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired22)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer13)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer17)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent6)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent2)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent17)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired7)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent22)
        Me.GroupBox386.Controls.Add(Me.Label783)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer3)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired2)
        Me.GroupBox386.Controls.Add(Me.Label801)
        Me.GroupBox386.Controls.Add(Me.Label814)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired5)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent14)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent5)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent20)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer14)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer16)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer19)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent3)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent16)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired6)
        Me.GroupBox386.Controls.Add(Me.Label800)
        Me.GroupBox386.Controls.Add(Me.Label782)
        Me.GroupBox386.Controls.Add(Me.numExpJobsDesired3)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer4)
        Me.GroupBox386.Controls.Add(Me.Label781)
        Me.GroupBox386.Controls.Add(Me.Label796)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer1)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent15)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent4)
        Me.GroupBox386.Controls.Add(Me.numExpJobsCurrent21)
        Me.GroupBox386.Controls.Add(Me.txtExpJobsBuffer15)
        Me.GroupBox386.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox386.Name = "GroupBox386"
        Me.GroupBox386.Size = New System.Drawing.Size(466, 508)
        Me.GroupBox386.TabIndex = 64
        Me.GroupBox386.TabStop = False
        Me.GroupBox386.Text = "Job Levels (Current - Desired - Level 99 Buffer - Maat Defeated)"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblExpMaatCompleted, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblExpMaatAvailable, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(254, 348)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(189, 40)
        Me.TableLayoutPanel1.TabIndex = 137
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(134, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "15"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.ForeColor = System.Drawing.Color.Purple
        Me.Label16.Location = New System.Drawing.Point(134, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Total"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.ForeColor = System.Drawing.Color.Purple
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Completed"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExpMaatCompleted
        '
        Me.lblExpMaatCompleted.AutoSize = True
        Me.lblExpMaatCompleted.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpMaatCompleted.Location = New System.Drawing.Point(3, 20)
        Me.lblExpMaatCompleted.Name = "lblExpMaatCompleted"
        Me.lblExpMaatCompleted.Size = New System.Drawing.Size(69, 20)
        Me.lblExpMaatCompleted.TabIndex = 0
        Me.lblExpMaatCompleted.Text = "0"
        Me.lblExpMaatCompleted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.ForeColor = System.Drawing.Color.Purple
        Me.Label17.Location = New System.Drawing.Point(78, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Available"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExpMaatAvailable
        '
        Me.lblExpMaatAvailable.AutoSize = True
        Me.lblExpMaatAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpMaatAvailable.Location = New System.Drawing.Point(78, 20)
        Me.lblExpMaatAvailable.Name = "lblExpMaatAvailable"
        Me.lblExpMaatAvailable.Size = New System.Drawing.Size(50, 20)
        Me.lblExpMaatAvailable.TabIndex = 0
        Me.lblExpMaatAvailable.Text = "0"
        Me.lblExpMaatAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(250, 326)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 13)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Maat's Cap Progress"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(361, 332)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 2)
        Me.Label15.TabIndex = 136
        '
        'chkExpJobsMaat15
        '
        Me.chkExpJobsMaat15.AutoSize = True
        Me.chkExpJobsMaat15.Enabled = False
        Me.chkExpJobsMaat15.Location = New System.Drawing.Point(204, 461)
        Me.chkExpJobsMaat15.Name = "chkExpJobsMaat15"
        Me.chkExpJobsMaat15.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat15.TabIndex = 135
        Me.chkExpJobsMaat15.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Standard"
        '
        'chkExpJobsMaat14
        '
        Me.chkExpJobsMaat14.AutoSize = True
        Me.chkExpJobsMaat14.Enabled = False
        Me.chkExpJobsMaat14.Location = New System.Drawing.Point(204, 434)
        Me.chkExpJobsMaat14.Name = "chkExpJobsMaat14"
        Me.chkExpJobsMaat14.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat14.TabIndex = 135
        Me.chkExpJobsMaat14.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired15
        '
        Me.numExpJobsDesired15.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired15.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired15.Location = New System.Drawing.Point(43, 462)
        Me.numExpJobsDesired15.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired15.Name = "numExpJobsDesired15"
        Me.numExpJobsDesired15.ReadOnly = True
        Me.numExpJobsDesired15.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired15.TabIndex = 29
        Me.numExpJobsDesired15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat13
        '
        Me.chkExpJobsMaat13.AutoSize = True
        Me.chkExpJobsMaat13.Enabled = False
        Me.chkExpJobsMaat13.Location = New System.Drawing.Point(204, 407)
        Me.chkExpJobsMaat13.Name = "chkExpJobsMaat13"
        Me.chkExpJobsMaat13.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat13.TabIndex = 135
        Me.chkExpJobsMaat13.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired19
        '
        Me.numExpJobsDesired19.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired19.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired19.Location = New System.Drawing.Point(288, 159)
        Me.numExpJobsDesired19.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired19.Name = "numExpJobsDesired19"
        Me.numExpJobsDesired19.ReadOnly = True
        Me.numExpJobsDesired19.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired19.TabIndex = 114
        Me.numExpJobsDesired19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat12
        '
        Me.chkExpJobsMaat12.AutoSize = True
        Me.chkExpJobsMaat12.Enabled = False
        Me.chkExpJobsMaat12.Location = New System.Drawing.Point(204, 380)
        Me.chkExpJobsMaat12.Name = "chkExpJobsMaat12"
        Me.chkExpJobsMaat12.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat12.TabIndex = 135
        Me.chkExpJobsMaat12.UseVisualStyleBackColor = True
        '
        'Label788
        '
        Me.Label788.AutoSize = True
        Me.Label788.Location = New System.Drawing.Point(78, 326)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(29, 13)
        Me.Label788.TabIndex = 66
        Me.Label788.Text = "Bard"
        '
        'chkExpJobsMaat11
        '
        Me.chkExpJobsMaat11.AutoSize = True
        Me.chkExpJobsMaat11.Enabled = False
        Me.chkExpJobsMaat11.Location = New System.Drawing.Point(204, 353)
        Me.chkExpJobsMaat11.Name = "chkExpJobsMaat11"
        Me.chkExpJobsMaat11.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat11.TabIndex = 135
        Me.chkExpJobsMaat11.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired10
        '
        Me.numExpJobsDesired10.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired10.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired10.Location = New System.Drawing.Point(43, 327)
        Me.numExpJobsDesired10.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired10.Name = "numExpJobsDesired10"
        Me.numExpJobsDesired10.ReadOnly = True
        Me.numExpJobsDesired10.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired10.TabIndex = 19
        Me.numExpJobsDesired10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat10
        '
        Me.chkExpJobsMaat10.AutoSize = True
        Me.chkExpJobsMaat10.Enabled = False
        Me.chkExpJobsMaat10.Location = New System.Drawing.Point(204, 326)
        Me.chkExpJobsMaat10.Name = "chkExpJobsMaat10"
        Me.chkExpJobsMaat10.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat10.TabIndex = 135
        Me.chkExpJobsMaat10.UseVisualStyleBackColor = True
        '
        'txtExpJobsBuffer9
        '
        Me.txtExpJobsBuffer9.Enabled = False
        Me.txtExpJobsBuffer9.Location = New System.Drawing.Point(158, 296)
        Me.txtExpJobsBuffer9.MaxLength = 5
        Me.txtExpJobsBuffer9.Name = "txtExpJobsBuffer9"
        Me.txtExpJobsBuffer9.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer9.TabIndex = 103
        Me.txtExpJobsBuffer9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkExpJobsMaat9
        '
        Me.chkExpJobsMaat9.AutoSize = True
        Me.chkExpJobsMaat9.Enabled = False
        Me.chkExpJobsMaat9.Location = New System.Drawing.Point(204, 299)
        Me.chkExpJobsMaat9.Name = "chkExpJobsMaat9"
        Me.chkExpJobsMaat9.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat9.TabIndex = 135
        Me.chkExpJobsMaat9.UseVisualStyleBackColor = True
        '
        'Label789
        '
        Me.Label789.AutoSize = True
        Me.Label789.Location = New System.Drawing.Point(78, 299)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(67, 13)
        Me.Label789.TabIndex = 65
        Me.Label789.Text = "Beastmaster"
        '
        'chkExpJobsMaat8
        '
        Me.chkExpJobsMaat8.AutoSize = True
        Me.chkExpJobsMaat8.Enabled = False
        Me.chkExpJobsMaat8.Location = New System.Drawing.Point(204, 272)
        Me.chkExpJobsMaat8.Name = "chkExpJobsMaat8"
        Me.chkExpJobsMaat8.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat8.TabIndex = 135
        Me.chkExpJobsMaat8.UseVisualStyleBackColor = True
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(323, 245)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(61, 13)
        Me.Label218.TabIndex = 121
        Me.Label218.Text = "Geomancer"
        '
        'chkExpJobsMaat7
        '
        Me.chkExpJobsMaat7.AutoSize = True
        Me.chkExpJobsMaat7.Enabled = False
        Me.chkExpJobsMaat7.Location = New System.Drawing.Point(204, 245)
        Me.chkExpJobsMaat7.Name = "chkExpJobsMaat7"
        Me.chkExpJobsMaat7.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat7.TabIndex = 135
        Me.chkExpJobsMaat7.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired14
        '
        Me.numExpJobsDesired14.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired14.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired14.Location = New System.Drawing.Point(43, 435)
        Me.numExpJobsDesired14.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired14.Name = "numExpJobsDesired14"
        Me.numExpJobsDesired14.ReadOnly = True
        Me.numExpJobsDesired14.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired14.TabIndex = 27
        Me.numExpJobsDesired14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired14.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat6
        '
        Me.chkExpJobsMaat6.AutoSize = True
        Me.chkExpJobsMaat6.Enabled = False
        Me.chkExpJobsMaat6.Location = New System.Drawing.Point(204, 179)
        Me.chkExpJobsMaat6.Name = "chkExpJobsMaat6"
        Me.chkExpJobsMaat6.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat6.TabIndex = 135
        Me.chkExpJobsMaat6.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired16
        '
        Me.numExpJobsDesired16.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired16.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired16.Location = New System.Drawing.Point(288, 45)
        Me.numExpJobsDesired16.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired16.Name = "numExpJobsDesired16"
        Me.numExpJobsDesired16.ReadOnly = True
        Me.numExpJobsDesired16.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired16.TabIndex = 31
        Me.numExpJobsDesired16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat5
        '
        Me.chkExpJobsMaat5.AutoSize = True
        Me.chkExpJobsMaat5.Enabled = False
        Me.chkExpJobsMaat5.Location = New System.Drawing.Point(204, 152)
        Me.chkExpJobsMaat5.Name = "chkExpJobsMaat5"
        Me.chkExpJobsMaat5.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat5.TabIndex = 135
        Me.chkExpJobsMaat5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(323, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Rune Fencer"
        '
        'chkExpJobsMaat4
        '
        Me.chkExpJobsMaat4.AutoSize = True
        Me.chkExpJobsMaat4.Enabled = False
        Me.chkExpJobsMaat4.Location = New System.Drawing.Point(204, 125)
        Me.chkExpJobsMaat4.Name = "chkExpJobsMaat4"
        Me.chkExpJobsMaat4.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat4.TabIndex = 135
        Me.chkExpJobsMaat4.UseVisualStyleBackColor = True
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Location = New System.Drawing.Point(78, 353)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(42, 13)
        Me.Label806.TabIndex = 77
        Me.Label806.Text = "Ranger"
        '
        'chkExpJobsMaat3
        '
        Me.chkExpJobsMaat3.AutoSize = True
        Me.chkExpJobsMaat3.Enabled = False
        Me.chkExpJobsMaat3.Location = New System.Drawing.Point(204, 98)
        Me.chkExpJobsMaat3.Name = "chkExpJobsMaat3"
        Me.chkExpJobsMaat3.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat3.TabIndex = 135
        Me.chkExpJobsMaat3.UseVisualStyleBackColor = True
        '
        'txtExpJobsBuffer8
        '
        Me.txtExpJobsBuffer8.Enabled = False
        Me.txtExpJobsBuffer8.Location = New System.Drawing.Point(158, 269)
        Me.txtExpJobsBuffer8.MaxLength = 5
        Me.txtExpJobsBuffer8.Name = "txtExpJobsBuffer8"
        Me.txtExpJobsBuffer8.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer8.TabIndex = 102
        Me.txtExpJobsBuffer8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkExpJobsMaat2
        '
        Me.chkExpJobsMaat2.AutoSize = True
        Me.chkExpJobsMaat2.Enabled = False
        Me.chkExpJobsMaat2.Location = New System.Drawing.Point(204, 71)
        Me.chkExpJobsMaat2.Name = "chkExpJobsMaat2"
        Me.chkExpJobsMaat2.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat2.TabIndex = 135
        Me.chkExpJobsMaat2.UseVisualStyleBackColor = True
        '
        'numExpJobsDesired9
        '
        Me.numExpJobsDesired9.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired9.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired9.Location = New System.Drawing.Point(43, 300)
        Me.numExpJobsDesired9.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired9.Name = "numExpJobsDesired9"
        Me.numExpJobsDesired9.ReadOnly = True
        Me.numExpJobsDesired9.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired9.TabIndex = 17
        Me.numExpJobsDesired9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkExpJobsMaat1
        '
        Me.chkExpJobsMaat1.AutoSize = True
        Me.chkExpJobsMaat1.Enabled = False
        Me.chkExpJobsMaat1.Location = New System.Drawing.Point(204, 44)
        Me.chkExpJobsMaat1.Name = "chkExpJobsMaat1"
        Me.chkExpJobsMaat1.Size = New System.Drawing.Size(15, 14)
        Me.chkExpJobsMaat1.TabIndex = 135
        Me.chkExpJobsMaat1.UseVisualStyleBackColor = True
        '
        'Label790
        '
        Me.Label790.AutoSize = True
        Me.Label790.Location = New System.Drawing.Point(78, 272)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(62, 13)
        Me.Label790.TabIndex = 64
        Me.Label790.Text = "Dark Knight"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(251, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 13)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Seekers of Adoulin"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(323, 185)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(42, 13)
        Me.Label221.TabIndex = 120
        Me.Label221.Text = "Scholar"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(353, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 2)
        Me.Label13.TabIndex = 134
        '
        'numExpJobsDesired13
        '
        Me.numExpJobsDesired13.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired13.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired13.Location = New System.Drawing.Point(43, 408)
        Me.numExpJobsDesired13.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired13.Name = "numExpJobsDesired13"
        Me.numExpJobsDesired13.ReadOnly = True
        Me.numExpJobsDesired13.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired13.TabIndex = 25
        Me.numExpJobsDesired13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(251, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Wings of the Goddess"
        '
        'numExpJobsDesired17
        '
        Me.numExpJobsDesired17.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired17.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired17.Location = New System.Drawing.Point(288, 72)
        Me.numExpJobsDesired17.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired17.Name = "numExpJobsDesired17"
        Me.numExpJobsDesired17.ReadOnly = True
        Me.numExpJobsDesired17.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired17.TabIndex = 33
        Me.numExpJobsDesired17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(369, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 2)
        Me.Label11.TabIndex = 132
        '
        'numExpJobsDesired20
        '
        Me.numExpJobsDesired20.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired20.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired20.Location = New System.Drawing.Point(288, 186)
        Me.numExpJobsDesired20.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired20.Name = "numExpJobsDesired20"
        Me.numExpJobsDesired20.ReadOnly = True
        Me.numExpJobsDesired20.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired20.TabIndex = 116
        Me.numExpJobsDesired20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(251, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 13)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Treasures of Aht Urhgan"
        '
        'txtExpJobsBuffer6
        '
        Me.txtExpJobsBuffer6.Enabled = False
        Me.txtExpJobsBuffer6.Location = New System.Drawing.Point(158, 176)
        Me.txtExpJobsBuffer6.MaxLength = 5
        Me.txtExpJobsBuffer6.Name = "txtExpJobsBuffer6"
        Me.txtExpJobsBuffer6.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer6.TabIndex = 112
        Me.txtExpJobsBuffer6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(383, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 2)
        Me.Label9.TabIndex = 130
        '
        'numExpJobsDesired11
        '
        Me.numExpJobsDesired11.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired11.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired11.Location = New System.Drawing.Point(43, 354)
        Me.numExpJobsDesired11.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired11.Name = "numExpJobsDesired11"
        Me.numExpJobsDesired11.ReadOnly = True
        Me.numExpJobsDesired11.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired11.TabIndex = 21
        Me.numExpJobsDesired11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "Extra"
        '
        'txtExpJobsBuffer10
        '
        Me.txtExpJobsBuffer10.Enabled = False
        Me.txtExpJobsBuffer10.Location = New System.Drawing.Point(158, 323)
        Me.txtExpJobsBuffer10.MaxLength = 5
        Me.txtExpJobsBuffer10.Name = "txtExpJobsBuffer10"
        Me.txtExpJobsBuffer10.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer10.TabIndex = 104
        Me.txtExpJobsBuffer10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(45, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(174, 2)
        Me.Label7.TabIndex = 128
        '
        'Label794
        '
        Me.Label794.AutoSize = True
        Me.Label794.Location = New System.Drawing.Point(78, 245)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(41, 13)
        Me.Label794.TabIndex = 63
        Me.Label794.Text = "Paladin"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(323, 158)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(41, 13)
        Me.Label223.TabIndex = 119
        Me.Label223.Text = "Dancer"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(63, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 2)
        Me.Label5.TabIndex = 126
        '
        'numExpJobsDesired12
        '
        Me.numExpJobsDesired12.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired12.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired12.Location = New System.Drawing.Point(43, 381)
        Me.numExpJobsDesired12.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired12.Name = "numExpJobsDesired12"
        Me.numExpJobsDesired12.ReadOnly = True
        Me.numExpJobsDesired12.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired12.TabIndex = 23
        Me.numExpJobsDesired12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Location = New System.Drawing.Point(78, 44)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(43, 13)
        Me.Label739.TabIndex = 47
        Me.Label739.Text = "Warrior"
        '
        'numExpJobsDesired18
        '
        Me.numExpJobsDesired18.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired18.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired18.Location = New System.Drawing.Point(288, 99)
        Me.numExpJobsDesired18.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired18.Name = "numExpJobsDesired18"
        Me.numExpJobsDesired18.ReadOnly = True
        Me.numExpJobsDesired18.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired18.TabIndex = 35
        Me.numExpJobsDesired18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer22
        '
        Me.txtExpJobsBuffer22.Enabled = False
        Me.txtExpJobsBuffer22.Location = New System.Drawing.Point(403, 269)
        Me.txtExpJobsBuffer22.MaxLength = 5
        Me.txtExpJobsBuffer22.Name = "txtExpJobsBuffer22"
        Me.txtExpJobsBuffer22.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer22.TabIndex = 124
        Me.txtExpJobsBuffer22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsDesired21
        '
        Me.numExpJobsDesired21.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired21.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired21.Location = New System.Drawing.Point(288, 246)
        Me.numExpJobsDesired21.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired21.Name = "numExpJobsDesired21"
        Me.numExpJobsDesired21.ReadOnly = True
        Me.numExpJobsDesired21.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired21.TabIndex = 118
        Me.numExpJobsDesired21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired21.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsDesired1
        '
        Me.numExpJobsDesired1.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired1.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired1.Location = New System.Drawing.Point(43, 45)
        Me.numExpJobsDesired1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired1.Name = "numExpJobsDesired1"
        Me.numExpJobsDesired1.ReadOnly = True
        Me.numExpJobsDesired1.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired1.TabIndex = 1
        Me.numExpJobsDesired1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent11
        '
        Me.numExpJobsCurrent11.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent11.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent11.Location = New System.Drawing.Point(8, 354)
        Me.numExpJobsCurrent11.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent11.Name = "numExpJobsCurrent11"
        Me.numExpJobsCurrent11.ReadOnly = True
        Me.numExpJobsCurrent11.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent11.TabIndex = 20
        Me.numExpJobsCurrent11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer7
        '
        Me.txtExpJobsBuffer7.Enabled = False
        Me.txtExpJobsBuffer7.Location = New System.Drawing.Point(158, 242)
        Me.txtExpJobsBuffer7.MaxLength = 5
        Me.txtExpJobsBuffer7.Name = "txtExpJobsBuffer7"
        Me.txtExpJobsBuffer7.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer7.TabIndex = 101
        Me.txtExpJobsBuffer7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsDesired8
        '
        Me.numExpJobsDesired8.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired8.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired8.Location = New System.Drawing.Point(43, 273)
        Me.numExpJobsDesired8.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired8.Name = "numExpJobsDesired8"
        Me.numExpJobsDesired8.ReadOnly = True
        Me.numExpJobsDesired8.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired8.TabIndex = 15
        Me.numExpJobsDesired8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent10
        '
        Me.numExpJobsCurrent10.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent10.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent10.Location = New System.Drawing.Point(8, 327)
        Me.numExpJobsCurrent10.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent10.Name = "numExpJobsCurrent10"
        Me.numExpJobsCurrent10.ReadOnly = True
        Me.numExpJobsCurrent10.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent10.TabIndex = 18
        Me.numExpJobsCurrent10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label795
        '
        Me.Label795.AutoSize = True
        Me.Label795.Location = New System.Drawing.Point(78, 179)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(31, 13)
        Me.Label795.TabIndex = 62
        Me.Label795.Text = "Thief"
        '
        'txtExpJobsBuffer12
        '
        Me.txtExpJobsBuffer12.Enabled = False
        Me.txtExpJobsBuffer12.Location = New System.Drawing.Point(158, 377)
        Me.txtExpJobsBuffer12.MaxLength = 5
        Me.txtExpJobsBuffer12.Name = "txtExpJobsBuffer12"
        Me.txtExpJobsBuffer12.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer12.TabIndex = 106
        Me.txtExpJobsBuffer12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpJobsBuffer21
        '
        Me.txtExpJobsBuffer21.Enabled = False
        Me.txtExpJobsBuffer21.Location = New System.Drawing.Point(403, 242)
        Me.txtExpJobsBuffer21.MaxLength = 5
        Me.txtExpJobsBuffer21.Name = "txtExpJobsBuffer21"
        Me.txtExpJobsBuffer21.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer21.TabIndex = 124
        Me.txtExpJobsBuffer21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(323, 98)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(74, 13)
        Me.Label812.TabIndex = 94
        Me.Label812.Text = "Puppetmaster"
        '
        'numExpJobsCurrent12
        '
        Me.numExpJobsCurrent12.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent12.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent12.Location = New System.Drawing.Point(8, 381)
        Me.numExpJobsCurrent12.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent12.Name = "numExpJobsCurrent12"
        Me.numExpJobsCurrent12.ReadOnly = True
        Me.numExpJobsCurrent12.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent12.TabIndex = 22
        Me.numExpJobsCurrent12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent9
        '
        Me.numExpJobsCurrent9.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent9.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent9.Location = New System.Drawing.Point(8, 300)
        Me.numExpJobsCurrent9.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent9.Name = "numExpJobsCurrent9"
        Me.numExpJobsCurrent9.ReadOnly = True
        Me.numExpJobsCurrent9.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent9.TabIndex = 16
        Me.numExpJobsCurrent9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent19
        '
        Me.numExpJobsCurrent19.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent19.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent19.Location = New System.Drawing.Point(253, 159)
        Me.numExpJobsCurrent19.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent19.Name = "numExpJobsCurrent19"
        Me.numExpJobsCurrent19.ReadOnly = True
        Me.numExpJobsCurrent19.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent19.TabIndex = 113
        Me.numExpJobsCurrent19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer18
        '
        Me.txtExpJobsBuffer18.Enabled = False
        Me.txtExpJobsBuffer18.Location = New System.Drawing.Point(403, 95)
        Me.txtExpJobsBuffer18.MaxLength = 5
        Me.txtExpJobsBuffer18.Name = "txtExpJobsBuffer18"
        Me.txtExpJobsBuffer18.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer18.TabIndex = 100
        Me.txtExpJobsBuffer18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent8
        '
        Me.numExpJobsCurrent8.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent8.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent8.Location = New System.Drawing.Point(8, 273)
        Me.numExpJobsCurrent8.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent8.Name = "numExpJobsCurrent8"
        Me.numExpJobsCurrent8.ReadOnly = True
        Me.numExpJobsCurrent8.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent8.TabIndex = 14
        Me.numExpJobsCurrent8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent1
        '
        Me.numExpJobsCurrent1.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent1.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent1.Location = New System.Drawing.Point(8, 45)
        Me.numExpJobsCurrent1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent1.Name = "numExpJobsCurrent1"
        Me.numExpJobsCurrent1.ReadOnly = True
        Me.numExpJobsCurrent1.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent1.TabIndex = 0
        Me.numExpJobsCurrent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent18
        '
        Me.numExpJobsCurrent18.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent18.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent18.Location = New System.Drawing.Point(253, 99)
        Me.numExpJobsCurrent18.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent18.Name = "numExpJobsCurrent18"
        Me.numExpJobsCurrent18.ReadOnly = True
        Me.numExpJobsCurrent18.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent18.TabIndex = 34
        Me.numExpJobsCurrent18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer11
        '
        Me.txtExpJobsBuffer11.Enabled = False
        Me.txtExpJobsBuffer11.Location = New System.Drawing.Point(158, 350)
        Me.txtExpJobsBuffer11.MaxLength = 5
        Me.txtExpJobsBuffer11.Name = "txtExpJobsBuffer11"
        Me.txtExpJobsBuffer11.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer11.TabIndex = 105
        Me.txtExpJobsBuffer11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent7
        '
        Me.numExpJobsCurrent7.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent7.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent7.Location = New System.Drawing.Point(8, 246)
        Me.numExpJobsCurrent7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent7.Name = "numExpJobsCurrent7"
        Me.numExpJobsCurrent7.ReadOnly = True
        Me.numExpJobsCurrent7.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent7.TabIndex = 12
        Me.numExpJobsCurrent7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label784
        '
        Me.Label784.AutoSize = True
        Me.Label784.Location = New System.Drawing.Point(78, 152)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(55, 13)
        Me.Label784.TabIndex = 51
        Me.Label784.Text = "Red Mage"
        '
        'numExpJobsDesired4
        '
        Me.numExpJobsDesired4.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired4.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired4.Location = New System.Drawing.Point(43, 126)
        Me.numExpJobsDesired4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired4.Name = "numExpJobsDesired4"
        Me.numExpJobsDesired4.ReadOnly = True
        Me.numExpJobsDesired4.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired4.TabIndex = 7
        Me.numExpJobsDesired4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer5
        '
        Me.txtExpJobsBuffer5.Enabled = False
        Me.txtExpJobsBuffer5.Location = New System.Drawing.Point(158, 149)
        Me.txtExpJobsBuffer5.MaxLength = 5
        Me.txtExpJobsBuffer5.Name = "txtExpJobsBuffer5"
        Me.txtExpJobsBuffer5.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer5.TabIndex = 111
        Me.txtExpJobsBuffer5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpJobsBuffer20
        '
        Me.txtExpJobsBuffer20.Enabled = False
        Me.txtExpJobsBuffer20.Location = New System.Drawing.Point(403, 182)
        Me.txtExpJobsBuffer20.MaxLength = 5
        Me.txtExpJobsBuffer20.Name = "txtExpJobsBuffer20"
        Me.txtExpJobsBuffer20.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer20.TabIndex = 123
        Me.txtExpJobsBuffer20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label813
        '
        Me.Label813.AutoSize = True
        Me.Label813.Location = New System.Drawing.Point(323, 71)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(41, 13)
        Me.Label813.TabIndex = 93
        Me.Label813.Text = "Corsair"
        '
        'txtExpJobsBuffer2
        '
        Me.txtExpJobsBuffer2.Enabled = False
        Me.txtExpJobsBuffer2.Location = New System.Drawing.Point(158, 68)
        Me.txtExpJobsBuffer2.MaxLength = 5
        Me.txtExpJobsBuffer2.Name = "txtExpJobsBuffer2"
        Me.txtExpJobsBuffer2.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer2.TabIndex = 108
        Me.txtExpJobsBuffer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent13
        '
        Me.numExpJobsCurrent13.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent13.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent13.Location = New System.Drawing.Point(8, 408)
        Me.numExpJobsCurrent13.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent13.Name = "numExpJobsCurrent13"
        Me.numExpJobsCurrent13.ReadOnly = True
        Me.numExpJobsCurrent13.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent13.TabIndex = 24
        Me.numExpJobsCurrent13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label802
        '
        Me.Label802.AutoSize = True
        Me.Label802.Location = New System.Drawing.Point(78, 380)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(45, 13)
        Me.Label802.TabIndex = 78
        Me.Label802.Text = "Samurai"
        '
        'numExpJobsDesired22
        '
        Me.numExpJobsDesired22.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired22.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired22.Location = New System.Drawing.Point(288, 273)
        Me.numExpJobsDesired22.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired22.Name = "numExpJobsDesired22"
        Me.numExpJobsDesired22.ReadOnly = True
        Me.numExpJobsDesired22.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired22.TabIndex = 118
        Me.numExpJobsDesired22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer13
        '
        Me.txtExpJobsBuffer13.Enabled = False
        Me.txtExpJobsBuffer13.Location = New System.Drawing.Point(158, 404)
        Me.txtExpJobsBuffer13.MaxLength = 5
        Me.txtExpJobsBuffer13.Name = "txtExpJobsBuffer13"
        Me.txtExpJobsBuffer13.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer13.TabIndex = 95
        Me.txtExpJobsBuffer13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpJobsBuffer17
        '
        Me.txtExpJobsBuffer17.Enabled = False
        Me.txtExpJobsBuffer17.Location = New System.Drawing.Point(403, 68)
        Me.txtExpJobsBuffer17.MaxLength = 5
        Me.txtExpJobsBuffer17.Name = "txtExpJobsBuffer17"
        Me.txtExpJobsBuffer17.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer17.TabIndex = 99
        Me.txtExpJobsBuffer17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent6
        '
        Me.numExpJobsCurrent6.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent6.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent6.Location = New System.Drawing.Point(8, 180)
        Me.numExpJobsCurrent6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent6.Name = "numExpJobsCurrent6"
        Me.numExpJobsCurrent6.ReadOnly = True
        Me.numExpJobsCurrent6.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent6.TabIndex = 10
        Me.numExpJobsCurrent6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent2
        '
        Me.numExpJobsCurrent2.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent2.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent2.Location = New System.Drawing.Point(8, 72)
        Me.numExpJobsCurrent2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent2.Name = "numExpJobsCurrent2"
        Me.numExpJobsCurrent2.ReadOnly = True
        Me.numExpJobsCurrent2.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent2.TabIndex = 2
        Me.numExpJobsCurrent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent17
        '
        Me.numExpJobsCurrent17.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent17.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent17.Location = New System.Drawing.Point(253, 72)
        Me.numExpJobsCurrent17.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent17.Name = "numExpJobsCurrent17"
        Me.numExpJobsCurrent17.ReadOnly = True
        Me.numExpJobsCurrent17.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent17.TabIndex = 32
        Me.numExpJobsCurrent17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsDesired7
        '
        Me.numExpJobsDesired7.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired7.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired7.Location = New System.Drawing.Point(43, 246)
        Me.numExpJobsDesired7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired7.Name = "numExpJobsDesired7"
        Me.numExpJobsDesired7.ReadOnly = True
        Me.numExpJobsDesired7.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired7.TabIndex = 13
        Me.numExpJobsDesired7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent22
        '
        Me.numExpJobsCurrent22.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent22.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent22.Location = New System.Drawing.Point(253, 273)
        Me.numExpJobsCurrent22.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent22.Name = "numExpJobsCurrent22"
        Me.numExpJobsCurrent22.ReadOnly = True
        Me.numExpJobsCurrent22.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent22.TabIndex = 117
        Me.numExpJobsCurrent22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label783
        '
        Me.Label783.AutoSize = True
        Me.Label783.Location = New System.Drawing.Point(78, 125)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(60, 13)
        Me.Label783.TabIndex = 50
        Me.Label783.Text = "Black Mage"
        '
        'txtExpJobsBuffer3
        '
        Me.txtExpJobsBuffer3.Enabled = False
        Me.txtExpJobsBuffer3.Location = New System.Drawing.Point(158, 95)
        Me.txtExpJobsBuffer3.MaxLength = 5
        Me.txtExpJobsBuffer3.Name = "txtExpJobsBuffer3"
        Me.txtExpJobsBuffer3.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer3.TabIndex = 109
        Me.txtExpJobsBuffer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsDesired2
        '
        Me.numExpJobsDesired2.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired2.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired2.Location = New System.Drawing.Point(43, 72)
        Me.numExpJobsDesired2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired2.Name = "numExpJobsDesired2"
        Me.numExpJobsDesired2.ReadOnly = True
        Me.numExpJobsDesired2.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired2.TabIndex = 3
        Me.numExpJobsDesired2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label801
        '
        Me.Label801.AutoSize = True
        Me.Label801.Location = New System.Drawing.Point(78, 407)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(31, 13)
        Me.Label801.TabIndex = 79
        Me.Label801.Text = "Ninja"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Location = New System.Drawing.Point(323, 44)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(56, 13)
        Me.Label814.TabIndex = 92
        Me.Label814.Text = "Blue Mage"
        '
        'numExpJobsDesired5
        '
        Me.numExpJobsDesired5.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired5.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired5.Location = New System.Drawing.Point(43, 153)
        Me.numExpJobsDesired5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired5.Name = "numExpJobsDesired5"
        Me.numExpJobsDesired5.ReadOnly = True
        Me.numExpJobsDesired5.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired5.TabIndex = 9
        Me.numExpJobsDesired5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent14
        '
        Me.numExpJobsCurrent14.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent14.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent14.Location = New System.Drawing.Point(8, 435)
        Me.numExpJobsCurrent14.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent14.Name = "numExpJobsCurrent14"
        Me.numExpJobsCurrent14.ReadOnly = True
        Me.numExpJobsCurrent14.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent14.TabIndex = 26
        Me.numExpJobsCurrent14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent14.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent5
        '
        Me.numExpJobsCurrent5.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent5.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent5.Location = New System.Drawing.Point(8, 153)
        Me.numExpJobsCurrent5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent5.Name = "numExpJobsCurrent5"
        Me.numExpJobsCurrent5.ReadOnly = True
        Me.numExpJobsCurrent5.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent5.TabIndex = 8
        Me.numExpJobsCurrent5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent20
        '
        Me.numExpJobsCurrent20.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent20.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent20.Location = New System.Drawing.Point(253, 186)
        Me.numExpJobsCurrent20.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent20.Name = "numExpJobsCurrent20"
        Me.numExpJobsCurrent20.ReadOnly = True
        Me.numExpJobsCurrent20.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent20.TabIndex = 115
        Me.numExpJobsCurrent20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer14
        '
        Me.txtExpJobsBuffer14.Enabled = False
        Me.txtExpJobsBuffer14.Location = New System.Drawing.Point(158, 431)
        Me.txtExpJobsBuffer14.MaxLength = 5
        Me.txtExpJobsBuffer14.Name = "txtExpJobsBuffer14"
        Me.txtExpJobsBuffer14.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer14.TabIndex = 96
        Me.txtExpJobsBuffer14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpJobsBuffer16
        '
        Me.txtExpJobsBuffer16.Enabled = False
        Me.txtExpJobsBuffer16.Location = New System.Drawing.Point(403, 41)
        Me.txtExpJobsBuffer16.MaxLength = 5
        Me.txtExpJobsBuffer16.Name = "txtExpJobsBuffer16"
        Me.txtExpJobsBuffer16.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer16.TabIndex = 98
        Me.txtExpJobsBuffer16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExpJobsBuffer19
        '
        Me.txtExpJobsBuffer19.Enabled = False
        Me.txtExpJobsBuffer19.Location = New System.Drawing.Point(403, 155)
        Me.txtExpJobsBuffer19.MaxLength = 5
        Me.txtExpJobsBuffer19.Name = "txtExpJobsBuffer19"
        Me.txtExpJobsBuffer19.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer19.TabIndex = 122
        Me.txtExpJobsBuffer19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent3
        '
        Me.numExpJobsCurrent3.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent3.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent3.Location = New System.Drawing.Point(8, 99)
        Me.numExpJobsCurrent3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent3.Name = "numExpJobsCurrent3"
        Me.numExpJobsCurrent3.ReadOnly = True
        Me.numExpJobsCurrent3.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent3.TabIndex = 4
        Me.numExpJobsCurrent3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent16
        '
        Me.numExpJobsCurrent16.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent16.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent16.Location = New System.Drawing.Point(253, 45)
        Me.numExpJobsCurrent16.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent16.Name = "numExpJobsCurrent16"
        Me.numExpJobsCurrent16.ReadOnly = True
        Me.numExpJobsCurrent16.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent16.TabIndex = 30
        Me.numExpJobsCurrent16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsDesired6
        '
        Me.numExpJobsDesired6.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired6.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired6.Location = New System.Drawing.Point(43, 180)
        Me.numExpJobsDesired6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired6.Name = "numExpJobsDesired6"
        Me.numExpJobsDesired6.ReadOnly = True
        Me.numExpJobsDesired6.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired6.TabIndex = 11
        Me.numExpJobsDesired6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Location = New System.Drawing.Point(78, 434)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(48, 13)
        Me.Label800.TabIndex = 80
        Me.Label800.Text = "Dragoon"
        '
        'Label782
        '
        Me.Label782.AutoSize = True
        Me.Label782.Location = New System.Drawing.Point(78, 98)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(64, 13)
        Me.Label782.TabIndex = 49
        Me.Label782.Text = "White Mage"
        '
        'numExpJobsDesired3
        '
        Me.numExpJobsDesired3.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsDesired3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsDesired3.ForeColor = System.Drawing.Color.DarkRed
        Me.numExpJobsDesired3.Location = New System.Drawing.Point(43, 99)
        Me.numExpJobsDesired3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsDesired3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsDesired3.Name = "numExpJobsDesired3"
        Me.numExpJobsDesired3.ReadOnly = True
        Me.numExpJobsDesired3.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsDesired3.TabIndex = 5
        Me.numExpJobsDesired3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsDesired3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer4
        '
        Me.txtExpJobsBuffer4.Enabled = False
        Me.txtExpJobsBuffer4.Location = New System.Drawing.Point(158, 122)
        Me.txtExpJobsBuffer4.MaxLength = 5
        Me.txtExpJobsBuffer4.Name = "txtExpJobsBuffer4"
        Me.txtExpJobsBuffer4.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer4.TabIndex = 110
        Me.txtExpJobsBuffer4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label781
        '
        Me.Label781.AutoSize = True
        Me.Label781.Location = New System.Drawing.Point(78, 71)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(32, 13)
        Me.Label781.TabIndex = 48
        Me.Label781.Text = "Monk"
        '
        'Label796
        '
        Me.Label796.AutoSize = True
        Me.Label796.Location = New System.Drawing.Point(78, 461)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(57, 13)
        Me.Label796.TabIndex = 81
        Me.Label796.Text = "Summoner"
        '
        'txtExpJobsBuffer1
        '
        Me.txtExpJobsBuffer1.Enabled = False
        Me.txtExpJobsBuffer1.Location = New System.Drawing.Point(158, 41)
        Me.txtExpJobsBuffer1.MaxLength = 5
        Me.txtExpJobsBuffer1.Name = "txtExpJobsBuffer1"
        Me.txtExpJobsBuffer1.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer1.TabIndex = 107
        Me.txtExpJobsBuffer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numExpJobsCurrent15
        '
        Me.numExpJobsCurrent15.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent15.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent15.Location = New System.Drawing.Point(8, 462)
        Me.numExpJobsCurrent15.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent15.Name = "numExpJobsCurrent15"
        Me.numExpJobsCurrent15.ReadOnly = True
        Me.numExpJobsCurrent15.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent15.TabIndex = 28
        Me.numExpJobsCurrent15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent4
        '
        Me.numExpJobsCurrent4.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent4.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent4.Location = New System.Drawing.Point(8, 126)
        Me.numExpJobsCurrent4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent4.Name = "numExpJobsCurrent4"
        Me.numExpJobsCurrent4.ReadOnly = True
        Me.numExpJobsCurrent4.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent4.TabIndex = 6
        Me.numExpJobsCurrent4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numExpJobsCurrent21
        '
        Me.numExpJobsCurrent21.BackColor = System.Drawing.SystemColors.Control
        Me.numExpJobsCurrent21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numExpJobsCurrent21.ForeColor = System.Drawing.Color.Green
        Me.numExpJobsCurrent21.Location = New System.Drawing.Point(253, 246)
        Me.numExpJobsCurrent21.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numExpJobsCurrent21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpJobsCurrent21.Name = "numExpJobsCurrent21"
        Me.numExpJobsCurrent21.ReadOnly = True
        Me.numExpJobsCurrent21.Size = New System.Drawing.Size(29, 17)
        Me.numExpJobsCurrent21.TabIndex = 117
        Me.numExpJobsCurrent21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numExpJobsCurrent21.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtExpJobsBuffer15
        '
        Me.txtExpJobsBuffer15.Enabled = False
        Me.txtExpJobsBuffer15.Location = New System.Drawing.Point(158, 458)
        Me.txtExpJobsBuffer15.MaxLength = 5
        Me.txtExpJobsBuffer15.Name = "txtExpJobsBuffer15"
        Me.txtExpJobsBuffer15.Size = New System.Drawing.Size(40, 21)
        Me.txtExpJobsBuffer15.TabIndex = 97
        Me.txtExpJobsBuffer15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmExperiencePoints
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox404)
        Me.Controls.Add(Me.butCopyExp)
        Me.Controls.Add(Me.GroupBox411)
        Me.Controls.Add(Me.GroupBox397)
        Me.Controls.Add(Me.GroupBox386)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExperiencePoints"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmExperiencePoints"
        Me.GroupBox411.ResumeLayout(False)
        Me.GroupBox423.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.GroupBox422.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.GroupBox418.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox404.ResumeLayout(False)
        Me.GroupBox404.PerformLayout()
        Me.GroupBox397.ResumeLayout(False)
        Me.GroupBox397.PerformLayout()
        CType(Me.numExpMeritsDesired, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox386.ResumeLayout(False)
        Me.GroupBox386.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.numExpJobsDesired15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsDesired3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpJobsCurrent21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
