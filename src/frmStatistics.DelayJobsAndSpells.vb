' Keeps the delay calculator's inputs consistent with each other and recalculates after every
' change. The main job and sub job combo box handlers work from the selected indexes. They show,
' hide, clear, enable or disable the sub weapon text box, the equipment check boxes, the dual
' wield and martial arts groups and the Store TP merits list. Each of these two handlers can also
' set the other combo's index, which raises that combo's handler before control returns. The buff
' check box handlers enforce groups in which checking one box unchecks its rivals, then call
' CalculateDelay; the atma boxes call CalculateEquipmentHaste instead. Because changes made in
' code raise the same events as user clicks, one user action can run CalculateDelay more than
' once.
Option Strict Off
Option Explicit On

Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the control rules for the selected main job index, then recalculates. When an
    ''' assignment to cmbDelaySubJob.SelectedIndex here actually changes the value, it raises
    ''' cmbDelaySubJob_SelectedIndexChanged at once, so that handler's rules and its own
    ''' CalculateDelay call run in the middle of this one. A SelectedIndex of -1 matches no Case and
    ''' only reaches the final CalculateDelay.
    ''' </summary>
    Private Sub cmbDelayMainJob_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDelayMainJob.SelectedIndexChanged

        Select Case cmbDelayMainJob.SelectedIndex
            ' Indexes 0, 9 and 5 share one pattern: the sub weapon is cleared, the job-specific
            ' equipment boxes are unchecked, and the sub job is limited to 0 or 1.
            Case 0
                txtDelayWeaponSub.Text = ""
                ' The sub weapon box and dual wield group are left alone when the sub job is 1 or
                ' 5. With sub job 5 the reset below still moves the sub job to 0, and that
                ' handler's Case 0 then hides the box and disables the group, because main job 0
                ' is not one of its exempt indexes.
                If cmbDelaySubJob.SelectedIndex <> 1 And cmbDelaySubJob.SelectedIndex <> 5 Then
                    txtDelayWeaponSub.Visible = False
                    grpDelayDualWield.Enabled = False
                End If
                ' Any sub job above 1 is reset to 0, which raises the sub job handler's Case 0.
                If cmbDelaySubJob.SelectedIndex > 1 Then
                    cmbDelaySubJob.SelectedIndex = 0
                End If
                ' These four boxes are unchecked but their Enabled state is not touched here; the
                ' sub job handler sets it.
                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                ' Auric Dagger is re-enabled without being unchecked, so a tick carried over from
                ' another main job survives. Nuskus Sash is re-enabled here and unchecked further
                ' down.
                chkDelayAuricDagger.Enabled = True
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Enabled = True
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                chkDelayNuskusSash.Checked = False
                grpDelayMartialArts.Enabled = False
                ' If footwork was checked, unchecking it raises chkDelayFootwork_CheckedChanged,
                ' which restores the per-hit label and re-enables the main weapon box before the
                ' box is hidden.
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.Enabled = True
                ' Guards against an empty sub job selection, so the calculation sees sub job 0
                ' rather than -1.
                If cmbDelaySubJob.SelectedIndex = -1 Then cmbDelaySubJob.SelectedIndex = 0
                If cmbDelayMainJob.SelectedIndex = 5 And Val(txtDelayLevel.Text) > 74 Then
                    cmbDelayStoreTPMerits.Enabled = True
                    cmbDelayStoreTPMerits.SelectedIndex = 0
                Else
                    cmbDelayStoreTPMerits.SelectedIndex = -1
                    cmbDelayStoreTPMerits.Enabled = False
                End If
                ' In this handler the plus label is shown only for main jobs 1, 3 and 4.
                lblDelayPlus.Visible = False
                ' Sword strap becomes usable again; main jobs 1, 3 and 4 uncheck and disable it.
                chkDelaySwordStrap.Enabled = True

            ' Same rules as main job 0.
            Case 9
                txtDelayWeaponSub.Text = ""
                If cmbDelaySubJob.SelectedIndex <> 1 And cmbDelaySubJob.SelectedIndex <> 5 Then
                    txtDelayWeaponSub.Visible = False
                    grpDelayDualWield.Enabled = False
                End If

                If cmbDelaySubJob.SelectedIndex > 1 Then
                    cmbDelaySubJob.SelectedIndex = 0
                End If

                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Enabled = True
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Enabled = True
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                chkDelayNuskusSash.Checked = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.Enabled = True
                If cmbDelaySubJob.SelectedIndex = -1 Then cmbDelaySubJob.SelectedIndex = 0
                If cmbDelayMainJob.SelectedIndex = 5 And Val(txtDelayLevel.Text) > 74 Then
                    cmbDelayStoreTPMerits.Enabled = True
                    cmbDelayStoreTPMerits.SelectedIndex = 0
                Else
                    cmbDelayStoreTPMerits.SelectedIndex = -1
                    cmbDelayStoreTPMerits.Enabled = False
                End If
                lblDelayPlus.Visible = False
                chkDelaySwordStrap.Enabled = True

            ' Like main job 0, but the sub weapon is kept only for sub job 1, and Auric Dagger and
            ' Nuskus Sash are unchecked and disabled.
            Case 5
                txtDelayWeaponSub.Text = ""
                If cmbDelaySubJob.SelectedIndex <> 1 Then
                    txtDelayWeaponSub.Visible = False
                    grpDelayDualWield.Enabled = False
                End If

                If cmbDelaySubJob.SelectedIndex > 1 Then
                    cmbDelaySubJob.SelectedIndex = 0
                End If

                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.Enabled = True
                If cmbDelaySubJob.SelectedIndex = -1 Then cmbDelaySubJob.SelectedIndex = 0
                ' The Store TP merits list opens only when the level text reads above 74. For
                ' example, "75" enables the list at its first entry, while "74", empty text or
                ' non-numeric text (Val gives 0) clears the selection and disables the list.
                If cmbDelayMainJob.SelectedIndex = 5 And Val(txtDelayLevel.Text) > 74 Then
                    cmbDelayStoreTPMerits.Enabled = True
                    cmbDelayStoreTPMerits.SelectedIndex = 0
                Else
                    cmbDelayStoreTPMerits.SelectedIndex = -1
                    cmbDelayStoreTPMerits.Enabled = False
                End If
                lblDelayPlus.Visible = False
                chkDelaySwordStrap.Enabled = True

            ' Main jobs 2, 6, 7 and 8 allow a sub weapon and enable the dual wield group. Jobs 2
            ' and 6 show the sub weapon box at any level, while 7 and 8 gate it on level; the four
            ' also differ in which equipment boxes stay usable.
            Case 2
                ' A stale sub weapon value is dropped when the main weapon is below 1. For
                ' example, main "0" with sub "5" clears the sub box, while main "3" with sub "5"
                ' keeps it.
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                txtDelayWeaponSub.Visible = True
                grpDelayDualWield.Enabled = True
                ' Only main job 2 enables Ninja Chainmail and Koga Hakama; 6, 7 and 8 disable them
                ' without unchecking them.
                chkDelayNinjaChainmail.Enabled = True
                chkDelayKogaHakama.Enabled = True
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Enabled = True
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                ' The sub job is forced to 0. Its handler keeps the sub weapon visible here
                ' because main jobs 2 and 6 are on its exempt list.
                cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = False
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False

            ' Differs from main job 2 by allowing Auric Dagger and Charis Necklace and by
            ' disabling Ninja Chainmail and Koga Hakama.
            Case 6
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                txtDelayWeaponSub.Visible = True
                grpDelayDualWield.Enabled = True
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelayAuricDagger.Enabled = True
                chkDelayCharisNecklace.Enabled = True
                chkDelayNuskusSash.Enabled = True
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = False
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False

            ' Main job 7 leaves the sub job selection untouched and disables every optional
            ' equipment box listed here.
            Case 7
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                ' The sub weapon box is shown only when the level text is above 79. Below that its
                ' visibility stays whatever the previous selection left, for example hidden after
                ' main job 0 with sub job 0.
                If Val(txtDelayLevel.Text) > 79 Then
                    txtDelayWeaponSub.Visible = True
                End If
                grpDelayDualWield.Enabled = True
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                lblDelayPlus.Visible = False
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False

            Case 8
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                ' Same as main job 7, except the level threshold is above 82 and Auric Dagger and
                ' Nuskus Sash stay available.
                If Val(txtDelayLevel.Text) > 82 Then
                    txtDelayWeaponSub.Visible = True
                End If
                grpDelayDualWield.Enabled = True
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelayAuricDagger.Enabled = True
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Enabled = True
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                lblDelayPlus.Visible = False
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False

            ' Main jobs 1, 3 and 4 remove the sub weapon and sword strap, enable the martial arts
            ' group and shaolin belt, and show the plus label.
            Case 1
                txtDelayWeaponSub.Text = ""
                txtDelayWeaponSub.Visible = False
                grpDelayDualWield.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = True
                ' The shaolin belt is enabled without being unchecked, so a tick from an earlier
                ' martial arts job is kept.
                chkDelayShaolinBelt.Enabled = True
                cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = True
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False
                chkDelaySwordStrap.Checked = False
                chkDelaySwordStrap.Enabled = False


            ' Main job 3 also enables the Cirque necklace and both Cirque pantaloni boxes, keeping
            ' any ticks already on them.
            Case 3
                txtDelayWeaponSub.Text = ""
                txtDelayWeaponSub.Visible = False
                grpDelayDualWield.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Enabled = True
                chkDelayShaolinBelt.Enabled = True
                chkDelayCirquePantaloni1.Enabled = True
                chkDelayCirquePantaloni2.Enabled = True
                grpDelayMartialArts.Enabled = True
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = True
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False
                chkDelaySwordStrap.Checked = False
                chkDelaySwordStrap.Enabled = False

            Case 4
                txtDelayWeaponSub.Text = ""
                txtDelayWeaponSub.Visible = False
                grpDelayDualWield.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Enabled = True
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = True
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.Enabled = True
                ' Main job 4 keeps the sub job only when it is 2 or higher. For example, sub job 3
                ' survives, while sub job 1 is replaced by 0, which runs the sub job handler's
                ' Case 0.
                If cmbDelaySubJob.SelectedIndex < 2 Then cmbDelaySubJob.SelectedIndex = 0
                If cmbDelaySubJob.SelectedIndex = -1 Then cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = True
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False
                chkDelaySwordStrap.Checked = False
                chkDelaySwordStrap.Enabled = False


            ' Main job 10 shows the sub weapon box but keeps the dual wield group disabled and
            ' clears every optional equipment box. The sub job is reset to 0, and because the sub
            ' job handler's Case 0 exempts main job 10, the box stays visible.
            Case 10
                txtDelayWeaponSub.Visible = True
                grpDelayDualWield.Enabled = False
                grpDelayDualWield.Enabled = False
                chkDelaySarashi.Checked = False
                chkDelaySuppanomimi.Checked = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayKogaHakama.Checked = False
                chkDelayAuricDagger.Checked = False
                chkDelayAuricDagger.Enabled = False
                chkDelayCharisNecklace.Checked = False
                chkDelayCharisNecklace.Enabled = False
                chkDelayNuskusSash.Checked = False
                chkDelayNuskusSash.Enabled = False
                chkDelayCirqueNecklace.Checked = False
                chkDelayCirqueNecklace.Enabled = False
                chkDelayShaolinBelt.Checked = False
                chkDelayShaolinBelt.Enabled = False
                chkDelayCirquePantaloni1.Checked = False
                chkDelayCirquePantaloni1.Enabled = False
                chkDelayCirquePantaloni2.Checked = False
                chkDelayCirquePantaloni2.Enabled = False
                grpDelayMartialArts.Enabled = False
                chkDelayFootwork.Checked = False
                chkDelayFootwork.Visible = False
                cmbDelaySubJob.SelectedIndex = 0
                lblDelayPlus.Visible = False
                cmbDelayStoreTPMerits.SelectedIndex = -1
                cmbDelayStoreTPMerits.Enabled = False

        End Select

        ' Runs after every branch, including no selection, so the results reflect the controls as
        ' finally set, including any changes made by the nested sub job handler.
        CalculateDelay()

    End Sub

    ''' <summary>
    ''' Applies the control rules for the selected sub job index and recalculates. It can set
    ''' cmbDelayMainJob.SelectedIndex to 0 or 4, which runs the main job handler inside this one,
    ''' and that handler can in turn set the sub job again.
    ''' </summary>
    Private Sub cmbDelaySubJob_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDelaySubJob.SelectedIndexChanged

        Select Case cmbDelaySubJob.SelectedIndex

            Case 0
                ' Sub jobs 0 and 4 hide and clear the sub weapon and disable dual wield. Main jobs
                ' 2, 6, 7, 8 and 10 are exempt because the main job handler sets their sub weapon
                ' visibility itself.
                If cmbDelayMainJob.SelectedIndex <> 2 And cmbDelayMainJob.SelectedIndex <> 6 And cmbDelayMainJob.SelectedIndex <> 7 And cmbDelayMainJob.SelectedIndex <> 8 And cmbDelayMainJob.SelectedIndex <> 10 Then
                    txtDelayWeaponSub.Text = ""
                    txtDelayWeaponSub.Visible = False
                    ' Ninja Chainmail and Koga Hakama are re-enabled, undoing the disable applied
                    ' by sub jobs 1 and 5.
                    chkDelayNinjaChainmail.Enabled = True
                    chkDelayKogaHakama.Enabled = True
                    grpDelayDualWield.Enabled = False
                End If
                ' With main job 5 only sub job 0 is kept. In Case 0 this assignment matches the
                ' current value and raises no event; in Case 4 it changes the index and reruns
                ' this handler as Case 0.
                If cmbDelayMainJob.SelectedIndex = 5 Then cmbDelaySubJob.SelectedIndex = 0

            Case 4
                If cmbDelayMainJob.SelectedIndex <> 2 And cmbDelayMainJob.SelectedIndex <> 6 And cmbDelayMainJob.SelectedIndex <> 7 And cmbDelayMainJob.SelectedIndex <> 8 And cmbDelayMainJob.SelectedIndex <> 10 Then
                    txtDelayWeaponSub.Text = ""
                    txtDelayWeaponSub.Visible = False
                    chkDelayNinjaChainmail.Enabled = True
                    chkDelayKogaHakama.Enabled = True
                    grpDelayDualWield.Enabled = False
                End If
                If cmbDelayMainJob.SelectedIndex = 5 Then cmbDelaySubJob.SelectedIndex = 0

            ' Sub jobs 1 and 5 make the sub weapon available; main job 10 still keeps the dual
            ' wield group disabled.
            Case 1
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                txtDelayWeaponSub.Visible = True
                If cmbDelayMainJob.SelectedIndex <> 10 Then
                    grpDelayDualWield.Enabled = True
                End If
                ' Sub job 1 enables the Sarashi box, whereas sub job 5 unchecks and disables it.
                chkDelaySarashi.Enabled = True
                chkDelayNinjaChainmail.Checked = False
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Checked = False
                chkDelayKogaHakama.Enabled = False
                ' Main job 4 does not pair with sub job 1, so it is changed to 0. Main job 0's
                ' handler keeps sub job 1, because its reset applies only to sub jobs above 1.
                If cmbDelayMainJob.SelectedIndex = 4 Then cmbDelayMainJob.SelectedIndex = 0
                ' For main jobs 1, 2, 3, 6, 8 and 10 the sub job is forced back to 0, which reruns
                ' this handler as Case 0. Main jobs 0, 5, 7 and 9 keep sub job 1.
                If cmbDelayMainJob.SelectedIndex = 1 Or cmbDelayMainJob.SelectedIndex = 2 Or cmbDelayMainJob.SelectedIndex = 3 Or cmbDelayMainJob.SelectedIndex = 6 Or cmbDelayMainJob.SelectedIndex = 8 Or cmbDelayMainJob.SelectedIndex = 10 Then cmbDelaySubJob.SelectedIndex = 0

            Case 5
                If Val(txtDelayWeaponMain.Text) < 1 And Val(txtDelayWeaponSub.Text) > 0 Then
                    txtDelayWeaponSub.Text = ""
                End If
                txtDelayWeaponSub.Visible = True
                If cmbDelayMainJob.SelectedIndex <> 10 Then
                    grpDelayDualWield.Enabled = True
                End If
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Checked = False
                chkDelayKogaHakama.Enabled = False
                If cmbDelayMainJob.SelectedIndex = 4 Then cmbDelayMainJob.SelectedIndex = 0
                ' Same main job list as sub job 1. Traced from main job 4: the main job becomes 0,
                ' and main job 0's handler resets sub job 5 to 0 (it is above 1), so the final sub
                ' job is 0. Picked directly with main job 0, 5, 7 or 9, sub job 5 stays.
                If cmbDelayMainJob.SelectedIndex = 1 Or cmbDelayMainJob.SelectedIndex = 2 Or cmbDelayMainJob.SelectedIndex = 3 Or cmbDelayMainJob.SelectedIndex = 6 Or cmbDelayMainJob.SelectedIndex = 8 Or cmbDelayMainJob.SelectedIndex = 10 Then cmbDelaySubJob.SelectedIndex = 0

            ' Sub jobs 2 and 3 clear the sub weapon and the sub-job equipment boxes, disabling
            ' Suppanomimi as well. They then force main job 4, whose handler keeps sub job 2 or 3
            ' because neither is below 2.
            Case 2
                txtDelayWeaponSub.Text = ""
                txtDelayWeaponSub.Visible = False
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelaySuppanomimi.Checked = False
                chkDelaySuppanomimi.Enabled = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Checked = False
                chkDelayKogaHakama.Enabled = False
                grpDelayDualWield.Enabled = False
                ' If the main job is already 4, no event fires and only this handler's
                ' CalculateDelay runs.
                cmbDelayMainJob.SelectedIndex = 4

            Case 3
                txtDelayWeaponSub.Text = ""
                txtDelayWeaponSub.Visible = False
                chkDelaySarashi.Checked = False
                chkDelaySarashi.Enabled = False
                chkDelaySuppanomimi.Checked = False
                chkDelaySuppanomimi.Enabled = False
                chkDelayNinjaChainmail.Checked = False
                chkDelayNinjaChainmail.Enabled = False
                chkDelayKogaHakama.Checked = False
                chkDelayKogaHakama.Enabled = False
                grpDelayDualWield.Enabled = False
                cmbDelayMainJob.SelectedIndex = 4

        End Select

        CalculateDelay()

    End Sub

    ''' <summary>
    ''' A change of merit selection only recalculates; this includes the resets to -1 made by the
    ''' main job handler whenever they actually change the index.
    ''' </summary>
    Private Sub cmbDelayStoreTPMerits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelayStoreTPMerits.SelectedIndexChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Footwork switches the TP label to a per-kick wording, forces the main weapon to "0" and
    ''' locks its box. Unchecking re-enables the box but does not restore the earlier weapon value.
    ''' With the main weapon at "0", later job changes that test Val(txtDelayWeaponMain.Text) &lt; 1
    ''' will clear a sub weapon value.
    ''' </summary>
    Private Sub chkDelayFootwork_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayFootwork.CheckedChanged

        If chkDelayFootwork.Checked = True Then
            lblDelayTPPerHitDescription.Text = "TP Per Kick:"
            txtDelayWeaponMain.Text = "0"
            txtDelayWeaponMain.Enabled = False
        Else
            lblDelayTPPerHitDescription.Text = "TP Per Hit:"
            txtDelayWeaponMain.Enabled = True
        End If

        CalculateDelay()

    End Sub
    Private Sub chkDelayBlueMageStoreTP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayBlueMageStoreTP.CheckedChanged
        CalculateDelay()
    End Sub
    ''' <summary>
    ''' All six atma boxes share this handler, which recomputes equipment haste through
    ''' CalculateEquipmentHaste rather than calling CalculateDelay here.
    ''' </summary>
    Private Sub chkDelayAtma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayAtmaAscendingOne.CheckedChanged, chkDelayAtmaDeepDevourer.CheckedChanged, chkDelayAtmaDunes.CheckedChanged, chkDelayAtmaFutureFabulous.CheckedChanged, chkDelayAtmaNightmares.CheckedChanged, chkDelayAtmaWingedEnigma.CheckedChanged
        CalculateEquipmentHaste()
    End Sub

    ''' <summary>
    ''' Haste, Haste II, Hastega, Hastega II, Refueling, Animating Wail and Erratic Flutter form one
    ''' exclusive group: each of the seven handlers unchecks the other six when its own box is
    ''' checked. A box that actually goes from checked to unchecked raises its own handler, which
    ''' skips its If and recalculates, so switching from one of these to another runs CalculateDelay
    ''' twice.
    ''' </summary>
    Private Sub chkDelayHaste_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHaste.CheckedChanged
        If chkDelayHaste.Checked = True Then
            chkDelayHasteII.Checked = False
            chkDelayHastega.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayAnimatingWail.Checked = False
            chkDelayErraticFlutter.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayHasteII_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHasteII.CheckedChanged
        If chkDelayHasteII.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHastega.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayAnimatingWail.Checked = False
            chkDelayErraticFlutter.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayHastega_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHastega.CheckedChanged
        If chkDelayHastega.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHasteII.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayAnimatingWail.Checked = False
            chkDelayErraticFlutter.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayHastegaII_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayHastegaII.CheckedChanged
        If chkDelayHastegaII.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHasteII.Checked = False
            chkDelayHastega.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayAnimatingWail.Checked = False
            chkDelayErraticFlutter.Checked = False

        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayRefueling_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayRefueling.CheckedChanged
        If chkDelayRefueling.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHasteII.Checked = False
            chkDelayHastega.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayAnimatingWail.Checked = False
            chkDelayErraticFlutter.Checked = False
        End If

        CalculateDelay()
    End Sub

    Private Sub chkDelayAnimatingWail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayAnimatingWail.CheckedChanged
        If chkDelayAnimatingWail.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHasteII.Checked = False
            chkDelayHastega.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayErraticFlutter.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayErraticFlutter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelayErraticFlutter.CheckedChanged
        If chkDelayErraticFlutter.Checked = True Then
            chkDelayHaste.Checked = False
            chkDelayHasteII.Checked = False
            chkDelayHastega.Checked = False
            chkDelayHastegaII.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayAnimatingWail.Checked = False
        End If
        CalculateDelay()

    End Sub

    Private Sub chkDelayMightyGuard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayMightyGuard.CheckedChanged
        CalculateDelay()
    End Sub

    Private Sub chkDelayEmbrava_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayEmbrava.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Geo, Indi, Entrust and Sylvie UC exclude one another, and each of their four handlers clears
    ''' the other three. Nepote Dunna and Eminent form a separate pair, while Cornelia and Idris
    ''' belong to no group and combine freely.
    ''' </summary>
    Private Sub chkDelayGeoGeo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoGeo.CheckedChanged
        If chkDelayGeoGeo.Checked = True Then
            chkDelayGeoIndi.Checked = False
            chkDelayGeoEntrust.Checked = False
            chkDelayGeoSylvieUC.Checked = False

        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoIndi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoIndi.CheckedChanged
        If chkDelayGeoIndi.Checked = True Then
            chkDelayGeoGeo.Checked = False
            chkDelayGeoEntrust.Checked = False
            chkDelayGeoSylvieUC.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoEntrust_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoEntrust.CheckedChanged
        If chkDelayGeoEntrust.Checked = True Then
            chkDelayGeoGeo.Checked = False
            chkDelayGeoIndi.Checked = False
            chkDelayGeoSylvieUC.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoCornelia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoCornelia.CheckedChanged
        CalculateDelay()
    End Sub
    Private Sub chkDelayGeoSylvieUC_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkDelayGeoSylvieUC.CheckedChanged
        If chkDelayGeoSylvieUC.Checked = True Then
            chkDelayGeoGeo.Checked = False
            chkDelayGeoIndi.Checked = False
            chkDelayGeoEntrust.Checked = False
        End If
        CalculateDelay()
    End Sub
    ''' <summary>
    ''' Nepote Dunna and Eminent exclude each other; unchecking either one only recalculates.
    ''' </summary>
    Private Sub chkDelayGeoNepoteDunna_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoNepoteDunna.CheckedChanged
        If chkDelayGeoNepoteDunna.Checked = True Then
            chkDelayGeoEminent.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoEminent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoEminent.CheckedChanged
        If chkDelayGeoEminent.Checked = True Then
            chkDelayGeoNepoteDunna.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoIdris_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoIdris.CheckedChanged
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' Bolster clears both EA and BoG, but EA and BoG each clear only Bolster, so EA and BoG can be
    ''' checked together.
    ''' </summary>
    Private Sub chkDelayGeoBolster_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoBolster.CheckedChanged
        If chkDelayGeoBolster.Checked = True Then
            chkDelayGeoEA.Checked = False
            chkDelayGeoBoG.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoEA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoEA.CheckedChanged
        If chkDelayGeoEA.Checked = True Then
            chkDelayGeoBolster.Checked = False
        End If
        CalculateDelay()
    End Sub

    Private Sub chkDelayGeoBoG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayGeoBoG.CheckedChanged
        If chkDelayGeoBoG.Checked = True Then
            chkDelayGeoBolster.Checked = False
        End If
        CalculateDelay()
    End Sub

    ''' <summary>
    ''' The four march and bard trust boxes share one handler with no exclusion, so any combination
    ''' can be checked and each change just recalculates.
    ''' </summary>
    Private Sub chkDelayMarch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDelayMarchI.CheckedChanged, chkDelayMarchII.CheckedChanged, chkDelayMarchH.CheckedChanged, chkDelayBardTrust.CheckedChanged
        CalculateDelay()
    End Sub

End Class
