' Event handlers for the delay inputs on the statistics form, each ending in a call to
' CalculateDelay so the result is recomputed whenever an input changes. The level handler is the
' only one with its own logic: it caps the level, then shows or hides txtDelayWeaponSub from the
' level and the two job combo indices before recalculating.
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    Private Sub txtDelayLevel_TextChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles txtDelayLevel.TextChanged

        ' Val reads the leading number and gives 0 for non-numeric text. Writing Text here raises
        ' TextChanged again, so the handler re-runs with 99. Only the upper bound is enforced.
        If Val(txtDelayLevel.Text) > 99 Then txtDelayLevel.Text = 99.ToString

        ' This chain only hides and the next chain only shows. Each chain applies at most its
        ' first matching branch, but both are evaluated, so the second can undo the first.
        ' Example: level 15, sub index 1 and main index 2. Here 15 < 20 hides the box; below, 15 >
        ' 19 fails, then 15 > 9 with main index 2 shows it again.
        If Val(txtDelayLevel.Text) < 20 And cmbDelaySubJob.SelectedIndex = 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        ElseIf Val(txtDelayLevel.Text) < 10 And cmbDelayMainJob.SelectedIndex = 2 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        ElseIf Val(txtDelayLevel.Text) < 20 And cmbDelayMainJob.SelectedIndex = 6 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        ElseIf Val(txtDelayLevel.Text) < 40 And cmbDelaySubJob.SelectedIndex = 5 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        ElseIf Val(txtDelayLevel.Text) < 80 And cmbDelayMainJob.SelectedIndex = 7 And cmbDelaySubJob.SelectedIndex <> 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        ElseIf Val(txtDelayLevel.Text) < 83 And cmbDelayMainJob.SelectedIndex = 8 And cmbDelaySubJob.SelectedIndex <> 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = False
        End If
        ' Each threshold mirrors the hide chain above (for example < 20 against > 19), so a
        ' whole-number level falls on exactly one side. Showing the box also clears it, so any
        ' text in it is wiped on each level change.
        If Val(txtDelayLevel.Text) > 19 And cmbDelaySubJob.SelectedIndex = 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        ElseIf Val(txtDelayLevel.Text) > 9 And cmbDelayMainJob.SelectedIndex = 2 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        ElseIf Val(txtDelayLevel.Text) > 19 And cmbDelayMainJob.SelectedIndex = 6 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        ElseIf Val(txtDelayLevel.Text) > 39 And cmbDelaySubJob.SelectedIndex = 5 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        ElseIf Val(txtDelayLevel.Text) > 79 And cmbDelayMainJob.SelectedIndex = 7 And cmbDelaySubJob.SelectedIndex <> 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        ElseIf Val(txtDelayLevel.Text) > 82 And cmbDelayMainJob.SelectedIndex = 8 And cmbDelaySubJob.SelectedIndex <> 1 Then
            txtDelayWeaponSub.Text = ""
            txtDelayWeaponSub.Visible = True
        End If


        ' Runs last, after the box's visibility and contents are settled.
        CalculateDelay()

    End Sub

    ''' <summary>
    ''' This handler and the ones below have no logic of their own; each only triggers a
    ''' recalculation.
    ''' </summary>
    Private Sub chkDelayDesperateBlows_CheckedChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles chkDelayDesperateBlows.CheckedChanged

        CalculateDelay()

    End Sub

    Private Sub cmbDelayDesperateBlowsMerits_SelectedIndexChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles cmbDelayDesperateBlowsMerits.SelectedIndexChanged

        CalculateDelay()

    End Sub

    Private Sub chkDelayHasteSamba_CheckedChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles chkDelayHasteSamba.CheckedChanged

        CalculateDelay()

    End Sub

    Private Sub cmbDelayHasteSambaMerits_SelectedIndexChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles cmbDelayHasteSambaMerits.SelectedIndexChanged

        CalculateDelay()

    End Sub

    Private Sub chkStatisticsDelaySnapshot_CheckedChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles chkStatisticsDelaySnapshot.CheckedChanged

        CalculateDelay()

    End Sub

    Private Sub cmbStatisticsDelaySnapshot_SelectedIndexChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles cmbStatisticsDelaySnapshotMerits.SelectedIndexChanged

        CalculateDelay()

    End Sub

    Private Sub trbStatisticsDelayMarchEnhancement_Scroll( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles trbStatisticsDelayMarchEnhancement.Scroll

        CalculateDelay()

    End Sub

End Class
