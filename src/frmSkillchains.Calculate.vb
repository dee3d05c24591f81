' Runs the skillchain search for this form and keeps the six weapon skill drop-downs in step with
' the chosen weapons. DetermineSkillchains copies the option boxes into a SkillchainCalculator. It
' then builds a table from the consecutively filled weapon slots, runs the search, appends either
' the result or a count message to rtbDisplaySkillchains, and stores the elapsed time in the
' shared timing fields. UpdateWeaponSkills rebuilds the drop-downs with
' UpdatingSkillchainsInterface raised, and DetermineSkillchains skips its search while that flag
' or UpdatingSkillchainsInterfaceSwap is set. ReturnCheckedItems turns a checked list into the
' comma-joined text the table carries.
Partial Public Class frmSkillchains
    Inherits System.Windows.Forms.Form

    'designer variable placement

    'skillchain calculator variable placement


    Private Sub DetermineSkillchains()

        'skillchain calculator support
        Dim tmpSkillchainCalculator As New SkillchainCalculator
        ' ReturnSkillchains fills this object rather than returning one, so it is created up front
        ' and read afterwards for Count and ToString.
        Dim tmpSkillchainCalculatorResult As New SkillchainCalculatorResult

        'skillchain variable declaration
        Dim tmpWeaponSkillsOpener As String(,)

        'note the start time
        StartTime = Date.Now

        'settings determination
        'skillchain settings 1 of 3
        tmpSkillchainCalculator.RelicSetting = chkSkillchainsRelic.Checked
        ' Every option box maps one-to-one onto a calculator property, and all are copied before
        ' the guard below, so they are set even when no search runs.
        tmpSkillchainCalculator.MythicSetting = chkSkillchainsMythic.Checked
        tmpSkillchainCalculator.EmpyreanSetting = chkSkillchainsEmpyrean.Checked
        tmpSkillchainCalculator.MeritSetting = chkSkillchainsMerit.Checked
        tmpSkillchainCalculator.QuestSetting = chkSkillchainsQuest.Checked
        tmpSkillchainCalculator.CampaignSetting = chkSkillchainsCampaign.Checked
        tmpSkillchainCalculator.TrustSetting = chkSkillchainsTrust.Checked

        'skillchain settings 2 of 3
        tmpSkillchainCalculator.SCLevel1Setting = chkLevel1.Checked
        tmpSkillchainCalculator.SCLevel2Setting = chkLevel2.Checked
        tmpSkillchainCalculator.SCLevel3Setting = chkLevel3.Checked
        tmpSkillchainCalculator.SCLevel4Setting = chkLevel4.Checked
        ' The aeonic level is sent only when its box is ticked. Ticked with the spinner at 2 sends
        ' 2, and unticked sends 0 whatever the spinner shows.
        If chkLevel4AM.Checked = True Then tmpSkillchainCalculator.SCAeonicLevel = numLevel4AM.Value Else tmpSkillchainCalculator.SCAeonicLevel = 0

        'skillchain settings 3 of 3
        tmpSkillchainCalculator.WeaknessFireSetting = chkWeaknessFire.Checked
        tmpSkillchainCalculator.WeaknessLightningSetting = chkWeaknessLightning.Checked
        tmpSkillchainCalculator.WeaknessWindSetting = chkWeaknessWind.Checked
        tmpSkillchainCalculator.WeaknessEarthSetting = chkWeaknessEarth.Checked
        tmpSkillchainCalculator.WeaknessIceSetting = chkWeaknessIce.Checked
        tmpSkillchainCalculator.WeaknessWaterSetting = chkWeaknessWater.Checked
        tmpSkillchainCalculator.WeaknessDarkSetting = chkWeaknessDark.Checked
        tmpSkillchainCalculator.WeaknessLightSetting = chkWeaknessLight.Checked
        ' This array is positional: index 0 is the two-step box and index 4 the six-step box, so
        ' the order of the boxes here must not change.
        tmpSkillchainCalculator.SCStepsSetting = New Boolean() {chkSkillchainsSteps2.Checked, chkSkillchainsSteps3.Checked, chkSkillchainsSteps4.Checked, chkSkillchainsSteps5.Checked, chkSkillchainsSteps6.Checked}

        'skillchain determination (minimum requirement: at least 2 active weapons... weaponskills not needed)
        If UpdatingSkillchainsInterface = False And UpdatingSkillchainsInterfaceSwap = False AndAlso _
            (Not (cmbWeapon1.SelectedItem = Nothing Or cmbWeapon1.SelectedItem = "") And _
            Not (cmbWeapon2.SelectedItem = Nothing Or cmbWeapon2.SelectedItem = "") And _
            (lblWeaponSkill1.Text <> "" And lblWeaponSkill2.Text <> "")) _
            Then
            'assume only at least the first two active weapons are selected
            tmpWeaponSkillsOpener = New String(1, 1) {{cmbWeapon1.SelectedItem, ReturnCheckedItems(clbWeaponSkill1)}, _
                                               {cmbWeapon2.SelectedItem, ReturnCheckedItems(clbWeaponSkill2)}}
            'and third if selected
            If Not (cmbWeapon3.SelectedItem = Nothing Or cmbWeapon3.SelectedItem = "") And _
            (lblWeaponSkill3.Text <> "") Then
                'and fourth if selected
                If Not (cmbWeapon4.SelectedItem = Nothing Or cmbWeapon4.SelectedItem = "") And _
                (lblWeaponSkill4.Text <> "") Then
                    'and fifth if selected
                    If Not (cmbWeapon5.SelectedItem = Nothing Or cmbWeapon5.SelectedItem = "") And _
                    (lblWeaponSkill5.Text <> "") Then
                        'and sixth if selected
                        If Not (cmbWeapon6.SelectedItem = Nothing Or cmbWeapon6.SelectedItem = "") And _
                        (lblWeaponSkill6.Text <> "") Then
                            'all six selected
                            tmpWeaponSkillsOpener = New String(5, 1) {{cmbWeapon1.SelectedItem, ReturnCheckedItems(clbWeaponSkill1)}, _
                                           {cmbWeapon2.SelectedItem, ReturnCheckedItems(clbWeaponSkill2)}, _
                                           {cmbWeapon3.SelectedItem, ReturnCheckedItems(clbWeaponSkill3)}, _
                                           {cmbWeapon4.SelectedItem, ReturnCheckedItems(clbWeaponSkill4)}, _
                                           {cmbWeapon5.SelectedItem, ReturnCheckedItems(clbWeaponSkill5)}, _
                                           {cmbWeapon6.SelectedItem, ReturnCheckedItems(clbWeaponSkill6)}}
                        Else
                            'five selected
                            tmpWeaponSkillsOpener = New String(4, 1) {{cmbWeapon1.SelectedItem, ReturnCheckedItems(clbWeaponSkill1)}, _
                                           {cmbWeapon2.SelectedItem, ReturnCheckedItems(clbWeaponSkill2)}, _
                                           {cmbWeapon3.SelectedItem, ReturnCheckedItems(clbWeaponSkill3)}, _
                                           {cmbWeapon4.SelectedItem, ReturnCheckedItems(clbWeaponSkill4)}, _
                                           {cmbWeapon5.SelectedItem, ReturnCheckedItems(clbWeaponSkill5)}}
                        End If
                    Else
                        'four selected
                        tmpWeaponSkillsOpener = New String(3, 1) {{cmbWeapon1.SelectedItem, ReturnCheckedItems(clbWeaponSkill1)}, _
                                           {cmbWeapon2.SelectedItem, ReturnCheckedItems(clbWeaponSkill2)}, _
                                           {cmbWeapon3.SelectedItem, ReturnCheckedItems(clbWeaponSkill3)}, _
                                           {cmbWeapon4.SelectedItem, ReturnCheckedItems(clbWeaponSkill4)}}
                    End If
                Else
                    'three selected
                    tmpWeaponSkillsOpener = New String(2, 1) {{cmbWeapon1.SelectedItem, ReturnCheckedItems(clbWeaponSkill1)}, _
                                       {cmbWeapon2.SelectedItem, ReturnCheckedItems(clbWeaponSkill2)}, _
                                       {cmbWeapon3.SelectedItem, ReturnCheckedItems(clbWeaponSkill3)}}
                End If
            End If

            ' Rows are weapons in slot order, with column 0 the weapon name and column 1 the
            ' comma-joined checked skills or -Any Weapon Skill-. Slots are only taken while
            ' consecutive, so with weapons 1, 2, 3 and 5 filled but 4 empty, the nested checks
            ' stop at 4 and a three-row table is passed. A slot counts as ready by its
            ' lblWeaponSkill label being non-empty, yet the skills sent come from its
            ' clbWeaponSkill list.
            tmpSkillchainCalculator.ReturnSkillchains(tmpWeaponSkillsOpener, tmpSkillchainCalculatorResult)

            'cache search time
            SearchDuration = Date.Now.Subtract(StartTime)
            ' Whole seconds and the millisecond remainder are split for display: a 2345 ms search
            ' gives SearchS = 2 and SearchMS = 345, shown as 2.345 seconds.
            SearchMS = SearchDuration.TotalMilliseconds
            SearchS = Math.Floor(SearchMS / 1000)
            SearchMS = SearchMS Mod 1000
            TimeDisplay = Format(SearchS, "###0") & "." & Format(SearchMS, "000") & " seconds"

            'attempt data output only if less than 200,000 lines anticipated
            If tmpSkillchainCalculatorResult.Count > 200000 Then
                ' Output is appended to the box, not replacing it. Above 200,000 results only the
                ' count is written, for example 250000 appears as 250,000 skillchains, and
                ' ToString is not called at all.
                rtbDisplaySkillchains.Text &= "Your search generated " & Format(tmpSkillchainCalculatorResult.Count, "###,###,###") & " skillchains. Please narrow your search options."
            Else
                rtbDisplaySkillchains.Text &= tmpSkillchainCalculatorResult.ToString()
            End If
        End If

        'set search time preliminary statistics
        SearchDuration = Date.Now.Subtract(StartTime)
        ' Timing is taken again here so TimeDisplay is set even when the guard skipped the search;
        ' after a search it overwrites the value just computed with a slightly later one.
        SearchMS = SearchDuration.TotalMilliseconds
        SearchS = Math.Floor(SearchMS / 1000)
        SearchMS = SearchMS Mod 1000
        TimeDisplay = Format(SearchS, "###0") & "." & Format(SearchMS, "000") & " seconds"

    End Sub
    ''' <summary>
    ''' Each checked entry is followed by a comma, so two ticked skills X and Y give "X,Y,". With
    ''' nothing ticked it returns -Any Weapon Skill- instead of an empty string, and the table
    ''' carries that as the skill field.
    ''' </summary>
    Private Function ReturnCheckedItems(ByVal checkedlistbox As CheckedListBox) As String
        ReturnCheckedItems = ""
        For Each itemChecked As String In checkedlistbox.CheckedItems
            ReturnCheckedItems = ReturnCheckedItems & itemChecked & ","
        Next
        'return all weapon skills for a nonspecific weapon skill
        If ReturnCheckedItems = "" Then Return "-Any Weapon Skill-"
    End Function
    ''' <summary>
    ''' Rebuilds all six skill drop-downs from the current weapons in four passes: remember each old
    ''' choice, refill the lists, clear slots after an empty one, then restore. The guard flag stays
    ''' raised throughout so the code's own index changes do not start a search.
    ''' </summary>
    Private Sub UpdateWeaponSkills()

        'weapon skill cache
        Dim tmpWeaponSkill1 As String = 0
        Dim tmpWeaponSkill2 As String = 0
        Dim tmpWeaponSkill3 As String = 0
        Dim tmpWeaponSkill4 As String = 0
        Dim tmpWeaponSkill5 As String = 0
        Dim tmpWeaponSkill6 As String = 0

        'item cache
        Dim tmpWeaponSkillItem1 As String = ""
        ' First Run marks a slot that has no earlier choice to restore.
        Dim tmpWeaponSkillItem2 As String = ""
        Dim tmpWeaponSkillItem3 As String = ""
        Dim tmpWeaponSkillItem4 As String = ""
        Dim tmpWeaponSkillItem5 As String = ""
        Dim tmpWeaponSkillItem6 As String = ""

        'protect against recognizing item changes by code
        UpdatingSkillchainsInterface = True

        'begin updating weapon skills
        cmbWeaponSkill1.BeginUpdate()
        ' Paired with EndUpdate further down, this holds back redrawing while the lists are
        ' cleared and refilled.
        cmbWeaponSkill2.BeginUpdate()
        cmbWeaponSkill3.BeginUpdate()
        cmbWeaponSkill4.BeginUpdate()
        cmbWeaponSkill5.BeginUpdate()
        cmbWeaponSkill6.BeginUpdate()

        'see if its first run or not
        If cmbWeaponSkill1.Text = "" Or cmbWeaponSkill1.SelectedIndex < 1 Then
            ' An empty box, or an index of 0 or below, counts as nothing to restore.
            tmpWeaponSkillItem1 = "First Run"
        Else
            ' The old index is kept, and the text of the entry at index 1 is stored as a
            ' fingerprint of the old list. After the rebuild, the same index only means the same
            ' skill if the list still starts the same way.
            tmpWeaponSkill1 = cmbWeaponSkill1.SelectedIndex
            cmbWeaponSkill1.SelectedIndex = 1
            tmpWeaponSkillItem1 = cmbWeaponSkill1.Text
        End If
        If cmbWeaponSkill2.Text = "" Or cmbWeaponSkill2.SelectedIndex < 1 Then
            tmpWeaponSkillItem2 = "First Run"
        Else
            tmpWeaponSkill2 = cmbWeaponSkill2.SelectedIndex
            cmbWeaponSkill2.SelectedIndex = 1
            tmpWeaponSkillItem2 = cmbWeaponSkill2.Text
        End If
        If cmbWeaponSkill3.Text = "" Or cmbWeaponSkill3.SelectedIndex < 1 Then
            tmpWeaponSkillItem3 = "First Run"
        Else
            tmpWeaponSkill3 = cmbWeaponSkill3.SelectedIndex
            cmbWeaponSkill3.SelectedIndex = 1
            tmpWeaponSkillItem3 = cmbWeaponSkill3.Text
        End If
        If cmbWeaponSkill4.Text = "" Or cmbWeaponSkill4.SelectedIndex < 1 Then
            tmpWeaponSkillItem4 = "First Run"
        Else
            tmpWeaponSkill4 = cmbWeaponSkill4.SelectedIndex
            cmbWeaponSkill4.SelectedIndex = 1
            tmpWeaponSkillItem4 = cmbWeaponSkill4.Text
        End If
        If cmbWeaponSkill5.Text = "" Or cmbWeaponSkill5.SelectedIndex < 1 Then
            tmpWeaponSkillItem5 = "First Run"
        Else
            tmpWeaponSkill5 = cmbWeaponSkill5.SelectedIndex
            cmbWeaponSkill5.SelectedIndex = 1
            tmpWeaponSkillItem5 = cmbWeaponSkill5.Text
        End If
        If cmbWeaponSkill6.Text = "" Or cmbWeaponSkill6.SelectedIndex < 1 Then
            tmpWeaponSkillItem6 = "First Run"
        Else
            tmpWeaponSkill6 = cmbWeaponSkill6.SelectedIndex
            cmbWeaponSkill6.SelectedIndex = 1
            tmpWeaponSkillItem6 = cmbWeaponSkill6.Text
        End If

        'load weapon skill list
        cmbWeaponSkill1.Items.Clear()
        cmbWeaponSkill2.Items.Clear()
        cmbWeaponSkill3.Items.Clear()
        cmbWeaponSkill4.Items.Clear()
        cmbWeaponSkill5.Items.Clear()
        cmbWeaponSkill6.Items.Clear()
        ' Sorting is turned off so entries keep insertion order. This keeps -Any Weapon Skill- at
        ' index 0, which the index-based restore below relies on.
        cmbWeaponSkill1.Sorted = False
        cmbWeaponSkill2.Sorted = False
        cmbWeaponSkill3.Sorted = False
        cmbWeaponSkill4.Sorted = False
        cmbWeaponSkill5.Sorted = False
        cmbWeaponSkill6.Sorted = False
        If cmbWeapon1.SelectedItem <> "Konzen-ittai" AndAlso cmbWeapon1.SelectedItem <> "Wild Flourish" Then
            ' Slot 1 gets no -Any Weapon Skill- entry when its weapon is Konzen-ittai or Wild
            ' Flourish, so in those cases its list starts with whatever ChangeWSDisplay adds.
            cmbWeaponSkill1.Items.Add("-Any Weapon Skill-")
        End If
        cmbWeaponSkill2.Items.Add("-Any Weapon Skill-")
        cmbWeaponSkill3.Items.Add("-Any Weapon Skill-")
        cmbWeaponSkill4.Items.Add("-Any Weapon Skill-")
        cmbWeaponSkill5.Items.Add("-Any Weapon Skill-")
        cmbWeaponSkill6.Items.Add("-Any Weapon Skill-")
        ' Each slot's list goes with its weapon to ChangeWSDisplay only after the -Any entry is in
        ' place, so that entry stays first.
        ChangeWSDisplay(cmbWeapon1.SelectedItem, cmbWeaponSkill1)
        ChangeWSDisplay(cmbWeapon2.SelectedItem, cmbWeaponSkill2)
        ChangeWSDisplay(cmbWeapon3.SelectedItem, cmbWeaponSkill3)
        ChangeWSDisplay(cmbWeapon4.SelectedItem, cmbWeaponSkill4)
        ChangeWSDisplay(cmbWeapon5.SelectedItem, cmbWeaponSkill5)
        ChangeWSDisplay(cmbWeapon6.SelectedItem, cmbWeaponSkill6)

        'finally, unlock all prior active anticipated weapon skills
        If cmbWeapon1.SelectedItem = Nothing Or cmbWeapon1.SelectedItem = "" Then
            ' Slot 1 with no weapon loses its whole list, which does not affect the later slots.
            ' Otherwise its first entry is selected.
            cmbWeaponSkill1.Items.Clear()
        Else
            cmbWeaponSkill1.SelectedIndex = 0
        End If
        If cmbWeapon2.SelectedItem = Nothing Or cmbWeapon2.SelectedItem = "" Then
            cmbWeaponSkill2.Items.Clear()
            ' An empty slot 2 resets weapons 3 to 6 to their first entry, so later slots cannot
            ' stay chosen behind a gap. Slots 3 to 5 cascade the same way over the slots after
            ' them and also treat None as empty, which the slot 2 test does not.
            cmbWeapon3.SelectedIndex = 0
            cmbWeapon4.SelectedIndex = 0
            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0
        Else
            cmbWeaponSkill2.SelectedIndex = 0
        End If
        If cmbWeapon3.SelectedItem = Nothing Or cmbWeapon3.SelectedItem = "" Or cmbWeapon3.SelectedItem = "None" Then
            cmbWeaponSkill3.Items.Clear()
            cmbWeapon4.SelectedIndex = 0
            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0
        Else
            cmbWeaponSkill3.SelectedIndex = 0
        End If
        If cmbWeapon4.SelectedItem = Nothing Or cmbWeapon4.SelectedItem = "" Or cmbWeapon4.SelectedItem = "None" Then
            cmbWeaponSkill4.Items.Clear()
            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0
        Else
            cmbWeaponSkill4.SelectedIndex = 0
        End If
        If cmbWeapon5.SelectedItem = Nothing Or cmbWeapon5.SelectedItem = "" Or cmbWeapon5.SelectedItem = "None" Then
            cmbWeaponSkill5.Items.Clear()
            cmbWeapon6.SelectedIndex = 0
        Else
            cmbWeaponSkill5.SelectedIndex = 0
        End If
        If cmbWeapon6.SelectedItem = Nothing Or cmbWeapon6.SelectedItem = "" Or cmbWeapon6.SelectedItem = "None" Then
            cmbWeaponSkill6.Items.Clear()
        Else
            cmbWeaponSkill6.SelectedIndex = 0
        End If

        'end updating weapon skills
        cmbWeaponSkill1.EndUpdate()
        cmbWeaponSkill2.EndUpdate()
        cmbWeaponSkill3.EndUpdate()
        cmbWeaponSkill4.EndUpdate()
        cmbWeaponSkill5.EndUpdate()
        cmbWeaponSkill6.EndUpdate()

        ' The restore runs after EndUpdate. Index 1 is selected and its text is compared with the
        ' fingerprint: if slot 1 had index 4 and the new list again starts with the same skill at
        ' index 1, index 4 is reselected, otherwise the slot falls back to index 0. Items.Count >
        ' 1 guarantees index 1 exists and skips lists that were cleared above.
        If tmpWeaponSkillItem1 <> "First Run" AndAlso cmbWeaponSkill1.Items.Count > 1 Then
            cmbWeaponSkill1.SelectedIndex = 1
            If cmbWeaponSkill1.Text = tmpWeaponSkillItem1 Then
                cmbWeaponSkill1.SelectedIndex = tmpWeaponSkill1
            Else
                cmbWeaponSkill1.SelectedIndex = 0
            End If
        End If
        ' Same restore for slot 2, using its own stored index and fingerprint.
        If tmpWeaponSkillItem2 <> "First Run" AndAlso cmbWeaponSkill2.Items.Count > 1 Then
            cmbWeaponSkill2.SelectedIndex = 1
            If cmbWeaponSkill2.Text = tmpWeaponSkillItem2 Then
                cmbWeaponSkill2.SelectedIndex = tmpWeaponSkill2
            Else
                cmbWeaponSkill2.SelectedIndex = 0
            End If
        End If
        ' Same restore for slot 3; a slot cleared by the cascade has no items and is left empty.
        If tmpWeaponSkillItem3 <> "First Run" AndAlso cmbWeaponSkill3.Items.Count > 1 Then
            cmbWeaponSkill3.SelectedIndex = 1
            If cmbWeaponSkill3.Text = tmpWeaponSkillItem3 Then
                cmbWeaponSkill3.SelectedIndex = tmpWeaponSkill3
            Else
                cmbWeaponSkill3.SelectedIndex = 0
            End If
        End If
        ' Same restore for slot 4.
        If tmpWeaponSkillItem4 <> "First Run" AndAlso cmbWeaponSkill4.Items.Count > 1 Then
            cmbWeaponSkill4.SelectedIndex = 1
            If cmbWeaponSkill4.Text = tmpWeaponSkillItem4 Then
                cmbWeaponSkill4.SelectedIndex = tmpWeaponSkill4
            Else
                cmbWeaponSkill4.SelectedIndex = 0
            End If
        End If
        ' Same restore for slot 5.
        If tmpWeaponSkillItem5 <> "First Run" AndAlso cmbWeaponSkill5.Items.Count > 1 Then
            cmbWeaponSkill5.SelectedIndex = 1
            If cmbWeaponSkill5.Text = tmpWeaponSkillItem5 Then
                cmbWeaponSkill5.SelectedIndex = tmpWeaponSkill5
            Else
                cmbWeaponSkill5.SelectedIndex = 0
            End If
        End If
        ' Same restore for slot 6, the last slot.
        If tmpWeaponSkillItem6 <> "First Run" AndAlso cmbWeaponSkill6.Items.Count > 1 Then
            cmbWeaponSkill6.SelectedIndex = 1
            If cmbWeaponSkill6.Text = tmpWeaponSkillItem6 Then
                cmbWeaponSkill6.SelectedIndex = tmpWeaponSkill6
            Else
                cmbWeaponSkill6.SelectedIndex = 0
            End If
        End If
        ' The flag is lowered only after the restore, so the guarded search in
        ' DetermineSkillchains stays off through every index change above.
        UpdatingSkillchainsInterface = False

    End Sub
End Class
