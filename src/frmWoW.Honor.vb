' Tracks an honor and marks shopping list on the form for 17 gear slots, each with an honor cost
' box, a marks box, a four-way mark type combo and a done check box. Every edit to a watched text
' box or type combo reruns CalculatePvPHonor, which first has DetermineCompleted total the checked
' slots, then sums all slot costs and splits the marks of unchecked slots into four tallies before
' handing them to HonorRemaining. The summary labels double as shared state: HonorRemaining reads
' the Selected and Completed labels back, so both must be written before it runs. Shortfalls show
' as a plain number and surpluses as "0 (+n)"; ClearHonor resets every input.
Partial Public Class frmWoW
    Inherits Form

    ''' <summary>
    ''' Recomputes the whole summary from the current control values; it keeps no state between
    ''' calls, so it can run after any single change. Text is read with Val, which gives 0 for an
    ''' empty box and parses only the leading numeric part, and the Double result is converted on
    ''' assignment to these Integer totals.
    ''' </summary>
    Private Sub CalculatePvPHonor()
        Dim numSelected, numWG, numAB, numAV, numES As Integer
        numSelected = 0
        numWG = 0
        numAB = 0
        numAV = 0
        numES = 0

        ' Must run before HonorRemaining, which reads lblPvPHonorSummaryCompleted back; calling it
        ' later would leave that method using the previous completed total.
        DetermineCompleted()

        ' Honor costs are added for all 17 slots whether or not they are checked as done;
        ' completed honor is taken off later in HonorRemaining rather than left out here.
        Dim numHead As Integer = Val(txtPvPHonorHead.Text) + Val(txtPvPHonorShoulder.Text) + Val(txtPvPHonorChest.Text) + Val(txtPvPHonorHands.Text) + Val(txtPvPHonorLegs.Text)
        Dim numExceptHead As Integer = Val(txtPvPHonorWrist.Text) + Val(txtPvPHonorWaist.Text) + Val(txtPvPHonorFeet.Text)
        Dim numMainSet As Integer = Val(txtPvPHonorMain.Text) + Val(txtPvPHonorOffhand.Text) + Val(txtPvPHonorRanged.Text)
        Dim numBackNeck As Integer = Val(txtPvPHonorBack.Text) + Val(txtPvPHonorNeck.Text)
        Dim numFingerTrinket As Integer = Val(txtPvPHonorFinger1.Text) + Val(txtPvPHonorFinger2.Text) + Val(txtPvPHonorTrinket1.Text) + Val(txtPvPHonorTrinket2.Text)

        ' Total honor cost of the whole list, e.g. costs of 1000, 800 and 1200 in three slots and
        ' nothing elsewhere give 3000.
        numSelected = numHead + numExceptHead + numMainSet + numBackNeck + numFingerTrinket

        'Head
        If chkPvPHonorHead.Checked = False Then
            ' Each slot blocks below follow one pattern: a checked slot contributes no marks, and
            ' the combo index picks the tally (0 WG, 1 AB, 2 AV, 3 ES). Index -1, the state
            ' ClearHonor leaves, matches no case, so that slot's marks are ignored until a type is
            ' chosen.
            Select Case cmbPvPHonorHeadType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorHeadMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorHeadMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorHeadMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorHeadMarks.Text)
            End Select
        End If

        'Shoulder
        If chkPvPHonorShoulder.Checked = False Then
            Select Case cmbPvPHonorShoulderType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorShoulderMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorShoulderMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorShoulderMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorShoulderMarks.Text)
            End Select
        End If

        'Chest
        If chkPvPHonorChest.Checked = False Then
            Select Case cmbPvPHonorChestType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorChestMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorChestMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorChestMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorChestMarks.Text)
            End Select
        End If

        'Hands
        If chkPvPHonorHands.Checked = False Then
            Select Case cmbPvPHonorHandsType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorHandsMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorHandsMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorHandsMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorHandsMarks.Text)
            End Select
        End If

        'Legs
        If chkPvPHonorLegs.Checked = False Then
            Select Case cmbPvPHonorLegsType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorLegsMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorLegsMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorLegsMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorLegsMarks.Text)
            End Select
        End If

        'Wrist
        If chkPvPHonorWrist.Checked = False Then
            Select Case cmbPvPHonorWristType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorWristMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorWristMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorWristMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorWristMarks.Text)
            End Select
        End If

        'Waist
        If chkPvPHonorWaist.Checked = False Then
            Select Case cmbPvPHonorWaistType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorWaistMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorWaistMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorWaistMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorWaistMarks.Text)
            End Select
        End If

        'Feet
        If chkPvPHonorFeet.Checked = False Then
            Select Case cmbPvPHonorFeetType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorFeetMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorFeetMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorFeetMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorFeetMarks.Text)
            End Select
        End If

        'Main
        If chkPvPHonorMain.Checked = False Then
            Select Case cmbPvPHonorMainType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorMainMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorMainMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorMainMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorMainMarks.Text)
            End Select
        End If

        'Offhand
        If chkPvPHonorOffhand.Checked = False Then
            Select Case cmbPvPHonorOffhandType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorOffhandMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorOffhandMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorOffhandMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorOffhandMarks.Text)
            End Select
        End If

        'Back
        If chkPvPHonorBack.Checked = False Then
            Select Case cmbPvPHonorBackType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorBackMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorBackMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorBackMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorBackMarks.Text)
            End Select
        End If

        'Neck
        If chkPvPHonorNeck.Checked = False Then
            Select Case cmbPvPHonorNeckType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorNeckMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorNeckMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorNeckMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorNeckMarks.Text)
            End Select
        End If

        'Finger 1
        If chkPvPHonorFinger1.Checked = False Then
            Select Case cmbPvPHonorFinger1Type.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorFinger1Marks.Text)
                Case 1
                    numAB += Val(txtPvPHonorFinger1Marks.Text)
                Case 2
                    numAV += Val(txtPvPHonorFinger1Marks.Text)
                Case 3
                    numES += Val(txtPvPHonorFinger1Marks.Text)
            End Select
        End If

        'Trinket 1
        If chkPvPHonorTrinket1.Checked = False Then
            Select Case cmbPvPHonorTrinket1Type.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorTrinket1Marks.Text)
                Case 1
                    numAB += Val(txtPvPHonorTrinket1Marks.Text)
                Case 2
                    numAV += Val(txtPvPHonorTrinket1Marks.Text)
                Case 3
                    numES += Val(txtPvPHonorTrinket1Marks.Text)
            End Select
        End If

        ' Ranged is handled like the other slots; its place after Trinket 1 does not matter, since
        ' the tallies are plain sums.
        If chkPvPHonorRanged.Checked = False Then
            Select Case cmbPvPHonorRangedType.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorRangedMarks.Text)
                Case 1
                    numAB += Val(txtPvPHonorRangedMarks.Text)
                Case 2
                    numAV += Val(txtPvPHonorRangedMarks.Text)
                Case 3
                    numES += Val(txtPvPHonorRangedMarks.Text)
            End Select
        End If

        'Finger 2
        If chkPvPHonorFinger2.Checked = False Then
            Select Case cmbPvPHonorFinger2Type.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorFinger2Marks.Text)
                Case 1
                    numAB += Val(txtPvPHonorFinger2Marks.Text)
                Case 2
                    numAV += Val(txtPvPHonorFinger2Marks.Text)
                Case 3
                    numES += Val(txtPvPHonorFinger2Marks.Text)
            End Select
        End If

        'Trinket 2
        If chkPvPHonorTrinket2.Checked = False Then
            Select Case cmbPvPHonorTrinket2Type.SelectedIndex
                Case 0
                    numWG += Val(txtPvPHonorTrinket2Marks.Text)
                Case 1
                    numAB += Val(txtPvPHonorTrinket2Marks.Text)
                Case 2
                    numAV += Val(txtPvPHonorTrinket2Marks.Text)
                Case 3
                    numES += Val(txtPvPHonorTrinket2Marks.Text)
            End Select
        End If

        ' Written before HonorRemaining runs, because that method parses this label to get the
        ' total honor cost.
        lblPvPHonorSummarySelected.Text = numSelected.ToString()

        ' The four tallies carry the marks still needed for unfinished slots; honor figures reach
        ' HonorRemaining only through the labels written above.
        HonorRemaining(numWG, numAB, numAV, numES)

    End Sub

    ''' <summary>
    ''' For each mark type it subtracts the marks already held from the marks needed and shows the
    ''' difference, then works out honor still to earn and an optional days estimate. It relies on
    ''' lblPvPHonorSummarySelected and lblPvPHonorSummaryCompleted having been filled in by
    ''' CalculatePvPHonor just before.
    ''' </summary>
    Private Sub HonorRemaining(ByVal totalWG As Integer, ByVal totalAB As Integer, ByVal totalAV As Integer, ByVal totalES As Integer)

        'Figures out left for certain item.
        Dim remainWG As Integer = totalWG - Val(txtPvPHonorWGMarks.Text)

        'Doesn't have enough
        If remainWG < 0 Then
            ' A negative result means more marks are held than needed, so it shows zero left plus
            ' the surplus: needing 30 and holding 45 gives -15, shown as "0 (+15)".
            lblPvPHonorSummaryWG.Text = "0 (+" + Math.Abs(remainWG).ToString() + ")"
            'Has exactly what is needed or has more.
        Else
            ' The Integer is converted to text implicitly on assignment, so an exact match shows
            ' as "0".
            lblPvPHonorSummaryWG.Text = remainWG
        End If

        ' The AB, AV and ES blocks below apply the same needed-minus-held rule and the same "0
        ' (+n)" surplus format.
        Dim remainAB As Integer = totalAB - Val(txtPvPHonorABMarks.Text)
        If remainAB < 0 Then
            lblPvPHonorSummaryAB.Text = "0 (+" + Math.Abs(remainAB).ToString() + ")"
        Else
            lblPvPHonorSummaryAB.Text = remainAB
        End If

        Dim remainAV As Integer = totalAV - Val(txtPvPHonorAVMarks.Text)
        If remainAV < 0 Then
            lblPvPHonorSummaryAV.Text = "0 (+" + Math.Abs(remainAV).ToString() + ")"
        Else
            lblPvPHonorSummaryAV.Text = remainAV
        End If

        Dim remainES As Integer = totalES - Val(txtPvPHonorESMarks.Text)
        If remainES < 0 Then
            lblPvPHonorSummaryES.Text = "0 (+" + Math.Abs(remainES).ToString() + ")"
        Else
            lblPvPHonorSummaryES.Text = remainES
        End If

        ' Honor already available is the stored amount plus today's amount, e.g. 2000 stored and
        ' 500 today give 2500.
        Dim numEarned As Integer = Val(txtPvPHonorStored.Text) + Val(txtPvPHonorToday.Text)
        ' Completed slots are part of the selected total, so their cost is taken off along with
        ' earned honor: 10000 selected, 3000 completed and 2500 earned leave 4500 to go.
        Dim numRemaining As Integer = Val(lblPvPHonorSummarySelected.Text) - (numEarned + Val(lblPvPHonorSummaryCompleted.Text))

        ' Both labels get the raw number first; the Remaining label is then overwritten if there
        ' is a surplus, or extended with a days estimate.
        lblPvPHonorSummaryEarned.Text = numEarned
        lblPvPHonorSummaryRemaining.Text = numRemaining

        ' Same surplus display as the marks: 2500 earned against 2000 still needed after
        ' completions gives -500, shown as "0 (+500)".
        If numRemaining < 0 Then
            lblPvPHonorSummaryRemaining.Text = "0 (+" + Math.Abs(numRemaining).ToString() + ")"
        End If

        ' The estimate is only added when the daily rate is above zero and there is no surplus,
        ' so a zero rate never reaches the division.
        If Val(txtPvPHonorPerDay.Text) > 0 AndAlso numRemaining >= 0 Then
            ' The estimate rounds up to whole days: 4500 left at 1200 per day is 3.75, shown as
            ' "4500 (4 days)". With nothing left it shows "0 (0 days)".
            lblPvPHonorSummaryRemaining.Text += " (" + Math.Ceiling(numRemaining / Val(txtPvPHonorPerDay.Text)).ToString() + " days)"
        End If

    End Sub

    ''' <summary>
    ''' Sums the honor cost of every slot whose done box is checked and publishes it in
    ''' lblPvPHonorSummaryCompleted, the only place HonorRemaining gets it from.
    ''' </summary>
    Private Sub DetermineCompleted()

        ' Starts at zero each call, so the label holds "0" when no slot is checked or every
        ' checked slot has an empty cost box.
        Dim numCompleted As Integer = 0

        If chkPvPHonorHead.Checked Then
            numCompleted += Val(txtPvPHonorHead.Text)
        End If

        If chkPvPHonorShoulder.Checked Then
            numCompleted += Val(txtPvPHonorShoulder.Text)
        End If

        If chkPvPHonorChest.Checked Then
            numCompleted += Val(txtPvPHonorChest.Text)
        End If

        If chkPvPHonorHands.Checked Then
            numCompleted += Val(txtPvPHonorHands.Text)
        End If

        If chkPvPHonorLegs.Checked Then
            numCompleted += Val(txtPvPHonorLegs.Text)
        End If

        If chkPvPHonorWrist.Checked Then
            numCompleted += Val(txtPvPHonorWrist.Text)
        End If

        If chkPvPHonorWaist.Checked Then
            numCompleted += Val(txtPvPHonorWaist.Text)
        End If

        If chkPvPHonorFeet.Checked Then
            numCompleted += Val(txtPvPHonorFeet.Text)
        End If

        If chkPvPHonorMain.Checked Then
            numCompleted += Val(txtPvPHonorMain.Text)
        End If

        If chkPvPHonorOffhand.Checked Then
            numCompleted += Val(txtPvPHonorOffhand.Text)
        End If

        If chkPvPHonorRanged.Checked Then
            numCompleted += Val(txtPvPHonorRanged.Text)
        End If

        If chkPvPHonorBack.Checked Then
            numCompleted += Val(txtPvPHonorBack.Text)
        End If

        If chkPvPHonorNeck.Checked Then
            numCompleted += Val(txtPvPHonorNeck.Text)
        End If

        If chkPvPHonorFinger1.Checked Then
            numCompleted += Val(txtPvPHonorFinger1.Text)
        End If

        If chkPvPHonorFinger2.Checked Then
            numCompleted += Val(txtPvPHonorFinger2.Text)
        End If

        If chkPvPHonorTrinket1.Checked Then
            numCompleted += Val(txtPvPHonorTrinket1.Text)
        End If

        If chkPvPHonorTrinket2.Checked Then
            numCompleted += Val(txtPvPHonorTrinket2.Text)
        End If

        ' Stored as text because the label itself is the hand-off to HonorRemaining, which parses
        ' it with Val.
        lblPvPHonorSummaryCompleted.Text = numCompleted.ToString()

    End Sub

    ''' <summary>
    ''' One handler filters keystrokes for every honor, marks, stored, today and per-day box listed
    ''' in the Handles clause.
    ''' </summary>
    Private Sub txtPvPHonor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPvPHonorStored.KeyPress, txtPvPHonorToday.KeyPress, txtPvPHonorWGMarks.KeyPress, txtPvPHonorABMarks.KeyPress, txtPvPHonorAVMarks.KeyPress, txtPvPHonorESMarks.KeyPress, txtPvPHonorHead.KeyPress, txtPvPHonorShoulder.KeyPress, txtPvPHonorChest.KeyPress, txtPvPHonorLegs.KeyPress, txtPvPHonorHands.KeyPress, txtPvPHonorMain.KeyPress, txtPvPHonorOffhand.KeyPress, txtPvPHonorRanged.KeyPress, txtPvPHonorBack.KeyPress, txtPvPHonorNeck.KeyPress, txtPvPHonorWrist.KeyPress, txtPvPHonorWaist.KeyPress, txtPvPHonorFeet.KeyPress, txtPvPHonorPerDay.KeyPress, txtPvPHonorFinger1.KeyPress, txtPvPHonorFinger2.KeyPress, txtPvPHonorTrinket1.KeyPress, txtPvPHonorTrinket2.KeyPress, txtPvPHonorHeadMarks.KeyPress, txtPvPHonorShoulderMarks.KeyPress, txtPvPHonorChestMarks.KeyPress, txtPvPHonorLegsMarks.KeyPress, txtPvPHonorHandsMarks.KeyPress, txtPvPHonorMainMarks.KeyPress, txtPvPHonorOffhandMarks.KeyPress, txtPvPHonorRangedMarks.KeyPress, txtPvPHonorBackMarks.KeyPress, txtPvPHonorNeckMarks.KeyPress, txtPvPHonorWristMarks.KeyPress, txtPvPHonorWaistMarks.KeyPress, txtPvPHonorFeetMarks.KeyPress, txtPvPHonorFinger1Marks.KeyPress, txtPvPHonorFinger2Marks.KeyPress, txtPvPHonorTrinket1Marks.KeyPress, txtPvPHonorTrinket2Marks.KeyPress

        ' Only characters IsNumeric accepts and backspace get through; any other typed character,
        ' including a decimal point or minus sign, is swallowed by setting Handled, so typed input
        ' stays a run of digits.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Any text change in the listed boxes triggers a full recalculation, so the summary tracks
    ''' each keystroke.
    ''' </summary>
    Private Sub txtPvPHonor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPvPHonorStored.TextChanged, txtPvPHonorToday.TextChanged, txtPvPHonorWGMarks.TextChanged, txtPvPHonorABMarks.TextChanged, txtPvPHonorAVMarks.TextChanged, txtPvPHonorESMarks.TextChanged, txtPvPHonorHead.TextChanged, txtPvPHonorShoulder.TextChanged, txtPvPHonorChest.TextChanged, txtPvPHonorLegs.TextChanged, txtPvPHonorHands.TextChanged, txtPvPHonorMain.TextChanged, txtPvPHonorOffhand.TextChanged, txtPvPHonorRanged.TextChanged, txtPvPHonorBack.TextChanged, txtPvPHonorNeck.TextChanged, txtPvPHonorWrist.TextChanged, txtPvPHonorWaist.TextChanged, txtPvPHonorFeet.TextChanged, txtPvPHonorPerDay.TextChanged, txtPvPHonorFinger1.TextChanged, txtPvPHonorFinger2.TextChanged, txtPvPHonorTrinket1.TextChanged, txtPvPHonorTrinket2.TextChanged, txtPvPHonorHeadMarks.TextChanged, txtPvPHonorShoulderMarks.TextChanged, txtPvPHonorChestMarks.TextChanged, txtPvPHonorLegsMarks.TextChanged, txtPvPHonorHandsMarks.TextChanged, txtPvPHonorMainMarks.TextChanged, txtPvPHonorOffhandMarks.TextChanged, txtPvPHonorRangedMarks.TextChanged, txtPvPHonorBackMarks.TextChanged, txtPvPHonorNeckMarks.TextChanged, txtPvPHonorWristMarks.TextChanged, txtPvPHonorWaistMarks.TextChanged, txtPvPHonorFeetMarks.TextChanged, txtPvPHonorFinger1Marks.TextChanged, txtPvPHonorFinger2Marks.TextChanged, txtPvPHonorTrinket1Marks.TextChanged, txtPvPHonorTrinket2Marks.TextChanged

        ' Safe to call repeatedly, since CalculatePvPHonor rebuilds every total from the controls
        ' and does not accumulate across calls.
        CalculatePvPHonor()

    End Sub

    ''' <summary>
    ''' Changing a slot's mark type moves that slot's marks to a different tally, so the summary is
    ''' rebuilt here as well.
    ''' </summary>
    Private Sub cmbPvPHonorType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPvPHonorHeadType.SelectedIndexChanged, cmbPvPHonorShoulderType.SelectedIndexChanged, cmbPvPHonorChestType.SelectedIndexChanged, cmbPvPHonorLegsType.SelectedIndexChanged, cmbPvPHonorHandsType.SelectedIndexChanged, cmbPvPHonorMainType.SelectedIndexChanged, cmbPvPHonorOffhandType.SelectedIndexChanged, cmbPvPHonorRangedType.SelectedIndexChanged, cmbPvPHonorBackType.SelectedIndexChanged, cmbPvPHonorNeckType.SelectedIndexChanged, cmbPvPHonorWristType.SelectedIndexChanged, cmbPvPHonorWaistType.SelectedIndexChanged, cmbPvPHonorFeetType.SelectedIndexChanged, cmbPvPHonorFinger1Type.SelectedIndexChanged, cmbPvPHonorFinger2Type.SelectedIndexChanged, cmbPvPHonorTrinket1Type.SelectedIndexChanged, cmbPvPHonorTrinket2Type.SelectedIndexChanged

        CalculatePvPHonor()

    End Sub

    ''' <summary>
    ''' Returns every honor input to its starting state. Each assignment that actually changes a
    ''' value raises that control's TextChanged or SelectedIndexChanged, so the summary is
    ''' recalculated many times along the way, some of them with the old check box states still in
    ''' place.
    ''' </summary>
    Private Sub ClearHonor()

        ' The overall amounts and marks held get "0" while the slot boxes below get empty text;
        ' Val reads both as 0, so the difference is only in what the user sees.
        txtPvPHonorStored.Text = "0"
        txtPvPHonorToday.Text = "0"
        txtPvPHonorWGMarks.Text = "0"
        txtPvPHonorABMarks.Text = "0"
        txtPvPHonorAVMarks.Text = "0"
        txtPvPHonorESMarks.Text = "0"

        ' Honor cost per slot, the values CalculatePvPHonor and DetermineCompleted total.
        txtPvPHonorHead.Text = ""
        txtPvPHonorShoulder.Text = ""
        txtPvPHonorChest.Text = ""
        txtPvPHonorHands.Text = ""
        txtPvPHonorLegs.Text = ""
        txtPvPHonorWrist.Text = ""
        txtPvPHonorWaist.Text = ""
        txtPvPHonorFeet.Text = ""
        txtPvPHonorMain.Text = ""
        txtPvPHonorOffhand.Text = ""
        txtPvPHonorRanged.Text = ""
        txtPvPHonorBack.Text = ""
        txtPvPHonorNeck.Text = ""
        txtPvPHonorFinger1.Text = ""
        txtPvPHonorFinger2.Text = ""
        txtPvPHonorTrinket1.Text = ""
        txtPvPHonorTrinket2.Text = ""

        ' Marks needed per slot; these only count toward a tally while the slot's type combo has a
        ' selection.
        txtPvPHonorHeadMarks.Text = ""
        txtPvPHonorShoulderMarks.Text = ""
        txtPvPHonorChestMarks.Text = ""
        txtPvPHonorHandsMarks.Text = ""
        txtPvPHonorLegsMarks.Text = ""
        txtPvPHonorWristMarks.Text = ""
        txtPvPHonorWaistMarks.Text = ""
        txtPvPHonorFeetMarks.Text = ""
        txtPvPHonorMainMarks.Text = ""
        txtPvPHonorOffhandMarks.Text = ""
        txtPvPHonorRangedMarks.Text = ""
        txtPvPHonorBackMarks.Text = ""
        txtPvPHonorNeckMarks.Text = ""
        txtPvPHonorFinger1Marks.Text = ""
        txtPvPHonorFinger2Marks.Text = ""
        txtPvPHonorTrinket1Marks.Text = ""
        txtPvPHonorTrinket2Marks.Text = ""

        ' -1 leaves no mark type chosen, which matches no case in CalculatePvPHonor, so cleared
        ' slots add no marks.
        cmbPvPHonorHeadType.SelectedIndex = -1
        cmbPvPHonorShoulderType.SelectedIndex = -1
        cmbPvPHonorChestType.SelectedIndex = -1
        cmbPvPHonorHandsType.SelectedIndex = -1
        cmbPvPHonorLegsType.SelectedIndex = -1
        cmbPvPHonorWristType.SelectedIndex = -1
        cmbPvPHonorWaistType.SelectedIndex = -1
        cmbPvPHonorFeetType.SelectedIndex = -1
        cmbPvPHonorMainType.SelectedIndex = -1
        cmbPvPHonorOffhandType.SelectedIndex = -1
        cmbPvPHonorRangedType.SelectedIndex = -1
        cmbPvPHonorBackType.SelectedIndex = -1
        cmbPvPHonorNeckType.SelectedIndex = -1
        cmbPvPHonorFinger1Type.SelectedIndex = -1
        cmbPvPHonorFinger2Type.SelectedIndex = -1
        cmbPvPHonorTrinket1Type.SelectedIndex = -1
        cmbPvPHonorTrinket2Type.SelectedIndex = -1

        ' Unchecking marks every slot as not done, which puts its cost back among the honor still
        ' needed.
        chkPvPHonorHead.Checked = False
        chkPvPHonorShoulder.Checked = False
        chkPvPHonorChest.Checked = False
        chkPvPHonorHands.Checked = False
        chkPvPHonorLegs.Checked = False
        chkPvPHonorWrist.Checked = False
        chkPvPHonorWaist.Checked = False
        chkPvPHonorFeet.Checked = False
        chkPvPHonorMain.Checked = False
        chkPvPHonorOffhand.Checked = False
        chkPvPHonorRanged.Checked = False
        chkPvPHonorBack.Checked = False
        chkPvPHonorNeck.Checked = False
        chkPvPHonorFinger1.Checked = False
        chkPvPHonorFinger2.Checked = False
        chkPvPHonorTrinket1.Checked = False
        chkPvPHonorTrinket2.Checked = False

        ' Cleared after the check boxes, so if its text actually changes, the TextChanged it
        ' raises recalculates with every slot unchecked; an empty rate also turns off the days
        ' estimate, because Val gives 0.
        txtPvPHonorPerDay.Text = ""

    End Sub

End Class
