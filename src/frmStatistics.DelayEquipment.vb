' Computes the delay tab's per-hit TP, equipment haste, snapshot, store TP, dual wield and martial
' arts totals from the form's slot text boxes and checkboxes, and resets those controls. The
' methods share state through the form's controls. CalculateEquipmentStoreTP writes
' txtDelayStoreTP and txtDelayStoreTPJob. CalculateTP calls it first and then reads those same
' boxes back, so the order of steps inside CalculateTP matters. CalculateEquipmentHaste writes its
' capped total into txtDelayHasteDisplayEquipment and then calls CalculateDelay. Text input goes
' through Val, so blank or non-numeric slots count as zero, and ClearDelay resets the whole tab by
' calling each Clear helper in turn.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows TP gained per main-weapon hit and the hits needed to reach 1000 TP after the weapon
    ''' skill's own TP is counted. Per-hit TP is the floored delay TP scaled by store TP: with delay
    ''' 240 and 10% store TP, 75 becomes floor(82.5) = 82. When jobH2H is set, a second label is
    ''' filled from weaponDelayH2H, which defaults to 0.
    ''' </summary>
    Private Sub CalculateTP(weaponDelay As Integer, jobH2H As Boolean, Optional weaponDelayH2H As Integer = 0)

        Dim weaponTP As Double = 0
        Dim h2hTP As Double = 0
        Dim totalDelayStoreTP As Double
        Dim hitsTillTP As Integer
        Dim hitsTillTPH2H As Integer
        ' 1000 is the TP target; remainingTP is whatever is left of it after the weapon-skill TP.
        Dim totalTP As Double = 1000
        Dim firstHitTP As Double = 0
        ' Starts at 1 TP for each extra weapon-skill hit and is then scaled by store TP, so 10%
        ' store TP gives 1.1.
        Dim otherHitTP As Double = 1
        Dim numHits As Integer
        Dim remainingTP As Double = 0
        Dim phantomRollPercent As Integer = 0

        'get store TP
        CalculateEquipmentStoreTP()

        'get the store tp% for the hit
        If chkStatisticsDelaySamuraiRoll.Checked Then
            ' The roll controls are enabled only while the roll box is checked.
            chkStatisticsDelaySamuraiRollSAM.Enabled = True
            cmbStatisticsDelaySamuraiRoll.Enabled = True
            'check if no index is selected on the combobox
            If cmbStatisticsDelaySamuraiRoll.SelectedIndex = -1 Then
                ' An unselected combo is forced to index 0 so ReturnPhantomRollEffect gets a real
                ' roll index.
                cmbStatisticsDelaySamuraiRoll.SelectedIndex = 0
            End If
            phantomRollPercent = ReturnPhantomRollEffect(1, cmbStatisticsDelaySamuraiRoll.SelectedIndex, chkStatisticsDelaySamuraiRollSAM.Checked)
        Else
            ' Unchecking the roll clears and disables its combo and SAM box, and
            ' phantomRollPercent stays 0.
            cmbStatisticsDelaySamuraiRoll.SelectedIndex = -1
            cmbStatisticsDelaySamuraiRoll.Enabled = False
            chkStatisticsDelaySamuraiRollSAM.Checked = False
            chkStatisticsDelaySamuraiRollSAM.Enabled = False
        End If

        ' Both store TP boxes were just written by CalculateEquipmentStoreTP above. The sum is in
        ' percent: for example, 25 + 10 + a roll value of 8 = 43, which becomes 0.43 on the next
        ' line.
        totalDelayStoreTP = Val(txtDelayStoreTP.Text) + Val(txtDelayStoreTPJob.Text) + phantomRollPercent
        totalDelayStoreTP /= 100 'change total tp% to decimal

        'get weaponhit TP without store tp
        weaponTP = ReturnTPFromDelay(weaponDelay)

        ' Flooring before scaling means store TP is applied to a whole number of base TP.
        weaponTP = ffcMath.SafeFloor(weaponTP)

        'apply store tp
        weaponTP = ffcMath.SafeFloor(weaponTP * (1 + totalDelayStoreTP))

        'since it can return .7ish with 0 delay due to flooring
        If weaponDelay = 0 Then
            ' The 0 to 179 formula gives 29.5 for delay 0, so a zero delay would otherwise still
            ' report TP. Forcing 0 here also makes hitsTillTP 0 below.
            weaponTP = 0
        End If

        'if job uses h2h, compute for that number if it is different from the original
        If jobH2H Then
            ' Unlike the main weapon, the hand-to-hand value is truncated to a tenth instead of
            ' floored, so fractional store TP gains remain. For example, 75 with 10% gives 82.5,
            ' and the label shows 82.5.
            h2hTP = ReturnTPFromDelay(weaponDelayH2H)
            h2hTP = ffcMath.TruncateToTenth(h2hTP)

            h2hTP *= 1 + totalDelayStoreTP
            h2hTP = ffcMath.TruncateToTenth(h2hTP)
        End If

        weaponTP = ffcMath.SafeFloor(weaponTP)

        'store tp% again for remaining hits
        otherHitTP *= 1 + totalDelayStoreTP
        ' Kept to one decimal, so 15% store TP gives 1.1 rather than 1.15.
        otherHitTP = ffcMath.TruncateToTenth(otherHitTP)

        ' Weapon-skill TP from hits: the first hit earns full weapon TP, and each extra hit earns
        ' otherHitTP.
        If radDelayWeaponSkillTPWSHits.Checked Then
            numHits = numDelayWeaponSkillTPWSHits.Value

            If numHits > 0 And weaponTP > 0 Then
                ' For example, 3 hits at 82 TP with 10% store TP give 82 + 1.1 × 2 = 84.2.
                firstHitTP = weaponTP + (otherHitTP * (numHits - 1))

                ' When the sub weapon box is visible, a second full weapon hit is added: 84.2 + 82
                ' = 166.2. Otherwise, if lblDelayPlus is visible, one extra hit is upgraded from
                ' otherHitTP to full TP: 84.2 + 82 - 1.1 = 165.1.
                If Not txtDelayWeaponSub.Visible Then
                    If lblDelayPlus.Visible Then
                        firstHitTP += weaponTP - otherHitTP
                    End If
                Else
                    firstHitTP += weaponTP
                End If
            Else
                ' No hits or no weapon TP means no weapon-skill TP. If neither radio button is
                ' checked, firstHitTP also stays 0.
                firstHitTP = 0
            End If
        ElseIf radDelayWeaponSkillTPCustom.Checked Then
            ' Val turns a blank or non-numeric custom entry into 0.
            firstHitTP = Val(txtDelayWeaponSkillTPCustom.Text)
        End If

        ' Floored before subtracting, so 166.2 counts as 166 and remainingTP becomes 834.
        firstHitTP = ffcMath.SafeFloor(firstHitTP)
        remainingTP = totalTP - firstHitTP

        ' A first-hit total over 1000, such as a custom 1200, would go negative here. Clamping it
        ' gives 0 remaining TP and 0 hits.
        If remainingTP < 0 Then
            remainingTP = 0
        End If

        ' Guards the division, because dividing by 0 would give an infinite or NaN Double that
        ' cannot convert to Integer. With 834 remaining at 82 per hit, Ceiling(10.17) gives 11
        ' hits.
        If weaponTP <> 0 Then
            hitsTillTP = Math.Ceiling(remainingTP / weaponTP)
        Else
            hitsTillTP = 0
        End If

        ' The label reads per-hit TP, then the hit count, the TP those hits cover and the
        ' weapon-skill TP.
        lblDelayTP.Text = Format(weaponTP, "0.0") & " (" & hitsTillTP.ToString & " hits for " & remainingTP.ToString & " TP + " & firstHitTP.ToString & " WS TP)"

        If jobH2H Then
            If h2hTP <> 0 Then
                ' Uses the same remainingTP as the main weapon, so only the per-hit rate differs
                ' between the two labels.
                hitsTillTPH2H = Math.Ceiling(remainingTP / h2hTP)
            Else
                hitsTillTPH2H = 0
            End If

            lblDelayTPNoH2HSkill.Visible = True
            lblDelayTPH2HDescription.Visible = True
            lblDelayTPNoH2HSkill.Text = Format(h2hTP, "0.0") & " (" & hitsTillTPH2H.ToString & " hits for " & remainingTP.ToString & " + " & firstHitTP.ToString & " TP)"
        Else
            ' Non-H2H jobs clear and hide both H2H labels so an earlier result does not linger.
            lblDelayTPNoH2HSkill.Text = ""

            lblDelayTPH2HDescription.Visible = False
            lblDelayTPNoH2HSkill.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Maps a delay to base TP per hit using one linear segment per band, then floors the result.
    ''' Select Case takes the first matching Case, so the overlapping bounds 539, 540, 629, 630,
    ''' 719, 720, 899 and 900 go to the earlier band. For example, 540 gives 88 + 61 = 149, and 541
    ''' gives floor(149.06) = 149. Neighbouring bands meet at the same value at 540, 630, 720 and
    ''' 900.
    ''' </summary>
    Private Function ReturnTPFromDelay(weaponDelay As Integer) As Double
        'picks the value for the appropriate weapon delay and returns the TP per hit
        'weapon delay is passed to function and stored as weaponDelay
        Dim returnTP As Double = 0

        Select Case weaponDelay

            ' Below 180 the slope is 63 per 360 delay, so delay 0 gives 29.5 and delay 179 gives
            ' about 60.8, both floored.
            Case 0 To 179
                'Each hit generates 61~84 TP for Delay 180.
                returnTP = (((weaponDelay - 180) * 63) / 360) + 61

            Case 180 To 540
                'Each hit generates TP from 61 to either 146 or 130 (depending on if haste is being used) for Delay 181~540
                returnTP = ((weaponDelay - 180) * 88) / 360 + 61

            Case 539 To 630

                'Each hit generates TP from 149~158 to 166 for Delay 541-630
                returnTP = ((weaponDelay - 540) * 20) / 360 + 149

            Case 629 To 720
                'Each hit generates TP from 154-173 for Delay 631-720
                returnTP = ((weaponDelay - 630) * 28) / 360 + 154

            Case 719 To 900
                'Each hit generates TP from 161-186 to 197 for Delay 721-900
                returnTP = ((weaponDelay - 720) * 24) / 360 + 161

            Case 899 To 999
                'Each hit generates TP from 173-205 to 221 for Delay 900~999
                returnTP = ((weaponDelay - 900) * 28) / 360 + 173

            ' Negative delays and delays of 1000 or more land here and yield 0, which CalculateTP
            ' treats as no TP.
            Case Else 'oh well
                returnTP = 0

        End Select

        Return ffcMath.SafeFloor(returnTP)

    End Function

    ''' <summary>
    ''' Converts a percentage to units of 1/1024 and floors it, so 5 becomes 51 (from 51.2). The
    ''' Integer parameter rounds a fractional Val result before the conversion.
    ''' </summary>
    Private Function ReturnHasteForEquipment(rawHaste As Integer)
        Return CInt(Math.Floor(rawHaste / 100 * 1024))
    End Function

    ''' <summary>
    ''' Inverse conversion for display: 256 gives "25%" and 51 gives "4.98%", with up to two
    ''' decimals shown.
    ''' </summary>
    Private Function ReturnPercentFromRawHaste(rawHaste As Integer) As String

        Return Format(rawHaste / 1024 * 100, "##0.##") & "%"
    End Function

    ''' <summary>
    ''' Takes a fraction, not a percent: 0.25 gives "25%", and 0.255 floors to "25%".
    ''' </summary>
    Private Function ReturnPercentFromRawDualWield(rawDualWield As Double) As String

        Return Format(CInt(Math.Floor(100 * rawDualWield)), "##0") & "%"
    End Function

    ''' <summary>
    ''' Sums equipment haste in 1/1024 units, adds the aftermath and Atma bonuses, caps the total
    ''' and writes "total (excess)" to the display box. It then recalculates delay.
    ''' </summary>
    Private Sub CalculateEquipmentHaste()
        Dim mainHaste As Integer = 0
        Dim subHaste As Integer = 0
        Dim rangedHaste As Integer = 0
        Dim ammoHaste As Integer = 0
        Dim headHaste As Integer = 0
        Dim neckHaste As Integer = 0
        Dim ear1Haste As Integer = 0
        Dim ear2Haste As Integer = 0
        Dim bodyHaste As Integer = 0
        Dim handsHaste As Integer = 0
        Dim ring1Haste As Integer = 0
        Dim ring2Haste As Integer = 0
        Dim backHaste As Integer = 0
        Dim waistHaste As Integer = 0
        Dim legsHaste As Integer = 0
        Dim feetHaste As Integer = 0
        Dim totalHasteForEquipment As Integer = 0
        Dim excessHaste As Integer = 0


        'main haste to RAWHASTE
        mainHaste = ReturnHasteForEquipment(Val(txtDelayHasteMain.Text))
        subHaste = ReturnHasteForEquipment(Val(txtDelayHasteSub.Text))
        rangedHaste = ReturnHasteForEquipment(Val(txtDelayHasteRanged.Text))
        ammoHaste = ReturnHasteForEquipment(Val(txtDelayHasteAmmo.Text))
        headHaste = ReturnHasteForEquipment(Val(txtDelayHasteHead.Text))
        neckHaste = ReturnHasteForEquipment(Val(txtDelayHasteNeck.Text))
        ear1Haste = ReturnHasteForEquipment(Val(txtDelayHasteEar1.Text))
        ear2Haste = ReturnHasteForEquipment(Val(txtDelayHasteEar2.Text))
        bodyHaste = ReturnHasteForEquipment(Val(txtDelayHasteBody.Text))
        handsHaste = ReturnHasteForEquipment(Val(txtDelayHasteHands.Text))
        ring1Haste = ReturnHasteForEquipment(Val(txtDelayHasteRing1.Text))
        ring2Haste = ReturnHasteForEquipment(Val(txtDelayHasteRing2.Text))
        backHaste = ReturnHasteForEquipment(Val(txtDelayHasteBack.Text))
        waistHaste = ReturnHasteForEquipment(Val(txtDelayHasteWaist.Text))
        legsHaste = ReturnHasteForEquipment(Val(txtDelayHasteLegs.Text))
        feetHaste = ReturnHasteForEquipment(Val(txtDelayHasteFeet.Text))

        'all equip haste, add RAWHASTES as ints
        totalHasteForEquipment = mainHaste + subHaste + rangedHaste + ammoHaste + headHaste + neckHaste + ear1Haste + ear2Haste + bodyHaste + handsHaste + ring1Haste + ring2Haste + backHaste + waistHaste + legsHaste + feetHaste

        'now apply catastrophe and any redundant additional effects (Atma)

        If chkDelayCatastrophe.Checked And Not chkDelayCatastropheAG.Checked Then
            totalHasteForEquipment += 102
        End If

        If chkDelayAtmaAscendingOne.Checked Then
            totalHasteForEquipment += 102
        End If

        If chkDelayAtmaFutureFabulous.Checked Then
            totalHasteForEquipment += 10
        End If

        If chkDelayAtmaNightmares.Checked Then
            totalHasteForEquipment += 51
        End If

        If chkDelayAtmaWingedEnigma.Checked Then
            totalHasteForEquipment += 10
        End If

        'limit at 25%, add excess to excesshaste
        If totalHasteForEquipment > 256 Then
            excessHaste = totalHasteForEquipment - 256
            totalHasteForEquipment = 256
        End If

        'hack for BLU
        If cmbDelayMainJob.SelectedIndex = 10 Then
            excessHaste = 0
            totalHasteForEquipment = 0
        End If

        'now apply the haste
        txtDelayHasteDisplayEquipment.Text = totalHasteForEquipment.ToString & " (" & excessHaste.ToString & ")"

        ' Delay is recalculated each time equipment haste is recalculated, after the display box
        ' has been updated.
        CalculateDelay()

    End Sub

    ''' <summary>
    ''' Unlike equipment haste, the slot values here are summed as plain numbers without the 1/1024
    ''' conversion, snapshot merits are added, and the total is capped at 49. For example, a total
    ''' of 60 returns 49.
    ''' </summary>
    Private Function ReturnSnapshotEquipment()
        Dim mainHaste As Integer = 0
        Dim subHaste As Integer = 0
        Dim rangedHaste As Integer = 0
        Dim ammoHaste As Integer = 0
        Dim headHaste As Integer = 0
        Dim neckHaste As Integer = 0
        Dim ear1Haste As Integer = 0
        Dim ear2Haste As Integer = 0
        Dim bodyHaste As Integer = 0
        Dim handsHaste As Integer = 0
        Dim ring1Haste As Integer = 0
        Dim ring2Haste As Integer = 0
        Dim backHaste As Integer = 0
        Dim waistHaste As Integer = 0
        Dim legsHaste As Integer = 0
        Dim feetHaste As Integer = 0
        Dim totalHasteForEquipment As Integer = 0
        Dim snapshotHaste As Integer = 0

        'snapshot
        If chkStatisticsDelaySnapshot.Checked Then
            ' The merit combo's SelectedIndex plus one is the merit count, so index 2 adds 3. With
            ' no selection (index -1) it adds 0.
            snapshotHaste = cmbStatisticsDelaySnapshotMerits.SelectedIndex + 1
        End If

        ' Val returns a Double, and assigning it to an Integer rounds it, so 2.5 becomes 2 under
        ' banker's rounding.
        mainHaste = Val(txtDelayHasteMain.Text)
        subHaste = Val(txtDelayHasteSub.Text)
        rangedHaste = Val(txtDelayHasteRanged.Text)
        ammoHaste = Val(txtDelayHasteAmmo.Text)
        headHaste = Val(txtDelayHasteHead.Text)
        neckHaste = Val(txtDelayHasteNeck.Text)
        ear1Haste = Val(txtDelayHasteEar1.Text)
        ear2Haste = Val(txtDelayHasteEar2.Text)
        bodyHaste = Val(txtDelayHasteBody.Text)
        handsHaste = Val(txtDelayHasteHands.Text)
        ring1Haste = Val(txtDelayHasteRing1.Text)
        ring2Haste = Val(txtDelayHasteRing2.Text)
        backHaste = Val(txtDelayHasteBack.Text)
        waistHaste = Val(txtDelayHasteWaist.Text)
        legsHaste = Val(txtDelayHasteLegs.Text)
        feetHaste = Val(txtDelayHasteFeet.Text)

        'all equip values plus snapshot
        totalHasteForEquipment = mainHaste + subHaste + rangedHaste + ammoHaste + headHaste + neckHaste + ear1Haste + ear2Haste + bodyHaste + handsHaste + ring1Haste + ring2Haste + backHaste + waistHaste + legsHaste + feetHaste + snapshotHaste

        If totalHasteForEquipment > 49 Then
            totalHasteForEquipment = 49
        End If

        Return totalHasteForEquipment

    End Function


    ''' <summary>
    ''' Totals store TP into two text boxes that CalculateTP reads back. txtDelayStoreTP holds
    ''' equipment plus Atma bonuses. txtDelayStoreTPJob holds the job-level, merit and BLU-box
    ''' bonuses.
    ''' </summary>
    Private Sub CalculateEquipmentStoreTP()
        ' adds all the equipment TP together and returns as a number
        Dim mainTP As Double = 0
        Dim subTP As Double = 0
        Dim rangedTP As Double = 0
        Dim ammoTP As Double = 0
        Dim headTP As Double = 0
        Dim neckTP As Double = 0
        Dim ear1TP As Double = 0
        Dim ear2TP As Double = 0
        Dim bodyTP As Double = 0
        Dim handsTP As Double = 0
        Dim ring1TP As Double = 0
        Dim ring2TP As Double = 0
        Dim backTP As Double = 0
        Dim waistTP As Double = 0
        Dim legsTP As Double = 0
        Dim feetTP As Double = 0
        Dim totalEquipmentTP As Double
        Dim totalJobTP As Integer = 0

        mainTP = Val(txtDelayStoreTPMain.Text)
        subTP = Val(txtDelayStoreTPSub.Text)
        rangedTP = Val(txtDelayStoreTPRanged.Text)
        ammoTP = Val(txtDelayStoreTPAmmo.Text)
        headTP = Val(txtDelayStoreTPHead.Text)
        neckTP = Val(txtDelayStoreTPNeck.Text)
        ear1TP = Val(txtDelayStoreTPEar1.Text)
        ear2TP = Val(txtDelayStoreTPEar2.Text)
        bodyTP = Val(txtDelayStoreTPBody.Text)
        handsTP = Val(txtDelayStoreTPHands.Text)
        ring1TP = Val(txtDelayStoreTPRing1.Text)
        ring2TP = Val(txtDelayStoreTPRing2.Text)
        backTP = Val(txtDelayStoreTPBack.Text)
        waistTP = Val(txtDelayStoreTPWaist.Text)
        legsTP = Val(txtDelayStoreTPLegs.Text)
        feetTP = Val(txtDelayStoreTPFeet.Text)

        totalEquipmentTP = mainTP + subTP + rangedTP + ammoTP + headTP + neckTP + ear1TP + ear2TP + bodyTP + handsTP + ring1TP + ring2TP + backTP + waistTP + legsTP + feetTP


        'JOB TP

        'Monk/Blu TP
        'begin totalJobTP computation
        If cmbDelayMainJob.SelectedIndex = 5 Then

            'monk TP beginning

            Dim jobLevel As Double = Val(txtDelayLevel.Text)

            ' Main job index 5 gets a level-bracket bonus, so level 99 adds 30. Levels below 10,
            ' above 99, or between brackets such as 29.5 add nothing.
            If jobLevel >= 10 And jobLevel <= 29 Then
                totalJobTP += 10
            ElseIf jobLevel >= 30 And jobLevel <= 49 Then
                totalJobTP += 15
            ElseIf jobLevel >= 50 And jobLevel <= 69 Then
                totalJobTP += 20
            ElseIf jobLevel >= 70 And jobLevel <= 89 Then
                totalJobTP += 25
            ElseIf jobLevel >= 90 And jobLevel <= 99 Then
                totalJobTP += 30
            End If

            ' Each merit step adds 2, so index 5 adds 10, and index 0 or -1 adds nothing.
            Select Case cmbDelayStoreTPMerits.SelectedIndex
                Case 1
                    totalJobTP += 2
                Case 2
                    totalJobTP += 4
                Case 3
                    totalJobTP += 6
                Case 4
                    totalJobTP += 8
                Case 5
                    totalJobTP += 10
            End Select

        End If 'end monk store TP addition to 'totalJobTP'

        'Monk sub
        If cmbDelaySubJob.SelectedIndex = 4 And cmbDelayMainJob.SelectedIndex <> 5 Then
            ' This sub job bonus applies only when the main job index is not 5, so it never stacks
            ' with the main job bonus. Level 60 adds 15.
            Dim jobLevel As Double = Val(txtDelayLevel.Text)

            If jobLevel >= 20 And jobLevel <= 59 Then
                totalJobTP += 10
            ElseIf jobLevel >= 60 And jobLevel <= 99 Then
                totalJobTP += 15
            End If
        End If


        'BLU
        If chkDelayBlueMageStoreTP.Checked Then
            ' The BLU box adds 10 whichever jobs are selected.
            totalJobTP += 10
        End If

        'END JOB TP

        If chkDelayAtmaDeepDevourer.Checked Then
            ' Atma bonuses go into the equipment total, not the job total.
            totalEquipmentTP += 5
        End If

        If chkDelayAtmaDunes.Checked Then
            totalEquipmentTP += 20
        End If

        'And now, set the textboxes
        txtDelayStoreTP.Text = totalEquipmentTP.ToString
        txtDelayStoreTPJob.Text = totalJobTP.ToString

    End Sub

    ''' <summary>
    ''' Sums the dual wield values of all slots as fractions, so 10 in a box counts as 0.10. The
    ''' total is limited so that equipment plus jobDualWield does not exceed 1. For example, with
    ''' job 0.25 and equipment 0.80 the sum is 1.05, so 0.75 is returned.
    ''' </summary>
    Private Function ReturnEquipmentDualWield(jobDualWield As Double) As Double


        ' adds all the equipment dualwield together and returns as a number
        Dim mainDualWield As Double = 0
        Dim subDualWield As Double = 0
        Dim rangedDualWield As Double = 0
        Dim ammoDualWield As Double = 0
        Dim headDualWield As Double = 0
        Dim neckDualWield As Double = 0
        Dim ear1DualWield As Double = 0
        Dim ear2DualWield As Double = 0
        Dim bodyDualWield As Double = 0
        Dim handsDualWield As Double = 0
        Dim ring1DualWield As Double = 0
        Dim ring2DualWield As Double = 0
        Dim backDualWield As Double = 0
        Dim waistDualWield As Double = 0
        Dim legsDualWield As Double = 0
        Dim feetDualWield As Double = 0
        Dim totalEquipmentDualWield As Double

        totalEquipmentDualWield = 0
        mainDualWield = Val(txtDelayDualWieldMain.Text) / 100
        subDualWield = Val(txtDelayDualWieldSub.Text) / 100
        rangedDualWield = Val(txtDelayDualWieldRanged.Text) / 100
        ammoDualWield = Val(txtDelayDualWieldAmmo.Text) / 100
        headDualWield = Val(txtDelayDualWieldHead.Text) / 100
        neckDualWield = Val(txtDelayDualWieldNeck.Text) / 100
        ear1DualWield = Val(txtDelayDualWieldEar1.Text) / 100
        ear2DualWield = Val(txtDelayDualWieldEar2.Text) / 100
        bodyDualWield = Val(txtDelayDualWieldBody.Text) / 100
        handsDualWield = Val(txtDelayDualWieldHands.Text) / 100
        ring1DualWield = Val(txtDelayDualWieldRing1.Text) / 100
        ring2DualWield = Val(txtDelayDualWieldRing2.Text) / 100
        backDualWield = Val(txtDelayDualWieldBack.Text) / 100
        waistDualWield = Val(txtDelayDualWieldWaist.Text) / 100
        legsDualWield = Val(txtDelayDualWieldLegs.Text) / 100
        feetDualWield = Val(txtDelayDualWieldFeet.Text) / 100

        totalEquipmentDualWield = mainDualWield + subDualWield + rangedDualWield + ammoDualWield + headDualWield + neckDualWield + ear1DualWield + ear2DualWield + bodyDualWield + handsDualWield + ring1DualWield + ring2DualWield + backDualWield + waistDualWield + legsDualWield + feetDualWield

        'limit at 100% dualwield total w/ trait/job
        If totalEquipmentDualWield + jobDualWield > 1 Then
            totalEquipmentDualWield = 1 - jobDualWield
        End If

        Return totalEquipmentDualWield

    End Function

    ''' <summary>
    ''' Sums martial arts values across all slots with no cap; each Val result is rounded to an
    ''' Integer before the sum.
    ''' </summary>
    Private Function ReturnEquipmentMartialArts() As Integer

        ' adds all the equipment Martial Arts together and returns as a number
        Dim mainMartialArts As Integer = 0
        Dim subMartialArts As Integer = 0
        Dim rangedMartialArts As Integer = 0
        Dim ammoMartialArts As Integer = 0
        Dim headMartialArts As Integer = 0
        Dim neckMartialArts As Integer = 0
        Dim ear1MartialArts As Integer = 0
        Dim ear2MartialArts As Integer = 0
        Dim bodyMartialArts As Integer = 0
        Dim handsMartialArts As Integer = 0
        Dim ring1MartialArts As Integer = 0
        Dim ring2MartialArts As Integer = 0
        Dim backMartialArts As Integer = 0
        Dim waistMartialArts As Integer = 0
        Dim legsMartialArts As Integer = 0
        Dim feetMartialArts As Integer = 0
        Dim totalEquipmentMartialArts As Integer = 0

        totalEquipmentMartialArts = 0
        mainMartialArts = Val(txtDelayMartialArtsMain.Text)
        subMartialArts = Val(txtDelayMartialArtsSub.Text)
        rangedMartialArts = Val(txtDelayMartialArtsRanged.Text)
        ammoMartialArts = Val(txtDelayMartialArtsAmmo.Text)
        headMartialArts = Val(txtDelayMartialArtsHead.Text)
        neckMartialArts = Val(txtDelayMartialArtsNeck.Text)
        ear1MartialArts = Val(txtDelayMartialArtsEar1.Text)
        ear2MartialArts = Val(txtDelayMartialArtsEar2.Text)
        bodyMartialArts = Val(txtDelayMartialArtsBody.Text)
        handsMartialArts = Val(txtDelayMartialArtsHands.Text)
        ring1MartialArts = Val(txtDelayMartialArtsRing1.Text)
        ring2MartialArts = Val(txtDelayMartialArtsRing2.Text)
        backMartialArts = Val(txtDelayMartialArtsBack.Text)
        waistMartialArts = Val(txtDelayMartialArtsWaist.Text)
        legsMartialArts = Val(txtDelayMartialArtsLegs.Text)
        feetMartialArts = Val(txtDelayMartialArtsFeet.Text)

        totalEquipmentMartialArts = mainMartialArts + subMartialArts + rangedMartialArts + ammoMartialArts + headMartialArts + neckMartialArts + ear1MartialArts + ear2MartialArts + bodyMartialArts + handsMartialArts + ring1MartialArts + ring2MartialArts + backMartialArts + waistMartialArts + legsMartialArts + feetMartialArts

        Return totalEquipmentMartialArts

    End Function

    'computes the remaining geo haste; i.e. you manually add the empy/conv/indi/geo haste
    Private Function CalculateGeoHaste(GeomancyPlus As Integer, TotalSkill As Integer, SpellType As Integer, SpellBoost As Integer) As Integer
        'take spellboost as a percentage; i.e. 50% = 50

        'spelltypes;
        '  1 = geo
        '  2 = indi
        '  3 = conv

        Dim spellHaste As Double = 0

        ' Geo and indi share one formula, while conv ignores GeomancyPlus and SpellBoost. At skill
        ' 900, GeomancyPlus 2 and boost 150: (282 + 25 + 24) × 1.5 = 496.5, floored to 496. Conv
        ' at skill 900 gives 307. Any other SpellType, or a boost of 0 for geo or indi, returns 0.
        Select Case SpellType

            Case 1 'geo

                spellHaste = (((TotalSkill / 900) * 282) + 25 + (GeomancyPlus * 12)) * (SpellBoost / 100)

            Case 2 'indi

                spellHaste = (((TotalSkill / 900) * 282) + 25 + (GeomancyPlus * 12)) * (SpellBoost / 100)

            Case 3 'conv

                spellHaste = ((TotalSkill / 900) * 282) + 25


        End Select

        Return ffcMath.SafeFloor(spellHaste)

    End Function


    Private Sub ClearEquipmentHaste()
        ' Blank boxes read as 0 through Val, so clearing them means zero equipment haste.
        txtDelayHasteMain.Text = ""
        txtDelayHasteSub.Text = ""
        txtDelayHasteRanged.Text = ""
        txtDelayHasteAmmo.Text = ""
        txtDelayHasteHead.Text = ""
        txtDelayHasteNeck.Text = ""
        txtDelayHasteEar1.Text = ""
        txtDelayHasteEar2.Text = ""
        txtDelayHasteBody.Text = ""
        txtDelayHasteHands.Text = ""
        txtDelayHasteRing1.Text = ""
        txtDelayHasteRing2.Text = ""
        txtDelayHasteBack.Text = ""
        txtDelayHasteWaist.Text = ""
        txtDelayHasteLegs.Text = ""
        txtDelayHasteFeet.Text = ""

    End Sub

    Private Sub ClearEquipmentDualWield()
        ' Blank dual wield boxes count as 0 in ReturnEquipmentDualWield.
        txtDelayDualWieldMain.Text = ""
        txtDelayDualWieldSub.Text = ""
        txtDelayDualWieldRanged.Text = ""
        txtDelayDualWieldAmmo.Text = ""
        txtDelayDualWieldHead.Text = ""
        txtDelayDualWieldNeck.Text = ""
        txtDelayDualWieldEar1.Text = ""
        txtDelayDualWieldEar2.Text = ""
        txtDelayDualWieldBody.Text = ""
        txtDelayDualWieldHands.Text = ""
        txtDelayDualWieldRing1.Text = ""
        txtDelayDualWieldRing2.Text = ""
        txtDelayDualWieldBack.Text = ""
        txtDelayDualWieldWaist.Text = ""
        txtDelayDualWieldLegs.Text = ""
        txtDelayDualWieldFeet.Text = ""

    End Sub
    Private Sub ClearEquipmentMartialArts()
        ' Blank martial arts boxes count as 0 in ReturnEquipmentMartialArts.
        txtDelayMartialArtsMain.Text = ""
        txtDelayMartialArtsSub.Text = ""
        txtDelayMartialArtsRanged.Text = ""
        txtDelayMartialArtsAmmo.Text = ""
        txtDelayMartialArtsHead.Text = ""
        txtDelayMartialArtsNeck.Text = ""
        txtDelayMartialArtsEar1.Text = ""
        txtDelayMartialArtsEar2.Text = ""
        txtDelayMartialArtsBody.Text = ""
        txtDelayMartialArtsHands.Text = ""
        txtDelayMartialArtsRing1.Text = ""
        txtDelayMartialArtsRing2.Text = ""
        txtDelayMartialArtsBack.Text = ""
        txtDelayMartialArtsWaist.Text = ""
        txtDelayMartialArtsLegs.Text = ""
        txtDelayMartialArtsFeet.Text = ""

    End Sub

    Private Sub ClearEquipmentStoreTP()
        ' Blank store TP boxes count as 0 the next time CalculateEquipmentStoreTP runs.
        txtDelayStoreTPMain.Text = ""
        txtDelayStoreTPSub.Text = ""
        txtDelayStoreTPRanged.Text = ""
        txtDelayStoreTPAmmo.Text = ""
        txtDelayStoreTPHead.Text = ""
        txtDelayStoreTPNeck.Text = ""
        txtDelayStoreTPEar1.Text = ""
        txtDelayStoreTPEar2.Text = ""
        txtDelayStoreTPBody.Text = ""
        txtDelayStoreTPHands.Text = ""
        txtDelayStoreTPRing1.Text = ""
        txtDelayStoreTPRing2.Text = ""
        txtDelayStoreTPBack.Text = ""
        txtDelayStoreTPWaist.Text = ""
        txtDelayStoreTPLegs.Text = ""
        txtDelayStoreTPFeet.Text = ""

    End Sub

    Private Sub ClearSpellHaste()
        chkDelayHaste.Checked = False
        chkDelayHasteII.Checked = False
        chkDelayHastega.Checked = False
        chkDelayHastegaII.Checked = False
        chkDelayRefueling.Checked = False
        chkDelayAnimatingWail.Checked = False
        chkDelayErraticFlutter.Checked = False
        chkDelayMightyGuard.Checked = False
        chkDelayEmbrava.Checked = False

    End Sub

    Private Sub ClearBardSongs()

        chkDelayMarchI.Checked = False
        chkDelayMarchII.Checked = False
        chkDelayMarchH.Checked = False
        ' The march enhancement slider goes back to 0 along with the song boxes.
        trbStatisticsDelayMarchEnhancement.Value = 0
        chkDelaySoulVoice.Checked = False
        chkDelayMarcato.Checked = False
        chkDelayBardTrust.Checked = False

    End Sub

    ''' <summary>
    ''' Resets both skill boxes to 450 and disables the geo inputs. The Geo, Indi, Entrust and trust
    ''' checkboxes are unchecked but left enabled.
    ''' </summary>
    Private Sub ClearGeoHaste()
        txtDelayGeoGeomancy.Enabled = False
        txtDelayGeoGeomancy.Text = "450"
        txtDelayGeoHandbell.Enabled = False
        txtDelayGeoHandbell.Text = "450"
        txtDelayGeoTotal.Enabled = False
        chkDelayGeoIdris.Enabled = False
        chkDelayGeoIdris.Checked = False
        chkDelayGeoNepoteDunna.Enabled = False
        chkDelayGeoNepoteDunna.Checked = False
        chkDelayGeoEminent.Enabled = False
        chkDelayGeoEminent.Checked = False
        chkDelayGeoEA.Enabled = False
        chkDelayGeoEA.Checked = False
        chkDelayGeoBoG.Enabled = False
        chkDelayGeoBoG.Checked = False
        chkDelayGeoBolster.Enabled = False
        chkDelayGeoBolster.Checked = False
        chkDelayGeoGeo.Checked = False
        chkDelayGeoIndi.Checked = False
        chkDelayGeoEntrust.Checked = False
        chkDelayGeoCornelia.Checked = False
        chkDelayGeoSylvieUC.Checked = False

    End Sub

    Private Sub ClearJobAbilityHaste()
        chkDelayDesperateBlows.Checked = False
        chkDelayHasteSamba.Checked = False
        chkDelayHasso.Checked = False
        ' Snapshot is cleared here, so ReturnSnapshotEquipment adds no merits afterwards.
        chkStatisticsDelaySnapshot.Checked = False
        chkDelaySpiritSurge.Checked = False

    End Sub

    Private Sub ClearAtmaHasteStoreTP()
        ' Clearing these removes the Atma haste bonuses in CalculateEquipmentHaste and the Atma
        ' store TP bonuses in CalculateEquipmentStoreTP.
        chkDelayAtmaAscendingOne.Checked = False
        chkDelayAtmaDeepDevourer.Checked = False
        chkDelayAtmaDunes.Checked = False
        chkDelayAtmaFutureFabulous.Checked = False
        chkDelayAtmaNightmares.Checked = False
        chkDelayAtmaWingedEnigma.Checked = False

    End Sub

    Private Sub ClearMiscHaste()
        chkDelaySwordStrap.Checked = False

    End Sub

    Private Sub ClearAftermath()
        ' Clearing both boxes removes the 102 Catastrophe bonus from CalculateEquipmentHaste.
        chkDelayCatastropheAG.Checked = False
        chkDelayCatastrophe.Checked = False

    End Sub

    Private Sub ClearCorsairRolls()
        ' Only the checkboxes are reset here; CalculateTP clears and disables the roll combo the
        ' next time it runs with the roll unchecked.
        chkStatisticsDelaySamuraiRoll.Checked = False
        chkStatisticsDelaySamuraiRollSAM.Checked = False
        chkStatisticsDelayBlitzersRoll.Checked = False

    End Sub

    ''' <summary>
    ''' Resets the whole delay tab: both jobs go to index 0, the weapon and weapon-skill inputs are
    ''' emptied, and then each group of equipment, buff and ability controls is reset through its
    ''' Clear helper.
    ''' </summary>
    Friend Sub ClearDelay()
        cmbDelayMainJob.SelectedIndex = 0
        cmbDelaySubJob.SelectedIndex = 0
        txtDelayWeaponMain.Text = ""
        txtDelayWeaponSub.Text = ""
        txtDelayWeaponSkillTPCustom.Text = ""
        numDelayWeaponSkillTPWSHits.Value = 0

        ClearEquipmentHaste()
        ClearEquipmentStoreTP()
        ClearEquipmentDualWield()
        ClearEquipmentMartialArts()
        ClearSpellHaste()
        ClearBardSongs()
        ClearGeoHaste()
        ClearJobAbilityHaste()
        ClearAtmaHasteStoreTP()
        ClearMiscHaste()
        ClearAftermath()
        ClearCorsairRolls()

    End Sub

End Class
