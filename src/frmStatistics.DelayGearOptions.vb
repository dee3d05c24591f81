' Keeps the delay calculator's inputs on the statistics form consistent, and recalculates whenever
' one of them changes. Gear checkboxes keep pieces for the same slot mutually exclusive. When
' checked, they write fixed dual wield, haste or weapon values into that slot's text boxes and
' disable the boxes; when unchecked, they empty the boxes and make them editable again. KeyPress
' handlers reject non-digit keys, and the TextChanged, ValueChanged and SelectedIndexChanged
' handlers pass each edit to CalculateDelay or CalculateEquipmentHaste. Setting Checked, Text or
' SelectedIndex from code raises the same events as user input, so one click can run a chain of
' handlers and several recalculations, and the order of assignments inside a handler decides which
' values remain.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region " Delay "

    ''' <summary>
    ''' Soul Voice and Marcato cannot both be on. Checking this box while Marcato is checked
    ''' unchecks Marcato, which runs Marcato's handler (its condition is now false, so nothing
    ''' loops) before this handler's CalculateDelay call.
    ''' </summary>
    Private Sub chkDelaySoulVoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySoulVoice.CheckedChanged
        If chkDelaySoulVoice.Checked And chkDelayMarcato.Checked Then chkDelayMarcato.Checked = False
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Mirror of the Soul Voice handler: checking Marcato unchecks Soul Voice, and the nested
    ''' handler recalculates once before this one recalculates again.
    ''' </summary>
    Private Sub chkDelayMarcato_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayMarcato.CheckedChanged
        If chkDelayMarcato.Checked And chkDelaySoulVoice.Checked Then chkDelaySoulVoice.Checked = False
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Haste belt and Sarashi share the waist slot. The Sarashi uncheck runs first, and its Else
    ''' branch clears and unlocks both waist boxes. The lock below then runs afterwards, so the
    ''' belt's "0" haste is the value that remains.
    ''' </summary>
    Private Sub chkDelayHasteBelt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHasteBelt.CheckedChanged
        If chkDelaySarashi.Checked And chkDelayHasteBelt.Checked Then chkDelaySarashi.Checked = False

        ' A checked belt pins waist haste to "0" and locks it. Unchecking blanks the box so the
        ' user can type a value again.
        If chkDelayHasteBelt.Checked = True Then
            txtDelayHasteWaist.Text = "0"
            txtDelayHasteWaist.Enabled = False
        Else
            txtDelayHasteWaist.Enabled = True
            txtDelayHasteWaist.Text = ""
        End If

        ' Equipment haste is recomputed before delay because the waist haste box may have just
        ' changed. The Text assignments above also fire HasteEquipment_TextChanged, so
        ' CalculateEquipmentHaste can run more than once per toggle.
        CalculateEquipmentHaste()
        CalculateDelay()
    End Sub

    Private Sub chkDelayConcentration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayConcentration.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The two Cirque Pantaloni options are exclusive. Only the box being checked clears the other,
    ''' so unchecking either one leaves both off.
    ''' </summary>
    Private Sub chkDelayCirquePantaloni1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCirquePantaloni1.CheckedChanged
        If chkDelayCirquePantaloni1.Checked = True Then
            chkDelayCirquePantaloni2.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayCirquePantaloni2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCirquePantaloni2.CheckedChanged
        If chkDelayCirquePantaloni2.Checked = True Then
            chkDelayCirquePantaloni1.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayTantraCyclas2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayTantraCyclas2.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayWrestlersMantle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayWrestlersMantle.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayKenkonkenOld_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkDelayKenkonken.Checked = True Then
            cmbDelayKenkonken.Enabled = True
            cmbDelayKenkonken.SelectedIndex = 0
            chkDelayKenkonkenTPReduction.Enabled = True
            chkDelayKenkonkenTPReduction.Checked = True
            txtDelayWeaponMain.Text = "49"
            txtDelayWeaponMain.Enabled = False
        Else
            cmbDelayKenkonken.SelectedIndex = -1
            cmbDelayKenkonken.Enabled = False
            chkDelayKenkonkenTPReduction.Enabled = False
            chkDelayKenkonkenTPReduction.Checked = True
            txtDelayWeaponMain.Text = ""
            txtDelayWeaponMain.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Both Kenkonken checkboxes go through SetupKenkonken, which reads both states. Each box's
    ''' handler therefore produces the same locked or unlocked result whichever box changed.
    ''' </summary>
    Private Sub chkDelayKenkonken_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayKenkonken.CheckedChanged
        SetupKenkonken()
        CalculateDelay()
    End Sub

    Private Sub chkDelayKenkonken119III_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayKenkonken119III.CheckedChanged
        SetupKenkonken()
        CalculateDelay()
    End Sub


    ''' <summary>
    ''' Either Kenkonken box being checked gives the same outcome: main weapon "79" and main martial
    ''' arts "55", both locked. Integer literals assigned to Text become those strings by implicit
    ''' conversion. Only when both boxes are unchecked are the two fields blanked and unlocked. The
    ''' Text changes fire txtDelayWeaponMain_TextChanged and MartialArtsEquipment_TextChanged, which
    ''' recalculate on their own. Blanking the main weapon makes Val("") = 0, so that handler also
    ''' clears an editable sub weapon box.
    ''' </summary>
    Private Sub SetupKenkonken()
        If chkDelayKenkonken119III.Checked = True Then
            txtDelayWeaponMain.Text = 79
            txtDelayWeaponMain.Enabled = False
            txtDelayMartialArtsMain.Text = 55
            txtDelayMartialArtsMain.Enabled = False
        Else
            If chkDelayKenkonken.Checked = True Then
                txtDelayWeaponMain.Text = 79
                txtDelayWeaponMain.Enabled = False
                txtDelayMartialArtsMain.Text = 55
                txtDelayMartialArtsMain.Enabled = False
            Else
                txtDelayWeaponMain.Text = ""
                txtDelayWeaponMain.Enabled = True
                txtDelayMartialArtsMain.Text = ""
                txtDelayMartialArtsMain.Enabled = True
            End If
        End If
    End Sub

    Private Sub chkDelayKenkonkenTPReduction_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayKenkonkenTPReduction.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Any change to this combo's selection triggers a delay recalculation.
    ''' </summary>
    Private Sub cmbDelayKenkonken_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsDelaySamuraiRoll.SelectedIndexChanged, cmbDelayKenkonken.SelectedIndexChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayCirqueNecklace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCirqueNecklace.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayShaolinBelt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayShaolinBelt.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayHasso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHasso.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelaySpiritSurge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySpiritSurge.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The Catastrophe AG option only applies while Catastrophe is checked. Unchecking Catastrophe
    ''' disables AG and clears it, which fires AG's own handler and a second
    ''' CalculateEquipmentHaste. This handler recalculates only through CalculateEquipmentHaste, not
    ''' CalculateDelay.
    ''' </summary>
    Private Sub chkDelayCatastrophe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCatastrophe.CheckedChanged
        If chkDelayCatastrophe.Checked = True Then
            chkDelayCatastropheAG.Enabled = True
        Else
            chkDelayCatastropheAG.Enabled = False
            chkDelayCatastropheAG.Checked = False
        End If

        CalculateEquipmentHaste()
    End Sub

    Private Sub chkDelayCatastropheAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCatastropheAG.CheckedChanged
        CalculateEquipmentHaste()
    End Sub

    Private Sub chkDelaySwordStrap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySwordStrap.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Sarashi excludes the Haste belt, Nusku Sash and Patentia Sash from the waist slot. Each of
    ''' those unchecks runs its handler's Else branch, which blanks and unlocks the waist boxes.
    ''' Only after that are waist dual wield "1" and haste "0" written and locked, so Sarashi's
    ''' values win.
    ''' </summary>
    Private Sub chkDelaySarashi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySarashi.CheckedChanged
        If chkDelayHasteBelt.Checked And chkDelaySarashi.Checked Then chkDelayHasteBelt.Checked = False

        If chkDelaySarashi.Checked = True Then
            chkDelayNuskusSash.Checked = False
            chkDelayPatentiaSash.Checked = False
            txtDelayDualWieldWaist.Text = 1
            txtDelayDualWieldWaist.Enabled = False
            txtDelayHasteWaist.Text = "0"
            txtDelayHasteWaist.Enabled = False
        Else
            txtDelayDualWieldWaist.Text = ""
            txtDelayDualWieldWaist.Enabled = True
            txtDelayHasteWaist.Enabled = True
            txtDelayHasteWaist.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Suppanomimi and the Delve earring set are exclusive. Unchecking the set first re-enables and
    ''' blanks all four ear boxes. Then ear 2 gets dual wield "5" and haste "0", both locked, while
    ''' ear 1 stays editable.
    ''' </summary>
    Private Sub chkDelaySuppanomimi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySuppanomimi.CheckedChanged
        If chkDelaySuppanomimi.Checked = True Then
            chkDelayDelveEarringSet.Checked = False
            txtDelayDualWieldEar2.Text = 5
            txtDelayDualWieldEar2.Enabled = False
            txtDelayHasteEar2.Text = "0"
            txtDelayHasteEar2.Enabled = False
        Else
            txtDelayDualWieldEar2.Text = ""
            txtDelayDualWieldEar2.Enabled = True
            txtDelayHasteEar2.Enabled = True
            txtDelayHasteEar2.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The Delve set covers both ears. Ear 1 dual wield is left blank but disabled, ear 2 dual
    ''' wield is "7", and both haste boxes are "0" and locked. Suppanomimi is unchecked first so
    ''' that its Else branch blanking ear 2 runs before these values are written.
    ''' </summary>
    Private Sub chkDelayDelveEarringSet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayDelveEarringSet.CheckedChanged
        If chkDelayDelveEarringSet.Checked = True Then
            chkDelaySuppanomimi.Checked = False
            txtDelayDualWieldEar1.Text = ""
            txtDelayDualWieldEar1.Enabled = False
            txtDelayDualWieldEar2.Text = 7
            txtDelayDualWieldEar2.Enabled = False
            txtDelayHasteEar1.Text = "0"
            txtDelayHasteEar1.Enabled = False
            txtDelayHasteEar2.Text = "0"
            txtDelayHasteEar2.Enabled = False
        Else
            txtDelayDualWieldEar1.Text = ""
            txtDelayDualWieldEar1.Enabled = True
            txtDelayDualWieldEar2.Text = ""
            txtDelayDualWieldEar2.Enabled = True
            txtDelayHasteEar1.Text = ""
            txtDelayHasteEar1.Enabled = True
            txtDelayHasteEar2.Text = ""
            txtDelayHasteEar2.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Ninja Chainmail is one of five mutually exclusive body options: Ninja Chainmail, Koga
    ''' Chainmail 2, DW Augment Body 3, Skadi Cuirie 1 and Charis Casaque. Each unchecks the other
    ''' four before writing its own body values. For example, if Koga was on, its Else branch blanks
    ''' the body boxes, and then this handler writes dual wield "5" and haste "0" and locks them.
    ''' </summary>
    Private Sub chkDelayNinjaChainmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayNinjaChainmail.CheckedChanged
        If chkDelayNinjaChainmail.Checked = True Then
            chkDelayKogaChainmail2.Checked = False
            chkDelayDWAugmentBody3.Checked = False
            chkDelaySkadiCuirie1.Checked = False
            chkDelayCharisCasaque.Checked = False
            txtDelayDualWieldBody.Text = 5
            txtDelayDualWieldBody.Enabled = False
            txtDelayHasteBody.Text = "0"
            txtDelayHasteBody.Enabled = False
        Else
            txtDelayDualWieldBody.Text = ""
            txtDelayDualWieldBody.Enabled = True
            txtDelayHasteBody.Enabled = True
            txtDelayHasteBody.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Same pattern as the other body options, with body dual wield "3".
    ''' </summary>
    Private Sub chkDelayKogaChainmail2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayKogaChainmail2.CheckedChanged
        If chkDelayKogaChainmail2.Checked = True Then
            chkDelayNinjaChainmail.Checked = False
            chkDelayDWAugmentBody3.Checked = False
            chkDelaySkadiCuirie1.Checked = False
            chkDelayCharisCasaque.Checked = False
            txtDelayDualWieldBody.Text = 3
            txtDelayDualWieldBody.Enabled = False
            txtDelayHasteBody.Text = "0"
            txtDelayHasteBody.Enabled = False
        Else
            txtDelayDualWieldBody.Text = ""
            txtDelayDualWieldBody.Enabled = True
            txtDelayHasteBody.Enabled = True
            txtDelayHasteBody.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The Koga Hakama value depends on the combo. Setting SelectedIndex to 0 raises
    ''' cmbDelayKogaHakama_SelectedIndexChanged whenever the index actually changes, and that
    ''' handler fills the leg boxes.
    ''' </summary>
    Private Sub chkDelayKogaHakama_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayKogaHakama.CheckedChanged
        If chkDelayKogaHakama.Checked = True Then
            cmbDelayKogaHakama.Enabled = True
            cmbDelayKogaHakama.SelectedIndex = 0
        Else
            ' Setting the index to -1 also raises the combo handler, but its guard skips the
            ' update because the checkbox is already unchecked. This branch must therefore reset
            ' the leg boxes itself.
            cmbDelayKogaHakama.SelectedIndex = -1
            cmbDelayKogaHakama.Enabled = False
            txtDelayDualWieldLegs.Text = ""
            txtDelayDualWieldLegs.Enabled = True
            txtDelayHasteLegs.Enabled = True
            txtDelayHasteLegs.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Acts only while Koga Hakama is checked. Indexes 0 and 1 give leg dual wield "5", index 2
    ''' gives "7", and haste is "0" in both cases. Any other index, including -1, blanks and unlocks
    ''' the boxes. It has no CalculateDelay call of its own: the leg dual wield text change fires
    ''' DualWieldEquipment_TextChanged, and the haste change fires HasteEquipment_TextChanged.
    ''' </summary>
    Private Sub cmbDelayKogaHakama_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelayKogaHakama.SelectedIndexChanged
        If chkDelayKogaHakama.Checked = True Then
            Select Case cmbDelayKogaHakama.SelectedIndex
                Case 0, 1
                    txtDelayDualWieldLegs.Text = 5
                    txtDelayDualWieldLegs.Enabled = False
                    txtDelayHasteLegs.Text = "0"
                    txtDelayHasteLegs.Enabled = False
                Case 2
                    txtDelayDualWieldLegs.Text = 7
                    txtDelayDualWieldLegs.Enabled = False
                    txtDelayHasteLegs.Text = "0"
                    txtDelayHasteLegs.Enabled = False
                Case Else
                    txtDelayDualWieldLegs.Text = ""
                    txtDelayDualWieldLegs.Enabled = True
                    txtDelayHasteLegs.Enabled = True
                    txtDelayHasteLegs.Text = ""
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Iga Mimikazari fixes ear 1 only, at dual wield "1" and haste "0". It has no exclusion step,
    ''' so the last ear handler to run decides the ear 1 values.
    ''' </summary>
    Private Sub chkDelayIgaMimikazari_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayIgaMimikazari.CheckedChanged
        If chkDelayIgaMimikazari.Checked = True Then
            txtDelayDualWieldEar1.Text = 1
            txtDelayDualWieldEar1.Enabled = False
            txtDelayHasteEar1.Text = "0"
            txtDelayHasteEar1.Enabled = False
        Else
            txtDelayDualWieldEar1.Text = ""
            txtDelayDualWieldEar1.Enabled = True
            txtDelayHasteEar1.Enabled = True
            txtDelayHasteEar1.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Iga Zukin 2 and Thurandaut Chapeau share the head slot. This one writes head dual wield "5"
    ''' and a nonzero locked haste of "6". Thurandaut is unchecked first so that its blanking Else
    ''' branch runs before these values are written.
    ''' </summary>
    Private Sub chkDelayIgaZukin2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayIgaZukin2.CheckedChanged
        If chkDelayIgaZukin2.Checked = True Then
            chkDelayThurandautChapeau.Checked = False
            txtDelayDualWieldHead.Text = 5
            txtDelayDualWieldHead.Enabled = False
            txtDelayHasteHead.Text = "6"
            txtDelayHasteHead.Enabled = False
        Else
            txtDelayDualWieldHead.Text = ""
            txtDelayDualWieldHead.Enabled = True
            txtDelayHasteHead.Enabled = True
            txtDelayHasteHead.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Charis Casaque is the fifth body option. Its values come from a tier combo, so checking it
    ''' enables the combo and selects index 0, and the combo handler writes the body values.
    ''' </summary>
    Private Sub chkDelayCharisCasaque_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCharisCasaque.CheckedChanged
        If chkDelayCharisCasaque.Checked = True Then
            chkDelayDWAugmentBody3.Checked = False
            chkDelayNinjaChainmail.Checked = False
            chkDelayKogaChainmail2.Checked = False
            chkDelaySkadiCuirie1.Checked = False
            cmbDelayCharisCasaque.Enabled = True
            cmbDelayCharisCasaque.SelectedIndex = 0
        Else
            cmbDelayCharisCasaque.SelectedIndex = -1
            cmbDelayCharisCasaque.Enabled = False
            txtDelayDualWieldBody.Text = ""
            txtDelayDualWieldBody.Enabled = True
            txtDelayHasteBody.Text = ""
            txtDelayHasteBody.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Acts only while Charis Casaque is checked. Index 0 gives body dual wield "5" and index 1
    ''' gives "10", both with haste "0" and locked. Any other index unlocks and blanks the boxes.
    ''' </summary>
    Private Sub cmbDelayCharisCasaque_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelayCharisCasaque.SelectedIndexChanged
        If chkDelayCharisCasaque.Checked = True Then
            Select Case cmbDelayCharisCasaque.SelectedIndex
                Case 0
                    txtDelayDualWieldBody.Text = 5
                    txtDelayDualWieldBody.Enabled = False
                    txtDelayHasteBody.Text = "0"
                    txtDelayHasteBody.Enabled = False
                Case 1
                    txtDelayDualWieldBody.Text = 10
                    txtDelayDualWieldBody.Enabled = False
                    txtDelayHasteBody.Text = "0"
                    txtDelayHasteBody.Enabled = False
                Case Else
                    txtDelayDualWieldBody.Text = ""
                    txtDelayDualWieldBody.Enabled = True
                    txtDelayHasteBody.Text = ""
                    txtDelayHasteBody.Enabled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The Iga set forces Iga Zukin 2 on and locks that checkbox. The Zukin handler runs first and
    ''' writes head dual wield "5". The lines after it then overwrite the head with dual wield "0"
    ''' and haste "6", and the feet with dual wield "0" and haste "4", so the set's numbers stand.
    ''' </summary>
    Private Sub chkDelayIgaSet2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayIgaSet2.CheckedChanged
        If chkDelayIgaSet2.Checked = True Then
            chkDelayIgaZukin2.Checked = True
            chkDelayIgaZukin2.Enabled = False
            txtDelayDualWieldHead.Text = 0
            txtDelayDualWieldHead.Enabled = False
            txtDelayDualWieldFeet.Text = 0
            txtDelayDualWieldFeet.Enabled = False
            txtDelayHasteHead.Text = "6"
            txtDelayHasteHead.Enabled = False
            txtDelayHasteFeet.Text = "4"
            txtDelayHasteFeet.Enabled = False
        Else
            ' Unchecking the set also unchecks Zukin, whose Else branch blanks the head boxes.
            chkDelayIgaZukin2.Checked = False
            ' The Zukin checkbox becomes selectable again only when the main job combo is at index
            ' 2 and Val of the level text is above 84. A level of "85" re-enables it; "84" or an
            ' empty level (Val = 0) leaves it disabled.
            If (cmbDelayMainJob.SelectedIndex = 2 And Val(txtDelayLevel.Text) > 84) Then chkDelayIgaZukin2.Enabled = True
            txtDelayDualWieldHead.Text = ""
            txtDelayDualWieldHead.Enabled = True
            txtDelayDualWieldFeet.Text = ""
            txtDelayDualWieldFeet.Enabled = True
            txtDelayHasteHead.Enabled = True
            txtDelayHasteHead.Text = ""
            txtDelayHasteFeet.Enabled = True
            txtDelayHasteFeet.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Handles the DW Augment Body 3 box, a member of the five-way body exclusion, with body dual
    ''' wield "3" and haste "0".
    ''' </summary>
    Private Sub chkDelayDWAugment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayDWAugmentBody3.CheckedChanged
        If chkDelayDWAugmentBody3.Checked = True Then
            chkDelayNinjaChainmail.Checked = False
            chkDelayCharisCasaque.Checked = False
            chkDelayKogaChainmail2.Checked = False
            chkDelaySkadiCuirie1.Checked = False
            txtDelayDualWieldBody.Text = 3
            txtDelayDualWieldBody.Enabled = False
            txtDelayHasteBody.Text = "0"
            txtDelayHasteBody.Enabled = False
        Else
            txtDelayDualWieldBody.Text = ""
            txtDelayDualWieldBody.Enabled = True
            txtDelayHasteBody.Enabled = True
            txtDelayHasteBody.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Charis Necklace fixes neck dual wield at "5" and neck haste at "0". No other neck item is
    ''' excluded here.
    ''' </summary>
    Private Sub chkDelayCharisNecklace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayCharisNecklace.CheckedChanged
        If chkDelayCharisNecklace.Checked = True Then
            txtDelayDualWieldNeck.Text = 5
            txtDelayDualWieldNeck.Enabled = False
            txtDelayHasteNeck.Text = "0"
            txtDelayHasteNeck.Enabled = False
        Else
            txtDelayDualWieldNeck.Text = ""
            txtDelayDualWieldNeck.Enabled = True
            txtDelayHasteNeck.Enabled = True
            txtDelayHasteNeck.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Nusku Sash is exclusive with Sarashi and Patentia Sash. Their unchecks blank the waist boxes
    ''' before this handler writes dual wield "5" and haste "0".
    ''' </summary>
    Private Sub chkDelayNuskusSash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayNuskusSash.CheckedChanged
        If chkDelayNuskusSash.Checked = True Then
            chkDelaySarashi.Checked = False
            chkDelayPatentiaSash.Checked = False
            txtDelayDualWieldWaist.Text = 5
            txtDelayDualWieldWaist.Enabled = False
            txtDelayHasteWaist.Text = "0"
            txtDelayHasteWaist.Enabled = False
        Else
            txtDelayDualWieldWaist.Text = ""
            txtDelayDualWieldWaist.Enabled = True
            txtDelayHasteWaist.Enabled = True
            txtDelayHasteWaist.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Mirror of the Nusku Sash handler, with the same waist values.
    ''' </summary>
    Private Sub chkDelayPatentiaSash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayPatentiaSash.CheckedChanged
        If chkDelayPatentiaSash.Checked = True Then
            chkDelaySarashi.Checked = False
            chkDelayNuskusSash.Checked = False
            txtDelayDualWieldWaist.Text = 5
            txtDelayDualWieldWaist.Enabled = False
            txtDelayHasteWaist.Text = "0"
            txtDelayHasteWaist.Enabled = False
        Else
            txtDelayDualWieldWaist.Text = ""
            txtDelayDualWieldWaist.Enabled = True
            txtDelayHasteWaist.Enabled = True
            txtDelayHasteWaist.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Auric Dagger and Uguisu both fix the sub weapon. Uguisu is unchecked first so its Else
    ''' branch runs before sub weapon "201", sub dual wield "5" and sub haste "0" are written. A
    ''' locked sub weapon value is not cleared by txtDelayWeaponMain_TextChanged, because that
    ''' handler only acts while the sub box is enabled.
    ''' </summary>
    Private Sub chkDelayAuricDagger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayAuricDagger.CheckedChanged
        If chkDelayAuricDagger.Checked = True Then
            chkDelayUguisu.Checked = False
            txtDelayWeaponSub.Text = 201
            txtDelayWeaponSub.Enabled = False
            txtDelayDualWieldSub.Text = 5
            txtDelayDualWieldSub.Enabled = False
            txtDelayHasteSub.Text = "0"
            txtDelayHasteSub.Enabled = False
        Else
            txtDelayWeaponSub.Enabled = True
            txtDelayDualWieldSub.Text = ""
            txtDelayDualWieldSub.Enabled = True
            txtDelayHasteSub.Text = ""
            txtDelayHasteSub.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Raiders Boomerang fills both ranged and ammo: ranged dual wield "3", with ammo dual wield
    ''' and both haste boxes at "0", all locked.
    ''' </summary>
    Private Sub chkDelayRaidersBoomerang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayRaidersBoomerang.CheckedChanged
        If chkDelayRaidersBoomerang.Checked = True Then
            txtDelayDualWieldRanged.Text = 3
            txtDelayDualWieldRanged.Enabled = False
            txtDelayDualWieldAmmo.Text = "0"
            txtDelayDualWieldAmmo.Enabled = False
            txtDelayHasteRanged.Text = "0"
            txtDelayHasteRanged.Enabled = False
            txtDelayHasteAmmo.Text = "0"
            txtDelayHasteAmmo.Enabled = False
        Else
            txtDelayDualWieldRanged.Text = ""
            txtDelayDualWieldRanged.Enabled = True
            txtDelayDualWieldAmmo.Text = ""
            txtDelayDualWieldAmmo.Enabled = True
            txtDelayHasteRanged.Text = ""
            txtDelayHasteRanged.Enabled = True
            txtDelayHasteAmmo.Text = ""
            txtDelayHasteAmmo.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Mirror of the Auric Dagger handler, with sub weapon "190" and sub dual wield "3".
    ''' </summary>
    Private Sub chkDelayUguisu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayUguisu.CheckedChanged
        If chkDelayUguisu.Checked = True Then
            chkDelayAuricDagger.Checked = False
            txtDelayWeaponSub.Text = 190
            txtDelayWeaponSub.Enabled = False
            txtDelayDualWieldSub.Text = 3
            txtDelayDualWieldSub.Enabled = False
            txtDelayHasteSub.Text = "0"
            txtDelayHasteSub.Enabled = False
        Else
            txtDelayWeaponSub.Enabled = True
            txtDelayDualWieldSub.Text = ""
            txtDelayDualWieldSub.Enabled = True
            txtDelayHasteSub.Text = ""
            txtDelayHasteSub.Enabled = True
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The other head option excluded by Iga Zukin 2. It writes head dual wield "5" and haste "0".
    ''' </summary>
    Private Sub chkDelayThurandautChapeau_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayThurandautChapeau.CheckedChanged
        If chkDelayThurandautChapeau.Checked = True Then
            chkDelayIgaZukin2.Checked = False
            txtDelayDualWieldHead.Text = 5
            txtDelayDualWieldHead.Enabled = False
            txtDelayHasteHead.Text = "0"
            txtDelayHasteHead.Enabled = False
        Else
            txtDelayDualWieldHead.Text = ""
            txtDelayDualWieldHead.Enabled = True
            txtDelayHasteHead.Enabled = True
            txtDelayHasteHead.Text = ""
        End If

        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The Skadi Cuirie 1 member of the five-way body exclusion, with body dual wield "7".
    ''' </summary>
    Private Sub chkDelaySkadiCuirie1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelaySkadiCuirie1.CheckedChanged
        If chkDelaySkadiCuirie1.Checked = True Then
            chkDelayDWAugmentBody3.Checked = False
            chkDelayNinjaChainmail.Checked = False
            chkDelayKogaChainmail2.Checked = False
            chkDelayCharisCasaque.Checked = False
            txtDelayDualWieldBody.Text = 7
            txtDelayDualWieldBody.Enabled = False
            txtDelayHasteBody.Text = "0"
            txtDelayHasteBody.Enabled = False
        Else
            txtDelayDualWieldBody.Text = ""
            txtDelayDualWieldBody.Enabled = True
            txtDelayHasteBody.Enabled = True
            txtDelayHasteBody.Text = ""
        End If

        CalculateDelay()
    End Sub

    Private Sub chkDelayDualWieldJP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayDualWield550JPGift.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Three job-point gift checkboxes share this handler, because each one only needs a delay
    ''' recalculation.
    ''' </summary>
    Private Sub chkDelayMartialArtsJP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayMartialArts100JPGiftMNK.CheckedChanged, chkDelayMartialArts1200JPGiftMNK.CheckedChanged, chkDelayMartialArts550JPGiftPUP.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub numDelayMartialArtsJP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDelayMartialArtsJP.ValueChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Checking or unchecking any of the three roll checkboxes causes a delay recalculation.
    ''' </summary>
    Private Sub chkStatisticsDelayRoll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsDelaySamuraiRollSAM.CheckedChanged, chkStatisticsDelaySamuraiRoll.CheckedChanged, chkStatisticsDelayBlitzersRoll.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub cmbStatisticsDelayRoll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsDelaySamuraiRoll.SelectedIndexChanged, cmbStatisticsDelayBlitzersRoll.SelectedIndexChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' This radio and radDelayWeaponSkillTPCustom form a pair. Both raise CheckedChanged on every
    ''' switch, including the one being cleared, so each handler acts only while its own radio is
    ''' checked. CalculateDelay runs in both handlers, so a switch recalculates at least twice.
    ''' </summary>
    Private Sub radDelayWeaponSkillTPWSHits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDelayWeaponSkillTPWSHits.CheckedChanged
        If radDelayWeaponSkillTPWSHits.Checked = True Then
            numDelayWeaponSkillTPWSHits.Enabled = True
            ' Leaving custom mode blanks the custom TP box. That fires its TextChanged handler and
            ' one more recalculation.
            txtDelayWeaponSkillTPCustom.Text = ""
            txtDelayWeaponSkillTPCustom.Enabled = False
        End If

        CalculateDelay()
    End Sub

    Private Sub radDelayWeaponSkillTPCustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDelayWeaponSkillTPCustom.CheckedChanged
        If radDelayWeaponSkillTPCustom.Checked = True Then
            ' Entering custom mode zeroes the hits counter. If the value actually changes, this
            ' raises numDelayWeaponSkillTPWSHits_ValueChanged before the box is disabled.
            numDelayWeaponSkillTPWSHits.Value = 0
            numDelayWeaponSkillTPWSHits.Enabled = False
            txtDelayWeaponSkillTPCustom.Enabled = True
        End If

        CalculateDelay()
    End Sub

    Private Sub numDelayWeaponSkillTPWSHits_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDelayWeaponSkillTPWSHits.ValueChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace and only the first decimal point. For example, typing "1",
    ''' "2", "." and "." leaves "12.", because the second "." is refused when the text already
    ''' contains one.
    ''' </summary>
    Private Sub txtDelayWeaponSkillTP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayWeaponSkillTPCustom.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then
            If e.KeyChar = "." Then
                If CType(sender, System.Windows.Forms.TextBox).Text.Contains(".") Then
                    e.Handled = True
                    Exit Sub
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDelayWeaponSkillTP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayWeaponSkillTPCustom.TextChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The handbell and geomancy skill boxes recalculate delay on every text change.
    ''' </summary>
    Private Sub txtDelayGeoSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayGeoHandbell.TextChanged, txtDelayGeoGeomancy.TextChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Only digits and backspace reach these two skill boxes.
    ''' </summary>
    Private Sub txtDelayGeoSkill_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayGeoHandbell.KeyPress, txtDelayGeoGeomancy.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' All sixteen per-slot haste boxes share this digits-and-backspace filter, so whole numbers
    ''' are the only values they accept.
    ''' </summary>
    Private Sub HasteEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayHasteWaist.KeyPress, txtDelayHasteEar2.KeyPress, txtDelayHasteEar1.KeyPress, txtDelayHasteBody.KeyPress, txtDelayHasteBack.KeyPress, txtDelayHasteAmmo.KeyPress, txtDelayHasteLegs.KeyPress, txtDelayHasteHands.KeyPress, txtDelayHasteHead.KeyPress, txtDelayHasteFeet.KeyPress, txtDelayHasteRing2.KeyPress, txtDelayHasteRing1.KeyPress, txtDelayHasteRanged.KeyPress, txtDelayHasteNeck.KeyPress, txtDelayHasteSub.KeyPress, txtDelayHasteMain.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Per-slot haste edits go to CalculateEquipmentHaste rather than directly to CalculateDelay.
    ''' The gear handlers' locked "0" and "6" writes pass through here too.
    ''' </summary>
    Private Sub HasteEquipment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayHasteEar2.TextChanged, txtDelayHasteBody.TextChanged, txtDelayHasteBack.TextChanged, txtDelayHasteAmmo.TextChanged, txtDelayHasteFeet.TextChanged, txtDelayHasteRing2.TextChanged, txtDelayHasteRing1.TextChanged, txtDelayHasteRanged.TextChanged, txtDelayHasteLegs.TextChanged, txtDelayHasteEar1.TextChanged, txtDelayHasteNeck.TextChanged, txtDelayHasteWaist.TextChanged, txtDelayHasteSub.TextChanged, txtDelayHasteMain.TextChanged, txtDelayHasteHead.TextChanged, txtDelayHasteHands.TextChanged
        CalculateEquipmentHaste()
    End Sub

    ''' <summary>
    ''' Digit filter for the sixteen Store TP slot boxes.
    ''' </summary>
    Private Sub StoreTPEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayStoreTPEar1.KeyPress, txtDelayStoreTPWaist.KeyPress, txtDelayStoreTPSub.KeyPress, txtDelayStoreTPRing2.KeyPress, txtDelayStoreTPRing1.KeyPress, txtDelayStoreTPRanged.KeyPress, txtDelayStoreTPNeck.KeyPress, txtDelayStoreTPMain.KeyPress, txtDelayStoreTPLegs.KeyPress, txtDelayStoreTPHands.KeyPress, txtDelayStoreTPHead.KeyPress, txtDelayStoreTPFeet.KeyPress, txtDelayStoreTPEar2.KeyPress, txtDelayStoreTPBody.KeyPress, txtDelayStoreTPBack.KeyPress, txtDelayStoreTPAmmo.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Store TP edits also go through CalculateEquipmentHaste, the same path as haste edits.
    ''' </summary>
    Private Sub StoreTPEquipment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayStoreTPEar1.TextChanged, txtDelayStoreTPWaist.TextChanged, txtDelayStoreTPSub.TextChanged, txtDelayStoreTPRing2.TextChanged, txtDelayStoreTPRing1.TextChanged, txtDelayStoreTPRanged.TextChanged, txtDelayStoreTPNeck.TextChanged, txtDelayStoreTPMain.TextChanged, txtDelayStoreTPLegs.TextChanged, txtDelayStoreTPHands.TextChanged, txtDelayStoreTPHead.TextChanged, txtDelayStoreTPFeet.TextChanged, txtDelayStoreTPEar2.TextChanged, txtDelayStoreTPBody.TextChanged, txtDelayStoreTPBack.TextChanged, txtDelayStoreTPAmmo.TextChanged
        CalculateEquipmentHaste()
    End Sub

    ''' <summary>
    ''' Digit filter for the sixteen per-slot dual wield boxes.
    ''' </summary>
    Private Sub DualWieldEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayDualWieldEar1.KeyPress, txtDelayDualWieldWaist.KeyPress, txtDelayDualWieldSub.KeyPress, txtDelayDualWieldRing2.KeyPress, txtDelayDualWieldRing1.KeyPress, txtDelayDualWieldRanged.KeyPress, txtDelayDualWieldNeck.KeyPress, txtDelayDualWieldMain.KeyPress, txtDelayDualWieldLegs.KeyPress, txtDelayDualWieldHands.KeyPress, txtDelayDualWieldHead.KeyPress, txtDelayDualWieldFeet.KeyPress, txtDelayDualWieldEar2.KeyPress, txtDelayDualWieldBody.KeyPress, txtDelayDualWieldBack.KeyPress, txtDelayDualWieldAmmo.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Dual wield edits recalculate delay directly. Every fixed dual wield value written by a gear
    ''' checkbox or combo above therefore triggers a recalculation here.
    ''' </summary>
    Private Sub DualWieldEquipment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayDualWieldEar1.TextChanged, txtDelayDualWieldWaist.TextChanged, txtDelayDualWieldSub.TextChanged, txtDelayDualWieldRing2.TextChanged, txtDelayDualWieldRing1.TextChanged, txtDelayDualWieldRanged.TextChanged, txtDelayDualWieldNeck.TextChanged, txtDelayDualWieldMain.TextChanged, txtDelayDualWieldLegs.TextChanged, txtDelayDualWieldHands.TextChanged, txtDelayDualWieldHead.TextChanged, txtDelayDualWieldFeet.TextChanged, txtDelayDualWieldEar2.TextChanged, txtDelayDualWieldBody.TextChanged, txtDelayDualWieldBack.TextChanged, txtDelayDualWieldAmmo.TextChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Digit filter for the sixteen per-slot martial arts boxes.
    ''' </summary>
    Private Sub MartialArtsEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayMartialArtsEar1.KeyPress, txtDelayMartialArtsWaist.KeyPress, txtDelayMartialArtsSub.KeyPress, txtDelayMartialArtsRing2.KeyPress, txtDelayMartialArtsRing1.KeyPress, txtDelayMartialArtsRanged.KeyPress, txtDelayMartialArtsNeck.KeyPress, txtDelayMartialArtsMain.KeyPress, txtDelayMartialArtsLegs.KeyPress, txtDelayMartialArtsHands.KeyPress, txtDelayMartialArtsHead.KeyPress, txtDelayMartialArtsFeet.KeyPress, txtDelayMartialArtsEar2.KeyPress, txtDelayMartialArtsBody.KeyPress, txtDelayMartialArtsBack.KeyPress, txtDelayMartialArtsAmmo.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Martial arts edits recalculate delay directly, including the main-slot "55" written by
    ''' SetupKenkonken.
    ''' </summary>
    Private Sub MartialArtsEquipment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayMartialArtsEar1.TextChanged, txtDelayMartialArtsWaist.TextChanged, txtDelayMartialArtsSub.TextChanged, txtDelayMartialArtsRing2.TextChanged, txtDelayMartialArtsRing1.TextChanged, txtDelayMartialArtsRanged.TextChanged, txtDelayMartialArtsNeck.TextChanged, txtDelayMartialArtsMain.TextChanged, txtDelayMartialArtsLegs.TextChanged, txtDelayMartialArtsHands.TextChanged, txtDelayMartialArtsHead.TextChanged, txtDelayMartialArtsFeet.TextChanged, txtDelayMartialArtsEar2.TextChanged, txtDelayMartialArtsBody.TextChanged, txtDelayMartialArtsBack.TextChanged, txtDelayMartialArtsAmmo.TextChanged
        CalculateDelay()
    End Sub

    Private Sub txtDelayWeaponMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayWeaponMain.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' With no main weapon, a sub weapon value is dropped. If Val of the main text is below 1, for
    ''' example "" or "0", and the sub box is still editable, the sub box is blanked. A sub value
    ''' locked by Auric Dagger or Uguisu is kept.
    ''' </summary>
    Private Sub txtDelayWeaponMain_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayWeaponMain.TextChanged
        If txtDelayWeaponSub.Enabled = True And Val(txtDelayWeaponMain.Text) < 1 Then
            txtDelayWeaponSub.Text = ""
        End If
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The first check limits keys to digits and backspace. The second then refuses every key,
    ''' backspace included, while Val of the main weapon is below 1, unless the main job combo is at
    ''' index 10. For example, with an empty main weapon and job index 3, nothing can be typed into
    ''' the sub box.
    ''' </summary>
    Private Sub txtDelayWeaponSub_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayWeaponSub.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
        If Val(txtDelayWeaponMain.Text) < 1 And cmbDelayMainJob.SelectedIndex <> 10 Then e.Handled = True
    End Sub

    Private Sub txtDelayWeaponSub_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayWeaponSub.TextChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The total haste box accepts digits and backspace only.
    ''' </summary>
    Private Sub txtDelayHasteTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayHasteTotal.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Editing the total haste box directly recalculates delay.
    ''' </summary>
    Private Sub txtDelayHasteTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelayHasteTotal.TextChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The level box accepts only digits and backspace, so Val of its text, as read by the Iga set
    ''' handler, is always a whole number or 0 when empty.
    ''' </summary>
    Private Sub txtDelayLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDelayLevel.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub

#End Region

End Class
