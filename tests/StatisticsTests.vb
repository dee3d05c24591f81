''' <summary>
''' The Statistics screen as the toolbar shows it: one test per tab's job, the rules of the
''' healing members, and the Clear items.
''' </summary>
Public Class StatisticsTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly Stats As frmStatistics

    Public Sub New()
        Main.tsbStatistics.PerformClick()
        Application.DoEvents()
        ' Single throws unless exactly one Statistics child was opened.
        Stats = Main.MdiChildren.OfType(Of frmStatistics)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub HealingCuresFromStatsGearAtmaWeatherAndDay()
        Stats.txtStatisticsMagicHealingMND.Text = "200"
        Stats.txtStatisticsMagicHealingVIT.Text = "100"
        Stats.txtStatisticsMagicHealingHealingSkill.Text = "400"
        Stats.txtStatisticsMagicHealingMindMain.Text = "20"
        Stats.cmbStatisticsMagicHealingAtmaOne.SelectedItem = "Adamantine"
        Stats.radStatisticsMagicHealingWeatherLight.Checked = True
        Stats.radStatisticsMagicHealingDayLight.Checked = True

        ' Power 400 + 220 / 2 + 130 / 4 = 542; Cure IV (542 - 400) / 2.5 + 520 = 576, x 1.2 = 691.
        Assert.Equal("20", Stats.txtStatisticsMagicHealingMNDPlus.Text)
        ' The 20 typed as MindMain appears as the MND bonus, and the Adamantine atma puts 30 in
        ' the VIT atma column.
        Assert.Equal("30", Stats.txtStatisticsMagicHealingVITAtma.Text)
        ' Light weather enables only the light weather list and leaves dark disabled.
        Assert.True(Stats.cmbStatisticsMagicHealingWeatherLight.Enabled)
        Assert.False(Stats.cmbStatisticsMagicHealingWeatherDark.Enabled)
        ' 576 × 1.2 = 691.2 is shown as 691.
        Assert.Equal("691", Stats.lblStatisticsMagicHealingCure4.Text)
        ' The test expects dark green for a cure under its cap.
        Assert.Equal(Color.DarkGreen, Stats.lblStatisticsMagicHealingCure4.ForeColor)
    End Sub

    <Fact>
    Public Sub HealingCapsTheBaseCureAndShowsPotencyOverFifty()
        Stats.txtStatisticsMagicHealingMND.Text = "200"
        Stats.txtStatisticsMagicHealingHealingSkill.Text = "500"
        Stats.txtStatisticsMagicHealingCurePotencyBody.Text = "30"
        Stats.txtStatisticsMagicHealingCurePotencyHands.Text = "30"

        ' Power 600 reaches Cure I's cap of 65; potency counts as 50%: 65 x 1.5 = 97.
        Assert.Equal("50% (60%)", Stats.txtStatisticsMagicHealingCurePotencyTotal.Text)
        ' The raw sum 30 + 30 = 60 is shown in parentheses after the 50 that counts. 65 × 1.5 =
        ' 97.5 is shown as 97, so the fraction is dropped rather than rounded up.
        Assert.Equal("97", Stats.lblStatisticsMagicHealingCure1.Text)
        ' Dark red is expected when the base cure has hit its cap.
        Assert.Equal(Color.DarkRed, Stats.lblStatisticsMagicHealingCure1.ForeColor)
    End Sub

    <Fact>
    Public Sub WaltzCountsChrAtmaInTheMndColumn()
        Stats.radStatisticsMagicHealingMagicTypeWaltz.Checked = True
        Stats.txtStatisticsMagicHealingMND.Text = "100"
        Stats.cmbStatisticsMagicHealingAtmaTwo.SelectedItem = "Despot"

        ' Under Waltz, Despot's bonus of 20 is counted in the MND column.
        Assert.Equal("20", Stats.txtStatisticsMagicHealingMNDAtma.Text)
        Assert.Equal("90", Stats.lblStatisticsMagicHealingCure1.Text)

        ' Potency counts as 50% here too: 90 x 1.5 = 135.
        Stats.txtStatisticsMagicHealingCurePotencyBody.Text = "30"
        Stats.txtStatisticsMagicHealingCurePotencyHands.Text = "30"
        Assert.Equal("50% (60%)", Stats.txtStatisticsMagicHealingCurePotencyTotal.Text)
        Assert.Equal("135", Stats.lblStatisticsMagicHealingCure1.Text)

        Stats.radStatisticsMagicHealingMagicTypeWhiteBlue.Checked = True
        ' Going back to white/blue magic drops that bonus to 0.
        Assert.Equal("0", Stats.txtStatisticsMagicHealingMNDAtma.Text)
    End Sub

    <Fact>
    Public Sub AccuracyAddsTheChosenFood()
        Stats.txtAccuracyWeaponSkill.Text = "200"
        Stats.txtAccuracyDex.Text = "100"
        Stats.cmbStatisticsAccuracyFood.SelectedItem = "Carp Sushi"

        ' (200 + 100 x 0.75 + 1 DEX x 0.75) x 1.1 = 303.325
        Assert.Equal("303.3", Stats.lblAccuracyTotal.Text)
        Assert.StartsWith("Accuracy +10%", Stats.txtStatisticsAccuracyFood.Text)

        ' A roll of 9 with a Ranger in the party gives 27 + 15 = 42.
        Stats.chkStatisticsAccuracyHunterRoll.Checked = True
        Stats.chkStatisticsAccuracyHunterRollRNG.Checked = True
        Stats.cmbStatisticsAccuracyHunterRoll.SelectedItem = "9"
        ' 303.325 + 42 = 345.325, so the roll is added after the food's 1.1 multiplier.
        Assert.Equal("345.3", Stats.lblAccuracyTotal.Text)
        ' The roll is turned off so that it plays no part in the ranged total below.
        Stats.chkStatisticsAccuracyHunterRoll.Checked = False

        Stats.radAccuracyAccuracyTypeRanged.Checked = True
        Stats.cmbStatisticsAccuracyFood.SelectedItem = "Pea Soup"

        ' 200 + 100 x 0.75 + 1 AGI / 2 + 5 = 280.5
        Assert.Equal("280.5", Stats.lblAccuracyTotal.Text)
    End Sub

    <Fact>
    Public Sub AccuracyKeepsTheFoodFractionWhereTheDecimalSeparatorIsAComma()
        Dim previous As System.Globalization.CultureInfo = System.Threading.Thread.CurrentThread.CurrentCulture
        ' The de-DE culture uses a comma as the decimal separator. It is set on the current
        ' thread, the one the screen's events run on here.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("de-DE")
        Try
            Stats.txtAccuracyWeaponSkill.Text = "200"
            Stats.txtAccuracyDex.Text = "100"
            Stats.cmbStatisticsAccuracyFood.SelectedItem = "Carp Sushi"

            ' (200 + 100 x 0.75 + 1 DEX x 0.75) x 1.1 = 303.325
            Assert.Equal("303,3", Stats.lblAccuracyTotal.Text)
        Finally
            ' Restoring the culture keeps it from reaching later tests, which TestSupport's
            ' assembly attribute runs one after another.
            System.Threading.Thread.CurrentThread.CurrentCulture = previous
        End Try
    End Sub

    <Fact>
    Public Sub DelayTakesHasteOffTheWeapon()
        Stats.txtDelayWeaponMain.Text = "480"
        ' The seconds are the delay divided by 60: 409.6875 / 60 ≈ 6.83.
        Stats.chkDelayHaste.Checked = True

        ' 480 x (1 - 150 / 1024)
        Assert.StartsWith("409.6875 (6.83 seconds)", Stats.lblDelayTotal.Text)

        ' Sword Strap drops the sub weapon: 480 x 0.97 x (1 - 150 / 1024), measured against 480.
        Stats.cmbDelaySubJob.SelectedIndex = 1
        ' The 200 typed for the sub weapon plays no part in the expected total once Sword Strap is
        ' checked.
        Stats.txtDelayWeaponSub.Text = "200"
        Stats.chkDelaySwordStrap.Checked = True
        ' 465.6 × 874 / 1024 = 397.396875 is shown to four places. 397.3969 / 60 ≈ 6.62 s, and
        ' 397.3969 / 480 ≈ 0.828 is shown as 83%.
        Assert.Equal("397.3969 (6.62 seconds) (Delay/Gear - 83%)", Stats.lblDelayTotal.Text)
    End Sub

    <Fact>
    Public Sub SkillCapsFollowJobAndLevel()
        Stats.cmbStatisticsSkillCapsJob.SelectedItem = "Warrior"
        Stats.txtStatisticsSkillCapsLevel.Text = "50"

        ' The grade follows the cap in parentheses.
        Assert.Equal("153 (A+)", Stats.lblStatisticsSkillCapsGreatAxe.Text)
    End Sub

    <Fact>
    Public Sub EnhancingSkillGivesPhalanx()
        Stats.txtEnhancingSkill.Text = "300"

        Assert.Equal("28", Stats.lblPhalanxDamage.Text)
    End Sub

    <Fact>
    Public Sub ChecklistCountsCheckedSpells()
        Stats.clbBlueMagicSpells.SetItemChecked(0, True)
        Stats.clbBlueMagicSpells.SetItemChecked(5, True)
        Assert.Equal("2/196", Stats.lblBlueMagicChecklistTotal.Text)
        ' 2 / 196 ≈ 1.02% is shown as 1%, and the progress bar's value is the checked count
        ' itself.
        Assert.Equal("1%", Stats.lblBlueMagicChecklistPercent.Text)
        Assert.Equal(2, Stats.mpbBlueMagicChecklist.Value)

        Stats.clbBlueMagicSpells.SetItemChecked(0, False)
        ' Unchecking one item lowers the count straight away.
        Assert.Equal("1/196", Stats.lblBlueMagicChecklistTotal.Text)
    End Sub

    <Fact>
    Public Sub ClearItemsResetDelayHealingAndChecklist()
        Stats.txtDelayWeaponMain.Text = "480"
        Stats.txtStatisticsMagicHealingHealingSkill.Text = "400"
        Stats.txtStatisticsMagicHealingVitalityFeet.Text = "5"
        Stats.chkStatisticsMagicHealingRapture.Checked = True
        Stats.clbBlueMagicSpells.SetItemChecked(3, True)

        ' Each Clear item on the main window resets only its own section, so all three are
        ' clicked.
        Main.tsmiClearDelay.PerformClick()
        Main.tsmiClearHealing.PerformClick()
        Main.tsmiClearBlueMagicChecklist.PerformClick()

        Assert.Equal("", Stats.txtDelayWeaponMain.Text)
        Assert.Equal("", Stats.txtStatisticsMagicHealingVitalityFeet.Text)
        Assert.False(Stats.chkStatisticsMagicHealingRapture.Checked)
        Assert.Equal("10", Stats.lblStatisticsMagicHealingCure1.Text)
        Assert.Equal("0/196", Stats.lblBlueMagicChecklistTotal.Text)
    End Sub

    <Fact>
    Public Sub ClearAllIncludesTheStatisticsScreen()
        Stats.txtDelayWeaponMain.Text = "480"
        Stats.txtStatisticsMagicHealingMND.Text = "200"
        Stats.clbBlueMagicSpells.SetItemChecked(3, True)

        ' Clear All on the main window also resets this MDI child.
        Main.tsmiClearAll.PerformClick()

        Assert.Equal("", Stats.txtDelayWeaponMain.Text)
        Assert.Equal("", Stats.txtStatisticsMagicHealingMND.Text)
        Assert.Equal(0, Stats.clbBlueMagicSpells.CheckedItems.Count)
    End Sub

End Class
