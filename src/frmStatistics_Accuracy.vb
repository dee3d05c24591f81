' Computes a melee or ranged accuracy total and an estimated hit rate on the statistics form from
' the values typed, ticked and picked in its accuracy controls. Almost every input's change
' handler calls CalculateAccuracy. That method first adjusts which controls are enabled for the
' chosen mode and job. It then builds the total in a fixed order: weapon-skill curve, DEX or AGI
' share plus equipment, job bonus, food through ffcAccuracy, then flat buffs and the roll value.
' The per-slot equipment boxes feed CalculateEquipmentAccuracy, which writes their capped sum into
' the equipment box and recomputes. The controls themselves are the only shared state, and the
' property changes CalculateAccuracy makes raise further change events that call it again.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    ' ===== BEGIN OF ACCURACY =====
#Region "Accuracy"
    ''' <summary>
    ''' Reads every input from the controls on each call and writes results only to
    ''' lblAccuracyTotal, lblAccuracyHitRate and txtStatisticsAccuracyFood. When it changes a
    ''' control's Checked or SelectedIndex, that control's handler fires and calls this method again
    ''' before the current call goes on. The nested call finds the value already set, so it does not
    ''' set it again.
    ''' </summary>
    Private Sub CalculateAccuracy()
        Dim iLevel As Integer
        Dim iWeaponSkill As Integer
        Dim iEquipmentAccuracy As Integer
        ' Holds fractional values despite the i prefix, because the DEX share and the skill curve
        ' produce tenths.
        Dim iAccuracy As Double
        Dim iMonsterLevel As Integer
        Dim iMonsterEvasion As Integer
        Dim iHunterRoll As Integer = 0
        ' Replaced by the array the food helper returns; only elements 0 (display text) and 1 (new
        ' accuracy) are read.
        Dim strFood(0 To 2) As String

        ' Ranged mode relabels the DEX and Accuracy+ inputs and unticks and disables the
        ' melee-only buffs, so their bonuses further down cannot apply. Unticking each one raises
        ' its CheckedChanged and a nested recalculation.
        If radAccuracyAccuracyTypeMelee.Checked Then
            lblAccuracyDexAgi.Text = "DEX:"
            lblAccuracyAccuracyPlus.Text = "Accuracy+:"
            grpAccuracyAccuracyPlus.Text = "Accuracy+"
            chkStatisticsAccuracySongI.Text = "Madrigal I"
            chkStatisticsAccuracySongII.Text = "Madrigal II"
            chkStatisticsAccuracyAggressor.Enabled = True
            chkStatisticsAccuracyFocus.Enabled = True
            chkStatisticsAccuracySouleater.Enabled = True
            chkStatisticsAccuracyHasso.Enabled = True
            chkStatisticsAccuracyComposure.Enabled = True
            chkStatisticsAccuracyInnin.Enabled = True
            chkStatisticsAccuracyYonin.Enabled = True
            chkStatisticsAccuracyClosedPosition.Enabled = True
            grpAccuracyWeaponType.Enabled = True
            lblAccuracyTotalAccuracy.Text = "Total Accuracy:"
        Else
            lblAccuracyDexAgi.Text = "AGI:"
            lblAccuracyAccuracyPlus.Text = "R Accuracy+:"
            grpAccuracyAccuracyPlus.Text = "R Accuracy+"
            chkStatisticsAccuracySongI.Text = "Prelude I"
            chkStatisticsAccuracySongII.Text = "Prelude II"
            chkStatisticsAccuracyAggressor.Checked = False
            chkStatisticsAccuracyAggressor.Enabled = False
            chkStatisticsAccuracyFocus.Checked = False
            chkStatisticsAccuracyFocus.Enabled = False
            chkStatisticsAccuracySouleater.Checked = False
            chkStatisticsAccuracySouleater.Enabled = False
            chkStatisticsAccuracyHasso.Checked = False
            chkStatisticsAccuracyHasso.Enabled = False
            chkStatisticsAccuracyComposure.Checked = False
            chkStatisticsAccuracyComposure.Enabled = False
            chkStatisticsAccuracyInnin.Checked = False
            chkStatisticsAccuracyInnin.Enabled = False
            chkStatisticsAccuracyYonin.Checked = False
            chkStatisticsAccuracyYonin.Enabled = False
            chkStatisticsAccuracyClosedPosition.Checked = False
            chkStatisticsAccuracyClosedPosition.Enabled = False
            cmbStatisticsAccuracyClosedPositionMerits.SelectedIndex = -1
            cmbStatisticsAccuracyClosedPositionMerits.Enabled = False
            chkStatisticsAccuracyTwoHanded.Checked = False
            grpAccuracyWeaponType.Enabled = False
            lblAccuracyTotalAccuracy.Text = "Total Ranged Accuracy:"
        End If

        ' Val reads the leading number and gives 0 for an empty box, so blank inputs count as zero
        ' rather than failing.
        iLevel = Val(txtAccuracyLevel.Text)
        ' The stat total is the base box plus the bonus box; in ranged mode the same boxes are
        ' labelled AGI.
        Dim iDex As Integer = Val(txtAccuracyDex.Text) + Val(txtAccuracyDexPlus.Text)
        iWeaponSkill = Val(txtAccuracyWeaponSkill.Text) + Val(txtAccuracyWeaponSkillWeapon.Text)
        iEquipmentAccuracy = Val(txtAccuracyEquipment.Text)
        iMonsterLevel = Val(txtAccuracyMonsterLevel.Text)
        iMonsterEvasion = Val(txtAccuracyMonsterEvasion.Text)

        If cmbAccuracyMainJob.SelectedIndex = 0 Then 'WAR
            cmbAccuracySubJob.Enabled = True
            ' Picks the first sub job only when none is chosen and the blue-mage option is off, so
            ' an explicit choice is never overwritten here.
            If cmbAccuracySubJob.SelectedIndex = -1 And chkAccuracyBlueMage.Checked = False Then
                cmbAccuracySubJob.SelectedIndex = 0
            End If
            grpAccuracyBlueMage.Enabled = False
            chkAccuracyBlueMage.Checked = False
        End If

        If cmbAccuracyMainJob.SelectedIndex = 1 Or cmbAccuracyMainJob.SelectedIndex = 2 Or cmbAccuracyMainJob.SelectedIndex = 4 Then 'MNK or THF or DRG
            If cmbAccuracyMainJob.SelectedIndex = 2 And iLevel < 30 Then
                cmbAccuracySubJob.Enabled = True
                grpAccuracyBlueMage.Enabled = False
                chkAccuracyBlueMage.Checked = False
            Else
                cmbAccuracySubJob.SelectedIndex = -1
                cmbAccuracySubJob.Enabled = False
                grpAccuracyBlueMage.Enabled = False
                chkAccuracyBlueMage.Checked = False
            End If
        End If

        If cmbAccuracyMainJob.SelectedIndex = 3 Then 'BLU
            cmbAccuracySubJob.Enabled = True
            If cmbAccuracySubJob.SelectedIndex = -1 And chkAccuracyBlueMage.Checked = False Then
                cmbAccuracySubJob.SelectedIndex = 0
            End If
            If iLevel > 62 Then
                grpAccuracyBlueMage.Enabled = True
            Else
                grpAccuracyBlueMage.Enabled = False
                chkAccuracyBlueMage.Checked = False
            End If
        End If

        ' The blue-mage option and a sub job are kept mutually exclusive: ticking it clears and
        ' locks the sub job list.
        If chkAccuracyBlueMage.Checked Then
            cmbAccuracySubJob.SelectedIndex = -1
            cmbAccuracySubJob.Enabled = False
        End If

        If chkStatisticsAccuracyHunterRoll.Checked Then
            chkStatisticsAccuracyHunterRollRNG.Enabled = True
            cmbStatisticsAccuracyHunterRoll.Enabled = True
            If cmbAccuracyMainJob.SelectedIndex = 1 Then
                chkStatisticsAccuracyHunterRollRNG.Checked = True
            End If
            If cmbStatisticsAccuracyHunterRoll.SelectedIndex = -1 Then
                cmbStatisticsAccuracyHunterRoll.SelectedIndex = 0
            End If
            iHunterRoll = ReturnPhantomRollEffect(0, cmbStatisticsAccuracyHunterRoll.SelectedIndex, chkStatisticsAccuracyHunterRollRNG.Checked)
        Else
            cmbStatisticsAccuracyHunterRoll.SelectedIndex = -1
            cmbStatisticsAccuracyHunterRoll.Enabled = False
            chkStatisticsAccuracyHunterRollRNG.Checked = False
            chkStatisticsAccuracyHunterRollRNG.Enabled = False
        End If
        If txtAccuracyEquipment.Text = "" Then
            iEquipmentAccuracy = 0
        End If
        ' DEX counts at three quarters: for example 85 DEX gives 63.75 before being passed through
        ' ffcMath.TruncateToTenth.
        Dim dblDexValue = ffcMath.TruncateToTenth(iDex * 0.75)
        ' The skill curve is piecewise, and each segment starts from the previous segment's top
        ' value so the result stays continuous. 400 gives 200*0.9+200 = 380, which is the base of
        ' the next segment, and 600 gives 200*0.8+380 = 540. For example, skill 250 gives 50*0.9 =
        ' 45, plus 200, which is 245.
        Select Case iWeaponSkill
            Case Is <= 200
                iAccuracy = iWeaponSkill
            Case 201 To 400
                iAccuracy = ffcMath.TruncateToTenth((iWeaponSkill - 200) * 0.9) + 200
            Case 401 To 600
                iAccuracy = ffcMath.TruncateToTenth((iWeaponSkill - 400) * 0.8) + 380
            Case Is > 600
                iAccuracy = ffcMath.TruncateToTenth((iWeaponSkill - 600) * 0.9) + 540
        End Select
        ' Equipment accuracy is added after the curve, so it is not scaled by the skill segments.
        iAccuracy += dblDexValue + iEquipmentAccuracy
        iAccuracy = ffcMath.TruncateToTenth(iAccuracy)

        ' Job bonuses use the first matching branch. For WAR at level 75 with sub job index 1, the
        ' NIN test and the level 20-59 test fail, so the third branch adds 22. Levels below each
        ' table's lowest case add nothing.
        Select Case cmbAccuracyMainJob.SelectedIndex
            Case 0 'WAR
                If iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 2 Then 'NIN
                    iAccuracy += 10
                ElseIf iLevel > 19 And iLevel < 60 And cmbAccuracySubJob.SelectedIndex = 1 Then 'MNK
                    iAccuracy += 10
                ElseIf iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 1 Then 'MNK
                    iAccuracy += 22
                ElseIf iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 3 Then 'BLU
                    iAccuracy += 10
                End If
            Case 1 'MNK
                Select Case iLevel
                    Case 10 To 29
                        iAccuracy += 10
                    Case 30 To 49
                        iAccuracy += 22
                    Case 50 To 69
                        iAccuracy += 35
                    Case 70 To 85
                        iAccuracy += 48
                    Case Is > 85
                        iAccuracy += 60
                End Select
            Case 2 'THF
                Select Case iLevel
                    Case 30 To 49
                        iAccuracy += 10
                    ' THF at exactly 77 still gets +22; the +35 step starts at 78.
                    Case 50 To 77
                        iAccuracy += 22
                    Case Is > 77
                        iAccuracy += 35
                End Select
            Case 3 'BLU
                If chkAccuracyBlueMage.Checked = True Then
                    iAccuracy += 10
                ElseIf iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 2 Then 'NIN
                    iAccuracy += 10
                ElseIf iLevel > 19 And iLevel < 60 And cmbAccuracySubJob.SelectedIndex = 1 Then 'MNK
                    iAccuracy += 10
                ElseIf iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 1 Then 'MNK
                    iAccuracy += 22
                ElseIf iLevel > 59 And cmbAccuracySubJob.SelectedIndex = 3 Then 'BLU
                    iAccuracy += 10
                End If
            Case 4 'DRG
                Select Case iLevel
                    Case 30 To 59
                        iAccuracy += 10
                    Case 60 To 79
                        iAccuracy += 22
                    Case Is > 79
                        iAccuracy += 35
                End Select
        End Select

        ' Food is applied to the total built so far and replaces it with the helper's second
        ' element. Everything added after this point does not pass through the food helper, so
        ' moving a bonus above or below this call changes the result.
        If radAccuracyAccuracyTypeMelee.Checked = True Then
            strFood = ffcAccuracy.ApplyMeleeFoodBonus(iAccuracy, cmbStatisticsAccuracyFood.SelectedItem, True)
        Else
            strFood = ffcAccuracy.ApplyRangedFoodBonus(iAccuracy, cmbStatisticsAccuracyFood.SelectedItem)
        End If
        txtStatisticsAccuracyFood.Text = strFood(0)
        iAccuracy = Val(strFood(1))

        If chkStatisticsAccuracySongI.Checked = True Then
            If chkStatisticsAccuracySoulVoice.Checked = True Then
                iAccuracy += 30
            Else
                iAccuracy += 15
            End If
        End If

        If chkStatisticsAccuracySongII.Checked = True Then
            If chkStatisticsAccuracySoulVoice.Checked = True Then
                iAccuracy += 60
            Else
                iAccuracy += 30
            End If
        End If

        If chkStatisticsAccuracyAggressor.Checked = True Then
            iAccuracy += 25
        End If

        If chkStatisticsAccuracyFocus.Checked = True Then
            If chkStatisticsAccuracyTempleCrown.Checked Then
                iAccuracy += 30
            Else
                iAccuracy += 20
            End If
        End If

        If chkStatisticsAccuracySouleater.Checked = True Then
            iAccuracy += 25
        End If

        If chkStatisticsAccuracyHasso.Checked = True Then
            iAccuracy += 10
        End If

        If chkStatisticsAccuracyComposure.Checked = True Then
            iAccuracy += 15
        End If

        If chkStatisticsAccuracyInnin.Checked = True Then
            iAccuracy += 30
        End If

        If chkStatisticsAccuracyYonin.Checked = True Then
            iAccuracy -= 30
        End If

        ' Merit index n adds 3*(n+1), so 0 to 4 give 3 to 15. Index -1 (box unticked) matches no
        ' case and adds nothing.
        If chkStatisticsAccuracyClosedPosition.Checked Then
            Select Case cmbStatisticsAccuracyClosedPositionMerits.SelectedIndex
                Case 0
                    iAccuracy += 3
                Case 1
                    iAccuracy += 6
                Case 2
                    iAccuracy += 9
                Case 3
                    iAccuracy += 12
                Case 4
                    iAccuracy += 15
            End Select
        End If

        ' Same 3-per-level scale as Closed Position. Unlike it, Ambush is not locked in ranged
        ' mode, so it applies in both modes.
        If chkStatisticsAccuracyAmbush.Checked Then
            Select Case cmbStatisticsAccuracyAmbushMerits.SelectedIndex
                Case 0
                    iAccuracy += 3
                Case 1
                    iAccuracy += 6
                Case 2
                    iAccuracy += 9
                Case 3
                    iAccuracy += 12
                Case 4
                    iAccuracy += 15
            End Select
        End If

        ' The roll value is added last, after food, so it is not changed by the food helper.
        iAccuracy += iHunterRoll
        ' Only the displayed total is truncated; the untruncated iAccuracy is what goes into the
        ' hit-rate calculation.
        lblAccuracyTotal.Text = ffcMath.TruncateToTenth(iAccuracy).ToString

        ' The hit rate is always computed, but a monster level or evasion of 0, including an empty
        ' box, shows N/A instead of the value.
        Dim iHitRate = ffcAccuracy.CalculateHitRate(iAccuracy, iLevel, iMonsterLevel, iMonsterEvasion, chkStatisticsAccuracyFeint.Checked, chkStatisticsAccuracyGravity.Checked)
        If iMonsterLevel = 0 Or iMonsterEvasion = 0 Then
            lblAccuracyHitRate.Text = "N/A"
            Return
        End If
        lblAccuracyHitRate.Text = iHitRate.ToString & "%"
    End Sub

    ''' <summary>
    ''' Refills the food list for the current mode. BeginUpdate/EndUpdate suppress redrawing while
    ''' the list is rebuilt. Selecting index 0 after Clear changes the index from -1, so its
    ''' SelectedIndexChanged fires and recomputes accuracy with the new list.
    ''' </summary>
    Private Sub UpdateFood()
        cmbStatisticsAccuracyFood.BeginUpdate()
        cmbStatisticsAccuracyFood.Items.Clear()
        If radAccuracyAccuracyTypeMelee.Checked Then
            cmbStatisticsAccuracyFood.Items.AddRange(ffcAccuracy.MeleeAccuracyFood)
        Else
            cmbStatisticsAccuracyFood.Items.AddRange(ffcAccuracy.RangedAccuracyFood)
        End If
        cmbStatisticsAccuracyFood.EndUpdate()
        cmbStatisticsAccuracyFood.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' This and the other one-line handlers recompute the whole panel from current control state
    ''' instead of adjusting the total by the changed amount.
    ''' </summary>
    Private Sub cmbStatisticsAccuracyFood_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsAccuracyFood.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracySongI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracySongI.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracySongII_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracySongII.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracySoulVoice_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracySoulVoice.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyAggressor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyAggressor.CheckedChanged
        CalculateAccuracy()
    End Sub

    ''' <summary>
    ''' Temple Crown only matters with Focus; unticking it here raises its own CheckedChanged, so
    ''' accuracy is recomputed more than once.
    ''' </summary>
    Private Sub chkStatisticsAccuracyFocus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyFocus.CheckedChanged
        If chkStatisticsAccuracyFocus.Checked = True Then
            chkStatisticsAccuracyTempleCrown.Enabled = True
        Else
            chkStatisticsAccuracyTempleCrown.Checked = False
            chkStatisticsAccuracyTempleCrown.Enabled = False
        End If
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyTempleCrown_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyTempleCrown.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracySouleater_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracySouleater.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyHasso_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyHasso.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyComposure_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyComposure.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyInnin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyInnin.CheckedChanged
        ' Unticking Yonin raises its handler, whose own test is then false, so it only recomputes
        ' before this handler recomputes too.
        If chkStatisticsAccuracyInnin.Checked = True And chkStatisticsAccuracyYonin.Checked = True Then
            chkStatisticsAccuracyYonin.Checked = False
        End If
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyYonin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyYonin.CheckedChanged
        If chkStatisticsAccuracyYonin.Checked = True And chkStatisticsAccuracyInnin.Checked = True Then
            chkStatisticsAccuracyInnin.Checked = False
        End If
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyClosedPosition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyClosedPosition.CheckedChanged
        ' Ticking defaults the merit level to index 0 (+3). That selection change fires the merit
        ' handler, which recomputes as well.
        If chkStatisticsAccuracyClosedPosition.Checked = True Then
            cmbStatisticsAccuracyClosedPositionMerits.Enabled = True
            cmbStatisticsAccuracyClosedPositionMerits.SelectedIndex = 0
        Else
            cmbStatisticsAccuracyClosedPositionMerits.SelectedIndex = -1
            cmbStatisticsAccuracyClosedPositionMerits.Enabled = False
        End If
        CalculateAccuracy()
    End Sub

    Private Sub cmbStatisticsAccuracyClosedPositionMerits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsAccuracyClosedPositionMerits.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyAmbush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyAmbush.CheckedChanged
        If chkStatisticsAccuracyAmbush.Checked = True Then
            cmbStatisticsAccuracyAmbushMerits.Enabled = True
            cmbStatisticsAccuracyAmbushMerits.SelectedIndex = 0
        Else
            cmbStatisticsAccuracyAmbushMerits.SelectedIndex = -1
            cmbStatisticsAccuracyAmbushMerits.Enabled = False
        End If
        CalculateAccuracy()
    End Sub

    Private Sub cmbStatisticsAccuracyAmbushMerits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsAccuracyAmbushMerits.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    ''' <summary>
    ''' One handler serves both the roll box and its second box, since either changes the roll
    ''' effect.
    ''' </summary>
    Private Sub chkStatisticsAccuracyHunterRoll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyHunterRoll.CheckedChanged, chkStatisticsAccuracyHunterRollRNG.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub cmbStatisticsAccuracyHunterRoll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsAccuracyHunterRoll.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyGravity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyGravity.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyFeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyFeint.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyLevel.KeyPress
        ' Lets only digit keys and Backspace through, so a minus sign or a decimal point cannot be
        ' typed into the level box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyLevel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyLevel.TextChanged
        ' Caps the level at 99. Assigning the new text raises TextChanged again, so the nested
        ' call recomputes before this one does.
        If Val(txtAccuracyLevel.Text) > 99 Then
            txtAccuracyLevel.Text = 99
        End If
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyDex_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyDex.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyDexPlus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyDexPlus.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtAccuracyWeaponSkill_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyWeaponSkill.KeyPress, txtAccuracyWeaponSkillWeapon.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyEquipment_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyEquipment.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyMonsterLevel_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyMonsterLevel.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyMonsterLevel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyMonsterLevel.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyMonsterEvasion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccuracyMonsterEvasion.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccuracyMonsterEvasion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyMonsterEvasion.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub cmbAccuracyMainJob_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccuracyMainJob.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyDex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyDex.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyDexPlus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyDexPlus.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyWeaponSkill_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyWeaponSkill.TextChanged, txtAccuracyWeaponSkillWeapon.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub txtAccuracyEquipment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccuracyEquipment.TextChanged
        CalculateAccuracy()
    End Sub

    Private Sub chkAccuracyBlueMage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAccuracyBlueMage.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub cmbAccuracySubJob_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAccuracySubJob.SelectedIndexChanged
        CalculateAccuracy()
    End Sub

    ''' <summary>
    ''' Sums the sixteen slot boxes, each read with Val so a blank slot is 0. Writing the sum into
    ''' txtAccuracyEquipment raises its TextChanged, which recomputes; the call at the end
    ''' recomputes again.
    ''' </summary>
    Private Sub CalculateEquipmentAccuracy()
        Dim iMainAccuracy As Integer = Val(txtAccuracyMain.Text)
        Dim iSubAccuracy As Integer = Val(txtAccuracySub.Text)
        Dim iRangeAccuracy As Integer = Val(txtAccuracyRange.Text)
        Dim iAmmoAccuracy As Integer = Val(txtAccuracyAmmo.Text)
        Dim iHeadAccuracy As Integer = Val(txtAccuracyHead.Text)
        Dim iNeckAccuracy As Integer = Val(txtAccuracyNeck.Text)
        Dim iEar1Accuracy As Integer = Val(txtAccuracyEar1.Text)
        Dim iEar2Accuracy As Integer = Val(txtAccuracyEar2.Text)
        Dim iBodyAccuracy As Integer = Val(txtAccuracyBody.Text)
        Dim iHandsAccuracy As Integer = Val(txtAccuracyHands.Text)
        Dim iRing1Accuracy As Integer = Val(txtAccuracyRing1.Text)
        Dim iRing2Accuracy As Integer = Val(txtAccuracyRing2.Text)
        Dim iBackAccuracy As Integer = Val(txtAccuracyBack.Text)
        Dim iWaistAccuracy As Integer = Val(txtAccuracyWaist.Text)
        Dim iLegsAccuracy As Integer = Val(txtAccuracyLegs.Text)
        Dim iFeetAccuracy As Integer = Val(txtAccuracyFeet.Text)

        Dim iTotalAccuracy = iMainAccuracy + iSubAccuracy + iRangeAccuracy + iAmmoAccuracy + _
        iHeadAccuracy + iNeckAccuracy + iEar1Accuracy + iEar2Accuracy + iBodyAccuracy + _
        iHandsAccuracy + iRing1Accuracy + iRing2Accuracy + iBackAccuracy + iWaistAccuracy + _
        iLegsAccuracy + iFeetAccuracy
        ' Caps the sum at 999; there is no lower bound, so negative slot values can make the total
        ' negative.
        If iTotalAccuracy > 999 Then
            iTotalAccuracy = 999
        End If
        txtAccuracyEquipment.Text = iTotalAccuracy.ToString

        CalculateAccuracy()
    End Sub

    Private Sub AccuracyEquipment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtAccuracyMain.KeyPress, txtAccuracySub.KeyPress, txtAccuracyRange.KeyPress, txtAccuracyAmmo.KeyPress, _
    txtAccuracyHead.KeyPress, txtAccuracyNeck.KeyPress, txtAccuracyEar1.KeyPress, txtAccuracyEar2.KeyPress, txtAccuracyBody.KeyPress, _
    txtAccuracyHands.KeyPress, txtAccuracyRing1.KeyPress, txtAccuracyRing2.KeyPress, txtAccuracyBack.KeyPress, txtAccuracyWaist.KeyPress, _
    txtAccuracyLegs.KeyPress, txtAccuracyFeet.KeyPress
        ' Slot boxes also accept a minus sign, but since any non-empty text blocks it, a minus is
        ' accepted only as the first character of an empty box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            If e.KeyChar = "-" Then
                If CType(sender, TextBox).Text.StartsWith("-") Or CType(sender, TextBox).Text.Contains("-") Or CType(sender, TextBox).Text <> "" Then
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub AccuracyEquipment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtAccuracyMain.TextChanged, txtAccuracySub.TextChanged, txtAccuracyRange.TextChanged, txtAccuracyAmmo.TextChanged, _
    txtAccuracyHead.TextChanged, txtAccuracyNeck.TextChanged, txtAccuracyEar1.TextChanged, txtAccuracyEar2.TextChanged, txtAccuracyBody.TextChanged, _
    txtAccuracyHands.TextChanged, txtAccuracyRing1.TextChanged, txtAccuracyRing2.TextChanged, txtAccuracyBack.TextChanged, txtAccuracyWaist.TextChanged, _
    txtAccuracyLegs.TextChanged, txtAccuracyFeet.TextChanged

        ' Any slot edit redoes the whole sum rather than adjusting it by the difference.
        CalculateEquipmentAccuracy()
    End Sub

    Private Sub chkStatisticsAccuracyTwoHanded_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatisticsAccuracyTwoHanded.CheckedChanged
        CalculateAccuracy()
    End Sub

    Private Sub radAccuracyAccuracyType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAccuracyAccuracyTypeMelee.CheckedChanged, radAccuracyAccuracyTypeRanged.CheckedChanged
        ' UpdateFood must run first so that the food list matches the new mode before
        ' CalculateAccuracy reads its SelectedItem.
        UpdateFood()
        CalculateAccuracy()
    End Sub

#End Region
    ' ===== END OF ACCURACY =====
End Class
