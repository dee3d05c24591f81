' Keeps the skill-cap figures current as the skill-enhancement controls change. Changing
' enhancement selectors 3 through 7 first refreshes that slot's merit list, then recomputes the
' caps. Changing any of the seven merit combo boxes or gear text boxes only recomputes them. Every
' recomputation passes the current text of the three job combo boxes to DetermineSkillCaps.
' Keystrokes typed into the gear boxes are filtered so that only digits and backspace get through.
Option Explicit On

Imports System.Windows.Forms

Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each slot handler passes its own slot number to UpdateEnhancementMeritList, so a new
    ''' enhancement choice resets only that slot's merit list. The recomputation runs only after
    ''' that list has been rebuilt.
    ''' </summary>
    Private Sub cmbStatisticsSkillCapsSkillEnhancements3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements3.SelectedIndexChanged
        UpdateEnhancementMeritList(3)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    Private Sub cmbStatisticsSkillCapsSkillEnhancements4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements4.SelectedIndexChanged
        UpdateEnhancementMeritList(4)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    Private Sub cmbStatisticsSkillCapsSkillEnhancements5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements5.SelectedIndexChanged
        UpdateEnhancementMeritList(5)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    Private Sub cmbStatisticsSkillCapsSkillEnhancements6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements6.SelectedIndexChanged
        UpdateEnhancementMeritList(6)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    Private Sub cmbStatisticsSkillCapsSkillEnhancements7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbStatisticsSkillCapsSkillEnhancements7.SelectedIndexChanged
        UpdateEnhancementMeritList(7)
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' All seven merit combo boxes share this handler because a merit change needs no list refresh,
    ''' only a recomputation with the current three job selections.
    ''' </summary>
    Private Sub cmbStatisticsSkillCapsSkillEnhancementsMerits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbStatisticsSkillCapsSkillEnhancements1Merits.SelectedIndexChanged, cmbStatisticsSkillCapsSkillEnhancements2Merits.SelectedIndexChanged, cmbStatisticsSkillCapsSkillEnhancements3Merits.SelectedIndexChanged, _
        cmbStatisticsSkillCapsSkillEnhancements4Merits.SelectedIndexChanged, cmbStatisticsSkillCapsSkillEnhancements5Merits.SelectedIndexChanged, cmbStatisticsSkillCapsSkillEnhancements6Merits.SelectedIndexChanged, cmbStatisticsSkillCapsSkillEnhancements7Merits.SelectedIndexChanged
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

    ''' <summary>
    ''' The same filter serves all seven gear boxes, so typed characters in any of them are limited
    ''' to digits.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsSkillEnhancementsGear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtStatisticsSkillCapsSkillEnhancements1Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements2Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements3Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements4Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements5Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements6Gear.KeyPress, txtStatisticsSkillCapsSkillEnhancements7Gear.KeyPress
        ' IsNumeric on a single character accepts only "0" through "9", so "5" passes while "-",
        ' "." and letters are blocked. Backspace is let through so entries can still be deleted.
        ' Setting Handled stops the character from reaching the text box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This runs after every edit, including one that leaves the box empty. The caps are recomputed
    ''' with whatever text the gear box holds at that moment.
    ''' </summary>
    Private Sub txtStatisticsSkillCapsSkillEnhancementsGear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtStatisticsSkillCapsSkillEnhancements1Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements2Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements3Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements4Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements5Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements6Gear.TextChanged, txtStatisticsSkillCapsSkillEnhancements7Gear.TextChanged
        DetermineSkillCaps(cmbStatisticsSkillCapsJob.Text, cmbStatisticsSkillCapsJob2.Text, cmbStatisticsSkillCapsJob3.Text)
    End Sub

End Class
