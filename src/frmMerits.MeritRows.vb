' Keeps the merit screen's two panels in step with PlayerMerits. The general panel has up to 19
' rows, and its content follows ffcExperience.MeritsCurrentCategory. The job panel has two row
' groups of 7 and 8 rows, and its content follows ffcExperience.MeritsCurrentJob. Every row is
' four controls (minus button, name label, value label, plus button), and the helpers that hand
' out rows keep that order, so index 1 is always the name and index 2 the value. Refreshes read
' each name and value from PlayerMerits by a category number and a zero-based row index, rewrite
' names only on request, and finish by showing the running cost total. A job switch hides every
' row, clears every job header, highlights one header and shows that job's rows, then refreshes
' with names.
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

#Region "General Merits Methods"

    ''' <summary>
    ''' The general merit categories, by their Merits category codes (ffcGeneral's mCategory
    ''' constants).
    ''' </summary>
    Friend Enum GeneralMeritsCategories
        ''' <summary>
        ''' Each member takes the value of the matching constant, so a member cast to Integer can be
        ''' compared with ffcExperience.MeritsCurrentCategory, the value RefreshGeneralMerits
        ''' switches on using the same constants.
        ''' </summary>
        HPMP = mCategoryHPMP
        Attributes = mCategoryAttributes
        CombatSkills = mCategoryCombatSkills
        MagicSkills = mCategoryMagicSkills
        Others = mCategoryOthers
        WeaponSkills = mCategoryWeaponSkills
    End Enum

    ''' <summary>
    ''' Shows the merit points that every merit set so far costs, as a plain number.
    ''' </summary>
    Private Sub UpdateMeritsTotal()
        ' Both RefreshGeneralMerits and RefreshJobMerits end by calling this, so the label is
        ' updated after every refresh, even one whose Select Case matched no case.
        lblMeritsCurrent.Text = PlayerMerits.ReturnTotalMeritsCost().ToString()
    End Sub

    ''' <summary>
    ''' The 19 general rows, each as its minus button, name label, value label and plus button.
    ''' </summary>
    Private Function GeneralMeritsRows() As Control()()
        ' A new set of arrays is built on each call, so callers may slice or enumerate it freely.
        ' The inner order is the same as in JobMeritsRows, so code that uses index 1 for the name
        ' and index 2 for the value works on either panel. Entry i holds the controls of row i+1,
        ' the row RefreshGeneralMerits fills from merit index i.
        Return {New Control() {rbtMeritsGeneralMinus1, lblMeritsGeneral1, lblMeritsGeneralValue1, rbtMeritsGeneralPlus1}, _
                New Control() {rbtMeritsGeneralMinus2, lblMeritsGeneral2, lblMeritsGeneralValue2, rbtMeritsGeneralPlus2}, _
                New Control() {rbtMeritsGeneralMinus3, lblMeritsGeneral3, lblMeritsGeneralValue3, rbtMeritsGeneralPlus3}, _
                New Control() {rbtMeritsGeneralMinus4, lblMeritsGeneral4, lblMeritsGeneralValue4, rbtMeritsGeneralPlus4}, _
                New Control() {rbtMeritsGeneralMinus5, lblMeritsGeneral5, lblMeritsGeneralValue5, rbtMeritsGeneralPlus5}, _
                New Control() {rbtMeritsGeneralMinus6, lblMeritsGeneral6, lblMeritsGeneralValue6, rbtMeritsGeneralPlus6}, _
                New Control() {rbtMeritsGeneralMinus7, lblMeritsGeneral7, lblMeritsGeneralValue7, rbtMeritsGeneralPlus7}, _
                New Control() {rbtMeritsGeneralMinus8, lblMeritsGeneral8, lblMeritsGeneralValue8, rbtMeritsGeneralPlus8}, _
                New Control() {rbtMeritsGeneralMinus9, lblMeritsGeneral9, lblMeritsGeneralValue9, rbtMeritsGeneralPlus9}, _
                New Control() {rbtMeritsGeneralMinus10, lblMeritsGeneral10, lblMeritsGeneralValue10, rbtMeritsGeneralPlus10}, _
                New Control() {rbtMeritsGeneralMinus11, lblMeritsGeneral11, lblMeritsGeneralValue11, rbtMeritsGeneralPlus11}, _
                New Control() {rbtMeritsGeneralMinus12, lblMeritsGeneral12, lblMeritsGeneralValue12, rbtMeritsGeneralPlus12}, _
                New Control() {rbtMeritsGeneralMinus13, lblMeritsGeneral13, lblMeritsGeneralValue13, rbtMeritsGeneralPlus13}, _
                New Control() {rbtMeritsGeneralMinus14, lblMeritsGeneral14, lblMeritsGeneralValue14, rbtMeritsGeneralPlus14}, _
                New Control() {rbtMeritsGeneralMinus15, lblMeritsGeneral15, lblMeritsGeneralValue15, rbtMeritsGeneralPlus15}, _
                New Control() {rbtMeritsGeneralMinus16, lblMeritsGeneral16, lblMeritsGeneralValue16, rbtMeritsGeneralPlus16}, _
                New Control() {rbtMeritsGeneralMinus17, lblMeritsGeneral17, lblMeritsGeneralValue17, rbtMeritsGeneralPlus17}, _
                New Control() {rbtMeritsGeneralMinus18, lblMeritsGeneral18, lblMeritsGeneralValue18, rbtMeritsGeneralPlus18}, _
                New Control() {rbtMeritsGeneralMinus19, lblMeritsGeneral19, lblMeritsGeneralValue19, rbtMeritsGeneralPlus19}}
    End Function

    ''' <summary>
    ''' Rewrites the general panel for the category held in ffcExperience.MeritsCurrentCategory, so
    ''' that property must be set before the call. Each case reads merit i of a fixed PlayerMerits
    ''' category number into row i+1. Values are always written; names are written only when
    ''' refreshNames is True, so a caller that only changed a value can skip the name lookups. Rows
    ''' past the category's count are not touched and keep their old text, and no Visible property
    ''' is changed here. A category that matches no case writes no rows, but the total is still
    ''' refreshed.
    ''' </summary>
    Friend Sub RefreshGeneralMerits(Optional refreshNames As Boolean = False)
        ' Layout is suspended across as many as 38 text changes (19 names and 19 values), so the
        ' table panel lays itself out once when layout resumes instead of after each label.
        tlpMeritsGeneralMerits.SuspendLayout()
        Select Case ffcExperience.MeritsCurrentCategory
            ' HPMP uses PlayerMerits category 1 and three rows. For example, row 2 gets
            ' ReturnMerits(1, 1), the second merit, because the merit index is zero-based.
            Case mCategoryHPMP
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(1, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(1, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(1, 2)
                End If
                ' Values are written on every call, whatever refreshNames is.
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(1, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(1, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(1, 2)
            ' Attributes use category 2 and seven rows, indices 0 to 6.
            Case mCategoryAttributes
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(2, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(2, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(2, 2)
                    lblMeritsGeneral4.Text = PlayerMerits.ReturnMeritsName(2, 3)
                    lblMeritsGeneral5.Text = PlayerMerits.ReturnMeritsName(2, 4)
                    lblMeritsGeneral6.Text = PlayerMerits.ReturnMeritsName(2, 5)
                    lblMeritsGeneral7.Text = PlayerMerits.ReturnMeritsName(2, 6)
                End If
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(2, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(2, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(2, 2)
                lblMeritsGeneralValue4.Text = PlayerMerits.ReturnMerits(2, 3)
                lblMeritsGeneralValue5.Text = PlayerMerits.ReturnMerits(2, 4)
                lblMeritsGeneralValue6.Text = PlayerMerits.ReturnMerits(2, 5)
                lblMeritsGeneralValue7.Text = PlayerMerits.ReturnMerits(2, 6)
            ' Combat skills use category 3 and all 19 rows; this is the only case that fills the
            ' whole panel.
            Case mCategoryCombatSkills
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(3, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(3, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(3, 2)
                    lblMeritsGeneral4.Text = PlayerMerits.ReturnMeritsName(3, 3)
                    lblMeritsGeneral5.Text = PlayerMerits.ReturnMeritsName(3, 4)
                    lblMeritsGeneral6.Text = PlayerMerits.ReturnMeritsName(3, 5)
                    lblMeritsGeneral7.Text = PlayerMerits.ReturnMeritsName(3, 6)
                    lblMeritsGeneral8.Text = PlayerMerits.ReturnMeritsName(3, 7)
                    lblMeritsGeneral9.Text = PlayerMerits.ReturnMeritsName(3, 8)
                    lblMeritsGeneral10.Text = PlayerMerits.ReturnMeritsName(3, 9)
                    lblMeritsGeneral11.Text = PlayerMerits.ReturnMeritsName(3, 10)
                    lblMeritsGeneral12.Text = PlayerMerits.ReturnMeritsName(3, 11)
                    lblMeritsGeneral13.Text = PlayerMerits.ReturnMeritsName(3, 12)
                    lblMeritsGeneral14.Text = PlayerMerits.ReturnMeritsName(3, 13)
                    lblMeritsGeneral15.Text = PlayerMerits.ReturnMeritsName(3, 14)
                    lblMeritsGeneral16.Text = PlayerMerits.ReturnMeritsName(3, 15)
                    lblMeritsGeneral17.Text = PlayerMerits.ReturnMeritsName(3, 16)
                    lblMeritsGeneral18.Text = PlayerMerits.ReturnMeritsName(3, 17)
                    lblMeritsGeneral19.Text = PlayerMerits.ReturnMeritsName(3, 18)
                End If
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(3, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(3, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(3, 2)
                lblMeritsGeneralValue4.Text = PlayerMerits.ReturnMerits(3, 3)
                lblMeritsGeneralValue5.Text = PlayerMerits.ReturnMerits(3, 4)
                lblMeritsGeneralValue6.Text = PlayerMerits.ReturnMerits(3, 5)
                lblMeritsGeneralValue7.Text = PlayerMerits.ReturnMerits(3, 6)
                lblMeritsGeneralValue8.Text = PlayerMerits.ReturnMerits(3, 7)
                lblMeritsGeneralValue9.Text = PlayerMerits.ReturnMerits(3, 8)
                lblMeritsGeneralValue10.Text = PlayerMerits.ReturnMerits(3, 9)
                lblMeritsGeneralValue11.Text = PlayerMerits.ReturnMerits(3, 10)
                lblMeritsGeneralValue12.Text = PlayerMerits.ReturnMerits(3, 11)
                lblMeritsGeneralValue13.Text = PlayerMerits.ReturnMerits(3, 12)
                lblMeritsGeneralValue14.Text = PlayerMerits.ReturnMerits(3, 13)
                lblMeritsGeneralValue15.Text = PlayerMerits.ReturnMerits(3, 14)
                lblMeritsGeneralValue16.Text = PlayerMerits.ReturnMerits(3, 15)
                lblMeritsGeneralValue17.Text = PlayerMerits.ReturnMerits(3, 16)
                lblMeritsGeneralValue18.Text = PlayerMerits.ReturnMerits(3, 17)
                lblMeritsGeneralValue19.Text = PlayerMerits.ReturnMerits(3, 18)
            ' Magic skills use category 4 and 14 rows, indices 0 to 13.
            Case mCategoryMagicSkills
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(4, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(4, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(4, 2)
                    lblMeritsGeneral4.Text = PlayerMerits.ReturnMeritsName(4, 3)
                    lblMeritsGeneral5.Text = PlayerMerits.ReturnMeritsName(4, 4)
                    lblMeritsGeneral6.Text = PlayerMerits.ReturnMeritsName(4, 5)
                    lblMeritsGeneral7.Text = PlayerMerits.ReturnMeritsName(4, 6)
                    lblMeritsGeneral8.Text = PlayerMerits.ReturnMeritsName(4, 7)
                    lblMeritsGeneral9.Text = PlayerMerits.ReturnMeritsName(4, 8)
                    lblMeritsGeneral10.Text = PlayerMerits.ReturnMeritsName(4, 9)
                    lblMeritsGeneral11.Text = PlayerMerits.ReturnMeritsName(4, 10)
                    lblMeritsGeneral12.Text = PlayerMerits.ReturnMeritsName(4, 11)
                    lblMeritsGeneral13.Text = PlayerMerits.ReturnMeritsName(4, 12)
                    lblMeritsGeneral14.Text = PlayerMerits.ReturnMeritsName(4, 13)
                End If
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(4, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(4, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(4, 2)
                lblMeritsGeneralValue4.Text = PlayerMerits.ReturnMerits(4, 3)
                lblMeritsGeneralValue5.Text = PlayerMerits.ReturnMerits(4, 4)
                lblMeritsGeneralValue6.Text = PlayerMerits.ReturnMerits(4, 5)
                lblMeritsGeneralValue7.Text = PlayerMerits.ReturnMerits(4, 6)
                lblMeritsGeneralValue8.Text = PlayerMerits.ReturnMerits(4, 7)
                lblMeritsGeneralValue9.Text = PlayerMerits.ReturnMerits(4, 8)
                lblMeritsGeneralValue10.Text = PlayerMerits.ReturnMerits(4, 9)
                lblMeritsGeneralValue11.Text = PlayerMerits.ReturnMerits(4, 10)
                lblMeritsGeneralValue12.Text = PlayerMerits.ReturnMerits(4, 11)
                lblMeritsGeneralValue13.Text = PlayerMerits.ReturnMerits(4, 12)
                lblMeritsGeneralValue14.Text = PlayerMerits.ReturnMerits(4, 13)
            ' Others use category 5 and five rows.
            Case mCategoryOthers
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(5, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(5, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(5, 2)
                    lblMeritsGeneral4.Text = PlayerMerits.ReturnMeritsName(5, 3)
                    lblMeritsGeneral5.Text = PlayerMerits.ReturnMeritsName(5, 4)
                End If
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(5, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(5, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(5, 2)
                lblMeritsGeneralValue4.Text = PlayerMerits.ReturnMerits(5, 3)
                lblMeritsGeneralValue5.Text = PlayerMerits.ReturnMerits(5, 4)
            ' Weapon skills use PlayerMerits category 8 and 14 rows. The category numbers in this
            ' method are 1 to 5 and 8, fixed in each case rather than taken from the Select Case
            ' value, so a new case needs its own number checked against PlayerMerits.
            Case mCategoryWeaponSkills
                If refreshNames Then
                    lblMeritsGeneral1.Text = PlayerMerits.ReturnMeritsName(8, 0)
                    lblMeritsGeneral2.Text = PlayerMerits.ReturnMeritsName(8, 1)
                    lblMeritsGeneral3.Text = PlayerMerits.ReturnMeritsName(8, 2)
                    lblMeritsGeneral4.Text = PlayerMerits.ReturnMeritsName(8, 3)
                    lblMeritsGeneral5.Text = PlayerMerits.ReturnMeritsName(8, 4)
                    lblMeritsGeneral6.Text = PlayerMerits.ReturnMeritsName(8, 5)
                    lblMeritsGeneral7.Text = PlayerMerits.ReturnMeritsName(8, 6)
                    lblMeritsGeneral8.Text = PlayerMerits.ReturnMeritsName(8, 7)
                    lblMeritsGeneral9.Text = PlayerMerits.ReturnMeritsName(8, 8)
                    lblMeritsGeneral10.Text = PlayerMerits.ReturnMeritsName(8, 9)
                    lblMeritsGeneral11.Text = PlayerMerits.ReturnMeritsName(8, 10)
                    lblMeritsGeneral12.Text = PlayerMerits.ReturnMeritsName(8, 11)
                    lblMeritsGeneral13.Text = PlayerMerits.ReturnMeritsName(8, 12)
                    lblMeritsGeneral14.Text = PlayerMerits.ReturnMeritsName(8, 13)
                End If
                lblMeritsGeneralValue1.Text = PlayerMerits.ReturnMerits(8, 0)
                lblMeritsGeneralValue2.Text = PlayerMerits.ReturnMerits(8, 1)
                lblMeritsGeneralValue3.Text = PlayerMerits.ReturnMerits(8, 2)
                lblMeritsGeneralValue4.Text = PlayerMerits.ReturnMerits(8, 3)
                lblMeritsGeneralValue5.Text = PlayerMerits.ReturnMerits(8, 4)
                lblMeritsGeneralValue6.Text = PlayerMerits.ReturnMerits(8, 5)
                lblMeritsGeneralValue7.Text = PlayerMerits.ReturnMerits(8, 6)
                lblMeritsGeneralValue8.Text = PlayerMerits.ReturnMerits(8, 7)
                lblMeritsGeneralValue9.Text = PlayerMerits.ReturnMerits(8, 8)
                lblMeritsGeneralValue10.Text = PlayerMerits.ReturnMerits(8, 9)
                lblMeritsGeneralValue11.Text = PlayerMerits.ReturnMerits(8, 10)
                lblMeritsGeneralValue12.Text = PlayerMerits.ReturnMerits(8, 11)
                lblMeritsGeneralValue13.Text = PlayerMerits.ReturnMerits(8, 12)
                lblMeritsGeneralValue14.Text = PlayerMerits.ReturnMerits(8, 13)
        End Select
        UpdateMeritsTotal()
        ' ResumeLayout with no argument performs the pending layout, so the rows settle once,
        ' after all their texts are set.
        tlpMeritsGeneralMerits.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Puts all six general category headers back to SystemColors.Control, the same default
    ''' ResetJobSpecificMeritsColors uses for the job headers, so a single header can then be marked
    ''' with ButtonHighlight as SwitchJobMerits does for jobs.
    ''' </summary>
    Private Sub ResetGeneralMeritsColors()
        lblMeritsGeneralMeritsHPMP.BackColor = SystemColors.Control
        lblMeritsGeneralMeritsAttributes.BackColor = SystemColors.Control
        lblMeritsGeneralMeritsCombatSkills.BackColor = SystemColors.Control
        lblMeritsGeneralMeritsMagicSkills.BackColor = SystemColors.Control
        lblMeritsGeneralMeritsOthers.BackColor = SystemColors.Control
        lblMeritsGeneralMeritsWeaponSkills.BackColor = SystemColors.Control
    End Sub
#End Region

#Region "JobSpecific Changes"

    ''' <summary>
    ''' Moves the job panel to job categorySelected (0 = WAR to 21 = RUN, the order of JobHeaders)
    ''' and refreshes it with names. The steps run in a set order. First the job number is stored,
    ''' because RefreshJobMerits reads it back from ffcExperience.MeritsCurrentJob. Next every row
    ''' is hidden and every header cleared, so nothing from the previous job stays on show. Only
    ''' then is the new header highlighted and its rows made visible. A number outside 0 to 21 is
    ''' still stored, but it leaves all rows hidden, highlights no header, and the final refresh
    ''' writes no rows.
    ''' </summary>
    Friend Sub SwitchJobMerits(categorySelected As Integer)
        'get and set the new category
        ffcExperience.MeritsSwitching = True
        ' This must be set before RefreshJobMerits(True) below, which picks the job's categories
        ' and row counts from this property, not from categorySelected.
        ffcExperience.MeritsCurrentJob = categorySelected

        'hide all of the exist labels
        HideJobMerits()

        'reset all of the colors
        ResetJobSpecificMeritsColors()

        'next set the new labels to show
        Select Case categorySelected
            ' Each case passes its row counts for group 1 and group 2. For example, WAR shows five
            ' of the seven group-1 rows (11 to 15) and four of the eight group-2 rows (21 to 24),
            ' leaving rows 16, 17 and 25 to 28 hidden.
            Case 0
                lblMeritsJobSpecificMeritsWAR.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 1
                lblMeritsJobSpecificMeritsMNK.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 2
                lblMeritsJobSpecificMeritsWHM.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 3
                lblMeritsJobSpecificMeritsBLM.BackColor = SystemColors.ButtonHighlight
                ' BLM shows all of group 1 (rows 11 to 17) and rows 21 to 26 of group 2.
                ShowJobMerits(7, 6)
            Case 4
                lblMeritsJobSpecificMeritsRDM.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(7, 6)
            Case 5
                lblMeritsJobSpecificMeritsTHF.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 6
                lblMeritsJobSpecificMeritsPLD.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 7
                lblMeritsJobSpecificMeritsDRK.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 8
                lblMeritsJobSpecificMeritsBST.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 9
                lblMeritsJobSpecificMeritsBRD.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 10
                lblMeritsJobSpecificMeritsRNG.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 11
                lblMeritsJobSpecificMeritsSAM.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 12
                lblMeritsJobSpecificMeritsNIN.BackColor = SystemColors.ButtonHighlight
                ' NIN passes 7 and 8, the full group sizes, so every job row is shown. A larger
                ' number would show no more, because ShowJobMerits takes at most the rows that
                ' exist.
                ShowJobMerits(7, 8)
            Case 13
                lblMeritsJobSpecificMeritsDRG.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 14
                lblMeritsJobSpecificMeritsSMN.BackColor = SystemColors.ButtonHighlight
                ' SMN shows five rows in group 1 and six in group 2 (rows 21 to 26).
                ShowJobMerits(5, 6)
            Case 15
                lblMeritsJobSpecificMeritsBLU.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 16
                lblMeritsJobSpecificMeritsCOR.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 17
                lblMeritsJobSpecificMeritsPUP.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 18
                lblMeritsJobSpecificMeritsDNC.BackColor = SystemColors.ButtonHighlight
                ' DNC shows four rows in each group, so row 15 stays hidden, unlike for the jobs
                ' that pass 5.
                ShowJobMerits(4, 4)
            Case 19
                lblMeritsJobSpecificMeritsSCH.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(4, 6)
            Case 20
                lblMeritsJobSpecificMeritsGEO.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
            Case 21
                lblMeritsJobSpecificMeritsRUN.BackColor = SystemColors.ButtonHighlight
                ShowJobMerits(5, 4)
        End Select
        ' The name labels still carry the previous job's names at this point, so names are
        ' rewritten along with values.
        RefreshJobMerits(True)
        ' This is cleared only after the refresh, so the flag reads True through every step of the
        ' switch, including the writes of names and values.
        ffcExperience.MeritsSwitching = False
    End Sub

    ''' <summary>
    ''' Writes the current job's values, and its names when refreshNames is True, into its rows,
    ''' then updates the total. Each case passes the job's two PlayerMerits category constants and
    ''' its row counts. For example, RDM (4) fills group 1 rows 11 to 17 from mCategoryRDMGroup1
    ''' indices 0 to 6, and group 2 rows 21 to 26 from mCategoryRDMGroup2 indices 0 to 5. An unknown
    ''' job writes no rows, but the total is still updated.
    ''' </summary>
    Friend Sub RefreshJobMerits(Optional refreshNames As Boolean = False)
        ' The job comes from ffcExperience.MeritsCurrentJob rather than a parameter, so a caller
        ' must set it first, as SwitchJobMerits does.
        Select Case ffcExperience.MeritsCurrentJob
            Case 0
                ' The last two numbers per job must stay in step with the ShowJobMerits call for
                ' that job in SwitchJobMerits.
                UpdateJobDisplay(mCategoryWARGroup1, mCategoryWARGroup2, 5, 4, refreshNames)
            Case 1
                UpdateJobDisplay(mCategoryMNKGroup1, mCategoryMNKGroup2, 5, 4, refreshNames)
            Case 2
                UpdateJobDisplay(mCategoryWHMGroup1, mCategoryWHMGroup2, 5, 4, refreshNames)
            Case 3
                UpdateJobDisplay(mCategoryBLMGroup1, mCategoryBLMGroup2, 7, 6, refreshNames)
            Case 4
                UpdateJobDisplay(mCategoryRDMGroup1, mCategoryRDMGroup2, 7, 6, refreshNames)
            Case 5
                UpdateJobDisplay(mCategoryTHFGroup1, mCategoryTHFGroup2, 5, 4, refreshNames)
            Case 6
                UpdateJobDisplay(mCategoryPLDGroup1, mCategoryPLDGroup2, 5, 4, refreshNames)
            Case 7
                UpdateJobDisplay(mCategoryDRKGroup1, mCategoryDRKGroup2, 5, 4, refreshNames)
            Case 8
                UpdateJobDisplay(mCategoryBSTGroup1, mCategoryBSTGroup2, 5, 4, refreshNames)
            Case 9
                UpdateJobDisplay(mCategoryBRDGroup1, mCategoryBRDGroup2, 5, 4, refreshNames)
            Case 10
                UpdateJobDisplay(mCategoryRNGGroup1, mCategoryRNGGroup2, 5, 4, refreshNames)
            Case 11
                UpdateJobDisplay(mCategorySAMGroup1, mCategorySAMGroup2, 5, 4, refreshNames)
            Case 12
                ' NIN's 7 and 8 equal the group sizes. A count above 7 or 8 here would index past
                ' the row array in UpdateJobGroupDisplay.
                UpdateJobDisplay(mCategoryNINGroup1, mCategoryNINGroup2, 7, 8, refreshNames)
            Case 13
                UpdateJobDisplay(mCategoryDRGGroup1, mCategoryDRGGroup2, 5, 4, refreshNames)
            Case 14
                UpdateJobDisplay(mCategorySMNGroup1, mCategorySMNGroup2, 5, 6, refreshNames)
            Case 15
                UpdateJobDisplay(mCategoryBLUGroup1, mCategoryBLUGroup2, 5, 4, refreshNames)
            Case 16
                UpdateJobDisplay(mCategoryCORGroup1, mCategoryCORGroup2, 5, 4, refreshNames)
            Case 17
                UpdateJobDisplay(mCategoryPUPGroup1, mCategoryPUPGroup2, 5, 4, refreshNames)
            Case 18
                ' DNC and SCH are the only jobs with four group-1 rows.
                UpdateJobDisplay(mCategoryDNCGroup1, mCategoryDNCGroup2, 4, 4, refreshNames)
            Case 19
                UpdateJobDisplay(mCategorySCHGroup1, mCategorySCHGroup2, 4, 6, refreshNames)
            Case 20
                UpdateJobDisplay(mCategoryGEOGroup1, mCategoryGEOGroup2, 5, 4, refreshNames)
            Case 21
                UpdateJobDisplay(mCategoryRUNGroup1, mCategoryRUNGroup2, 5, 4, refreshNames)
        End Select
        UpdateMeritsTotal()
    End Sub

    ''' <summary>
    ''' Hides all four controls of every job row, the seven rows of group 1 and the eight of group
    ''' 2, 60 controls in all, so ShowJobMerits only has to turn on the rows the new job uses. The
    ''' controls covered here match JobMeritsRows(1) and JobMeritsRows(2) exactly, so a row added to
    ''' one must be added to the other.
    ''' </summary>
    Private Sub HideJobMerits()
        lblMeritsJobSpecific11.Visible = False
        lblMeritsJobSpecific12.Visible = False
        lblMeritsJobSpecific13.Visible = False
        lblMeritsJobSpecific14.Visible = False
        lblMeritsJobSpecific15.Visible = False
        lblMeritsJobSpecific16.Visible = False
        lblMeritsJobSpecific17.Visible = False
        lblMeritsJobSpecificValue11.Visible = False
        lblMeritsJobSpecificValue12.Visible = False
        lblMeritsJobSpecificValue13.Visible = False
        lblMeritsJobSpecificValue14.Visible = False
        lblMeritsJobSpecificValue15.Visible = False
        lblMeritsJobSpecificValue16.Visible = False
        lblMeritsJobSpecificValue17.Visible = False
        rbtMeritsJobSpecificMinus11.Visible = False
        rbtMeritsJobSpecificMinus12.Visible = False
        rbtMeritsJobSpecificMinus13.Visible = False
        rbtMeritsJobSpecificMinus14.Visible = False
        rbtMeritsJobSpecificMinus15.Visible = False
        rbtMeritsJobSpecificMinus16.Visible = False
        rbtMeritsJobSpecificMinus17.Visible = False
        rbtMeritsJobSpecificPlus11.Visible = False
        rbtMeritsJobSpecificPlus12.Visible = False
        rbtMeritsJobSpecificPlus13.Visible = False
        rbtMeritsJobSpecificPlus14.Visible = False
        rbtMeritsJobSpecificPlus15.Visible = False
        rbtMeritsJobSpecificPlus16.Visible = False
        rbtMeritsJobSpecificPlus17.Visible = False


        ' Group 2 runs from row 21 to row 28, one row more than group 1.
        lblMeritsJobSpecific21.Visible = False
        lblMeritsJobSpecific22.Visible = False
        lblMeritsJobSpecific23.Visible = False
        lblMeritsJobSpecific24.Visible = False
        lblMeritsJobSpecific25.Visible = False
        lblMeritsJobSpecific26.Visible = False
        lblMeritsJobSpecific27.Visible = False
        lblMeritsJobSpecific28.Visible = False
        lblMeritsJobSpecificValue21.Visible = False
        lblMeritsJobSpecificValue22.Visible = False
        lblMeritsJobSpecificValue23.Visible = False
        lblMeritsJobSpecificValue24.Visible = False
        lblMeritsJobSpecificValue25.Visible = False
        lblMeritsJobSpecificValue26.Visible = False
        lblMeritsJobSpecificValue27.Visible = False
        lblMeritsJobSpecificValue28.Visible = False
        rbtMeritsJobSpecificMinus21.Visible = False
        rbtMeritsJobSpecificMinus22.Visible = False
        rbtMeritsJobSpecificMinus23.Visible = False
        rbtMeritsJobSpecificMinus24.Visible = False
        rbtMeritsJobSpecificMinus25.Visible = False
        rbtMeritsJobSpecificMinus26.Visible = False
        rbtMeritsJobSpecificMinus27.Visible = False
        rbtMeritsJobSpecificMinus28.Visible = False
        rbtMeritsJobSpecificPlus21.Visible = False
        rbtMeritsJobSpecificPlus22.Visible = False
        rbtMeritsJobSpecificPlus23.Visible = False
        rbtMeritsJobSpecificPlus24.Visible = False
        rbtMeritsJobSpecificPlus25.Visible = False
        rbtMeritsJobSpecificPlus26.Visible = False
        rbtMeritsJobSpecificPlus27.Visible = False
        rbtMeritsJobSpecificPlus28.Visible = False
    End Sub

    ''' <summary>
    ''' The mirror of HideJobMerits: shows the first group1Count rows of the first group and the
    ''' first group2Count rows of the second.
    ''' </summary>
    Private Sub ShowJobMerits(ByVal group1Count As Integer, ByVal group2Count As Integer)
        ' Take stops at the array length, so a count above 7 or 8 shows the whole group, and a
        ' zero or negative count shows none of it. Concat lets one loop cover both groups.
        For Each row As Control() In JobMeritsRows(1).Take(group1Count).Concat(JobMeritsRows(2).Take(group2Count))
            For Each rowControl As Control In row
                rowControl.Visible = True
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the values, and with refreshNames the names, of the first group1Count merits of
    ''' group1Category into the group 1 rows and the first group2Count of group2Category into the
    ''' group 2 rows, as RefreshGeneralMerits does for the general rows.
    ''' </summary>
    Private Sub UpdateJobDisplay(ByVal group1Category As Integer, ByVal group2Category As Integer, _
                                 ByVal group1Count As Integer, ByVal group2Count As Integer, _
                                 ByVal refreshNames As Boolean)
        ' Each group is filled on its own from its own PlayerMerits category, but both groups use
        ' the same refreshNames choice.
        UpdateJobGroupDisplay(JobMeritsRows(1), group1Category, group1Count, refreshNames)
        UpdateJobGroupDisplay(JobMeritsRows(2), group2Category, group2Count, refreshNames)
    End Sub

    ''' <summary>
    ''' Fills rows 0 to count-1 of one group, using i both as the row index and as the merit index
    ''' within category, so row i always shows merit i. A count of 0 writes nothing. A count above
    ''' the number of rows (7 or 8) throws IndexOutOfRangeException after filling the rows that
    ''' exist, whereas ShowJobMerits just stops at the last row.
    ''' </summary>
    Private Sub UpdateJobGroupDisplay(ByVal rows As Control()(), ByVal category As Integer, _
                                      ByVal count As Integer, ByVal refreshNames As Boolean)
        For i As Integer = 0 To count - 1
            ' Index 1 is the name label and index 2 the value label, following the row layout
            ' built in JobMeritsRows.
            If refreshNames Then rows(i)(1).Text = PlayerMerits.ReturnMeritsName(category, i)
            rows(i)(2).Text = PlayerMerits.ReturnMerits(category, i).ToString()
        Next
    End Sub

    ''' <summary>
    ''' The rows of job group 1 (rows 11 to 17) or 2 (rows 21 to 28), each as its minus button,
    ''' name label, value label and plus button.
    ''' </summary>
    Private Function JobMeritsRows(ByVal jobGroup As Integer) As Control()()
        ' Only 1 selects group 1; any other value, not just 2, returns group 2's eight rows.
        If jobGroup = 1 Then
            ' A new set of arrays is built on each call, so the result can be sliced with Take
            ' without affecting later calls.
            Return {New Control() {rbtMeritsJobSpecificMinus11, lblMeritsJobSpecific11, lblMeritsJobSpecificValue11, rbtMeritsJobSpecificPlus11}, _
                    New Control() {rbtMeritsJobSpecificMinus12, lblMeritsJobSpecific12, lblMeritsJobSpecificValue12, rbtMeritsJobSpecificPlus12}, _
                    New Control() {rbtMeritsJobSpecificMinus13, lblMeritsJobSpecific13, lblMeritsJobSpecificValue13, rbtMeritsJobSpecificPlus13}, _
                    New Control() {rbtMeritsJobSpecificMinus14, lblMeritsJobSpecific14, lblMeritsJobSpecificValue14, rbtMeritsJobSpecificPlus14}, _
                    New Control() {rbtMeritsJobSpecificMinus15, lblMeritsJobSpecific15, lblMeritsJobSpecificValue15, rbtMeritsJobSpecificPlus15}, _
                    New Control() {rbtMeritsJobSpecificMinus16, lblMeritsJobSpecific16, lblMeritsJobSpecificValue16, rbtMeritsJobSpecificPlus16}, _
                    New Control() {rbtMeritsJobSpecificMinus17, lblMeritsJobSpecific17, lblMeritsJobSpecificValue17, rbtMeritsJobSpecificPlus17}}
        End If
        Return {New Control() {rbtMeritsJobSpecificMinus21, lblMeritsJobSpecific21, lblMeritsJobSpecificValue21, rbtMeritsJobSpecificPlus21}, _
                New Control() {rbtMeritsJobSpecificMinus22, lblMeritsJobSpecific22, lblMeritsJobSpecificValue22, rbtMeritsJobSpecificPlus22}, _
                New Control() {rbtMeritsJobSpecificMinus23, lblMeritsJobSpecific23, lblMeritsJobSpecificValue23, rbtMeritsJobSpecificPlus23}, _
                New Control() {rbtMeritsJobSpecificMinus24, lblMeritsJobSpecific24, lblMeritsJobSpecificValue24, rbtMeritsJobSpecificPlus24}, _
                New Control() {rbtMeritsJobSpecificMinus25, lblMeritsJobSpecific25, lblMeritsJobSpecificValue25, rbtMeritsJobSpecificPlus25}, _
                New Control() {rbtMeritsJobSpecificMinus26, lblMeritsJobSpecific26, lblMeritsJobSpecificValue26, rbtMeritsJobSpecificPlus26}, _
                New Control() {rbtMeritsJobSpecificMinus27, lblMeritsJobSpecific27, lblMeritsJobSpecificValue27, rbtMeritsJobSpecificPlus27}, _
                New Control() {rbtMeritsJobSpecificMinus28, lblMeritsJobSpecific28, lblMeritsJobSpecificValue28, rbtMeritsJobSpecificPlus28}}
    End Function

    ''' <summary>
    ''' The 22 job headers in the order of ffcGeneral's job constants (FFCWAR = 0 to FFCRUN = 21).
    ''' </summary>
    Private Function JobHeaders() As Label()
        ' Position n is the header that SwitchJobMerits highlights for case n, so
        ' JobHeaders()(categorySelected) is the same label that method's Select Case picks.
        Return {lblMeritsJobSpecificMeritsWAR, lblMeritsJobSpecificMeritsMNK, lblMeritsJobSpecificMeritsWHM, _
                lblMeritsJobSpecificMeritsBLM, lblMeritsJobSpecificMeritsRDM, lblMeritsJobSpecificMeritsTHF, _
                lblMeritsJobSpecificMeritsPLD, lblMeritsJobSpecificMeritsDRK, lblMeritsJobSpecificMeritsBST, _
                lblMeritsJobSpecificMeritsBRD, lblMeritsJobSpecificMeritsRNG, lblMeritsJobSpecificMeritsSAM, _
                lblMeritsJobSpecificMeritsNIN, lblMeritsJobSpecificMeritsDRG, lblMeritsJobSpecificMeritsSMN, _
                lblMeritsJobSpecificMeritsBLU, lblMeritsJobSpecificMeritsCOR, lblMeritsJobSpecificMeritsPUP, _
                lblMeritsJobSpecificMeritsDNC, lblMeritsJobSpecificMeritsSCH, lblMeritsJobSpecificMeritsGEO, _
                lblMeritsJobSpecificMeritsRUN}
    End Function

    ''' <summary>
    ''' Returns all 22 job headers to SystemColors.Control. SwitchJobMerits calls this before
    ''' highlighting one header, so after a switch to a job from 0 to 21 exactly one job header
    ''' shows ButtonHighlight.
    ''' </summary>
    Private Sub ResetJobSpecificMeritsColors()


        lblMeritsJobSpecificMeritsWAR.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsMNK.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsWHM.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsBLM.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsRDM.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsTHF.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsPLD.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsDRK.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsBST.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsBRD.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsRNG.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsSAM.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsNIN.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsDRG.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsSMN.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsBLU.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsCOR.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsPUP.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsDNC.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsSCH.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsGEO.BackColor = SystemColors.Control
        lblMeritsJobSpecificMeritsRUN.BackColor = SystemColors.Control

    End Sub



#End Region

End Class
