' Tallies experience for 22 jobs plus merit points, compares the total with the levels and merits
' the user is aiming for, and reports what is left to earn, in EXP, hours at a given rate and
' monster kills. All state lives in the controls themselves, as the form declares no fields. Each
' level, buffer or goal handler first enforces its pairing rule (goal at or above current level,
' buffer open only at LevelLimit) and then calls CalculateExp. CalculateExp re-reads every
' control, rewrites every total label and finishes with MaatsCap. MaatsCap enables a checkbox for
' each of the first 15 jobs at level 70 or more and counts the available and ticked boxes. Because
' the handlers assign to each other's controls, one user edit sets off nested ValueChanged and
' TextChanged events, and each of them recalculates.
Partial Public Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires every time the form gains activation, not only when it first opens, so the string is
    ''' passed to frmFFXI.MarkDisplayedForm again whenever the user switches back to this window.
    ''' </summary>
    Private Sub frmExperiencePoints_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        frmFFXI.MarkDisplayedForm("Experience Points")
    End Sub

#Region "Other Job Calculations"

    ''' <summary>
    ''' Recomputes every total from the inputs. Earned counts the current levels (plus each level-99
    ''' buffer) and the merits spent, each worth 10,000 limit points, plus the stored limit points;
    ''' desired counts the desired levels and merits. The completion totals show what remains, the
    ''' hours it takes at the per-hour rate (in thousands) and the kills at the per-monster rate,
    ''' "--" while a rate is 0. Every input's change handler calls it, also while
    ''' InitializeComponent is still setting the first values, when a level can still read 0
    ''' (ReturnExp counts it as 0 EXP).
    ''' </summary>
    Private Sub CalculateExp()
        ' The three arrays are parallel: index 0 holds job 1's current level, desired level and
        ' buffer box, and index 21 holds job 22's. A new job must be added to all three at the
        ' same position. Otherwise the loop pairs the wrong controls, or reads past the end of a
        ' shorter array, because it runs to jobsCurrent.Length - 1.
        Dim jobsCurrent() As NumericUpDown = {numExpJobsCurrent1, numExpJobsCurrent2, numExpJobsCurrent3, numExpJobsCurrent4, numExpJobsCurrent5, numExpJobsCurrent6, numExpJobsCurrent7, numExpJobsCurrent8, numExpJobsCurrent9, numExpJobsCurrent10, numExpJobsCurrent11, numExpJobsCurrent12, numExpJobsCurrent13, numExpJobsCurrent14, numExpJobsCurrent15, numExpJobsCurrent16, numExpJobsCurrent17, numExpJobsCurrent18, numExpJobsCurrent19, numExpJobsCurrent20, numExpJobsCurrent21, numExpJobsCurrent22}
        Dim jobsDesired() As NumericUpDown = {numExpJobsDesired1, numExpJobsDesired2, numExpJobsDesired3, numExpJobsDesired4, numExpJobsDesired5, numExpJobsDesired6, numExpJobsDesired7, numExpJobsDesired8, numExpJobsDesired9, numExpJobsDesired10, numExpJobsDesired11, numExpJobsDesired12, numExpJobsDesired13, numExpJobsDesired14, numExpJobsDesired15, numExpJobsDesired16, numExpJobsDesired17, numExpJobsDesired18, numExpJobsDesired19, numExpJobsDesired20, numExpJobsDesired21, numExpJobsDesired22}
        Dim jobsBuffer() As TextBox = {txtExpJobsBuffer1, txtExpJobsBuffer2, txtExpJobsBuffer3, txtExpJobsBuffer4, txtExpJobsBuffer5, txtExpJobsBuffer6, txtExpJobsBuffer7, txtExpJobsBuffer8, txtExpJobsBuffer9, txtExpJobsBuffer10, txtExpJobsBuffer11, txtExpJobsBuffer12, txtExpJobsBuffer13, txtExpJobsBuffer14, txtExpJobsBuffer15, txtExpJobsBuffer16, txtExpJobsBuffer17, txtExpJobsBuffer18, txtExpJobsBuffer19, txtExpJobsBuffer20, txtExpJobsBuffer21, txtExpJobsBuffer22}
        ' Level counts are Integer sums of the spin boxes. The EXP sums are Double because Val
        ' returns Double and they are added to its results.
        Dim earnedLevels As Integer = 0
        Dim desiredLevels As Integer = 0
        Dim earnedJobs As Double = 0
        Dim desiredJobs As Double = 0

        ' Each pass adds one job's current and desired levels to the level counts, and the EXP for
        ' those levels to the EXP sums, so both sides cover the same 22 jobs.
        For job As Integer = 0 To jobsCurrent.Length - 1
            earnedLevels += CInt(jobsCurrent(job).Value)
            desiredLevels += CInt(jobsDesired(job).Value)
            ' Only the earned side gets the buffer; the desired side has none. An empty box, which
            ' is what the current-level handlers leave in a disabled buffer, adds 0 because
            ' Val("") is 0. Val reads only the leading digits, so text like "12ab" would add 12.
            earnedJobs += ffcExperience.ReturnExp(CInt(jobsCurrent(job).Value)) + Val(jobsBuffer(job).Text)
            desiredJobs += ffcExperience.ReturnExp(CInt(jobsDesired(job).Value))
        Next

        ' Example: 3 merits and 2,500 stored limit points give 3 × 10,000 + 2,500 = 32,500 earned.
        ' Both come from text boxes through Val, so a blank box counts as 0.
        Dim earnedMerits As Double = Val(txtExpMeritsCurrent.Text) * 10000 + Val(txtExpStoredLimitPoints.Text)
        ' The spin box Value is Decimal, and the product is converted to Double on assignment, so
        ' 5 desired merits become 50,000.
        Dim desiredMerits As Double = numExpMeritsDesired.Value * 10000
        ' What is already held beyond the goal leaves nothing to earn, not a negative amount.
        Dim remaining As Double = Math.Max(0, (desiredJobs + desiredMerits) - (earnedJobs + earnedMerits))

        ' Every label is rebuilt from scratch on each call, so the display reflects only the
        ' controls' present values. Format with "#,##0" rounds to a whole number and adds group
        ' separators for the current culture. In an English culture, 1234567.6 shows as 1,234,568.
        lblExpEarnedLevels.Text = earnedLevels.ToString()
        lblExpEarnedJobs.Text = Format(earnedJobs, "#,##0")
        lblExpEarnedMerits.Text = Format(earnedMerits, "#,##0")
        lblExpEarnedOverall.Text = Format(earnedJobs + earnedMerits, "#,##0")
        lblExpDesiredLevels.Text = desiredLevels.ToString()
        lblExpDesiredJobs.Text = Format(desiredJobs, "#,##0")
        lblExpDesiredMerits.Text = Format(desiredMerits, "#,##0")
        lblExpDesiredOverall.Text = Format(desiredJobs + desiredMerits, "#,##0")
        lblExpTotalsEXP.Text = Format(remaining, "#,##0")

        ' A blank or zero rate makes Val return 0, and dividing by it would give an infinite hour
        ' count. The label shows "--" instead.
        If Val(txtExpPerHour.Text) = 0 Then
            lblExpTotalsHours.Text = "--"
        Else
            ' The rate box is taken as thousands per hour. Example: 600,000 remaining at a rate of
            ' 20 is 600,000 / 20,000 = 30.0 hours. At a rate of 7 it is 85.714…, which shows as
            ' 85.7 hours.
            lblExpTotalsHours.Text = Format(remaining / (Val(txtExpPerHour.Text) * 1000), "#,##0.0") & " hours"
        End If
        ' The per-monster box is read the same way, with the same "--" for a blank or zero value.
        If Val(txtExpPerMonster.Text) = 0 Then
            lblExpTotalsKills.Text = "--"
        Else
            ' Ceiling rounds up, because a partial kill still needs a whole kill. Example: 600,000
            ' at 250 per monster is exactly 2,400. At 260 it is 2,307.69, which becomes 2,308.
            lblExpTotalsKills.Text = Format(Math.Ceiling(remaining / Val(txtExpPerMonster.Text)), "#,##0")
        End If

        ' MaatsCap runs after the totals, so every recalculation also refreshes the checkbox
        ' states and counts. In the shown code this is the only place it is called from.
        MaatsCap()
    End Sub

#Region "Maat's Caps"
    ''' <summary>
    ''' Only jobs 1 to 15 take part. Each of those current levels decides whether its checkbox can
    ''' be used, and the two labels show how many jobs qualify and how many boxes are ticked.
    ''' </summary>
    Private Sub MaatsCap()
        Dim intMaatsCapAvailable As Integer = 0
        Dim intMaatsCapCompleted As Integer = 0

        ' Each call sets the checkbox's Enabled state and also returns 1 or 0, so the sum is the
        ' number of these 15 jobs at level 70 or above. With jobs 1 and 4 at 75 and the rest
        ' lower, the sum is 2.
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent1, chkExpJobsMaat1)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent2, chkExpJobsMaat2)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent3, chkExpJobsMaat3)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent4, chkExpJobsMaat4)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent5, chkExpJobsMaat5)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent6, chkExpJobsMaat6)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent7, chkExpJobsMaat7)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent8, chkExpJobsMaat8)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent9, chkExpJobsMaat9)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent10, chkExpJobsMaat10)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent11, chkExpJobsMaat11)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent12, chkExpJobsMaat12)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent13, chkExpJobsMaat13)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent14, chkExpJobsMaat14)
        intMaatsCapAvailable += EnableMaatCheckbox(numExpJobsCurrent15, chkExpJobsMaat15)

        ' Boxes are counted by their Checked state alone, read after the enabling pass above;
        ' Enabled plays no part in this count.
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat1)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat2)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat3)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat4)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat5)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat6)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat7)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat8)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat9)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat10)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat11)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat12)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat13)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat14)
        intMaatsCapCompleted += ReturnMaatCompleted(chkExpJobsMaat15)

        ' Both counts are plain integers of at most 15, written out without number formatting.
        lblExpMaatAvailable.Text = intMaatsCapAvailable.ToString()
        lblExpMaatCompleted.Text = intMaatsCapCompleted.ToString()
    End Sub
    ''' <summary>
    ''' The threshold is inclusive: level 69 disables the box and returns 0, and level 70 enables it
    ''' and returns 1. The return value lets MaatsCap enable and count in one call per job.
    ''' </summary>
    Private Function EnableMaatCheckbox(ByRef numJobLevel As NumericUpDown, ByRef chkMaatCheckbox As CheckBox) As Integer
        If numJobLevel.Value >= 70 Then
            chkMaatCheckbox.Enabled = True
            Return 1
        Else
            chkMaatCheckbox.Enabled = False
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns 1 for a ticked box and 0 otherwise, so summing over the boxes gives the ticked
    ''' count.
    ''' </summary>
    Private Function ReturnMaatCompleted(ByRef chkMaatCheckbox As CheckBox) As Integer
        If chkMaatCheckbox.Checked = True Then
            Return 1
        Else
            Return 0
        End If
    End Function
#End Region

#End Region

#Region "Other Job TextChanged Events."
    '
    ' WARNING: Do not add or change the control names without changing the calculation.
    ' Changing the individual language is not a problem, but try not change the names of the variables.
    '

    Private Sub numExpJobsCurrent1_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent1.ValueChanged
        ' Raising the current level above the goal lifts the goal with it, keeping desired at or
        ' above current for this job. The assignment fires numExpJobsDesired1_ValueChanged, which
        ' finds desired no longer below current, leaves current alone and recalculates. The
        ' CalculateExp call at the end then runs again with the same result.
        If numExpJobsCurrent1.Value > numExpJobsDesired1.Value Then
            numExpJobsDesired1.Value = numExpJobsCurrent1.Value
        End If
        ' The buffer field is open only at the level cap, LevelLimit. The TextChanged clamp uses the
        ' same constant through LevelTNL(LevelLimit), so the two stay together.
        If numExpJobsCurrent1.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer1.Enabled = True
        Else
            ' The text is cleared before the box is disabled. That way an amount typed at the cap
            ' stops counting as earned EXP once the level leaves the cap. Clearing also fires
            ' txtExpJobsBuffer1_TextChanged, which recalculates on its own.
            txtExpJobsBuffer1.Text = ""
            txtExpJobsBuffer1.Enabled = False
        End If
        ' Runs after both adjustments, so the totals see the final goal value and buffer text for
        ' this job.
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same two steps as job 1, on job 2's controls. The goal follows a rising level first, then
    ''' the buffer is opened or cleared and closed against LevelLimit.
    ''' </summary>
    Private Sub numExpJobsCurrent2_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent2.ValueChanged
        ' Example: current level 2 moves from 50 to 60 while its goal is 55. The goal becomes 60,
        ' so this job's desired EXP equals its earned EXP in the totals.
        If numExpJobsCurrent2.Value > numExpJobsDesired2.Value Then
            numExpJobsDesired2.Value = numExpJobsCurrent2.Value
        End If
        ' Equality, not "at least", opens the buffer. Any level other than LevelLimit clears and
        ' closes it.
        If numExpJobsCurrent2.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer2.Enabled = True
        Else
            txtExpJobsBuffer2.Text = ""
            txtExpJobsBuffer2.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 3's level handler. Changing the goal inside it triggers the goal's handler before this
    ''' handler reaches its own recalculation.
    ''' </summary>
    Private Sub numExpJobsCurrent3_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent3.ValueChanged
        If numExpJobsCurrent3.Value > numExpJobsDesired3.Value Then
            numExpJobsDesired3.Value = numExpJobsCurrent3.Value
        End If
        If numExpJobsCurrent3.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer3.Enabled = True
        Else
            txtExpJobsBuffer3.Text = ""
            txtExpJobsBuffer3.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 4's level handler. The goal assignment happens only when the level passes it, so
    ''' lowering the level leaves the goal where it was.
    ''' </summary>
    Private Sub numExpJobsCurrent4_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent4.ValueChanged
        If numExpJobsCurrent4.Value > numExpJobsDesired4.Value Then
            numExpJobsDesired4.Value = numExpJobsCurrent4.Value
        End If
        If numExpJobsCurrent4.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer4.Enabled = True
        Else
            txtExpJobsBuffer4.Text = ""
            txtExpJobsBuffer4.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 5's level handler, with the same goal-then-buffer order.
    ''' </summary>
    Private Sub numExpJobsCurrent5_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent5.ValueChanged
        If numExpJobsCurrent5.Value > numExpJobsDesired5.Value Then
            numExpJobsDesired5.Value = numExpJobsCurrent5.Value
        End If
        If numExpJobsCurrent5.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer5.Enabled = True
        Else
            txtExpJobsBuffer5.Text = ""
            txtExpJobsBuffer5.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 6's level handler. Lowering the level by one from LevelLimit empties the buffer at once,
    ''' so earned EXP drops by the buffer amount as well as by the level's EXP.
    ''' </summary>
    Private Sub numExpJobsCurrent6_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent6.ValueChanged
        If numExpJobsCurrent6.Value > numExpJobsDesired6.Value Then
            numExpJobsDesired6.Value = numExpJobsCurrent6.Value
        End If
        If numExpJobsCurrent6.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer6.Enabled = True
        Else
            txtExpJobsBuffer6.Text = ""
            txtExpJobsBuffer6.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 7's level handler, with the same pairing rules as job 1.
    ''' </summary>
    Private Sub numExpJobsCurrent7_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent7.ValueChanged
        If numExpJobsCurrent7.Value > numExpJobsDesired7.Value Then
            numExpJobsDesired7.Value = numExpJobsCurrent7.Value
        End If
        If numExpJobsCurrent7.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer7.Enabled = True
        Else
            txtExpJobsBuffer7.Text = ""
            txtExpJobsBuffer7.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 8's level handler. Its buffer box enables only at exactly LevelLimit.
    ''' </summary>
    Private Sub numExpJobsCurrent8_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent8.ValueChanged
        If numExpJobsCurrent8.Value > numExpJobsDesired8.Value Then
            numExpJobsDesired8.Value = numExpJobsCurrent8.Value
        End If
        If numExpJobsCurrent8.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer8.Enabled = True
        Else
            txtExpJobsBuffer8.Text = ""
            txtExpJobsBuffer8.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 9's level handler, keeping goal 9 at or above current level 9.
    ''' </summary>
    Private Sub numExpJobsCurrent9_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsCurrent9.ValueChanged
        If numExpJobsCurrent9.Value > numExpJobsDesired9.Value Then
            numExpJobsDesired9.Value = numExpJobsCurrent9.Value
        End If
        If numExpJobsCurrent9.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer9.Enabled = True
        Else
            txtExpJobsBuffer9.Text = ""
            txtExpJobsBuffer9.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 10's level handler. It is the last of the jobs whose buffer box also has a TextChanged
    ''' handler in this form.
    ''' </summary>
    Private Sub numExpJobsCurrent10_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent10.ValueChanged
        If numExpJobsCurrent10.Value > numExpJobsDesired10.Value Then
            numExpJobsDesired10.Value = numExpJobsCurrent10.Value
        End If
        If numExpJobsCurrent10.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer10.Enabled = True
        Else
            txtExpJobsBuffer10.Text = ""
            txtExpJobsBuffer10.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 11's level handler. The final CalculateExp call is what brings the cleared buffer into
    ''' the totals.
    ''' </summary>
    Private Sub numExpJobsCurrent11_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent11.ValueChanged
        If numExpJobsCurrent11.Value > numExpJobsDesired11.Value Then
            numExpJobsDesired11.Value = numExpJobsCurrent11.Value
        End If
        If numExpJobsCurrent11.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer11.Enabled = True
        Else
            txtExpJobsBuffer11.Text = ""
            txtExpJobsBuffer11.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 12's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent12_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent12.ValueChanged
        If numExpJobsCurrent12.Value > numExpJobsDesired12.Value Then
            numExpJobsDesired12.Value = numExpJobsCurrent12.Value
        End If
        If numExpJobsCurrent12.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer12.Enabled = True
        Else
            txtExpJobsBuffer12.Text = ""
            txtExpJobsBuffer12.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 13's level handler. Jobs 1 to 15 also feed the checkbox count through MaatsCap, so a
    ''' level change here can enable or disable chkExpJobsMaat13.
    ''' </summary>
    Private Sub numExpJobsCurrent13_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent13.ValueChanged
        If numExpJobsCurrent13.Value > numExpJobsDesired13.Value Then
            numExpJobsDesired13.Value = numExpJobsCurrent13.Value
        End If
        If numExpJobsCurrent13.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer13.Enabled = True
        Else
            txtExpJobsBuffer13.Text = ""
            txtExpJobsBuffer13.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 14's level handler. Crossing 70 in either direction changes the available count shown
    ''' after recalculation.
    ''' </summary>
    Private Sub numExpJobsCurrent14_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent14.ValueChanged
        If numExpJobsCurrent14.Value > numExpJobsDesired14.Value Then
            numExpJobsDesired14.Value = numExpJobsCurrent14.Value
        End If
        If numExpJobsCurrent14.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer14.Enabled = True
        Else
            txtExpJobsBuffer14.Text = ""
            txtExpJobsBuffer14.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 15's level handler. It is the last job whose level is checked against 70 in MaatsCap.
    ''' </summary>
    Private Sub numExpJobsCurrent15_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent15.ValueChanged
        If numExpJobsCurrent15.Value > numExpJobsDesired15.Value Then
            numExpJobsDesired15.Value = numExpJobsCurrent15.Value
        End If
        If numExpJobsCurrent15.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer15.Enabled = True
        Else
            txtExpJobsBuffer15.Text = ""
            txtExpJobsBuffer15.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 16's level handler. Jobs 16 to 22 contribute EXP and levels but have no checkbox.
    ''' </summary>
    Private Sub numExpJobsCurrent16_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent16.ValueChanged
        If numExpJobsCurrent16.Value > numExpJobsDesired16.Value Then
            numExpJobsDesired16.Value = numExpJobsCurrent16.Value
        End If
        If numExpJobsCurrent16.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer16.Enabled = True
        Else
            txtExpJobsBuffer16.Text = ""
            txtExpJobsBuffer16.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 17's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent17_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent17.ValueChanged
        If numExpJobsCurrent17.Value > numExpJobsDesired17.Value Then
            numExpJobsDesired17.Value = numExpJobsCurrent17.Value
        End If
        If numExpJobsCurrent17.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer17.Enabled = True
        Else
            txtExpJobsBuffer17.Text = ""
            txtExpJobsBuffer17.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 18's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent18_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent18.ValueChanged
        If numExpJobsCurrent18.Value > numExpJobsDesired18.Value Then
            numExpJobsDesired18.Value = numExpJobsCurrent18.Value
        End If
        If numExpJobsCurrent18.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer18.Enabled = True
        Else
            txtExpJobsBuffer18.Text = ""
            txtExpJobsBuffer18.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 19's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent19_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent19.ValueChanged
        If numExpJobsCurrent19.Value > numExpJobsDesired19.Value Then
            numExpJobsDesired19.Value = numExpJobsCurrent19.Value
        End If
        If numExpJobsCurrent19.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer19.Enabled = True
        Else
            txtExpJobsBuffer19.Text = ""
            txtExpJobsBuffer19.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 20's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent20_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent20.ValueChanged
        If numExpJobsCurrent20.Value > numExpJobsDesired20.Value Then
            numExpJobsDesired20.Value = numExpJobsCurrent20.Value
        End If
        If numExpJobsCurrent20.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer20.Enabled = True
        Else
            txtExpJobsBuffer20.Text = ""
            txtExpJobsBuffer20.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 21's level handler, with the same goal and buffer rules.
    ''' </summary>
    Private Sub numExpJobsCurrent21_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent21.ValueChanged
        If numExpJobsCurrent21.Value > numExpJobsDesired21.Value Then
            numExpJobsDesired21.Value = numExpJobsCurrent21.Value
        End If
        If numExpJobsCurrent21.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer21.Enabled = True
        Else
            txtExpJobsBuffer21.Text = ""
            txtExpJobsBuffer21.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 22's level handler. It matches the last entry in each of the three arrays in
    ''' CalculateExp.
    ''' </summary>
    Private Sub numExpJobsCurrent22_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsCurrent22.ValueChanged
        If numExpJobsCurrent22.Value > numExpJobsDesired22.Value Then
            numExpJobsDesired22.Value = numExpJobsCurrent22.Value
        End If
        If numExpJobsCurrent22.Value = ffcExperience.LevelLimit Then
            txtExpJobsBuffer22.Enabled = True
        Else
            txtExpJobsBuffer22.Text = ""
            txtExpJobsBuffer22.Enabled = False
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Goal handlers enforce the other half of the pairing: the current level never stays above the
    ''' goal.
    ''' </summary>
    Private Sub numExpJobsDesired1_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired1.ValueChanged
        ' Lowering the goal below the current level pulls the current level down to it. That fires
        ' numExpJobsCurrent1_ValueChanged, which finds current no longer above desired. That
        ' handler re-checks the buffer against LevelLimit, clearing it if the job left the cap,
        ' and recalculates; this handler then recalculates once more.
        If numExpJobsDesired1.Value < numExpJobsCurrent1.Value Then
            numExpJobsCurrent1.Value = numExpJobsDesired1.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 2's goal handler. Raising a goal only recalculates, since current is already below it.
    ''' </summary>
    Private Sub numExpJobsDesired2_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired2.ValueChanged
        If numExpJobsDesired2.Value < numExpJobsCurrent2.Value Then
            numExpJobsCurrent2.Value = numExpJobsDesired2.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired3_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired3.ValueChanged
        If numExpJobsDesired3.Value < numExpJobsCurrent3.Value Then
            numExpJobsCurrent3.Value = numExpJobsDesired3.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 4's goal handler. Setting the goal equal to the current level changes nothing else and
    ''' leaves no EXP still to earn for this job.
    ''' </summary>
    Private Sub numExpJobsDesired4_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired4.ValueChanged
        If numExpJobsDesired4.Value < numExpJobsCurrent4.Value Then
            numExpJobsCurrent4.Value = numExpJobsDesired4.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired5_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired5.ValueChanged
        If numExpJobsDesired5.Value < numExpJobsCurrent5.Value Then
            numExpJobsCurrent5.Value = numExpJobsDesired5.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 6's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired6_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired6.ValueChanged
        If numExpJobsDesired6.Value < numExpJobsCurrent6.Value Then
            numExpJobsCurrent6.Value = numExpJobsDesired6.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired7_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired7.ValueChanged
        If numExpJobsDesired7.Value < numExpJobsCurrent7.Value Then
            numExpJobsCurrent7.Value = numExpJobsDesired7.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 8's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired8_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired8.ValueChanged
        If numExpJobsDesired8.Value < numExpJobsCurrent8.Value Then
            numExpJobsCurrent8.Value = numExpJobsDesired8.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired9_ValueChanged(sender As Object, _
                                                e As System.EventArgs) Handles numExpJobsDesired9.ValueChanged
        If numExpJobsDesired9.Value < numExpJobsCurrent9.Value Then
            numExpJobsCurrent9.Value = numExpJobsDesired9.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 10's goal handler. A pull-down can clear buffer 10, which runs
    ''' txtExpJobsBuffer10_TextChanged inside this call.
    ''' </summary>
    Private Sub numExpJobsDesired10_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired10.ValueChanged
        If numExpJobsDesired10.Value < numExpJobsCurrent10.Value Then
            numExpJobsCurrent10.Value = numExpJobsDesired10.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired11_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired11.ValueChanged
        If numExpJobsDesired11.Value < numExpJobsCurrent11.Value Then
            numExpJobsCurrent11.Value = numExpJobsDesired11.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 12's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired12_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired12.ValueChanged
        If numExpJobsDesired12.Value < numExpJobsCurrent12.Value Then
            numExpJobsCurrent12.Value = numExpJobsDesired12.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired13_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired13.ValueChanged
        If numExpJobsDesired13.Value < numExpJobsCurrent13.Value Then
            numExpJobsCurrent13.Value = numExpJobsDesired13.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 14's goal handler. A pull-down below 70 also disables chkExpJobsMaat14 during the
    ''' recalculation.
    ''' </summary>
    Private Sub numExpJobsDesired14_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired14.ValueChanged
        If numExpJobsDesired14.Value < numExpJobsCurrent14.Value Then
            numExpJobsCurrent14.Value = numExpJobsDesired14.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired15_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired15.ValueChanged
        If numExpJobsDesired15.Value < numExpJobsCurrent15.Value Then
            numExpJobsCurrent15.Value = numExpJobsDesired15.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 16's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired16_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired16.ValueChanged
        If numExpJobsDesired16.Value < numExpJobsCurrent16.Value Then
            numExpJobsCurrent16.Value = numExpJobsDesired16.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired17_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired17.ValueChanged
        If numExpJobsDesired17.Value < numExpJobsCurrent17.Value Then
            numExpJobsCurrent17.Value = numExpJobsDesired17.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 18's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired18_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired18.ValueChanged
        If numExpJobsDesired18.Value < numExpJobsCurrent18.Value Then
            numExpJobsCurrent18.Value = numExpJobsDesired18.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired19_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired19.ValueChanged
        If numExpJobsDesired19.Value < numExpJobsCurrent19.Value Then
            numExpJobsCurrent19.Value = numExpJobsDesired19.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 20's goal handler, with the same pull-down rule.
    ''' </summary>
    Private Sub numExpJobsDesired20_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired20.ValueChanged
        If numExpJobsDesired20.Value < numExpJobsCurrent20.Value Then
            numExpJobsCurrent20.Value = numExpJobsDesired20.Value
        End If
        CalculateExp()
    End Sub

    Private Sub numExpJobsDesired21_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired21.ValueChanged
        If numExpJobsDesired21.Value < numExpJobsCurrent21.Value Then
            numExpJobsCurrent21.Value = numExpJobsDesired21.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Job 22's goal handler, the last of the pairing handlers.
    ''' </summary>
    Private Sub numExpJobsDesired22_ValueChanged(sender As Object, _
                                                 e As System.EventArgs) Handles numExpJobsDesired22.ValueChanged
        If numExpJobsDesired22.Value < numExpJobsCurrent22.Value Then
            numExpJobsCurrent22.Value = numExpJobsDesired22.Value
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' One handler serves all 22 buffer boxes and filters keystrokes only. The value checks happen
    ''' in the TextChanged handlers.
    ''' </summary>
    Private Sub txtExpJobsBuffer_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpJobsBuffer1.KeyPress, txtExpJobsBuffer2.KeyPress, txtExpJobsBuffer3.KeyPress, txtExpJobsBuffer4.KeyPress, txtExpJobsBuffer5.KeyPress, txtExpJobsBuffer6.KeyPress, txtExpJobsBuffer7.KeyPress, txtExpJobsBuffer8.KeyPress, txtExpJobsBuffer9.KeyPress, txtExpJobsBuffer10.KeyPress, txtExpJobsBuffer11.KeyPress, txtExpJobsBuffer12.KeyPress, txtExpJobsBuffer13.KeyPress, txtExpJobsBuffer14.KeyPress, txtExpJobsBuffer15.KeyPress, txtExpJobsBuffer16.KeyPress, txtExpJobsBuffer17.KeyPress, txtExpJobsBuffer18.KeyPress, txtExpJobsBuffer19.KeyPress, txtExpJobsBuffer20.KeyPress, txtExpJobsBuffer21.KeyPress, txtExpJobsBuffer22.KeyPress


        ' Setting Handled drops the keystroke, so only characters IsNumeric accepts, such as '0'
        ' to '9', and Backspace reach the box. Minus signs, decimal points and group separators
        ' cannot be typed.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = Microsoft.VisualBasic.vbBack Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Caps the stored amount at one below LevelTNL(LevelLimit), so the buffer always stays under
    ''' that amount. For example, were LevelTNL(LevelLimit) 1000, typing 1200 would leave 999 in
    ''' the box.
    ''' </summary>
    Private Sub txtExpJobsBuffer1_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer1.TextChanged
        ' Assigning Text inside its own TextChanged raises the event again. On that pass Val
        ' equals the cap minus 1, not more, so the clamp stops after one round, and CalculateExp
        ' runs on both passes.
        If Val(txtExpJobsBuffer1.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer1.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        ' Recalculates on every keystroke. It also runs when numExpJobsCurrent1_ValueChanged
        ' clears this box as the level leaves the cap.
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 2's buffer. An empty box gives Val 0, which is under the cap, so deleting
    ''' the text just recalculates with no buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer2_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer2.TextChanged
        If Val(txtExpJobsBuffer2.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer2.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 3's buffer, reading the cap from LevelTNL(LevelLimit) on each change.
    ''' </summary>
    Private Sub txtExpJobsBuffer3_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer3.TextChanged
        If Val(txtExpJobsBuffer3.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer3.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 4's buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer4_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer4.TextChanged
        If Val(txtExpJobsBuffer4.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer4.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 5's buffer. Typing one digit too many replaces the whole text with the
    ''' cap minus 1.
    ''' </summary>
    Private Sub txtExpJobsBuffer5_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer5.TextChanged
        If Val(txtExpJobsBuffer5.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer5.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 6's buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer6_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer6.TextChanged
        If Val(txtExpJobsBuffer6.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer6.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 7's buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer7_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer7.TextChanged
        If Val(txtExpJobsBuffer7.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer7.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 8's buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer8_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer8.TextChanged
        If Val(txtExpJobsBuffer8.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer8.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 9's buffer.
    ''' </summary>
    Private Sub txtExpJobsBuffer9_TextChanged(sender As Object, _
                                              e As System.EventArgs) Handles txtExpJobsBuffer9.TextChanged
        If Val(txtExpJobsBuffer9.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer9.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Same clamp for job 10's buffer. The value it leaves is what CalculateExp adds to earned EXP
    ''' for job 10.
    ''' </summary>
    Private Sub txtExpJobsBuffer10_TextChanged(sender As Object, _
                                               e As System.EventArgs) Handles txtExpJobsBuffer10.TextChanged
        If Val(txtExpJobsBuffer10.Text) > (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1) Then
            txtExpJobsBuffer10.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

#End Region

End Class
