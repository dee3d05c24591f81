' Works out a character's attack delay from weapon delay, level, job, sub job and a large set of
' haste, dual wield and martial arts options, and writes the result and its parts back to the
' form. The same method also keeps the option controls consistent: it enables, shows, clears or
' unchecks them by job index and level before reading them, so a choice that no longer applies
' cannot feed the math. The calculation runs in a fixed order. It starts from raw weapon delay,
' then applies sword strap or dual wield, then martial arts replacement and its 20% floor, then
' the phantom roll scaling. It then passes a TP value to CalculateTP, sums and caps magic, song
' and job ability haste, and finally scales the delay by total haste over 1024. Job index 10 takes
' a separate path that ignores haste and uses snapshot equipment instead. Helper functions such as
' CalculateGeoHaste, ReturnEquipmentDualWield, ReturnEquipmentMartialArts and
' ReturnPercentFromRawHaste supply amounts and display strings.
Partial Public Class frmStatistics
    Inherits Form

    ''' <summary>
    ''' Reads every input from the form's controls on each call and keeps no other state between
    ''' calls. Some decisions read control states that this method sets further down, such as
    ''' lblDelayPlus.Visible and the merit combo boxes' Enabled flags, so those decisions see the
    ''' values left by the previous run. Each gating block follows the same rule: when its job and
    ''' level condition fails, the option is unchecked as well as disabled, so a stale tick cannot
    ''' reach the haste sums below.
    ''' </summary>
    Private Sub CalculateDelay()
        ' Val returns a Double, and assigning it to an Integer rounds it. Empty or non-numeric
        ' text gives 0, which fails every "DelayLevel >" test below and leaves level-gated options
        ' disabled.
        Dim DelayLevel As Integer = Val(txtDelayLevel.Text)                             'Player's level for formula

        ' Raw main plus sub delay. Example: 300 and 200 give 500. This value stays unscaled by
        ' haste and feeds the martial arts tables, the CalculateTP value and the 20% floor base.
        Dim iBaseWeaponDelay As Integer = Val(txtDelayWeaponMain.Text) + Val(txtDelayWeaponSub.Text)
        ' The two Double copies are used only by the job index 10 branch near the end. That branch
        ' therefore ignores sword strap, dual wield and martial arts changes made to the other
        ' delay variables.
        Dim dblWeaponMainBase As Double = Val(txtDelayWeaponMain.Text)
        Dim dblWeaponSubBase As Double = Val(txtDelayWeaponSub.Text)

        'Turns out that modifying the weapon delay by haste, then dividing it by haste% on top of that is just too much, so it has to be a straight up reduction in delay

        Dim iDelayBaseDelay As Double = iBaseWeaponDelay                                'Temporary delay used to calculate the final delay output
        Dim iDelayEquipmentHaste As Double = Val(txtDelayHasteDisplayEquipment.Text)    'Used to calculate what the gear's percent haste equivalent is
        Dim iDelayGeoHasteMax As Integer = Val(txtDelayGeoGeomancy.Text) + Val(txtDelayGeoHandbell.Text) 'Here's something stupid - You can actually go higher than 900 with 3 Idris, and trust actually raise past the 900 soft cap to 1024. This allows people to also go over 900 with none too

        If iDelayGeoHasteMax > 900 Then iDelayGeoHasteMax = 900                         'Soft cap using Geomancer

        Dim iMonkBaseWeaponDelay As Integer = iBaseWeaponDelay                          'These are temporary doodads for martial arts
        ' Collects only the martial arts rank's reduction for display in
        ' txtDelayMartialArtsDisplayJob. It stays 0 unless a martial arts table case matches.
        Dim iDelayBaseDelayMonkTPReduction As Integer = 0
        Dim iMonkReduction As Integer = 0
        Dim iMonkPhantomRoll As Integer = 0

        ' Despite its name, this holds the job ability haste band: catastrophe, Desperate Blows,
        ' Haste Samba, Hasso and Spirit Surge amounts. It is capped at 256 before joining the
        ' total.
        Dim iStoreTPJobAbility As Integer = 0

        Dim iOutputHasteMagic As Integer = 0
        Dim iOutputHasteMagicTotal As Integer = 0
        Dim iOutputHasteMarch As Integer = 0
        Dim iOutputHasteMarchEach As Integer = 0
        Dim iOutputHasteJobAbility As Integer = 0
        Dim iOutputHasteItem As Integer = 0
        Dim iOutputHasteTotal As Integer = 0
        Dim iOutputHasteTotalPercent As Integer = 0

        Dim iStoreTPReduction As Integer = 0
        ' Receives the part of iStoreTPJobAbility above 256. It is shown in parentheses next to
        ' the capped value.
        Dim iGearHasteOverCap As Integer = 0

        ' The part of the combined haste above 820, kept only for the txtDelayHasteTotal display.
        Dim iOutputHasteTotalOverCap As Integer = 0

        ' Stays 0 unless sword strap is checked. The TP value computed later reads it, so it must
        ' be set before that point.
        Dim decWeaponDelayReductionFromGear As Double = 0                                'Weapon Delay reduction from Sword Straps

        Dim decDualWieldReductionFromJob As Double = 0                                   'Temporary stuff for maths with dual wield gear
        Dim decDualWieldReductionFromGear As Double = 0
        Dim decDualWieldReductionTotal As Double = 0

        Dim strDelayMartialArtsRank As String = ""
        Dim iMartialArtsEquipmentGroup As Integer = 0

        Dim iDelayKenkonken As Integer = 0
        Dim iDWEquipmentGroup As Integer

        Dim dblStoreTPAdvantageGeo As Double = 0
        Dim strDelayStoreTPTotalPercent As String = ""

        Dim iOutputHasteMagicOverCap As Integer = 0
        Dim dblMartialArtsDelay As Double = 0
        Dim sngFinalDelay As Single
        Dim dblOutputDelayTotal As Double

        Dim iJPMARt550 As Integer = 0

        ' Picks which of the martial arts and dual wield groups is shown. A visible sub weapon box
        ' hides martial arts unless the main job index is 10. Otherwise lblDelayPlus decides, and
        ' that label is hidden later in this method for main job indexes 0 and 9.
        If txtDelayWeaponSub.Visible = True And cmbDelayMainJob.SelectedIndex <> 10 Then 'Stop Martial Arts from also doing DW
            grpDelayMartialArts.Enabled = False
            grpDelayMartialArts.Visible = False

            grpDelayDualWield.Enabled = True
            grpDelayDualWield.Visible = True
        Else
            If lblDelayPlus.Visible = True Then
                grpDelayDualWield.Enabled = False
                grpDelayDualWield.Visible = False

                grpDelayMartialArts.Enabled = True
                grpDelayMartialArts.Visible = True
            Else
                grpDelayDualWield.Visible = True
                grpDelayDualWield.Enabled = False

                grpDelayMartialArts.Visible = False
                grpDelayMartialArts.Enabled = False
            End If
        End If

        ' This only manages the checkbox's state; the box is not read anywhere in this
        ' calculation. With main index 7 it is shown for every sub job except index 4. With sub
        ' index 4 it is unchecked and disabled but left visible. Every other combination hides it.
        If cmbDelayMainJob.SelectedIndex = 7 And cmbDelaySubJob.SelectedIndex <> 4 Then         'If a SAM subBLU (or any other combo that gets Store TP without Haste Samba, retain store tp)
            chkDelayBlueMageStoreTP.Enabled = True
            chkDelayBlueMageStoreTP.Visible = True
        ElseIf cmbDelayMainJob.SelectedIndex = 7 And cmbDelaySubJob.SelectedIndex = 4 Then      'If it's a SAM/DNC, then turn the box off and uncheck it
            chkDelayBlueMageStoreTP.Checked = False
            chkDelayBlueMageStoreTP.Enabled = False
        Else
            chkDelayBlueMageStoreTP.Checked = False                                             'If it's anything else, then don't show it at all, including for BLU/DNC independent of Haste Samba
            chkDelayBlueMageStoreTP.Enabled = False
            chkDelayBlueMageStoreTP.Visible = False
        End If

        'Dual Wield stuff
        If cmbDelayMainJob.SelectedIndex = 10 Then 'Fix for Snapshot+
            chkStatisticsDelaySnapshot.Enabled = True
            chkStatisticsDelayBlitzersRoll.Checked = False
            chkStatisticsDelayBlitzersRoll.Enabled = False

            chkDelayHaste.Checked = False
            chkDelayHastega.Checked = False
            chkDelayRefueling.Checked = False
            chkDelayMarchI.Checked = False
            chkDelayMarchII.Checked = False
            chkDelaySoulVoice.Checked = False
            chkDelayCirquePantaloni1.Checked = False
            chkDelayWrestlersMantle.Checked = False
            chkDelayCirqueNecklace.Checked = False
            chkDelayShaolinBelt.Checked = False
            chkDelayKenkonken.Checked = False
            chkDelayConcentration.Checked = False
            chkDelayHasteBelt.Checked = False
            chkDelaySwordStrap.Checked = False
            chkDelayCatastrophe.Checked = False
            chkDelaySpiritSurge.Checked = False

            grpDelaySpells.Enabled = False
            grpDelayBardSongs.Enabled = False
            grpDelayMiscellaneous.Enabled = False
            grpDelayMartialArts.Enabled = False


            chkDelayDesperateBlows.Checked = False
            chkDelayDesperateBlows.Enabled = False
            chkDelayHasteSamba.Checked = False
            chkDelayHasteSamba.Enabled = False
            chkDelayHasso.Checked = False
            chkDelayHasso.Enabled = False

            grpStatisticsDelayOutputMeleeHaste.Enabled = False
            grpStatisticsDelayOutputDualWield.Enabled = False
        Else
            chkStatisticsDelaySnapshot.Checked = False
            chkStatisticsDelaySnapshot.Enabled = False
            chkStatisticsDelayBlitzersRoll.Enabled = True
            grpDelaySpells.Enabled = True
            grpDelayBardSongs.Enabled = True
            grpDelayMiscellaneous.Enabled = True

            chkDelayDesperateBlows.Enabled = True
            chkDelayHasteSamba.Enabled = True

            grpStatisticsDelayOutputMeleeHaste.Enabled = True
            grpStatisticsDelayOutputDualWield.Enabled = True
        End If

        ' From here down, each block ties one option to a main job index, a sub job index and a
        ' minimum level, where "> 88" means level 89 and above. When the test fails, the option is
        ' both unchecked and disabled.
        If cmbDelayMainJob.SelectedIndex = 6 And DelayLevel > 88 Then
            chkDelayCharisCasaque.Enabled = True
        Else
            chkDelayCharisCasaque.Checked = False
            chkDelayCharisCasaque.Enabled = False
        End If


        If (cmbDelayMainJob.SelectedIndex = 6 Or cmbDelayMainJob.SelectedIndex = 8) And DelayLevel > 98 Then
            chkDelayDualWield550JPGift.Enabled = True
            chkDelayDualWield550JPGift.Visible = True
        Else
            chkDelayDualWield550JPGift.Checked = False
            chkDelayDualWield550JPGift.Enabled = False
            chkDelayDualWield550JPGift.Visible = False
        End If
        ' While the job test holds, this enables the Iga Zukin box only when the set box is clear.
        ' It never disables it here, so another handler must manage it while the set is ticked.
        If cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 84 Then
            If chkDelayIgaSet2.Checked = False Then
                chkDelayIgaZukin2.Enabled = True
            End If
            chkDelayIgaSet2.Enabled = True
        Else
            chkDelayIgaZukin2.Checked = False
            chkDelayIgaZukin2.Enabled = False
            chkDelayIgaSet2.Checked = False
            chkDelayIgaSet2.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 8 And DelayLevel > 83 Then
            chkDelayRaidersBoomerang.Enabled = True
        Else
            chkDelayRaidersBoomerang.Checked = False
            chkDelayRaidersBoomerang.Enabled = False
        End If

        'Reactive gear shit starts here

        If (cmbDelayMainJob.SelectedIndex = 0 Or cmbDelayMainJob.SelectedIndex = 9) And DelayLevel > 39 Then
            chkDelayHasteBelt.Enabled = True
        Else
            chkDelayHasteBelt.Checked = False
            chkDelayHasteBelt.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 57 Then
            chkDelayNinjaChainmail.Enabled = True
        Else
            chkDelayNinjaChainmail.Checked = False
            chkDelayNinjaChainmail.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 70 Then
            chkDelayKogaHakama.Enabled = True
        Else
            chkDelayKogaHakama.Checked = False
            chkDelayKogaHakama.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 89 Then
            chkDelayKogaChainmail2.Enabled = True
            chkDelayIgaMimikazari.Enabled = True
        Else
            chkDelayKogaChainmail2.Checked = False
            chkDelayKogaChainmail2.Enabled = False
            chkDelayIgaMimikazari.Checked = False
            chkDelayIgaMimikazari.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 98 Then
            chkDelayUguisu.Enabled = True
        Else
            chkDelayUguisu.Checked = False
            chkDelayUguisu.Enabled = False
        End If
        If cmbDelaySubJob.SelectedIndex = 1 And DelayLevel > 29 Then
            chkDelaySarashi.Enabled = True
        Else
            chkDelaySarashi.Checked = False
            chkDelaySarashi.Enabled = False
        End If
        ' Five main or sub job routes enable Suppanomimi, each with its own level floor; main
        ' index 7 needs level 80 and index 8 level 83 unless the sub is index 1. Within each route
        ' the Delve earring set is also enabled above level 98. Both boxes are cleared only when
        ' no route matches.
        If (cmbDelayMainJob.SelectedIndex = 0 Or cmbDelayMainJob.SelectedIndex = 5 Or cmbDelayMainJob.SelectedIndex = 7 Or cmbDelayMainJob.SelectedIndex = 8) And cmbDelaySubJob.SelectedIndex = 1 And DelayLevel > 71 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        ElseIf cmbDelayMainJob.SelectedIndex = 2 And DelayLevel > 71 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        ElseIf cmbDelayMainJob.SelectedIndex = 6 And DelayLevel > 71 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        ElseIf cmbDelaySubJob.SelectedIndex = 5 And DelayLevel > 71 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        ElseIf cmbDelayMainJob.SelectedIndex = 7 And DelayLevel > 79 And cmbDelaySubJob.SelectedIndex <> 1 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        ElseIf cmbDelayMainJob.SelectedIndex = 8 And DelayLevel > 82 And cmbDelaySubJob.SelectedIndex <> 1 Then
            chkDelaySuppanomimi.Enabled = True
            If DelayLevel > 98 Then chkDelayDelveEarringSet.Enabled = True
        Else
            chkDelaySuppanomimi.Checked = False
            chkDelaySuppanomimi.Enabled = False
            chkDelayDelveEarringSet.Checked = False
            chkDelayDelveEarringSet.Enabled = False
        End If
        ' Unlike most gates, main indexes 2 and 6 and sub indexes 1 and 5 enable this with no
        ' level requirement.
        If cmbDelayMainJob.SelectedIndex = 2 Or cmbDelayMainJob.SelectedIndex = 6 Or (cmbDelayMainJob.SelectedIndex = 7 And DelayLevel > 79) Or (cmbDelayMainJob.SelectedIndex = 8 And DelayLevel > 72) Or cmbDelaySubJob.SelectedIndex = 1 Or cmbDelaySubJob.SelectedIndex = 5 Then
            chkDelayDWAugmentBody3.Enabled = True
        Else
            chkDelayDWAugmentBody3.Checked = False
            chkDelayDWAugmentBody3.Enabled = False
        End If

        ' Disables the dual wield group again after the earlier visibility logic. This happens
        ' only for main index 0 without sub index 1 or 5, or for main index 10. Main indexes 2, 6,
        ' 7 and 8 are never affected.
        If cmbDelayMainJob.SelectedIndex <> 2 And cmbDelayMainJob.SelectedIndex <> 6 And cmbDelayMainJob.SelectedIndex <> 7 And cmbDelayMainJob.SelectedIndex <> 8 Then
            If (cmbDelayMainJob.SelectedIndex = 0 And Not (cmbDelaySubJob.SelectedIndex = 1 Or cmbDelaySubJob.SelectedIndex = 5)) Or cmbDelayMainJob.SelectedIndex = 10 Then
                grpDelayDualWield.Enabled = False
            End If
        End If
        ' Selects merit entry 0 only when the combo is first enabled, so a later user choice
        ' survives repeated calls. Leaving the condition resets it to -1, which means no
        ' selection.
        If cmbDelayMainJob.SelectedIndex = 5 And DelayLevel > 74 Then
            If cmbDelayStoreTPMerits.Enabled = False Then
                cmbDelayStoreTPMerits.SelectedIndex = 0
                cmbDelayStoreTPMerits.Enabled = True
            End If
        Else
            cmbDelayStoreTPMerits.SelectedIndex = -1
            cmbDelayStoreTPMerits.Enabled = False
        End If
        'TP End
        If cmbDelayMainJob.SelectedIndex = 0 Or cmbDelayMainJob.SelectedIndex = 9 Then
            lblDelayPlus.Visible = False
            chkDelayDesperateBlows.Enabled = True
        Else
            chkDelayDesperateBlows.Checked = False
            chkDelayDesperateBlows.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 1 And DelayLevel > 64 Then 'Using Footwork prevents calculation of pathway-based stuff
            chkDelayFootwork.Visible = True
        Else
            chkDelayFootwork.Checked = False
            chkDelayFootwork.Visible = False
        End If
        ' Footwork being ticked locks out two gear boxes that the martial arts branch would
        ' otherwise subtract. The ElseIf re-enables them only for main index 1; the later level
        ' checks can still disable Tantra Cyclas below level 89.
        If chkDelayFootwork.Checked = True Then 'Using Footwork maxes TP pathway gear
            chkDelayShaolinBelt.Checked = False
            chkDelayShaolinBelt.Enabled = False
            chkDelayTantraCyclas2.Checked = False
            chkDelayTantraCyclas2.Enabled = False
        ElseIf chkDelayFootwork.Checked = False And cmbDelayMainJob.SelectedIndex = 1 Then
            chkDelayShaolinBelt.Enabled = True
            chkDelayTantraCyclas2.Enabled = True
        End If
        If (chkDelayCatastropheAG.Checked = True) Then iStoreTPJobAbility = iStoreTPJobAbility + 102
        ' Desperate Blows adds to the job ability band. Main index 9 uses a merit table: merit
        ' entry 0 falls back to a level table, so level 50 gives 150 and level 10 gives nothing.
        ' Entries 1 to 5 give 174 up to 256. Other main jobs use a coarser level table, so level
        ' 60 gives 102. Levels outside every listed range add nothing.
        If chkDelayDesperateBlows.Checked = True Then
            If cmbDelayMainJob.SelectedIndex = 9 Then

                cmbDelayDesperateBlowsMerits.Enabled = True

                ' A freshly enabled merit combo has index -1. It is forced to 0 so the Select Case
                ' below always finds a matching case.
                If cmbDelayDesperateBlowsMerits.SelectedIndex = -1 Then
                    cmbDelayDesperateBlowsMerits.SelectedIndex = 0
                End If

                Select Case cmbDelayDesperateBlowsMerits.SelectedIndex
                    Case 0
                        Select Case DelayLevel
                            Case 45 To 99
                                iStoreTPJobAbility = iStoreTPJobAbility + 150
                            Case 30 To 44
                                iStoreTPJobAbility = iStoreTPJobAbility + 102
                            Case 15 To 29
                                iStoreTPJobAbility = iStoreTPJobAbility + 51
                        End Select
                    Case 1
                        iStoreTPJobAbility = iStoreTPJobAbility + 174
                    Case 2
                        iStoreTPJobAbility = iStoreTPJobAbility + 194
                    Case 3
                        iStoreTPJobAbility = iStoreTPJobAbility + 215
                    Case 4
                        iStoreTPJobAbility = iStoreTPJobAbility + 235
                    Case 5
                        iStoreTPJobAbility = iStoreTPJobAbility + 256
                End Select
            Else
                cmbDelayDesperateBlowsMerits.Enabled = False
                cmbDelayDesperateBlowsMerits.SelectedIndex = -1

                Select Case DelayLevel
                    Case 90 To 99
                        iStoreTPJobAbility = iStoreTPJobAbility + 150
                    Case 60 To 89
                        iStoreTPJobAbility = iStoreTPJobAbility + 102
                    Case 30 To 59
                        iStoreTPJobAbility = iStoreTPJobAbility + 51
                End Select
            End If
        Else
            cmbDelayDesperateBlowsMerits.SelectedIndex = -1
            cmbDelayDesperateBlowsMerits.Enabled = False
        End If

        ' Idris takes precedence when both weapon boxes are ticked: 10 instead of 5. The value is
        ' passed to CalculateGeoHaste only in the first two modes.
        Dim iDelayCheckGeoHasteIdris As Integer = 0
        Dim iDelayCheckHasteMax As Integer = 100

        If chkDelayGeoIdris.Checked = True Then
            iDelayCheckGeoHasteIdris = 10
        ElseIf chkDelayGeoNepoteDunna.Checked = True Then
            iDelayCheckGeoHasteIdris = 5
        End If

        ' The cap handed to CalculateGeoHaste starts at 100. Bolster raises it to 200. Without
        ' Bolster, EA adds 25 and BoG adds 50, so it reaches at most 175.
        iDelayCheckHasteMax = 100

        ' Exactly one GEO mode is used: the first ticked box among Geo, Indi and Entrust, passed
        ' as mode 1, 2 or 3. Each mode enables only the modifiers it allows and clears the rest.
        ' Entrust always passes an Idris value of 0 and a cap of 100.
        If chkDelayGeoGeo.Checked = True Then

            txtDelayGeoGeomancy.Enabled = True
            txtDelayGeoHandbell.Enabled = True
            txtDelayGeoTotal.Enabled = True
            chkDelayGeoIdris.Enabled = True
            chkDelayGeoNepoteDunna.Enabled = True
            chkDelayGeoEminent.Enabled = True
            chkDelayGeoEA.Enabled = True
            chkDelayGeoBoG.Enabled = True
            chkDelayGeoBolster.Enabled = True


            If chkDelayGeoBolster.Checked = True Then
                iDelayCheckHasteMax = iDelayCheckHasteMax + 100
            Else
                If chkDelayGeoEA.Checked = True Then iDelayCheckHasteMax = iDelayCheckHasteMax + 25
                If chkDelayGeoBoG.Checked = True Then iDelayCheckHasteMax = iDelayCheckHasteMax + 50
            End If


            iOutputHasteMagic = iOutputHasteMagic + CalculateGeoHaste(iDelayCheckGeoHasteIdris, iDelayGeoHasteMax, 1, iDelayCheckHasteMax)

        ElseIf chkDelayGeoIndi.Checked = True Then
            txtDelayGeoGeomancy.Enabled = True
            txtDelayGeoHandbell.Enabled = True
            txtDelayGeoTotal.Enabled = True
            chkDelayGeoIdris.Enabled = True
            chkDelayGeoNepoteDunna.Enabled = True
            chkDelayGeoEminent.Enabled = True
            chkDelayGeoBolster.Enabled = True
            chkDelayGeoEA.Enabled = False
            chkDelayGeoEA.Checked = False
            chkDelayGeoBoG.Enabled = False
            chkDelayGeoBoG.Checked = False


            If chkDelayGeoBolster.Checked = True Then iDelayCheckHasteMax = iDelayCheckHasteMax + 100

            iOutputHasteMagic = iOutputHasteMagic + CalculateGeoHaste(iDelayCheckGeoHasteIdris, iDelayGeoHasteMax, 2, iDelayCheckHasteMax)

        ElseIf chkDelayGeoEntrust.Checked = True Then
            txtDelayGeoGeomancy.Enabled = True
            txtDelayGeoHandbell.Enabled = True
            txtDelayGeoTotal.Enabled = True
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

            iOutputHasteMagic = iOutputHasteMagic + CalculateGeoHaste(0, iDelayGeoHasteMax, 3, 100)
        Else
            txtDelayGeoGeomancy.Enabled = False
            txtDelayGeoHandbell.Enabled = False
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

            If chkDelayGeoSylvieUC.Checked = True Then
                iOutputHasteMagic = iOutputHasteMagic + 295
            End If
        End If
        ' Added regardless of GEO mode, so it can stack with any of the branches above. The 448
        ' magic cap later limits the combined result.
        If chkDelayGeoCornelia.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 205
        End If
        ' The bard trust option forces the enhancement slider to 0 and removes the song boosters.
        ' The March tables below then use their base rows.
        If chkDelayBardTrust.Checked = True Then
            trbStatisticsDelayMarchEnhancement.Value = 0

            trbStatisticsDelayMarchEnhancement.Enabled = False
            chkDelayMarchH.Enabled = False
            chkDelayMarchH.Checked = False
            chkDelayMarcato.Enabled = False
            chkDelayMarcato.Checked = False
            chkDelaySoulVoice.Enabled = False
            chkDelaySoulVoice.Checked = False
        Else
            trbStatisticsDelayMarchEnhancement.Enabled = True
            chkDelayMarchH.Enabled = True
            chkDelayMarcato.Enabled = True
            chkDelaySoulVoice.Enabled = True
        End If

        ' Haste Samba adds a merit-based amount to the job ability band, from 50 at entry 0 up to
        ' 102 at entry 5. The combo is set to 0 only when it first becomes enabled.
        If chkDelayHasteSamba.Checked = True Then
            If cmbDelayHasteSambaMerits.Enabled = False Then
                cmbDelayHasteSambaMerits.Enabled = True
                cmbDelayHasteSambaMerits.SelectedIndex = 0
            End If
            Select Case cmbDelayHasteSambaMerits.SelectedIndex
                Case 0
                    iStoreTPJobAbility = iStoreTPJobAbility + 50
                Case 1
                    iStoreTPJobAbility = iStoreTPJobAbility + 61
                Case 2
                    iStoreTPJobAbility = iStoreTPJobAbility + 71
                Case 3
                    iStoreTPJobAbility = iStoreTPJobAbility + 81
                Case 4
                    iStoreTPJobAbility = iStoreTPJobAbility + 90
                Case 5
                    iStoreTPJobAbility = iStoreTPJobAbility + 102
            End Select
        Else
            cmbDelayHasteSambaMerits.SelectedIndex = -1
            cmbDelayHasteSambaMerits.Enabled = False
        End If

        ' Only keeps the snapshot merit combo in step with its checkbox; this method does not read
        ' the merit value.
        If chkStatisticsDelaySnapshot.Checked = True Then
            If cmbStatisticsDelaySnapshotMerits.Enabled = False Then
                cmbStatisticsDelaySnapshotMerits.Enabled = True
                cmbStatisticsDelaySnapshotMerits.SelectedIndex = 0
            End If

        Else
            cmbStatisticsDelaySnapshotMerits.SelectedIndex = -1
            cmbStatisticsDelaySnapshotMerits.Enabled = False
        End If

        ' Sword strap removes the sub weapon from the calculation. Its delay is subtracted and its
        ' text boxes are emptied, so the later dual wield test and the TP value both see a sub
        ' delay of 0.
        If chkDelaySwordStrap.Checked = True Then
            ' Val must read the sub delay before the box is emptied below; in the other order
            ' nothing would be subtracted. Example: main 300 and sub 200 give 500 − 200 = 300, and
            ' the 3% below makes it 291.
            iBaseWeaponDelay = iBaseWeaponDelay - Val(txtDelayWeaponSub.Text)
            ' With the sub weapon gone, the floor base becomes main delay alone. For jobs without
            ' a martial arts branch, this is the value the final 20% floor uses.
            iMonkBaseWeaponDelay = iBaseWeaponDelay
            iDelayBaseDelay = iDelayBaseDelay - Val(txtDelayWeaponSub.Text)
            txtDelayWeaponSub.Text = ""
            If txtDelayWeaponSub.Visible = True Then
                txtDelayWeaponSub.Enabled = False
            End If
            txtDelayHasteSub.Text = ""
            txtDelayHasteSub.Enabled = False
            txtDelayStoreTPSub.Text = ""
            txtDelayStoreTPSub.Enabled = False
            decWeaponDelayReductionFromGear = 3 / 100
            iDelayBaseDelay = iDelayBaseDelay * (1 - decWeaponDelayReductionFromGear)
        Else
            If txtDelayWeaponSub.Visible = True Then
                txtDelayWeaponSub.Enabled = True
            End If
            txtDelayHasteSub.Enabled = True
            txtDelayStoreTPSub.Enabled = True
        End If

        ' Hasso needs main index 5 at level 25 or more, or sub index 4 at level 50 or more, and is
        ' blocked for main index 10.
        If ((cmbDelayMainJob.SelectedIndex = 5 And DelayLevel > 24) Or (cmbDelaySubJob.SelectedIndex = 4 And DelayLevel > 49)) And cmbDelayMainJob.SelectedIndex <> 10 Then 'BRD main gets Hasso at level 25, DNC SUB gets it at level 50
            chkDelayHasso.Enabled = True
        Else
            chkDelayHasso.Checked = False
            chkDelayHasso.Enabled = False
        End If

        If cmbDelayMainJob.SelectedIndex = 1 And DelayLevel > 88 Then
            chkDelayTantraCyclas2.Enabled = True
        Else
            chkDelayTantraCyclas2.Checked = False
            chkDelayTantraCyclas2.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 4 And cmbDelaySubJob.SelectedIndex = 2 And DelayLevel > 29 Then
            chkDelayWrestlersMantle.Enabled = True
        Else
            chkDelayWrestlersMantle.Checked = False
            chkDelayWrestlersMantle.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 3 And DelayLevel > 74 Then
            chkDelayKenkonken.Enabled = True
        Else
            chkDelayKenkonken.Checked = False
            chkDelayKenkonken.Enabled = False
        End If
        If cmbDelayMainJob.SelectedIndex = 10 Then
            grpStatisticsDelayHasteEquipment.Text = "Snapshot+"
        Else
            grpStatisticsDelayHasteEquipment.Text = "Haste+"
        End If
        'Diverging Martial Arts calculations
        If cmbDelayMainJob.SelectedIndex = 1 Then
            chkDelayMartialArts100JPGiftMNK.Enabled = True
            chkDelayMartialArts100JPGiftMNK.Visible = True
            chkDelayMartialArts1200JPGiftMNK.Visible = True

            ' The 1200 gift box is usable only while the 100 gift box is ticked. Clearing the 100
            ' gift also clears the 1200 gift.
            If chkDelayMartialArts100JPGiftMNK.Checked = True Then 'Prevents 1200JPGift from being elected without 100JPGift
                chkDelayMartialArts1200JPGiftMNK.Enabled = True
            Else
                chkDelayMartialArts1200JPGiftMNK.Enabled = False
                chkDelayMartialArts1200JPGiftMNK.Checked = False
            End If

            lblDelayMartialArtsJP.Visible = False
            numDelayMartialArtsJP.Value = 0
            numDelayMartialArtsJP.Enabled = False
            numDelayMartialArtsJP.Visible = False
            chkDelayMartialArts550JPGiftPUP.Checked = False
            chkDelayMartialArts550JPGiftPUP.Enabled = False
            chkDelayMartialArts550JPGiftPUP.Visible = False

            chkDelayKenkonken.Visible = False
            chkDelayKenkonken.Enabled = False
            chkDelayKenkonken.Checked = False
        ElseIf cmbDelayMainJob.SelectedIndex = 3 Then 'PUP
            lblDelayMartialArtsJP.Visible = True
            numDelayMartialArtsJP.Enabled = True
            numDelayMartialArtsJP.Visible = True
            chkDelayMartialArts550JPGiftPUP.Enabled = True
            chkDelayMartialArts550JPGiftPUP.Visible = True

            chkDelayMartialArts1200JPGiftMNK.Enabled = False
            chkDelayMartialArts1200JPGiftMNK.Checked = False
            chkDelayMartialArts1200JPGiftMNK.Visible = False
            chkDelayMartialArts100JPGiftMNK.Enabled = False
            chkDelayMartialArts100JPGiftMNK.Checked = False
            chkDelayMartialArts100JPGiftMNK.Visible = False

            chkDelayKenkonken.Visible = True
            ' Visible for this job at any level but only usable above 74, matching the gate a few
            ' blocks above.
            chkDelayKenkonken.Enabled = (DelayLevel > 74)
        ElseIf cmbDelayMainJob.SelectedIndex = 4 Then 'DRK
            chkDelayMartialArts1200JPGiftMNK.Enabled = False
            chkDelayMartialArts1200JPGiftMNK.Checked = False
            chkDelayMartialArts1200JPGiftMNK.Visible = False
            chkDelayMartialArts100JPGiftMNK.Enabled = False
            chkDelayMartialArts100JPGiftMNK.Checked = False
            chkDelayMartialArts100JPGiftMNK.Visible = False

            lblDelayMartialArtsJP.Visible = False
            numDelayMartialArtsJP.Value = 0
            numDelayMartialArtsJP.Enabled = False
            numDelayMartialArtsJP.Visible = False
            chkDelayMartialArts550JPGiftPUP.Checked = False
            chkDelayMartialArts550JPGiftPUP.Enabled = False
            chkDelayMartialArts550JPGiftPUP.Visible = False

            chkDelayKenkonken.Visible = False
            chkDelayKenkonken.Enabled = False
            chkDelayKenkonken.Checked = False

        End If
        'Dual Wield
        If txtDelayWeaponSub.Enabled = True And Val(txtDelayWeaponSub.Text) > 0 Then                                            'Check that Dual Wield is actually applicable, including for the multi-class like SAM/DNC

            ' Each job's level table sets the job's share of the reduction; a level outside every
            ' case leaves it at 0. ReturnEquipmentDualWield receives that share, and the sum
            ' scales the delay. Example: level 99 gives 0.35; if the gear returns 0.10, a delay of
            ' 500 becomes 500 × 0.55 = 275.
            If cmbDelayMainJob.SelectedIndex = 2 Then     'Ninja
                Select Case DelayLevel
                    Case 85 To 99
                        decDualWieldReductionFromJob = 35 / 100 'These values come from another table, so it's harder to convert into it's direct bonus
                    Case 65 To 84
                        decDualWieldReductionFromJob = 30 / 100
                    Case 45 To 64
                        decDualWieldReductionFromJob = 25 / 100
                    Case 25 To 44
                        decDualWieldReductionFromJob = 15 / 100
                    Case 10 To 24
                        decDualWieldReductionFromJob = 10 / 100
                End Select

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
            If cmbDelayMainJob.SelectedIndex = 6 Then     'Dark Knight
                Select Case DelayLevel
                    Case 80 To 99
                        decDualWieldReductionFromJob = 30 / 100
                    Case 60 To 79
                        decDualWieldReductionFromJob = 25 / 100
                    Case 40 To 59
                        decDualWieldReductionFromJob = 15 / 100
                    Case 20 To 39
                        decDualWieldReductionFromJob = 10 / 100
                End Select
                ' The job point gift adds a flat 0.05 on top of the table value. Because the sum
                ' is passed to ReturnEquipmentDualWield, the gear amount is computed from the
                ' raised figure.
                If chkDelayDualWield550JPGift.Checked = True Then
                    decDualWieldReductionFromJob = decDualWieldReductionFromJob + (5 / 100)
                End If

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
            ' These are separate Ifs, but the sub job blocks skip main jobs that have their own
            ' reduction, so only one block applies and the display fields show its values.
            If cmbDelayMainJob.SelectedIndex = 7 And cmbDelaySubJob.SelectedIndex <> 1 And cmbDelaySubJob.SelectedIndex <> 5 Then     'Blue Mage, non SAM
                Select Case DelayLevel
                    ' "99 To 99" matches level 99 alone. Levels below 80 get no job reduction
                    ' here, but gear reduction is still added.
                    Case 99 To 99
                        decDualWieldReductionFromJob = 25 / 100
                    Case 89 To 98
                        decDualWieldReductionFromJob = 15 / 100
                    Case 80 To 88
                        decDualWieldReductionFromJob = 10 / 100
                End Select

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
            If cmbDelayMainJob.SelectedIndex = 8 And cmbDelaySubJob.SelectedIndex <> 1 And cmbDelaySubJob.SelectedIndex <> 5 Then     'Corsair
                Select Case DelayLevel
                    Case 98 To 99
                        decDualWieldReductionFromJob = 25 / 100
                    Case 87 To 97
                        decDualWieldReductionFromJob = 15 / 100
                    Case 83 To 86
                        decDualWieldReductionFromJob = 10 / 100
                End Select
                If chkDelayDualWield550JPGift.Checked = True Then 'DualWield 550JPGift
                    decDualWieldReductionFromJob = decDualWieldReductionFromJob + (5 / 100)
                End If

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
            ' Case Is <= 49 also catches levels of 0 or below, so any sub index 1 setup up to
            ' level 49 gets 0.10. Levels above 99 match no case.
            If cmbDelaySubJob.SelectedIndex = 1 And cmbDelayMainJob.SelectedIndex <> 2 And cmbDelayMainJob.SelectedIndex <> 6 Then
                Select Case DelayLevel
                    Case 90 To 99
                        decDualWieldReductionFromJob = 25 / 100
                    Case 50 To 89
                        decDualWieldReductionFromJob = 15 / 100
                    Case Is <= 49
                        decDualWieldReductionFromJob = 10 / 100
                End Select

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
            If cmbDelaySubJob.SelectedIndex = 5 And cmbDelayMainJob.SelectedIndex <> 2 And cmbDelayMainJob.SelectedIndex <> 6 Then     'DNC
                Select Case DelayLevel
                    Case 80 To 99
                        decDualWieldReductionFromJob = 15 / 100
                    Case 40 To 79
                        decDualWieldReductionFromJob = 10 / 100
                End Select

                decDualWieldReductionFromGear = ReturnEquipmentDualWield(decDualWieldReductionFromJob)

                decDualWieldReductionTotal = decDualWieldReductionFromJob + decDualWieldReductionFromGear

                iDelayBaseDelay = iDelayBaseDelay * (1 - decDualWieldReductionTotal)

            End If
        End If     'Dual Wield

        ' Footwork, available above level 64, replaces the delay with a flat 480 and drops weapon
        ' delay and every earlier reduction.
        If cmbDelayMainJob.SelectedIndex = 1 Then
            If (chkDelayFootwork.Checked = True) And (DelayLevel > 64) Then
                iDelayBaseDelay = 480

            Else
                ' Each rank replaces iDelayBaseDelay with a constant plus the raw weapon delay.
                ' This discards any dual wield or 3% strap reduction applied above, though a
                ' strap's removal of the sub delay is kept. Example: level 99 with both gifts and
                ' weapon 300 gives 570, with a rank reduction of -210 for display.
                Select Case DelayLevel
                    Case 99
                        If chkDelayMartialArts100JPGiftMNK.Checked = True Then
                            If chkDelayMartialArts1200JPGiftMNK.Checked = True Then
                                iDelayBaseDelay = 270 + iBaseWeaponDelay
                                iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 210
                                strDelayMartialArtsRank = "Martial Arts IX"
                            Else
                                iDelayBaseDelay = 275 + iBaseWeaponDelay
                                iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 205
                                strDelayMartialArtsRank = "Martial Arts VIII"
                            End If
                        Else
                            iDelayBaseDelay = 280 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 200
                            strDelayMartialArtsRank = "Martial Arts VII"
                        End If

                    Case 82 To 98
                        iDelayBaseDelay = 280 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 200
                        strDelayMartialArtsRank = "Martial Arts VII"
                    Case 75 To 81
                        iDelayBaseDelay = 300 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 180
                        strDelayMartialArtsRank = "Martial Arts VI"
                    Case 61 To 74
                        iDelayBaseDelay = 320 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 160
                        strDelayMartialArtsRank = "Martial Arts V"
                    Case 46 To 60
                        iDelayBaseDelay = 340 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 140
                        strDelayMartialArtsRank = "Martial Arts IV"
                    Case 31 To 45
                        iDelayBaseDelay = 360 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 120
                        strDelayMartialArtsRank = "Martial Arts III"
                    Case 16 To 30
                        iDelayBaseDelay = 380 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 100
                        strDelayMartialArtsRank = "Martial Arts II"
                    Case 0 To 15
                        iDelayBaseDelay = 400 + iBaseWeaponDelay
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 80
                        strDelayMartialArtsRank = "Martial Arts I"
                End Select
            End If

            ' The unreduced reference used for the 20% floor and for the ratio shown in the total.
            ' Example: weapon 300 gives 780, so the floor is 156.
            iMonkBaseWeaponDelay = 480 + iBaseWeaponDelay 'Monk's Reduction Formula uses 480 + Weapon Delay. No haste is applied, Marches, etc. are (presumably) unapplied. It does use Concentration and Hasso however

            If chkDelayTantraCyclas2.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 5
                iMonkReduction = iMonkReduction - 5
            End If
            If chkDelayShaolinBelt.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 10
                iMonkReduction = iMonkReduction - 10
            End If

            ' Whatever ReturnEquipmentMartialArts returns is subtracted here. Its negative is
            ' shown in txtDelayMartialArtsDisplayOther.
            iMartialArtsEquipmentGroup = ReturnEquipmentMartialArts() 'On Monks, prevent iMartialArts from becoming too low if they get really large numbers from front loaded effects

            iDelayBaseDelay = iDelayBaseDelay - iMartialArtsEquipmentGroup

            ' A negative delay is also below 20% of a positive reference, so both tests raise the
            ' delay to SafeFloor of 20% of the reference. Example: with reference 780, a result of
            ' 150 becomes 156.
            If (iDelayBaseDelay < 0) Or (iDelayBaseDelay < (0.2 * iMonkBaseWeaponDelay)) Then 'Martial Arts has a 20% cap
                iDelayBaseDelay = (SafeFloor((0.2 * iMonkBaseWeaponDelay)))
            End If
        ElseIf cmbDelayMainJob.SelectedIndex = 3 Then
            ' At level 99 the job point count is doubled and taken off both the delay and the
            ' displayed rank reduction. Example: 5 points give 10, so with the gift, weapon 300
            ' gives 335 + 300 − 10 = 625. Levels 0 to 24 use 480 with no rank, so the rank text
            ' stays empty.
            Select Case DelayLevel
                Case 99
                    iJPMARt550 = (2 * (numDelayMartialArtsJP.Value))
                    If chkDelayMartialArts550JPGiftPUP.Checked = True Then
                        iDelayBaseDelay = 335 + iBaseWeaponDelay - iJPMARt550
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - (145 + iJPMARt550)
                        strDelayMartialArtsRank = "Martial Arts IV"
                    Else
                        iDelayBaseDelay = 340 + iBaseWeaponDelay - iJPMARt550
                        iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - (140 + iJPMARt550)
                        strDelayMartialArtsRank = "Martial Arts IV"
                    End If
                Case 87 To 98
                    iDelayBaseDelay = 340 + iBaseWeaponDelay
                    iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 140
                    strDelayMartialArtsRank = "Martial Arts IV"
                Case 75 To 86
                    iDelayBaseDelay = 360 + iBaseWeaponDelay
                    iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 120
                    strDelayMartialArtsRank = "Martial Arts III"
                Case 50 To 74
                    iDelayBaseDelay = 380 + iBaseWeaponDelay
                    iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 100
                    strDelayMartialArtsRank = "Martial Arts II"
                Case 25 To 49
                    iDelayBaseDelay = 400 + iBaseWeaponDelay
                    iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 80
                    strDelayMartialArtsRank = "Martial Arts I"
                Case 0 To 24
                    iDelayBaseDelay = 480 + iBaseWeaponDelay
            End Select

            iMonkBaseWeaponDelay = 480 + iBaseWeaponDelay

            If chkDelayCirqueNecklace.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 10
                iMonkReduction = iMonkReduction - 10
            End If
            If chkDelayShaolinBelt.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 10
                iMonkReduction = iMonkReduction - 10
            End If
            If chkDelayCirquePantaloni1.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 5
                iMonkReduction = iMonkReduction - 5
            End If
            If chkDelayCirquePantaloni2.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 10
                iMonkReduction = iMonkReduction - 10
            End If

            iMartialArtsEquipmentGroup = ReturnEquipmentMartialArts()

            iDelayBaseDelay = iDelayBaseDelay - iMartialArtsEquipmentGroup

            If (iDelayBaseDelay < 0) Or (iDelayBaseDelay < (0.2 * iMonkBaseWeaponDelay)) Then
                iDelayBaseDelay = (SafeFloor((0.2 * iMonkBaseWeaponDelay)))
            End If
        ElseIf cmbDelayMainJob.SelectedIndex = 4 Then
            Select Case cmbDelaySubJob.SelectedIndex
                Case 2 'WAR
                    Select Case DelayLevel
                        Case 92 To 99
                            iDelayBaseDelay = 340 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 140
                            strDelayMartialArtsRank = "Martial Arts IV"
                        Case 62 To 91
                            iDelayBaseDelay = 360 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 120
                            strDelayMartialArtsRank = "Martial Arts III"
                        Case 32 To 61
                            iDelayBaseDelay = 380 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 100
                            strDelayMartialArtsRank = "Martial Arts II"
                        Case 0 To 31
                            iDelayBaseDelay = 400 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 80
                            strDelayMartialArtsRank = "Martial Arts I"
                    End Select
                    If chkDelayWrestlersMantle.Checked = True Then
                        iDelayBaseDelay = iDelayBaseDelay - 20
                        iMonkReduction = iMonkReduction - 20
                    End If
                Case 3 'MNK
                    Select Case DelayLevel
                        Case 50 To 99
                            iDelayBaseDelay = 400 + iBaseWeaponDelay
                            iDelayBaseDelayMonkTPReduction = iDelayBaseDelayMonkTPReduction - 80
                            strDelayMartialArtsRank = "Martial Arts I"
                        Case 0 To 49
                            iDelayBaseDelay = 480 + iBaseWeaponDelay
                    End Select
                Case Else
                    iDelayBaseDelay = 480 + iBaseWeaponDelay
            End Select

            iMonkBaseWeaponDelay = 480 + iBaseWeaponDelay

            If chkDelayShaolinBelt.Checked = True Then
                iDelayBaseDelay = iDelayBaseDelay - 10
                iMonkReduction = iMonkReduction - 10
            End If

            iMartialArtsEquipmentGroup = ReturnEquipmentMartialArts()

            iDelayBaseDelay = iDelayBaseDelay - iMartialArtsEquipmentGroup

            If (iDelayBaseDelay < 0) Or (iDelayBaseDelay < (0.2 * iMonkBaseWeaponDelay)) Then
                iDelayBaseDelay = (SafeFloor((0.2 * iMonkBaseWeaponDelay)))
            End If

        End If

        ' Scales both raw and working delay by the roll's value over 1024. Assigning back to the
        ' Integer raw delay rounds it. Example: a roll of 102 on 300 gives 300 × 0.9004 ≈ 270.1,
        ' stored as 270. The floor reference iMonkBaseWeaponDelay is not scaled.
        If chkStatisticsDelayBlitzersRoll.Checked = True Then
            cmbStatisticsDelayBlitzersRoll.Enabled = True
            ' An empty selection is forced to entry 0 so ReturnPhantomRollEffect always gets a
            ' valid index.
            If cmbStatisticsDelayBlitzersRoll.SelectedIndex = -1 Then cmbStatisticsDelayBlitzersRoll.SelectedIndex = 0

            iMonkPhantomRoll = ReturnPhantomRollEffect(2, cmbStatisticsDelayBlitzersRoll.SelectedIndex, False)
            iBaseWeaponDelay = iBaseWeaponDelay * (1 - iMonkPhantomRoll / 1024)

            iDelayBaseDelay = iDelayBaseDelay * (1 - (iMonkPhantomRoll / 1024))
        Else
            cmbStatisticsDelayBlitzersRoll.SelectedIndex = -1
            cmbStatisticsDelayBlitzersRoll.Enabled = False
        End If
        ' Picks the delay sent to CalculateTP. With a sub weapon, it is half the raw delay after
        ' dual wield: 500 with 0.40 gives 150. With sword strap, it is raw delay less 3%.
        ' Otherwise the working delay is rounded by CInt. Except for the last case, martial arts
        ' results do not reach this value.
        If Val(txtDelayWeaponSub.Text) > 0 And cmbDelayMainJob.SelectedIndex <> 10 Then
            '----- Does not apply to SnapShot
            iDWEquipmentGroup = CInt(TruncateToTenth(iBaseWeaponDelay * (1 - decDualWieldReductionTotal) / 2))

        ElseIf chkDelaySwordStrap.Checked = True Then
            iDWEquipmentGroup = CInt(TruncateToTenth(iBaseWeaponDelay * (1 - decWeaponDelayReductionFromGear)))
        Else
            iDWEquipmentGroup = CInt(iDelayBaseDelay)
        End If

        If cmbDelayMainJob.SelectedIndex = 3 And chkDelayKenkonken.Checked = True And chkDelayKenkonkenTPReduction.Checked = False Then
            iDWEquipmentGroup = iDWEquipmentGroup + iDelayKenkonken
        End If

        ' Runs before any magic, song or job ability haste is summed, so CalculateTP never
        ' receives a haste-reduced delay. Main indexes 1, 3 and 4 without Footwork pass half the
        ' value plus the whole value with True. CInt rounds halves to even, so 291 gives 146.
        If (cmbDelayMainJob.SelectedIndex = 1 Or cmbDelayMainJob.SelectedIndex = 3 Or cmbDelayMainJob.SelectedIndex = 4) And chkDelayFootwork.Checked = False Then

            CalculateTP(CInt(iDWEquipmentGroup / 2), True, iDWEquipmentGroup)
        Else
            CalculateTP(iDWEquipmentGroup, False, 0)

        End If
        '##############################
        If chkDelayHaste.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 150 'Adds on an extra flat fifteen percent
        End If
        If chkDelayHasteII.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 307 'Adds on an extra flat thirty percent
        End If
        If chkDelayHastega.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 153
        End If
        If chkDelayHastegaII.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 307
        End If
        If chkDelayRefueling.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 102
        End If
        If chkDelayAnimatingWail.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 150
        End If
        If chkDelayErraticFlutter.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 307
        End If
        If chkDelayMightyGuard.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 150
        End If
        If chkDelayEmbrava.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 266
        End If

        ' Each March starts from its base value. The slider picks a row, and a value outside the
        ' listed cases keeps the base. iOutputHasteMarchEach is reused, so each song resets it
        ' before adding to iOutputHasteMarch. Soul Voice doubles every song; Marcato's 1.5x
        ' applies only to March II and the third song, and only without Soul Voice.
        If chkDelayMarchI.Checked = True Then
            iOutputHasteMarchEach = 108
            Select Case trbStatisticsDelayMarchEnhancement.Value
                Case 0
                    iOutputHasteMarchEach = 108
                Case 1
                    iOutputHasteMarchEach = 118
                Case 2
                    iOutputHasteMarchEach = 129
                Case 3
                    iOutputHasteMarchEach = 140
                Case 4
                    iOutputHasteMarchEach = 151
                Case 5
                    iOutputHasteMarchEach = 162
                Case 6
                    iOutputHasteMarchEach = 172
                Case 7
                    iOutputHasteMarchEach = 183
                Case 8
                    iOutputHasteMarchEach = 194
            End Select
            If chkDelaySoulVoice.Checked = True Then
                iOutputHasteMarchEach = iOutputHasteMarchEach * 2
            End If

            iOutputHasteMarch = iOutputHasteMarch + iOutputHasteMarchEach
        End If
        If chkDelayMarchII.Checked = True Then
            iOutputHasteMarchEach = 163
            Select Case trbStatisticsDelayMarchEnhancement.Value
                Case 0
                    iOutputHasteMarchEach = 163
                Case 1
                    iOutputHasteMarchEach = 179
                Case 2
                    iOutputHasteMarchEach = 195
                Case 3
                    iOutputHasteMarchEach = 211
                Case 4
                    iOutputHasteMarchEach = 228
                Case 5
                    iOutputHasteMarchEach = 244
                Case 6
                    iOutputHasteMarchEach = 260
                Case 7
                    iOutputHasteMarchEach = 277
                Case 8
                    iOutputHasteMarchEach = 293
            End Select
            If chkDelaySoulVoice.Checked = True Then
                iOutputHasteMarchEach = iOutputHasteMarchEach * 2
            Else

                If chkDelayMarcato.Checked = True Then
                    ' The product is stored in an Integer and rounded to even. Example: 163 × 1.5
                    ' = 244.5 becomes 244, and 179 × 1.5 = 268.5 becomes 268.
                    iOutputHasteMarchEach = iOutputHasteMarchEach * (3 / 2)
                End If
            End If
            iOutputHasteMarch = iOutputHasteMarch + iOutputHasteMarchEach
        End If
        If chkDelayMarchH.Checked = True Then
            iOutputHasteMarchEach = 126
            Select Case trbStatisticsDelayMarchEnhancement.Value
                Case 0
                    iOutputHasteMarchEach = 126
                Case 1
                    iOutputHasteMarchEach = 138
                Case 2
                    iOutputHasteMarchEach = 150
                Case 3
                    iOutputHasteMarchEach = 162
                ' Case Else covers slider values of 4 and above, and negatives, giving 174, so
                ' this song's table has fewer rows than the other two.
                Case Else
                    iOutputHasteMarchEach = 174
            End Select
            If chkDelaySoulVoice.Checked = True Then
                iOutputHasteMarchEach = iOutputHasteMarchEach * 2
            Else

                If chkDelayMarcato.Checked = True Then
                    iOutputHasteMarchEach = iOutputHasteMarchEach * (3 / 2)
                End If
            End If
            iOutputHasteMarch = iOutputHasteMarch + iOutputHasteMarchEach
        End If
        If chkDelayHasteBelt.Checked = True Then
            iOutputHasteMagic = iOutputHasteMagic + 102
        End If
        ' Concentration goes into iOutputHasteJobAbility, which joins the magic total and its 448
        ' cap. Hasso and Spirit Surge go into the separate job ability band capped at 256.
        If chkDelayConcentration.Checked = True Then
            iOutputHasteJobAbility = iOutputHasteJobAbility + 204
        End If
        If chkDelayHasso.Checked = True Then
            iStoreTPJobAbility = iStoreTPJobAbility + 102
        End If
        If chkDelaySpiritSurge.Checked = True Then
            iStoreTPJobAbility = iStoreTPJobAbility + 256
        End If

        ' Example: Haste II 307 plus March II 163 gives 470, which is capped to 448 with 22 kept
        ' as overcap for display.
        iOutputHasteMagicTotal = iOutputHasteMagic + iOutputHasteMarch + iOutputHasteJobAbility

        If iOutputHasteMagicTotal > 448 Then 'Flat Magic haste cap
            iOutputHasteMagicOverCap = (iOutputHasteMagicTotal - 448) 'Storage for overcap
            iOutputHasteMagicTotal = 448 'Set cap
        End If

        'Final Total
        iOutputHasteTotalPercent = iOutputHasteMagicTotal + iDelayEquipmentHaste 'Add in the equipment haste, then apply bonuses from JA
        If iStoreTPJobAbility > 256 Then 'Job Ability/song band, magic haste cap
            iGearHasteOverCap = iStoreTPJobAbility - 256 'Storage for overcap
            iStoreTPJobAbility = 256
        End If

        ' Example: magic 448 plus equipment 300 gives 748, which is cut to 704. Adding a job
        ' ability band of 256 then gives 960, which the next check caps at 820 with 140 overcap.
        If iOutputHasteTotalPercent > 704 Then 'Total haste cap is 1024, but 700 can come from magic/gear at most, so it's 448 magic, 256 everything else, so after gear's had it's way, it's 448 magic, 232 gear, 256 everything else - meaning a max of 936Hs, but 700 can come from GEOs if you want
            iOutputHasteTotal = 704 + iStoreTPJobAbility + iStoreTPReduction
        Else
            iOutputHasteTotal = iOutputHasteTotalPercent + iStoreTPJobAbility + iStoreTPReduction
        End If

        If iOutputHasteTotal > 820 Then     'Applied after it becomes clear after equipment that Augment Body 4 can't be swapped in to make more (I forgot where this was confirmed)
            iOutputHasteTotalOverCap = iOutputHasteTotal - 820
            iOutputHasteTotal = 820
        End If

        ' Total haste works as a fraction of 1024. Example: 820 gives about 0.8008, so a working
        ' delay of 400 becomes 400 × 0.1992 ≈ 79.7.
        dblStoreTPAdvantageGeo = (iOutputHasteTotal / 1024)
        If cmbDelayMainJob.SelectedIndex <> 10 Then
            iDelayBaseDelay = iDelayBaseDelay * (1 - dblStoreTPAdvantageGeo)
            sngFinalDelay = iDelayBaseDelay
        Else
            ' Job index 10 skips haste entirely. The main delay read at the top is cut by twice
            ' the snapshot amount in percent, and the sub delay is added unchanged. Example:
            ' snapshot 10 on 300 gives 300 × 0.80 = 240.
            iOutputHasteItem = ReturnSnapshotEquipment()
            dblWeaponMainBase = dblWeaponMainBase * ((100 - (iOutputHasteItem * 2)) / 100)
            sngFinalDelay = dblWeaponMainBase + dblWeaponSubBase
        End If
        ' The ratio of final delay to its reference drives the percentage text. It is taken before
        ' the 20% floor below, so the text can show a figure under 20 while the delay itself is
        ' raised.
        If iMonkBaseWeaponDelay > 0 Then
            dblMartialArtsDelay = (sngFinalDelay / iMonkBaseWeaponDelay)
        End If

        ' For jobs without a martial arts branch, iMonkBaseWeaponDelay still holds the plain main
        ' plus sub delay from the top (main alone with Sword Strap), so this 20% floor applies to
        ' every job. Example: base 480 and final 90 give 0.1875, so the delay is raised to 96 and
        ' shown in dark red.
        If (sngFinalDelay / iMonkBaseWeaponDelay) < 0.2 Then
            sngFinalDelay = iMonkBaseWeaponDelay * 0.2
            lblDelayTotal.ForeColor = Color.DarkRed

        Else
            lblDelayTotal.ForeColor = Color.DarkGreen

        End If

        ' Seconds come from dividing by 60, or by 110 on the index 10 path. Example: 96 gives 1.60
        ' seconds.
        If cmbDelayMainJob.SelectedIndex <> 10 Then
            dblOutputDelayTotal = (sngFinalDelay / 60) 'This is using plain old basecaster delay. Trying something else named Monk Delay.
        Else
            dblOutputDelayTotal = sngFinalDelay / 110
        End If

        ' A zero ratio, when the reference was 0, takes the plain branch. Example: a ratio of
        ' 0.1875 gives "Delay - 20%, Gear - 19" because Format rounds 18.75 to 19.
        If (dblMartialArtsDelay < 0.2) AndAlso (dblMartialArtsDelay <> 0) Then
            strDelayStoreTPTotalPercent = ("Delay - 20%" + ", Gear - " + Format(dblMartialArtsDelay * 100, "#0")) 'A bit of an eyesore, but allows you to see that it's capped and what the percentage actually is that's being applied by the monk ratio formula
        Else
            strDelayStoreTPTotalPercent = ("Delay/Gear - " + Format(dblMartialArtsDelay * 100, "#0")) 'For all other time, it just shows you what the total is vs base. Might throw in the haste percentage here somewhere too, but I'm unsure of the math to derive it from monk delay atm
        End If
        ' Example output: "96 (1.60 seconds) (Delay - 20%, Gear - 19%)". The trailing "%" is added
        ' here to both forms of the percentage text.
        lblDelayTotal.Text = sngFinalDelay.ToString + " (" + Format(dblOutputDelayTotal, "##0.00") + " seconds) " + "(" + strDelayStoreTPTotalPercent + "%)"

        ' Each haste display shows the capped value with the amount cut off in parentheses. The
        ' percent boxes convert the capped raw values through ReturnPercentFromRawHaste.
        txtDelayHasteDisplayMagic.Text = iOutputHasteMagicTotal.ToString + " (" + iOutputHasteMagicOverCap.ToString + ")"
        txtDelayHasteDisplayJobAbility.Text = iStoreTPJobAbility.ToString + " (" + iGearHasteOverCap.ToString + ")"
        txtDelayHasteDisplayEquipmentPercent.Text = ReturnPercentFromRawHaste(CInt(iDelayEquipmentHaste))
        txtDelayHasteDisplayMagicPercent.Text = ReturnPercentFromRawHaste(iOutputHasteMagicTotal)
        txtDelayHasteDisplayJobAbilityPercent.Text = ReturnPercentFromRawHaste(iStoreTPJobAbility)
        txtDelayHasteTotal.Text = iOutputHasteTotal.ToString + " (" + iOutputHasteTotalOverCap.ToString + ")"
        txtDelayHasteTotalPercent.Text = ReturnPercentFromRawHaste(iOutputHasteTotal)

        ' When no dual wield block ran, these show 0.00 because the reductions keep their initial
        ' values.
        txtDelayDualWieldDisplayJob.Text = Format(decDualWieldReductionFromJob, "0.00")
        txtDelayDualWieldDisplayOther.Text = Format(decDualWieldReductionFromGear, "0.00")
        txtDelayDualWieldDisplayJobPercent.Text = ReturnPercentFromRawDualWield(decDualWieldReductionFromJob)
        txtDelayDualWieldDisplayOtherPercent.Text = ReturnPercentFromRawDualWield(decDualWieldReductionFromGear)

        ' The rank reduction and the negated equipment value are shown separately. An empty rank
        ' string appears when no martial arts case matched.
        txtDelayMartialArtsDisplayJob.Text = iDelayBaseDelayMonkTPReduction.ToString
        txtDelayMartialArtsDisplayOther.Text = (0 - iMartialArtsEquipmentGroup).ToString
        txtDelayMartialArtsDisplayRank.Text = strDelayMartialArtsRank
        ' Shows the GEO potency sum after the 900 cap, not the raw sum of the two boxes.
        txtDelayGeoTotal.Text = iDelayGeoHasteMax
    End Sub
End Class
