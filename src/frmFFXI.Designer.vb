<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFFXI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFFXI))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStripVanaTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStripUpdateStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.timerVanaTime = New System.Windows.Forms.Timer(Me.components)
        Me.timerUpdateCheckLaunch = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbMerits = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExperiencePoints = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbStatistics = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSkillchains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEquipment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBattleEvents = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCrafting = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbMacros = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbFFXISettings = New System.Windows.Forms.ToolStripButton()
        Me.tsbHelp = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiHelpCenter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiCheckForUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiAboutFFXICalculator = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbTools = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiToolsOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton()
        Me.tsbClear = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiClearMerits = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearExperiencePoints = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearDelay = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearHealing = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearPorterMoogle = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearAssault = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearAbyssea = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearMacros = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearFFXISettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClearBlueMagicChecklist = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.toolStripVanaTime, Me.toolStripUpdateStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 586)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(924, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(81, 17)
        Me.ToolStripStatusLabel1.Text = "Vana'diel Time: "
        '
        'toolStripVanaTime
        '
        Me.toolStripVanaTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.toolStripVanaTime.Name = "toolStripVanaTime"
        Me.toolStripVanaTime.Size = New System.Drawing.Size(100, 17)
        Me.toolStripVanaTime.Text = "Vana'diel Time Here"
        '
        'toolStripUpdateStatus
        '
        Me.toolStripUpdateStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.toolStripUpdateStatus.Name = "toolStripUpdateStatus"
        Me.toolStripUpdateStatus.Size = New System.Drawing.Size(728, 17)
        Me.toolStripUpdateStatus.Spring = True
        Me.toolStripUpdateStatus.Text = "Version Check"
        Me.toolStripUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'timerVanaTime
        '
        Me.timerVanaTime.Interval = 1000
        '
        'timerUpdateCheckLaunch
        '
        Me.timerUpdateCheckLaunch.Interval = 1000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbMerits, Me.ToolStripSeparator6, Me.tsbExperiencePoints, Me.ToolStripSeparator7, Me.tsbStatistics, Me.ToolStripSeparator8, Me.tsbSkillchains, Me.ToolStripSeparator9, Me.tsbEquipment, Me.ToolStripSeparator3, Me.tsbBattleEvents, Me.ToolStripSeparator11, Me.tsbCrafting, Me.ToolStripSeparator12, Me.tsbMacros, Me.ToolStripSeparator2, Me.tsbFFXISettings, Me.tsbHelp, Me.tsbTools, Me.tsbSave, Me.tsbOpen, Me.tsbClear})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.ShowItemToolTips = False
        Me.ToolStrip1.Size = New System.Drawing.Size(924, 25)
        Me.ToolStrip1.TabIndex = 20
        Me.ToolStrip1.TabStop = True
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbMerits
        '
        Me.tsbMerits.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbMerits.Image = CType(resources.GetObject("tsbMerits.Image"), System.Drawing.Image)
        Me.tsbMerits.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMerits.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.tsbMerits.Name = "tsbMerits"
        Me.tsbMerits.Size = New System.Drawing.Size(40, 22)
        Me.tsbMerits.Text = "Merits"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExperiencePoints
        '
        Me.tsbExperiencePoints.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbExperiencePoints.Image = CType(resources.GetObject("tsbExperiencePoints.Image"), System.Drawing.Image)
        Me.tsbExperiencePoints.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExperiencePoints.Name = "tsbExperiencePoints"
        Me.tsbExperiencePoints.Size = New System.Drawing.Size(96, 22)
        Me.tsbExperiencePoints.Text = "Experience Points"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbStatistics
        '
        Me.tsbStatistics.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbStatistics.Image = CType(resources.GetObject("tsbStatistics.Image"), System.Drawing.Image)
        Me.tsbStatistics.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbStatistics.Name = "tsbStatistics"
        Me.tsbStatistics.Size = New System.Drawing.Size(54, 22)
        Me.tsbStatistics.Text = "Statistics"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSkillchains
        '
        Me.tsbSkillchains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSkillchains.Image = CType(resources.GetObject("tsbSkillchains.Image"), System.Drawing.Image)
        Me.tsbSkillchains.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSkillchains.Name = "tsbSkillchains"
        Me.tsbSkillchains.Size = New System.Drawing.Size(58, 22)
        Me.tsbSkillchains.Text = "Skillchains"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'tsbEquipment
        '
        Me.tsbEquipment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbEquipment.Image = CType(resources.GetObject("tsbEquipment.Image"), System.Drawing.Image)
        Me.tsbEquipment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEquipment.Name = "tsbEquipment"
        Me.tsbEquipment.Size = New System.Drawing.Size(61, 22)
        Me.tsbEquipment.Text = "Equipment"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBattleEvents
        '
        Me.tsbBattleEvents.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbBattleEvents.Image = CType(resources.GetObject("tsbBattleEvents.Image"), System.Drawing.Image)
        Me.tsbBattleEvents.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBattleEvents.Name = "tsbBattleEvents"
        Me.tsbBattleEvents.Size = New System.Drawing.Size(75, 22)
        Me.tsbBattleEvents.Text = "Battle Events"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCrafting
        '
        Me.tsbCrafting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCrafting.Image = CType(resources.GetObject("tsbCrafting.Image"), System.Drawing.Image)
        Me.tsbCrafting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCrafting.Name = "tsbCrafting"
        Me.tsbCrafting.Size = New System.Drawing.Size(50, 22)
        Me.tsbCrafting.Text = "Crafting"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'tsbMacros
        '
        Me.tsbMacros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbMacros.Image = CType(resources.GetObject("tsbMacros.Image"), System.Drawing.Image)
        Me.tsbMacros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMacros.Name = "tsbMacros"
        Me.tsbMacros.Size = New System.Drawing.Size(45, 22)
        Me.tsbMacros.Text = "Macros"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbFFXISettings
        '
        Me.tsbFFXISettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbFFXISettings.Image = CType(resources.GetObject("tsbFFXISettings.Image"), System.Drawing.Image)
        Me.tsbFFXISettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFFXISettings.Name = "tsbFFXISettings"
        Me.tsbFFXISettings.Size = New System.Drawing.Size(75, 22)
        Me.tsbFFXISettings.Text = "FFXI Settings"
        '
        'tsbHelp
        '
        Me.tsbHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelpCenter, Me.ToolStripSeparator13, Me.tsmiCheckForUpdates, Me.ToolStripSeparator14, Me.tsmiAboutFFXICalculator})
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(41, 22)
        Me.tsbHelp.Text = "Help"
        '
        'tsmiHelpCenter
        '
        Me.tsmiHelpCenter.Name = "tsmiHelpCenter"
        Me.tsmiHelpCenter.Size = New System.Drawing.Size(179, 22)
        Me.tsmiHelpCenter.Text = "Help Center"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(176, 6)
        '
        'tsmiCheckForUpdates
        '
        Me.tsmiCheckForUpdates.Name = "tsmiCheckForUpdates"
        Me.tsmiCheckForUpdates.Size = New System.Drawing.Size(179, 22)
        Me.tsmiCheckForUpdates.Text = "Chec&k for Updates"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(176, 6)
        '
        'tsmiAboutFFXICalculator
        '
        Me.tsmiAboutFFXICalculator.Name = "tsmiAboutFFXICalculator"
        Me.tsmiAboutFFXICalculator.Size = New System.Drawing.Size(179, 22)
        Me.tsmiAboutFFXICalculator.Text = "&About FFXI Calculator"
        '
        'tsbTools
        '
        Me.tsbTools.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbTools.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiToolsOptions})
        Me.tsbTools.Image = CType(resources.GetObject("tsbTools.Image"), System.Drawing.Image)
        Me.tsbTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTools.Name = "tsbTools"
        Me.tsbTools.Size = New System.Drawing.Size(45, 22)
        Me.tsbTools.Text = "&Tools"
        '
        'tsmiToolsOptions
        '
        Me.tsmiToolsOptions.Name = "tsmiToolsOptions"
        Me.tsmiToolsOptions.Size = New System.Drawing.Size(123, 22)
        Me.tsmiToolsOptions.Text = "&Options..."
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(35, 22)
        Me.tsbSave.Text = "&Save"
        '
        'tsbOpen
        '
        Me.tsbOpen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbOpen.Image = CType(resources.GetObject("tsbOpen.Image"), System.Drawing.Image)
        Me.tsbOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOpen.Name = "tsbOpen"
        Me.tsbOpen.Size = New System.Drawing.Size(37, 22)
        Me.tsbOpen.Text = "&Open"
        '
        'tsbClear
        '
        Me.tsbClear.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbClear.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiClearAll, Me.ToolStripSeparator1, Me.tsmiClearMerits, Me.tsmiClearExperiencePoints, Me.tsmiClearDelay, Me.tsmiClearHealing, Me.tsmiClearBlueMagicChecklist, Me.tsmiClearPorterMoogle, Me.tsmiClearAssault, Me.tsmiClearAbyssea, Me.tsmiClearMacros, Me.tsmiClearFFXISettings})
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(45, 22)
        Me.tsbClear.Text = "&Clear"
        '
        'tsmiClearAll
        '
        Me.tsmiClearAll.Name = "tsmiClearAll"
        Me.tsmiClearAll.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearAll.Text = "Clear All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'tsmiClearMerits
        '
        Me.tsmiClearMerits.Name = "tsmiClearMerits"
        Me.tsmiClearMerits.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearMerits.Text = "Merits"
        '
        'tsmiClearExperiencePoints
        '
        Me.tsmiClearExperiencePoints.Name = "tsmiClearExperiencePoints"
        Me.tsmiClearExperiencePoints.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearExperiencePoints.Text = "Experience Points"
        '
        'tsmiClearDelay
        '
        Me.tsmiClearDelay.Name = "tsmiClearDelay"
        Me.tsmiClearDelay.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearDelay.Text = "Delay"
        '
        'tsmiClearHealing
        '
        Me.tsmiClearHealing.Name = "tsmiClearHealing"
        Me.tsmiClearHealing.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearHealing.Text = "Healing"
        '
        'tsmiClearPorterMoogle
        '
        Me.tsmiClearPorterMoogle.Name = "tsmiClearPorterMoogle"
        Me.tsmiClearPorterMoogle.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearPorterMoogle.Text = "Porter Moogle"
        '
        'tsmiClearAssault
        '
        Me.tsmiClearAssault.Name = "tsmiClearAssault"
        Me.tsmiClearAssault.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearAssault.Text = "Assault"
        '
        'tsmiClearAbyssea
        '
        Me.tsmiClearAbyssea.Name = "tsmiClearAbyssea"
        Me.tsmiClearAbyssea.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearAbyssea.Text = "Abyssea"
        '
        'tsmiClearMacros
        '
        Me.tsmiClearMacros.Name = "tsmiClearMacros"
        Me.tsmiClearMacros.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearMacros.Text = "Macros"
        '
        'tsmiClearFFXISettings
        '
        Me.tsmiClearFFXISettings.Name = "tsmiClearFFXISettings"
        Me.tsmiClearFFXISettings.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearFFXISettings.Text = "FFXI Settings"
        '
        'tsmiClearBlueMagicChecklist
        '
        Me.tsmiClearBlueMagicChecklist.Name = "tsmiClearBlueMagicChecklist"
        Me.tsmiClearBlueMagicChecklist.Size = New System.Drawing.Size(180, 22)
        Me.tsmiClearBlueMagicChecklist.Text = "Blue Magic Checklist"
        '
        'frmFFXI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 608)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MaximizeBox = False
        Me.Name = "frmFFXI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FFXI Calculator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents toolStripVanaTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timerVanaTime As System.Windows.Forms.Timer
    Friend WithEvents toolStripUpdateStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timerUpdateCheckLaunch As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbMerits As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbExperiencePoints As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbStatistics As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSkillchains As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBattleEvents As System.Windows.Forms.ToolStripButton

End Class
