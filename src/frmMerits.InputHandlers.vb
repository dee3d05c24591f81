' Turns clicks and hovers on the merits screen into changes in PlayerMerits and redraws of the
' affected pane. Each plus or minus button becomes a row index, either through a fixed If chain on
' the sender or by searching a row table with RowOf. IncrementMerits or DecrementMerits then gets
' a category code from MeritsCategory, updates PlayerMerits, and calls RefreshMerits to redraw
' only the general pane or only the job pane. MeritsCurrentCategory and MeritsCurrentJob are form
' state that every click reads, so a button acts on whatever general category or job is on screen
' when it is pressed. The header labels call SwitchGeneralMerits and SwitchJobMerits, the hover
' handlers only recolor labels, and the two Set buttons copy the number in lblMeritsCurrent into
' frmExperiencePoints.
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the seven plus buttons of the first job group. The If chain maps Plus11 through
    ''' Plus17 to row indices 0 through 6 and always passes group 1. This handler does not use RowOf
    ''' the way the group 1 minus handler does, so the button-to-row mapping lives only in these
    ''' branches. A new row needs both a Handles entry and a branch here.
    ''' </summary>
    Private Sub rbtMeritsJobSpecificPlus1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsJobSpecificPlus11.Click, _
        rbtMeritsJobSpecificPlus12.Click, _
        rbtMeritsJobSpecificPlus13.Click, _
        rbtMeritsJobSpecificPlus14.Click, _
        rbtMeritsJobSpecificPlus15.Click, _
        rbtMeritsJobSpecificPlus16.Click, _
        rbtMeritsJobSpecificPlus17.Click
        ' Is compares references, and the sender is the designer control itself, so each test
        ' picks exactly one branch. A sender that matches no branch changes nothing and redraws
        ' nothing.
        If sender Is rbtMeritsJobSpecificPlus11 Then
            ' Passes row 0, jobSpecific True and group 1. MeritsCategory works out the category
            ' from the job currently shown, so after another job header is pressed, this same
            ' button raises the first merit of that job's group 1.
            IncrementMerits(0, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus12 Then
            IncrementMerits(1, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus13 Then
            ' The digit after the group digit, minus one, is the row index: Plus13 is row 2.
            IncrementMerits(2, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus14 Then
            IncrementMerits(3, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus15 Then
            IncrementMerits(4, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus16 Then
            IncrementMerits(5, True, 1)
        ElseIf sender Is rbtMeritsJobSpecificPlus17 Then
            ' Index 6 is the last row of group 1, which has seven buttons where group 2 has eight.
            IncrementMerits(6, True, 1)
        End If
    End Sub

    ''' <summary>
    ''' Handles the eight minus buttons of the second job group, rows 0 through 7. Every branch
    ''' passes group 2, which MeritsCategory turns into mCategoryWARGroup2 plus the shown job.
    ''' </summary>
    Private Sub rbtMeritsJobSpecificMinus2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsJobSpecificMinus21.Click, _
        rbtMeritsJobSpecificMinus22.Click, _
        rbtMeritsJobSpecificMinus23.Click, _
        rbtMeritsJobSpecificMinus24.Click, _
        rbtMeritsJobSpecificMinus25.Click, _
        rbtMeritsJobSpecificMinus26.Click, _
        rbtMeritsJobSpecificMinus27.Click, _
        rbtMeritsJobSpecificMinus28.Click
        ' Uses the same dispatch pattern as the plus handlers, with the same numbering: Minus21 is
        ' row 0 and Minus28 is row 7.
        If sender Is rbtMeritsJobSpecificMinus21 Then
            ' Example: with the shown job at index 4, this lowers item 0 of category
            ' mCategoryWARGroup2 + 4, then redraws the job pane only.
            DecrementMerits(0, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus22 Then
            DecrementMerits(1, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus23 Then
            DecrementMerits(2, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus24 Then
            DecrementMerits(3, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus25 Then
            DecrementMerits(4, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus26 Then
            DecrementMerits(5, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus27 Then
            DecrementMerits(6, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificMinus28 Then
            ' Row 7 exists only in group 2. Group 1 ends at row 6, so the two groups' chains are
            ' not interchangeable.
            DecrementMerits(7, True, 2)
        End If
    End Sub

    ''' <summary>
    ''' Handles the same eight rows as the group 2 minus handler, but raises the merit instead of
    ''' lowering it. Each row's plus and minus branches pass the same index, so both buttons act on
    ''' one merit.
    ''' </summary>
    Private Sub rbtMeritsJobSpecificPlus2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            rbtMeritsJobSpecificPlus21.Click, _
            rbtMeritsJobSpecificPlus22.Click, _
            rbtMeritsJobSpecificPlus23.Click, _
            rbtMeritsJobSpecificPlus24.Click, _
            rbtMeritsJobSpecificPlus25.Click, _
            rbtMeritsJobSpecificPlus26.Click, _
            rbtMeritsJobSpecificPlus27.Click, _
            rbtMeritsJobSpecificPlus28.Click
        ' The sender is matched by reference, exactly as in the group 1 plus handler.
        If sender Is rbtMeritsJobSpecificPlus21 Then
            ' Example: with the shown job at index 2, Plus21 raises item 0 of category
            ' mCategoryWARGroup2 + 2.
            IncrementMerits(0, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus22 Then
            IncrementMerits(1, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus23 Then
            IncrementMerits(2, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus24 Then
            IncrementMerits(3, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus25 Then
            IncrementMerits(4, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus26 Then
            IncrementMerits(5, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus27 Then
            IncrementMerits(6, True, 2)
        ElseIf sender Is rbtMeritsJobSpecificPlus28 Then
            ' Plus28 maps to row 7, the eighth and last row of group 2.
            IncrementMerits(7, True, 2)
        End If
    End Sub

    ''' <summary>
    ''' Lowers a row in the first job-specific group, the mirror of the plus handler above.
    ''' </summary>
    Private Sub rbtMeritsJobSpecificMinus1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsJobSpecificMinus11.Click, _
        rbtMeritsJobSpecificMinus12.Click, _
        rbtMeritsJobSpecificMinus13.Click, _
        rbtMeritsJobSpecificMinus14.Click, _
        rbtMeritsJobSpecificMinus15.Click, _
        rbtMeritsJobSpecificMinus16.Click, _
        rbtMeritsJobSpecificMinus17.Click
        ' RowOf searches the group 1 row table for the sender and returns the index of the row
        ' that holds it, so the row order in JobMeritsRows(1) decides which merit each button
        ' lowers. If no row holds the sender, FindIndex gives -1, and that value is passed on
        ' unchanged.
        DecrementMerits(RowOf(JobMeritsRows(1), sender), True, 1)
    End Sub

    ''' <summary>
    ''' Raises a row of the general category shown: Plus1 sends row index 0.
    ''' </summary>
    Private Sub rbtMeritsGeneralPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsGeneralPlus1.Click, rbtMeritsGeneralPlus2.Click, rbtMeritsGeneralPlus3.Click, _
        rbtMeritsGeneralPlus4.Click, rbtMeritsGeneralPlus5.Click, rbtMeritsGeneralPlus6.Click, _
        rbtMeritsGeneralPlus7.Click, rbtMeritsGeneralPlus8.Click, rbtMeritsGeneralPlus9.Click, _
        rbtMeritsGeneralPlus10.Click, rbtMeritsGeneralPlus11.Click, rbtMeritsGeneralPlus12.Click, _
        rbtMeritsGeneralPlus13.Click, rbtMeritsGeneralPlus14.Click, rbtMeritsGeneralPlus15.Click, _
        rbtMeritsGeneralPlus16.Click, rbtMeritsGeneralPlus17.Click, rbtMeritsGeneralPlus18.Click, _
        rbtMeritsGeneralPlus19.Click
        ' Finds the row by searching GeneralMeritsRows(). jobGroup 0 has no effect because
        ' jobSpecific is False, and the category comes from MeritsCurrentCategory. Example: a
        ' button found in the fifth row gives index 4, the fifth merit of whichever general
        ' category is on screen.
        IncrementMerits(RowOf(GeneralMeritsRows(), sender), False, 0)
    End Sub

    ''' <summary>
    ''' Lowers a row of the general category shown: Minus1 sends row index 0.
    ''' </summary>
    Private Sub rbtMeritsGeneralMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsGeneralMinus1.Click, rbtMeritsGeneralMinus2.Click, rbtMeritsGeneralMinus3.Click, _
        rbtMeritsGeneralMinus4.Click, rbtMeritsGeneralMinus5.Click, rbtMeritsGeneralMinus6.Click, _
        rbtMeritsGeneralMinus7.Click, rbtMeritsGeneralMinus8.Click, rbtMeritsGeneralMinus9.Click, _
        rbtMeritsGeneralMinus10.Click, rbtMeritsGeneralMinus11.Click, rbtMeritsGeneralMinus12.Click, _
        rbtMeritsGeneralMinus13.Click, rbtMeritsGeneralMinus14.Click, rbtMeritsGeneralMinus15.Click, _
        rbtMeritsGeneralMinus16.Click, rbtMeritsGeneralMinus17.Click, rbtMeritsGeneralMinus18.Click, _
        rbtMeritsGeneralMinus19.Click
        ' Uses the same lookup as the plus handler. A row's plus and minus buttons therefore
        ' resolve to the same index as long as both sit in the same row array.
        DecrementMerits(RowOf(GeneralMeritsRows(), sender), False, 0)
    End Sub

    ''' <summary>
    ''' The index of the row that holds rowControl.
    ''' </summary>
    Private Function RowOf(ByVal rows As Control()(), ByVal rowControl As Object) As Integer
        ' FindIndex checks the rows in order and returns the first row whose controls include
        ' rowControl, or -1 if none does. Contains uses default equality, which for controls is
        ' reference identity. Example: if rows(1) held Minus2 and Plus2, either button would
        ' return 1. A control placed in two rows returns the earlier one.
        Return Array.FindIndex(rows, Function(row) row.Contains(rowControl))
    End Function

    ''' <summary>
    ''' Raises merit meritItem of the general category shown or, with jobSpecific, of the shown
    ''' job's group jobGroup (1 or 2), within the caps that Merits enforces, and shows the result.
    ''' </summary>
    Private Sub IncrementMerits(ByVal meritItem As Integer, ByVal jobSpecific As Boolean, ByVal jobGroup As Integer)
        ' The model is updated first so that the refresh on the next line reads the new value. Any
        ' cap is applied inside IncreaseMerits, and the refresh runs whether or not the value
        ' changed.
        PlayerMerits.IncreaseMerits(MeritsCategory(jobSpecific, jobGroup), meritItem)
        ' Only the pane that holds the changed row is redrawn, and jobSpecific alone decides which
        ' one.
        RefreshMerits(jobSpecific)
    End Sub

    ''' <summary>
    ''' Lowers a merit as IncrementMerits raises it, never below 0.
    ''' </summary>
    Private Sub DecrementMerits(ByVal meritItem As Integer, ByVal jobSpecific As Boolean, ByVal jobGroup As Integer)
        ' Computes the category code the same way as IncrementMerits, so a row's plus and minus
        ' buttons always target the same merit, and the change again comes before the redraw.
        PlayerMerits.DecreaseMerits(MeritsCategory(jobSpecific, jobGroup), meritItem)
        RefreshMerits(jobSpecific)
    End Sub

    ''' <summary>
    ''' The Merits category code of the general category shown, or of the shown job's group
    ''' (20 + job for group 1, 50 + job for group 2).
    ''' </summary>
    Private Function MeritsCategory(ByVal jobSpecific As Boolean, ByVal jobGroup As Integer) As Integer
        ' A general click ignores jobGroup and uses the category last selected through the header
        ' labels.
        If Not jobSpecific Then Return MeritsCurrentCategory
        ' Only jobGroup = 1 selects the first group. The code is the base constant plus the job
        ' index: job index 3 gives mCategoryWARGroup1 + 3, and job index 0 gives the base itself.
        If jobGroup = 1 Then Return mCategoryWARGroup1 + MeritsCurrentJob
        ' Any jobGroup other than 1 ends up here, including values other than 2. Example: job
        ' index 3 gives mCategoryWARGroup2 + 3.
        Return mCategoryWARGroup2 + MeritsCurrentJob
    End Function

    ''' <summary>
    ''' This is the single redraw switch shared by IncrementMerits and DecrementMerits. Moving a
    ''' refresh elsewhere means changing it here for both.
    ''' </summary>
    Private Sub RefreshMerits(ByVal jobSpecific As Boolean)
        If jobSpecific Then
            ' Redraws the job rows of the current job. This call passes no argument, unlike
            ' ClearMerits, which passes False.
            RefreshJobMerits()
        Else
            ' Redraws the general rows of the current category.
            RefreshGeneralMerits()
        End If
    End Sub

    ''' <summary>
    ''' Switches the general rows to the category whose header was pressed.
    ''' </summary>
    Private Sub lblMeritsGeneralMerits_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
        lblMeritsGeneralMeritsHPMP.MouseDown, _
        lblMeritsGeneralMeritsAttributes.MouseDown, _
        lblMeritsGeneralMeritsCombatSkills.MouseDown, _
        lblMeritsGeneralMeritsMagicSkills.MouseDown, _
        lblMeritsGeneralMeritsOthers.MouseDown, _
        lblMeritsGeneralMeritsWeaponSkills.MouseDown
        ' Dispatches on sender identity to the matching GeneralMeritsCategories value. MouseDown
        ' fires for any mouse button and before release, so a right press also switches the
        ' category.
        If sender Is lblMeritsGeneralMeritsHPMP Then
            SwitchGeneralMerits(GeneralMeritsCategories.HPMP)
        ElseIf sender Is lblMeritsGeneralMeritsAttributes Then
            SwitchGeneralMerits(GeneralMeritsCategories.Attributes)
        ElseIf sender Is lblMeritsGeneralMeritsCombatSkills Then
            ' The enum value passed, not the label's position on the form, decides which category
            ' the rows show.
            SwitchGeneralMerits(GeneralMeritsCategories.CombatSkills)
        ElseIf sender Is lblMeritsGeneralMeritsMagicSkills Then
            SwitchGeneralMerits(GeneralMeritsCategories.MagicSkills)
        ElseIf sender Is lblMeritsGeneralMeritsOthers Then
            SwitchGeneralMerits(GeneralMeritsCategories.Others)
        ElseIf sender Is lblMeritsGeneralMeritsWeaponSkills Then
            ' A sender that matches no branch leaves the shown category as it was.
            SwitchGeneralMerits(GeneralMeritsCategories.WeaponSkills)
        End If
    End Sub

    ''' <summary>
    ''' Switches the job rows to the job whose header was pressed; the index is the header's place
    ''' in JobHeaders, that is ffcGeneral's job constant.
    ''' </summary>
    Private Sub lblMeritsJobSpecificMerits_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
        lblMeritsJobSpecificMeritsWAR.MouseDown, lblMeritsJobSpecificMeritsMNK.MouseDown, _
        lblMeritsJobSpecificMeritsWHM.MouseDown, lblMeritsJobSpecificMeritsBLM.MouseDown, _
        lblMeritsJobSpecificMeritsRDM.MouseDown, lblMeritsJobSpecificMeritsTHF.MouseDown, _
        lblMeritsJobSpecificMeritsPLD.MouseDown, lblMeritsJobSpecificMeritsDRK.MouseDown, _
        lblMeritsJobSpecificMeritsBST.MouseDown, lblMeritsJobSpecificMeritsBRD.MouseDown, _
        lblMeritsJobSpecificMeritsRNG.MouseDown, lblMeritsJobSpecificMeritsSAM.MouseDown, _
        lblMeritsJobSpecificMeritsNIN.MouseDown, lblMeritsJobSpecificMeritsDRG.MouseDown, _
        lblMeritsJobSpecificMeritsSMN.MouseDown, lblMeritsJobSpecificMeritsBLU.MouseDown, _
        lblMeritsJobSpecificMeritsCOR.MouseDown, lblMeritsJobSpecificMeritsPUP.MouseDown, _
        lblMeritsJobSpecificMeritsDNC.MouseDown, lblMeritsJobSpecificMeritsSCH.MouseDown, _
        lblMeritsJobSpecificMeritsGEO.MouseDown, lblMeritsJobSpecificMeritsRUN.MouseDown
        ' IndexOf returns the sender's position in the array from JobHeaders(), or -1 if the
        ' sender is not in it, and SwitchJobMerits receives that value as is. The order of
        ' JobHeaders(), not the order of this Handles list, decides which job each label selects.
        SwitchJobMerits(Array.IndexOf(JobHeaders(), sender))
    End Sub

    ''' <summary>
    ''' Friend, so other code in the assembly can reset all merits at once. Both panes are redrawn
    ''' because the clear is not limited to the category or job currently shown.
    ''' </summary>
    Friend Sub ClearMerits()
        ' The model is cleared before either redraw. Done the other way round, the panes would
        ' draw the old values.
        PlayerMerits.ClearMerits()
        ' Calls the refresh with False, a different argument list from the call in RefreshMerits.
        RefreshGeneralMerits(False)
        ' The job pane is redrawn as well, so neither pane keeps stale values after a clear,
        ' whichever one is visible.
        RefreshJobMerits(False)
    End Sub

    ''' <summary>
    ''' Hover highlight for every general category header and job header: entering a header lightens
    ''' it to ControlLight.
    ''' </summary>
    Private Sub lblMeritsCategorySelection_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        lblMeritsJobSpecificMeritsWAR.MouseEnter, _
        lblMeritsJobSpecificMeritsMNK.MouseEnter, _
        lblMeritsJobSpecificMeritsWHM.MouseEnter, _
        lblMeritsJobSpecificMeritsBLM.MouseEnter, _
        lblMeritsJobSpecificMeritsRDM.MouseEnter, _
        lblMeritsJobSpecificMeritsTHF.MouseEnter, _
        lblMeritsJobSpecificMeritsPLD.MouseEnter, _
        lblMeritsJobSpecificMeritsDRK.MouseEnter, _
        lblMeritsJobSpecificMeritsBST.MouseEnter, _
        lblMeritsJobSpecificMeritsBRD.MouseEnter, _
        lblMeritsJobSpecificMeritsSCH.MouseEnter, _
        lblMeritsJobSpecificMeritsRNG.MouseEnter, _
        lblMeritsJobSpecificMeritsDNC.MouseEnter, _
        lblMeritsJobSpecificMeritsSAM.MouseEnter, _
        lblMeritsJobSpecificMeritsNIN.MouseEnter, _
        lblMeritsJobSpecificMeritsDRG.MouseEnter, _
        lblMeritsJobSpecificMeritsSMN.MouseEnter, _
        lblMeritsJobSpecificMeritsBLU.MouseEnter, _
        lblMeritsJobSpecificMeritsCOR.MouseEnter, _
        lblMeritsJobSpecificMeritsPUP.MouseEnter, _
        lblMeritsGeneralMeritsHPMP.MouseEnter, _
        lblMeritsGeneralMeritsAttributes.MouseEnter, _
        lblMeritsGeneralMeritsCombatSkills.MouseEnter, _
        lblMeritsGeneralMeritsMagicSkills.MouseEnter, _
        lblMeritsGeneralMeritsOthers.MouseEnter, _
        lblMeritsGeneralMeritsWeaponSkills.MouseEnter, _
        lblMeritsJobSpecificMeritsGEO.MouseEnter, _
        lblMeritsJobSpecificMeritsRUN.MouseEnter
        ' A header whose back color is already ButtonHighlight is left as it is, so hovering never
        ' replaces that color. Every other header gets ControlLight.
        If DirectCast(sender, Label).BackColor = SystemColors.ButtonHighlight Then Exit Sub
        ' DirectCast requires every handled sender to be a Label, which holds for each entry in
        ' the Handles list.
        DirectCast(sender, Label).BackColor = SystemColors.ControlLight
    End Sub

    ''' <summary>
    ''' Undoes the enter handler for the same set of headers.
    ''' </summary>
    Private Sub lblMeritsCategorySelection_MouseLeave(sender As Object, e As System.EventArgs) Handles _
        lblMeritsJobSpecificMeritsWAR.MouseLeave, _
        lblMeritsJobSpecificMeritsMNK.MouseLeave, _
        lblMeritsJobSpecificMeritsWHM.MouseLeave, _
        lblMeritsJobSpecificMeritsBLM.MouseLeave, _
        lblMeritsJobSpecificMeritsRDM.MouseLeave, _
        lblMeritsJobSpecificMeritsTHF.MouseLeave, _
        lblMeritsJobSpecificMeritsPLD.MouseLeave, _
        lblMeritsJobSpecificMeritsDRK.MouseLeave, _
        lblMeritsJobSpecificMeritsBST.MouseLeave, _
        lblMeritsJobSpecificMeritsBRD.MouseLeave, _
        lblMeritsJobSpecificMeritsSCH.MouseLeave, _
        lblMeritsJobSpecificMeritsRNG.MouseLeave, _
        lblMeritsJobSpecificMeritsDNC.MouseLeave, _
        lblMeritsJobSpecificMeritsSAM.MouseLeave, _
        lblMeritsJobSpecificMeritsNIN.MouseLeave, _
        lblMeritsJobSpecificMeritsDRG.MouseLeave, _
        lblMeritsJobSpecificMeritsSMN.MouseLeave, _
        lblMeritsJobSpecificMeritsBLU.MouseLeave, _
        lblMeritsJobSpecificMeritsCOR.MouseLeave, _
        lblMeritsJobSpecificMeritsPUP.MouseLeave, _
        lblMeritsGeneralMeritsHPMP.MouseLeave, _
        lblMeritsGeneralMeritsAttributes.MouseLeave, _
        lblMeritsGeneralMeritsCombatSkills.MouseLeave, _
        lblMeritsGeneralMeritsMagicSkills.MouseLeave, _
        lblMeritsGeneralMeritsOthers.MouseLeave, _
        lblMeritsGeneralMeritsWeaponSkills.MouseLeave, _
        lblMeritsJobSpecificMeritsGEO.MouseLeave, _
        lblMeritsJobSpecificMeritsRUN.MouseLeave
        ' Uses the same guard as on enter, so a ButtonHighlight header keeps its color after the
        ' pointer leaves.
        If DirectCast(sender, Label).BackColor = SystemColors.ButtonHighlight Then Exit Sub
        ' Writes Control unconditionally instead of restoring the earlier color, so any header not
        ' in ButtonHighlight ends at Control after a hover.
        DirectCast(sender, Label).BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Row hover: both the plus and the minus button of a row light that row's name label and value
    ''' label, showing which merit the button will change. General rows run from 1 to 19, and job
    ''' rows from 11 to 17 and 21 to 28.
    ''' </summary>
    Private Sub rbtMerits_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsGeneralMinus1.MouseEnter, _
        rbtMeritsGeneralMinus2.MouseEnter, _
        rbtMeritsGeneralMinus3.MouseEnter, _
        rbtMeritsGeneralMinus4.MouseEnter, _
        rbtMeritsGeneralMinus5.MouseEnter, _
        rbtMeritsGeneralMinus6.MouseEnter, _
        rbtMeritsGeneralMinus7.MouseEnter, _
        rbtMeritsGeneralMinus8.MouseEnter, _
        rbtMeritsGeneralMinus9.MouseEnter, _
        rbtMeritsGeneralMinus10.MouseEnter, _
        rbtMeritsGeneralMinus11.MouseEnter, _
        rbtMeritsGeneralMinus12.MouseEnter, _
        rbtMeritsGeneralMinus13.MouseEnter, _
        rbtMeritsGeneralMinus14.MouseEnter, _
        rbtMeritsGeneralMinus15.MouseEnter, _
        rbtMeritsGeneralMinus16.MouseEnter, _
        rbtMeritsGeneralMinus17.MouseEnter, _
        rbtMeritsGeneralMinus18.MouseEnter, _
        rbtMeritsGeneralMinus19.MouseEnter, _
        rbtMeritsGeneralPlus1.MouseEnter, _
        rbtMeritsGeneralPlus2.MouseEnter, _
        rbtMeritsGeneralPlus3.MouseEnter, _
        rbtMeritsGeneralPlus4.MouseEnter, _
        rbtMeritsGeneralPlus5.MouseEnter, _
        rbtMeritsGeneralPlus6.MouseEnter, _
        rbtMeritsGeneralPlus7.MouseEnter, _
        rbtMeritsGeneralPlus8.MouseEnter, _
        rbtMeritsGeneralPlus9.MouseEnter, _
        rbtMeritsGeneralPlus10.MouseEnter, _
        rbtMeritsGeneralPlus11.MouseEnter, _
        rbtMeritsGeneralPlus12.MouseEnter, _
        rbtMeritsGeneralPlus13.MouseEnter, _
        rbtMeritsGeneralPlus14.MouseEnter, _
        rbtMeritsGeneralPlus15.MouseEnter, _
        rbtMeritsGeneralPlus16.MouseEnter, _
        rbtMeritsGeneralPlus17.MouseEnter, _
        rbtMeritsGeneralPlus18.MouseEnter, _
        rbtMeritsGeneralPlus19.MouseEnter, _
        rbtMeritsJobSpecificMinus11.MouseEnter, _
        rbtMeritsJobSpecificMinus12.MouseEnter, _
        rbtMeritsJobSpecificMinus13.MouseEnter, _
        rbtMeritsJobSpecificMinus14.MouseEnter, _
        rbtMeritsJobSpecificMinus15.MouseEnter, _
        rbtMeritsJobSpecificMinus16.MouseEnter, _
        rbtMeritsJobSpecificMinus17.MouseEnter, _
        rbtMeritsJobSpecificPlus11.MouseEnter, _
        rbtMeritsJobSpecificPlus12.MouseEnter, _
        rbtMeritsJobSpecificPlus13.MouseEnter, _
        rbtMeritsJobSpecificPlus14.MouseEnter, _
        rbtMeritsJobSpecificPlus15.MouseEnter, _
        rbtMeritsJobSpecificPlus16.MouseEnter, _
        rbtMeritsJobSpecificPlus17.MouseEnter, _
        rbtMeritsJobSpecificMinus21.MouseEnter, _
        rbtMeritsJobSpecificMinus22.MouseEnter, _
        rbtMeritsJobSpecificMinus23.MouseEnter, _
        rbtMeritsJobSpecificMinus24.MouseEnter, _
        rbtMeritsJobSpecificMinus25.MouseEnter, _
        rbtMeritsJobSpecificMinus26.MouseEnter, _
        rbtMeritsJobSpecificMinus27.MouseEnter, _
        rbtMeritsJobSpecificMinus28.MouseEnter, _
        rbtMeritsJobSpecificPlus21.MouseEnter, _
        rbtMeritsJobSpecificPlus22.MouseEnter, _
        rbtMeritsJobSpecificPlus23.MouseEnter, _
        rbtMeritsJobSpecificPlus24.MouseEnter, _
        rbtMeritsJobSpecificPlus25.MouseEnter, _
        rbtMeritsJobSpecificPlus26.MouseEnter, _
        rbtMeritsJobSpecificPlus27.MouseEnter, _
        rbtMeritsJobSpecificPlus28.MouseEnter
        ' Or evaluates both Is tests, and either button of row 1 turns its two labels
        ' ControlLight. The chain checks general rows, then group 1, then group 2, and stops at
        ' the first match.
        If sender Is rbtMeritsGeneralMinus1 Or sender Is rbtMeritsGeneralPlus1 Then
            lblMeritsGeneral1.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue1.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus2 Or sender Is rbtMeritsGeneralPlus2 Then
            lblMeritsGeneral2.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue2.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus3 Or sender Is rbtMeritsGeneralPlus3 Then
            lblMeritsGeneral3.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue3.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus4 Or sender Is rbtMeritsGeneralPlus4 Then
            lblMeritsGeneral4.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue4.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus5 Or sender Is rbtMeritsGeneralPlus5 Then
            lblMeritsGeneral5.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue5.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus6 Or sender Is rbtMeritsGeneralPlus6 Then
            lblMeritsGeneral6.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue6.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus7 Or sender Is rbtMeritsGeneralPlus7 Then
            lblMeritsGeneral7.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue7.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus8 Or sender Is rbtMeritsGeneralPlus8 Then
            lblMeritsGeneral8.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue8.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus9 Or sender Is rbtMeritsGeneralPlus9 Then
            lblMeritsGeneral9.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue9.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus10 Or sender Is rbtMeritsGeneralPlus10 Then
            lblMeritsGeneral10.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue10.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus11 Or sender Is rbtMeritsGeneralPlus11 Then
            lblMeritsGeneral11.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue11.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus12 Or sender Is rbtMeritsGeneralPlus12 Then
            lblMeritsGeneral12.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue12.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus13 Or sender Is rbtMeritsGeneralPlus13 Then
            lblMeritsGeneral13.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue13.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus14 Or sender Is rbtMeritsGeneralPlus14 Then
            lblMeritsGeneral14.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue14.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus15 Or sender Is rbtMeritsGeneralPlus15 Then
            lblMeritsGeneral15.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue15.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus16 Or sender Is rbtMeritsGeneralPlus16 Then
            lblMeritsGeneral16.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue16.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus17 Or sender Is rbtMeritsGeneralPlus17 Then
            lblMeritsGeneral17.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue17.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus18 Or sender Is rbtMeritsGeneralPlus18 Then
            lblMeritsGeneral18.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue18.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsGeneralMinus19 Or sender Is rbtMeritsGeneralPlus19 Then
            lblMeritsGeneral19.BackColor = SystemColors.ControlLight
            lblMeritsGeneralValue19.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus11 Or sender Is rbtMeritsJobSpecificPlus11 Then
            ' Job labels carry the group digit and the row digit, so Plus11 and Minus11 light
            ' lblMeritsJobSpecific11 and lblMeritsJobSpecificValue11.
            lblMeritsJobSpecific11.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue11.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus12 Or sender Is rbtMeritsJobSpecificPlus12 Then
            lblMeritsJobSpecific12.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue12.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus13 Or sender Is rbtMeritsJobSpecificPlus13 Then
            lblMeritsJobSpecific13.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue13.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus14 Or sender Is rbtMeritsJobSpecificPlus14 Then
            lblMeritsJobSpecific14.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue14.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus15 Or sender Is rbtMeritsJobSpecificPlus15 Then
            lblMeritsJobSpecific15.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue15.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus16 Or sender Is rbtMeritsJobSpecificPlus16 Then
            lblMeritsJobSpecific16.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue16.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus17 Or sender Is rbtMeritsJobSpecificPlus17 Then
            lblMeritsJobSpecific17.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue17.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus21 Or sender Is rbtMeritsJobSpecificPlus21 Then
            ' Group 2 labels follow the same pattern with a leading 2, from 21 to 28.
            lblMeritsJobSpecific21.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue21.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus22 Or sender Is rbtMeritsJobSpecificPlus22 Then
            lblMeritsJobSpecific22.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue22.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus23 Or sender Is rbtMeritsJobSpecificPlus23 Then
            lblMeritsJobSpecific23.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue23.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus24 Or sender Is rbtMeritsJobSpecificPlus24 Then
            lblMeritsJobSpecific24.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue24.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus25 Or sender Is rbtMeritsJobSpecificPlus25 Then
            lblMeritsJobSpecific25.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue25.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus26 Or sender Is rbtMeritsJobSpecificPlus26 Then
            lblMeritsJobSpecific26.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue26.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus27 Or sender Is rbtMeritsJobSpecificPlus27 Then
            lblMeritsJobSpecific27.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue27.BackColor = SystemColors.ControlLight
        ElseIf sender Is rbtMeritsJobSpecificMinus28 Or sender Is rbtMeritsJobSpecificPlus28 Then
            lblMeritsJobSpecific28.BackColor = SystemColors.ControlLight
            lblMeritsJobSpecificValue28.BackColor = SystemColors.ControlLight
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of rbtMerits_MouseEnter for the same buttons. Each branch resets the same two
    ''' labels its enter branch lit, which keeps any row from staying lit.
    ''' </summary>
    Private Sub rbtMerits_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbtMeritsGeneralMinus1.MouseLeave, _
        rbtMeritsGeneralMinus2.MouseLeave, _
        rbtMeritsGeneralMinus3.MouseLeave, _
        rbtMeritsGeneralMinus4.MouseLeave, _
        rbtMeritsGeneralMinus5.MouseLeave, _
        rbtMeritsGeneralMinus6.MouseLeave, _
        rbtMeritsGeneralMinus7.MouseLeave, _
        rbtMeritsGeneralMinus8.MouseLeave, _
        rbtMeritsGeneralMinus9.MouseLeave, _
        rbtMeritsGeneralMinus10.MouseLeave, _
        rbtMeritsGeneralMinus11.MouseLeave, _
        rbtMeritsGeneralMinus12.MouseLeave, _
        rbtMeritsGeneralMinus13.MouseLeave, _
        rbtMeritsGeneralMinus14.MouseLeave, _
        rbtMeritsGeneralMinus15.MouseLeave, _
        rbtMeritsGeneralMinus16.MouseLeave, _
        rbtMeritsGeneralMinus17.MouseLeave, _
        rbtMeritsGeneralMinus18.MouseLeave, _
        rbtMeritsGeneralMinus19.MouseLeave, _
        rbtMeritsGeneralPlus1.MouseLeave, _
        rbtMeritsGeneralPlus2.MouseLeave, _
        rbtMeritsGeneralPlus3.MouseLeave, _
        rbtMeritsGeneralPlus4.MouseLeave, _
        rbtMeritsGeneralPlus5.MouseLeave, _
        rbtMeritsGeneralPlus6.MouseLeave, _
        rbtMeritsGeneralPlus7.MouseLeave, _
        rbtMeritsGeneralPlus8.MouseLeave, _
        rbtMeritsGeneralPlus9.MouseLeave, _
        rbtMeritsGeneralPlus10.MouseLeave, _
        rbtMeritsGeneralPlus11.MouseLeave, _
        rbtMeritsGeneralPlus12.MouseLeave, _
        rbtMeritsGeneralPlus13.MouseLeave, _
        rbtMeritsGeneralPlus14.MouseLeave, _
        rbtMeritsGeneralPlus15.MouseLeave, _
        rbtMeritsGeneralPlus16.MouseLeave, _
        rbtMeritsGeneralPlus17.MouseLeave, _
        rbtMeritsGeneralPlus18.MouseLeave, _
        rbtMeritsGeneralPlus19.MouseLeave, _
        rbtMeritsJobSpecificMinus11.MouseLeave, _
        rbtMeritsJobSpecificMinus12.MouseLeave, _
        rbtMeritsJobSpecificMinus13.MouseLeave, _
        rbtMeritsJobSpecificMinus14.MouseLeave, _
        rbtMeritsJobSpecificMinus15.MouseLeave, _
        rbtMeritsJobSpecificMinus16.MouseLeave, _
        rbtMeritsJobSpecificMinus17.MouseLeave, _
        rbtMeritsJobSpecificPlus11.MouseLeave, _
        rbtMeritsJobSpecificPlus12.MouseLeave, _
        rbtMeritsJobSpecificPlus13.MouseLeave, _
        rbtMeritsJobSpecificPlus14.MouseLeave, _
        rbtMeritsJobSpecificPlus15.MouseLeave, _
        rbtMeritsJobSpecificPlus16.MouseLeave, _
        rbtMeritsJobSpecificPlus17.MouseLeave, _
        rbtMeritsJobSpecificMinus21.MouseLeave, _
        rbtMeritsJobSpecificMinus22.MouseLeave, _
        rbtMeritsJobSpecificMinus23.MouseLeave, _
        rbtMeritsJobSpecificMinus24.MouseLeave, _
        rbtMeritsJobSpecificMinus25.MouseLeave, _
        rbtMeritsJobSpecificMinus26.MouseLeave, _
        rbtMeritsJobSpecificMinus27.MouseLeave, _
        rbtMeritsJobSpecificMinus28.MouseLeave, _
        rbtMeritsJobSpecificPlus21.MouseLeave, _
        rbtMeritsJobSpecificPlus22.MouseLeave, _
        rbtMeritsJobSpecificPlus23.MouseLeave, _
        rbtMeritsJobSpecificPlus24.MouseLeave, _
        rbtMeritsJobSpecificPlus25.MouseLeave, _
        rbtMeritsJobSpecificPlus26.MouseLeave, _
        rbtMeritsJobSpecificPlus27.MouseLeave, _
        rbtMeritsJobSpecificPlus28.MouseLeave
        ' Resets to Control with no ButtonHighlight guard, unlike the header labels, so row labels
        ' keep no highlight once the pointer leaves.
        If sender Is rbtMeritsGeneralMinus1 Or sender Is rbtMeritsGeneralPlus1 Then
            lblMeritsGeneral1.BackColor = SystemColors.Control
            lblMeritsGeneralValue1.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus2 Or sender Is rbtMeritsGeneralPlus2 Then
            lblMeritsGeneral2.BackColor = SystemColors.Control
            lblMeritsGeneralValue2.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus3 Or sender Is rbtMeritsGeneralPlus3 Then
            lblMeritsGeneral3.BackColor = SystemColors.Control
            lblMeritsGeneralValue3.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus4 Or sender Is rbtMeritsGeneralPlus4 Then
            lblMeritsGeneral4.BackColor = SystemColors.Control
            lblMeritsGeneralValue4.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus5 Or sender Is rbtMeritsGeneralPlus5 Then
            lblMeritsGeneral5.BackColor = SystemColors.Control
            lblMeritsGeneralValue5.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus6 Or sender Is rbtMeritsGeneralPlus6 Then
            lblMeritsGeneral6.BackColor = SystemColors.Control
            lblMeritsGeneralValue6.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus7 Or sender Is rbtMeritsGeneralPlus7 Then
            lblMeritsGeneral7.BackColor = SystemColors.Control
            lblMeritsGeneralValue7.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus8 Or sender Is rbtMeritsGeneralPlus8 Then
            lblMeritsGeneral8.BackColor = SystemColors.Control
            lblMeritsGeneralValue8.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus9 Or sender Is rbtMeritsGeneralPlus9 Then
            lblMeritsGeneral9.BackColor = SystemColors.Control
            lblMeritsGeneralValue9.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus10 Or sender Is rbtMeritsGeneralPlus10 Then
            lblMeritsGeneral10.BackColor = SystemColors.Control
            lblMeritsGeneralValue10.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus11 Or sender Is rbtMeritsGeneralPlus11 Then
            lblMeritsGeneral11.BackColor = SystemColors.Control
            lblMeritsGeneralValue11.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus12 Or sender Is rbtMeritsGeneralPlus12 Then
            lblMeritsGeneral12.BackColor = SystemColors.Control
            lblMeritsGeneralValue12.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus13 Or sender Is rbtMeritsGeneralPlus13 Then
            lblMeritsGeneral13.BackColor = SystemColors.Control
            lblMeritsGeneralValue13.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus14 Or sender Is rbtMeritsGeneralPlus14 Then
            lblMeritsGeneral14.BackColor = SystemColors.Control
            lblMeritsGeneralValue14.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus15 Or sender Is rbtMeritsGeneralPlus15 Then
            lblMeritsGeneral15.BackColor = SystemColors.Control
            lblMeritsGeneralValue15.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus16 Or sender Is rbtMeritsGeneralPlus16 Then
            lblMeritsGeneral16.BackColor = SystemColors.Control
            lblMeritsGeneralValue16.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus17 Or sender Is rbtMeritsGeneralPlus17 Then
            lblMeritsGeneral17.BackColor = SystemColors.Control
            lblMeritsGeneralValue17.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus18 Or sender Is rbtMeritsGeneralPlus18 Then
            lblMeritsGeneral18.BackColor = SystemColors.Control
            lblMeritsGeneralValue18.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsGeneralMinus19 Or sender Is rbtMeritsGeneralPlus19 Then
            lblMeritsGeneral19.BackColor = SystemColors.Control
            lblMeritsGeneralValue19.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus11 Or sender Is rbtMeritsJobSpecificPlus11 Then
            ' Group 1 rows reset the same labels that the enter handler lights for Plus11 and
            ' Minus11.
            lblMeritsJobSpecific11.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue11.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus12 Or sender Is rbtMeritsJobSpecificPlus12 Then
            lblMeritsJobSpecific12.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue12.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus13 Or sender Is rbtMeritsJobSpecificPlus13 Then
            lblMeritsJobSpecific13.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue13.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus14 Or sender Is rbtMeritsJobSpecificPlus14 Then
            lblMeritsJobSpecific14.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue14.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus15 Or sender Is rbtMeritsJobSpecificPlus15 Then
            lblMeritsJobSpecific15.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue15.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus16 Or sender Is rbtMeritsJobSpecificPlus16 Then
            lblMeritsJobSpecific16.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue16.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus17 Or sender Is rbtMeritsJobSpecificPlus17 Then
            lblMeritsJobSpecific17.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue17.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus21 Or sender Is rbtMeritsJobSpecificPlus21 Then
            lblMeritsJobSpecific21.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue21.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus22 Or sender Is rbtMeritsJobSpecificPlus22 Then
            lblMeritsJobSpecific22.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue22.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus23 Or sender Is rbtMeritsJobSpecificPlus23 Then
            lblMeritsJobSpecific23.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue23.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus24 Or sender Is rbtMeritsJobSpecificPlus24 Then
            lblMeritsJobSpecific24.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue24.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus25 Or sender Is rbtMeritsJobSpecificPlus25 Then
            lblMeritsJobSpecific25.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue25.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus26 Or sender Is rbtMeritsJobSpecificPlus26 Then
            lblMeritsJobSpecific26.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue26.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus27 Or sender Is rbtMeritsJobSpecificPlus27 Then
            lblMeritsJobSpecific27.BackColor = SystemColors.Control
            lblMeritsJobSpecificValue27.BackColor = SystemColors.Control
        ElseIf sender Is rbtMeritsJobSpecificMinus28 Or sender Is rbtMeritsJobSpecificPlus28 Then
            lblMeritsJobSpecific28.BackColor = SystemColors.Control
            ' Row 28 is the last branch. A button outside these rows leaves every label unchanged.
            lblMeritsJobSpecificValue28.BackColor = SystemColors.Control
        End If
    End Sub

    ''' <summary>
    ''' Copies the number shown in lblMeritsCurrent into the current-merits box on the default
    ''' instance of frmExperiencePoints.
    ''' </summary>
    Private Sub butMeritsSetCurrent_Click(sender As System.Object, e As System.EventArgs) Handles butMeritsSetCurrent.Click
        ' Val reads the leading numeric part of the text and gives 0 when the text does not start
        ' with a number. The Double is turned into a string on assignment, so text "7" becomes "7"
        ' in the box.
        frmExperiencePoints.txtExpMeritsCurrent.Text = Val(lblMeritsCurrent.Text)
    End Sub

    ''' <summary>
    ''' Sets the desired-merits number box on frmExperiencePoints from the same label used for the
    ''' current value.
    ''' </summary>
    Private Sub butMeritsSetDesired_Click(sender As System.Object, e As System.EventArgs) Handles butMeritsSetDesired.Click
        ' CDec converts Val's Double for NumericUpDown.Value. Setting Value outside the control's
        ' Minimum to Maximum range throws ArgumentOutOfRangeException, so the label's number has
        ' to fit that range.
        frmExperiencePoints.numExpMeritsDesired.Value = CDec(Val(lblMeritsCurrent.Text))
    End Sub

End Class
