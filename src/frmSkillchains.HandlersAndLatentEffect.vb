' Wires the skillchain tab's controls to recalculation, and runs the latent effect calculator and
' its file save and load. Almost every change to a weapon, a checked weapon skill, a level, a
' category, a step count or a weakness ends in DisplaySkillchains. Slots can be swapped with the
' swap button or by dragging one number label onto another. During a swap the shared flag
' UpdatingSkillchainsInterfaceSwap makes the weapon combo handler skip its work; SwapCheckedWS
' then moves the checked skills and rebuilds the lists, the flag is cleared, and the chains are
' recalculated once. The latent effect section sums weighted counts from four numeric boxes and
' compares that sum with a typed target to show how many more of each kind would be needed. It
' saves and loads those four counts as a five-line text file.
Partial Public Class frmSkillchains
    Inherits System.Windows.Forms.Form

#Region "Skillchains"

    ''' <summary>
    ''' Appends, and never clears, the skills SkillchainCalculator returns for the weapon name, so a
    ''' caller replacing a list must empty it first. Each case passes its own label text unchanged,
    ''' so weapon text outside these cases adds nothing. Four cases (Avatar, Blue Magic, Immanence,
    ''' BST Jug Pet) switch Sorted on, and no case sets it back to False, so later fills of the same
    ''' list stay sorted.
    ''' </summary>
    Private Sub ChangeWSDisplayNew(ByVal weaponSelectedItem As String, ByRef checkedlistboxWS As CheckedListBox)
        Select Case weaponSelectedItem
            Case "Hand-to-Hand"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Hand-to-Hand").ToArray)
            Case "Dagger"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Dagger").ToArray)
            Case "Sword"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Sword").ToArray)
            Case "Great Sword"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Sword").ToArray)
            Case "Axe"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Axe").ToArray)
            Case "Great Axe"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Axe").ToArray)
            Case "Scythe"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Scythe").ToArray)
            Case "Polearm"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Polearm").ToArray)
            Case "Katana"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Katana").ToArray)
            Case "Great Katana"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Great Katana").ToArray)
            Case "Club"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Club").ToArray)
            Case "Staff"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Staff").ToArray)
            Case "Archery"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Archery").ToArray)
            Case "Marksmanship"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Marksmanship").ToArray)
            Case "Avatar"
                ' Sorted is set before AddRange, so the new items go in alphabetically.
                checkedlistboxWS.Sorted = True
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Avatar").ToArray)
            Case "Blue Magic"
                checkedlistboxWS.Sorted = True
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Blue Magic").ToArray)
            Case "Harlequin/Stormwaker"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Harlequin/Stormwaker").ToArray)
            Case "Sharpshot"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Sharpshot").ToArray)
            Case "Valoredge"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Valoredge").ToArray)
            Case "Immanence"
                checkedlistboxWS.Sorted = True
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Immanence").ToArray)
            Case "Konzen-ittai"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Konzen-ittai").ToArray)
            Case "Wild Flourish"
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("Wild Flourish").ToArray)
            Case "BST Jug Pet"
                checkedlistboxWS.Sorted = True
                checkedlistboxWS.Items.AddRange(SkillchainCalculator.ReturnWeaponSkills("BST Jug Pet").ToArray)
        End Select
    End Sub

    ''' <summary>
    ''' Shows the list text itself only when it is the "-Any Weapon Skill-" placeholder or empty.
    ''' Any other text shows "Custom". For example, "" leaves the label blank, while the text of two
    ''' checked skills gives "Custom".
    ''' </summary>
    Private Sub UpdateWeaponSkillName(ByVal inputLabel As Label, ByVal inputList As String)
        If inputList = "-Any Weapon Skill-" Or inputList = "" Then
            inputLabel.Text = inputList
        Else
            inputLabel.Text = "Custom"
        End If
    End Sub

    ''' <summary>
    ''' Both steps run in this fixed order on every change handled in this file.
    ''' </summary>
    Private Sub DisplaySkillchains()
        PrepareSkillchainText()
        DetermineSkillchains()
    End Sub

    ''' <summary>
    ''' Turning Level 4 on enables the AM controls and unchecks the Relic category. Turning it off
    ''' unchecks and disables AM and resets its count to 3. Those assignments raise the controls'
    ''' own events, so Level4Settings and DisplaySkillchains run again from those handlers. The
    ''' nested calls stop because the values are then already set and raise no further change.
    ''' </summary>
    Private Sub Level4Settings()
        If chkLevel4.Checked Then
            chkLevel4AM.Enabled = True
            numLevel4AM.Enabled = True
            chkSkillchainsRelic.Checked = False
        Else
            chkLevel4AM.Checked = False
            chkLevel4AM.Enabled = False
            numLevel4AM.Value = 3
            numLevel4AM.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the check state changes, so the handler applies e.NewValue itself;
    ''' ReturnCheckedItems then already sees the new state. When the handler returns, the control
    ''' applies the same value again, which changes nothing.
    ''' </summary>
    Private Sub clbWeaponSkill1_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill1.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        ' Detached because SetItemCheckState raises ItemCheck, which would otherwise call this
        ' handler recursively.
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill1_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill1_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill1, ReturnCheckedItems(clbWeaponSkill1))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for slot 2's list and label.
    ''' </summary>
    Private Sub clbWeaponSkill2_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill2.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill2_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill2_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill2, ReturnCheckedItems(clbWeaponSkill2))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for slot 3.
    ''' </summary>
    Private Sub clbWeaponSkill3_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill3.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill3_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill3_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill3, ReturnCheckedItems(clbWeaponSkill3))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for slot 4.
    ''' </summary>
    Private Sub clbWeaponSkill4_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill4.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill4_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill4_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill4, ReturnCheckedItems(clbWeaponSkill4))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for slot 5.
    ''' </summary>
    Private Sub clbWeaponSkill5_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill5.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill5_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill5_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill5, ReturnCheckedItems(clbWeaponSkill5))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for slot 6.
    ''' </summary>
    Private Sub clbWeaponSkill6_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbWeaponSkill6.ItemCheck
        Dim clb As CheckedListBox = CType(sender, CheckedListBox)
        RemoveHandler clb.ItemCheck, AddressOf clbWeaponSkill6_ItemCheck
        clb.SetItemCheckState(e.Index, e.NewValue)
        AddHandler clb.ItemCheck, AddressOf clbWeaponSkill6_ItemCheck
        UpdateWeaponSkillName(lblWeaponSkill6, ReturnCheckedItems(clbWeaponSkill6))
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' Any of the seven category checkboxes triggers a full recalculation.
    ''' </summary>
    Private Sub chkSkillchains_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkillchainsCampaign.CheckedChanged, chkSkillchainsEmpyrean.CheckedChanged, chkSkillchainsMerit.CheckedChanged, chkSkillchainsMythic.CheckedChanged, chkSkillchainsQuest.CheckedChanged, chkSkillchainsRelic.CheckedChanged, chkSkillchainsTrust.CheckedChanged
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' The step checkboxes 2 to 6 only trigger recalculation; their values are read elsewhere.
    ''' </summary>
    Private Sub chkSkillchainsSteps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkillchainsSteps2.CheckedChanged, chkSkillchainsSteps3.CheckedChanged, chkSkillchainsSteps4.CheckedChanged, chkSkillchainsSteps5.CheckedChanged, chkSkillchainsSteps6.CheckedChanged
        DisplaySkillchains()
    End Sub

    Private Sub cmbWeapon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmbWeapon1.SelectedIndexChanged, _
            cmbWeapon2.SelectedIndexChanged, _
            cmbWeapon3.SelectedIndexChanged, _
            cmbWeapon4.SelectedIndexChanged, _
            cmbWeapon5.SelectedIndexChanged, _
            cmbWeapon6.SelectedIndexChanged

        ' During a swap the weapon combos are changed in code, so skipping here avoids rebuilding
        ' lists before the checked skills have moved. The swap code calls UpdateWeaponSkillsNew
        ' and DisplaySkillchains itself once the swap is done.
        If UpdatingSkillchainsInterfaceSwap = False Then
            ' Runs before DisplaySkillchains, the same order the swap path uses.
            UpdateWeaponSkillsNew()
            DisplaySkillchains()
        End If
    End Sub

    ''' <summary>
    ''' chkLevel4AM is included, so toggling it also re-runs Level4Settings. That is harmless,
    ''' because Level4Settings only branches on chkLevel4.
    ''' </summary>
    Private Sub chkLevel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLevel1.CheckedChanged, chkLevel2.CheckedChanged, chkLevel3.CheckedChanged, chkLevel4.CheckedChanged, chkLevel4AM.CheckedChanged
        Level4Settings()
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' A change of the AM count re-runs Level4Settings before recalculating, like the level
    ''' checkboxes.
    ''' </summary>
    Private Sub numLevel4AM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLevel4AM.ValueChanged
        Level4Settings()
        DisplaySkillchains()
    End Sub

    ''' <summary>
    ''' The eight element weakness checkboxes only trigger recalculation.
    ''' </summary>
    Private Sub SkillchainWeakness_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWeaknessDark.CheckedChanged, chkWeaknessEarth.CheckedChanged, chkWeaknessFire.CheckedChanged, chkWeaknessIce.CheckedChanged, chkWeaknessLight.CheckedChanged, chkWeaknessLightning.CheckedChanged, chkWeaknessWater.CheckedChanged, chkWeaknessWind.CheckedChanged
        DisplaySkillchains()
    End Sub

    Private Sub butSCSwapWeapons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSCSwapWeapons.Click
        ' The swap does nothing when weapon 1 is at index 20 or 21 (Konzen-ittai, Wild Flourish,
        ' which cmbWeapon2 does not hold). These checks depend on the item order of cmbWeapon1.
        If cmbWeapon1.SelectedIndex <> 20 AndAlso cmbWeapon1.SelectedIndex <> 21 Then
            ' Set before any combo changes, so cmbWeapon_SelectedIndexChanged skips its rebuild
            ' for each assignment below.
            UpdatingSkillchainsInterfaceSwap = True

            ' The weapons are swapped by item, as the two lists differ in order.
            Dim tempWeapon1SelectedItem As Object = cmbWeapon1.SelectedItem
            ' With Option Strict off, comparing these two Objects with <> compares the item
            ' values, not the references.
            Dim tempWeapon2SelectedItem As Object = cmbWeapon2.SelectedItem

            ' The skill combo indexes are captured by position and restored crosswise below.
            ' Clearing them to -1 first means each restore is a change from no selection.
            Dim tempSelectedIndex As Integer = cmbWeaponSkill1.SelectedIndex
            Dim tempSelectedIndex2 As Integer = cmbWeaponSkill2.SelectedIndex

            cmbWeaponSkill1.SelectedIndex = -1
            cmbWeaponSkill2.SelectedIndex = -1

            ' When both slots hold the same weapon, the combos are left untouched and only the
            ' skill selections and checks are exchanged.
            If tempWeapon1SelectedItem <> tempWeapon2SelectedItem Then
                cmbWeapon1.SelectedItem = tempWeapon2SelectedItem
                cmbWeapon2.SelectedItem = tempWeapon1SelectedItem
            End If

            ' An index of -1 saved earlier restores no selection in the other combo.
            cmbWeaponSkill1.SelectedIndex = tempSelectedIndex2
            cmbWeaponSkill2.SelectedIndex = tempSelectedIndex
            ' Runs while the flag is still True. SwapCheckedWS ends with UpdateWeaponSkillsNew,
            ' which rebuilds the lists for the swapped weapons.
            SwapCheckedWS(clbWeaponSkill1, clbWeaponSkill2)

            ' The flag is cleared only after the rebuild, so one recalculation covers the whole
            ' swap.
            UpdatingSkillchainsInterfaceSwap = False
            DisplaySkillchains()
        End If
    End Sub

#End Region

#Region "Latent Effect"

    ''' <summary>
    ''' Weighted total: solo counts 1, level 1 counts 2, level 2 counts 3 and level 3 counts 5. For
    ''' example, 4 solo, 2 level 1, 1 level 2 and 3 level 3 give 4+4+3+15 = 26. The result goes
    ''' through the label text, which DetermineLERemaining reads back, so this method must run
    ''' first.
    ''' </summary>
    Private Sub IncrementLETotal()
        lblLETotal.Text = (numLESolo.Value + (numLELevel1.Value * 2) + (numLELevel2.Value * 3) + (numLELevel3.Value * 5)).ToString
    End Sub

    Private Sub DetermineLERemaining()
        ' Val takes the leading number of the text and gives 0 for empty text. For example, a
        ' target of 300 against a total of 26 leaves 274.
        Dim leRemaining As Integer = CInt(CInt(Val(txtLEInput.Text)) - Val(lblLETotal.Text))
        If leRemaining > 0 Then
            'Report all possible combinations
            lblLE300Solo.Text = leRemaining.ToString
            ' Each label is a separate alternative: how many of that one kind alone would cover
            ' the remainder, rounded up. With 274 remaining, that gives 274 solo, 137 level 1, 92
            ' level 2 (274/3 = 91.33) and 55 level 3 (274/5 = 54.8).
            lblLE300Level1.Text = Math.Ceiling(leRemaining / 2).ToString
            lblLE300Level2.Text = Math.Ceiling(leRemaining / 3).ToString
            lblLE300Level3.Text = Math.Ceiling(leRemaining / 5).ToString
        Else
            ' A target already met or passed, or an empty target, shows 0 for every kind.
            lblLE300Solo.Text = "0"
            lblLE300Level1.Text = "0"
            lblLE300Level2.Text = "0"
            lblLE300Level3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Each of the four count boxes recomputes the total first, because the remaining counts read
    ''' the total label.
    ''' </summary>
    Private Sub numLESolo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLESolo.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    ''' <summary>
    ''' Same recomputation for the level 1 count.
    ''' </summary>
    Private Sub numLELevel1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLELevel1.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    ''' <summary>
    ''' Same recomputation for the level 2 count.
    ''' </summary>
    Private Sub numLELevel2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLELevel2.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    ''' <summary>
    ''' Same recomputation for the level 3 count.
    ''' </summary>
    Private Sub numLELevel3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLELevel3.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    ''' <summary>
    ''' Each box that was not already 0 raises ValueChanged, which refreshes the total and remaining
    ''' labels without an explicit call.
    ''' </summary>
    Friend Sub ClearLatentEffect()
        numLESolo.Value = 0
        numLELevel1.Value = 0
        numLELevel2.Value = 0
        numLELevel3.Value = 0
    End Sub

    ''' <summary>
    ''' Writes five lines: a header, then the solo, level 1, level 2 and level 3 counts in that
    ''' order. LEOpen reads them back in the same order, so the two methods must change together.
    ''' The dialog's name, filter and title are reset on each call because the same dialog object is
    ''' reused.
    ''' </summary>
    Friend Sub LESave()
        Dim Filename As String = ""

        'Clear the Filename first
        ffcGeneral.SaveFile.FileName = ""
        'Set the filter and filterindex
        ffcGeneral.SaveFile.Filter = "FFXI Calculator Latent Effect files (*.ffc)|*.ffc|All files (*.*)|*.*"
        ' FilterIndex counts from 1, so 1 selects the .ffc filter.
        ffcGeneral.SaveFile.FilterIndex = 1
        'Set the Title
        ffcGeneral.SaveFile.Title = "Save FFXI Calculator Latent Effect File..."

        'Check to see if they also pressed cancel
        If ffcGeneral.SaveFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            'If they didn't press cancel, set the Filename to whatever was selected in the dialog box
            Filename = ffcGeneral.SaveFile.FileName
        End If

        'If the Filename is currently "", then don't do anything, for it was canceled
        If Filename <> "" Then
            'Otherwise proceed to save the file.

            Dim SaveFile2 As New System.IO.StreamWriter(Filename, False)
            'Line 1 is Header to denote FFXI Calculator Build
            SaveFile2.WriteLine("2.22Latent")
            'Line 2 specified below
            SaveFile2.WriteLine(numLESolo.Value)
            'Line 3 specified below
            SaveFile2.WriteLine(numLELevel1.Value)
            'Line 4 specified below
            SaveFile2.WriteLine(numLELevel2.Value)
            'Line 5 specified below
            SaveFile2.WriteLine(numLELevel3.Value)

            ' Close flushes the buffered lines to disk. The False passed to the constructor makes
            ' an existing file be overwritten, not appended to.
            SaveFile2.Close()
        End If
    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves Filename as "", and File.Exists("") is False, so nothing is
    ''' opened.
    ''' </summary>
    Friend Sub LEOpen()
        Dim Filename As String = ""

        'Clear the Filename first
        ffcGeneral.OpenFile.FileName = ""
        'Set the filter and filterindex
        ffcGeneral.OpenFile.Filter = "FFXI Calculator Latent Effect files (*.ffc)|*.ffc|All files (*.*)|*.*"
        ffcGeneral.OpenFile.FilterIndex = 1
        'Set the Title
        ffcGeneral.OpenFile.Title = "Open FFXI Calculator Latent Effect File..."

        'Check to see if they also pressed cancel
        If ffcGeneral.OpenFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            'If they didn't press cancel, set the Filename to whatever was selected in the dialog box
            Filename = ffcGeneral.OpenFile.FileName
        End If

        'Still check for the file exists before trying to pull from it
        If IO.File.Exists(Filename) Then
            'Otherwise proceed to open the file.
            Dim OpenFile As New IO.StreamReader(Filename)
            ' The Finally closes the reader even when a line fails to convert or a value is
            ' outside a box's Minimum to Maximum range; the exception still propagates after the
            ' close.
            Try

            ' The first line must equal the header LESave writes. The boxes are cleared only after
            ' this check passes, so a rejected file leaves the current values in place. Each pass
            ' of the loop reads four lines, which for a file LESave wrote is a single pass. Each
            ' assignment raises ValueChanged and recomputes the labels.
            If OpenFile.ReadLine = "2.22Latent" Then
                'Clean current display of all latent effect
                ClearLatentEffect()

                'Determine values

                'fileReader: L00Solo
                Do While OpenFile.Peek <> -1
                    'fileReader: L01
                    'Everything here is Decimal data type
                    numLESolo.Value = CDec(OpenFile.ReadLine)
                    'fileReader: L02
                    numLELevel1.Value = CDec(OpenFile.ReadLine)
                    'fileReader: L03
                    numLELevel2.Value = CDec(OpenFile.ReadLine)
                    'fileReader: L04
                    numLELevel3.Value = CDec(OpenFile.ReadLine)
                Loop
            Else
                ' Shown when the header differs. The reader is still closed by the Finally.
                MsgBox("This is not a proper FFXI Calculator Latent Effect file!", MsgBoxStyle.Critical, "FFXI Calculator")
            End If

            Finally
                OpenFile.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clearing refreshes the labels through the boxes' ValueChanged events.
    ''' </summary>
    Private Sub butLEClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLEClear.Click
        ClearLatentEffect()
    End Sub

    ''' <summary>
    ''' Saving reads the four boxes and leaves the typed target out of the file.
    ''' </summary>
    Private Sub butLESave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLESave.Click
        LESave()
    End Sub

    ''' <summary>
    ''' Loading sets the four boxes only; the typed target is kept.
    ''' </summary>
    Private Sub butLEOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLEOpen.Click
        LEOpen()
    End Sub

    ''' <summary>
    ''' IsNumeric accepts a digit character and rejects other single characters; backspace is let
    ''' through so the user can delete. Only typed keys pass through here, and DetermineLERemaining
    ''' reads the text with Val in any case.
    ''' </summary>
    Private Sub txtLEInput_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLEInput.KeyPress
        'Make sure that the input is always Numbers and Backspaces only
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A new target recomputes the total first, then the remaining counts that depend on it.
    ''' </summary>
    Private Sub txtLEInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLEInput.TextChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

#End Region

#Region "Skillchain Replacement"

    Private Sub lblWeaponSkill1More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill1More.Click
        Return
    End Sub

    ''' <summary>
    ''' Toggles slot 2's pop-up list without moving or resizing it, unlike butWeaponSkill2More.
    ''' </summary>
    Private Sub lblWeaponSkill2More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill2More.Click
        If clbWeaponSkill2.Visible Then
            clbWeaponSkill2.Visible = False
        Else
            clbWeaponSkill2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles slot 3's pop-up list without moving or resizing it.
    ''' </summary>
    Private Sub lblWeaponSkill3More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill3More.Click
        If clbWeaponSkill3.Visible Then
            clbWeaponSkill3.Visible = False
        Else
            clbWeaponSkill3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles slot 4's pop-up list without moving or resizing it.
    ''' </summary>
    Private Sub lblWeaponSkill4More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill4More.Click
        If clbWeaponSkill4.Visible Then
            clbWeaponSkill4.Visible = False
        Else
            clbWeaponSkill4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles slot 5's pop-up list without moving or resizing it.
    ''' </summary>
    Private Sub lblWeaponSkill5More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill5More.Click
        If clbWeaponSkill5.Visible Then
            clbWeaponSkill5.Visible = False
        Else
            clbWeaponSkill5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles slot 6's pop-up list without moving or resizing it.
    ''' </summary>
    Private Sub lblWeaponSkill6More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill6More.Click
        If clbWeaponSkill6.Visible Then
            clbWeaponSkill6.Visible = False
        Else
            clbWeaponSkill6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides a slot's pop-up list of weapon skills once the mouse leaves it.
    ''' </summary>
    Private Sub clbWeaponSkill_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles clbWeaponSkill1.MouseLeave, _
                clbWeaponSkill2.MouseLeave, _
                clbWeaponSkill3.MouseLeave, _
                clbWeaponSkill4.MouseLeave, _
                clbWeaponSkill5.MouseLeave, _
                clbWeaponSkill6.MouseLeave

        ' Moving onto the list's own scroll bar leaves its client area but not its bounds.
        Dim list As CheckedListBox = CType(sender, CheckedListBox)
        ' Bounds is in the parent's coordinates, so the screen mouse position is converted to the
        ' parent's client coordinates before the test.
        If Not list.Bounds.Contains(list.Parent.PointToClient(Control.MousePosition)) Then list.Visible = False
    End Sub

    Private Sub lblWeaponSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeaponSkill1.TextChanged, _
                                                                                                               lblWeaponSkill2.TextChanged, _
                                                                                                               lblWeaponSkill3.TextChanged, _
                                                                                                               lblWeaponSkill4.TextChanged, _
                                                                                                               lblWeaponSkill5.TextChanged, _
                                                                                                               lblWeaponSkill6.TextChanged
        'NOT CURRENTLY USED
        Return
    End Sub

    ''' <summary>
    ''' Closes the list if it is open. When it opens, the list is aligned with the slot's weapon
    ''' combo and sized to its items.
    ''' </summary>
    Private Sub butWeaponSkill1More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill1More.Click
        If clbWeaponSkill1.Visible Then
            clbWeaponSkill1.Visible = False
        Else
            clbWeaponSkill1.Left = cmbWeapon1.Left
            clbWeaponSkill1.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill1.Items.Count < 29 Then
                clbWeaponSkill1.Height = clbWeaponSkill1.PreferredHeight
            Else
                clbWeaponSkill1.Height = clbWeaponSkill1.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, alignment and 29-row cap as slot 1, for slot 2.
    ''' </summary>
    Private Sub butWeaponSkill2More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill2More.Click
        If clbWeaponSkill2.Visible Then
            clbWeaponSkill2.Visible = False
        Else
            clbWeaponSkill2.Left = cmbWeapon2.Left
            clbWeaponSkill2.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill2.Items.Count < 29 Then
                clbWeaponSkill2.Height = clbWeaponSkill2.PreferredHeight
            Else
                clbWeaponSkill2.Height = clbWeaponSkill2.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as slot 1, for slot 3.
    ''' </summary>
    Private Sub butWeaponSkill3More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill3More.Click
        If clbWeaponSkill3.Visible Then
            clbWeaponSkill3.Visible = False
        Else
            clbWeaponSkill3.Left = cmbWeapon3.Left
            clbWeaponSkill3.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill3.Items.Count < 29 Then
                clbWeaponSkill3.Height = clbWeaponSkill3.PreferredHeight
            Else
                clbWeaponSkill3.Height = clbWeaponSkill3.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as slot 1, for slot 4.
    ''' </summary>
    Private Sub butWeaponSkill4More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill4More.Click
        If clbWeaponSkill4.Visible Then
            clbWeaponSkill4.Visible = False
        Else
            clbWeaponSkill4.Left = cmbWeapon4.Left
            clbWeaponSkill4.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill4.Items.Count < 29 Then
                clbWeaponSkill4.Height = clbWeaponSkill4.PreferredHeight
            Else
                clbWeaponSkill4.Height = clbWeaponSkill4.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as slot 1, for slot 5.
    ''' </summary>
    Private Sub butWeaponSkill5More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill5More.Click
        If clbWeaponSkill5.Visible Then
            clbWeaponSkill5.Visible = False
        Else
            clbWeaponSkill5.Left = cmbWeapon5.Left
            clbWeaponSkill5.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill5.Items.Count < 29 Then
                clbWeaponSkill5.Height = clbWeaponSkill5.PreferredHeight
            Else
                clbWeaponSkill5.Height = clbWeaponSkill5.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as slot 1, for slot 6.
    ''' </summary>
    Private Sub butWeaponSkill6More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWeaponSkill6More.Click
        If clbWeaponSkill6.Visible Then
            clbWeaponSkill6.Visible = False
        Else
            clbWeaponSkill6.Left = cmbWeapon6.Left
            clbWeaponSkill6.Visible = True

            'Set the Height of the CheckedListBox to the PreferredHeight, which displays all items
            If clbWeaponSkill6.Items.Count < 29 Then
                clbWeaponSkill6.Height = clbWeaponSkill6.PreferredHeight
            Else
                clbWeaponSkill6.Height = clbWeaponSkill6.GetItemRectangle(0).Height * 29
            End If
        End If
    End Sub

#End Region

    Private Sub lblSkillchains2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Return
    End Sub

#Region "Weapon Skill Swaps"

    ''' <summary>
    ''' Starts a drag from a slot's number label. The dragged data is the label's text, which the
    ''' drop handler appends to control names.
    ''' </summary>
    Private Sub lblWeaponSkillNumber_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
        lblWeaponSkillNumber1.MouseDown, _
        lblWeaponSkillNumber2.MouseDown, _
        lblWeaponSkillNumber3.MouseDown, _
        lblWeaponSkillNumber4.MouseDown, _
        lblWeaponSkillNumber5.MouseDown, _
        lblWeaponSkillNumber6.MouseDown

        ' The start label is recorded so SetWeaponSkillColors keeps it highlighted while the
        ' pointer moves over other labels.
        ActiveSwapStart = TryCast(sender, Label)
        SetWeaponSkillColors()

        ' DoDragDrop blocks until the drag is dropped or cancelled, so the cleanup below runs only
        ' after the drag has finished, including a cancelled drag.
        DoDragDrop(TryCast(sender, Label).Text, DragDropEffects.Link)

        ResetWeaponSkillColors()

        ActiveSwapStart = Nothing
        ActiveSwapTarget = Nothing
    End Sub

    Private Sub lblWeaponSkillNumber_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
        lblWeaponSkillNumber1.DragEnter, _
        lblWeaponSkillNumber2.DragEnter, _
        lblWeaponSkillNumber3.DragEnter, _
        lblWeaponSkillNumber4.DragEnter, _
        lblWeaponSkillNumber5.DragEnter, _
        lblWeaponSkillNumber6.DragEnter

        ' The label under the pointer becomes the target and is highlighted next to the start.
        ActiveSwapTarget = TryCast(sender, Label)
        SetWeaponSkillColors()

        ' Only a Link drag that carries a String is accepted. Otherwise Effect stays None and
        ' DragDrop is not raised on this label.
        If ((e.AllowedEffect And DragDropEffects.Link) = DragDropEffects.Link) _
           AndAlso (e.Data.GetDataPresent(GetType(System.String))) Then
            e.Effect = DragDropEffects.Link
        End If

    End Sub

    Private Sub lblWeaponSkillNumber_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        lblWeaponSkillNumber1.DragLeave, _
        lblWeaponSkillNumber2.DragLeave, _
        lblWeaponSkillNumber3.DragLeave, _
        lblWeaponSkillNumber4.DragLeave, _
        lblWeaponSkillNumber5.DragLeave, _
        lblWeaponSkillNumber6.DragLeave

        ' Only the target highlight is dropped; the start label stays highlighted.
        ActiveSwapTarget = Nothing
        SetWeaponSkillColors()
    End Sub

    Private Sub lblWeaponSkillNumber_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
        lblWeaponSkillNumber1.DragDrop, _
        lblWeaponSkillNumber2.DragDrop, _
        lblWeaponSkillNumber3.DragDrop, _
        lblWeaponSkillNumber4.DragDrop, _
        lblWeaponSkillNumber5.DragDrop, _
        lblWeaponSkillNumber6.DragDrop

        ' The label dropped on gives the target slot, and the dragged text gives the source slot.
        SwapWeaponSkills(TryCast(sender, Label).Text, CStr(e.Data.GetData(GetType(System.String))))
        ResetWeaponSkillColors()

        ' Cleared here as well as in MouseDown, so no highlight reference outlives the drop.
        ActiveSwapStart = Nothing
        ActiveSwapTarget = Nothing

    End Sub

    'Change color when the cursor is over certain Labels
    Private Sub lblWeaponSkillNumber1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles lblWeaponSkillNumber1.MouseEnter, _
                lblWeaponSkillNumber2.MouseEnter, _
                lblWeaponSkillNumber3.MouseEnter, _
                lblWeaponSkillNumber4.MouseEnter, _
                lblWeaponSkillNumber5.MouseEnter, _
                lblWeaponSkillNumber6.MouseEnter

        'Only change color if the color is not ButtonHighlight for WeaponSkill Swaps in Progress
        If CType(sender, Label).BackColor <> SystemColors.ButtonHighlight Then
            ' The hover shade is skipped on labels highlighted for a drag, so it never overwrites
            ' the swap highlight.
            CType(sender, Label).BackColor = SystemColors.ControlLight
        End If

    End Sub

    Private Sub lblWeaponSkillNumber1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles lblWeaponSkillNumber1.MouseLeave, _
                lblWeaponSkillNumber2.MouseLeave, _
                lblWeaponSkillNumber3.MouseLeave, _
                lblWeaponSkillNumber4.MouseLeave, _
                lblWeaponSkillNumber5.MouseLeave, _
                lblWeaponSkillNumber6.MouseLeave

        'Only change color if the color is not ButtonHighlight for WeaponSkill Swaps in Progress
        If CType(sender, Label).BackColor <> SystemColors.ButtonHighlight Then
            ' Restores the normal color on leave, again leaving swap highlights alone.
            CType(sender, Label).BackColor = SystemColors.Control
        End If

    End Sub

    ''' <summary>
    ''' Swaps the weapons and chosen weapon skills of two slots, named by their number labels'
    ''' text. A weapon the other slot's list does not hold (Konzen-ittai, Wild Flourish, None)
    ''' stays where it is.
    ''' </summary>
    Private Sub SwapWeaponSkills(ByVal target As String, ByVal source As String)
        ' The Controls indexer looks up direct children of the form by Name. The combos and lists
        ' must therefore sit directly on the form and be named with the slot label's text
        ' appended.
        Dim targetWeapon As ComboBox = Controls("cmbWeapon" & target)
        Dim sourceWeapon As ComboBox = Controls("cmbWeapon" & source)
        Dim tempWeapon As Object = targetWeapon.SelectedItem

        ' The swap needs each combo's items to contain the other's current weapon. Otherwise
        ' nothing changes and no recalculation runs.
        If targetWeapon.Items.Contains(sourceWeapon.SelectedItem) AndAlso sourceWeapon.Items.Contains(tempWeapon) Then
            ' Keeps cmbWeapon_SelectedIndexChanged from rebuilding lists between the two
            ' assignments and before the checks are moved.
            UpdatingSkillchainsInterfaceSwap = True
            targetWeapon.SelectedItem = sourceWeapon.SelectedItem
            sourceWeapon.SelectedItem = tempWeapon
            SwapCheckedWS(Controls("clbWeaponSkill" & target), Controls("clbWeaponSkill" & source))
            UpdatingSkillchainsInterfaceSwap = False
            DisplaySkillchains()
        End If
    End Sub

    ''' <summary>
    ''' Moves each list's checked skills to the other list, then rebuilds all lists for the
    ''' weapons now chosen, keeping those checks. Called while UpdatingSkillchainsInterfaceSwap is
    ''' True, after the weapons were swapped.
    ''' </summary>
    Private Sub SwapCheckedWS(ByVal firstList As CheckedListBox, ByVal secondList As CheckedListBox)
        ' The checked names are collected before either list is cleared, since clearing discards
        ' them.
        Dim firstChecked As List(Of String) = CheckedWS(firstList)
        Dim secondChecked As List(Of String) = CheckedWS(secondList)

        ' Each list is emptied and filled with only the other list's checked names.
        ' FixCheckedItems receives the same names so they come out checked.
        firstList.Items.Clear()
        firstList.Items.AddRange(secondChecked.ToArray)
        FixCheckedItems(firstList, secondChecked)
        secondList.Items.Clear()
        secondList.Items.AddRange(firstChecked.ToArray)
        FixCheckedItems(secondList, firstChecked)

        ' The full rebuild happens here because the weapon combo handler was suppressed by the
        ' swap flag.
        UpdateWeaponSkillsNew()
    End Sub

    'DragnDrop Helper Functions
    Private Sub SetWeaponSkillColors()

        ' All six labels are reset first, so only the current start and target stay highlighted; a
        ' target the pointer has left loses its color.
        ResetWeaponSkillColors()

        If ActiveSwapStart IsNot Nothing Then
            ActiveSwapStart.BackColor = SystemColors.ButtonHighlight
        End If

        If ActiveSwapTarget IsNot Nothing Then
            ActiveSwapTarget.BackColor = SystemColors.ButtonHighlight
        End If

    End Sub

    'DragnDrop Helper Functions
    Private Sub ResetWeaponSkillColors()

        ' Also clears any hover shade, since every number label returns to the normal Control
        ' color.
        lblWeaponSkillNumber1.BackColor = SystemColors.Control
        lblWeaponSkillNumber2.BackColor = SystemColors.Control
        lblWeaponSkillNumber3.BackColor = SystemColors.Control
        lblWeaponSkillNumber4.BackColor = SystemColors.Control
        lblWeaponSkillNumber5.BackColor = SystemColors.Control
        lblWeaponSkillNumber6.BackColor = SystemColors.Control

    End Sub

#End Region

End Class
