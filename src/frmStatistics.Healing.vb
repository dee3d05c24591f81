' Computes the heal amounts shown on the statistics form's Healing tab from its stat, gear, Atma
' and option controls, and keeps the blue-magic checklist's count in step. Every typing, option
' and Atma event funnels into CalculateCure. CalculateCure first runs DetermineCureAtma so the
' Atma boxes and intCureAtmaPotency are current, then totals each stat column through
' ReturnHealingEquipmentTotal. With the white/blue type chosen it fills six Cure tiers from
' ReturnCureValueNew's stepped curve and six blue spells from ReturnCureValue's curve; otherwise
' it fills five Waltz tiers from VIT and the stat typed in the MND boxes. Results pass through
' ApplyWeatherDayBonus, which floors between the potency and weather/day multipliers, before
' Rapture, Divine Seal and the per-cost division. ClearHealing resets the inputs and recalculates,
' and the checklist handlers update the bar and labels from the item being changed.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region "Functions"
#Region "Magic"
#Region "Healing"
    ''' <summary>
    ''' Recomputes and rewrites every result label on the tab from the current controls, so it can
    ''' be called after any input change without other state; the only state it depends on is what
    ''' DetermineCureAtma writes at its start. The white/blue branch writes the six Cure tiers and
    ''' the six blue spells, while the other branch writes Cure I–V from the Waltz formula and
    ''' leaves the Cure VI, healing-skill total and blue-spell labels as they were.
    ''' </summary>
    Private Sub CalculateCure()
        Dim booIsWhiteBlueMagic As Boolean
        Dim booIsDNCMain As Boolean

        ' The magic-type radio picks which of the two large branches below runs; the DNC-main box
        ' only changes the Waltz factors in the second branch.
        booIsWhiteBlueMagic = radStatisticsMagicHealingMagicTypeWhiteBlue.Checked
        booIsDNCMain = chkStatisticsMagicHealingMagicTypeDNCMain.Checked

        ' Reused for each Waltz tier: it is set to that tier's factor just before the tier's value
        ' is computed.
        Dim HealingFactorMND As Double = 0

        Dim intMNDBase As Integer
        Dim intMNDGear As Integer
        Dim intMNDAtma As Integer
        Dim intMNDFood As Integer
        Dim intMNDOther As Integer

        Dim intVITBase As Integer
        Dim intVITGear As Integer
        Dim intVITAtma As Integer
        Dim intVITFood As Integer
        Dim intVITOther As Integer

        Dim intHealingSkillBase As Integer
        Dim intHealingSkillGear As Integer
        Dim intHealingSkillAtma As Integer
        Dim intHealingSkillFood As Integer
        Dim intHealingSkillOther As Integer

        Dim intTotalMND As Integer
        Dim intTotalVIT As Integer
        Dim intTotalHealingSkill As Integer

        Dim dblWeatherBonus As Double = 0
        Dim dblDayBonus As Double = 0

        Dim dblRawCureAbilityInputArea As Double 'Healing Magic. Wild Carrot. Exuviation. Magic Fruit.
        Dim dblRawCurePotencyInputAreaMultiplier As Double = 1
        ' Raw Cure Potency percent, uncapped; the 50 cap is applied where the multiplier is built
        ' and again when the text is shown.
        Dim intPercentCurePotencyTotalActualCastRawCuration As Integer
        ' Stays 0 in the Waltz branch because that branch never reads the Potency II column, so
        ' its box shows "0%" there.
        Dim intPercentCurePotencyIITotalActualCastRawCuration As Integer
        Dim dblRawCurePercentCurePotencyAreaMultiplier As Double = 1

        Dim intMultiplierCurePotencyPercent1 As Integer = 8
        Dim intMultiplierCurePotencyPercent2 As Integer = 24
        Dim intMultiplierCurePotencyPercent3 As Integer = 46
        Dim intMultiplierCurePotencyPercent4 As Integer = 88
        Dim intMultiplierCurePotencyPercent5 As Integer = 135
        Dim intMultiplierCurePotencyPercent6 As Integer = 227

        ' Divisors for Waltz tiers 1–5 in the same HP/MP column.
        Dim intMultiplierCurePotencyRaw1 As Integer = 20
        Dim intMultiplierCurePotencyRaw2 As Integer = 35
        Dim intMultiplierCurePotencyRaw3 As Integer = 50
        Dim intMultiplierCurePotencyRaw4 As Integer = 65
        Dim intMultiplierCurePotencyRaw5 As Integer = 80

        Dim dblBaseCure1Raw As Double = 0
        Dim dblBaseCure2Raw As Double = 0
        Dim dblBaseCure3Raw As Double = 0
        Dim dblBaseCure4Raw As Double = 0
        Dim dblBaseCure5Raw As Double = 0
        Dim dblBaseCure6Raw As Double = 0

        Dim dblCure1 As Double = 0
        Dim dblCure2 As Double = 0
        Dim dblCure3 As Double = 0
        Dim dblCure4 As Double = 0
        Dim dblCure5 As Double = 0
        Dim dblCure6 As Double = 0

        Dim dblCure1HPMP As Double = 0
        Dim dblCure2HPMP As Double = 0
        Dim dblCure3HPMP As Double = 0
        Dim dblCure4HPMP As Double = 0
        Dim dblCure5HPMP As Double = 0
        Dim dblCure6HPMP As Double = 0

        ' Upper limits for white Cure I–VI before any multiplier; CalculateCure replaces the first
        ' five with the blue-magic limits before the blue curves run, and the sixth is not used
        ' there.
        Dim intCureMax1 As Integer = 65
        Dim intCureMax2 As Integer = 145
        Dim intCureMax3 As Integer = 340
        Dim intCureMax4 As Integer = 640
        Dim intCureMax5 As Integer = 780
        Dim intCureMax6 As Integer = 1010

        ' Defaults only; each Select Case below covers every whole-number power, so for
        ' whole-number power these slope and offset values are always overwritten before use.
        Dim dblCureFactorA1 As Double = 2
        Dim dblCureFactorA2 As Double = 2
        Dim dblCureFactorA3 As Double = 2
        Dim dblCureFactorA4 As Double = 1.3333333333333333
        Dim dblCureFactorA5 As Double = 1.3333333333333333
        Dim dblCureFactorA6 As Double = 2

        Dim dblCureFactorB1 As Double = -10
        Dim dblCureFactorB2 As Double = 20
        Dim dblCureFactorB3 As Double = 70
        Dim dblCureFactorB4 As Double = 165
        Dim dblCureFactorB5 As Double = 330
        Dim dblCureFactorB6 As Double = 570

        ' Power floor each white tier's step count starts from; set together with its slope and
        ' offset in the same Case arm.
        Dim dblCureFactorAMNDBREAKPOINT1 As Double = 0
        Dim dblCureFactorAMNDBREAKPOINT2 As Double = 0
        Dim dblCureFactorAMNDBREAKPOINT3 As Double = 0
        Dim dblCureFactorAMNDBREAKPOINT4 As Double = 0
        Dim dblCureFactorAMNDBREAKPOINT5 As Double = 0
        Dim dblCureFactorAMNDBREAKPOINT6 As Double = 0

        Dim ByMndMab0 As Double = 0
        Dim ByMndMab1 As Double = 0
        Dim ByMndMab2 As Double = 0
        Dim ByMndMab3 As Double = 0
        Dim ByMndMab4 As Double = 0

        ' Cost divisors for the blue spells' HP/MP column, matched by name to the cure values
        ' below.
        Dim intMPCostPollen As Integer = 8
        Dim intMPCostHealingBreeze As Integer = 55
        Dim intMPCostWildCarrot As Integer = 37
        Dim intMPCostMagicFruit As Integer = 72
        Dim intMPCostExuviation As Integer = 40
        Dim intMPCostPleniluneEmbrace As Integer = 106

        Dim dblCureValuePollen As Double = 0
        Dim dblCureValueHealingBreeze As Double = 0
        Dim dblCureValueWildCarrot As Double = 0
        Dim dblCureValueMagicFruit As Double = 0
        Dim dblCureValueExuviation As Double = 0
        Dim dblCureValuePleniluneEmbrace As Double = 0

        Dim dblHPMPPollen As Double = 0
        Dim dblHPMPHealingBreeze As Double = 0
        Dim dblHPMPWildCarrot As Double = 0
        Dim dblHPMPMagicFruit As Double = 0
        Dim dblHPMPExuviation As Double = 0
        Dim dblHPMPPleniluneEmbrace As Double = 0

        ' Must run before the Atma boxes are read below and before ReturnCurePotencyTotal, since
        ' it writes both the MND/VIT Atma boxes and the Atma potency that total adds in.
        DetermineCureAtma()

        If booIsWhiteBlueMagic = True Then
            ' Val gives 0 for a blank box, so an empty stat box counts as 0 instead of throwing.
            intMNDBase = CInt(Val(txtStatisticsMagicHealingMND.Text))
            ' Also writes the summed gear value into the column's read-only total box as a side
            ' effect.
            intMNDGear = ReturnMindGear()
            intMNDAtma = CInt(Val(txtStatisticsMagicHealingMNDAtma.Text))
            intMNDFood = CInt(Val(txtStatisticsMagicHealingMNDFood.Text))
            intMNDOther = CInt(Val(txtStatisticsMagicHealingMNDOther.Text))

            intVITBase = CInt(Val(txtStatisticsMagicHealingVIT.Text))
            intVITGear = ReturnVitalityGear()
            intVITAtma = CInt(Val(txtStatisticsMagicHealingVITAtma.Text))
            intVITFood = CInt(Val(txtStatisticsMagicHealingVITFood.Text))
            intVITOther = CInt(Val(txtStatisticsMagicHealingVITOther.Text))

            intHealingSkillBase = CInt(Val(txtStatisticsMagicHealingHealingSkill.Text))
            intHealingSkillGear = ReturnHealingSkillGear()
            intHealingSkillAtma = CInt(Val(txtStatisticsMagicHealingHealingSkillAtma.Text))
            intHealingSkillFood = CInt(Val(txtStatisticsMagicHealingHealingSkillFood.Text))
            intHealingSkillOther = CInt(Val(txtStatisticsMagicHealingHealingSkillOther.Text))

            ' Each stat is base plus gear plus Atma plus food plus other; negative gear or food
            ' entries lower it.
            intTotalMND = intMNDBase + intMNDGear + intMNDAtma + intMNDFood + intMNDOther
            intTotalVIT = intVITBase + intVITGear + intVITAtma + intVITFood + intVITOther
            intTotalHealingSkill = intHealingSkillBase + intHealingSkillGear + intHealingSkillAtma + intHealingSkillFood + intHealingSkillOther

            intPercentCurePotencyTotalActualCastRawCuration = ReturnCurePotencyTotal()
            intPercentCurePotencyIITotalActualCastRawCuration = ReturnCurePotencyIITotal()


            ' Cure Potency is capped at 50 before Potency II is added, and Potency II has no cap
            ' here: potency 60 with II at 5 gives 1 + (50 + 5) / 100 = 1.55, potency 30 with II at
            ' 5 gives 1.35.
            If intPercentCurePotencyTotalActualCastRawCuration > 50 Then
                dblRawCurePercentCurePotencyAreaMultiplier = 1 + (50 + intPercentCurePotencyIITotalActualCastRawCuration) / 100
            Else
                dblRawCurePercentCurePotencyAreaMultiplier = 1 + (intPercentCurePotencyTotalActualCastRawCuration + intPercentCurePotencyIITotalActualCastRawCuration) / 100
            End If

            ' Light weather raises healing: list index 0 adds 0.10 and index 1 adds 0.25; any
            ' other index adds nothing.
            If radStatisticsMagicHealingWeatherLight.Checked = True Then
                If cmbStatisticsMagicHealingWeatherLight.SelectedIndex = 0 Then
                    dblWeatherBonus = 0.1
                ElseIf cmbStatisticsMagicHealingWeatherLight.SelectedIndex = 1 Then
                    dblWeatherBonus = 0.25
                End If
            End If

            ' Dark weather lowers healing by the same two steps; if both weather radios were
            ' checked the dark value would replace the light one.
            If radStatisticsMagicHealingWeatherDark.Checked = True Then
                If cmbStatisticsMagicHealingWeatherDark.SelectedIndex = 0 Then
                    dblWeatherBonus = -0.1
                ElseIf cmbStatisticsMagicHealingWeatherDark.SelectedIndex = 1 Then
                    dblWeatherBonus = -0.25
                End If
            End If

            ' Light day adds 0.10 and dark day takes 0.10 off; any other day adds nothing.
            If radStatisticsMagicHealingDayLight.Checked = True Then
                dblDayBonus = 0.1
            End If
            If radStatisticsMagicHealingDayDark.Checked = True Then
                dblDayBonus = -0.1
            End If

            ' Weather and day are added, not multiplied: strong light weather on a light day gives
            ' 1 + 0.25 + 0.10 = 1.35, strong dark weather on a dark day gives 0.65.
            dblRawCurePotencyInputAreaMultiplier = 1 + dblWeatherBonus + dblDayBonus

            ' White-magic power: healing skill 300, MND 200 and VIT 100 give 300 + floor(100) +
            ' floor(25) = 425.
            dblRawCureAbilityInputArea = intTotalHealingSkill + SafeFloor(intTotalMND / 2) + SafeFloor(intTotalVIT / 4)

            Select Case dblRawCureAbilityInputArea
                Case Is < 20
                    dblCureFactorA1 = 4
                    dblCureFactorB1 = 10
                    dblCureFactorAMNDBREAKPOINT1 = 0
                Case 20 To 39
                    dblCureFactorA1 = 4 / 3
                    dblCureFactorB1 = 15
                    dblCureFactorAMNDBREAKPOINT1 = 20
                Case 40 To 124
                    dblCureFactorA1 = 17 / 2
                    dblCureFactorB1 = 30
                    dblCureFactorAMNDBREAKPOINT1 = 40
                Case 125 To 199
                    dblCureFactorA1 = 15
                    dblCureFactorB1 = 40
                    dblCureFactorAMNDBREAKPOINT1 = 125
                Case Is > 199
                    dblCureFactorA1 = 20
                    dblCureFactorB1 = 45
                    dblCureFactorAMNDBREAKPOINT1 = 200
            End Select

            ' The cap is checked on the value without potency or weather (both passed as 1), so
            ' gear and weather can still lift a capped tier above its cap.
            dblBaseCure1Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT1, dblCureFactorA1, dblCureFactorB1, 1, 1)
            If dblBaseCure1Raw >= intCureMax1 Then
                dblBaseCure1Raw = intCureMax1
                ' A capped tier takes the cap itself through potency and weather: cap 65 at
                ' potency 1.35 on a neutral day gives floor(65 * 1.35) = 87.
                dblCure1 = ApplyWeatherDayBonus(dblBaseCure1Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                ' Dark red marks a tier that reached its cap; dark green below marks one still on
                ' the curve.
                lblStatisticsMagicHealingCure1.ForeColor = Color.DarkRed
            Else
                ' Below the cap the curve is recomputed with the real multipliers, so the step
                ' count is floored before potency and the product floored again after.
                dblCure1 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT1, dblCureFactorA1, dblCureFactorB1, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure1.ForeColor = Color.DarkGreen
            End If

            ' Cure II at power 425 lands in the last band: floor((425 - 400) / 20) + 130 = 131,
            ' under its cap of 145.
            Select Case dblRawCureAbilityInputArea
                Case Is < 70
                    dblCureFactorA2 = 1
                    dblCureFactorB2 = 60
                    dblCureFactorAMNDBREAKPOINT2 = 40
                Case 70 To 124
                    dblCureFactorA2 = 11 / 2
                    dblCureFactorB2 = 90
                    dblCureFactorAMNDBREAKPOINT2 = 70
                Case 125 To 199
                    dblCureFactorA2 = 15 / 2
                    dblCureFactorB2 = 100
                    dblCureFactorAMNDBREAKPOINT2 = 125
                Case 200 To 399
                    dblCureFactorA2 = 10
                    dblCureFactorB2 = 110
                    dblCureFactorAMNDBREAKPOINT2 = 200
                Case Is > 399
                    dblCureFactorA2 = 20
                    dblCureFactorB2 = 130
                    dblCureFactorAMNDBREAKPOINT2 = 400
            End Select

            ' Same cap test and colouring as Cure I, with Cure II's cap of 145.
            dblBaseCure2Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT2, dblCureFactorA2, dblCureFactorB2, 1, 1)
            If dblBaseCure2Raw >= intCureMax2 Then
                dblBaseCure2Raw = intCureMax2
                dblCure2 = ApplyWeatherDayBonus(dblBaseCure2Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure2.ForeColor = Color.DarkRed
            Else
                dblCure2 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT2, dblCureFactorA2, dblCureFactorB2, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure2.ForeColor = Color.DarkGreen
            End If

            ' Cure III at power 425: floor((425 - 300) / 5) + 260 = 285, under its cap of 340; the
            ' 125–199 band's slope 3 / 2.6 is about 1.154.
            Select Case dblRawCureAbilityInputArea
                Case Is < 125
                    dblCureFactorA3 = 11 / 5
                    dblCureFactorB3 = 130
                    dblCureFactorAMNDBREAKPOINT3 = 70
                Case 125 To 199
                    dblCureFactorA3 = 3 / 2.6
                    dblCureFactorB3 = 155
                    dblCureFactorAMNDBREAKPOINT3 = 125
                Case 200 To 299
                    dblCureFactorA3 = 5 / 2
                    dblCureFactorB3 = 220
                    dblCureFactorAMNDBREAKPOINT3 = 200
                Case Is > 299
                    dblCureFactorA3 = 5
                    dblCureFactorB3 = 260
                    dblCureFactorAMNDBREAKPOINT3 = 300
            End Select


            ' Same cap test as the tiers above, against Cure III's cap of 340.
            dblBaseCure3Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT3, dblCureFactorA3, dblCureFactorB3, 1, 1)
            If dblBaseCure3Raw >= intCureMax3 Then
                dblBaseCure3Raw = intCureMax3
                dblCure3 = ApplyWeatherDayBonus(dblBaseCure3Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure3.ForeColor = Color.DarkRed
            Else
                dblCure3 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT3, dblCureFactorA3, dblCureFactorB3, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure3.ForeColor = Color.DarkGreen
            End If

            ' Cure IV at power 425: floor((425 - 400) / 2.5) + 520 = 530, under its cap of 640.
            Select Case dblRawCureAbilityInputArea
                Case Is < 200
                    dblCureFactorA4 = 1
                    dblCureFactorB4 = 270
                    dblCureFactorAMNDBREAKPOINT4 = 70
                Case 200 To 299
                    dblCureFactorA4 = 2
                    dblCureFactorB4 = 400
                    dblCureFactorAMNDBREAKPOINT4 = 200
                Case 300 To 399
                    dblCureFactorA4 = 10 / 7
                    dblCureFactorB4 = 450
                    dblCureFactorAMNDBREAKPOINT4 = 300
                Case Is > 399
                    dblCureFactorA4 = 5 / 2
                    dblCureFactorB4 = 520
                    dblCureFactorAMNDBREAKPOINT4 = 400
            End Select

            ' Same cap test as the tiers above, against Cure IV's cap of 640.
            dblBaseCure4Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT4, dblCureFactorA4, dblCureFactorB4, 1, 1)
            If dblBaseCure4Raw >= intCureMax4 Then
                dblBaseCure4Raw = intCureMax4
                dblCure4 = ApplyWeatherDayBonus(dblBaseCure4Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure4.ForeColor = Color.DarkRed
            Else
                dblCure4 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT4, dblCureFactorA4, dblCureFactorB4, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure4.ForeColor = Color.DarkGreen
            End If

            ' Cure V at power 425 falls in the 300–499 band: floor((425 - 300) / 2.5) + 640 = 690,
            ' under its cap of 780.
            Select Case dblRawCureAbilityInputArea
                Case Is < 150
                    dblCureFactorA5 = 7 / 10
                    dblCureFactorB5 = 450
                    dblCureFactorAMNDBREAKPOINT5 = 80
                Case 150 To 189
                    dblCureFactorA5 = 5 / 4
                    dblCureFactorB5 = 550
                    dblCureFactorAMNDBREAKPOINT5 = 150
                Case 190 To 259
                    dblCureFactorA5 = 35 / 19
                    dblCureFactorB5 = 582
                    dblCureFactorAMNDBREAKPOINT5 = 190
                Case 260 To 299
                    dblCureFactorA5 = 2
                    dblCureFactorB5 = 620
                    dblCureFactorAMNDBREAKPOINT5 = 260
                Case 300 To 499
                    dblCureFactorA5 = 5 / 2
                    dblCureFactorB5 = 640
                    dblCureFactorAMNDBREAKPOINT5 = 300
                Case Is > 499
                    dblCureFactorA5 = 10 / 3
                    dblCureFactorB5 = 720
                    dblCureFactorAMNDBREAKPOINT5 = 500
            End Select

            ' Same cap test as the tiers above, against Cure V's cap of 780.
            dblBaseCure5Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT5, dblCureFactorA5, dblCureFactorB5, 1, 1)
            If dblBaseCure5Raw >= intCureMax5 Then
                dblBaseCure5Raw = intCureMax5
                dblCure5 = ApplyWeatherDayBonus(dblBaseCure5Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure5.ForeColor = Color.DarkRed
            Else
                dblCure5 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT5, dblCureFactorA5, dblCureFactorB5, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure5.ForeColor = Color.DarkGreen
            End If

            ' Cure VI at power 425: floor((425 - 400) / 2.5) + 850 = 860, under its cap of 1010.
            Select Case dblRawCureAbilityInputArea
                Case Is < 210
                    dblCureFactorA6 = 3 / 2
                    dblCureFactorB6 = 600
                    dblCureFactorAMNDBREAKPOINT6 = 90
                Case 210 To 299
                    dblCureFactorA6 = 9 / 10
                    dblCureFactorB6 = 680
                    dblCureFactorAMNDBREAKPOINT6 = 210
                Case 300 To 399
                    dblCureFactorA6 = 10 / 7
                    dblCureFactorB6 = 780
                    dblCureFactorAMNDBREAKPOINT6 = 300
                Case 400 To 499
                    dblCureFactorA6 = 5 / 2
                    dblCureFactorB6 = 850
                    dblCureFactorAMNDBREAKPOINT6 = 400
                Case Is > 499
                    dblCureFactorA6 = 5 / 3
                    dblCureFactorB6 = 890
                    dblCureFactorAMNDBREAKPOINT6 = 500
            End Select

            ' Same cap test as the tiers above, against Cure VI's cap of 1010.
            dblBaseCure6Raw = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT6, dblCureFactorA6, dblCureFactorB6, 1, 1)
            If dblBaseCure6Raw >= intCureMax6 Then
                dblBaseCure6Raw = intCureMax6
                dblCure6 = ApplyWeatherDayBonus(dblBaseCure6Raw, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure6.ForeColor = Color.DarkRed
            Else
                dblCure6 = ReturnCureValueNew(dblRawCureAbilityInputArea, dblCureFactorAMNDBREAKPOINT6, dblCureFactorA6, dblCureFactorB6, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
                lblStatisticsMagicHealingCure6.ForeColor = Color.DarkGreen
            End If

            ' The first bands' power floors sit above low power, so the step count can go
            ' negative: Cure II at power 0 gives floor((0 - 40) / 1) + 60 = 20, which these checks
            ' lift to the tier's floor of 60.
            If dblBaseCure1Raw < 10 Then
                dblBaseCure1Raw = 10
            End If
            ' A final value below the floor is reset to the floor and then given the bonuses
            ' again, so with multipliers under 1 the shown value can end below the floor: Cure II
            ' 60 at 0.65 shows floor(60 * 0.65) = 39.
            If dblCure1 < 10 Then
                dblCure1 = 10

                dblCure1 = ApplyWeatherDayBonus(dblCure1, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If
            If dblBaseCure2Raw < 60 Then
                dblBaseCure2Raw = 60
            End If
            If dblCure2 < 60 Then
                dblCure2 = 60

                dblCure2 = ApplyWeatherDayBonus(dblCure2, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If
            If dblBaseCure3Raw < 130 Then
                dblBaseCure3Raw = 130
            End If
            If dblCure3 < 130 Then
                dblCure3 = 130

                dblCure3 = ApplyWeatherDayBonus(dblCure3, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If
            If dblBaseCure4Raw < 270 Then
                dblBaseCure4Raw = 270
            End If
            If dblCure4 < 270 Then
                dblCure4 = 270

                dblCure4 = ApplyWeatherDayBonus(dblCure4, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If
            If dblBaseCure5Raw < 450 Then
                dblBaseCure5Raw = 450
            End If
            If dblCure5 < 450 Then
                dblCure5 = 450

                dblCure5 = ApplyWeatherDayBonus(dblCure5, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If
            If dblBaseCure6Raw < 600 Then
                dblBaseCure6Raw = 600
            End If
            If dblCure6 < 600 Then
                dblCure6 = 600

                dblCure6 = ApplyWeatherDayBonus(dblCure6, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)
            End If

            ' Rapture floors first and then multiplies by 1.5, so an odd value keeps a half: 131
            ' becomes 196.5 and is shown with its fraction.
            If chkStatisticsMagicHealingRapture.Checked = True Then
                dblCure1 = SafeFloor(dblCure1) * 1.5
                dblCure2 = SafeFloor(dblCure2) * 1.5
                dblCure3 = SafeFloor(dblCure3) * 1.5
                dblCure4 = SafeFloor(dblCure4) * 1.5
                dblCure5 = SafeFloor(dblCure5) * 1.5
                dblCure6 = SafeFloor(dblCure6) * 1.5
            End If

            ' Divine Seal floors again before doubling, so with Rapture also checked 131 becomes
            ' 196.5, then floor 196, then 392.
            If chkStatisticsMagicHealingDivineSeal.Checked = True Then
                dblCure1 = SafeFloor(dblCure1) * 2
                dblCure2 = SafeFloor(dblCure2) * 2
                dblCure3 = SafeFloor(dblCure3) * 2
                dblCure4 = SafeFloor(dblCure4) * 2
                dblCure5 = SafeFloor(dblCure5) * 2
                dblCure6 = SafeFloor(dblCure6) * 2
            End If

            ' HP per cost is truncated to hundredths, not rounded: Cure II 131 / 24 = 5.458 shows
            ' 5.45.
            dblCure1HPMP = TruncateToHundreth(dblCure1 / intMultiplierCurePotencyPercent1)
            dblCure2HPMP = TruncateToHundreth(dblCure2 / intMultiplierCurePotencyPercent2)
            dblCure3HPMP = TruncateToHundreth(dblCure3 / intMultiplierCurePotencyPercent3)
            dblCure4HPMP = TruncateToHundreth(dblCure4 / intMultiplierCurePotencyPercent4)
            dblCure5HPMP = TruncateToHundreth(dblCure5 / intMultiplierCurePotencyPercent5)
            dblCure6HPMP = TruncateToHundreth(dblCure6 / intMultiplierCurePotencyPercent6)

            ' Totals are shown after the calculation so the labels match what the curves used.
            lblStatisticsMagicHealingMNDTotal.Text = intTotalMND.ToString()
            lblStatisticsMagicHealingVITTotal.Text = intTotalVIT.ToString()
            lblStatisticsMagicHealingHealingSkillTotal.Text = intTotalHealingSkill.ToString()

            ' Past the cap the box shows both numbers, as "50% (60%)" for a raw 60, so the user
            ' sees the cap was reached.
            If intPercentCurePotencyTotalActualCastRawCuration > 50 Then
                txtStatisticsMagicHealingCurePotencyTotal.Text = "50% (" & intPercentCurePotencyTotalActualCastRawCuration.ToString() & "%)"
            Else
                txtStatisticsMagicHealingCurePotencyTotal.Text = intPercentCurePotencyTotalActualCastRawCuration.ToString() & "%"
            End If
            txtStatisticsMagicHealingCurePotencyIITotal.Text = intPercentCurePotencyIITotalActualCastRawCuration.ToString() & "%"

            ' Double.ToString shows a fraction only when Rapture alone left one; otherwise these
            ' are whole numbers.
            lblStatisticsMagicHealingCure1.Text = dblCure1.ToString()
            lblStatisticsMagicHealingCure2.Text = dblCure2.ToString()
            lblStatisticsMagicHealingCure3.Text = dblCure3.ToString()
            lblStatisticsMagicHealingCure4.Text = dblCure4.ToString()
            lblStatisticsMagicHealingCure5.Text = dblCure5.ToString()
            lblStatisticsMagicHealingCure6.Text = dblCure6.ToString()
            ' Format pads to two decimals, so 7 shows as "7.00".
            lblStatisticsMagicHealingCure1HPMP.Text = Format(dblCure1HPMP, "0.00")
            lblStatisticsMagicHealingCure2HPMP.Text = Format(dblCure2HPMP, "0.00")
            lblStatisticsMagicHealingCure3HPMP.Text = Format(dblCure3HPMP, "0.00")
            lblStatisticsMagicHealingCure4HPMP.Text = Format(dblCure4HPMP, "0.00")
            lblStatisticsMagicHealingCure5HPMP.Text = Format(dblCure5HPMP, "0.00")
            lblStatisticsMagicHealingCure6HPMP.Text = Format(dblCure6HPMP, "0.00")


            ' Blue-magic caps replace the white ones from here on; the six white results above are
            ' already written to their labels.
            intCureMax1 = 40
            intCureMax2 = 105
            intCureMax3 = 220
            intCureMax4 = 450
            intCureMax5 = 810

            ' Blue power is three times (MND plus a fifth of healing skill) plus VIT: MND 200,
            ' skill 300, VIT 100 give 3 * (200 + 60) + 100 = 880.
            dblRawCureAbilityInputArea = CInt((3 * (intTotalMND + SafeFloor(intTotalHealingSkill / 5))) + intTotalVIT)

            Select Case dblRawCureAbilityInputArea
                Case Is < 60
                    dblCureFactorA1 = 2
                    dblCureFactorB1 = -10
                Case 60 To 99
                    dblCureFactorA1 = 4
                    dblCureFactorB1 = 5
                Case Is > 99
                    dblCureFactorA1 = 114
                    dblCureFactorB1 = 29.125
            End Select

            ' Potency and weather are passed as 1, so these are base values; the spell-specific
            ' bonuses are applied after the offsets below.
            dblBaseCure1Raw = ReturnCureValue(dblRawCureAbilityInputArea, dblCureFactorA1, dblCureFactorB1, 1, 1)
            If dblBaseCure1Raw >= intCureMax1 Then
                dblBaseCure1Raw = intCureMax1
            End If

            ' At power 880 blue Cure II gives floor(880 / (214 / 3) + 87.62) = floor(99.96) = 99,
            ' under its cap of 105.
            Select Case dblRawCureAbilityInputArea
                Case Is < 110
                    dblCureFactorA2 = 2
                    dblCureFactorB2 = 20
                Case 110 To 169
                    dblCureFactorA2 = 4
                    dblCureFactorB2 = 47.5
                Case Is > 169
                    dblCureFactorA2 = 214 / 3
                    dblCureFactorB2 = 87.62
            End Select

            dblBaseCure2Raw = ReturnCureValue(dblRawCureAbilityInputArea, dblCureFactorA2, dblCureFactorB2, 1, 1)
            If dblBaseCure2Raw >= intCureMax2 Then
                dblBaseCure2Raw = intCureMax2
            End If

            ' At power 880 blue Cure III gives floor(880 / (94 / 3) + 180.43) = 208, under its cap
            ' of 220.
            Select Case dblRawCureAbilityInputArea
                Case Is < 180
                    dblCureFactorA3 = 2
                    dblCureFactorB3 = 70
                Case 180 To 299
                    dblCureFactorA3 = 4
                    dblCureFactorB3 = 115
                Case Is > 299
                    dblCureFactorA3 = 94 / 3
                    dblCureFactorB3 = 180.43
            End Select

            dblBaseCure3Raw = ReturnCureValue(dblRawCureAbilityInputArea, dblCureFactorA3, dblCureFactorB3, 1, 1)
            If dblBaseCure3Raw >= intCureMax3 Then
                dblBaseCure3Raw = intCureMax3
            End If

            ' At power 880 blue Cure IV gives floor(880 / 13 + 354.67) = 422, under its cap of
            ' 450.
            Select Case dblRawCureAbilityInputArea
                Case Is < 220
                    dblCureFactorA4 = 4 / 3
                    dblCureFactorB4 = 165
                Case 220 To 459
                    dblCureFactorA4 = 4
                    dblCureFactorB4 = 275
                Case Is > 459
                    dblCureFactorA4 = 13
                    dblCureFactorB4 = 354 + 2 / 3
            End Select

            dblBaseCure4Raw = ReturnCureValue(dblRawCureAbilityInputArea, dblCureFactorA4, dblCureFactorB4, 1, 1)
            If dblBaseCure4Raw >= intCureMax4 Then
                dblBaseCure4Raw = intCureMax4
            End If

            ' At power 880 blue Cure V gives floor(880 / (17 / 3) + 591.2) = 746, under its cap of
            ' 810.
            Select Case dblRawCureAbilityInputArea
                Case Is < 320
                    dblCureFactorA5 = 4 / 3
                    dblCureFactorB5 = 330
                Case 320 To 559
                    dblCureFactorA5 = 2
                    dblCureFactorB5 = 410
                Case Is > 559
                    dblCureFactorA5 = 17 / 3
                    dblCureFactorB5 = 591 + (1 / 5)
            End Select

            dblBaseCure5Raw = ReturnCureValue(dblRawCureAbilityInputArea, dblCureFactorA5, dblCureFactorB5, 1, 1)
            If dblBaseCure5Raw >= intCureMax5 Then
                dblBaseCure5Raw = intCureMax5
            End If

            ' Each blue spell is a fixed offset from one of the capped base curves: with the
            ' example values Pollen is 36 + 4 = 40, Healing Breeze 422 - 210 = 212, Wild Carrot
            ' 208 - 10 = 198, Magic Fruit 746 - 200 = 546, Exuviation 36 + 50 = 86 and Plenilune
            ' Embrace 746 - 90 = 656.
            dblCureValuePollen = dblBaseCure1Raw + 4
            dblCureValueHealingBreeze = dblBaseCure4Raw - 210
            dblCureValueWildCarrot = dblBaseCure3Raw - 10
            dblCureValueMagicFruit = dblBaseCure5Raw - 200
            dblCureValueExuviation = dblBaseCure1Raw + 50
            dblCureValuePleniluneEmbrace = dblBaseCure5Raw - 90

            ' These five take cure potency (including Potency II) but pass 1 for weather and day,
            ' so weather and day leave them unchanged.
            dblCureValuePollen = ApplyWeatherDayBonus(dblCureValuePollen, dblRawCurePercentCurePotencyAreaMultiplier, 1)
            dblCureValueHealingBreeze = ApplyWeatherDayBonus(dblCureValueHealingBreeze, dblRawCurePercentCurePotencyAreaMultiplier, 1)
            dblCureValueWildCarrot = ApplyWeatherDayBonus(dblCureValueWildCarrot, dblRawCurePercentCurePotencyAreaMultiplier, 1)
            dblCureValueMagicFruit = ApplyWeatherDayBonus(dblCureValueMagicFruit, dblRawCurePercentCurePotencyAreaMultiplier, 1)
            dblCureValueExuviation = ApplyWeatherDayBonus(dblCureValueExuviation, dblRawCurePercentCurePotencyAreaMultiplier, 1)
            ' Plenilune Embrace alone also takes the weather/day multiplier.
            dblCureValuePleniluneEmbrace = ApplyWeatherDayBonus(dblCureValuePleniluneEmbrace, dblRawCurePercentCurePotencyAreaMultiplier, dblRawCurePotencyInputAreaMultiplier)

            ' Here the floors are applied after the bonuses, so a floored blue value is shown as
            ' the floor itself before Rapture and Divine Seal, unlike the white tiers.
            If dblCureValuePollen < 14 Then
                dblCureValuePollen = 14
            End If
            If dblCureValueHealingBreeze < 60 Then
                dblCureValueHealingBreeze = 60
            End If
            If dblCureValueWildCarrot < 120 Then
                dblCureValueWildCarrot = 120
            End If
            If dblCureValueMagicFruit < 250 Then
                dblCureValueMagicFruit = 250
            End If
            If dblCureValueExuviation < 60 Then
                dblCureValueExuviation = 60
            End If
            If dblCureValuePleniluneEmbrace < 350 Then
                dblCureValuePleniluneEmbrace = 350
            End If

            ' Same floor-then-multiply order as for the white tiers: Pollen 40 becomes 60, and 60
            ' again becomes 120 with Divine Seal too.
            If chkStatisticsMagicHealingRapture.Checked = True Then
                dblCureValuePollen = SafeFloor(dblCureValuePollen) * 1.5
                dblCureValueHealingBreeze = SafeFloor(dblCureValueHealingBreeze) * 1.5
                dblCureValueWildCarrot = SafeFloor(dblCureValueWildCarrot) * 1.5
                dblCureValueMagicFruit = SafeFloor(dblCureValueMagicFruit) * 1.5
                dblCureValueExuviation = SafeFloor(dblCureValueExuviation) * 1.5
                dblCureValuePleniluneEmbrace = SafeFloor(dblCureValuePleniluneEmbrace) * 1.5
            End If

            If chkStatisticsMagicHealingDivineSeal.Checked = True Then
                dblCureValuePollen = SafeFloor(dblCureValuePollen) * 2
                dblCureValueHealingBreeze = SafeFloor(dblCureValueHealingBreeze) * 2
                dblCureValueWildCarrot = SafeFloor(dblCureValueWildCarrot) * 2
                dblCureValueMagicFruit = SafeFloor(dblCureValueMagicFruit) * 2
                dblCureValueExuviation = SafeFloor(dblCureValueExuviation) * 2
                dblCureValuePleniluneEmbrace = SafeFloor(dblCureValuePleniluneEmbrace) * 2
            End If

            ' Divides by each spell's cost and truncates to hundredths: Pollen 40 / 8 = 5.00,
            ' Magic Fruit 546 / 72 = 7.583 shows 7.58.
            dblHPMPPollen = TruncateToHundreth(dblCureValuePollen / intMPCostPollen)
            dblHPMPHealingBreeze = TruncateToHundreth(dblCureValueHealingBreeze / intMPCostHealingBreeze)
            dblHPMPWildCarrot = TruncateToHundreth(dblCureValueWildCarrot / intMPCostWildCarrot)
            dblHPMPMagicFruit = TruncateToHundreth(dblCureValueMagicFruit / intMPCostMagicFruit)
            dblHPMPExuviation = TruncateToHundreth(dblCureValueExuviation / intMPCostExuviation)
            dblHPMPPleniluneEmbrace = TruncateToHundreth(dblCureValuePleniluneEmbrace / intMPCostPleniluneEmbrace)

            lblStatisticsMagicHealingPollen.Text = dblCureValuePollen.ToString()
            lblStatisticsMagicHealingHealingBreeze.Text = dblCureValueHealingBreeze.ToString()
            lblStatisticsMagicHealingWildCarrot.Text = dblCureValueWildCarrot.ToString()
            lblStatisticsMagicHealingMagicFruit.Text = dblCureValueMagicFruit.ToString()
            lblStatisticsMagicHealingExuviation.Text = dblCureValueExuviation.ToString()
            lblStatisticsMagicHealingPleniluneEmbrace.Text = dblCureValuePleniluneEmbrace.ToString()
            lblStatisticsMagicHealingPollenHPMP.Text = Format(dblHPMPPollen, "0.00")
            lblStatisticsMagicHealingHealingBreezeHPMP.Text = Format(dblHPMPHealingBreeze, "0.00")
            lblStatisticsMagicHealingWildCarrotHPMP.Text = Format(dblHPMPWildCarrot, "0.00")
            lblStatisticsMagicHealingMagicFruitHPMP.Text = Format(dblHPMPMagicFruit, "0.00")
            lblStatisticsMagicHealingExuviationHPMP.Text = Format(dblHPMPExuviation, "0.00")
            lblStatisticsMagicHealingPleniluneEmbraceHPMP.Text = Format(dblHPMPPleniluneEmbrace, "0.00")
        Else
            ' Waltz branch: only MND and VIT columns are read; the MND boxes carry the CHR Atma
            ' total here because DetermineCureAtma wrote it there.
            intMNDBase = CInt(Val(txtStatisticsMagicHealingMND.Text))
            intMNDGear = ReturnMindGear()
            intMNDAtma = CInt(Val(txtStatisticsMagicHealingMNDAtma.Text))
            intMNDFood = CInt(Val(txtStatisticsMagicHealingMNDFood.Text))
            intMNDOther = CInt(Val(txtStatisticsMagicHealingMNDOther.Text))

            intVITBase = CInt(Val(txtStatisticsMagicHealingVIT.Text))
            intVITGear = ReturnVitalityGear()
            intVITAtma = CInt(Val(txtStatisticsMagicHealingVITAtma.Text))
            intVITFood = CInt(Val(txtStatisticsMagicHealingVITFood.Text))
            intVITOther = CInt(Val(txtStatisticsMagicHealingVITOther.Text))

            intTotalMND = intMNDBase + intMNDGear + intMNDAtma + intMNDFood + intMNDOther
            intTotalVIT = intVITBase + intVITGear + intVITAtma + intVITFood + intVITOther
            ' The healing-skill parts are never read in this branch, so this total stays 0 and its
            ' label is not rewritten.
            intTotalHealingSkill = intHealingSkillBase + intHealingSkillGear + intHealingSkillAtma + intHealingSkillFood + intHealingSkillOther

            intPercentCurePotencyTotalActualCastRawCuration = ReturnCurePotencyTotal()

            ' Capped at 50 with Math.Min: raw potency 30 gives 1.30, raw 70 gives 1.50.
            dblRawCurePercentCurePotencyAreaMultiplier = 1 + Math.Min(intPercentCurePotencyTotalActualCastRawCuration, 50) / 100

#Region "Healing Magic"
            ' A DNC main doubles the factor for the first three tiers; tiers four and five use the
            ' same factor either way.
            If booIsDNCMain = True Then
                HealingFactorMND = 0.25
            Else
                HealingFactorMND = 0.125
            End If

            ' Each tier is (VIT + MND) times the tier's factor plus a fixed base: VIT 100 and MND
            ' 120 on DNC main give 220 * 0.25 + 60 = 115, and 220 * 0.125 + 60 = 87.5 otherwise.
            ByMndMab0 = ((intTotalVIT + intTotalMND) * (HealingFactorMND)) + 60

            If booIsDNCMain = True Then
                HealingFactorMND = 0.5
            Else
                HealingFactorMND = 0.25
            End If

            ' With the same stats the second tier is 220 * 0.5 + 130 = 240 on DNC main.
            ByMndMab1 = ((intTotalVIT + intTotalMND) * (HealingFactorMND)) + 130

            If booIsDNCMain = True Then
                HealingFactorMND = 0.75
            Else
                HealingFactorMND = 0.375
            End If

            ' The third tier is 220 * 0.75 + 270 = 435 on DNC main.
            ByMndMab2 = ((intTotalVIT + intTotalMND) * (HealingFactorMND)) + 270

            If booIsDNCMain = True Then
                HealingFactorMND = 1
            Else
                HealingFactorMND = 1
            End If

            ' The fourth tier is 220 * 1 + 450 = 670 for either main job.
            ByMndMab3 = ((intTotalVIT + intTotalMND) * (HealingFactorMND)) + 450

            If booIsDNCMain = True Then
                HealingFactorMND = 1.25
            Else
                HealingFactorMND = 1.25
            End If

            ' The fifth tier is 220 * 1.25 + 600 = 875 for either main job.
            ByMndMab4 = ((intTotalVIT + intTotalMND) * (HealingFactorMND)) + 600

            ' The tier is floored, then multiplied by potency and floored again: 87.5 at 1.30
            ' gives floor(87 * 1.3) = 113; weather, day, Rapture and Divine Seal are not applied
            ' in this branch.
            dblCure1 = SafeFloor(SafeFloor(ByMndMab0) * dblRawCurePercentCurePotencyAreaMultiplier)
            dblCure2 = SafeFloor(SafeFloor(ByMndMab1) * dblRawCurePercentCurePotencyAreaMultiplier)
            dblCure3 = SafeFloor(SafeFloor(ByMndMab2) * dblRawCurePercentCurePotencyAreaMultiplier)
            dblCure4 = SafeFloor(SafeFloor(ByMndMab3) * dblRawCurePercentCurePotencyAreaMultiplier)
            dblCure5 = SafeFloor(SafeFloor(ByMndMab4) * dblRawCurePercentCurePotencyAreaMultiplier)

            ' Waltz divisors run 20 to 80: a first tier of 113 shows 113 / 20 = 5.65.
            dblCure1HPMP = TruncateToHundreth(dblCure1 / intMultiplierCurePotencyRaw1)
            dblCure2HPMP = TruncateToHundreth(dblCure2 / intMultiplierCurePotencyRaw2)
            dblCure3HPMP = TruncateToHundreth(dblCure3 / intMultiplierCurePotencyRaw3)
            dblCure4HPMP = TruncateToHundreth(dblCure4 / intMultiplierCurePotencyRaw4)
            dblCure5HPMP = TruncateToHundreth(dblCure5 / intMultiplierCurePotencyRaw5)

            'Print Resulting Cures (1 - 5)
            lblStatisticsMagicHealingMNDTotal.Text = intTotalMND.ToString()
            ' The healing-skill total label is left as it was in this branch.
            lblStatisticsMagicHealingVITTotal.Text = intTotalVIT.ToString()

            ' Same capped display as the white/blue branch, with the raw value in parentheses past
            ' 50.
            If intPercentCurePotencyTotalActualCastRawCuration > 50 Then
                txtStatisticsMagicHealingCurePotencyTotal.Text = "50% (" & intPercentCurePotencyTotalActualCastRawCuration.ToString() & "%)"
            Else
                txtStatisticsMagicHealingCurePotencyTotal.Text = intPercentCurePotencyTotalActualCastRawCuration.ToString() & "%"
            End If
            txtStatisticsMagicHealingCurePotencyIITotal.Text = intPercentCurePotencyIITotalActualCastRawCuration.ToString() & "%"

            ' Only Cure I–V labels are written; the Cure VI labels keep what the white/blue branch
            ' last showed.
            lblStatisticsMagicHealingCure1.Text = dblCure1.ToString()
            lblStatisticsMagicHealingCure2.Text = dblCure2.ToString()
            lblStatisticsMagicHealingCure3.Text = dblCure3.ToString()
            lblStatisticsMagicHealingCure4.Text = dblCure4.ToString()
            lblStatisticsMagicHealingCure5.Text = dblCure5.ToString()
            lblStatisticsMagicHealingCure1HPMP.Text = Format(dblCure1HPMP, "0.00")
            lblStatisticsMagicHealingCure2HPMP.Text = Format(dblCure2HPMP, "0.00")
            lblStatisticsMagicHealingCure3HPMP.Text = Format(dblCure3HPMP, "0.00")
            lblStatisticsMagicHealingCure4HPMP.Text = Format(dblCure4HPMP, "0.00")
            lblStatisticsMagicHealingCure5HPMP.Text = Format(dblCure5HPMP, "0.00")
#End Region
        End If
    End Sub

    ''' <summary>
    ''' Applies cure potency, then the weather and day multiplier, flooring the value before each
    ''' step and the result after it: 100 at 1.5 potency on a light day (1.1) gives 150 * 1.1 = 165.
    ''' </summary>
    Private Function ApplyWeatherDayBonus(ByVal value As Double, ByVal potency As Double, ByVal weatherDay As Double) As Double
        ' With both multipliers 1 this reduces to flooring, which is how the cap checks get a
        ' plain base value.
        Return SafeFloor(SafeFloor(SafeFloor(value) * potency) * weatherDay)
    End Function

    ''' <summary>
    ''' The white-magic cure curve: each tier heals its HP floor plus one point for every rate
    ''' points of power above the tier's power floor, so Cure I at power 150 (floor 125, rate 15,
    ''' HP floor 40) heals 41 before the bonuses.
    ''' </summary>
    Private Function ReturnCureValueNew(ByVal power As Double, ByVal powerFloor As Double, ByVal rate As Double, ByVal hpFloor As Double, ByVal potency As Double, ByVal weatherDay As Double) As Double
        ' When power is below powerFloor the step count is negative, so the result can fall under
        ' hpFloor; CalculateCure lifts those results to each tier's floor afterwards.
        Return ApplyWeatherDayBonus(SafeFloor((power - powerFloor) / rate) + hpFloor, potency, weatherDay)
    End Function

    ''' <summary>
    ''' The blue-magic and older cure curve: power divided by rate plus a fixed offset, so blue Cure
    ''' I at power 80 (rate 4, offset 5) gives 25 before the bonuses.
    ''' </summary>
    Private Function ReturnCureValue(ByVal power As Double, ByVal rate As Double, ByVal offset As Double, ByVal potency As Double, ByVal weatherDay As Double) As Double
        ' The fractional sum is floored once before potency: 880 / 114 + 29.125 = 36.84 becomes
        ' 36, then 36 * potency is floored again.
        Return ApplyWeatherDayBonus(power / rate + offset, potency, weatherDay)
    End Function

    ''' <summary>
    ''' Adds up one healing column's sixteen slot boxes, a blank box counting as 0, and shows the
    ''' sum in the column's read-only gear box when one is given.
    ''' </summary>
    Private Function ReturnHealingEquipmentTotal(ByVal gearBox As TextBox, ByVal ParamArray equipmentBoxes() As TextBox) As Integer
        ' Val reads a blank or a lone "-" as 0, so half-typed boxes add nothing; with no boxes
        ' passed the sum is 0.
        Dim intTotal As Integer = equipmentBoxes.Sum(Function(equipmentBox) CInt(Val(equipmentBox.Text)))
        ' The potency columns pass Nothing, so only the three stat columns show a gear total box.
        If gearBox IsNot Nothing Then gearBox.Text = intTotal.ToString()
        Return intTotal
    End Function

    ''' <summary>
    ''' Sums the sixteen Mind slot boxes and shows the total in the MND gear box.
    ''' </summary>
    Private Function ReturnMindGear() As Integer
        Return ReturnHealingEquipmentTotal(txtStatisticsMagicHealingMNDPlus, _
            txtStatisticsMagicHealingMindMain, txtStatisticsMagicHealingMindSub, txtStatisticsMagicHealingMindRange, txtStatisticsMagicHealingMindAmmo, _
            txtStatisticsMagicHealingMindHead, txtStatisticsMagicHealingMindNeck, txtStatisticsMagicHealingMindEar1, txtStatisticsMagicHealingMindEar2, _
            txtStatisticsMagicHealingMindBody, txtStatisticsMagicHealingMindHands, txtStatisticsMagicHealingMindRing1, txtStatisticsMagicHealingMindRing2, _
            txtStatisticsMagicHealingMindBack, txtStatisticsMagicHealingMindWaist, txtStatisticsMagicHealingMindLegs, txtStatisticsMagicHealingMindFeet)
    End Function

    ''' <summary>
    ''' Sums the sixteen Vitality slot boxes and shows the total in the VIT gear box.
    ''' </summary>
    Private Function ReturnVitalityGear() As Integer
        Return ReturnHealingEquipmentTotal(txtStatisticsMagicHealingVITPlus, _
            txtStatisticsMagicHealingVitalityMain, txtStatisticsMagicHealingVitalitySub, txtStatisticsMagicHealingVitalityRange, txtStatisticsMagicHealingVitalityAmmo, _
            txtStatisticsMagicHealingVitalityHead, txtStatisticsMagicHealingVitalityNeck, txtStatisticsMagicHealingVitalityEar1, txtStatisticsMagicHealingVitalityEar2, _
            txtStatisticsMagicHealingVitalityBody, txtStatisticsMagicHealingVitalityHands, txtStatisticsMagicHealingVitalityRing1, txtStatisticsMagicHealingVitalityRing2, _
            txtStatisticsMagicHealingVitalityBack, txtStatisticsMagicHealingVitalityWaist, txtStatisticsMagicHealingVitalityLegs, txtStatisticsMagicHealingVitalityFeet)
    End Function

    ''' <summary>
    ''' Sums the sixteen healing-skill slot boxes and shows the total in the healing-skill gear box.
    ''' </summary>
    Private Function ReturnHealingSkillGear() As Integer
        Return ReturnHealingEquipmentTotal(txtStatisticsMagicHealingHealingSkillPlus, _
            txtStatisticsMagicHealingHealingSkillMain, txtStatisticsMagicHealingHealingSkillSub, txtStatisticsMagicHealingHealingSkillRange, txtStatisticsMagicHealingHealingSkillAmmo, _
            txtStatisticsMagicHealingHealingSkillHead, txtStatisticsMagicHealingHealingSkillNeck, txtStatisticsMagicHealingHealingSkillEar1, txtStatisticsMagicHealingHealingSkillEar2, _
            txtStatisticsMagicHealingHealingSkillBody, txtStatisticsMagicHealingHealingSkillHands, txtStatisticsMagicHealingHealingSkillRing1, txtStatisticsMagicHealingHealingSkillRing2, _
            txtStatisticsMagicHealingHealingSkillBack, txtStatisticsMagicHealingHealingSkillWaist, txtStatisticsMagicHealingHealingSkillLegs, txtStatisticsMagicHealingHealingSkillFeet)
    End Function

    ''' <summary>
    ''' Cure potency in percent from the slot boxes plus the Atma that DetermineCureAtma last
    ''' found; CalculateCure applies the cap of 50.
    ''' </summary>
    Private Function ReturnCurePotencyTotal() As Integer
        ' The Atma part is only as fresh as the last DetermineCureAtma call, which CalculateCure
        ' makes before calling this.
        Return intCureAtmaPotency + ReturnHealingEquipmentTotal(Nothing, _
            txtStatisticsMagicHealingCurePotencyMain, txtStatisticsMagicHealingCurePotencySub, txtStatisticsMagicHealingCurePotencyRange, txtStatisticsMagicHealingCurePotencyAmmo, _
            txtStatisticsMagicHealingCurePotencyHead, txtStatisticsMagicHealingCurePotencyNeck, txtStatisticsMagicHealingCurePotencyEar1, txtStatisticsMagicHealingCurePotencyEar2, _
            txtStatisticsMagicHealingCurePotencyBody, txtStatisticsMagicHealingCurePotencyHands, txtStatisticsMagicHealingCurePotencyRing1, txtStatisticsMagicHealingCurePotencyRing2, _
            txtStatisticsMagicHealingCurePotencyBack, txtStatisticsMagicHealingCurePotencyWaist, txtStatisticsMagicHealingCurePotencyLegs, txtStatisticsMagicHealingCurePotencyFeet)
    End Function

    ''' <summary>
    ''' Potency II has no Atma part and no gear total box; CalculateCure adds it after capping
    ''' Potency I.
    ''' </summary>
    Private Function ReturnCurePotencyIITotal() As Integer
        Return ReturnHealingEquipmentTotal(Nothing, _
            txtStatisticsMagicHealingCurePotencyIIMain, txtStatisticsMagicHealingCurePotencyIISub, txtStatisticsMagicHealingCurePotencyIIRange, txtStatisticsMagicHealingCurePotencyIIAmmo, _
            txtStatisticsMagicHealingCurePotencyIIHead, txtStatisticsMagicHealingCurePotencyIINeck, txtStatisticsMagicHealingCurePotencyIIEar1, txtStatisticsMagicHealingCurePotencyIIEar2, _
            txtStatisticsMagicHealingCurePotencyIIBody, txtStatisticsMagicHealingCurePotencyIIHands, txtStatisticsMagicHealingCurePotencyIIRing1, txtStatisticsMagicHealingCurePotencyIIRing2, _
            txtStatisticsMagicHealingCurePotencyIIBack, txtStatisticsMagicHealingCurePotencyIIWaist, txtStatisticsMagicHealingCurePotencyIILegs, txtStatisticsMagicHealingCurePotencyIIFeet)
    End Function

    ''' <summary>
    ''' What each Atma in the healing tab's three lists gives: cure potency in percent, or points of
    ''' the stat named by the "----" heading it stands under. The amounts are not in the program's
    ''' files; README says where they came from.
    ''' </summary>
    Private Shared ReadOnly CureAtmaValues As New Dictionary(Of String, Integer) From {
        {"Harmony", 10}, {"Rescuer", 10},
        {"Allure", 20}, {"Desert Worm", 30}, {"Einherjar", 20}, {"Endless Nightmare", 30}, {"Fallen One", 30},
        {"Glutinous Ooze", 30}, {"Illusions", 20}, {"Lake Lurker", 30}, {"Undying", 30},
        {"Adamantine", 30}, {"Beast King", 20}, {"Cradle", 20}, {"Echoes", 30}, {"Illuminator", 30},
        {"Mounted Champion", 30}, {"Purgatory", 30}, {"Shattering Star", 20}, {"Stormbreath", 30}, {"Strangling Wind", 30},
        {"Despot", 20}, {"Thrashing Tendrils", 30}, {"Untouched", 30}, {"Undying Loyalty", 30}}

    ''' <summary>
    ''' Cure potency from the chosen Atma, set by DetermineCureAtma.
    ''' </summary>
    Private intCureAtmaPotency As Integer

    ''' <summary>
    ''' Totals the three chosen Atma by the heading each stands under and writes MND (CHR for Waltz,
    ''' which heals from VIT and CHR) and VIT into the read-only Atma boxes; cure potency goes to
    ''' ReturnCurePotencyTotal. "None", a heading or no choice adds nothing.
    ''' </summary>
    Private Sub DetermineCureAtma()
        ' One running total per heading text; the heading strings must match the list items
        ' exactly, including the four dashes, for the walk below to stop.
        Dim atmaTotals As New Dictionary(Of String, Integer) From {{"----Cure Potency", 0}, {"----MND", 0}, {"----VIT", 0}, {"----CHR", 0}}
        For Each atmaList As ComboBox In New ComboBox() {cmbStatisticsMagicHealingAtmaOne, cmbStatisticsMagicHealingAtmaTwo, cmbStatisticsMagicHealingAtmaThree}
            ' Looks the choice up by its shown text, so "None", a heading or an empty selection
            ' matches nothing and is skipped before SelectedIndex is used.
            If CureAtmaValues.ContainsKey(atmaList.Text) Then
                Dim headingIndex As Integer = atmaList.SelectedIndex
                ' Walks up from the chosen row to the nearest heading row: a name two rows below
                ' "----VIT" steps the index down twice and its amount goes to VIT. Each name in a
                ' list must sit below one of the four headings for this walk to stop.
                Do Until atmaTotals.ContainsKey(atmaList.Items(headingIndex).ToString())
                    headingIndex -= 1
                Loop
                ' The same Atma picked in two lists is counted twice.
                atmaTotals(atmaList.Items(headingIndex).ToString()) += CureAtmaValues(atmaList.Text)
            End If
        Next

        ' Stored for ReturnCurePotencyTotal instead of a text box, because cure potency has no
        ' Atma box on the tab.
        intCureAtmaPotency = atmaTotals("----Cure Potency")
        ' White/blue reads MND, so the MND heading's total fills the box; otherwise the CHR total
        ' goes in the same box, since the Waltz branch reads its second stat from the MND column,
        ' and MND Atma is not counted there.
        If radStatisticsMagicHealingMagicTypeWhiteBlue.Checked Then
            txtStatisticsMagicHealingMNDAtma.Text = atmaTotals("----MND").ToString()
        Else
            txtStatisticsMagicHealingMNDAtma.Text = atmaTotals("----CHR").ToString()
        End If
        ' VIT Atma goes to the VIT box in both modes.
        txtStatisticsMagicHealingVITAtma.Text = atmaTotals("----VIT").ToString()
    End Sub
#End Region
#End Region
#End Region

#Region "Healing Handlers"
    ''' <summary>
    ''' Gear, food and other bonuses take digits and backspace, and a minus only as the first
    ''' character of an empty box, since gear and food can lower a stat.
    ''' </summary>
    Private Sub HealingEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtStatisticsMagicHealingMindMain.KeyPress, txtStatisticsMagicHealingMindSub.KeyPress, txtStatisticsMagicHealingMindRange.KeyPress, txtStatisticsMagicHealingMindAmmo.KeyPress, _
    txtStatisticsMagicHealingMindHead.KeyPress, txtStatisticsMagicHealingMindNeck.KeyPress, txtStatisticsMagicHealingMindEar1.KeyPress, txtStatisticsMagicHealingMindEar2.KeyPress, _
    txtStatisticsMagicHealingMindBody.KeyPress, txtStatisticsMagicHealingMindHands.KeyPress, txtStatisticsMagicHealingMindRing1.KeyPress, txtStatisticsMagicHealingMindRing2.KeyPress, _
    txtStatisticsMagicHealingMindBack.KeyPress, txtStatisticsMagicHealingMindWaist.KeyPress, txtStatisticsMagicHealingMindLegs.KeyPress, txtStatisticsMagicHealingMindFeet.KeyPress, _
    txtStatisticsMagicHealingVitalityMain.KeyPress, txtStatisticsMagicHealingVitalitySub.KeyPress, txtStatisticsMagicHealingVitalityRange.KeyPress, txtStatisticsMagicHealingVitalityAmmo.KeyPress, _
    txtStatisticsMagicHealingVitalityHead.KeyPress, txtStatisticsMagicHealingVitalityNeck.KeyPress, txtStatisticsMagicHealingVitalityEar1.KeyPress, txtStatisticsMagicHealingVitalityEar2.KeyPress, _
    txtStatisticsMagicHealingVitalityBody.KeyPress, txtStatisticsMagicHealingVitalityHands.KeyPress, txtStatisticsMagicHealingVitalityRing1.KeyPress, txtStatisticsMagicHealingVitalityRing2.KeyPress, _
    txtStatisticsMagicHealingVitalityBack.KeyPress, txtStatisticsMagicHealingVitalityWaist.KeyPress, txtStatisticsMagicHealingVitalityLegs.KeyPress, txtStatisticsMagicHealingVitalityFeet.KeyPress, _
    txtStatisticsMagicHealingHealingSkillMain.KeyPress, txtStatisticsMagicHealingHealingSkillSub.KeyPress, txtStatisticsMagicHealingHealingSkillRange.KeyPress, txtStatisticsMagicHealingHealingSkillAmmo.KeyPress, _
    txtStatisticsMagicHealingHealingSkillHead.KeyPress, txtStatisticsMagicHealingHealingSkillNeck.KeyPress, txtStatisticsMagicHealingHealingSkillEar1.KeyPress, txtStatisticsMagicHealingHealingSkillEar2.KeyPress, _
    txtStatisticsMagicHealingHealingSkillBody.KeyPress, txtStatisticsMagicHealingHealingSkillHands.KeyPress, txtStatisticsMagicHealingHealingSkillRing1.KeyPress, txtStatisticsMagicHealingHealingSkillRing2.KeyPress, _
    txtStatisticsMagicHealingHealingSkillBack.KeyPress, txtStatisticsMagicHealingHealingSkillWaist.KeyPress, txtStatisticsMagicHealingHealingSkillLegs.KeyPress, txtStatisticsMagicHealingHealingSkillFeet.KeyPress, _
    txtStatisticsMagicHealingCurePotencyMain.KeyPress, txtStatisticsMagicHealingCurePotencySub.KeyPress, txtStatisticsMagicHealingCurePotencyRange.KeyPress, txtStatisticsMagicHealingCurePotencyAmmo.KeyPress, _
    txtStatisticsMagicHealingCurePotencyHead.KeyPress, txtStatisticsMagicHealingCurePotencyNeck.KeyPress, txtStatisticsMagicHealingCurePotencyEar1.KeyPress, txtStatisticsMagicHealingCurePotencyEar2.KeyPress, _
    txtStatisticsMagicHealingCurePotencyBody.KeyPress, txtStatisticsMagicHealingCurePotencyHands.KeyPress, txtStatisticsMagicHealingCurePotencyRing1.KeyPress, txtStatisticsMagicHealingCurePotencyRing2.KeyPress, _
    txtStatisticsMagicHealingCurePotencyBack.KeyPress, txtStatisticsMagicHealingCurePotencyWaist.KeyPress, txtStatisticsMagicHealingCurePotencyLegs.KeyPress, txtStatisticsMagicHealingCurePotencyFeet.KeyPress, _
    txtStatisticsMagicHealingCurePotencyIIMain.KeyPress, txtStatisticsMagicHealingCurePotencyIISub.KeyPress, txtStatisticsMagicHealingCurePotencyIIRange.KeyPress, txtStatisticsMagicHealingCurePotencyIIAmmo.KeyPress, _
    txtStatisticsMagicHealingCurePotencyIIHead.KeyPress, txtStatisticsMagicHealingCurePotencyIINeck.KeyPress, txtStatisticsMagicHealingCurePotencyIIEar1.KeyPress, txtStatisticsMagicHealingCurePotencyIIEar2.KeyPress, _
    txtStatisticsMagicHealingCurePotencyIIBody.KeyPress, txtStatisticsMagicHealingCurePotencyIIHands.KeyPress, txtStatisticsMagicHealingCurePotencyIIRing1.KeyPress, txtStatisticsMagicHealingCurePotencyIIRing2.KeyPress, _
    txtStatisticsMagicHealingCurePotencyIIBack.KeyPress, txtStatisticsMagicHealingCurePotencyIIWaist.KeyPress, txtStatisticsMagicHealingCurePotencyIILegs.KeyPress, txtStatisticsMagicHealingCurePotencyIIFeet.KeyPress, _
    txtStatisticsMagicHealingMNDFood.KeyPress, txtStatisticsMagicHealingMNDOther.KeyPress, txtStatisticsMagicHealingVITFood.KeyPress, txtStatisticsMagicHealingVITOther.KeyPress, _
    txtStatisticsMagicHealingHealingSkillFood.KeyPress, txtStatisticsMagicHealingHealingSkillOther.KeyPress
        ' VB's And does not short-circuit, so the cast to TextBox runs on every key; the sender is
        ' one of the boxes listed in Handles. Setting Handled drops the key before it reaches the
        ' box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack And Not (e.KeyChar = "-" And CType(sender, TextBox).Text = "") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Base stat and base skill boxes take digits and backspace only, with no minus, so a typed
    ''' base value cannot be negative.
    ''' </summary>
    Private Sub HealingStat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtStatisticsMagicHealingMND.KeyPress, txtStatisticsMagicHealingVIT.KeyPress, txtStatisticsMagicHealingHealingSkill.KeyPress
        ' IsNumeric on the pressed character lets digits through; backspace is allowed so entries
        ' can be corrected.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Every typed box on the tab, base stats included, recalculates the whole tab on each change;
    ''' the read-only gear and Atma boxes are not in this list, so CalculateCure writing them does
    ''' not call it again.
    ''' </summary>
    Private Sub HealingInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtStatisticsMagicHealingMindMain.TextChanged, txtStatisticsMagicHealingMindSub.TextChanged, txtStatisticsMagicHealingMindRange.TextChanged, txtStatisticsMagicHealingMindAmmo.TextChanged, _
    txtStatisticsMagicHealingMindHead.TextChanged, txtStatisticsMagicHealingMindNeck.TextChanged, txtStatisticsMagicHealingMindEar1.TextChanged, txtStatisticsMagicHealingMindEar2.TextChanged, _
    txtStatisticsMagicHealingMindBody.TextChanged, txtStatisticsMagicHealingMindHands.TextChanged, txtStatisticsMagicHealingMindRing1.TextChanged, txtStatisticsMagicHealingMindRing2.TextChanged, _
    txtStatisticsMagicHealingMindBack.TextChanged, txtStatisticsMagicHealingMindWaist.TextChanged, txtStatisticsMagicHealingMindLegs.TextChanged, txtStatisticsMagicHealingMindFeet.TextChanged, _
    txtStatisticsMagicHealingVitalityMain.TextChanged, txtStatisticsMagicHealingVitalitySub.TextChanged, txtStatisticsMagicHealingVitalityRange.TextChanged, txtStatisticsMagicHealingVitalityAmmo.TextChanged, _
    txtStatisticsMagicHealingVitalityHead.TextChanged, txtStatisticsMagicHealingVitalityNeck.TextChanged, txtStatisticsMagicHealingVitalityEar1.TextChanged, txtStatisticsMagicHealingVitalityEar2.TextChanged, _
    txtStatisticsMagicHealingVitalityBody.TextChanged, txtStatisticsMagicHealingVitalityHands.TextChanged, txtStatisticsMagicHealingVitalityRing1.TextChanged, txtStatisticsMagicHealingVitalityRing2.TextChanged, _
    txtStatisticsMagicHealingVitalityBack.TextChanged, txtStatisticsMagicHealingVitalityWaist.TextChanged, txtStatisticsMagicHealingVitalityLegs.TextChanged, txtStatisticsMagicHealingVitalityFeet.TextChanged, _
    txtStatisticsMagicHealingHealingSkillMain.TextChanged, txtStatisticsMagicHealingHealingSkillSub.TextChanged, txtStatisticsMagicHealingHealingSkillRange.TextChanged, txtStatisticsMagicHealingHealingSkillAmmo.TextChanged, _
    txtStatisticsMagicHealingHealingSkillHead.TextChanged, txtStatisticsMagicHealingHealingSkillNeck.TextChanged, txtStatisticsMagicHealingHealingSkillEar1.TextChanged, txtStatisticsMagicHealingHealingSkillEar2.TextChanged, _
    txtStatisticsMagicHealingHealingSkillBody.TextChanged, txtStatisticsMagicHealingHealingSkillHands.TextChanged, txtStatisticsMagicHealingHealingSkillRing1.TextChanged, txtStatisticsMagicHealingHealingSkillRing2.TextChanged, _
    txtStatisticsMagicHealingHealingSkillBack.TextChanged, txtStatisticsMagicHealingHealingSkillWaist.TextChanged, txtStatisticsMagicHealingHealingSkillLegs.TextChanged, txtStatisticsMagicHealingHealingSkillFeet.TextChanged, _
    txtStatisticsMagicHealingCurePotencyMain.TextChanged, txtStatisticsMagicHealingCurePotencySub.TextChanged, txtStatisticsMagicHealingCurePotencyRange.TextChanged, txtStatisticsMagicHealingCurePotencyAmmo.TextChanged, _
    txtStatisticsMagicHealingCurePotencyHead.TextChanged, txtStatisticsMagicHealingCurePotencyNeck.TextChanged, txtStatisticsMagicHealingCurePotencyEar1.TextChanged, txtStatisticsMagicHealingCurePotencyEar2.TextChanged, _
    txtStatisticsMagicHealingCurePotencyBody.TextChanged, txtStatisticsMagicHealingCurePotencyHands.TextChanged, txtStatisticsMagicHealingCurePotencyRing1.TextChanged, txtStatisticsMagicHealingCurePotencyRing2.TextChanged, _
    txtStatisticsMagicHealingCurePotencyBack.TextChanged, txtStatisticsMagicHealingCurePotencyWaist.TextChanged, txtStatisticsMagicHealingCurePotencyLegs.TextChanged, txtStatisticsMagicHealingCurePotencyFeet.TextChanged, _
    txtStatisticsMagicHealingCurePotencyIIMain.TextChanged, txtStatisticsMagicHealingCurePotencyIISub.TextChanged, txtStatisticsMagicHealingCurePotencyIIRange.TextChanged, txtStatisticsMagicHealingCurePotencyIIAmmo.TextChanged, _
    txtStatisticsMagicHealingCurePotencyIIHead.TextChanged, txtStatisticsMagicHealingCurePotencyIINeck.TextChanged, txtStatisticsMagicHealingCurePotencyIIEar1.TextChanged, txtStatisticsMagicHealingCurePotencyIIEar2.TextChanged, _
    txtStatisticsMagicHealingCurePotencyIIBody.TextChanged, txtStatisticsMagicHealingCurePotencyIIHands.TextChanged, txtStatisticsMagicHealingCurePotencyIIRing1.TextChanged, txtStatisticsMagicHealingCurePotencyIIRing2.TextChanged, _
    txtStatisticsMagicHealingCurePotencyIIBack.TextChanged, txtStatisticsMagicHealingCurePotencyIIWaist.TextChanged, txtStatisticsMagicHealingCurePotencyIILegs.TextChanged, txtStatisticsMagicHealingCurePotencyIIFeet.TextChanged, _
    txtStatisticsMagicHealingMNDFood.TextChanged, txtStatisticsMagicHealingMNDOther.TextChanged, txtStatisticsMagicHealingVITFood.TextChanged, txtStatisticsMagicHealingVITOther.TextChanged, _
    txtStatisticsMagicHealingHealingSkillFood.TextChanged, txtStatisticsMagicHealingHealingSkillOther.TextChanged, txtStatisticsMagicHealingMND.TextChanged, txtStatisticsMagicHealingVIT.TextChanged, _
    txtStatisticsMagicHealingHealingSkill.TextChanged
        ' Recalculates the whole tab on each keystroke.
        CalculateCure()
    End Sub

    ''' <summary>
    ''' Options and Atma lists recalculate on change; switching a radio raises CheckedChanged on
    ''' both the old and the new button, so CalculateCure runs twice per switch and the second run
    ''' sees the final state.
    ''' </summary>
    Private Sub HealingOption_Changed(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles chkStatisticsMagicHealingDivineSeal.CheckedChanged, chkStatisticsMagicHealingRapture.CheckedChanged, _
    radStatisticsMagicHealingDayDark.CheckedChanged, radStatisticsMagicHealingDayLight.CheckedChanged, radStatisticsMagicHealingDayOther.CheckedChanged, _
    radStatisticsMagicHealingMagicTypeWhiteBlue.CheckedChanged, radStatisticsMagicHealingMagicTypeWaltz.CheckedChanged, _
    cmbStatisticsMagicHealingWeatherDark.SelectedIndexChanged, cmbStatisticsMagicHealingWeatherLight.SelectedIndexChanged, _
    cmbStatisticsMagicHealingAtmaOne.SelectedIndexChanged, cmbStatisticsMagicHealingAtmaTwo.SelectedIndexChanged, cmbStatisticsMagicHealingAtmaThree.SelectedIndexChanged
        ' Recalculates the whole tab with the new option.
        CalculateCure()
    End Sub

    ''' <summary>
    ''' As with the En-spell weather, only the checked weather's strength list is enabled; it
    ''' starts at index 0, and the other list is cleared.
    ''' </summary>
    Private Sub radStatisticsMagicHealingWeather_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles radStatisticsMagicHealingWeatherDark.CheckedChanged, radStatisticsMagicHealingWeatherLight.CheckedChanged, radStatisticsMagicHealingWeatherOther.CheckedChanged
        ' Pairs each weather radio with its strength list; the third weather radio has no list, so
        ' checking it disables both.
        For Each weatherChoice As KeyValuePair(Of RadioButton, ComboBox) In New Dictionary(Of RadioButton, ComboBox) From {
            {radStatisticsMagicHealingWeatherLight, cmbStatisticsMagicHealingWeatherLight}, {radStatisticsMagicHealingWeatherDark, cmbStatisticsMagicHealingWeatherDark}}
            If weatherChoice.Key.Checked Then
                ' A fresh choice starts at index 0, which CalculateCure reads as the weaker step
                ' (0.10 either way); setting the index also raises SelectedIndexChanged and a
                ' recalculation of its own.
                If weatherChoice.Value.SelectedIndex = -1 Then weatherChoice.Value.SelectedIndex = 0
                weatherChoice.Value.Enabled = True
            Else
                ' Clearing the unused list keeps a stale strength from showing; CalculateCure only
                ' reads a list when its radio is checked.
                weatherChoice.Value.SelectedIndex = -1
                weatherChoice.Value.Enabled = False
            End If
        Next
        ' Recalculates after both lists are settled, so the result reflects the new weather even
        ' if no index changed.
        CalculateCure()
    End Sub

    ''' <summary>
    ''' Empties every box the user types into on the Healing tab, puts the Atma, weather, day,
    ''' job ability and magic type choices back as the screen starts, and recalculates.
    ''' </summary>
    Friend Sub ClearHealing()
        ' Gathers text boxes placed directly on the tab and one level down inside its group boxes;
        ' boxes nested deeper are not reached.
        Dim healingBoxes As New List(Of TextBox)(tabMagicHealing.Controls.OfType(Of TextBox)())
        For Each healingGroup As GroupBox In tabMagicHealing.Controls.OfType(Of GroupBox)()
            healingBoxes.AddRange(healingGroup.Controls.OfType(Of TextBox)())
        Next
        For Each healingBox As TextBox In healingBoxes
            ' Read-only boxes are skipped because CalculateCure rewrites them; each cleared box
            ' that is wired to TextChanged recalculates as it empties.
            If Not healingBox.ReadOnly Then healingBox.Text = ""
        Next
        ' Index -1 leaves each Atma list with no choice, which DetermineCureAtma counts as
        ' nothing.
        cmbStatisticsMagicHealingAtmaOne.SelectedIndex = -1
        cmbStatisticsMagicHealingAtmaTwo.SelectedIndex = -1
        cmbStatisticsMagicHealingAtmaThree.SelectedIndex = -1
        ' Checking the third weather radio fires the weather handler, which disables and clears
        ' both strength lists.
        radStatisticsMagicHealingWeatherOther.Checked = True
        radStatisticsMagicHealingDayOther.Checked = True
        chkStatisticsMagicHealingRapture.Checked = False
        chkStatisticsMagicHealingDivineSeal.Checked = False
        ' White/blue is the starting magic type.
        radStatisticsMagicHealingMagicTypeWhiteBlue.Checked = True
        ' One last recalculation so the labels reflect every reset option together.
        CalculateCure()
    End Sub
#End Region

#Region "Blue Magic Checklist"
    ''' <summary>
    ''' ItemCheck comes before the item changes, so the count takes e.CurrentValue out and
    ''' e.NewValue in.
    ''' </summary>
    Private Sub clbBlueMagicSpells_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbBlueMagicSpells.ItemCheck
        ' Counts the checked items before this change; with 10 checked, unchecking one gives 10 -
        ' 1 + 0 = 9, and checking a new one gives 10 + 1 = 11.
        Dim intLearned As Integer = clbBlueMagicSpells.CheckedItems.Count
        If e.CurrentValue = CheckState.Checked Then intLearned -= 1
        If e.NewValue = CheckState.Checked Then intLearned += 1

        ' The bar takes the count directly, so its upper limit has to be at least the number of
        ' items.
        mpbBlueMagicChecklist.Value = intLearned
        lblBlueMagicChecklistTotal.Text = intLearned.ToString() & "/" & clbBlueMagicSpells.Items.Count.ToString()
        ' The percentage is floored, not rounded: 9 of 200 is 4.5 and shows "4%".
        lblBlueMagicChecklistPercent.Text = Math.Floor(intLearned / clbBlueMagicSpells.Items.Count * 100).ToString() & "%"
    End Sub

    ''' <summary>
    ''' Unchecks every spell; ItemCheck brings the bar, total and percent along.
    ''' </summary>
    Friend Sub ClearBlueMagicChecklist()
        ' Each SetItemChecked goes through ItemCheck, so the bar and labels follow the items as
        ' they are unchecked.
        For intSpell As Integer = 0 To clbBlueMagicSpells.Items.Count - 1
            clbBlueMagicSpells.SetItemChecked(intSpell, False)
        Next
    End Sub
#End Region
End Class
