<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFFXISettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFFXISettings))
        Me.tabCFFXISettings = New System.Windows.Forms.TabControl()
        Me.tabFFXISettingsSettingsEditor = New System.Windows.Forms.TabPage()
        Me.grpSettingsFFXI = New System.Windows.Forms.GroupBox()
        Me.GroupBox315 = New System.Windows.Forms.GroupBox()
        Me.butSettingsRegistryApply = New System.Windows.Forms.Button()
        Me.butSettingsRegistryLoad = New System.Windows.Forms.Button()
        Me.butSettingsClear = New System.Windows.Forms.Button()
        Me.GroupBox483 = New System.Windows.Forms.GroupBox()
        Me.butSettingsINISave = New System.Windows.Forms.Button()
        Me.txtSettingsNewINIDisplayHeight = New System.Windows.Forms.TextBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.txtSettingsNewINIDisplayWidth = New System.Windows.Forms.TextBox()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.butSettingsINISelect = New System.Windows.Forms.Button()
        Me.butSettingsINIClear = New System.Windows.Forms.Button()
        Me.lblSettingsWindowerINI = New System.Windows.Forms.Label()
        Me.txtSettingsINIDisplayHeight = New System.Windows.Forms.TextBox()
        Me.Label742 = New System.Windows.Forms.Label()
        Me.txtSettingsINIDisplayWidth = New System.Windows.Forms.TextBox()
        Me.Label780 = New System.Windows.Forms.Label()
        Me.GroupBox442 = New System.Windows.Forms.GroupBox()
        Me.butSettingsSave = New System.Windows.Forms.Button()
        Me.butSettingsOpen = New System.Windows.Forms.Button()
        Me.butSettingsDisableSound = New System.Windows.Forms.Button()
        Me.butSettingsLQ = New System.Windows.Forms.Button()
        Me.butSettingsHQ = New System.Windows.Forms.Button()
        Me.grpSettingsResolution = New System.Windows.Forms.GroupBox()
        Me.txtSettingsMenuHeight = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSettingsMenuWidth = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.butSettingsBackground20x = New System.Windows.Forms.Button()
        Me.butSettingsBackground15x = New System.Windows.Forms.Button()
        Me.butSettingsBackground10x = New System.Windows.Forms.Button()
        Me.txtSettingsBackgroundHeight = New System.Windows.Forms.TextBox()
        Me.Label1075 = New System.Windows.Forms.Label()
        Me.txtSettingsBackgroundWidth = New System.Windows.Forms.TextBox()
        Me.Label1074 = New System.Windows.Forms.Label()
        Me.txtSettingsDisplayHeight = New System.Windows.Forms.TextBox()
        Me.Label1073 = New System.Windows.Forms.Label()
        Me.txtSettingsDisplayWidth = New System.Windows.Forms.TextBox()
        Me.Label1072 = New System.Windows.Forms.Label()
        Me.GroupBox440 = New System.Windows.Forms.GroupBox()
        Me.numSettingsGamma = New System.Windows.Forms.NumericUpDown()
        Me.chkSettingsWindowed = New System.Windows.Forms.CheckBox()
        Me.chkSettingsCreation = New System.Windows.Forms.CheckBox()
        Me.chkSettingsIntro = New System.Windows.Forms.CheckBox()
        Me.Label1081 = New System.Windows.Forms.Label()
        Me.chkSettingsMouse = New System.Windows.Forms.CheckBox()
        Me.GroupBox437 = New System.Windows.Forms.GroupBox()
        Me.numSettingsMIPLevel = New System.Windows.Forms.NumericUpDown()
        Me.Label1076 = New System.Windows.Forms.Label()
        Me.chkSettingsMIP = New System.Windows.Forms.CheckBox()
        Me.GroupBox439 = New System.Windows.Forms.GroupBox()
        Me.chkSettingsSoundAlwaysOn = New System.Windows.Forms.CheckBox()
        Me.numSettingsSound = New System.Windows.Forms.NumericUpDown()
        Me.Label1080 = New System.Windows.Forms.Label()
        Me.chkSettingsSound = New System.Windows.Forms.CheckBox()
        Me.GroupBox438 = New System.Windows.Forms.GroupBox()
        Me.cmbSettingsAnimation = New System.Windows.Forms.ComboBox()
        Me.Label1079 = New System.Windows.Forms.Label()
        Me.chkSettingsBump = New System.Windows.Forms.CheckBox()
        Me.cmbSettingsMap = New System.Windows.Forms.ComboBox()
        Me.cmbSettingsTexture = New System.Windows.Forms.ComboBox()
        Me.Label1078 = New System.Windows.Forms.Label()
        Me.Label1077 = New System.Windows.Forms.Label()
        Me.lblSettingsAdmin = New System.Windows.Forms.Label()
        Me.tabFFXISettingsSettingsGuide = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmbSettingsFonts = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabCFFXISettings.SuspendLayout()
        Me.tabFFXISettingsSettingsEditor.SuspendLayout()
        Me.grpSettingsFFXI.SuspendLayout()
        Me.GroupBox315.SuspendLayout()
        Me.GroupBox483.SuspendLayout()
        Me.GroupBox442.SuspendLayout()
        Me.grpSettingsResolution.SuspendLayout()
        Me.GroupBox440.SuspendLayout()
        CType(Me.numSettingsGamma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox437.SuspendLayout()
        CType(Me.numSettingsMIPLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox439.SuspendLayout()
        CType(Me.numSettingsSound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox438.SuspendLayout()
        Me.tabFFXISettingsSettingsGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabCFFXISettings
        '
        Me.tabCFFXISettings.Controls.Add(Me.tabFFXISettingsSettingsEditor)
        Me.tabCFFXISettings.Controls.Add(Me.tabFFXISettingsSettingsGuide)
        Me.tabCFFXISettings.Location = New System.Drawing.Point(12, 12)
        Me.tabCFFXISettings.Name = "tabCFFXISettings"
        Me.tabCFFXISettings.SelectedIndex = 0
        Me.tabCFFXISettings.Size = New System.Drawing.Size(900, 537)
        Me.tabCFFXISettings.TabIndex = 106
        '
        'tabFFXISettingsSettingsEditor
        '
        Me.tabFFXISettingsSettingsEditor.BackColor = System.Drawing.SystemColors.Control
        Me.tabFFXISettingsSettingsEditor.Controls.Add(Me.grpSettingsFFXI)
        Me.tabFFXISettingsSettingsEditor.Controls.Add(Me.lblSettingsAdmin)
        Me.tabFFXISettingsSettingsEditor.Location = New System.Drawing.Point(4, 22)
        Me.tabFFXISettingsSettingsEditor.Name = "tabFFXISettingsSettingsEditor"
        Me.tabFFXISettingsSettingsEditor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFFXISettingsSettingsEditor.Size = New System.Drawing.Size(892, 511)
        Me.tabFFXISettingsSettingsEditor.TabIndex = 0
        Me.tabFFXISettingsSettingsEditor.Text = "Settings Editor"
        '
        'grpSettingsFFXI
        '
        Me.grpSettingsFFXI.BackColor = System.Drawing.SystemColors.Control
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox315)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox483)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox442)
        Me.grpSettingsFFXI.Controls.Add(Me.grpSettingsResolution)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox440)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox437)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox439)
        Me.grpSettingsFFXI.Controls.Add(Me.GroupBox438)
        Me.grpSettingsFFXI.Location = New System.Drawing.Point(6, 6)
        Me.grpSettingsFFXI.Name = "grpSettingsFFXI"
        Me.grpSettingsFFXI.Size = New System.Drawing.Size(880, 439)
        Me.grpSettingsFFXI.TabIndex = 5
        Me.grpSettingsFFXI.TabStop = False
        Me.grpSettingsFFXI.Text = "FFXI Settings"
        '
        'GroupBox315
        '
        Me.GroupBox315.Controls.Add(Me.butSettingsRegistryApply)
        Me.GroupBox315.Controls.Add(Me.butSettingsRegistryLoad)
        Me.GroupBox315.Controls.Add(Me.butSettingsClear)
        Me.GroupBox315.Location = New System.Drawing.Point(759, 20)
        Me.GroupBox315.Name = "GroupBox315"
        Me.GroupBox315.Size = New System.Drawing.Size(115, 322)
        Me.GroupBox315.TabIndex = 102
        Me.GroupBox315.TabStop = False
        Me.GroupBox315.Text = "Settings"
        '
        'butSettingsRegistryApply
        '
        Me.butSettingsRegistryApply.Location = New System.Drawing.Point(6, 51)
        Me.butSettingsRegistryApply.Name = "butSettingsRegistryApply"
        Me.butSettingsRegistryApply.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsRegistryApply.TabIndex = 103
        Me.butSettingsRegistryApply.Text = "&Apply Settings"
        Me.butSettingsRegistryApply.UseVisualStyleBackColor = True
        '
        'butSettingsRegistryLoad
        '
        Me.butSettingsRegistryLoad.Location = New System.Drawing.Point(6, 22)
        Me.butSettingsRegistryLoad.Name = "butSettingsRegistryLoad"
        Me.butSettingsRegistryLoad.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsRegistryLoad.TabIndex = 102
        Me.butSettingsRegistryLoad.Text = "&Load Settings"
        Me.butSettingsRegistryLoad.UseVisualStyleBackColor = True
        '
        'butSettingsClear
        '
        Me.butSettingsClear.Location = New System.Drawing.Point(6, 128)
        Me.butSettingsClear.Name = "butSettingsClear"
        Me.butSettingsClear.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsClear.TabIndex = 101
        Me.butSettingsClear.Text = "&Clear Settings"
        Me.butSettingsClear.UseVisualStyleBackColor = True
        '
        'GroupBox483
        '
        Me.GroupBox483.Controls.Add(Me.butSettingsINISave)
        Me.GroupBox483.Controls.Add(Me.txtSettingsNewINIDisplayHeight)
        Me.GroupBox483.Controls.Add(Me.Label224)
        Me.GroupBox483.Controls.Add(Me.txtSettingsNewINIDisplayWidth)
        Me.GroupBox483.Controls.Add(Me.Label240)
        Me.GroupBox483.Controls.Add(Me.butSettingsINISelect)
        Me.GroupBox483.Controls.Add(Me.butSettingsINIClear)
        Me.GroupBox483.Controls.Add(Me.lblSettingsWindowerINI)
        Me.GroupBox483.Controls.Add(Me.txtSettingsINIDisplayHeight)
        Me.GroupBox483.Controls.Add(Me.Label742)
        Me.GroupBox483.Controls.Add(Me.txtSettingsINIDisplayWidth)
        Me.GroupBox483.Controls.Add(Me.Label780)
        Me.GroupBox483.Location = New System.Drawing.Point(6, 348)
        Me.GroupBox483.Name = "GroupBox483"
        Me.GroupBox483.Size = New System.Drawing.Size(868, 85)
        Me.GroupBox483.TabIndex = 101
        Me.GroupBox483.TabStop = False
        Me.GroupBox483.Text = "Launcher.ini"
        '
        'butSettingsINISave
        '
        Me.butSettingsINISave.Location = New System.Drawing.Point(638, 52)
        Me.butSettingsINISave.Name = "butSettingsINISave"
        Me.butSettingsINISave.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsINISave.TabIndex = 16
        Me.butSettingsINISave.Text = "Save INI Only"
        Me.butSettingsINISave.UseVisualStyleBackColor = True
        '
        'txtSettingsNewINIDisplayHeight
        '
        Me.txtSettingsNewINIDisplayHeight.Location = New System.Drawing.Point(136, 54)
        Me.txtSettingsNewINIDisplayHeight.MaxLength = 4
        Me.txtSettingsNewINIDisplayHeight.Name = "txtSettingsNewINIDisplayHeight"
        Me.txtSettingsNewINIDisplayHeight.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsNewINIDisplayHeight.TabIndex = 14
        Me.txtSettingsNewINIDisplayHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(122, 57)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(8, 13)
        Me.Label224.TabIndex = 15
        Me.Label224.Text = "x"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsNewINIDisplayWidth
        '
        Me.txtSettingsNewINIDisplayWidth.Location = New System.Drawing.Point(79, 54)
        Me.txtSettingsNewINIDisplayWidth.MaxLength = 4
        Me.txtSettingsNewINIDisplayWidth.Name = "txtSettingsNewINIDisplayWidth"
        Me.txtSettingsNewINIDisplayWidth.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsNewINIDisplayWidth.TabIndex = 12
        Me.txtSettingsNewINIDisplayWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(28, 57)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(45, 13)
        Me.Label240.TabIndex = 13
        Me.Label240.Text = "Display:"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butSettingsINISelect
        '
        Me.butSettingsINISelect.Location = New System.Drawing.Point(529, 52)
        Me.butSettingsINISelect.Name = "butSettingsINISelect"
        Me.butSettingsINISelect.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsINISelect.TabIndex = 11
        Me.butSettingsINISelect.Text = "Select INI File"
        Me.butSettingsINISelect.UseVisualStyleBackColor = True
        '
        'butSettingsINIClear
        '
        Me.butSettingsINIClear.Location = New System.Drawing.Point(376, 52)
        Me.butSettingsINIClear.Name = "butSettingsINIClear"
        Me.butSettingsINIClear.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsINIClear.TabIndex = 10
        Me.butSettingsINIClear.Text = "Clear Selection"
        Me.butSettingsINIClear.UseVisualStyleBackColor = True
        '
        'lblSettingsWindowerINI
        '
        Me.lblSettingsWindowerINI.Location = New System.Drawing.Point(179, 19)
        Me.lblSettingsWindowerINI.Name = "lblSettingsWindowerINI"
        Me.lblSettingsWindowerINI.Size = New System.Drawing.Size(683, 21)
        Me.lblSettingsWindowerINI.TabIndex = 9
        Me.lblSettingsWindowerINI.Text = "No launcher.ini Selected"
        Me.lblSettingsWindowerINI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsINIDisplayHeight
        '
        Me.txtSettingsINIDisplayHeight.Location = New System.Drawing.Point(136, 20)
        Me.txtSettingsINIDisplayHeight.MaxLength = 4
        Me.txtSettingsINIDisplayHeight.Name = "txtSettingsINIDisplayHeight"
        Me.txtSettingsINIDisplayHeight.ReadOnly = True
        Me.txtSettingsINIDisplayHeight.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsINIDisplayHeight.TabIndex = 7
        Me.txtSettingsINIDisplayHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label742
        '
        Me.Label742.Location = New System.Drawing.Point(122, 23)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(8, 13)
        Me.Label742.TabIndex = 8
        Me.Label742.Text = "x"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsINIDisplayWidth
        '
        Me.txtSettingsINIDisplayWidth.Location = New System.Drawing.Point(79, 20)
        Me.txtSettingsINIDisplayWidth.MaxLength = 4
        Me.txtSettingsINIDisplayWidth.Name = "txtSettingsINIDisplayWidth"
        Me.txtSettingsINIDisplayWidth.ReadOnly = True
        Me.txtSettingsINIDisplayWidth.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsINIDisplayWidth.TabIndex = 5
        Me.txtSettingsINIDisplayWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label780
        '
        Me.Label780.AutoSize = True
        Me.Label780.Location = New System.Drawing.Point(25, 23)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(48, 13)
        Me.Label780.TabIndex = 6
        Me.Label780.Text = "Current:"
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox442
        '
        Me.GroupBox442.Controls.Add(Me.butSettingsSave)
        Me.GroupBox442.Controls.Add(Me.butSettingsOpen)
        Me.GroupBox442.Controls.Add(Me.butSettingsDisableSound)
        Me.GroupBox442.Controls.Add(Me.butSettingsLQ)
        Me.GroupBox442.Controls.Add(Me.butSettingsHQ)
        Me.GroupBox442.Location = New System.Drawing.Point(638, 20)
        Me.GroupBox442.Name = "GroupBox442"
        Me.GroupBox442.Size = New System.Drawing.Size(115, 322)
        Me.GroupBox442.TabIndex = 100
        Me.GroupBox442.TabStop = False
        Me.GroupBox442.Text = "Templates"
        '
        'butSettingsSave
        '
        Me.butSettingsSave.Location = New System.Drawing.Point(6, 157)
        Me.butSettingsSave.Name = "butSettingsSave"
        Me.butSettingsSave.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsSave.TabIndex = 19
        Me.butSettingsSave.Text = "&Save Template"
        Me.butSettingsSave.UseVisualStyleBackColor = True
        '
        'butSettingsOpen
        '
        Me.butSettingsOpen.Location = New System.Drawing.Point(6, 128)
        Me.butSettingsOpen.Name = "butSettingsOpen"
        Me.butSettingsOpen.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsOpen.TabIndex = 18
        Me.butSettingsOpen.Text = "&Open Template"
        Me.butSettingsOpen.UseVisualStyleBackColor = True
        '
        'butSettingsDisableSound
        '
        Me.butSettingsDisableSound.Location = New System.Drawing.Point(6, 80)
        Me.butSettingsDisableSound.Name = "butSettingsDisableSound"
        Me.butSettingsDisableSound.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsDisableSound.TabIndex = 17
        Me.butSettingsDisableSound.Text = "&Disable Sound"
        Me.butSettingsDisableSound.UseVisualStyleBackColor = True
        '
        'butSettingsLQ
        '
        Me.butSettingsLQ.Location = New System.Drawing.Point(6, 51)
        Me.butSettingsLQ.Name = "butSettingsLQ"
        Me.butSettingsLQ.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsLQ.TabIndex = 16
        Me.butSettingsLQ.Text = "Lo&west Quality"
        Me.butSettingsLQ.UseVisualStyleBackColor = True
        '
        'butSettingsHQ
        '
        Me.butSettingsHQ.Location = New System.Drawing.Point(6, 22)
        Me.butSettingsHQ.Name = "butSettingsHQ"
        Me.butSettingsHQ.Size = New System.Drawing.Size(103, 23)
        Me.butSettingsHQ.TabIndex = 15
        Me.butSettingsHQ.Text = "&Highest Quality"
        Me.butSettingsHQ.UseVisualStyleBackColor = True
        '
        'grpSettingsResolution
        '
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsMenuHeight)
        Me.grpSettingsResolution.Controls.Add(Me.Label1)
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsMenuWidth)
        Me.grpSettingsResolution.Controls.Add(Me.Label2)
        Me.grpSettingsResolution.Controls.Add(Me.butSettingsBackground20x)
        Me.grpSettingsResolution.Controls.Add(Me.butSettingsBackground15x)
        Me.grpSettingsResolution.Controls.Add(Me.butSettingsBackground10x)
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsBackgroundHeight)
        Me.grpSettingsResolution.Controls.Add(Me.Label1075)
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsBackgroundWidth)
        Me.grpSettingsResolution.Controls.Add(Me.Label1074)
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsDisplayHeight)
        Me.grpSettingsResolution.Controls.Add(Me.Label1073)
        Me.grpSettingsResolution.Controls.Add(Me.txtSettingsDisplayWidth)
        Me.grpSettingsResolution.Controls.Add(Me.Label1072)
        Me.grpSettingsResolution.Location = New System.Drawing.Point(6, 20)
        Me.grpSettingsResolution.Name = "grpSettingsResolution"
        Me.grpSettingsResolution.Size = New System.Drawing.Size(195, 138)
        Me.grpSettingsResolution.TabIndex = 15
        Me.grpSettingsResolution.TabStop = False
        Me.grpSettingsResolution.Text = "Resolution"
        '
        'txtSettingsMenuHeight
        '
        Me.txtSettingsMenuHeight.Location = New System.Drawing.Point(136, 110)
        Me.txtSettingsMenuHeight.MaxLength = 4
        Me.txtSettingsMenuHeight.Name = "txtSettingsMenuHeight"
        Me.txtSettingsMenuHeight.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsMenuHeight.TabIndex = 21
        Me.txtSettingsMenuHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(122, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "x"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsMenuWidth
        '
        Me.txtSettingsMenuWidth.Location = New System.Drawing.Point(79, 110)
        Me.txtSettingsMenuWidth.MaxLength = 4
        Me.txtSettingsMenuWidth.Name = "txtSettingsMenuWidth"
        Me.txtSettingsMenuWidth.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsMenuWidth.TabIndex = 20
        Me.txtSettingsMenuWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Menu:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butSettingsBackground20x
        '
        Me.butSettingsBackground20x.Location = New System.Drawing.Point(132, 81)
        Me.butSettingsBackground20x.Name = "butSettingsBackground20x"
        Me.butSettingsBackground20x.Size = New System.Drawing.Size(57, 23)
        Me.butSettingsBackground20x.TabIndex = 19
        Me.butSettingsBackground20x.Text = "2x"
        Me.butSettingsBackground20x.UseVisualStyleBackColor = True
        '
        'butSettingsBackground15x
        '
        Me.butSettingsBackground15x.Location = New System.Drawing.Point(69, 81)
        Me.butSettingsBackground15x.Name = "butSettingsBackground15x"
        Me.butSettingsBackground15x.Size = New System.Drawing.Size(57, 23)
        Me.butSettingsBackground15x.TabIndex = 18
        Me.butSettingsBackground15x.Text = "1.5x"
        Me.butSettingsBackground15x.UseVisualStyleBackColor = True
        '
        'butSettingsBackground10x
        '
        Me.butSettingsBackground10x.Location = New System.Drawing.Point(6, 81)
        Me.butSettingsBackground10x.Name = "butSettingsBackground10x"
        Me.butSettingsBackground10x.Size = New System.Drawing.Size(57, 23)
        Me.butSettingsBackground10x.TabIndex = 17
        Me.butSettingsBackground10x.Text = "1x"
        Me.butSettingsBackground10x.UseVisualStyleBackColor = True
        '
        'txtSettingsBackgroundHeight
        '
        Me.txtSettingsBackgroundHeight.Location = New System.Drawing.Point(136, 54)
        Me.txtSettingsBackgroundHeight.MaxLength = 4
        Me.txtSettingsBackgroundHeight.Name = "txtSettingsBackgroundHeight"
        Me.txtSettingsBackgroundHeight.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsBackgroundHeight.TabIndex = 3
        Me.txtSettingsBackgroundHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1075
        '
        Me.Label1075.Location = New System.Drawing.Point(122, 57)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(8, 13)
        Me.Label1075.TabIndex = 8
        Me.Label1075.Text = "x"
        Me.Label1075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsBackgroundWidth
        '
        Me.txtSettingsBackgroundWidth.Location = New System.Drawing.Point(79, 54)
        Me.txtSettingsBackgroundWidth.MaxLength = 4
        Me.txtSettingsBackgroundWidth.Name = "txtSettingsBackgroundWidth"
        Me.txtSettingsBackgroundWidth.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsBackgroundWidth.TabIndex = 2
        Me.txtSettingsBackgroundWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1074
        '
        Me.Label1074.AutoSize = True
        Me.Label1074.Location = New System.Drawing.Point(6, 57)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(67, 13)
        Me.Label1074.TabIndex = 6
        Me.Label1074.Text = "Background:"
        Me.Label1074.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSettingsDisplayHeight
        '
        Me.txtSettingsDisplayHeight.Location = New System.Drawing.Point(136, 20)
        Me.txtSettingsDisplayHeight.MaxLength = 4
        Me.txtSettingsDisplayHeight.Name = "txtSettingsDisplayHeight"
        Me.txtSettingsDisplayHeight.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsDisplayHeight.TabIndex = 1
        Me.txtSettingsDisplayHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1073
        '
        Me.Label1073.Location = New System.Drawing.Point(122, 23)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(8, 13)
        Me.Label1073.TabIndex = 4
        Me.Label1073.Text = "x"
        Me.Label1073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSettingsDisplayWidth
        '
        Me.txtSettingsDisplayWidth.Location = New System.Drawing.Point(79, 20)
        Me.txtSettingsDisplayWidth.MaxLength = 4
        Me.txtSettingsDisplayWidth.Name = "txtSettingsDisplayWidth"
        Me.txtSettingsDisplayWidth.Size = New System.Drawing.Size(37, 21)
        Me.txtSettingsDisplayWidth.TabIndex = 0
        Me.txtSettingsDisplayWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1072
        '
        Me.Label1072.AutoSize = True
        Me.Label1072.Location = New System.Drawing.Point(28, 23)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(45, 13)
        Me.Label1072.TabIndex = 0
        Me.Label1072.Text = "Display:"
        Me.Label1072.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox440
        '
        Me.GroupBox440.Controls.Add(Me.numSettingsGamma)
        Me.GroupBox440.Controls.Add(Me.chkSettingsWindowed)
        Me.GroupBox440.Controls.Add(Me.chkSettingsCreation)
        Me.GroupBox440.Controls.Add(Me.chkSettingsIntro)
        Me.GroupBox440.Controls.Add(Me.Label1081)
        Me.GroupBox440.Controls.Add(Me.chkSettingsMouse)
        Me.GroupBox440.Location = New System.Drawing.Point(371, 164)
        Me.GroupBox440.Name = "GroupBox440"
        Me.GroupBox440.Size = New System.Drawing.Size(255, 178)
        Me.GroupBox440.TabIndex = 19
        Me.GroupBox440.TabStop = False
        Me.GroupBox440.Text = "Miscellaneous"
        '
        'numSettingsGamma
        '
        Me.numSettingsGamma.BackColor = System.Drawing.SystemColors.Control
        Me.numSettingsGamma.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numSettingsGamma.DecimalPlaces = 1
        Me.numSettingsGamma.Enabled = False
        Me.numSettingsGamma.ForeColor = System.Drawing.Color.Green
        Me.numSettingsGamma.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numSettingsGamma.Location = New System.Drawing.Point(148, 129)
        Me.numSettingsGamma.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSettingsGamma.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numSettingsGamma.Name = "numSettingsGamma"
        Me.numSettingsGamma.ReadOnly = True
        Me.numSettingsGamma.Size = New System.Drawing.Size(36, 17)
        Me.numSettingsGamma.TabIndex = 14
        Me.numSettingsGamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numSettingsGamma.Visible = False
        '
        'chkSettingsWindowed
        '
        Me.chkSettingsWindowed.AutoSize = True
        Me.chkSettingsWindowed.Location = New System.Drawing.Point(17, 95)
        Me.chkSettingsWindowed.Name = "chkSettingsWindowed"
        Me.chkSettingsWindowed.Size = New System.Drawing.Size(143, 17)
        Me.chkSettingsWindowed.TabIndex = 15
        Me.chkSettingsWindowed.Text = "Start in Windowed Mode"
        Me.chkSettingsWindowed.UseVisualStyleBackColor = True
        '
        'chkSettingsCreation
        '
        Me.chkSettingsCreation.AutoSize = True
        Me.chkSettingsCreation.Location = New System.Drawing.Point(17, 72)
        Me.chkSettingsCreation.Name = "chkSettingsCreation"
        Me.chkSettingsCreation.Size = New System.Drawing.Size(221, 17)
        Me.chkSettingsCreation.TabIndex = 14
        Me.chkSettingsCreation.Text = "Use Simplified Character Creation Visuals"
        Me.chkSettingsCreation.UseVisualStyleBackColor = True
        '
        'chkSettingsIntro
        '
        Me.chkSettingsIntro.AutoSize = True
        Me.chkSettingsIntro.Location = New System.Drawing.Point(17, 49)
        Me.chkSettingsIntro.Name = "chkSettingsIntro"
        Me.chkSettingsIntro.Size = New System.Drawing.Size(151, 17)
        Me.chkSettingsIntro.TabIndex = 13
        Me.chkSettingsIntro.Text = "Show FFXI Opening Movie"
        Me.chkSettingsIntro.UseVisualStyleBackColor = True
        '
        'Label1081
        '
        Me.Label1081.AutoSize = True
        Me.Label1081.Enabled = False
        Me.Label1081.Location = New System.Drawing.Point(70, 129)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(72, 13)
        Me.Label1081.TabIndex = 13
        Me.Label1081.Text = "Gamma Base:"
        Me.Label1081.Visible = False
        '
        'chkSettingsMouse
        '
        Me.chkSettingsMouse.AutoSize = True
        Me.chkSettingsMouse.Location = New System.Drawing.Point(17, 26)
        Me.chkSettingsMouse.Name = "chkSettingsMouse"
        Me.chkSettingsMouse.Size = New System.Drawing.Size(177, 17)
        Me.chkSettingsMouse.TabIndex = 12
        Me.chkSettingsMouse.Text = "Enable Hardware Mouse Cursor"
        Me.chkSettingsMouse.UseVisualStyleBackColor = True
        '
        'GroupBox437
        '
        Me.GroupBox437.Controls.Add(Me.numSettingsMIPLevel)
        Me.GroupBox437.Controls.Add(Me.Label1076)
        Me.GroupBox437.Controls.Add(Me.chkSettingsMIP)
        Me.GroupBox437.Location = New System.Drawing.Point(248, 20)
        Me.GroupBox437.Name = "GroupBox437"
        Me.GroupBox437.Size = New System.Drawing.Size(151, 138)
        Me.GroupBox437.TabIndex = 16
        Me.GroupBox437.TabStop = False
        Me.GroupBox437.Text = "MIP Mapping"
        '
        'numSettingsMIPLevel
        '
        Me.numSettingsMIPLevel.BackColor = System.Drawing.SystemColors.Control
        Me.numSettingsMIPLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numSettingsMIPLevel.Enabled = False
        Me.numSettingsMIPLevel.ForeColor = System.Drawing.Color.Green
        Me.numSettingsMIPLevel.Location = New System.Drawing.Point(112, 84)
        Me.numSettingsMIPLevel.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.numSettingsMIPLevel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSettingsMIPLevel.Name = "numSettingsMIPLevel"
        Me.numSettingsMIPLevel.ReadOnly = True
        Me.numSettingsMIPLevel.Size = New System.Drawing.Size(29, 17)
        Me.numSettingsMIPLevel.TabIndex = 5
        Me.numSettingsMIPLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numSettingsMIPLevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1076
        '
        Me.Label1076.AutoSize = True
        Me.Label1076.Location = New System.Drawing.Point(6, 84)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(100, 13)
        Me.Label1076.TabIndex = 1
        Me.Label1076.Text = "MIP Mapping Level:"
        '
        'chkSettingsMIP
        '
        Me.chkSettingsMIP.AutoSize = True
        Me.chkSettingsMIP.Location = New System.Drawing.Point(14, 20)
        Me.chkSettingsMIP.Name = "chkSettingsMIP"
        Me.chkSettingsMIP.Size = New System.Drawing.Size(122, 17)
        Me.chkSettingsMIP.TabIndex = 4
        Me.chkSettingsMIP.Text = "Enable MIP Mapping"
        Me.chkSettingsMIP.UseVisualStyleBackColor = True
        '
        'GroupBox439
        '
        Me.GroupBox439.Controls.Add(Me.chkSettingsSoundAlwaysOn)
        Me.GroupBox439.Controls.Add(Me.numSettingsSound)
        Me.GroupBox439.Controls.Add(Me.Label1080)
        Me.GroupBox439.Controls.Add(Me.chkSettingsSound)
        Me.GroupBox439.Location = New System.Drawing.Point(447, 20)
        Me.GroupBox439.Name = "GroupBox439"
        Me.GroupBox439.Size = New System.Drawing.Size(179, 138)
        Me.GroupBox439.TabIndex = 17
        Me.GroupBox439.TabStop = False
        Me.GroupBox439.Text = "Sound"
        '
        'chkSettingsSoundAlwaysOn
        '
        Me.chkSettingsSoundAlwaysOn.AutoSize = True
        Me.chkSettingsSoundAlwaysOn.Enabled = False
        Me.chkSettingsSoundAlwaysOn.Location = New System.Drawing.Point(44, 43)
        Me.chkSettingsSoundAlwaysOn.Name = "chkSettingsSoundAlwaysOn"
        Me.chkSettingsSoundAlwaysOn.Size = New System.Drawing.Size(77, 17)
        Me.chkSettingsSoundAlwaysOn.TabIndex = 8
        Me.chkSettingsSoundAlwaysOn.Text = "Always On"
        Me.chkSettingsSoundAlwaysOn.UseVisualStyleBackColor = True
        '
        'numSettingsSound
        '
        Me.numSettingsSound.BackColor = System.Drawing.SystemColors.Control
        Me.numSettingsSound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numSettingsSound.Enabled = False
        Me.numSettingsSound.ForeColor = System.Drawing.Color.Green
        Me.numSettingsSound.Location = New System.Drawing.Point(137, 84)
        Me.numSettingsSound.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numSettingsSound.Minimum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.numSettingsSound.Name = "numSettingsSound"
        Me.numSettingsSound.ReadOnly = True
        Me.numSettingsSound.Size = New System.Drawing.Size(29, 17)
        Me.numSettingsSound.TabIndex = 7
        Me.numSettingsSound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numSettingsSound.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label1080
        '
        Me.Label1080.AutoSize = True
        Me.Label1080.Location = New System.Drawing.Point(6, 84)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(125, 13)
        Me.Label1080.TabIndex = 1
        Me.Label1080.Text = "Maximum Sound Effects:"
        '
        'chkSettingsSound
        '
        Me.chkSettingsSound.AutoSize = True
        Me.chkSettingsSound.Location = New System.Drawing.Point(44, 20)
        Me.chkSettingsSound.Name = "chkSettingsSound"
        Me.chkSettingsSound.Size = New System.Drawing.Size(91, 17)
        Me.chkSettingsSound.TabIndex = 6
        Me.chkSettingsSound.Text = "Enable Sound"
        Me.chkSettingsSound.UseVisualStyleBackColor = True
        '
        'GroupBox438
        '
        Me.GroupBox438.Controls.Add(Me.cmbSettingsFonts)
        Me.GroupBox438.Controls.Add(Me.Label3)
        Me.GroupBox438.Controls.Add(Me.cmbSettingsAnimation)
        Me.GroupBox438.Controls.Add(Me.Label1079)
        Me.GroupBox438.Controls.Add(Me.chkSettingsBump)
        Me.GroupBox438.Controls.Add(Me.cmbSettingsMap)
        Me.GroupBox438.Controls.Add(Me.cmbSettingsTexture)
        Me.GroupBox438.Controls.Add(Me.Label1078)
        Me.GroupBox438.Controls.Add(Me.Label1077)
        Me.GroupBox438.Location = New System.Drawing.Point(6, 164)
        Me.GroupBox438.Name = "GroupBox438"
        Me.GroupBox438.Size = New System.Drawing.Size(359, 178)
        Me.GroupBox438.TabIndex = 18
        Me.GroupBox438.TabStop = False
        Me.GroupBox438.Text = "Textures and Effects"
        '
        'cmbSettingsAnimation
        '
        Me.cmbSettingsAnimation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSettingsAnimation.FormattingEnabled = True
        Me.cmbSettingsAnimation.Items.AddRange(New Object() {"Smooth (Highest Quality)", "Normal (Medium Quality)", "Off (Lowest Quality)"})
        Me.cmbSettingsAnimation.Location = New System.Drawing.Point(146, 126)
        Me.cmbSettingsAnimation.MaxDropDownItems = 4
        Me.cmbSettingsAnimation.Name = "cmbSettingsAnimation"
        Me.cmbSettingsAnimation.Size = New System.Drawing.Size(200, 21)
        Me.cmbSettingsAnimation.TabIndex = 10
        '
        'Label1079
        '
        Me.Label1079.AutoSize = True
        Me.Label1079.Location = New System.Drawing.Point(11, 129)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(129, 13)
        Me.Label1079.TabIndex = 11
        Me.Label1079.Text = "Environmental Animation:"
        '
        'chkSettingsBump
        '
        Me.chkSettingsBump.AutoSize = True
        Me.chkSettingsBump.Location = New System.Drawing.Point(114, 155)
        Me.chkSettingsBump.Name = "chkSettingsBump"
        Me.chkSettingsBump.Size = New System.Drawing.Size(130, 17)
        Me.chkSettingsBump.TabIndex = 11
        Me.chkSettingsBump.Text = "Enable Bump Mapping"
        Me.chkSettingsBump.UseVisualStyleBackColor = True
        '
        'cmbSettingsMap
        '
        Me.cmbSettingsMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSettingsMap.FormattingEnabled = True
        Me.cmbSettingsMap.Items.AddRange(New Object() {"Uncompressed (Highest Quality)", "Compressed (Lowest Quality)"})
        Me.cmbSettingsMap.Location = New System.Drawing.Point(146, 58)
        Me.cmbSettingsMap.MaxDropDownItems = 4
        Me.cmbSettingsMap.Name = "cmbSettingsMap"
        Me.cmbSettingsMap.Size = New System.Drawing.Size(200, 21)
        Me.cmbSettingsMap.TabIndex = 9
        '
        'cmbSettingsTexture
        '
        Me.cmbSettingsTexture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSettingsTexture.FormattingEnabled = True
        Me.cmbSettingsTexture.Items.AddRange(New Object() {"Uncompressed (Highest Quality)", "Low Compression (Medium Quality)", "High Compression (Lowest Quality)"})
        Me.cmbSettingsTexture.Location = New System.Drawing.Point(146, 24)
        Me.cmbSettingsTexture.MaxDropDownItems = 4
        Me.cmbSettingsTexture.Name = "cmbSettingsTexture"
        Me.cmbSettingsTexture.Size = New System.Drawing.Size(200, 21)
        Me.cmbSettingsTexture.TabIndex = 8
        '
        'Label1078
        '
        Me.Label1078.AutoSize = True
        Me.Label1078.Location = New System.Drawing.Point(45, 61)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(95, 13)
        Me.Label1078.TabIndex = 1
        Me.Label1078.Text = "Map Compression:"
        '
        'Label1077
        '
        Me.Label1077.AutoSize = True
        Me.Label1077.Location = New System.Drawing.Point(27, 27)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(113, 13)
        Me.Label1077.TabIndex = 0
        Me.Label1077.Text = "Texture Compression:"
        '
        'lblSettingsAdmin
        '
        Me.lblSettingsAdmin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSettingsAdmin.ForeColor = System.Drawing.Color.DarkRed
        Me.lblSettingsAdmin.Location = New System.Drawing.Point(6, 448)
        Me.lblSettingsAdmin.Name = "lblSettingsAdmin"
        Me.lblSettingsAdmin.Size = New System.Drawing.Size(880, 21)
        Me.lblSettingsAdmin.TabIndex = 104
        Me.lblSettingsAdmin.Text = "UAC Check"
        Me.lblSettingsAdmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSettingsAdmin.Visible = False
        '
        'tabFFXISettingsSettingsGuide
        '
        Me.tabFFXISettingsSettingsGuide.BackColor = System.Drawing.SystemColors.Control
        Me.tabFFXISettingsSettingsGuide.Controls.Add(Me.TextBox1)
        Me.tabFFXISettingsSettingsGuide.Location = New System.Drawing.Point(4, 22)
        Me.tabFFXISettingsSettingsGuide.Name = "tabFFXISettingsSettingsGuide"
        Me.tabFFXISettingsSettingsGuide.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFFXISettingsSettingsGuide.Size = New System.Drawing.Size(892, 511)
        Me.tabFFXISettingsSettingsGuide.TabIndex = 1
        Me.tabFFXISettingsSettingsGuide.Text = "Settings Guide"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 6)
        Me.TextBox1.MaxLength = 2147483647
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(880, 433)
        Me.TextBox1.TabIndex = 1
        '
        'cmbSettingsFonts
        '
        Me.cmbSettingsFonts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSettingsFonts.FormattingEnabled = True
        Me.cmbSettingsFonts.Items.AddRange(New Object() {"High Quality (Highest Quality)", "Uncompressed (Medium Quality)", "Compressed (Lowest Quality)"})
        Me.cmbSettingsFonts.Location = New System.Drawing.Point(146, 92)
        Me.cmbSettingsFonts.MaxDropDownItems = 4
        Me.cmbSettingsFonts.Name = "cmbSettingsFonts"
        Me.cmbSettingsFonts.Size = New System.Drawing.Size(200, 21)
        Me.cmbSettingsFonts.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(43, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Font Compression:"
        '
        'frmFFXISettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabCFFXISettings)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFFXISettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmFFXISettings"
        Me.tabCFFXISettings.ResumeLayout(False)
        Me.tabFFXISettingsSettingsEditor.ResumeLayout(False)
        Me.grpSettingsFFXI.ResumeLayout(False)
        Me.GroupBox315.ResumeLayout(False)
        Me.GroupBox483.ResumeLayout(False)
        Me.GroupBox483.PerformLayout()
        Me.GroupBox442.ResumeLayout(False)
        Me.grpSettingsResolution.ResumeLayout(False)
        Me.grpSettingsResolution.PerformLayout()
        Me.GroupBox440.ResumeLayout(False)
        Me.GroupBox440.PerformLayout()
        CType(Me.numSettingsGamma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox437.ResumeLayout(False)
        Me.GroupBox437.PerformLayout()
        CType(Me.numSettingsMIPLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox439.ResumeLayout(False)
        Me.GroupBox439.PerformLayout()
        CType(Me.numSettingsSound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox438.ResumeLayout(False)
        Me.GroupBox438.PerformLayout()
        Me.tabFFXISettingsSettingsGuide.ResumeLayout(False)
        Me.tabFFXISettingsSettingsGuide.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabCFFXISettings As System.Windows.Forms.TabControl
    Friend WithEvents tabFFXISettingsSettingsEditor As System.Windows.Forms.TabPage
    Friend WithEvents grpSettingsFFXI As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox315 As System.Windows.Forms.GroupBox
    Friend WithEvents butSettingsRegistryApply As System.Windows.Forms.Button
    Friend WithEvents butSettingsRegistryLoad As System.Windows.Forms.Button
    Friend WithEvents butSettingsClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox483 As System.Windows.Forms.GroupBox
    Friend WithEvents butSettingsINISave As System.Windows.Forms.Button
    Friend WithEvents txtSettingsNewINIDisplayHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsNewINIDisplayWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents butSettingsINISelect As System.Windows.Forms.Button
    Friend WithEvents butSettingsINIClear As System.Windows.Forms.Button
    Friend WithEvents lblSettingsWindowerINI As System.Windows.Forms.Label
    Friend WithEvents txtSettingsINIDisplayHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsINIDisplayWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label780 As System.Windows.Forms.Label
    Friend WithEvents GroupBox442 As System.Windows.Forms.GroupBox
    Friend WithEvents butSettingsSave As System.Windows.Forms.Button
    Friend WithEvents butSettingsOpen As System.Windows.Forms.Button
    Friend WithEvents butSettingsDisableSound As System.Windows.Forms.Button
    Friend WithEvents butSettingsLQ As System.Windows.Forms.Button
    Friend WithEvents butSettingsHQ As System.Windows.Forms.Button
    Friend WithEvents grpSettingsResolution As System.Windows.Forms.GroupBox
    Friend WithEvents butSettingsBackground20x As System.Windows.Forms.Button
    Friend WithEvents butSettingsBackground15x As System.Windows.Forms.Button
    Friend WithEvents butSettingsBackground10x As System.Windows.Forms.Button
    Friend WithEvents txtSettingsBackgroundHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label1075 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsBackgroundWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label1074 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsDisplayHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label1073 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsDisplayWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label1072 As System.Windows.Forms.Label
    Friend WithEvents GroupBox440 As System.Windows.Forms.GroupBox
    Friend WithEvents numSettingsGamma As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSettingsWindowed As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsCreation As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsIntro As System.Windows.Forms.CheckBox
    Friend WithEvents Label1081 As System.Windows.Forms.Label
    Friend WithEvents chkSettingsMouse As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox437 As System.Windows.Forms.GroupBox
    Friend WithEvents numSettingsMIPLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1076 As System.Windows.Forms.Label
    Friend WithEvents chkSettingsMIP As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox439 As System.Windows.Forms.GroupBox
    Friend WithEvents numSettingsSound As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1080 As System.Windows.Forms.Label
    Friend WithEvents chkSettingsSound As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox438 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSettingsAnimation As System.Windows.Forms.ComboBox
    Friend WithEvents Label1079 As System.Windows.Forms.Label
    Friend WithEvents chkSettingsBump As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSettingsMap As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSettingsTexture As System.Windows.Forms.ComboBox
    Friend WithEvents Label1078 As System.Windows.Forms.Label
    Friend WithEvents Label1077 As System.Windows.Forms.Label
    Friend WithEvents lblSettingsAdmin As System.Windows.Forms.Label
    Friend WithEvents tabFFXISettingsSettingsGuide As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSettingsMenuHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSettingsMenuWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkSettingsSoundAlwaysOn As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSettingsFonts As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
