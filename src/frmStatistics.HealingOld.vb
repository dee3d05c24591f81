' Computes healing amounts for a character sheet from the mind, vitality and healing skill entered
' on the form, then writes each result and its per-MP or per-second rate back to labels. One
' routine reads every input box and sums base, gear, atma, food and other bonuses. It then
' branches on the magic-type radio button: one path models six tiered cure spells through
' ReturnCureValue and ApplyWeatherDayBonus plus six derived abilities, and the other models five
' tiers from a linear stat formula. Each call recomputes everything from the controls, keeps no
' state between calls, and has DetermineCureAtma run at its start.
Imports System.Math
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region "Magic - Healing Calculator"
    ''' <summary>
    ''' Recomputes every healing figure from the current control values and overwrites the result
    ''' labels. It can be called repeatedly, because all working values are locals reset on entry.
    ''' The only shared state it touches is the form's controls, and in the first path the label
    ''' colours mark which tiers reached their ceiling.
    ''' </summary>
    Private Sub CalculateCureOld()
        Dim ncCuraMagicType As Boolean = radStatisticsMagicHealingMagicTypeWhiteBlue.Checked
        Dim ncCuraMagicType_DNCMain As Boolean = chkStatisticsMagicHealingMagicTypeDNCMain.Checked
        ' Reassigned before each tier in the second path, so its starting zero never reaches a
        ' formula.
        Dim ncCuraMNDBonusFactor As Double = 0
        Dim ncCuraMNDBase As Integer = 0
        Dim ncCuraMNDGearBonus As Integer = 0
        Dim ncCuraMNDAtmaBonus As Integer = 0
        Dim ncCuraMNDFoodBonus As Integer = 0
        Dim ncCuraMNDOtherBonus As Integer = 0
        Dim ncCuraVITBase As Integer
        Dim ncCuraVITGearBonus As Integer = 0
        Dim ncCuraVITAtmaBonus As Integer = 0
        Dim ncCuraVITFoodBonus As Integer = 0
        Dim ncCuraVITOtherBonus As Integer = 0
        Dim ncCuraHealingSkillBase As Integer = 0
        Dim ncCuraHealingSkillGearBonus As Integer = 0
        Dim ncCuraHealingSkillAtmaBonus As Integer = 0
        Dim ncCuraHealingSkillFoodBonus As Integer = 0
        Dim ncCuraHealingSkillOtherBonus As Integer = 0
        ' Totals of base plus every bonus. Both formulas and the total labels use these.
        Dim ncCuraMNDCalc As Integer = 0
        Dim ncCuraVITCalc As Integer = 0
        Dim ncCuraHealingSkillCalc As Integer = 0
        ' Weather and day bonuses are added together, not multiplied: 0.25 from weather with 0.1
        ' from the day gives a multiplier of 1 + 0.25 + 0.1 = 1.35.
        Dim ncCuraMagicFromWeatherBonus As Double = 0
        Dim ncCuraMagicFromTimeOfDayBonus As Double = 0
        Dim ncCuraWeatherDayMultiplier As Double = 1
        Dim ncCuraCurePotency As Integer = 0
        Dim ncCuraCurePotencyII As Integer = 0
        Dim ncCuraCurePotencyMultiplier As Double = 1
        ' Divisors for the first path's per-MP figures, one per tier. Cure I's final amount is
        ' divided by 8 and Cure VI's by 227.
        Dim ncCuraI_PotencyRangeLBound As Integer = 8
        Dim ncCuraII_PotencyRangeLBound As Integer = 24
        Dim ncCuraTierIII_PotencyRangeLBound As Integer = 46
        Dim ncCuraTierIV_PotencyRangeLBound As Integer = 88
        Dim ncCuraTierV_PotencyRangeLBound As Integer = 135
        Dim ncCuraTierVI_PotencyRangeLBound As Integer = 227
        ' Divisors for the second path's five tiers, used the same way as the tier divisors above.
        Dim ncCuraCharI_PotencyRangeLBound As Integer = 20
        Dim ncCuraCharII_PotencyRangeLBound As Integer = 35
        Dim ncCuraCharIII_PotencyRangeLBound As Integer = 50
        Dim ncCuraCharIV_PotencyRangeLBound As Integer = 65
        Dim ncCuraCharV_PotencyRangeLBound As Integer = 80
        Dim ncCuraI_HPMP As Double = 0
        Dim ncCuraII_HPMP As Double = 0
        Dim ncCuraTierIII_HPMP As Double = 0
        Dim ncCuraTierIV_HPMP As Double = 0
        Dim ncCuraTierV_HPMP As Double = 0
        Dim ncCuraTierVI_HPMP As Double = 0
        Dim ncCuraI_Potency As Double = 0
        Dim ncCuraII_Potency As Double = 0
        Dim ncCuraTierIII_Potency As Double = 0
        Dim ncCuraTierIV_Potency As Double = 0
        Dim ncCuraTierV_Potency As Double = 0
        Dim ncCuraTierVI_Potency As Double = 0
        Dim ncCuraCharSpellPower As Double = 0
        ' Ceiling per tier for the raw potency. Once ReturnCureValue with neutral multipliers
        ' reaches this number, the raw value is clamped to it and the tier label turns dark red.
        Dim ncCuraI_UnmodifiedPotencyLBound As Integer = 40
        Dim ncCuraII_UnmodifiedPotencyLBound As Integer = 105
        Dim ncCuraTierIII_UnmodifiedPotencyLBound As Integer = 220
        Dim ncCuraTierIV_UnmodifiedPotencyLBound As Integer = 450
        Dim ncCuraTierV_UnmodifiedPotencyLBound As Integer = 810
        Dim ncCuraTierVI_UnmodifiedPotencyLBound As Integer = 1140
        Dim ncCuraI_PotencySlope As Double = 2
        Dim ncCuraII_PotencySlope As Double = 2
        Dim ncCuraTierIII_PotencySlope As Double = 2
        Dim ncCuraTierIV_PotencySlope As Double = 1.3333333333333333
        Dim ncCuraTierV_PotencySlope As Double = 1.3333333333333333
        Dim ncCuraTierVI_PotencySlope As Double = 2
        Dim ncCuraI_PotencyBase As Double = -10
        Dim ncCuraII_PotencyBase As Double = 20
        Dim ncCuraTierIII_PotencyBase As Double = 70
        Dim ncCuraTierIV_PotencyBase As Double = 165
        Dim ncCuraTierV_PotencyBase As Double = 330
        Dim ncCuraTierVI_PotencyBase As Double = 570
        Dim ncCuraI_Unmodified As Double = 0
        Dim ncCuraII_Unmodified As Double = 0
        Dim ncCuraTierIII_Unmodified As Double = 0
        Dim ncCuraTierIV_Unmodified As Double = 0
        Dim ncCuraTierV_Unmodified As Double = 0
        Dim ncCuraTierVI_Unmodified As Double = 0
        Dim ncCuraCharI_Potency As Double = 0
        Dim ncCuraCharII_Potency As Double = 0
        Dim ncCuraCharIII_Potency As Double = 0
        Dim ncCuraCharIV_Potency As Double = 0
        ' Derived abilities are built from raw tier potencies plus a fixed offset. Each has its
        ' own delay, used to turn the amount into a per-second rate.
        Dim ncCurePollen_Modified As Double = 0
        Dim ncCureHealingBreeze_Modified As Double = 0
        Dim ncCureWildCarrot_Modified As Double = 0
        Dim ncCureMagicFruit_Modified As Double = 0
        Dim ncCureExuviation_Modified As Double = 0
        Dim ncCurePleniluneEmbrace_Modified As Double = 0
        ' Divisors for the derived abilities' per-second figures. Pollen's amount is divided by 8
        ' and Plenilune Embrace's by 106.
        Dim ncCurePollenCastDelay As Integer = 8
        Dim ncCureHealingBreezeCastDelay As Integer = 55
        Dim ncCureWildCarrotCastDelay As Integer = 37
        Dim ncCureMagicFruitCastDelay As Integer = 72
        Dim ncCureExuviationCastDelay As Integer = 40
        Dim ncCurePleniluneEmbraceCastDelay As Integer = 106
        Dim ncCurePollenHPMPPerSecond As Double = 0
        Dim ncCureHealingBreezeHPMPPerSecond As Double = 0
        Dim ncCureWildCarrotHPMPPerSecond As Double = 0
        Dim ncCureMagicFruitHPMPPerSecond As Double = 0
        Dim ncCureExuviationHPMPPerSecond As Double = 0
        Dim ncCurePleniluneEmbraceHPMPPerSecond As Double = 0

        ' Runs before any atma text box is read, so whatever it places in those boxes is included
        ' in this pass. Moving it below the reads would make this pass use the earlier contents.
        DetermineCureAtma()

        'White Mage, Blue Mage Calculators
        If ncCuraMagicType = True Then

            'Your base MND before Bard foods, Bard raditons, Jobs, etc
            ncCuraMNDBase = Val(txtStatisticsMagicHealingMND.Text)
            ' The gear bonus comes from ReturnMindGear rather than a text box, so equipment
            ' changes reach this total only through that helper.
            ncCuraMNDGearBonus = ReturnMindGear()
            ' Val parses the leading number of a box and yields 0 for empty or non-numeric text.
            ' Assigning its Double to an Integer rounds any fraction, so an entry of 12.5 becomes
            ' 12 under banker's rounding.
            ncCuraMNDAtmaBonus = Val(txtStatisticsMagicHealingMNDAtma.Text)
            ncCuraMNDFoodBonus = Val(txtStatisticsMagicHealingMNDFood.Text)
            ncCuraMNDOtherBonus = Val(txtStatisticsMagicHealingMNDOther.Text)

            'Your base VIT before Bard foods, Bard raditons, Jobs, etc
            ncCuraVITBase = Val(txtStatisticsMagicHealingVIT.Text)
            ncCuraVITGearBonus = ReturnVitalityGear()
            ncCuraVITAtmaBonus = Val(txtStatisticsMagicHealingVITAtma.Text)
            ncCuraVITFoodBonus = Val(txtStatisticsMagicHealingVITFood.Text)
            ncCuraVITOtherBonus = Val(txtStatisticsMagicHealingVITOther.Text)

            ' Healing skill is read only in this path. The second path never fills these locals.
            ncCuraHealingSkillBase = Val(txtStatisticsMagicHealingHealingSkill.Text)
            ncCuraHealingSkillGearBonus = ReturnHealingSkillGear()
            ncCuraHealingSkillAtmaBonus = Val(txtStatisticsMagicHealingHealingSkillAtma.Text)
            ncCuraHealingSkillFoodBonus = Val(txtStatisticsMagicHealingHealingSkillFood.Text)
            ncCuraHealingSkillOtherBonus = Val(txtStatisticsMagicHealingHealingSkillOther.Text)

            ' Example: MND 90 base + 20 gear + 5 atma + 3 food + 2 other = 120.
            ncCuraMNDCalc = ncCuraMNDBase + ncCuraMNDGearBonus + ncCuraMNDAtmaBonus + ncCuraMNDFoodBonus + ncCuraMNDOtherBonus
            ncCuraVITCalc = ncCuraVITBase + ncCuraVITGearBonus + ncCuraVITAtmaBonus + ncCuraVITFoodBonus + ncCuraVITOtherBonus
            ncCuraHealingSkillCalc = ncCuraHealingSkillBase + ncCuraHealingSkillGearBonus + ncCuraHealingSkillAtmaBonus + ncCuraHealingSkillFoodBonus + ncCuraHealingSkillOtherBonus

            'Find combined cure potency - store in ncCuraCurePotency
            ncCuraCurePotency = ReturnCurePotencyTotal()

            'Find combined cure potency II - store in ncCuraCurePotencyII
            ncCuraCurePotencyII = ReturnCurePotencyIITotal()

            'This is 1 plus the addition of Cure Potency I and Cure Potency II
            ncCuraCurePotencyMultiplier = 1 + (ncCuraCurePotency + ncCuraCurePotencyII) / 100

            'Implement weather factor
            If radStatisticsMagicHealingWeatherLight.Checked = True Then
                ' Index 0 gives 0.1 and index 1 gives 0.25. Any other index, including -1 when
                ' nothing is selected, leaves the weather bonus at zero.
                If cmbStatisticsMagicHealingWeatherLight.SelectedIndex = 0 Then
                    ncCuraMagicFromWeatherBonus = 0.1
                ElseIf cmbStatisticsMagicHealingWeatherLight.SelectedIndex = 1 Then
                    ncCuraMagicFromWeatherBonus = 0.25
                End If
            End If
            ' The dark-weather check runs after the light one, so if both radios were checked the
            ' negative value would win. With -0.25 and a dark day the multiplier becomes 1 - 0.25
            ' - 0.1 = 0.65.
            If radStatisticsMagicHealingWeatherDark.Checked = True Then
                If cmbStatisticsMagicHealingWeatherDark.SelectedIndex = 0 Then
                    ncCuraMagicFromWeatherBonus = -0.1
                ElseIf cmbStatisticsMagicHealingWeatherDark.SelectedIndex = 1 Then
                    ncCuraMagicFromWeatherBonus = -0.25
                End If
            End If
            ' The day bonus ignores the weather combo boxes and contributes plus or minus 0.1 on
            ' its own.
            If radStatisticsMagicHealingDayLight.Checked = True Then
                ncCuraMagicFromTimeOfDayBonus = 0.1
            End If
            If radStatisticsMagicHealingDayDark.Checked = True Then
                ncCuraMagicFromTimeOfDayBonus = -0.1
            End If
            ' The cure potency multiplier was built earlier as 1 + (potency + potency II) / 100.
            ' VB's / yields a Double even though both totals are Integers, so 30 and 10 give 1.4
            ' rather than truncating to 1.
            ncCuraWeatherDayMultiplier = 1 + ncCuraMagicFromWeatherBonus + ncCuraMagicFromTimeOfDayBonus

            ' Spell power weights MND and one fifth of healing skill by three, then adds VIT once.
            ' Example: MND 120, skill 300 (300 / 5 is exactly 60) and VIT 80 give 3 * (120 + 60) +
            ' 80 = 620.
            ncCuraCharSpellPower = 3 * (ncCuraMNDCalc + SafeFloor(ncCuraHealingSkillCalc / 5)) + ncCuraVITCalc

            ' Each tier picks its slope and base from a spell power band. A value of exactly 60
            ' takes the middle band and exactly 100 the top band, so the example 620 uses slope
            ' 114 and base 29.125 for Cure I.
            Select Case ncCuraCharSpellPower
                Case Is < 60
                    ncCuraI_PotencySlope = 2
                    ncCuraI_PotencyBase = -10
                Case 60 To 99
                    ncCuraI_PotencySlope = 4
                    ncCuraI_PotencyBase = 5
                Case Is > 99
                    ncCuraI_PotencySlope = 114
                    ncCuraI_PotencyBase = 29.125
            End Select

            ' Evaluated first with both multipliers at 1 to get the raw potency, which is compared
            ' against the ceiling before any potency or weather scaling. The scaled value is
            ' produced separately in one of the two branches below.
            ncCuraI_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraI_PotencySlope, ncCuraI_PotencyBase, 1, 1)
            If ncCuraI_Potency >= ncCuraI_UnmodifiedPotencyLBound Then
                ' Clamping overwrites the raw potency too, so the later minimum checks and the
                ' derived abilities see the capped value rather than the formula's overshoot.
                ncCuraI_Potency = ncCuraI_UnmodifiedPotencyLBound
                ncCuraI_Unmodified = ApplyWeatherDayBonus(ncCuraI_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure1.ForeColor = Color.DarkRed
            Else
                ' Below the ceiling, the scaled value is recomputed through ReturnCureValue with
                ' the real multipliers, instead of passing the raw potency to ApplyWeatherDayBonus
                ' as the capped branch does.
                ncCuraI_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraI_PotencySlope, ncCuraI_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure1.ForeColor = Color.DarkGreen
            End If

            ' Same pattern for Cure II, with bands starting at 110 and 170. A spell power of 620
            ' uses slope 71.33 and base 87.62, and the raw result is capped at 105.
            Select Case ncCuraCharSpellPower
                Case Is < 110
                    ncCuraII_PotencySlope = 2
                    ncCuraII_PotencyBase = 20
                Case 110 To 169
                    ncCuraII_PotencySlope = 4
                    ncCuraII_PotencyBase = 47.5
                Case Is > 169
                    ncCuraII_PotencySlope = 71.33333333333333
                    ncCuraII_PotencyBase = 87.62
            End Select

            ncCuraII_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraII_PotencySlope, ncCuraII_PotencyBase, 1, 1)
            If ncCuraII_Potency >= ncCuraII_UnmodifiedPotencyLBound Then
                ncCuraII_Potency = ncCuraII_UnmodifiedPotencyLBound
                ncCuraII_Unmodified = ApplyWeatherDayBonus(ncCuraII_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure2.ForeColor = Color.DarkRed
            Else
                ncCuraII_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraII_PotencySlope, ncCuraII_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure2.ForeColor = Color.DarkGreen
            End If

            ' Cure III bands start at 180 and 300, and the raw result is capped at 220.
            Select Case ncCuraCharSpellPower
                Case Is < 180
                    ncCuraTierIII_PotencySlope = 2
                    ncCuraTierIII_PotencyBase = 70
                Case 180 To 299
                    ncCuraTierIII_PotencySlope = 4
                    ncCuraTierIII_PotencyBase = 115
                Case Is > 299
                    ncCuraTierIII_PotencySlope = 31.333333333333332
                    ncCuraTierIII_PotencyBase = 180.43
            End Select

            ncCuraTierIII_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierIII_PotencySlope, ncCuraTierIII_PotencyBase, 1, 1)
            If ncCuraTierIII_Potency >= ncCuraTierIII_UnmodifiedPotencyLBound Then
                ncCuraTierIII_Potency = ncCuraTierIII_UnmodifiedPotencyLBound
                ncCuraTierIII_Unmodified = ApplyWeatherDayBonus(ncCuraTierIII_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure3.ForeColor = Color.DarkRed
            Else
                ncCuraTierIII_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierIII_PotencySlope, ncCuraTierIII_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure3.ForeColor = Color.DarkGreen
            End If

            ' Cure IV bands start at 220 and 460, and its lowest band keeps the 4/3 slope also
            ' used as the default. The raw result is capped at 450.
            Select Case ncCuraCharSpellPower
                Case Is < 220
                    ncCuraTierIV_PotencySlope = 1.3333333333333333
                    ncCuraTierIV_PotencyBase = 165
                Case 220 To 459
                    ncCuraTierIV_PotencySlope = 4
                    ncCuraTierIV_PotencyBase = 275
                Case Is > 459
                    ncCuraTierIV_PotencySlope = 13
                    ncCuraTierIV_PotencyBase = 354.6666666666667
            End Select

            ncCuraTierIV_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierIV_PotencySlope, ncCuraTierIV_PotencyBase, 1, 1)
            If ncCuraTierIV_Potency >= ncCuraTierIV_UnmodifiedPotencyLBound Then
                ncCuraTierIV_Potency = ncCuraTierIV_UnmodifiedPotencyLBound
                ncCuraTierIV_Unmodified = ApplyWeatherDayBonus(ncCuraTierIV_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure4.ForeColor = Color.DarkRed
            Else
                ncCuraTierIV_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierIV_PotencySlope, ncCuraTierIV_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure4.ForeColor = Color.DarkGreen
            End If

            ' Cure V bands start at 320 and 560, and the raw result is capped at 810.
            Select Case ncCuraCharSpellPower
                Case Is < 320
                    ncCuraTierV_PotencySlope = 1.3333333333333333
                    ncCuraTierV_PotencyBase = 330
                Case 320 To 559
                    ncCuraTierV_PotencySlope = 2
                    ncCuraTierV_PotencyBase = 410
                Case Is > 559
                    ncCuraTierV_PotencySlope = 5.666666666666667
                    ncCuraTierV_PotencyBase = 591.2
            End Select

            ncCuraTierV_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierV_PotencySlope, ncCuraTierV_PotencyBase, 1, 1)
            If ncCuraTierV_Potency >= ncCuraTierV_UnmodifiedPotencyLBound Then
                ncCuraTierV_Potency = ncCuraTierV_UnmodifiedPotencyLBound
                ncCuraTierV_Unmodified = ApplyWeatherDayBonus(ncCuraTierV_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure5.ForeColor = Color.DarkRed
            Else
                ncCuraTierV_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierV_PotencySlope, ncCuraTierV_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure5.ForeColor = Color.DarkGreen
            End If

            'Cure VI defaults
            ncCuraTierVI_PotencySlope = 2
            ' Cure VI has no bands, so slope 2 and base 570 apply at every spell power, with a cap
            ' of 1140.
            ncCuraTierVI_PotencyBase = 570

            ncCuraTierVI_Potency = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierVI_PotencySlope, ncCuraTierVI_PotencyBase, 1, 1)
            If ncCuraTierVI_Potency >= ncCuraTierVI_UnmodifiedPotencyLBound Then
                ncCuraTierVI_Potency = ncCuraTierVI_UnmodifiedPotencyLBound
                ncCuraTierVI_Unmodified = ApplyWeatherDayBonus(ncCuraTierVI_Potency, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure6.ForeColor = Color.DarkRed
            Else
                ncCuraTierVI_Unmodified = ReturnCureValue(ncCuraCharSpellPower, ncCuraTierVI_PotencySlope, ncCuraTierVI_PotencyBase, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
                Me.lblStatisticsMagicHealingCure6.ForeColor = Color.DarkGreen
            End If

            'Min Values
            If ncCuraI_Potency < 10 Then
                ncCuraI_Potency = 10
            End If
            ' Example: a scaled value of 7 becomes 10, then ApplyWeatherDayBonus(10, 1.4, 1.35)
            ' produces the displayed figure.
            If ncCuraI_Unmodified < 10 Then
                ncCuraI_Unmodified = 10
                ncCuraI_Unmodified = ApplyWeatherDayBonus(ncCuraI_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            ' The Cure II minimum is 60, applied to both raw and scaled values in the same two
            ' steps.
            If ncCuraII_Potency < 60 Then
                ncCuraII_Potency = 60
            End If
            If ncCuraII_Unmodified < 60 Then
                ncCuraII_Unmodified = 60
                ncCuraII_Unmodified = ApplyWeatherDayBonus(ncCuraII_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            ' Cure III uses 130, Cure IV 270, Cure V 450 and Cure VI 660, following the same
            ' raw-then-scaled pattern.
            If ncCuraTierIII_Potency < 130 Then
                ncCuraTierIII_Potency = 130
            End If
            If ncCuraTierIII_Unmodified < 130 Then
                ncCuraTierIII_Unmodified = 130
                ncCuraTierIII_Unmodified = ApplyWeatherDayBonus(ncCuraTierIII_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            If ncCuraTierIV_Potency < 270 Then
                ncCuraTierIV_Potency = 270
            End If
            If ncCuraTierIV_Unmodified < 270 Then
                ncCuraTierIV_Unmodified = 270
                ncCuraTierIV_Unmodified = ApplyWeatherDayBonus(ncCuraTierIV_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            If ncCuraTierV_Potency < 450 Then
                ncCuraTierV_Potency = 450
            End If
            If ncCuraTierV_Unmodified < 450 Then
                ncCuraTierV_Unmodified = 450
                ncCuraTierV_Unmodified = ApplyWeatherDayBonus(ncCuraTierV_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            If ncCuraTierVI_Potency < 660 Then
                ncCuraTierVI_Potency = 660
            End If
            If ncCuraTierVI_Unmodified < 660 Then
                ncCuraTierVI_Unmodified = 660
                ncCuraTierVI_Unmodified = ApplyWeatherDayBonus(ncCuraTierVI_Unmodified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)
            End If

            ncCurePollen_Modified = ncCuraI_Potency + 4
            ncCureHealingBreeze_Modified = ncCuraTierIV_Potency - 210
            ncCureWildCarrot_Modified = ncCuraTierIII_Potency - 10
            ncCureMagicFruit_Modified = ncCuraTierV_Potency - 200
            ncCureExuviation_Modified = ncCuraI_Potency + 50
            ncCurePleniluneEmbrace_Modified = ncCuraTierV_Potency - 90
            ' All but Plenilune Embrace pass a weather multiplier of 1, so only cure potency
            ' scales them. Plenilune Embrace alone also takes the weather and day bonus.
            ncCurePollen_Modified = ApplyWeatherDayBonus(ncCurePollen_Modified, ncCuraCurePotencyMultiplier, 1)
            ncCureHealingBreeze_Modified = ApplyWeatherDayBonus(ncCureHealingBreeze_Modified, ncCuraCurePotencyMultiplier, 1)
            ncCureWildCarrot_Modified = ApplyWeatherDayBonus(ncCureWildCarrot_Modified, ncCuraCurePotencyMultiplier, 1)
            ncCureMagicFruit_Modified = ApplyWeatherDayBonus(ncCureMagicFruit_Modified, ncCuraCurePotencyMultiplier, 1)
            ncCureExuviation_Modified = ApplyWeatherDayBonus(ncCureExuviation_Modified, ncCuraCurePotencyMultiplier, 1)
            ncCurePleniluneEmbrace_Modified = ApplyWeatherDayBonus(ncCurePleniluneEmbrace_Modified, ncCuraCurePotencyMultiplier, ncCuraWeatherDayMultiplier)

            ' Unlike the tiers, minimums for derived abilities are checked after scaling. A
            ' floored ability therefore shows exactly 14, 60, 120, 250, 60 or 350 before Rapture
            ' or Divine Seal.
            If ncCurePollen_Modified < 14 Then
                ncCurePollen_Modified = 14
            End If
            If ncCureHealingBreeze_Modified < 60 Then
                ncCureHealingBreeze_Modified = 60
            End If
            If ncCureWildCarrot_Modified < 120 Then
                ncCureWildCarrot_Modified = 120
            End If
            If ncCureMagicFruit_Modified < 250 Then
                ncCureMagicFruit_Modified = 250
            End If
            If ncCureExuviation_Modified < 60 Then
                ncCureExuviation_Modified = 60
            End If
            If ncCurePleniluneEmbrace_Modified < 350 Then
                ncCurePleniluneEmbrace_Modified = 350
            End If

            'Rapture
            If chkStatisticsMagicHealingRapture.Checked = True Then
                ' Rapture multiplies every displayed amount by 1.5 after SafeFloor, while the raw
                ' tier potencies stay as they are. Example: an integral scaled Cure III of 300
                ' becomes 450.
                ncCuraI_Unmodified = SafeFloor(ncCuraI_Unmodified) * 1.5
                ncCuraII_Unmodified = SafeFloor(ncCuraII_Unmodified) * 1.5
                ncCuraTierIII_Unmodified = SafeFloor(ncCuraTierIII_Unmodified) * 1.5
                ncCuraTierIV_Unmodified = SafeFloor(ncCuraTierIV_Unmodified) * 1.5
                ncCuraTierV_Unmodified = SafeFloor(ncCuraTierV_Unmodified) * 1.5
                ncCuraTierVI_Unmodified = SafeFloor(ncCuraTierVI_Unmodified) * 1.5
                ncCurePollen_Modified = SafeFloor(ncCurePollen_Modified) * 1.5
                ncCureHealingBreeze_Modified = SafeFloor(ncCureHealingBreeze_Modified) * 1.5
                ncCureWildCarrot_Modified = SafeFloor(ncCureWildCarrot_Modified) * 1.5
                ncCureMagicFruit_Modified = SafeFloor(ncCureMagicFruit_Modified) * 1.5
                ncCureExuviation_Modified = SafeFloor(ncCureExuviation_Modified) * 1.5
                ncCurePleniluneEmbrace_Modified = SafeFloor(ncCurePleniluneEmbrace_Modified) * 1.5
            End If

            '2x modifier - Divine Seal
            If chkStatisticsMagicHealingDivineSeal.Checked = True Then
                ' Divine Seal runs after Rapture, so with both checked each amount passes through
                ' SafeFloor twice and ends up three times larger. The same 300 becomes 450 and
                ' then 900.
                ncCuraI_Unmodified = SafeFloor(ncCuraI_Unmodified) * 2
                ncCuraII_Unmodified = SafeFloor(ncCuraII_Unmodified) * 2
                ncCuraTierIII_Unmodified = SafeFloor(ncCuraTierIII_Unmodified) * 2
                ncCuraTierIV_Unmodified = SafeFloor(ncCuraTierIV_Unmodified) * 2
                ncCuraTierV_Unmodified = SafeFloor(ncCuraTierV_Unmodified) * 2
                ncCuraTierVI_Unmodified = SafeFloor(ncCuraTierVI_Unmodified) * 2
                ncCurePollen_Modified = SafeFloor(ncCurePollen_Modified) * 2
                ncCureHealingBreeze_Modified = SafeFloor(ncCureHealingBreeze_Modified) * 2
                ncCureWildCarrot_Modified = SafeFloor(ncCureWildCarrot_Modified) * 2
                ncCureMagicFruit_Modified = SafeFloor(ncCureMagicFruit_Modified) * 2
                ncCureExuviation_Modified = SafeFloor(ncCureExuviation_Modified) * 2
                ncCurePleniluneEmbrace_Modified = SafeFloor(ncCurePleniluneEmbrace_Modified) * 2
            End If

            ' Per-MP figures divide the final amounts, after Rapture and Divine Seal, by the tier
            ' divisors. Example: a Cure III amount of 450 over 46 is about 9.78 before
            ' TruncateToHundreth.
            ncCuraI_HPMP = TruncateToHundreth((ncCuraI_Unmodified / ncCuraI_PotencyRangeLBound))
            ncCuraII_HPMP = TruncateToHundreth((ncCuraII_Unmodified / ncCuraII_PotencyRangeLBound))
            ncCuraTierIII_HPMP = TruncateToHundreth((ncCuraTierIII_Unmodified / ncCuraTierIII_PotencyRangeLBound))
            ncCuraTierIV_HPMP = TruncateToHundreth((ncCuraTierIV_Unmodified / ncCuraTierIV_PotencyRangeLBound))
            ncCuraTierV_HPMP = TruncateToHundreth((ncCuraTierV_Unmodified / ncCuraTierV_PotencyRangeLBound))
            ncCuraTierVI_HPMP = TruncateToHundreth((ncCuraTierVI_Unmodified / ncCuraTierVI_PotencyRangeLBound))

            ' Derived abilities divide by their delays instead, giving an amount per second;
            ' Pollen at 44 over 8 is 5.5.
            ncCurePollenHPMPPerSecond = TruncateToHundreth((ncCurePollen_Modified / ncCurePollenCastDelay))
            ncCureHealingBreezeHPMPPerSecond = TruncateToHundreth((ncCureHealingBreeze_Modified / ncCureHealingBreezeCastDelay))
            ncCureWildCarrotHPMPPerSecond = TruncateToHundreth((ncCureWildCarrot_Modified / ncCureWildCarrotCastDelay))
            ncCureMagicFruitHPMPPerSecond = TruncateToHundreth((ncCureMagicFruit_Modified / ncCureMagicFruitCastDelay))
            ncCureExuviationHPMPPerSecond = TruncateToHundreth((ncCureExuviation_Modified / ncCureExuviationCastDelay))
            ncCurePleniluneEmbraceHPMPPerSecond = TruncateToHundreth((ncCurePleniluneEmbrace_Modified / ncCurePleniluneEmbraceCastDelay))

            'Update Stat Labels
            lblStatisticsMagicHealingMNDTotal.Text = ncCuraMNDCalc.ToString
            lblStatisticsMagicHealingVITTotal.Text = ncCuraVITCalc.ToString
            lblStatisticsMagicHealingHealingSkillTotal.Text = ncCuraHealingSkillCalc.ToString
            ' Stat totals are written as plain integers, and the cure potency boxes get a percent
            ' sign appended.
            txtStatisticsMagicHealingCurePotencyTotal.Text = ncCuraCurePotency.ToString & "%"
            txtStatisticsMagicHealingCurePotencyIITotal.Text = ncCuraCurePotencyII.ToString & "%"
            ' Tier amounts use the default Double-to-string conversion, so a fractional result
            ' from Rapture, such as 151.5, appears with its decimals. The rate labels below use a
            ' fixed format instead.
            lblStatisticsMagicHealingCure1.Text = ncCuraI_Unmodified.ToString
            lblStatisticsMagicHealingCure2.Text = ncCuraII_Unmodified.ToString
            lblStatisticsMagicHealingCure3.Text = ncCuraTierIII_Unmodified.ToString
            lblStatisticsMagicHealingCure4.Text = ncCuraTierIV_Unmodified.ToString
            lblStatisticsMagicHealingCure5.Text = ncCuraTierV_Unmodified.ToString
            lblStatisticsMagicHealingCure6.Text = ncCuraTierVI_Unmodified.ToString

            ' Derived ability amounts are shown the same way as tier amounts, including any
            ' fractional part left by Rapture.
            lblStatisticsMagicHealingPollen.Text = ncCurePollen_Modified.ToString
            lblStatisticsMagicHealingHealingBreeze.Text = ncCureHealingBreeze_Modified.ToString
            lblStatisticsMagicHealingWildCarrot.Text = ncCureWildCarrot_Modified.ToString
            lblStatisticsMagicHealingMagicFruit.Text = ncCureMagicFruit_Modified.ToString
            lblStatisticsMagicHealingExuviation.Text = ncCureExuviation_Modified.ToString
            lblStatisticsMagicHealingPleniluneEmbrace.Text = ncCurePleniluneEmbrace_Modified.ToString

            ' A format of 0.00 pads every rate to two decimals, so 5.5 appears as 5.50.
            lblStatisticsMagicHealingCure1HPMP.Text = Format(ncCuraI_HPMP, "0.00")
            lblStatisticsMagicHealingCure2HPMP.Text = Format(ncCuraII_HPMP, "0.00")
            lblStatisticsMagicHealingCure3HPMP.Text = Format(ncCuraTierIII_HPMP, "0.00")
            lblStatisticsMagicHealingCure4HPMP.Text = Format(ncCuraTierIV_HPMP, "0.00")
            lblStatisticsMagicHealingCure5HPMP.Text = Format(ncCuraTierV_HPMP, "0.00")
            lblStatisticsMagicHealingCure6HPMP.Text = Format(ncCuraTierVI_HPMP, "0.00")

            lblStatisticsMagicHealingPollenHPMP.Text = Format(ncCurePollenHPMPPerSecond, "0.00")
            lblStatisticsMagicHealingHealingBreezeHPMP.Text = Format(ncCureHealingBreezeHPMPPerSecond, "0.00")
            lblStatisticsMagicHealingWildCarrotHPMP.Text = Format(ncCureWildCarrotHPMPPerSecond, "0.00")
            lblStatisticsMagicHealingMagicFruitHPMP.Text = Format(ncCureMagicFruitHPMPPerSecond, "0.00")
            lblStatisticsMagicHealingExuviationHPMP.Text = Format(ncCureExuviationHPMPPerSecond, "0.00")
            lblStatisticsMagicHealingPleniluneEmbraceHPMP.Text = Format(ncCurePleniluneEmbraceHPMPPerSecond, "0.00")

        Else

            'Your base MND before Bard foods, Bard raditons, Jobs, etc
            ncCuraMNDBase = Val(txtStatisticsMagicHealingMND.Text)
            ' The second path reads MND and VIT exactly as the first does, but it never reads the
            ' healing skill boxes or potency II.
            ncCuraMNDGearBonus = ReturnMindGear()
            ncCuraMNDAtmaBonus = Val(txtStatisticsMagicHealingMNDAtma.Text)
            ncCuraMNDFoodBonus = Val(txtStatisticsMagicHealingMNDFood.Text)
            ncCuraMNDOtherBonus = Val(txtStatisticsMagicHealingMNDOther.Text)

            'Your base VIT before Bard foods, Bard raditons, Jobs, etc
            ncCuraVITBase = Val(txtStatisticsMagicHealingVIT.Text)
            ncCuraVITGearBonus = ReturnVitalityGear()
            ncCuraVITAtmaBonus = Val(txtStatisticsMagicHealingVITAtma.Text)
            ncCuraVITFoodBonus = Val(txtStatisticsMagicHealingVITFood.Text)
            ncCuraVITOtherBonus = Val(txtStatisticsMagicHealingVITOther.Text)

            ' Healing skill locals were never assigned in this path, so this total stays zero and
            ' is not shown.
            ncCuraMNDCalc = ncCuraMNDBase + ncCuraMNDGearBonus + ncCuraMNDAtmaBonus + ncCuraMNDFoodBonus + ncCuraMNDOtherBonus
            ncCuraVITCalc = ncCuraVITBase + ncCuraVITGearBonus + ncCuraVITAtmaBonus + ncCuraVITFoodBonus + ncCuraVITOtherBonus
            ncCuraHealingSkillCalc = ncCuraHealingSkillBase + ncCuraHealingSkillGearBonus + ncCuraHealingSkillAtmaBonus + ncCuraHealingSkillFoodBonus + ncCuraHealingSkillOtherBonus

            'Find combined cure potency - store in ncCuraCurePotency
            ncCuraCurePotency = ReturnCurePotencyTotal()

            'This is 1 plus Cure Potency I
            ncCuraCurePotencyMultiplier = 1 + ncCuraCurePotency / 100

            'Tier I
            If ncCuraMagicType_DNCMain = True Then
                ncCuraMNDBonusFactor = 0.25
            Else
                ncCuraMNDBonusFactor = 0.125
            End If

            ' Example: VIT 80 plus MND 60 is 140, so 140 * 0.125 + 60 = 77.5, or 140 * 0.25 + 60 =
            ' 95 with the flag.
            ncCuraCharI_Potency = (ncCuraVITCalc + ncCuraMNDCalc) * ncCuraMNDBonusFactor + 60

            'Tier II
            If ncCuraMagicType_DNCMain = True Then
                ncCuraMNDBonusFactor = 0.5
            Else
                ncCuraMNDBonusFactor = 0.25
            End If

            ' For the same stats without the flag, 140 * 0.25 + 130 = 165.
            ncCuraCharII_Potency = (ncCuraVITCalc + ncCuraMNDCalc) * ncCuraMNDBonusFactor + 130

            'Tier III
            If ncCuraMagicType_DNCMain = True Then
                ncCuraMNDBonusFactor = 0.75
            Else
                ncCuraMNDBonusFactor = 0.375
            End If

            ' Base 270 plus 0.375 or 0.75 of the stat sum; 140 * 0.375 + 270 = 322.5 without the
            ' flag.
            ncCuraCharIII_Potency = (ncCuraVITCalc + ncCuraMNDCalc) * ncCuraMNDBonusFactor + 270

            'Tier IV
            If ncCuraMagicType_DNCMain = True Then
                ncCuraMNDBonusFactor = 1
            Else
                ncCuraMNDBonusFactor = 1
            End If

            ' With a factor of 1, the example stats give 140 + 450 = 590.
            ncCuraCharIV_Potency = (ncCuraVITCalc + ncCuraMNDCalc) * ncCuraMNDBonusFactor + 450

            'Tier V
            If ncCuraMagicType_DNCMain = True Then
                ncCuraMNDBonusFactor = 1.25
            Else
                ncCuraMNDBonusFactor = 1.25
            End If

            ' Declared here instead of with the other tier locals; the example stats give 140 *
            ' 1.25 + 600 = 775.
            Dim ncCuraCharV_Potency As Double = (ncCuraVITCalc + ncCuraMNDCalc) * ncCuraMNDBonusFactor + 600

            ' Potency goes through SafeFloor before and after the cure potency multiplier, and no
            ' weather, Rapture or Divine Seal is applied in this path. Example: 77.5 with a 1.4
            ' multiplier gives an inner 77, then 107.8 before the outer SafeFloor.
            ncCuraI_Unmodified = SafeFloor(SafeFloor(ncCuraCharI_Potency) * ncCuraCurePotencyMultiplier)
            ncCuraII_Unmodified = SafeFloor(SafeFloor(ncCuraCharII_Potency) * ncCuraCurePotencyMultiplier)
            ncCuraTierIII_Unmodified = SafeFloor(SafeFloor(ncCuraCharIII_Potency) * ncCuraCurePotencyMultiplier)
            ncCuraTierIV_Unmodified = SafeFloor(SafeFloor(ncCuraCharIV_Potency) * ncCuraCurePotencyMultiplier)
            ncCuraTierV_Unmodified = SafeFloor(SafeFloor(ncCuraCharV_Potency) * ncCuraCurePotencyMultiplier)

            'Calculate Cure HP/MP
            ncCuraI_HPMP = TruncateToHundreth((ncCuraI_Unmodified / ncCuraCharI_PotencyRangeLBound))
            ' Per-MP here uses the second set of divisors, one per tier from 20 to 80. Example:
            ' 107 / 20 = 5.35.
            ncCuraII_HPMP = TruncateToHundreth((ncCuraII_Unmodified / ncCuraCharII_PotencyRangeLBound))
            ncCuraTierIII_HPMP = TruncateToHundreth((ncCuraTierIII_Unmodified / ncCuraCharIII_PotencyRangeLBound))
            ncCuraTierIV_HPMP = TruncateToHundreth((ncCuraTierIV_Unmodified / ncCuraCharIV_PotencyRangeLBound))
            ncCuraTierV_HPMP = TruncateToHundreth((ncCuraTierV_Unmodified / ncCuraCharV_PotencyRangeLBound))

            'Update Stat Labels
            lblStatisticsMagicHealingMNDTotal.Text = ncCuraMNDCalc.ToString
            ' Only the MND and VIT totals and five tier labels are written. The Cure VI labels,
            ' derived-ability labels, label colours and healing skill total keep whatever the
            ' first path last displayed.
            lblStatisticsMagicHealingVITTotal.Text = ncCuraVITCalc.ToString
            txtStatisticsMagicHealingCurePotencyTotal.Text = ncCuraCurePotency.ToString & "%"
            ' Potency II stays at its initial zero in this path, so this box shows 0%.
            txtStatisticsMagicHealingCurePotencyIITotal.Text = ncCuraCurePotencyII.ToString & "%"
            lblStatisticsMagicHealingCure1.Text = ncCuraI_Unmodified.ToString
            lblStatisticsMagicHealingCure2.Text = ncCuraII_Unmodified.ToString
            lblStatisticsMagicHealingCure3.Text = ncCuraTierIII_Unmodified.ToString
            lblStatisticsMagicHealingCure4.Text = ncCuraTierIV_Unmodified.ToString
            lblStatisticsMagicHealingCure5.Text = ncCuraTierV_Unmodified.ToString

            ' The rates use the same two-decimal format as in the first path.
            lblStatisticsMagicHealingCure1HPMP.Text = Format(ncCuraI_HPMP, "0.00")
            lblStatisticsMagicHealingCure2HPMP.Text = Format(ncCuraII_HPMP, "0.00")
            lblStatisticsMagicHealingCure3HPMP.Text = Format(ncCuraTierIII_HPMP, "0.00")
            lblStatisticsMagicHealingCure4HPMP.Text = Format(ncCuraTierIV_HPMP, "0.00")
            lblStatisticsMagicHealingCure5HPMP.Text = Format(ncCuraTierV_HPMP, "0.00")

        End If

    End Sub

#End Region

End Class
