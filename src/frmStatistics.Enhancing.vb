Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'This sub determines our total stoneskin effect. It is run whenever the user changes
    'the enhancing skill textbox, the mind skill textbox, the mind skill plus textbox,
    'or any of the gear checkboxes. This sub does not calculate the base stoneskin damage
    'from the enhancing skill/mind skill tables. It simply calls a separate function
    'that does so and returns a value for it.

    Private Sub DetermineStoneskin()
        'First let's define all of our variables. We need our total skill from the enhancing
        'textbox, our total mind including gear, the total gear boost, the stoneskin maximum
        'and of course our total stoneskin level.

        Dim enhancingSkill As Integer
        Dim mindSkill As Integer
        Dim totalGearBoost As Integer
        Dim stoneskinMaximum As Integer
        Dim totalStoneskin As Integer

        'Lets set our stoneskin maximum. Without gear it is 350

        stoneskinMaximum = 350

        'The gear boost is the sum of the boosts of every gear checkbox that is enabled.

        totalGearBoost = 0

        'We should grab our enhancing and mind skill values. We need to redefine these as
        'integers because of the way the program is setup. Thus we use Val(textbox.text)

        enhancingSkill = CInt(Val(txtEnhancingSkill.Text))
        ' Val reads an empty box as 0 and stops at the first character it cannot parse. Blank
        ' boxes therefore count as zero and still pass the test below.
        mindSkill = CInt(Val(txtMindSkill.Text) + Val(txtMindSkillPlus.Text))

        'Now to calculate our total stoneskin, but only if our enhancingSkill and mindSkill
        'levels are set.

        If enhancingSkill > -1 And mindSkill > -1 Then
            'We already have a function that calculates our base stoneskin for us.
            'We just need it as a variable. We call that variable here.

            Dim skillAt150 As Integer

            'First lets set our skillAt150 variable

            skillAt150 = CalculateStoneskin(enhancingSkill, mindSkill).ToString()

            'Now, lets go ahead and start adding up our gear numbers to our total GEAR BOOST.
            'Whatever damage we receive will be added at the end.

            If chkEnhancingStoneGorget.Checked = True Then
                ' Each gear piece adds the same amount to the boost and to the maximum, so the
                ' maximum is always 350 plus the checked gear. Stone Gorget, Stone Mufflers,
                ' Shedir Seraweels, Siegel Sash and Earthcry Earring together give 350 + 125 =
                ' 475.
                totalGearBoost = totalGearBoost + 30
                stoneskinMaximum = stoneskinMaximum + 30
            End If

            ' The gorget handlers keep at most one of the two gorgets checked, so only one 30 from
            ' this slot is counted.
            If chkEnhancingNodensGorget.Checked = True Then
                totalGearBoost = totalGearBoost + 30
                stoneskinMaximum = stoneskinMaximum + 30
            End If

            If chkEnhancingStoneMufflers.Checked = True Then
                totalGearBoost = totalGearBoost + 30
                stoneskinMaximum = stoneskinMaximum + 30
            End If

            If chkEnhancingHavenHose.Checked = True Then
                totalGearBoost = totalGearBoost + 20
                stoneskinMaximum = stoneskinMaximum + 20
            End If

            If chkEnhancingShedirSeraweels.Checked = True Then
                totalGearBoost = totalGearBoost + 35
                stoneskinMaximum = stoneskinMaximum + 35
            End If

            If chkEnhancingSiegelSash.Checked = True Then
                totalGearBoost = totalGearBoost + 20
                stoneskinMaximum = stoneskinMaximum + 20
            End If

            If chkEnhancingEarthcryEarring.Checked = True Then
                totalGearBoost = totalGearBoost + 10
                stoneskinMaximum = stoneskinMaximum + 10
            End If

            'So now we have our total gear boost and more importantly, our total amount of stoneskin.
            'We simply need to add the gear boost to our total amount of stoneskin and have that be our
            'final, total value.

            totalStoneskin = skillAt150 + totalGearBoost

            'Lets output our eventual totalStoneskin value to the lblStoneskinDamage label on the form.

            Me.lblStoneskinDamage.Text = totalStoneskin.ToString

            Me.grpStoneskinDisplay.Text = "Stoneskin (Maximum: " & stoneskinMaximum.ToString & ")"

            'Now lets determine our MIND and ENHANCING skill cap. We only calculate these while
            'our base stoneskin from CalculateStoneskin(skill, mind) is below "350". If below,
            'we'll go ahead and calculate our optimum Mind and Enhancing values, else, we show "--"

            If skillAt150 < 350 Then
                ' Cap hints are shown only while the base is under 350. At or above it both labels
                ' show "--".
                Me.lblStoneskinInformationEnhancing.Text = CalculateEnhancingCap(mindSkill).ToString
                Me.lblStoneskinInformationMind.Text = CalculateMindCap(enhancingSkill).ToString
            Else
                Me.lblStoneskinInformationEnhancing.Text = "--"
                Me.lblStoneskinInformationMind.Text = "--"
            End If
        Else

            'If we don't have an enhancing/mind skill entered we simply reset to our maximum values.

            Me.lblStoneskinInformationEnhancing.Text = "540"
            Me.lblStoneskinInformationMind.Text = "180"

        End If

    End Sub

    'This Function does not care what our gear total stoneskin boost is. It simply takes our
    'total enhancing skill and our total mind value (these should be taken from the mind
    'textboxes which already are sums) and calculates our base stoneskin from them.

    Private Function CalculateStoneskin(ByVal enhancingSkill As Integer, ByVal mindSkill As Integer) As Integer

        'Lets figure out our enhancing ranks.

        Dim skillAt150 As Integer
        Dim enhancingRanks As Integer

        ' The tier is chosen from skill/3 + mind + 20, but the formula inside each tier uses
        ' skill/3 + mind without the 20. The / is floating division and CInt rounds the sum to a
        ' whole number. Skill 300 with mind 100 gives 220 ranks, the top tier.
        enhancingRanks = CInt(enhancingSkill / 3 + mindSkill + 20)

        'First the case where we're below 100

        If enhancingRanks < 100 Then
            ' Low tier, ranks below 100, is the sum itself. Skill 150 with mind 29 gives 79.
            skillAt150 = CInt(enhancingSkill / 3 + mindSkill)

            'If enhancingRanks >= 100 and <= 150 we're between 100-150.
        ElseIf enhancingRanks >= 100 AndAlso enhancingRanks <= 150 Then
            ' Middle tier covers ranks 100 to 150 inclusive. Skill 150 with mind 30 gives 100
            ' ranks and 80 * 2 - 60 = 100.
            skillAt150 = CInt(((enhancingSkill / 3 + mindSkill) * 2) - 60)

            'That leaves one last case, where we're above 150
        ElseIf enhancingRanks > 150 Then
            ' Top tier is three times the sum less 190. Skill 300 with mind 100 gives 3 * 200 -
            ' 190 = 410, which the cap below cuts to 350. A sum of exactly 180 gives 350.
            skillAt150 = CInt(((enhancingSkill / 3 + mindSkill) * 3) - 190)
        End If

        'The absolute maximum either way will be 350

        If skillAt150 > 350 Then
            ' The 350 cap applies to the base only. Gear is added after it in DetermineStoneskin,
            ' so the shown total can go above 350, up to the maximum in the group title.
            skillAt150 = 350
        End If

        'Finally, lets actually return the correct value.

        Return skillAt150

    End Function

    'This simply relays the actual calculation of finding our enhancing skill cap, this is direct
    'mathematical calculations from the base block.

    Private Function CalculateEnhancingCap(ByVal mindSkill As Integer) As Integer

        Dim enhancingCap As Integer

        ' Solves skill/3 + mind = 180 for skill, the point where the top tier reaches 350. Storing
        ' into an Integer rounds the result, so mind 90 gives 270.
        enhancingCap = ((360 + 180) - (3 * mindSkill) + 0.5)

        Return CInt(enhancingCap)

    End Function
    'This simply relays the actual calculation of finding our optimal mind pool, this is direct
    'mathematical calculations from the base block.

    Private Function CalculateMindCap(ByVal enhancingSkill As Integer) As Integer

        Dim mindCap As Integer

        ' The same equation solved for mind. Skill 300 gives 80.
        mindCap = ((360 / 2) - (enhancingSkill / 3) + 0.5)

        Return CInt(mindCap)

    End Function

    'This is a simple function that calculates our base Phalanx damage.

    Private Function CalculatePhalanx(ByVal enhancingSkill As Integer) As Integer

        'Defining all of our variables

        Dim phalanxDamage As Integer

        'Our formula is simple. FLOOR(enhancingSkill / 10) - 2.

        phalanxDamage = CInt(Math.Floor(enhancingSkill / 10) - 2)

        Return CInt(phalanxDamage)

    End Function

    ''' <summary>
    ''' Below 30 skill the formula gives zero or less (skill 19 gives -1), so the label shows 0
    ''' instead. Skill 300 gives 28.
    ''' </summary>
    Private Sub DeterminePhalanx()

        'If our enhancing skill is below 30, lets return 0. 

        If Val(txtEnhancingSkill.Text) > 29 Then
            lblPhalanxDamage.Text = CStr(CalculatePhalanx(Val(txtEnhancingSkill.Text)))
        Else
            lblPhalanxDamage.Text = "0"
        End If

    End Sub

    'This is a simple function that calculates our Phalanx II damage. 

    Private Function CalculatePhalanxII(ByVal enhancingSkill As Integer) As Integer

        'Defining all of our variables

        Dim phalanxIIDamage As Integer

        'Our basic formula is FLOOR(enhancingSkill / 25) + 1.

        phalanxIIDamage = CInt(Math.Floor(enhancingSkill / 25) + 1)

        'So we have our base damage. Lets go ahead and add our phalanx II merits now.
        'In short, Case # * 3 = Merit damage. 

        Select Case cmbEnhancingPhalanxIIMerits.SelectedIndex

            'Case Zero (Graphic: None). Merit damage = 0, so it needs no case.

            'To conclude the calculations, we just take our phalanx II damage + merit damage.

            Case 1
                ' Each merit index adds 3. Index -1 and index 0 add nothing.
                phalanxIIDamage = phalanxIIDamage + 3
            Case 2
                phalanxIIDamage = phalanxIIDamage + 6
            Case 3
                phalanxIIDamage = phalanxIIDamage + 9
            Case 4
                phalanxIIDamage = phalanxIIDamage + 12
            Case 5
                phalanxIIDamage = phalanxIIDamage + 15
        End Select

        Return CInt(phalanxIIDamage)

    End Function

    ''' <summary>
    ''' Index 0 forces the label to 0 even though the base is computed. With no selection (index
    ''' -1), the base without merits is shown. Skill 300 at index 5 shows 12 + 1 + 15 = 28.
    ''' </summary>
    Private Sub DeterminePhalanxII()

        'This one is simple. Just run it regardless. Unlike Phalanx, calculate it anyway.

        lblPhalanxIIDamage.Text = CStr(CalculatePhalanxII(Val(txtEnhancingSkill.Text)))

        'But if we don't have merits, lets set our default to 0. 

        If cmbEnhancingPhalanxIIMerits.SelectedIndex = 0 Then lblPhalanxIIDamage.Text = "0"

    End Sub

    'We only want numbers displayed in the Enhancing & Mind skill textbox, so lets be sure
    'to add the appropriate code here, but allowing the backspace key to also work.

    Private Sub txtEnhancingSkill_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnhancingSkill.KeyPress, txtEnhancingSkillEnSpell.KeyPress, txtEnhancingSkillEnSpellMelee.KeyPress
        ' Only digits and backspace can be typed, so a minus sign cannot be entered. Text pasted
        ' from the context menu does not pass through KeyPress, and the readers still parse it
        ' with Val.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMindSkill_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMindSkill.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMindSkillPlus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMindSkillPlus.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    'Quite simple. If the combobox is cleared or changed the sub executes again paying mind
    'to what the system wants

    Private Sub cmbEnhancingPhalanxIIMerits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEnhancingPhalanxIIMerits.SelectedIndexChanged

        DeterminePhalanxII()

    End Sub

    ''' <summary>
    ''' One handler serves all three skill boxes, so editing any of them recalculates Stoneskin,
    ''' both Phalanx spells and EnSpell.
    ''' </summary>
    Private Sub txtEnhancingSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnhancingSkill.TextChanged, txtEnhancingSkillEnSpell.TextChanged, txtEnhancingSkillEnSpellMelee.TextChanged
        DetermineStoneskin()
        DeterminePhalanx()
        DeterminePhalanxII()
        CalculateEnSpellDamage()
    End Sub

    ''' <summary>
    ''' Keep this in step with txtMindSkillPlus_TextChanged. The total label sums the same two boxes
    ''' that DetermineStoneskin reads.
    ''' </summary>
    Private Sub txtMindSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMindSkill.TextChanged

        'Quite simple. If the textbox is cleared or changed the sub executes again paying mind
        'to what the system wants

        DetermineStoneskin()

        'We also want to set our calculated total mind.

        Me.lblEnhancingTotalMind.Text = Val(txtMindSkill.Text) + Val(txtMindSkillPlus.Text)

    End Sub

    Private Sub txtMindSkillPlus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMindSkillPlus.TextChanged

        'Quite simple. If the textbox is cleared or changed the sub executes again paying mind
        'to what the system wants

        DetermineStoneskin()

        'We also want to set our calculated total mind.

        Me.lblEnhancingTotalMind.Text = Val(txtMindSkill.Text) + Val(txtMindSkillPlus.Text)

    End Sub

    ''' <summary>
    ''' Pieces with no paired alternative share this handler; paired pieces have their own.
    ''' </summary>
    Private Sub chkEnhancingStone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingStoneMufflers.CheckedChanged, chkEnhancingSiegelSash.CheckedChanged, chkEnhancingEarthcryEarring.CheckedChanged
        DetermineStoneskin()
    End Sub

    'For gorgets, lets make sure that only one stone/nodens at a time can be chosen.

    Private Sub chkEnhancingStoneGorget_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingStoneGorget.CheckedChanged
        ' Unchecking the other gorget raises its CheckedChanged, which runs DetermineStoneskin
        ' once more. That handler only acts on Checked = True, so the chain stops there. Both
        ' passes read the same state.
        If chkEnhancingStoneGorget.Checked = True Then
            chkEnhancingNodensGorget.Checked = False
        End If
        DetermineStoneskin()
    End Sub

    Private Sub chkEnhancingNodensGorget_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingNodensGorget.CheckedChanged
        If chkEnhancingNodensGorget.Checked = True Then
            chkEnhancingStoneGorget.Checked = False
        End If
        DetermineStoneskin()
    End Sub

    'For legs, similar, only one of haven hose/shedir seraweels at a time can be chosen.

    Private Sub chkEnhancingHavenHose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingHavenHose.CheckedChanged
        ' Same pairing for the leg slot: checking one pair of legs clears the other and causes one
        ' extra recalculation.
        If chkEnhancingHavenHose.Checked = True Then
            chkEnhancingShedirSeraweels.Checked = False
        End If
        DetermineStoneskin()
    End Sub

    Private Sub chkEnhancingShedirSeraweels_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingShedirSeraweels.CheckedChanged
        If chkEnhancingShedirSeraweels.Checked = True Then
            chkEnhancingHavenHose.Checked = False
        End If
        DetermineStoneskin()
    End Sub

    'This sub calculates all of our EnSpell damage. It doesn't require a lot of calculations,
    'as the whole point of an EnSpell is not to get actual damage, but rather just a rough
    'approximation. Because of this, whenever calculating the damage here we should actually
    'use our variables for our actual enhancing skill as base, as doing so with mind will
    'make it too random to parse. Weather can add up to 20% and day up to 10% to the damage,
    'but again, that's a very random thing, and I'm including it only for display purposes.

    Private Sub CalculateEnSpellDamage()

        'We'll actually need to add in a few multiplied values regardless, as what we get
        'directly results in differing weather/day damage.

        Dim enhancingSkill As Integer = 0
        Dim meleeEnhancingSkill As Integer = 0

        ' Both multipliers are offsets added to 1, so 0 means no change.
        Dim weatherMultiplier As Double = 0
        Dim dayMultiplier As Double = 0

        'Lets set our actual scope of damage.

        Dim enSpellDamage As Double
        Dim enSpellIIDamage As Double
        Dim enSpellIIMaximumDamage As Double
        Dim enSpellIIAttacksRequired As Integer

        'The weather combo boxes are only enabled for the weather radio button that is checked.

        'FIRST let's set up if it's no weather basis. We disable the combo boxes, but not
        'the subsequent radio buttons.

        If chkEnhancingEnSpellWeatherNeutral.Checked = True Then

            'Disable the combo boxes

            cmbEnhancingEnSpellWeatherCorresponding.SelectedIndex = -1
            ' Setting SelectedIndex raises the combo box's SelectedIndexChanged, which calls this
            ' sub again from inside itself. The nested pass finds the indices already set, changes
            ' nothing and goes no deeper.
            cmbEnhancingEnSpellWeatherCorresponding.Enabled = False
            cmbEnhancingEnSpellWeatherOpposite.SelectedIndex = -1
            cmbEnhancingEnSpellWeatherOpposite.Enabled = False

            'If corresponding weather was checked, we enable its combo box and disable the opposite one

        ElseIf chkEnhancingEnSpellWeatherCorresponding.Checked = True Then
            ' Corresponding or opposite weather with nothing selected defaults to index 0, the 10
            ' percent step.
            If cmbEnhancingEnSpellWeatherCorresponding.SelectedIndex = -1 Then cmbEnhancingEnSpellWeatherCorresponding.SelectedIndex = 0
            cmbEnhancingEnSpellWeatherCorresponding.Enabled = True
            cmbEnhancingEnSpellWeatherOpposite.SelectedIndex = -1
            cmbEnhancingEnSpellWeatherOpposite.Enabled = False

            'If opposite weather was checked, we enable its combo box and disable the corresponding one

        ElseIf chkEnhancingEnSpellWeatherOpposite.Checked = True Then

            cmbEnhancingEnSpellWeatherCorresponding.SelectedIndex = -1
            cmbEnhancingEnSpellWeatherCorresponding.Enabled = False
            If cmbEnhancingEnSpellWeatherOpposite.SelectedIndex = -1 Then cmbEnhancingEnSpellWeatherOpposite.SelectedIndex = 0
            cmbEnhancingEnSpellWeatherOpposite.Enabled = True

        End If

        ' EnSpell reads its own two text boxes, not txtEnhancingSkill.
        enhancingSkill = CInt(Val(txtEnhancingSkillEnSpell.Text))
        ' A melee skill of 0, including an empty box, falls back to the EnSpell skill.
        meleeEnhancingSkill = CInt(Val(txtEnhancingSkillEnSpellMelee.Text))

        'Set up a failsafe, if they have no melee skill simply default to enhancing

        If meleeEnhancingSkill = 0 Then meleeEnhancingSkill = enhancingSkill

        'Next, we should set if we have corresponding/opposing weather, that is activated

        If chkEnhancingEnSpellWeatherNeutral.Checked = True Then

            'If no weather basis, leave multiplier at 0

            weatherMultiplier = weatherMultiplier + 0

        ElseIf chkEnhancingEnSpellWeatherCorresponding.Checked = True Then

            'If the weather was corresponding

            Select Case cmbEnhancingEnSpellWeatherCorresponding.SelectedIndex

                Case 0
                    ' Weather index 0 is 10 percent and index 1 is 20 percent, and opposite
                    ' weather subtracts the same amounts. Day adds or subtracts another 10
                    ' percent, so the factor ranges from 0.7 to 1.3.
                    weatherMultiplier = weatherMultiplier + 0.1
                Case 1
                    weatherMultiplier = weatherMultiplier + 0.2

            End Select

        ElseIf chkEnhancingEnSpellWeatherOpposite.Checked = True Then

            'If the weather was opposite

            Select Case cmbEnhancingEnSpellWeatherOpposite.SelectedIndex

                Case 0
                    weatherMultiplier = weatherMultiplier - 0.1
                Case 1
                    weatherMultiplier = weatherMultiplier - 0.2

            End Select

        End If

        'Next if neutral isn't set for the day, we'll enhance the day accordingly.

        If chkEnhancingEnSpellDayNeutral.Checked = True Then

            'If no day basis, leave multiplier at 0

            dayMultiplier = dayMultiplier + 0

        ElseIf chkEnhancingEnSpellDayCorresponding.Checked = True Then

            'If corresponding day

            dayMultiplier = dayMultiplier + 0.1

        ElseIf chkEnhancingEnSpellDayOpposite.Checked = True Then

            'If opposite day

            dayMultiplier = dayMultiplier - 0.1

        End If

        'OK, we've found out all the multipliers now for EnSpell. Lets nail down
        'the base damage.

        'This calculation is for EnSpell proc.

        If enhancingSkill < 150 Then

            ' Below 150 skill the base is sqrt(skill) - 1; from 150 on it is skill / 20 + 5. Skill
            ' 100 gives 9. Skill 200 with 20 percent weather and 10 percent day gives 15 * 1.3 =
            ' 19.5, shown as 19.
            enSpellDamage = ((Math.Sqrt(CDbl(enhancingSkill)) - 1) * (1 + weatherMultiplier + dayMultiplier))

        Else

            enSpellDamage = ((enhancingSkill / 20 + 5) * (1 + weatherMultiplier + dayMultiplier))

        End If

        'Now that we have the base damage for EnSpell (I):
        'enSpellDamage can never be less than zero (0). 

        If enSpellDamage < 0 Then enSpellDamage = 0

        'Now lets do the exact same thing for EnSpell II.

        If meleeEnhancingSkill < 150 Then

            enSpellIIDamage = ((Math.Sqrt(CDbl(meleeEnhancingSkill)) - 1) * (1 + weatherMultiplier + dayMultiplier))

        Else

            enSpellIIDamage = ((meleeEnhancingSkill / 20 + 5) * (1 + weatherMultiplier + dayMultiplier))

        End If

        ' As with EnSpell I, skill 0 gives sqrt(0) - 1 = -1. The clamp keeps a zero or empty input
        ' from showing a negative.
        If enSpellIIDamage < 0 Then enSpellIIDamage = 0

        'Now we have the weather/day effect worked out, lets figure out our expected max
        'possible damage.

        'EnSpell II maximum damage = 2 * enSpell II damage.

        enSpellIIMaximumDamage = 2 * enSpellIIDamage

        'Last but not least lets show how many attacks we need to reach the maximum damage.

        enSpellIIAttacksRequired = CInt(Math.Floor(enSpellIIMaximumDamage) - Math.Floor(enSpellIIDamage))

        'Finally, lets output our values.

        lblEnSpellDamage.Text = CStr(Math.Floor(enSpellDamage))
        ' Labels show whole points. The maximum is twice the base, and attacks required is the gap
        ' between their floors, so a base of 19.5 gives a maximum of 39 and 39 - 19 = 20 attacks.
        lblEnSpellIIDamage.Text = CStr(Math.Floor(enSpellIIDamage))
        lblEnSpellIIMaximumDamage.Text = CStr(Math.Floor(enSpellIIMaximumDamage))
        lblEnSpellIIAttacksRequired.Text = CStr(enSpellIIAttacksRequired)

    End Sub

    Private Sub chkEnhancingEnSpell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnhancingEnSpellDayOpposite.CheckedChanged, chkEnhancingEnSpellDayNeutral.CheckedChanged, chkEnhancingEnSpellDayCorresponding.CheckedChanged, chkEnhancingEnSpellWeatherCorresponding.CheckedChanged, chkEnhancingEnSpellWeatherNeutral.CheckedChanged, chkEnhancingEnSpellWeatherOpposite.CheckedChanged
        CalculateEnSpellDamage()
    End Sub

    Private Sub cmbEnhancingEnSpellWeather_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEnhancingEnSpellWeatherOpposite.SelectedIndexChanged, cmbEnhancingEnSpellWeatherCorresponding.SelectedIndexChanged
        CalculateEnSpellDamage()
    End Sub

End Class
