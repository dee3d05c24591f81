' Shows one category of general merits at a time in the tlpMeritsGeneralMerits table by switching
' the visibility of a fixed bank of 19 row slots. Each row has four controls: a name label, a
' value label, a minus radio button and a plus radio button. SwitchGeneralMerits first records the
' category and hides all 76 controls. It then resets the category header colours, highlights the
' chosen header, shows rows 1 to N for that category, and calls RefreshGeneralMerits(True) to fill
' them. MeritsSwitching stays True for the whole switch, and table layout is suspended until every
' change is made.
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

    'MERITS TAB'
#Region "Form_Merits"
    ''' <summary>
    ''' Receives a GeneralMeritsCategories value as an Integer and shows the rows for it. Every
    ''' category shows a run of rows starting at row 1, and each shown row gets all four of its
    ''' controls: HPMP 3, Attributes 7, CombatSkills 19, MagicSkills 14, Others 5 and WeaponSkills
    ''' 14. For example, going from CombatSkills to Others first hides all 19 rows and then shows
    ''' rows 1 to 5 again, so rows 6 to 19 end up hidden. A value that matches no case leaves every
    ''' row hidden and no header highlighted. Even then, the method still stores the value and still
    ''' calls RefreshGeneralMerits.
    ''' </summary>
    Friend Sub SwitchGeneralMerits(ByVal categorySelected As Integer)

        'Switching...
        MeritsSwitching = True

        'Freezing the layout...
        tlpMeritsGeneralMerits.SuspendLayout()

#Region "Hiding rows"

        ' The value is stored before any case is checked, so it is kept even when it matches no
        ' case below. It is already set by the time RefreshGeneralMerits runs at the end of the
        ' method.
        MeritsCurrentCategory = categorySelected
        'Hiding the rows...
        lblMeritsGeneral1.Visible = False
        ' All 19 name labels are hidden here. Each case below only sets Visible to True and never
        ' back to False, so rows left over from the previous category disappear only because of
        ' this reset.
        lblMeritsGeneral2.Visible = False
        lblMeritsGeneral3.Visible = False
        lblMeritsGeneral4.Visible = False
        lblMeritsGeneral5.Visible = False
        lblMeritsGeneral6.Visible = False
        lblMeritsGeneral7.Visible = False
        lblMeritsGeneral8.Visible = False
        lblMeritsGeneral9.Visible = False
        lblMeritsGeneral10.Visible = False
        lblMeritsGeneral11.Visible = False
        lblMeritsGeneral12.Visible = False
        lblMeritsGeneral13.Visible = False
        lblMeritsGeneral14.Visible = False
        lblMeritsGeneral15.Visible = False
        lblMeritsGeneral16.Visible = False
        lblMeritsGeneral17.Visible = False
        lblMeritsGeneral18.Visible = False
        lblMeritsGeneral19.Visible = False
        ' The value labels are the second column of each row. They are hidden for all 19 slots,
        ' for the same reason as the name labels above.
        lblMeritsGeneralValue1.Visible = False
        lblMeritsGeneralValue2.Visible = False
        lblMeritsGeneralValue3.Visible = False
        lblMeritsGeneralValue4.Visible = False
        lblMeritsGeneralValue5.Visible = False
        lblMeritsGeneralValue6.Visible = False
        lblMeritsGeneralValue7.Visible = False
        lblMeritsGeneralValue8.Visible = False
        lblMeritsGeneralValue9.Visible = False
        lblMeritsGeneralValue10.Visible = False
        lblMeritsGeneralValue11.Visible = False
        lblMeritsGeneralValue12.Visible = False
        lblMeritsGeneralValue13.Visible = False
        lblMeritsGeneralValue14.Visible = False
        lblMeritsGeneralValue15.Visible = False
        lblMeritsGeneralValue16.Visible = False
        lblMeritsGeneralValue17.Visible = False
        lblMeritsGeneralValue18.Visible = False
        lblMeritsGeneralValue19.Visible = False
        ' The minus radio buttons are the third column. Any slot above the new category's row
        ' count must stay hidden, or a button would show for a row that has no label.
        rbtMeritsGeneralMinus1.Visible = False
        rbtMeritsGeneralMinus2.Visible = False
        rbtMeritsGeneralMinus3.Visible = False
        rbtMeritsGeneralMinus4.Visible = False
        rbtMeritsGeneralMinus5.Visible = False
        rbtMeritsGeneralMinus6.Visible = False
        rbtMeritsGeneralMinus7.Visible = False
        rbtMeritsGeneralMinus8.Visible = False
        rbtMeritsGeneralMinus9.Visible = False
        rbtMeritsGeneralMinus10.Visible = False
        rbtMeritsGeneralMinus11.Visible = False
        rbtMeritsGeneralMinus12.Visible = False
        rbtMeritsGeneralMinus13.Visible = False
        rbtMeritsGeneralMinus14.Visible = False
        rbtMeritsGeneralMinus15.Visible = False
        rbtMeritsGeneralMinus16.Visible = False
        rbtMeritsGeneralMinus17.Visible = False
        rbtMeritsGeneralMinus18.Visible = False
        rbtMeritsGeneralMinus19.Visible = False
        ' The plus radio buttons are the fourth and last column. After this line, all 76 row
        ' controls are hidden.
        rbtMeritsGeneralPlus1.Visible = False
        rbtMeritsGeneralPlus2.Visible = False
        rbtMeritsGeneralPlus3.Visible = False
        rbtMeritsGeneralPlus4.Visible = False
        rbtMeritsGeneralPlus5.Visible = False
        rbtMeritsGeneralPlus6.Visible = False
        rbtMeritsGeneralPlus7.Visible = False
        rbtMeritsGeneralPlus8.Visible = False
        rbtMeritsGeneralPlus9.Visible = False
        rbtMeritsGeneralPlus10.Visible = False
        rbtMeritsGeneralPlus11.Visible = False
        rbtMeritsGeneralPlus12.Visible = False
        rbtMeritsGeneralPlus13.Visible = False
        rbtMeritsGeneralPlus14.Visible = False
        rbtMeritsGeneralPlus15.Visible = False
        rbtMeritsGeneralPlus16.Visible = False
        rbtMeritsGeneralPlus17.Visible = False
        rbtMeritsGeneralPlus18.Visible = False
        rbtMeritsGeneralPlus19.Visible = False
#End Region

        ' Each case below sets only its own header label's BackColor and clears no other header.
        ' This call therefore comes before the Select and not after it, so it cannot undo the
        ' highlight the case is about to set.
        ResetGeneralMeritsColors()

        ' The Integer argument is compared against the GeneralMeritsCategories members. There is
        ' no Case Else, so any other number falls through with nothing shown or highlighted.
        Select Case categorySelected

            ' HPMP is the smallest category: it shows rows 1 to 3 and keeps slots 4 to 19 hidden.
            Case GeneralMeritsCategories.HPMP
                lblMeritsGeneralMeritsHPMP.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                ' These are the value labels for the same three rows, so each visible name has its
                ' number beside it.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                ' Minus and plus buttons are shown for exactly the same row numbers as the labels.
                ' This keeps every visible row complete.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True

            ' Attributes shows rows 1 to 7. Its header label takes the ButtonHighlight colour that
            ' ResetGeneralMeritsColors was called to clear from the others.
            Case GeneralMeritsCategories.Attributes
                lblMeritsGeneralMeritsAttributes.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                lblMeritsGeneral4.Visible = True
                lblMeritsGeneral5.Visible = True
                lblMeritsGeneral6.Visible = True
                lblMeritsGeneral7.Visible = True
                ' The value labels for rows 1 to 7 match the seven names above.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                lblMeritsGeneralValue4.Visible = True
                lblMeritsGeneralValue5.Visible = True
                lblMeritsGeneralValue6.Visible = True
                lblMeritsGeneralValue7.Visible = True
                ' The buttons for rows 1 to 7 follow. Rows 8 to 19 keep the hidden state set in
                ' the first region.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralMinus4.Visible = True
                rbtMeritsGeneralMinus5.Visible = True
                rbtMeritsGeneralMinus6.Visible = True
                rbtMeritsGeneralMinus7.Visible = True
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True
                rbtMeritsGeneralPlus4.Visible = True
                rbtMeritsGeneralPlus5.Visible = True
                rbtMeritsGeneralPlus6.Visible = True
                rbtMeritsGeneralPlus7.Visible = True

            ' CombatSkills is the only category that fills all 19 slots. Because of this, adding a
            ' row to it would need a new set of four controls on the form and matching lines in
            ' the hiding region above.
            Case GeneralMeritsCategories.CombatSkills
                lblMeritsGeneralMeritsCombatSkills.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                lblMeritsGeneral4.Visible = True
                lblMeritsGeneral5.Visible = True
                lblMeritsGeneral6.Visible = True
                lblMeritsGeneral7.Visible = True
                lblMeritsGeneral8.Visible = True
                lblMeritsGeneral9.Visible = True
                lblMeritsGeneral10.Visible = True
                lblMeritsGeneral11.Visible = True
                lblMeritsGeneral12.Visible = True
                lblMeritsGeneral13.Visible = True
                lblMeritsGeneral14.Visible = True
                lblMeritsGeneral15.Visible = True
                lblMeritsGeneral16.Visible = True
                lblMeritsGeneral17.Visible = True
                lblMeritsGeneral18.Visible = True
                lblMeritsGeneral19.Visible = True
                ' The value labels for all 19 rows are shown here.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                lblMeritsGeneralValue4.Visible = True
                lblMeritsGeneralValue5.Visible = True
                lblMeritsGeneralValue6.Visible = True
                lblMeritsGeneralValue7.Visible = True
                lblMeritsGeneralValue8.Visible = True
                lblMeritsGeneralValue9.Visible = True
                lblMeritsGeneralValue10.Visible = True
                lblMeritsGeneralValue11.Visible = True
                lblMeritsGeneralValue12.Visible = True
                lblMeritsGeneralValue13.Visible = True
                lblMeritsGeneralValue14.Visible = True
                lblMeritsGeneralValue15.Visible = True
                lblMeritsGeneralValue16.Visible = True
                lblMeritsGeneralValue17.Visible = True
                lblMeritsGeneralValue18.Visible = True
                lblMeritsGeneralValue19.Visible = True
                ' The minus buttons for all 19 rows are shown here.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralMinus4.Visible = True
                rbtMeritsGeneralMinus5.Visible = True
                rbtMeritsGeneralMinus6.Visible = True
                rbtMeritsGeneralMinus7.Visible = True
                rbtMeritsGeneralMinus8.Visible = True
                rbtMeritsGeneralMinus9.Visible = True
                rbtMeritsGeneralMinus10.Visible = True
                rbtMeritsGeneralMinus11.Visible = True
                rbtMeritsGeneralMinus12.Visible = True
                rbtMeritsGeneralMinus13.Visible = True
                rbtMeritsGeneralMinus14.Visible = True
                rbtMeritsGeneralMinus15.Visible = True
                rbtMeritsGeneralMinus16.Visible = True
                rbtMeritsGeneralMinus17.Visible = True
                rbtMeritsGeneralMinus18.Visible = True
                rbtMeritsGeneralMinus19.Visible = True
                ' The plus buttons for all 19 rows complete the full table. No control from the
                ' hiding region stays hidden in this case.
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True
                rbtMeritsGeneralPlus4.Visible = True
                rbtMeritsGeneralPlus5.Visible = True
                rbtMeritsGeneralPlus6.Visible = True
                rbtMeritsGeneralPlus7.Visible = True
                rbtMeritsGeneralPlus8.Visible = True
                rbtMeritsGeneralPlus9.Visible = True
                rbtMeritsGeneralPlus10.Visible = True
                rbtMeritsGeneralPlus11.Visible = True
                rbtMeritsGeneralPlus12.Visible = True
                rbtMeritsGeneralPlus13.Visible = True
                rbtMeritsGeneralPlus14.Visible = True
                rbtMeritsGeneralPlus15.Visible = True
                rbtMeritsGeneralPlus16.Visible = True
                rbtMeritsGeneralPlus17.Visible = True
                rbtMeritsGeneralPlus18.Visible = True
                rbtMeritsGeneralPlus19.Visible = True

            ' MagicSkills shows rows 1 to 14 and leaves slots 15 to 19 hidden. It has the same row
            ' count as WeaponSkills.
            Case GeneralMeritsCategories.MagicSkills
                lblMeritsGeneralMeritsMagicSkills.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                lblMeritsGeneral4.Visible = True
                lblMeritsGeneral5.Visible = True
                lblMeritsGeneral6.Visible = True
                lblMeritsGeneral7.Visible = True
                lblMeritsGeneral8.Visible = True
                lblMeritsGeneral9.Visible = True
                lblMeritsGeneral10.Visible = True
                lblMeritsGeneral11.Visible = True
                lblMeritsGeneral12.Visible = True
                lblMeritsGeneral13.Visible = True
                lblMeritsGeneral14.Visible = True
                ' The value labels for rows 1 to 14 follow.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                lblMeritsGeneralValue4.Visible = True
                lblMeritsGeneralValue5.Visible = True
                lblMeritsGeneralValue6.Visible = True
                lblMeritsGeneralValue7.Visible = True
                lblMeritsGeneralValue8.Visible = True
                lblMeritsGeneralValue9.Visible = True
                lblMeritsGeneralValue10.Visible = True
                lblMeritsGeneralValue11.Visible = True
                lblMeritsGeneralValue12.Visible = True
                lblMeritsGeneralValue13.Visible = True
                lblMeritsGeneralValue14.Visible = True
                ' The minus buttons for rows 1 to 14 follow.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralMinus4.Visible = True
                rbtMeritsGeneralMinus5.Visible = True
                rbtMeritsGeneralMinus6.Visible = True
                rbtMeritsGeneralMinus7.Visible = True
                rbtMeritsGeneralMinus8.Visible = True
                rbtMeritsGeneralMinus9.Visible = True
                rbtMeritsGeneralMinus10.Visible = True
                rbtMeritsGeneralMinus11.Visible = True
                rbtMeritsGeneralMinus12.Visible = True
                rbtMeritsGeneralMinus13.Visible = True
                rbtMeritsGeneralMinus14.Visible = True
                ' The plus buttons for rows 1 to 14 follow. Slots 15 to 19 of every column stay
                ' hidden from the reset.
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True
                rbtMeritsGeneralPlus4.Visible = True
                rbtMeritsGeneralPlus5.Visible = True
                rbtMeritsGeneralPlus6.Visible = True
                rbtMeritsGeneralPlus7.Visible = True
                rbtMeritsGeneralPlus8.Visible = True
                rbtMeritsGeneralPlus9.Visible = True
                rbtMeritsGeneralPlus10.Visible = True
                rbtMeritsGeneralPlus11.Visible = True
                rbtMeritsGeneralPlus12.Visible = True
                rbtMeritsGeneralPlus13.Visible = True
                rbtMeritsGeneralPlus14.Visible = True

            ' Others shows rows 1 to 5.
            Case GeneralMeritsCategories.Others
                lblMeritsGeneralMeritsOthers.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                lblMeritsGeneral4.Visible = True
                lblMeritsGeneral5.Visible = True
                ' The value labels for rows 1 to 5 follow.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                lblMeritsGeneralValue4.Visible = True
                lblMeritsGeneralValue5.Visible = True
                ' The minus and plus buttons for rows 1 to 5 complete this case. Everything from
                ' row 6 down stays hidden.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralMinus4.Visible = True
                rbtMeritsGeneralMinus5.Visible = True
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True
                rbtMeritsGeneralPlus4.Visible = True
                rbtMeritsGeneralPlus5.Visible = True

            ' WeaponSkills shows rows 1 to 14, the same slots as MagicSkills, and highlights its
            ' own header label instead.
            Case GeneralMeritsCategories.WeaponSkills
                lblMeritsGeneralMeritsWeaponSkills.BackColor = SystemColors.ButtonHighlight
                lblMeritsGeneral1.Visible = True
                lblMeritsGeneral2.Visible = True
                lblMeritsGeneral3.Visible = True
                lblMeritsGeneral4.Visible = True
                lblMeritsGeneral5.Visible = True
                lblMeritsGeneral6.Visible = True
                lblMeritsGeneral7.Visible = True
                lblMeritsGeneral8.Visible = True
                lblMeritsGeneral9.Visible = True
                lblMeritsGeneral10.Visible = True
                lblMeritsGeneral11.Visible = True
                lblMeritsGeneral12.Visible = True
                lblMeritsGeneral13.Visible = True
                lblMeritsGeneral14.Visible = True
                ' The value labels for rows 1 to 14 follow.
                lblMeritsGeneralValue1.Visible = True
                lblMeritsGeneralValue2.Visible = True
                lblMeritsGeneralValue3.Visible = True
                lblMeritsGeneralValue4.Visible = True
                lblMeritsGeneralValue5.Visible = True
                lblMeritsGeneralValue6.Visible = True
                lblMeritsGeneralValue7.Visible = True
                lblMeritsGeneralValue8.Visible = True
                lblMeritsGeneralValue9.Visible = True
                lblMeritsGeneralValue10.Visible = True
                lblMeritsGeneralValue11.Visible = True
                lblMeritsGeneralValue12.Visible = True
                lblMeritsGeneralValue13.Visible = True
                lblMeritsGeneralValue14.Visible = True
                ' The minus buttons for rows 1 to 14 follow.
                rbtMeritsGeneralMinus1.Visible = True
                rbtMeritsGeneralMinus2.Visible = True
                rbtMeritsGeneralMinus3.Visible = True
                rbtMeritsGeneralMinus4.Visible = True
                rbtMeritsGeneralMinus5.Visible = True
                rbtMeritsGeneralMinus6.Visible = True
                rbtMeritsGeneralMinus7.Visible = True
                rbtMeritsGeneralMinus8.Visible = True
                rbtMeritsGeneralMinus9.Visible = True
                rbtMeritsGeneralMinus10.Visible = True
                rbtMeritsGeneralMinus11.Visible = True
                rbtMeritsGeneralMinus12.Visible = True
                rbtMeritsGeneralMinus13.Visible = True
                rbtMeritsGeneralMinus14.Visible = True
                ' The plus buttons for rows 1 to 14 finish the last case. After the Select,
                ' RefreshGeneralMerits(True) runs while layout is still suspended, and only then
                ' is layout resumed and MeritsSwitching cleared.
                rbtMeritsGeneralPlus1.Visible = True
                rbtMeritsGeneralPlus2.Visible = True
                rbtMeritsGeneralPlus3.Visible = True
                rbtMeritsGeneralPlus4.Visible = True
                rbtMeritsGeneralPlus5.Visible = True
                rbtMeritsGeneralPlus6.Visible = True
                rbtMeritsGeneralPlus7.Visible = True
                rbtMeritsGeneralPlus8.Visible = True
                rbtMeritsGeneralPlus9.Visible = True
                rbtMeritsGeneralPlus10.Visible = True
                rbtMeritsGeneralPlus11.Visible = True
                rbtMeritsGeneralPlus12.Visible = True
                rbtMeritsGeneralPlus13.Visible = True
                rbtMeritsGeneralPlus14.Visible = True

        End Select

        'Refreshing GeneralMerits panel...
        RefreshGeneralMerits(True)

        'Unfreezing the layout...
        tlpMeritsGeneralMerits.ResumeLayout()

        'Switching completed...
        MeritsSwitching = False

    End Sub
#End Region

End Class
