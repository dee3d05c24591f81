' Skill-cap inputs and results for the statistics form: three job combos, three level boxes and
' seven enhancement slots each call DetermineSkillCaps after their own input changes. Each
' enhancement slot pairs a skill combo with a merit combo and a gear text box.
' UpdateEnhancementMeritList rebuilds a slot's merit choices and clears its gear box when the
' slot's skill changes, and it runs before the recalculation. UpdatePlayer3JobSkillCaps adds up
' the slots into per-skill bonuses and fills the third column of result labels from a job's cap
' strings and the third level box. Level boxes take only digits and backspace while typing and are
' clamped to 99 whenever their text changes.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region " Statistics - Skill Caps "

    ''' <summary>
    ''' Fills the third column of skill-cap labels. JobCaps must hold at least 33 entries, indices 0
    ''' to 32. Each label gets ReturnSkillCap's result for one cap entry, the level in
    ''' txtStatisticsSkillCapsLevel3 and the summed enhancement bonus for that skill. Nothing is
    ''' cached between calls: the bonuses are rebuilt from the seven enhancement slots every time.
    ''' </summary>
    Private Sub UpdatePlayer3JobSkillCaps(ByVal JobCaps() As String)
        ' One bonus total per skill, indices 0 to 32. Index i collects the slots whose skill combo
        ' is at entry i + 1, because entry 0 of each combo means no skill.
        Dim lngSkillCapEquipment(32) As Integer
        Dim intLoopControl As Integer

        ' Initialize array
        For intLoopControl = 0 To 32
            lngSkillCapEquipment(intLoopControl) = 0
        Next

        ' Each chosen slot adds its merit count times two plus its gear number to its skill. For
        ' example, entry 3 with merit 4 and gear 5 adds 4*2 + 5 = 13 to index 2, and index 2 feeds
        ' the Sword label. The += means two slots on the same skill stack, so 13 plus another
        ' slot's 6 gives 19. Val reads only the leading number of each text, so gear typed as
        ' "abc" adds nothing.
        If cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements1Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements1Gear.Text)
        End If
        ' Slots 2 to 7 repeat slot 1's rule on their own controls, and slot order does not matter
        ' because the totals are only summed.
        If cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements2Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements2Gear.Text)
        End If
        If cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements3Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements3Gear.Text)
        End If
        If cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements4Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements4Gear.Text)
        End If
        If cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements5Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements5Gear.Text)
        End If
        If cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements6Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements6Gear.Text)
        End If
        If cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex > 0 Then
            lngSkillCapEquipment(cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndex - 1) += Val(cmbStatisticsSkillCapsSkillEnhancements7Merits.Text) * 2 + Val(txtStatisticsSkillCapsSkillEnhancements7Gear.Text)
        End If

        ' The level is read through Val again for each label, so every skill in the column uses
        ' the same level. For labels 0 to 24, the JobCaps index and the bonus index are the same.
        lblStatisticsSkillCapsHandtoHand3.Text = ReturnSkillCap(JobCaps(0), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(0)) : lblStatisticsSkillCapsDagger3.Text = ReturnSkillCap(JobCaps(1), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(1)) : lblStatisticsSkillCapsSword3.Text = ReturnSkillCap(JobCaps(2), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(2))
        lblStatisticsSkillCapsGreatSword3.Text = ReturnSkillCap(JobCaps(3), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(3)) : lblStatisticsSkillCapsAxe3.Text = ReturnSkillCap(JobCaps(4), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(4)) : lblStatisticsSkillCapsGreatAxe3.Text = ReturnSkillCap(JobCaps(5), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(5))
        lblStatisticsSkillCapsScythe3.Text = ReturnSkillCap(JobCaps(6), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(6)) : lblStatisticsSkillCapsPolearm3.Text = ReturnSkillCap(JobCaps(7), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(7)) : lblStatisticsSkillCapsKatana3.Text = ReturnSkillCap(JobCaps(8), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(8))
        lblStatisticsSkillCapsGreatKatana3.Text = ReturnSkillCap(JobCaps(9), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(9)) : lblStatisticsSkillCapsClub3.Text = ReturnSkillCap(JobCaps(10), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(10)) : lblStatisticsSkillCapsStaff3.Text = ReturnSkillCap(JobCaps(11), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(11))
        lblStatisticsSkillCapsArchery3.Text = ReturnSkillCap(JobCaps(12), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(12)) : lblStatisticsSkillCapsMarksmanship3.Text = ReturnSkillCap(JobCaps(13), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(13)) : lblStatisticsSkillCapsThrowing3.Text = ReturnSkillCap(JobCaps(14), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(14))
        ' Guard, Evasion and Shield use indices 15 to 17. Parrying on the next line uses 18, which
        ' ends the combat skills.
        lblStatisticsSkillCapsGuard3.Text = ReturnSkillCap(JobCaps(15), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(15)) : lblStatisticsSkillCapsEvasion3.Text = ReturnSkillCap(JobCaps(16), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(16)) : lblStatisticsSkillCapsShield3.Text = ReturnSkillCap(JobCaps(17), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(17))
        lblStatisticsSkillCapsParrying3.Text = ReturnSkillCap(JobCaps(18), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(18))
        ' The magic skills Divine to Dark use indices 19 to 24, still one to one.
        lblStatisticsSkillCapsDivine3.Text = ReturnSkillCap(JobCaps(19), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(19)) : lblStatisticsSkillCapsHealing3.Text = ReturnSkillCap(JobCaps(20), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(20)) : lblStatisticsSkillCapsEnhancing3.Text = ReturnSkillCap(JobCaps(21), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(21))
        lblStatisticsSkillCapsEnfeebling3.Text = ReturnSkillCap(JobCaps(22), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(22)) : lblStatisticsSkillCapsElemental3.Text = ReturnSkillCap(JobCaps(23), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(23)) : lblStatisticsSkillCapsDark3.Text = ReturnSkillCap(JobCaps(24), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(24))
        ' From here the bonus index no longer matches the JobCaps index. Singing, String and Wind
        ' take bonuses 27, 28 and 29. On the next line Ninjutsu takes 26 and Summoning takes 25.
        ' So enhancement entries 26 to 30 feed Summoning, Ninjutsu, Singing, String and Wind, in
        ' that order. Reordering the enhancement combo's items means changing these indices too.
        lblStatisticsSkillCapsSinging3.Text = ReturnSkillCap(JobCaps(25), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(27)) : lblStatisticsSkillCapsString3.Text = ReturnSkillCap(JobCaps(26), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(28)) : lblStatisticsSkillCapsWind3.Text = ReturnSkillCap(JobCaps(27), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(29))
        ' Blue Magic goes back to matching indices at 30, which is enhancement entry 31.
        lblStatisticsSkillCapsNinjutsu3.Text = ReturnSkillCap(JobCaps(28), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(26)) : lblStatisticsSkillCapsSummoning3.Text = ReturnSkillCap(JobCaps(29), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(25)) : lblStatisticsSkillCapsBlueMagic3.Text = ReturnSkillCap(JobCaps(30), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(30))
        ' Geomancy and Handbell use indices 31 and 32, the last element of the array, which
        ' enhancement entries 32 and 33 reach.
        lblStatisticsSkillCapsGeomancy3.Text = ReturnSkillCap(JobCaps(31), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(31)) : lblStatisticsSkillCapsHandbell3.Text = ReturnSkillCap(JobCaps(32), Val(txtStatisticsSkillCapsLevel3.Text), lngSkillCapEquipment(32))
    End Sub

    ''' <summary>
    ''' Rebuilds the inputs of the one enhancement slot named by indexSelection, from 1 to 7; any
    ''' other value changes nothing. The slot's skill combo index picks the merit range: 0 disables
    ''' the merit combo and the gear box, 1 to 15 and 20 to 33 offer merits 0 to 8, and 16 to 19
    ''' offer 0 to 4.
    ''' </summary>
    Private Sub UpdateEnhancementMeritList(ByVal indexSelection As Integer)
        ' Shared item arrays for AddRange. The chosen merit text is later read with Val and
        ' doubled, so picking 8 gives 16 points before gear.
        Dim strZeroToFour() As String = {"0", "1", "2", "3", "4"}
        Dim strZeroToEight() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8"}

        If indexSelection = 1 Then
            ' BeginUpdate and EndUpdate wrap the slot's skill combo itself, not the merit combo
            ' whose items are replaced.
            cmbStatisticsSkillCapsSkillEnhancements1.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements1
                Select Case .SelectedIndex
                    ' Entry 0 means no skill. The merit list is emptied and both inputs are greyed
                    ' out, and UpdatePlayer3JobSkillCaps skips the slot because it only reads
                    ' slots whose index is above 0.
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements1Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements1Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements1Gear.Enabled = False
                    ' Example: entry 5 falls here and gets merits 0 to 8, while entry 17 falls in
                    ' the next case and gets only 0 to 4.
                    Case 1 To 15
                        ' The gear box is emptied on every skill change, even between two skills
                        ' that both allow merits, so a gear number entered for one skill is not
                        ' carried over to another.
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Text = ""
                        ' Clearing the items removes the previously selected merit along with the
                        ' list, so a count such as 8 from a 0 to 8 range is not kept when the new
                        ' range stops at 4.
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.AddRange(strZeroToFour)
                    ' Entries above 33 match no case and leave the slot's merit and gear controls
                    ' as they were.
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements1Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements1Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements1.EndUpdate()
        End If

        ' Slot 2 uses the same ranges as slot 1. If the skill list changes, all seven blocks need
        ' the same new bounds.
        If indexSelection = 2 Then
            cmbStatisticsSkillCapsSkillEnhancements2.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements2
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements2Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements2Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements2Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements2Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements2Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements2.EndUpdate()
        End If

        If indexSelection = 3 Then
            cmbStatisticsSkillCapsSkillEnhancements3.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements3
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements3Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements3Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements3Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements3Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements3Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements3.EndUpdate()
        End If

        If indexSelection = 4 Then
            cmbStatisticsSkillCapsSkillEnhancements4.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements4
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements4Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements4Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements4Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements4Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements4Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements4.EndUpdate()
        End If

        If indexSelection = 5 Then
            cmbStatisticsSkillCapsSkillEnhancements5.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements5
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements5Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements5Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements5Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements5Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements5Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements5.EndUpdate()
        End If

        If indexSelection = 6 Then
            cmbStatisticsSkillCapsSkillEnhancements6.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements6
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements6Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements6Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements6Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements6Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements6Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements6.EndUpdate()
        End If

        ' Slot 7 is the last block and uses the same ranges and resets as the others.
        If indexSelection = 7 Then
            cmbStatisticsSkillCapsSkillEnhancements7.BeginUpdate()
            With cmbStatisticsSkillCapsSkillEnhancements7
                Select Case .SelectedIndex
                    Case 0
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements7Merits.Enabled = False
                        txtStatisticsSkillCapsSkillEnhancements7Gear.Text = "" : txtStatisticsSkillCapsSkillEnhancements7Gear.Enabled = False
                    Case 1 To 15
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.AddRange(strZeroToEight)
                    Case 16 To 19
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.AddRange(strZeroToFour)
                    Case 20 To 33
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Enabled = True : txtStatisticsSkillCapsSkillEnhancements7Gear.Text = ""
                        cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.Clear() : cmbStatisticsSkillCapsSkillEnhancements7Merits.Items.AddRange(strZeroToEight)
                End Select
            End With
            cmbStatisticsSkillCapsSkillEnhancements7.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Drops any typed character that is not a digit or backspace by marking the key press as
    ''' handled. IsNumeric is given a single character here, so a lone decimal point or minus sign
    ''' is rejected.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStatisticsSkillCapsLevel.KeyPress
        ' Not and And evaluate both sides, so a key is dropped only when it is neither a digit nor
        ' backspace.
        If Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStatisticsSkillCapsLevel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStatisticsSkillCapsLevel.TextChanged
        ' Clamps the level to 99. Assigning Text raises TextChanged again. The nested call sees
        ' 99, passes the check and recalculates, and then this call recalculates once more.
        ' Example: typing 1, 5, 0 gives 15 and then 150, which becomes 99.
        If Val(txtStatisticsSkillCapsLevel.Text) > 99 Then txtStatisticsSkillCapsLevel.Text = 99.ToString

        ' All three job names are passed, so every result column is refreshed even though only the
        ' first level changed.
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' The same digit and backspace filter, applied to the second level box.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsLevel2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStatisticsSkillCapsLevel2.KeyPress
        If Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same clamp to 99 and full recalculation as the first level box, applied to the second.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsLevel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStatisticsSkillCapsLevel2.TextChanged
        If Val(txtStatisticsSkillCapsLevel2.Text) > 99 Then txtStatisticsSkillCapsLevel2.Text = 99.ToString

        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' The same digit and backspace filter, applied to the third level box, which
    ''' UpdatePlayer3JobSkillCaps reads.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsLevel3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStatisticsSkillCapsLevel3.KeyPress
        If Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same clamp and recalculation, applied to the third level box.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsLevel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStatisticsSkillCapsLevel3.TextChanged
        If Val(txtStatisticsSkillCapsLevel3.Text) > 99 Then txtStatisticsSkillCapsLevel3.Text = 99.ToString

        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' One handler serves all three job combos. It ignores sender and passes each combo's current
    ''' text, so changing any job refreshes every column.
    ''' </summary>
    Private Sub cmbStatisticsSkillCapsJob_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsJob.SelectedIndexChanged, cmbStatisticsSkillCapsJob2.SelectedIndexChanged, cmbStatisticsSkillCapsJob3.SelectedIndexChanged
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' The order matters here. The merit list and gear box are reset first, so the recalculation
    ''' that follows reads the slot's new state and not the merit and gear entered for its previous
    ''' skill.
    ''' </summary>
    Private Sub cmbStatisticsSkillCapsSkillEnhancements1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements1.SelectedIndexChanged
        Call UpdateEnhancementMeritList(1)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' The same reset-then-recalculate sequence, for enhancement slot 2.
    ''' </summary>
    Private Sub cmbStatisticsSkillCapsSkillEnhancements2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements2.SelectedIndexChanged
        Call UpdateEnhancementMeritList(2)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

#End Region

End Class
