Imports FFXICalculator.Functions

Partial Public Class frmStatistics
    Inherits Form

#Region "Statistic Subroutines"

    ''' <summary>
    ''' Fills Player 1's skill cap labels from JobCaps, which needs at least 33 entries (0 to 32),
    ''' one per skill in label order.
    ''' </summary>
    Private Sub UpdatePlayer1JobSkillCaps(ByVal JobCaps() As String)
        ' Updates a Player's Job's Skill Caps based on their Job's Skill Cap levels

        Dim MeritSkills(32) As Integer
        ' MeritSkills has 33 slots, 0 to 32, one per skill label. Each starts at 0 so that a skill
        ' no enhancement row picks passes a bonus of 0 to ReturnSkillCap.
        For IntCounter = 0 To 32
            MeritSkills(IntCounter) = 0
        Next

        ' Entry 0 of each enhancement list means no skill chosen, so entry N adds to MeritSkills(N
        ' - 1). The list can hold at most 34 entries, since an index above 33 falls outside
        ' MeritSkills.
        If cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex > 0 Then
            ' The bonus is two per merit plus the gear value. For example, 4 merits and 5 gear
            ' give 2 * 4 + 5 = 13.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements1Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements1Gear.Text))
        End If

        ' The rows add into the array with +=, so two rows that pick the same skill stack. For
        ' example, row 1 with 4 merits and 5 gear plus row 2 with 2 merits and 0 gear on that
        ' skill gives 13 + 4 = 17.
        If cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex > 0 Then
            ' Val reads only the leading number of the text, so a blank or non-numeric merits or
            ' gear box adds 0. A negative number lowers the bonus.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements2Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements2Gear.Text))
        End If

        ' A list with nothing selected has SelectedIndex -1, which also fails the > 0 test, so
        ' that row is skipped like entry 0.
        If cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex > 0 Then
            ' Val returns a Double, and the sum is narrowed into the Integer slot. A fractional
            ' gear value such as 2.5 is rounded to the nearest even whole number when it is
            ' stored.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements3Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements3Gear.Text))
        End If

        ' The seven rows are checked independently and in order. Because they only add, reordering
        ' them does not change the totals.
        If cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements4Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements4Gear.Text))
        End If

        ' Each row is a selection list, a merits list and a gear text box, and each row reads its
        ' own three controls.
        If cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements5Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements5Gear.Text))
        End If

        ' The merits value comes from the list's Text rather than its SelectedIndex, so the shown
        ' text is what counts.
        If cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements6Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements6Gear.Text))
        End If

        ' After this last row, each slot holds the summed bonus for its skill, or 0 if no row
        ' chose it.
        If cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements7Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements7Gear.Text))
        End If

        ' The level is read with Val, so an empty level box is passed as 0.
        lblStatisticsSkillCapsHandtoHand.Text = ReturnSkillCap(JobCaps(0), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(0))
        ' Every label repeats the same call with its own JobCaps entry and bonus slot. The level
        ' box is read again for each label rather than once.
        lblStatisticsSkillCapsDagger.Text = ReturnSkillCap(JobCaps(1), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(1))
        lblStatisticsSkillCapsSword.Text = ReturnSkillCap(JobCaps(2), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(2))
        lblStatisticsSkillCapsGreatSword.Text = ReturnSkillCap(JobCaps(3), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(3))
        lblStatisticsSkillCapsAxe.Text = ReturnSkillCap(JobCaps(4), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(4))
        lblStatisticsSkillCapsGreatAxe.Text = ReturnSkillCap(JobCaps(5), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(5))
        lblStatisticsSkillCapsScythe.Text = ReturnSkillCap(JobCaps(6), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(6))
        lblStatisticsSkillCapsPolearm.Text = ReturnSkillCap(JobCaps(7), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(7))
        lblStatisticsSkillCapsKatana.Text = ReturnSkillCap(JobCaps(8), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(8))
        lblStatisticsSkillCapsGreatKatana.Text = ReturnSkillCap(JobCaps(9), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(9))
        lblStatisticsSkillCapsClub.Text = ReturnSkillCap(JobCaps(10), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(10))
        lblStatisticsSkillCapsStaff.Text = ReturnSkillCap(JobCaps(11), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(11))

        ' The ranged and defensive skills, JobCaps 12 to 18, still use the same index for the cap
        ' and the bonus.
        lblStatisticsSkillCapsArchery.Text = ReturnSkillCap(JobCaps(12), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(12))
        lblStatisticsSkillCapsMarksmanship.Text = ReturnSkillCap(JobCaps(13), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(13))
        lblStatisticsSkillCapsThrowing.Text = ReturnSkillCap(JobCaps(14), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(14))
        lblStatisticsSkillCapsGuard.Text = ReturnSkillCap(JobCaps(15), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(15))
        lblStatisticsSkillCapsEvasion.Text = ReturnSkillCap(JobCaps(16), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(16))
        lblStatisticsSkillCapsShield.Text = ReturnSkillCap(JobCaps(17), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(17))
        lblStatisticsSkillCapsParrying.Text = ReturnSkillCap(JobCaps(18), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(18))

        ' The magic skills, JobCaps 19 to 24, also use matching indices. Enhancement entry 20
        ' therefore reaches MeritSkills(19) and the Divine label.
        lblStatisticsSkillCapsDivine.Text = ReturnSkillCap(JobCaps(19), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(19))
        lblStatisticsSkillCapsHealing.Text = ReturnSkillCap(JobCaps(20), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(20))
        lblStatisticsSkillCapsEnhancing.Text = ReturnSkillCap(JobCaps(21), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(21))
        lblStatisticsSkillCapsEnfeebling.Text = ReturnSkillCap(JobCaps(22), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(22))
        lblStatisticsSkillCapsElemental.Text = ReturnSkillCap(JobCaps(23), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(23))
        lblStatisticsSkillCapsDark.Text = ReturnSkillCap(JobCaps(24), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(24))


        ' For these five skills the bonus index differs from the JobCaps index. Enhancement
        ' entries 26 to 30 (MeritSkills 25 to 29) are Summoning, Ninjutsu, Singing, String and
        ' Wind. JobCaps holds them as Singing, String, Wind, Ninjutsu, Summoning.
        lblStatisticsSkillCapsSinging.Text = ReturnSkillCap(JobCaps(25), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(27))
        ' Traced example: picking enhancement entry 28 stores into MeritSkills(27), which goes
        ' with JobCaps(25) to the Singing label above. Entry 29 reaches MeritSkills(28) and comes
        ' here, to String with JobCaps(26).
        lblStatisticsSkillCapsString.Text = ReturnSkillCap(JobCaps(26), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(28))
        ' Entry 30 reaches MeritSkills(29), the highest slot used in this swapped group, and pairs
        ' with JobCaps(27) for Wind.
        lblStatisticsSkillCapsWind.Text = ReturnSkillCap(JobCaps(27), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(29))
        ' Entry 27 reaches MeritSkills(26), which pairs with JobCaps(28) even though the slot
        ' number is two lower.
        lblStatisticsSkillCapsNinjutsu.Text = ReturnSkillCap(JobCaps(28), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(26))
        ' Entry 26 reaches MeritSkills(25), the first slot of the swapped group, and pairs with
        ' the last JobCaps entry in the group.
        lblStatisticsSkillCapsSummoning.Text = ReturnSkillCap(JobCaps(29), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(25))

        ' From index 30 on, the bonus index and the JobCaps index match again.
        lblStatisticsSkillCapsBlueMagic.Text = ReturnSkillCap(JobCaps(30), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(30))
        ' Enhancement entry 32 lands in MeritSkills(31) and applies here.
        lblStatisticsSkillCapsGeomancy.Text = ReturnSkillCap(JobCaps(31), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(31))
        ' JobCaps(32) is the highest index read, so an array with fewer than 33 entries throws
        ' IndexOutOfRangeException at the first missing index. Enhancement entry 33 reaches
        ' MeritSkills(32), the last slot.
        lblStatisticsSkillCapsHandbell.Text = ReturnSkillCap(JobCaps(32), Val(txtStatisticsSkillCapsLevel.Text), MeritSkills(32))

    End Sub

    ''' <summary>
    ''' Fills Player 2's labels the same way as Player 1. Only the level box and the target labels
    ''' differ.
    ''' </summary>
    Private Sub UpdatePlayer2JobSkillCaps(ByVal JobCaps() As String)
        ' Updates a Player's Job's Skill Caps based on their Job's Skill Cap levels

        Dim MeritSkills(32) As Integer
        ' Player 2 builds its own local array and shares no state with Player 1's method. Neither
        ' method changes the controls it reads, so they can be called in either order.
        For IntCounter = 0 To 32
            MeritSkills(IntCounter) = 0
        Next

        ' These seven enhancement rows are the same controls Player 1 reads, so both players get
        ' identical bonuses.
        If cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex > 0 Then
            ' The bonus steps are line-for-line the same as Player 1's, so the same control values
            ' give the same MeritSkills array.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements1Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements1Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex > 0 Then
            ' Stacking, rounding and blank-box handling work as in Player 1: the values add, are
            ' narrowed to Integer and treat non-numeric text as 0.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements2Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements2Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements3Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements3Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex > 0 Then
            ' A row left at entry 0 or with no selection adds nothing here either.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements4Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements4Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements5Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements5Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex > 0 Then
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements6Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements6Gear.Text))
        End If

        If cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex > 0 Then
            ' A selection index above 33 would fall outside MeritSkills in this method too,
            ' because the array sizes match.
            MeritSkills(cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex - 1) += (2 * Val(cmbStatisticsSkillCapsSkillEnhancements7Merits.Text)) + (Val(txtStatisticsSkillCapsSkillEnhancements7Gear.Text))
        End If


        ' The level comes from Player 2's own box, so only the level separates the two columns
        ' when the jobs match.
        lblStatisticsSkillCapsHandtoHand2.Text = ReturnSkillCap(JobCaps(0), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(0))
        ' The target labels carry a 2 suffix. The JobCaps and bonus indices match Player 1's
        ' mapping one for one.
        lblStatisticsSkillCapsDagger2.Text = ReturnSkillCap(JobCaps(1), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(1))
        lblStatisticsSkillCapsSword2.Text = ReturnSkillCap(JobCaps(2), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(2))
        lblStatisticsSkillCapsGreatSword2.Text = ReturnSkillCap(JobCaps(3), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(3))
        lblStatisticsSkillCapsAxe2.Text = ReturnSkillCap(JobCaps(4), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(4))
        lblStatisticsSkillCapsGreatAxe2.Text = ReturnSkillCap(JobCaps(5), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(5))
        lblStatisticsSkillCapsScythe2.Text = ReturnSkillCap(JobCaps(6), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(6))
        lblStatisticsSkillCapsPolearm2.Text = ReturnSkillCap(JobCaps(7), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(7))
        lblStatisticsSkillCapsKatana2.Text = ReturnSkillCap(JobCaps(8), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(8))
        lblStatisticsSkillCapsGreatKatana2.Text = ReturnSkillCap(JobCaps(9), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(9))
        lblStatisticsSkillCapsClub2.Text = ReturnSkillCap(JobCaps(10), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(10))
        lblStatisticsSkillCapsStaff2.Text = ReturnSkillCap(JobCaps(11), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(11))

        ' The ranged and defensive group keeps matching indices, as in Player 1.
        lblStatisticsSkillCapsArchery2.Text = ReturnSkillCap(JobCaps(12), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(12))
        lblStatisticsSkillCapsMarksmanship2.Text = ReturnSkillCap(JobCaps(13), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(13))
        lblStatisticsSkillCapsThrowing2.Text = ReturnSkillCap(JobCaps(14), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(14))
        lblStatisticsSkillCapsGuard2.Text = ReturnSkillCap(JobCaps(15), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(15))
        lblStatisticsSkillCapsEvasion2.Text = ReturnSkillCap(JobCaps(16), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(16))
        lblStatisticsSkillCapsShield2.Text = ReturnSkillCap(JobCaps(17), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(17))
        lblStatisticsSkillCapsParrying2.Text = ReturnSkillCap(JobCaps(18), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(18))

        ' The magic group from JobCaps 19 to 24 also keeps matching indices.
        lblStatisticsSkillCapsDivine2.Text = ReturnSkillCap(JobCaps(19), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(19))
        lblStatisticsSkillCapsHealing2.Text = ReturnSkillCap(JobCaps(20), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(20))
        lblStatisticsSkillCapsEnhancing2.Text = ReturnSkillCap(JobCaps(21), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(21))
        lblStatisticsSkillCapsEnfeebling2.Text = ReturnSkillCap(JobCaps(22), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(22))
        lblStatisticsSkillCapsElemental2.Text = ReturnSkillCap(JobCaps(23), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(23))
        lblStatisticsSkillCapsDark2.Text = ReturnSkillCap(JobCaps(24), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(24))


        ' This uses the same swapped bonus indices as Player 1: Singing, String and Wind read 27
        ' to 29, Ninjutsu reads 26 and Summoning reads 25. Any change must be made in both
        ' methods.
        lblStatisticsSkillCapsSinging2.Text = ReturnSkillCap(JobCaps(25), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(27))
        ' String pairs JobCaps(26) with MeritSkills(28), which enhancement entry 29 fills.
        lblStatisticsSkillCapsString2.Text = ReturnSkillCap(JobCaps(26), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(28))
        ' Wind pairs JobCaps(27) with MeritSkills(29), which enhancement entry 30 fills.
        lblStatisticsSkillCapsWind2.Text = ReturnSkillCap(JobCaps(27), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(29))
        ' Ninjutsu pairs JobCaps(28) with MeritSkills(26), which enhancement entry 27 fills.
        lblStatisticsSkillCapsNinjutsu2.Text = ReturnSkillCap(JobCaps(28), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(26))
        ' Summoning pairs JobCaps(29) with MeritSkills(25), which enhancement entry 26 fills.
        lblStatisticsSkillCapsSummoning2.Text = ReturnSkillCap(JobCaps(29), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(25))

        ' From here the indices match again, so Blue Magic uses MeritSkills(30), which enhancement
        ' entry 31 fills.
        lblStatisticsSkillCapsBlueMagic2.Text = ReturnSkillCap(JobCaps(30), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(30))
        lblStatisticsSkillCapsGeomancy2.Text = ReturnSkillCap(JobCaps(31), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(31))
        ' As with Player 1, JobCaps must reach index 32 or this line throws before the Handbell
        ' label is set. Labels assigned earlier in the method keep their new values.
        lblStatisticsSkillCapsHandbell2.Text = ReturnSkillCap(JobCaps(32), Val(txtStatisticsSkillCapsLevel2.Text), MeritSkills(32))

    End Sub

#End Region

End Class
