' Rebuilds six checked weapon-skill lists after the weapon selections change, keeping the user's
' ticks where the same skill is still offered. UpdateWeaponSkillsNew snapshots each list's checked
' items with CheckedWS, clears and refills every list through ChangeWSDisplayNew, re-ticks the
' survivors with FixCheckedItems, then sets each slot's label to "Custom" or "-Any Weapon Skill-".
' Slots act as a chain: an empty slot blanks the labels of every later slot and sets their weapon
' combo boxes to index 0. ChangeWSDisplay fills a combo box with the skills of one weapon category
' by calling SkillchainCalculator.ReturnWeaponSkills.
Imports System.Linq.Enumerable

Partial Public Class frmSkillchains
    Inherits Form

    ''' <summary>
    ''' All six slots go through the same steps in order: snapshot the checks, clear, refill,
    ''' restore the checks, set the label. Each step finishes for every list before the next step
    ''' starts.
    ''' </summary>
    Private Sub UpdateWeaponSkillsNew()

        ' These hold each list's checked skills from before the refill. They are the only record
        ' of the user's choices once Items.Clear runs.
        Dim CustomList1 As List(Of String)
        Dim CustomList2 As List(Of String)
        Dim CustomList3 As List(Of String)
        Dim CustomList4 As List(Of String)
        Dim CustomList5 As List(Of String)
        Dim CustomList6 As List(Of String)

        ' Stays True for the whole rebuild and is set back to False only after the final
        ' EndUpdate.
        UpdatingSkillchainsInterface = True

        ' Batches the many item changes so each list repaints once, at the matching EndUpdate
        ' calls further down.
        clbWeaponSkill1.BeginUpdate()
        clbWeaponSkill2.BeginUpdate()
        clbWeaponSkill3.BeginUpdate()
        clbWeaponSkill4.BeginUpdate()
        clbWeaponSkill5.BeginUpdate()
        clbWeaponSkill6.BeginUpdate()

        clbWeaponSkill1.Visible = False
        clbWeaponSkill2.Visible = False
        clbWeaponSkill3.Visible = False
        clbWeaponSkill4.Visible = False
        clbWeaponSkill5.Visible = False
        clbWeaponSkill6.Visible = False

        ' The snapshot has to come before the Clear calls below. Clearing Items also drops the
        ' checked state, so taking it afterwards would always give empty lists.
        CustomList1 = CheckedWS(clbWeaponSkill1)
        CustomList2 = CheckedWS(clbWeaponSkill2)
        CustomList3 = CheckedWS(clbWeaponSkill3)
        CustomList4 = CheckedWS(clbWeaponSkill4)
        CustomList5 = CheckedWS(clbWeaponSkill5)
        CustomList6 = CheckedWS(clbWeaponSkill6)

        clbWeaponSkill1.Items.Clear()
        clbWeaponSkill2.Items.Clear()
        clbWeaponSkill3.Items.Clear()
        clbWeaponSkill4.Items.Clear()
        clbWeaponSkill5.Items.Clear()
        clbWeaponSkill6.Items.Clear()

        ' Turns sorting off before the refill, so a list that was sorted for an earlier weapon
        ' shows the new skills in the order they are added.
        clbWeaponSkill1.Sorted = False
        clbWeaponSkill2.Sorted = False
        clbWeaponSkill3.Sorted = False
        clbWeaponSkill4.Sorted = False
        clbWeaponSkill5.Sorted = False
        clbWeaponSkill6.Sorted = False

        If Me.cmbWeapon1.SelectedItem <> "Konzen-ittai" AndAlso Me.cmbWeapon1.SelectedItem <> "Wild Flourish" Then
            Me.lblWeaponSkill1.Text = "-Any Weapon Skill-"
        End If

        ChangeWSDisplayNew(cmbWeapon1.SelectedItem, clbWeaponSkill1)
        ChangeWSDisplayNew(cmbWeapon2.SelectedItem, clbWeaponSkill2)
        ChangeWSDisplayNew(cmbWeapon3.SelectedItem, clbWeaponSkill3)
        ChangeWSDisplayNew(cmbWeapon4.SelectedItem, clbWeaponSkill4)
        ChangeWSDisplayNew(cmbWeapon5.SelectedItem, clbWeaponSkill5)
        ChangeWSDisplayNew(cmbWeapon6.SelectedItem, clbWeaponSkill6)

        ' With no weapon in slot 1, its list is emptied again and the label is blanked. The saved
        ' checks are thrown away.
        If Me.cmbWeapon1.SelectedItem = Nothing Or Me.cmbWeapon1.SelectedItem = "" Then
            Me.clbWeaponSkill1.Items.Clear()
            lblWeaponSkill1.Text = ""
        Else

            ' Only saved skills that the new list still contains are re-ticked. For example, if
            ' "A" and "B" were ticked and the new weapon offers "A" and "C", only "A" ends up
            ' ticked and "B" is lost.
            If CustomList1.Count > 0 Then FixCheckedItems(clbWeaponSkill1, CustomList1)
            ' Reads the list again after restoring, so the label reflects what actually survived.
            ' If every saved skill was dropped, it falls back to "-Any Weapon Skill-".
            If CheckedWS(clbWeaponSkill1).Count > 0 Then lblWeaponSkill1.Text = "Custom" Else lblWeaponSkill1.Text = "-Any Weapon Skill-"
        End If

        ' An empty slot 2 clears its own list and label, then blanks slots 3 to 6 as well. Setting
        ' SelectedIndex can fire those combo boxes' change events while this rebuild is still
        ' running.
        If Me.cmbWeapon2.SelectedItem = Nothing Or Me.cmbWeapon2.SelectedItem = "" Then
            Me.clbWeaponSkill2.Items.Clear()
            Me.lblWeaponSkill2.Text = ""

            Me.lblWeaponSkill3.Text = ""
            Me.lblWeaponSkill4.Text = ""
            Me.lblWeaponSkill5.Text = ""
            Me.lblWeaponSkill6.Text = ""

            cmbWeapon3.SelectedIndex = 0
            cmbWeapon4.SelectedIndex = 0
            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0

        Else

            If CustomList2.Count > 0 Then FixCheckedItems(clbWeaponSkill2, CustomList2)
            If CheckedWS(clbWeaponSkill2).Count > 0 Then lblWeaponSkill2.Text = "Custom" Else lblWeaponSkill2.Text = "-Any Weapon Skill-"
        End If

        ' From slot 3 on, "None" counts as empty in the same way as Nothing or "". Slots 1 and 2
        ' do not check for "None".
        If Me.cmbWeapon3.SelectedItem = Nothing Or Me.cmbWeapon3.SelectedItem = "" Or Me.cmbWeapon3.SelectedItem = "None" Then
            Me.clbWeaponSkill3.Items.Clear()
            Me.lblWeaponSkill3.Text = ""

            Me.lblWeaponSkill4.Text = ""
            Me.lblWeaponSkill5.Text = ""
            Me.lblWeaponSkill6.Text = ""

            cmbWeapon4.SelectedIndex = 0
            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0

        Else

            If CustomList3.Count > 0 Then FixCheckedItems(clbWeaponSkill3, CustomList3)
            If CheckedWS(clbWeaponSkill3).Count > 0 Then lblWeaponSkill3.Text = "Custom" Else lblWeaponSkill3.Text = "-Any Weapon Skill-"
        End If

        ' Same cascade, limited to the slots after slot 4.
        If Me.cmbWeapon4.SelectedItem = Nothing Or Me.cmbWeapon4.SelectedItem = "" Or Me.cmbWeapon4.SelectedItem = "None" Then
            Me.clbWeaponSkill4.Items.Clear()
            Me.lblWeaponSkill4.Text = ""

            Me.lblWeaponSkill5.Text = ""
            Me.lblWeaponSkill6.Text = ""

            cmbWeapon5.SelectedIndex = 0
            cmbWeapon6.SelectedIndex = 0

        Else

            If CustomList4.Count > 0 Then FixCheckedItems(clbWeaponSkill4, CustomList4)
            If CheckedWS(clbWeaponSkill4).Count > 0 Then lblWeaponSkill4.Text = "Custom" Else lblWeaponSkill4.Text = "-Any Weapon Skill-"
        End If

        If Me.cmbWeapon5.SelectedItem = Nothing Or Me.cmbWeapon5.SelectedItem = "" Or Me.cmbWeapon5.SelectedItem = "None" Then
            Me.clbWeaponSkill5.Items.Clear()
            Me.lblWeaponSkill5.Text = ""

            Me.lblWeaponSkill6.Text = ""

            cmbWeapon6.SelectedIndex = 0

        Else

            If CustomList5.Count > 0 Then FixCheckedItems(clbWeaponSkill5, CustomList5)
            If CheckedWS(clbWeaponSkill5).Count > 0 Then lblWeaponSkill5.Text = "Custom" Else lblWeaponSkill5.Text = "-Any Weapon Skill-"
        End If

        ' The last slot has no later slots to reset, so only its own list and label are cleared.
        If Me.cmbWeapon6.SelectedItem = Nothing Or Me.cmbWeapon6.SelectedItem = "" Or Me.cmbWeapon6.SelectedItem = "None" Then
            Me.clbWeaponSkill6.Items.Clear()
            Me.lblWeaponSkill6.Text = ""

        Else

            If CustomList6.Count > 0 Then FixCheckedItems(clbWeaponSkill6, CustomList6)
            If CheckedWS(clbWeaponSkill6).Count > 0 Then lblWeaponSkill6.Text = "Custom" Else lblWeaponSkill6.Text = "-Any Weapon Skill-"
        End If

        ' Each EndUpdate matches a BeginUpdate above, so every list repaints once with its final
        ' items and ticks.
        clbWeaponSkill1.EndUpdate()
        clbWeaponSkill2.EndUpdate()
        clbWeaponSkill3.EndUpdate()
        clbWeaponSkill4.EndUpdate()
        clbWeaponSkill5.EndUpdate()
        clbWeaponSkill6.EndUpdate()

        UpdatingSkillchainsInterface = False
    End Sub

    ''' <summary>
    ''' Copies the checked items into a new list, so the result is unaffected by the list being
    ''' cleared later. If nothing is checked, it returns an empty list, never Nothing.
    ''' </summary>
    Private Function CheckedWS(ByRef checkedlistboxWS As CheckedListBox) As List(Of String)
        Dim tempList As New List(Of String)

        For Each item In checkedlistboxWS.CheckedItems
            tempList.Add(item)
        Next

        Return tempList
    End Function

    ''' <summary>
    ''' Ticks each saved item that is still in the box and silently skips the rest. If an item
    ''' appears more than once, IndexOf ticks only the first occurrence. Items that are not in
    ''' wsIndex keep whatever state they already have.
    ''' </summary>
    Private Sub FixCheckedItems(ByRef checkedlistboxWS As CheckedListBox, ByRef wsIndex As List(Of String))

        For Each item In wsIndex
            If checkedlistboxWS.Items.Contains(item) = True Then

                checkedlistboxWS.SetItemChecked(checkedlistboxWS.Items.IndexOf(item), True)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends the skills to the combo box without clearing it first, so repeated calls add items
    ''' again. A weapon name that is not listed, or Nothing, matches no case and adds nothing.
    ''' </summary>
    Private Sub ChangeWSDisplay(ByVal weaponSelectedItem As String, ByRef comboBoxWS As ComboBox)
        Select Case weaponSelectedItem

            Case "Hand-to-Hand"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Hand-to-Hand").ToArray)
            Case "Dagger"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Dagger").ToArray)
            Case "Sword"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Sword").ToArray)
            Case "Great Sword"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Sword").ToArray)
            Case "Axe"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Axe").ToArray)
            Case "Great Axe"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Axe").ToArray)
            Case "Scythe"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Scythe").ToArray)
            Case "Polearm"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Polearm").ToArray)
            Case "Katana"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Katana").ToArray)
            Case "Great Katana"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Katana").ToArray)
            Case "Club"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Club").ToArray)
            Case "Staff"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Staff").ToArray)
            Case "Archery"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Archery").ToArray)
            Case "Marksmanship"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Marksmanship").ToArray)
            Case "Avatar"
                ' Avatar, Blue Magic, Immanence and BST Jug Pet turn on Sorted before adding, so
                ' their skills appear in alphabetical order. Sorted is never turned off in this
                ' method, so it stays on for any items added to the box later.
                comboBoxWS.Sorted = True
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Avatar").ToArray)
            Case "Blue Magic"
                comboBoxWS.Sorted = True
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Blue Magic").ToArray)
            Case "Harlequin/Stormwaker"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Harlequin/Stormwaker").ToArray)
            Case "Sharpshot"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Sharpshot").ToArray)
            Case "Valoredge"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Valoredge").ToArray)
            Case "Immanence"
                comboBoxWS.Sorted = True
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Immanence").ToArray)

            ' Konzen-ittai and Wild Flourish are also singled out in UpdateWeaponSkillsNew, where
            ' the slot 1 default label is skipped for them.
            Case "Konzen-ittai"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Konzen-ittai").ToArray)
            Case "Wild Flourish"
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Wild Flourish").ToArray)

            Case "BST Jug Pet"
                comboBoxWS.Sorted = True
                comboBoxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("BST Jug Pet").ToArray)

        End Select

    End Sub


End Class
