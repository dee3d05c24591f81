Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.TableLayoutPanel16.TabIndex = 29
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label313.Location = New System.Drawing.Point(24, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(82, 23)
        Me.Label313.TabIndex = 2
        Me.Label313.Text = "Effect Damage:"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEnSpellDamage
        '
        Me.lblEnSpellDamage.AutoSize = True
        Me.lblEnSpellDamage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnSpellDamage.ForeColor = System.Drawing.Color.Green
        Me.lblEnSpellDamage.Location = New System.Drawing.Point(112, 0)
        Me.lblEnSpellDamage.Name = "lblEnSpellDamage"
        Me.lblEnSpellDamage.Size = New System.Drawing.Size(42, 23)
        Me.lblEnSpellDamage.TabIndex = 0
        Me.lblEnSpellDamage.Text = "0"
        Me.lblEnSpellDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox372
        '
        Me.GroupBox372.Controls.Add(Me.chkEnhancingEnSpellWeatherOpposite)
        Me.GroupBox372.Controls.Add(Me.chkEnhancingEnSpellWeatherCorresponding)
        Me.GroupBox372.Controls.Add(Me.cmbEnhancingEnSpellWeatherOpposite)
        Me.GroupBox372.Controls.Add(Me.cmbEnhancingEnSpellWeatherCorresponding)
        Me.GroupBox372.Controls.Add(Me.chkEnhancingEnSpellWeatherNeutral)
        Me.GroupBox372.Location = New System.Drawing.Point(6, 109)
        Me.GroupBox372.Name = "GroupBox372"
        Me.GroupBox372.Size = New System.Drawing.Size(229, 107)
        Me.GroupBox372.TabIndex = 0
        Me.GroupBox372.TabStop = False
        Me.GroupBox372.Text = "Weather"
        '
        'chkEnhancingEnSpellWeatherOpposite
        '
        Me.chkEnhancingEnSpellWeatherOpposite.AutoSize = True
        Me.chkEnhancingEnSpellWeatherOpposite.Location = New System.Drawing.Point(17, 74)
        Me.chkEnhancingEnSpellWeatherOpposite.Name = "chkEnhancingEnSpellWeatherOpposite"
        Me.chkEnhancingEnSpellWeatherOpposite.Size = New System.Drawing.Size(122, 17)
        Me.chkEnhancingEnSpellWeatherOpposite.TabIndex = 0
        Me.chkEnhancingEnSpellWeatherOpposite.TabStop = True
        Me.chkEnhancingEnSpellWeatherOpposite.Text = "Opposite Element(s)"
        Me.chkEnhancingEnSpellWeatherOpposite.UseVisualStyleBackColor = True
        '
        'chkEnhancingEnSpellWeatherCorresponding
        '
        Me.chkEnhancingEnSpellWeatherCorresponding.AutoSize = True
        Me.chkEnhancingEnSpellWeatherCorresponding.Location = New System.Drawing.Point(17, 47)
        Me.chkEnhancingEnSpellWeatherCorresponding.Name = "chkEnhancingEnSpellWeatherCorresponding"
        Me.chkEnhancingEnSpellWeatherCorresponding.Size = New System.Drawing.Size(149, 17)
        Me.chkEnhancingEnSpellWeatherCorresponding.TabIndex = 0
        Me.chkEnhancingEnSpellWeatherCorresponding.TabStop = True
        Me.chkEnhancingEnSpellWeatherCorresponding.Text = "Corresponding Element(s)"
        Me.chkEnhancingEnSpellWeatherCorresponding.UseVisualStyleBackColor = True
        '
        'cmbEnhancingEnSpellWeatherOpposite
        '
        Me.cmbEnhancingEnSpellWeatherOpposite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnhancingEnSpellWeatherOpposite.FormattingEnabled = True
        Me.cmbEnhancingEnSpellWeatherOpposite.Items.AddRange(New Object() {"1", "2"})
        Me.cmbEnhancingEnSpellWeatherOpposite.Location = New System.Drawing.Point(172, 73)
        Me.cmbEnhancingEnSpellWeatherOpposite.MaxDropDownItems = 4
        Me.cmbEnhancingEnSpellWeatherOpposite.Name = "cmbEnhancingEnSpellWeatherOpposite"
        Me.cmbEnhancingEnSpellWeatherOpposite.Size = New System.Drawing.Size(46, 21)
        Me.cmbEnhancingEnSpellWeatherOpposite.TabIndex = 19
        '
        'cmbEnhancingEnSpellWeatherCorresponding
        '
        Me.cmbEnhancingEnSpellWeatherCorresponding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnhancingEnSpellWeatherCorresponding.FormattingEnabled = True
        Me.cmbEnhancingEnSpellWeatherCorresponding.Items.AddRange(New Object() {"1", "2"})
        Me.cmbEnhancingEnSpellWeatherCorresponding.Location = New System.Drawing.Point(172, 46)
        Me.cmbEnhancingEnSpellWeatherCorresponding.MaxDropDownItems = 4
        Me.cmbEnhancingEnSpellWeatherCorresponding.Name = "cmbEnhancingEnSpellWeatherCorresponding"
        Me.cmbEnhancingEnSpellWeatherCorresponding.Size = New System.Drawing.Size(46, 21)
        Me.cmbEnhancingEnSpellWeatherCorresponding.TabIndex = 19
        '
        'chkEnhancingEnSpellWeatherNeutral
        '
        Me.chkEnhancingEnSpellWeatherNeutral.AutoSize = True
        Me.chkEnhancingEnSpellWeatherNeutral.Location = New System.Drawing.Point(17, 20)
        Me.chkEnhancingEnSpellWeatherNeutral.Name = "chkEnhancingEnSpellWeatherNeutral"
        Me.chkEnhancingEnSpellWeatherNeutral.Size = New System.Drawing.Size(114, 17)
        Me.chkEnhancingEnSpellWeatherNeutral.TabIndex = 0
        Me.chkEnhancingEnSpellWeatherNeutral.TabStop = True
        Me.chkEnhancingEnSpellWeatherNeutral.Text = "Neutral Element(s)"
        Me.chkEnhancingEnSpellWeatherNeutral.UseVisualStyleBackColor = True
        '
        'tabMagicHealing
        '
        Me.tabMagicHealing.BackColor = System.Drawing.SystemColors.Control
        Me.tabMagicHealing.Controls.Add(Me.TableLayoutPanel8)
        Me.tabMagicHealing.Controls.Add(Me.TableLayoutPanel7)
        Me.tabMagicHealing.Controls.Add(Me.GroupBox9)
        Me.tabMagicHealing.Controls.Add(Me.GroupBox7)
        Me.tabMagicHealing.Controls.Add(Me.Label22)
        Me.tabMagicHealing.Controls.Add(Me.Label23)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingWeather)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingHealingSkillPlus)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingVITAtma)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingVITOther)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingDay)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingVITFood)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingMNDAtma)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingMNDOther)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingMNDFood)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillAtma)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillOther)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingJobAbilities)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillFood)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillPlus)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingVITPlus)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingMNDCHRPlus)
        Me.tabMagicHealing.Controls.Add(Me.Label26)
        Me.tabMagicHealing.Controls.Add(Me.Label27)
        Me.tabMagicHealing.Controls.Add(Me.tlpStatisticsMagicHealingBlueMagic)
        Me.tabMagicHealing.Controls.Add(Me.Label28)
        Me.tabMagicHealing.Controls.Add(Me.TableLayoutPanel104)
        Me.tabMagicHealing.Controls.Add(Me.lblStatisticsMagicHealingVITTotal)
        Me.tabMagicHealing.Controls.Add(Me.lblStatisticsMagicHealingHealingSkillTotal)
        Me.tabMagicHealing.Controls.Add(Me.lblStatisticsMagicHealingMNDTotal)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyIITotal)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingCurePotencyTotal)
        Me.tabMagicHealing.Controls.Add(Me.GroupBox5)
        Me.tabMagicHealing.Controls.Add(Me.grpStatisticsMagicHealingCurePotencyPlus)
        Me.tabMagicHealing.Controls.Add(Me.lblStatisticsMagicHealingHealingSkill)
        Me.tabMagicHealing.Controls.Add(Me.Label105)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingHealingSkill)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingVITPlus)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingVIT)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingMNDPlus)
        Me.tabMagicHealing.Controls.Add(Me.txtStatisticsMagicHealingMND)
        Me.tabMagicHealing.Location = New System.Drawing.Point(4, 22)
        Me.tabMagicHealing.Name = "tabMagicHealing"
        Me.tabMagicHealing.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMagicHealing.Size = New System.Drawing.Size(872, 473)
        Me.tabMagicHealing.TabIndex = 1
        Me.tabMagicHealing.Text = "Healing"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.lblStatisticsMagicHealingTotalVitality, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(9, 89)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(87, 13)
        Me.TableLayoutPanel8.TabIndex = 26
        '
        'lblStatisticsMagicHealingTotalVitality
        '
        Me.lblStatisticsMagicHealingTotalVitality.AutoSize = True
        Me.lblStatisticsMagicHealingTotalVitality.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingTotalVitality.Location = New System.Drawing.Point(30, 0)
        Me.lblStatisticsMagicHealingTotalVitality.Name = "lblStatisticsMagicHealingTotalVitality"
        Me.lblStatisticsMagicHealingTotalVitality.Size = New System.Drawing.Size(54, 13)
        Me.lblStatisticsMagicHealingTotalVitality.TabIndex = 16
        Me.lblStatisticsMagicHealingTotalVitality.Text = "Total VIT:"
        Me.lblStatisticsMagicHealingTotalVitality.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.lblStatisticsMagicHealingTotalMind, 0, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(9, 62)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(87, 13)
        Me.TableLayoutPanel7.TabIndex = 26
        '
        'lblStatisticsMagicHealingTotalMind
        '
        Me.lblStatisticsMagicHealingTotalMind.AutoSize = True
        Me.lblStatisticsMagicHealingTotalMind.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblStatisticsMagicHealingTotalMind.Location = New System.Drawing.Point(24, 0)
        Me.lblStatisticsMagicHealingTotalMind.Name = "lblStatisticsMagicHealingTotalMind"
        Me.lblStatisticsMagicHealingTotalMind.Size = New System.Drawing.Size(60, 13)
        Me.lblStatisticsMagicHealingTotalMind.TabIndex = 16
        Me.lblStatisticsMagicHealingTotalMind.Text = "Total MND:"
        Me.lblStatisticsMagicHealingTotalMind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chkStatisticsMagicHealingMagicTypeDNCMain)
        Me.GroupBox9.Controls.Add(Me.radStatisticsMagicHealingMagicTypeWaltz)
        Me.GroupBox9.Controls.Add(Me.radStatisticsMagicHealingMagicTypeWhiteBlue)
        Me.GroupBox9.Location = New System.Drawing.Point(328, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(92, 118)
        Me.GroupBox9.TabIndex = 25
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Magic Type"
        '
        'chkStatisticsMagicHealingMagicTypeDNCMain
        '
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.AutoSize = True
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Checked = True
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Location = New System.Drawing.Point(6, 76)
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Name = "chkStatisticsMagicHealingMagicTypeDNCMain"
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Size = New System.Drawing.Size(72, 17)
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.TabIndex = 2
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Text = "DNC Main"
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.UseVisualStyleBackColor = True
        Me.chkStatisticsMagicHealingMagicTypeDNCMain.Visible = False
        '
        'radStatisticsMagicHealingMagicTypeWaltz
        '
        Me.radStatisticsMagicHealingMagicTypeWaltz.AutoSize = True
        Me.radStatisticsMagicHealingMagicTypeWaltz.Location = New System.Drawing.Point(6, 48)
        Me.radStatisticsMagicHealingMagicTypeWaltz.Name = "radStatisticsMagicHealingMagicTypeWaltz"
        Me.radStatisticsMagicHealingMagicTypeWaltz.Size = New System.Drawing.Size(52, 17)
        Me.radStatisticsMagicHealingMagicTypeWaltz.TabIndex = 1
        Me.radStatisticsMagicHealingMagicTypeWaltz.Text = "Waltz"
        Me.radStatisticsMagicHealingMagicTypeWaltz.UseVisualStyleBackColor = True
        '
        'radStatisticsMagicHealingMagicTypeWhiteBlue
        '
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.AutoSize = True
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.Checked = True
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.Location = New System.Drawing.Point(6, 21)
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.Name = "radStatisticsMagicHealingMagicTypeWhiteBlue"
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.Size = New System.Drawing.Size(77, 17)
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.TabIndex = 0
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.TabStop = True
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.Text = "White/Blue"
        Me.radStatisticsMagicHealingMagicTypeWhiteBlue.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmbStatisticsMagicHealingAtmaThree)
        Me.GroupBox7.Controls.Add(Me.cmbStatisticsMagicHealingAtmaTwo)
        Me.GroupBox7.Controls.Add(Me.cmbStatisticsMagicHealingAtmaOne)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Location = New System.Drawing.Point(426, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(160, 118)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Atma"
        '
        'cmbStatisticsMagicHealingAtmaThree
        '
        Me.cmbStatisticsMagicHealingAtmaThree.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsMagicHealingAtmaThree.FormattingEnabled = True
        Me.cmbStatisticsMagicHealingAtmaThree.Items.AddRange(New Object() {"None", "----Cure Potency", "Harmony", "Rescuer", "----MND", "Allure", "Desert Worm", "Einherjar", "Endless Nightmare", "Fallen One", "Glutinous Ooze", "Illusions", "Lake Lurker", "Undying", "----VIT", "Adamantine", "Beast King", "Cradle", "Echoes", "Illuminator", "Mounted Champion", "Purgatory", "Shattering Star", "Stormbreath", "Strangling Wind", "----CHR", "Despot", "Thrashing Tendrils", "Untouched", "Undying Loyalty"})
        Me.cmbStatisticsMagicHealingAtmaThree.Location = New System.Drawing.Point(25, 74)
        Me.cmbStatisticsMagicHealingAtmaThree.MaxDropDownItems = 50
        Me.cmbStatisticsMagicHealingAtmaThree.Name = "cmbStatisticsMagicHealingAtmaThree"
        Me.cmbStatisticsMagicHealingAtmaThree.Size = New System.Drawing.Size(125, 21)
        Me.cmbStatisticsMagicHealingAtmaThree.TabIndex = 2
        '
        'cmbStatisticsMagicHealingAtmaTwo
        '
        Me.cmbStatisticsMagicHealingAtmaTwo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsMagicHealingAtmaTwo.FormattingEnabled = True
        Me.cmbStatisticsMagicHealingAtmaTwo.Items.AddRange(New Object() {"None", "----Cure Potency", "Harmony", "Rescuer", "----MND", "Allure", "Desert Worm", "Einherjar", "Endless Nightmare", "Fallen One", "Glutinous Ooze", "Illusions", "Lake Lurker", "Undying", "----VIT", "Adamantine", "Beast King", "Cradle", "Echoes", "Illuminator", "Mounted Champion", "Purgatory", "Shattering Star", "Stormbreath", "Strangling Wind", "----CHR", "Despot", "Thrashing Tendrils", "Untouched", "Undying Loyalty"})
        Me.cmbStatisticsMagicHealingAtmaTwo.Location = New System.Drawing.Point(25, 47)
        Me.cmbStatisticsMagicHealingAtmaTwo.MaxDropDownItems = 50
        Me.cmbStatisticsMagicHealingAtmaTwo.Name = "cmbStatisticsMagicHealingAtmaTwo"
        Me.cmbStatisticsMagicHealingAtmaTwo.Size = New System.Drawing.Size(125, 21)
        Me.cmbStatisticsMagicHealingAtmaTwo.TabIndex = 1
        '
        'cmbStatisticsMagicHealingAtmaOne
        '
        Me.cmbStatisticsMagicHealingAtmaOne.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsMagicHealingAtmaOne.FormattingEnabled = True
        Me.cmbStatisticsMagicHealingAtmaOne.Items.AddRange(New Object() {"None", "----Cure Potency", "Harmony", "Rescuer", "----MND", "Allure", "Desert Worm", "Einherjar", "Endless Nightmare", "Fallen One", "Glutinous Ooze", "Illusions", "Lake Lurker", "Undying", "----VIT", "Adamantine", "Beast King", "Cradle", "Echoes", "Illuminator", "Mounted Champion", "Purgatory", "Shattering Star", "Stormbreath", "Strangling Wind", "----CHR", "Despot", "Thrashing Tendrils", "Untouched", "Undying Loyalty"})
        Me.cmbStatisticsMagicHealingAtmaOne.Location = New System.Drawing.Point(25, 20)
        Me.cmbStatisticsMagicHealingAtmaOne.MaxDropDownItems = 50
        Me.cmbStatisticsMagicHealingAtmaOne.Name = "cmbStatisticsMagicHealingAtmaOne"
        Me.cmbStatisticsMagicHealingAtmaOne.Size = New System.Drawing.Size(125, 21)
        Me.cmbStatisticsMagicHealingAtmaOne.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "3"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 50)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(100, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "Base"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(139, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Gear"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpStatisticsMagicHealingWeather
        '
        Me.grpStatisticsMagicHealingWeather.Controls.Add(Me.cmbStatisticsMagicHealingWeatherDark)
        Me.grpStatisticsMagicHealingWeather.Controls.Add(Me.cmbStatisticsMagicHealingWeatherLight)
        Me.grpStatisticsMagicHealingWeather.Controls.Add(Me.radStatisticsMagicHealingWeatherDark)
        Me.grpStatisticsMagicHealingWeather.Controls.Add(Me.radStatisticsMagicHealingWeatherLight)
        Me.grpStatisticsMagicHealingWeather.Controls.Add(Me.radStatisticsMagicHealingWeatherOther)
        Me.grpStatisticsMagicHealingWeather.Location = New System.Drawing.Point(249, 289)
        Me.grpStatisticsMagicHealingWeather.Name = "grpStatisticsMagicHealingWeather"
        Me.grpStatisticsMagicHealingWeather.Size = New System.Drawing.Size(118, 102)
        Me.grpStatisticsMagicHealingWeather.TabIndex = 22
        Me.grpStatisticsMagicHealingWeather.TabStop = False
        Me.grpStatisticsMagicHealingWeather.Text = "Weather"
        '
        'cmbStatisticsMagicHealingWeatherDark
        '
        Me.cmbStatisticsMagicHealingWeatherDark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsMagicHealingWeatherDark.Enabled = False
        Me.cmbStatisticsMagicHealingWeatherDark.FormattingEnabled = True
        Me.cmbStatisticsMagicHealingWeatherDark.Items.AddRange(New Object() {"1", "2"})
        Me.cmbStatisticsMagicHealingWeatherDark.Location = New System.Drawing.Point(60, 73)
        Me.cmbStatisticsMagicHealingWeatherDark.Name = "cmbStatisticsMagicHealingWeatherDark"
        Me.cmbStatisticsMagicHealingWeatherDark.Size = New System.Drawing.Size(46, 21)
        Me.cmbStatisticsMagicHealingWeatherDark.TabIndex = 3
        '
        'cmbStatisticsMagicHealingWeatherLight
        '
        Me.cmbStatisticsMagicHealingWeatherLight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatisticsMagicHealingWeatherLight.Enabled = False
        Me.cmbStatisticsMagicHealingWeatherLight.FormattingEnabled = True
        Me.cmbStatisticsMagicHealingWeatherLight.Items.AddRange(New Object() {"1", "2"})
        Me.cmbStatisticsMagicHealingWeatherLight.Location = New System.Drawing.Point(60, 46)
        Me.cmbStatisticsMagicHealingWeatherLight.Name = "cmbStatisticsMagicHealingWeatherLight"
        Me.cmbStatisticsMagicHealingWeatherLight.Size = New System.Drawing.Size(46, 21)
        Me.cmbStatisticsMagicHealingWeatherLight.TabIndex = 3
        '
        'radStatisticsMagicHealingWeatherDark
        '
        Me.radStatisticsMagicHealingWeatherDark.AutoSize = True
        Me.radStatisticsMagicHealingWeatherDark.Location = New System.Drawing.Point(6, 74)
        Me.radStatisticsMagicHealingWeatherDark.Name = "radStatisticsMagicHealingWeatherDark"
        Me.radStatisticsMagicHealingWeatherDark.Size = New System.Drawing.Size(47, 17)
        Me.radStatisticsMagicHealingWeatherDark.TabIndex = 2
        Me.radStatisticsMagicHealingWeatherDark.Text = "Dark"
        Me.radStatisticsMagicHealingWeatherDark.UseVisualStyleBackColor = True
        '
        'radStatisticsMagicHealingWeatherLight
        '
        Me.radStatisticsMagicHealingWeatherLight.AutoSize = True
        Me.radStatisticsMagicHealingWeatherLight.Location = New System.Drawing.Point(6, 47)
        Me.radStatisticsMagicHealingWeatherLight.Name = "radStatisticsMagicHealingWeatherLight"
        Me.radStatisticsMagicHealingWeatherLight.Size = New System.Drawing.Size(48, 17)
        Me.radStatisticsMagicHealingWeatherLight.TabIndex = 1
        Me.radStatisticsMagicHealingWeatherLight.Text = "Light"
        Me.radStatisticsMagicHealingWeatherLight.UseVisualStyleBackColor = True
        '
        'radStatisticsMagicHealingWeatherOther
        '
        Me.radStatisticsMagicHealingWeatherOther.AutoSize = True
        Me.radStatisticsMagicHealingWeatherOther.Checked = True
        Me.radStatisticsMagicHealingWeatherOther.Location = New System.Drawing.Point(6, 20)
        Me.radStatisticsMagicHealingWeatherOther.Name = "radStatisticsMagicHealingWeatherOther"
        Me.radStatisticsMagicHealingWeatherOther.Size = New System.Drawing.Size(82, 17)
        Me.radStatisticsMagicHealingWeatherOther.TabIndex = 0
        Me.radStatisticsMagicHealingWeatherOther.TabStop = True
        Me.radStatisticsMagicHealingWeatherOther.Text = "None/Other"
        Me.radStatisticsMagicHealingWeatherOther.UseVisualStyleBackColor = True
        '
        'grpStatisticsMagicHealingHealingSkillPlus
        '
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillMain)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillRing2)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillRange)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillBody)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillHands)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillAmmo)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillWaist)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillRing1)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillEar2)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillSub)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillFeet)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillHead)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillEar1)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.Label12)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillBack)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillLegs)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Controls.Add(Me.txtStatisticsMagicHealingHealingSkillNeck)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Location = New System.Drawing.Point(146, 140)
        Me.grpStatisticsMagicHealingHealingSkillPlus.Name = "grpStatisticsMagicHealingHealingSkillPlus"
        Me.grpStatisticsMagicHealingHealingSkillPlus.Size = New System.Drawing.Size(134, 143)
        Me.grpStatisticsMagicHealingHealingSkillPlus.TabIndex = 17
        Me.grpStatisticsMagicHealingHealingSkillPlus.TabStop = False
        Me.grpStatisticsMagicHealingHealingSkillPlus.Text = "Healing Skill+"
        '
        'txtStatisticsMagicHealingHealingSkillMain
        '
        Me.txtStatisticsMagicHealingHealingSkillMain.Location = New System.Drawing.Point(6, 38)
        Me.txtStatisticsMagicHealingHealingSkillMain.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillMain.Name = "txtStatisticsMagicHealingHealingSkillMain"
        Me.txtStatisticsMagicHealingHealingSkillMain.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillMain.TabIndex = 41
        Me.txtStatisticsMagicHealingHealingSkillMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillRing2
        '
        Me.txtStatisticsMagicHealingHealingSkillRing2.Location = New System.Drawing.Point(102, 90)
        Me.txtStatisticsMagicHealingHealingSkillRing2.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillRing2.Name = "txtStatisticsMagicHealingHealingSkillRing2"
        Me.txtStatisticsMagicHealingHealingSkillRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillRing2.TabIndex = 53
        Me.txtStatisticsMagicHealingHealingSkillRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillRange
        '
        Me.txtStatisticsMagicHealingHealingSkillRange.Location = New System.Drawing.Point(70, 38)
        Me.txtStatisticsMagicHealingHealingSkillRange.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillRange.Name = "txtStatisticsMagicHealingHealingSkillRange"
        Me.txtStatisticsMagicHealingHealingSkillRange.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillRange.TabIndex = 43
        Me.txtStatisticsMagicHealingHealingSkillRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillBody
        '
        Me.txtStatisticsMagicHealingHealingSkillBody.Location = New System.Drawing.Point(6, 90)
        Me.txtStatisticsMagicHealingHealingSkillBody.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillBody.Name = "txtStatisticsMagicHealingHealingSkillBody"
        Me.txtStatisticsMagicHealingHealingSkillBody.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillBody.TabIndex = 50
        Me.txtStatisticsMagicHealingHealingSkillBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillHands
        '
        Me.txtStatisticsMagicHealingHealingSkillHands.Location = New System.Drawing.Point(38, 90)
        Me.txtStatisticsMagicHealingHealingSkillHands.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillHands.Name = "txtStatisticsMagicHealingHealingSkillHands"
        Me.txtStatisticsMagicHealingHealingSkillHands.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillHands.TabIndex = 51
        Me.txtStatisticsMagicHealingHealingSkillHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillAmmo
        '
        Me.txtStatisticsMagicHealingHealingSkillAmmo.Location = New System.Drawing.Point(102, 38)
        Me.txtStatisticsMagicHealingHealingSkillAmmo.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillAmmo.Name = "txtStatisticsMagicHealingHealingSkillAmmo"
        Me.txtStatisticsMagicHealingHealingSkillAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillAmmo.TabIndex = 44
        Me.txtStatisticsMagicHealingHealingSkillAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillWaist
        '
        Me.txtStatisticsMagicHealingHealingSkillWaist.Location = New System.Drawing.Point(38, 116)
        Me.txtStatisticsMagicHealingHealingSkillWaist.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillWaist.Name = "txtStatisticsMagicHealingHealingSkillWaist"
        Me.txtStatisticsMagicHealingHealingSkillWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillWaist.TabIndex = 55
        Me.txtStatisticsMagicHealingHealingSkillWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillRing1
        '
        Me.txtStatisticsMagicHealingHealingSkillRing1.Location = New System.Drawing.Point(70, 90)
        Me.txtStatisticsMagicHealingHealingSkillRing1.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillRing1.Name = "txtStatisticsMagicHealingHealingSkillRing1"
        Me.txtStatisticsMagicHealingHealingSkillRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillRing1.TabIndex = 52
        Me.txtStatisticsMagicHealingHealingSkillRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillEar2
        '
        Me.txtStatisticsMagicHealingHealingSkillEar2.Location = New System.Drawing.Point(102, 64)
        Me.txtStatisticsMagicHealingHealingSkillEar2.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillEar2.Name = "txtStatisticsMagicHealingHealingSkillEar2"
        Me.txtStatisticsMagicHealingHealingSkillEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillEar2.TabIndex = 49
        Me.txtStatisticsMagicHealingHealingSkillEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillSub
        '
        Me.txtStatisticsMagicHealingHealingSkillSub.Location = New System.Drawing.Point(38, 38)
        Me.txtStatisticsMagicHealingHealingSkillSub.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillSub.Name = "txtStatisticsMagicHealingHealingSkillSub"
        Me.txtStatisticsMagicHealingHealingSkillSub.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillSub.TabIndex = 42
        Me.txtStatisticsMagicHealingHealingSkillSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillFeet
        '
        Me.txtStatisticsMagicHealingHealingSkillFeet.Location = New System.Drawing.Point(102, 116)
        Me.txtStatisticsMagicHealingHealingSkillFeet.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillFeet.Name = "txtStatisticsMagicHealingHealingSkillFeet"
        Me.txtStatisticsMagicHealingHealingSkillFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillFeet.TabIndex = 57
        Me.txtStatisticsMagicHealingHealingSkillFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillHead
        '
        Me.txtStatisticsMagicHealingHealingSkillHead.Location = New System.Drawing.Point(6, 64)
        Me.txtStatisticsMagicHealingHealingSkillHead.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillHead.Name = "txtStatisticsMagicHealingHealingSkillHead"
        Me.txtStatisticsMagicHealingHealingSkillHead.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillHead.TabIndex = 45
        Me.txtStatisticsMagicHealingHealingSkillHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillEar1
        '
        Me.txtStatisticsMagicHealingHealingSkillEar1.Location = New System.Drawing.Point(70, 64)
        Me.txtStatisticsMagicHealingHealingSkillEar1.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillEar1.Name = "txtStatisticsMagicHealingHealingSkillEar1"
        Me.txtStatisticsMagicHealingHealingSkillEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillEar1.TabIndex = 48
        Me.txtStatisticsMagicHealingHealingSkillEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Equipment Boxes:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatisticsMagicHealingHealingSkillBack
        '
        Me.txtStatisticsMagicHealingHealingSkillBack.Location = New System.Drawing.Point(6, 116)
        Me.txtStatisticsMagicHealingHealingSkillBack.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillBack.Name = "txtStatisticsMagicHealingHealingSkillBack"
        Me.txtStatisticsMagicHealingHealingSkillBack.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillBack.TabIndex = 54
        Me.txtStatisticsMagicHealingHealingSkillBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillLegs
        '
        Me.txtStatisticsMagicHealingHealingSkillLegs.Location = New System.Drawing.Point(70, 116)
        Me.txtStatisticsMagicHealingHealingSkillLegs.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillLegs.Name = "txtStatisticsMagicHealingHealingSkillLegs"
        Me.txtStatisticsMagicHealingHealingSkillLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillLegs.TabIndex = 56
        Me.txtStatisticsMagicHealingHealingSkillLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillNeck
        '
        Me.txtStatisticsMagicHealingHealingSkillNeck.Location = New System.Drawing.Point(38, 64)
        Me.txtStatisticsMagicHealingHealingSkillNeck.MaxLength = 2
        Me.txtStatisticsMagicHealingHealingSkillNeck.Name = "txtStatisticsMagicHealingHealingSkillNeck"
        Me.txtStatisticsMagicHealingHealingSkillNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingHealingSkillNeck.TabIndex = 47
        Me.txtStatisticsMagicHealingHealingSkillNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVITAtma
        '
        Me.txtStatisticsMagicHealingVITAtma.Location = New System.Drawing.Point(175, 86)
        Me.txtStatisticsMagicHealingVITAtma.MaxLength = 3
        Me.txtStatisticsMagicHealingVITAtma.Name = "txtStatisticsMagicHealingVITAtma"
        Me.txtStatisticsMagicHealingVITAtma.ReadOnly = True
        Me.txtStatisticsMagicHealingVITAtma.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingVITAtma.TabIndex = 9
        Me.txtStatisticsMagicHealingVITAtma.TabStop = False
        Me.txtStatisticsMagicHealingVITAtma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVITOther
        '
        Me.txtStatisticsMagicHealingVITOther.Location = New System.Drawing.Point(251, 86)
        Me.txtStatisticsMagicHealingVITOther.MaxLength = 3
        Me.txtStatisticsMagicHealingVITOther.Name = "txtStatisticsMagicHealingVITOther"
        Me.txtStatisticsMagicHealingVITOther.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingVITOther.TabIndex = 15
        Me.txtStatisticsMagicHealingVITOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpStatisticsMagicHealingDay
        '
        Me.grpStatisticsMagicHealingDay.Controls.Add(Me.radStatisticsMagicHealingDayDark)
        Me.grpStatisticsMagicHealingDay.Controls.Add(Me.radStatisticsMagicHealingDayLight)
        Me.grpStatisticsMagicHealingDay.Controls.Add(Me.radStatisticsMagicHealingDayOther)
        Me.grpStatisticsMagicHealingDay.Location = New System.Drawing.Point(373, 289)
        Me.grpStatisticsMagicHealingDay.Name = "grpStatisticsMagicHealingDay"
        Me.grpStatisticsMagicHealingDay.Size = New System.Drawing.Size(70, 102)
        Me.grpStatisticsMagicHealingDay.TabIndex = 23
        Me.grpStatisticsMagicHealingDay.TabStop = False
        Me.grpStatisticsMagicHealingDay.Text = "Day"
        '
        'radStatisticsMagicHealingDayDark
        '
        Me.radStatisticsMagicHealingDayDark.AutoSize = True
        Me.radStatisticsMagicHealingDayDark.Location = New System.Drawing.Point(6, 74)
        Me.radStatisticsMagicHealingDayDark.Name = "radStatisticsMagicHealingDayDark"
        Me.radStatisticsMagicHealingDayDark.Size = New System.Drawing.Size(47, 17)
        Me.radStatisticsMagicHealingDayDark.TabIndex = 2
        Me.radStatisticsMagicHealingDayDark.Text = "Dark"
        Me.radStatisticsMagicHealingDayDark.UseVisualStyleBackColor = True
        '
        'radStatisticsMagicHealingDayLight
        '
        Me.radStatisticsMagicHealingDayLight.AutoSize = True
        Me.radStatisticsMagicHealingDayLight.Location = New System.Drawing.Point(6, 47)
        Me.radStatisticsMagicHealingDayLight.Name = "radStatisticsMagicHealingDayLight"
        Me.radStatisticsMagicHealingDayLight.Size = New System.Drawing.Size(48, 17)
        Me.radStatisticsMagicHealingDayLight.TabIndex = 1
        Me.radStatisticsMagicHealingDayLight.Text = "Light"
        Me.radStatisticsMagicHealingDayLight.UseVisualStyleBackColor = True
        '
        'radStatisticsMagicHealingDayOther
        '
        Me.radStatisticsMagicHealingDayOther.AutoSize = True
        Me.radStatisticsMagicHealingDayOther.Checked = True
        Me.radStatisticsMagicHealingDayOther.Location = New System.Drawing.Point(6, 20)
        Me.radStatisticsMagicHealingDayOther.Name = "radStatisticsMagicHealingDayOther"
        Me.radStatisticsMagicHealingDayOther.Size = New System.Drawing.Size(53, 17)
        Me.radStatisticsMagicHealingDayOther.TabIndex = 0
        Me.radStatisticsMagicHealingDayOther.TabStop = True
        Me.radStatisticsMagicHealingDayOther.Text = "Other"
        Me.radStatisticsMagicHealingDayOther.UseVisualStyleBackColor = True
        '
        'txtStatisticsMagicHealingVITFood
        '
        Me.txtStatisticsMagicHealingVITFood.Location = New System.Drawing.Point(213, 86)
        Me.txtStatisticsMagicHealingVITFood.MaxLength = 3
        Me.txtStatisticsMagicHealingVITFood.Name = "txtStatisticsMagicHealingVITFood"
        Me.txtStatisticsMagicHealingVITFood.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingVITFood.TabIndex = 12
        Me.txtStatisticsMagicHealingVITFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMNDAtma
        '
        Me.txtStatisticsMagicHealingMNDAtma.Location = New System.Drawing.Point(175, 59)
        Me.txtStatisticsMagicHealingMNDAtma.MaxLength = 3
        Me.txtStatisticsMagicHealingMNDAtma.Name = "txtStatisticsMagicHealingMNDAtma"
        Me.txtStatisticsMagicHealingMNDAtma.ReadOnly = True
        Me.txtStatisticsMagicHealingMNDAtma.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingMNDAtma.TabIndex = 8
        Me.txtStatisticsMagicHealingMNDAtma.TabStop = False
        Me.txtStatisticsMagicHealingMNDAtma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMNDOther
        '
        Me.txtStatisticsMagicHealingMNDOther.Location = New System.Drawing.Point(251, 59)
        Me.txtStatisticsMagicHealingMNDOther.MaxLength = 3
        Me.txtStatisticsMagicHealingMNDOther.Name = "txtStatisticsMagicHealingMNDOther"
        Me.txtStatisticsMagicHealingMNDOther.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingMNDOther.TabIndex = 14
        Me.txtStatisticsMagicHealingMNDOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingMNDFood
        '
        Me.txtStatisticsMagicHealingMNDFood.Location = New System.Drawing.Point(213, 59)
        Me.txtStatisticsMagicHealingMNDFood.MaxLength = 3
        Me.txtStatisticsMagicHealingMNDFood.Name = "txtStatisticsMagicHealingMNDFood"
        Me.txtStatisticsMagicHealingMNDFood.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingMNDFood.TabIndex = 11
        Me.txtStatisticsMagicHealingMNDFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillAtma
        '
        Me.txtStatisticsMagicHealingHealingSkillAtma.Location = New System.Drawing.Point(175, 32)
        Me.txtStatisticsMagicHealingHealingSkillAtma.MaxLength = 3
        Me.txtStatisticsMagicHealingHealingSkillAtma.Name = "txtStatisticsMagicHealingHealingSkillAtma"
        Me.txtStatisticsMagicHealingHealingSkillAtma.ReadOnly = True
        Me.txtStatisticsMagicHealingHealingSkillAtma.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingHealingSkillAtma.TabIndex = 7
        Me.txtStatisticsMagicHealingHealingSkillAtma.TabStop = False
        Me.txtStatisticsMagicHealingHealingSkillAtma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillOther
        '
        Me.txtStatisticsMagicHealingHealingSkillOther.Location = New System.Drawing.Point(251, 32)
        Me.txtStatisticsMagicHealingHealingSkillOther.MaxLength = 3
        Me.txtStatisticsMagicHealingHealingSkillOther.Name = "txtStatisticsMagicHealingHealingSkillOther"
        Me.txtStatisticsMagicHealingHealingSkillOther.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingHealingSkillOther.TabIndex = 13
        Me.txtStatisticsMagicHealingHealingSkillOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpStatisticsMagicHealingJobAbilities
        '
        Me.grpStatisticsMagicHealingJobAbilities.Controls.Add(Me.chkStatisticsMagicHealingDivineSeal)
        Me.grpStatisticsMagicHealingJobAbilities.Controls.Add(Me.chkStatisticsMagicHealingRapture)
        Me.grpStatisticsMagicHealingJobAbilities.Location = New System.Drawing.Point(146, 289)
        Me.grpStatisticsMagicHealingJobAbilities.Name = "grpStatisticsMagicHealingJobAbilities"
        Me.grpStatisticsMagicHealingJobAbilities.Size = New System.Drawing.Size(97, 102)
        Me.grpStatisticsMagicHealingJobAbilities.TabIndex = 21
        Me.grpStatisticsMagicHealingJobAbilities.TabStop = False
        Me.grpStatisticsMagicHealingJobAbilities.Text = "Job Abilities"
        '
        'chkStatisticsMagicHealingDivineSeal
        '
        Me.chkStatisticsMagicHealingDivineSeal.AutoSize = True
        Me.chkStatisticsMagicHealingDivineSeal.Location = New System.Drawing.Point(12, 20)
        Me.chkStatisticsMagicHealingDivineSeal.Name = "chkStatisticsMagicHealingDivineSeal"
        Me.chkStatisticsMagicHealingDivineSeal.Size = New System.Drawing.Size(78, 17)
        Me.chkStatisticsMagicHealingDivineSeal.TabIndex = 21
        Me.chkStatisticsMagicHealingDivineSeal.Text = "Divine Seal"
        Me.chkStatisticsMagicHealingDivineSeal.UseVisualStyleBackColor = True
        '
        'chkStatisticsMagicHealingRapture
        '
        Me.chkStatisticsMagicHealingRapture.AutoSize = True
        Me.chkStatisticsMagicHealingRapture.Location = New System.Drawing.Point(12, 43)
        Me.chkStatisticsMagicHealingRapture.Name = "chkStatisticsMagicHealingRapture"
        Me.chkStatisticsMagicHealingRapture.Size = New System.Drawing.Size(65, 17)
        Me.chkStatisticsMagicHealingRapture.TabIndex = 21
        Me.chkStatisticsMagicHealingRapture.Text = "Rapture"
        Me.chkStatisticsMagicHealingRapture.UseVisualStyleBackColor = True
        '
        'txtStatisticsMagicHealingHealingSkillFood
        '
        Me.txtStatisticsMagicHealingHealingSkillFood.Location = New System.Drawing.Point(213, 32)
        Me.txtStatisticsMagicHealingHealingSkillFood.MaxLength = 3
        Me.txtStatisticsMagicHealingHealingSkillFood.Name = "txtStatisticsMagicHealingHealingSkillFood"
        Me.txtStatisticsMagicHealingHealingSkillFood.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingHealingSkillFood.TabIndex = 10
        Me.txtStatisticsMagicHealingHealingSkillFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingHealingSkillPlus
        '
        Me.txtStatisticsMagicHealingHealingSkillPlus.Location = New System.Drawing.Point(137, 32)
        Me.txtStatisticsMagicHealingHealingSkillPlus.MaxLength = 3
        Me.txtStatisticsMagicHealingHealingSkillPlus.Name = "txtStatisticsMagicHealingHealingSkillPlus"
        Me.txtStatisticsMagicHealingHealingSkillPlus.ReadOnly = True
        Me.txtStatisticsMagicHealingHealingSkillPlus.Size = New System.Drawing.Size(32, 21)
        Me.txtStatisticsMagicHealingHealingSkillPlus.TabIndex = 4
        Me.txtStatisticsMagicHealingHealingSkillPlus.TabStop = False
        Me.txtStatisticsMagicHealingHealingSkillPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpStatisticsMagicHealingVITPlus
        '
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityMain)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityRing2)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityRange)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityBody)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityHands)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityAmmo)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityWaist)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityRing1)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityEar2)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalitySub)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityFeet)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityHead)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityEar1)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.Label9)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityBack)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityLegs)
        Me.grpStatisticsMagicHealingVITPlus.Controls.Add(Me.txtStatisticsMagicHealingVitalityNeck)
        Me.grpStatisticsMagicHealingVITPlus.Location = New System.Drawing.Point(426, 140)
        Me.grpStatisticsMagicHealingVITPlus.Name = "grpStatisticsMagicHealingVITPlus"
        Me.grpStatisticsMagicHealingVITPlus.Size = New System.Drawing.Size(134, 143)
        Me.grpStatisticsMagicHealingVITPlus.TabIndex = 19
        Me.grpStatisticsMagicHealingVITPlus.TabStop = False
        Me.grpStatisticsMagicHealingVITPlus.Text = "VIT+"
        '
        'txtStatisticsMagicHealingVitalityMain
        '
        Me.txtStatisticsMagicHealingVitalityMain.Location = New System.Drawing.Point(6, 38)
        Me.txtStatisticsMagicHealingVitalityMain.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityMain.Name = "txtStatisticsMagicHealingVitalityMain"
        Me.txtStatisticsMagicHealingVitalityMain.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityMain.TabIndex = 41
        Me.txtStatisticsMagicHealingVitalityMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityRing2
        '
        Me.txtStatisticsMagicHealingVitalityRing2.Location = New System.Drawing.Point(102, 90)
        Me.txtStatisticsMagicHealingVitalityRing2.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityRing2.Name = "txtStatisticsMagicHealingVitalityRing2"
        Me.txtStatisticsMagicHealingVitalityRing2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityRing2.TabIndex = 53
        Me.txtStatisticsMagicHealingVitalityRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityRange
        '
        Me.txtStatisticsMagicHealingVitalityRange.Location = New System.Drawing.Point(70, 38)
        Me.txtStatisticsMagicHealingVitalityRange.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityRange.Name = "txtStatisticsMagicHealingVitalityRange"
        Me.txtStatisticsMagicHealingVitalityRange.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityRange.TabIndex = 43
        Me.txtStatisticsMagicHealingVitalityRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityBody
        '
        Me.txtStatisticsMagicHealingVitalityBody.Location = New System.Drawing.Point(6, 90)
        Me.txtStatisticsMagicHealingVitalityBody.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityBody.Name = "txtStatisticsMagicHealingVitalityBody"
        Me.txtStatisticsMagicHealingVitalityBody.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityBody.TabIndex = 50
        Me.txtStatisticsMagicHealingVitalityBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityHands
        '
        Me.txtStatisticsMagicHealingVitalityHands.Location = New System.Drawing.Point(38, 90)
        Me.txtStatisticsMagicHealingVitalityHands.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityHands.Name = "txtStatisticsMagicHealingVitalityHands"
        Me.txtStatisticsMagicHealingVitalityHands.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityHands.TabIndex = 51
        Me.txtStatisticsMagicHealingVitalityHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityAmmo
        '
        Me.txtStatisticsMagicHealingVitalityAmmo.Location = New System.Drawing.Point(102, 38)
        Me.txtStatisticsMagicHealingVitalityAmmo.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityAmmo.Name = "txtStatisticsMagicHealingVitalityAmmo"
        Me.txtStatisticsMagicHealingVitalityAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityAmmo.TabIndex = 44
        Me.txtStatisticsMagicHealingVitalityAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityWaist
        '
        Me.txtStatisticsMagicHealingVitalityWaist.Location = New System.Drawing.Point(38, 116)
        Me.txtStatisticsMagicHealingVitalityWaist.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityWaist.Name = "txtStatisticsMagicHealingVitalityWaist"
        Me.txtStatisticsMagicHealingVitalityWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityWaist.TabIndex = 55
        Me.txtStatisticsMagicHealingVitalityWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityRing1
        '
        Me.txtStatisticsMagicHealingVitalityRing1.Location = New System.Drawing.Point(70, 90)
        Me.txtStatisticsMagicHealingVitalityRing1.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityRing1.Name = "txtStatisticsMagicHealingVitalityRing1"
        Me.txtStatisticsMagicHealingVitalityRing1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityRing1.TabIndex = 52
        Me.txtStatisticsMagicHealingVitalityRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityEar2
        '
        Me.txtStatisticsMagicHealingVitalityEar2.Location = New System.Drawing.Point(102, 64)
        Me.txtStatisticsMagicHealingVitalityEar2.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityEar2.Name = "txtStatisticsMagicHealingVitalityEar2"
        Me.txtStatisticsMagicHealingVitalityEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityEar2.TabIndex = 49
        Me.txtStatisticsMagicHealingVitalityEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalitySub
        '
        Me.txtStatisticsMagicHealingVitalitySub.Location = New System.Drawing.Point(38, 38)
        Me.txtStatisticsMagicHealingVitalitySub.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalitySub.Name = "txtStatisticsMagicHealingVitalitySub"
        Me.txtStatisticsMagicHealingVitalitySub.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalitySub.TabIndex = 42
        Me.txtStatisticsMagicHealingVitalitySub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityFeet
        '
        Me.txtStatisticsMagicHealingVitalityFeet.Location = New System.Drawing.Point(102, 116)
        Me.txtStatisticsMagicHealingVitalityFeet.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityFeet.Name = "txtStatisticsMagicHealingVitalityFeet"
        Me.txtStatisticsMagicHealingVitalityFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityFeet.TabIndex = 57
        Me.txtStatisticsMagicHealingVitalityFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityHead
        '
        Me.txtStatisticsMagicHealingVitalityHead.Location = New System.Drawing.Point(6, 64)
        Me.txtStatisticsMagicHealingVitalityHead.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityHead.Name = "txtStatisticsMagicHealingVitalityHead"
        Me.txtStatisticsMagicHealingVitalityHead.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityHead.TabIndex = 45
        Me.txtStatisticsMagicHealingVitalityHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityEar1
        '
        Me.txtStatisticsMagicHealingVitalityEar1.Location = New System.Drawing.Point(70, 64)
        Me.txtStatisticsMagicHealingVitalityEar1.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityEar1.Name = "txtStatisticsMagicHealingVitalityEar1"
        Me.txtStatisticsMagicHealingVitalityEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityEar1.TabIndex = 48
        Me.txtStatisticsMagicHealingVitalityEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Equipment Boxes:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStatisticsMagicHealingVitalityBack
        '
        Me.txtStatisticsMagicHealingVitalityBack.Location = New System.Drawing.Point(6, 116)
        Me.txtStatisticsMagicHealingVitalityBack.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityBack.Name = "txtStatisticsMagicHealingVitalityBack"
        Me.txtStatisticsMagicHealingVitalityBack.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityBack.TabIndex = 54
        Me.txtStatisticsMagicHealingVitalityBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityLegs
        '
        Me.txtStatisticsMagicHealingVitalityLegs.Location = New System.Drawing.Point(70, 116)
        Me.txtStatisticsMagicHealingVitalityLegs.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityLegs.Name = "txtStatisticsMagicHealingVitalityLegs"
        Me.txtStatisticsMagicHealingVitalityLegs.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityLegs.TabIndex = 56
        Me.txtStatisticsMagicHealingVitalityLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStatisticsMagicHealingVitalityNeck
        '
        Me.txtStatisticsMagicHealingVitalityNeck.Location = New System.Drawing.Point(38, 64)
        Me.txtStatisticsMagicHealingVitalityNeck.MaxLength = 2
        Me.txtStatisticsMagicHealingVitalityNeck.Name = "txtStatisticsMagicHealingVitalityNeck"
        Me.txtStatisticsMagicHealingVitalityNeck.Size = New System.Drawing.Size(26, 21)
        Me.txtStatisticsMagicHealingVitalityNeck.TabIndex = 47
        Me.txtStatisticsMagicHealingVitalityNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpStatisticsMagicHealingMNDCHRPlus
        '
        Me.grpStatisticsMagicHealingMNDCHRPlus.Controls.Add(Me.txtStatisticsMagicHealingMindMain)
    End Sub

End Class
