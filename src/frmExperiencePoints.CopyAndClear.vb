' Keeps the experience-points form's copy-to-clipboard action and its reset routine, both working
' on the same set of designer controls: 22 pairs of current/desired job-level spinners, merit
' fields, rate text boxes and total labels. The copy handler only reads those controls and turns
' them into a fixed-layout plain-text report. ClearExp only writes to them, putting each input
' back to its starting value. Because both work through the same controls, a copy made right after
' ClearExp lists no job lines, and its merit line shows whatever the cleared text boxes now hold.
Partial Public Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

#Region "Copy EXP"
    ''' <summary>
    ''' Builds a multi-line summary in one string and places it on the clipboard. Totals come first,
    ''' then earned and desired breakdowns, then merits, then one line per job that passes the
    ''' filter below. Every value is taken from the control's current text or value as shown on
    ''' screen. Nothing is recalculated here, so the labels must already have been filled in by
    ''' other code before the button is pressed.
    ''' </summary>
    Private Sub butCopyExp_Click(sender As System.Object, e As System.EventArgs) Handles butCopyExp.Click

        ' Grown by repeated concatenation. Each entry ends with vbNewLine (carriage return plus
        ' line feed), so the pasted text keeps one item per line.
        Dim clipBuffer As String

        '   EXP Totals
        clipBuffer = "Total EXP: " & lblExpTotalsEXP.Text & vbNewLine
        ' Dashed lines split the report into sections. Items inside a section get a two-space
        ' indent from Space(2).
        clipBuffer = clipBuffer & "---------" & vbNewLine
        clipBuffer = clipBuffer & "Earned EXP" & vbNewLine
        ' Label text is copied word for word, so any thousands separators or placeholder text in
        ' the label appear unchanged.
        clipBuffer = clipBuffer & Space(2) & "Job Levels: " & lblExpEarnedJobs.Text & vbNewLine
        clipBuffer = clipBuffer & Space(2) & "Merits: " & lblExpEarnedMerits.Text & vbNewLine
        clipBuffer = clipBuffer & Space(2) & "Overall: " & lblExpEarnedOverall.Text & vbNewLine
        clipBuffer = clipBuffer & "---------" & vbNewLine
        clipBuffer = clipBuffer & "Desired EXP" & vbNewLine
        clipBuffer = clipBuffer & Space(2) & "Job Levels: " & lblExpDesiredJobs.Text & vbNewLine
        clipBuffer = clipBuffer & Space(2) & "Merits: " & lblExpDesiredMerits.Text & vbNewLine
        clipBuffer = clipBuffer & Space(2) & "Overall: " & lblExpDesiredOverall.Text & vbNewLine

        '   Merits
        clipBuffer = clipBuffer & "---------" & vbNewLine
        clipBuffer = clipBuffer & "Merits" & vbNewLine
        ' Val reads only the leading numeric part of the text and stops at the first character it
        ' cannot parse, including a comma. So "7500" becomes "7,500" after Format, while "1,234"
        ' is read as 1 and empty text as 0. The "/10,000" part is literal text, not a computed
        ' limit.
        clipBuffer = clipBuffer & Space(2) & "Current: " & txtExpMeritsCurrent.Text & " (" & Format(Val(txtExpStoredLimitPoints.Text), "#,##0") & "/10,000)" & vbNewLine
        ' Value is a Decimal, so its plain ToString result is written here, for example "5".
        clipBuffer = clipBuffer & Space(2) & "Desired: " & numExpMeritsDesired.Value.ToString & vbNewLine

        '   Job Levels
        clipBuffer = clipBuffer & "---------" & vbNewLine
        clipBuffer = clipBuffer & "Job Levels" & vbNewLine
        ' A job appears only when its desired level is above 1. When desired is above current,
        ' both show, as in "  Warrior 50 > 75" for current 50 and desired 75. Otherwise only
        ' current shows: current 99 with desired 90 gives "  Warrior 99". With desired left at 1
        ' the job is skipped even if its current level is high.
        If numExpJobsDesired1.Value > 1 Then
            If numExpJobsDesired1.Value > numExpJobsCurrent1.Value Then
                clipBuffer = clipBuffer & Space(2) & "Warrior " & numExpJobsCurrent1.Value.ToString & " > " & numExpJobsDesired1.Value.ToString & vbNewLine
            Else
                ' Reached when desired is at or below current, including equal values such as 75
                ' and 75, so no target arrow is written.
                clipBuffer = clipBuffer & Space(2) & "Warrior " & numExpJobsCurrent1.Value.ToString & vbNewLine
            End If
        End If
        ' Every later block repeats the same two tests for the next numbered pair. The job name
        ' written for each pair comes only from the literal in that block. The order of the blocks
        ' sets the order of lines in the report.
        If numExpJobsDesired2.Value > 1 Then
            If numExpJobsDesired2.Value > numExpJobsCurrent2.Value Then
                clipBuffer = clipBuffer & Space(2) & "Monk " & numExpJobsCurrent2.Value.ToString & " > " & numExpJobsDesired2.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Monk " & numExpJobsCurrent2.Value.ToString & vbNewLine
            End If
        End If
        ' Only the desired spinner decides whether a line appears. Current is compared just to
        ' choose between the two formats.
        If numExpJobsDesired3.Value > 1 Then
            If numExpJobsDesired3.Value > numExpJobsCurrent3.Value Then
                clipBuffer = clipBuffer & Space(2) & "White Mage " & numExpJobsCurrent3.Value.ToString & " > " & numExpJobsDesired3.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "White Mage " & numExpJobsCurrent3.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired4.Value > 1 Then
            If numExpJobsDesired4.Value > numExpJobsCurrent4.Value Then
                clipBuffer = clipBuffer & Space(2) & "Black Mage " & numExpJobsCurrent4.Value.ToString & " > " & numExpJobsDesired4.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Black Mage " & numExpJobsCurrent4.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired5.Value > 1 Then
            If numExpJobsDesired5.Value > numExpJobsCurrent5.Value Then
                clipBuffer = clipBuffer & Space(2) & "Red Mage " & numExpJobsCurrent5.Value.ToString & " > " & numExpJobsDesired5.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Red Mage " & numExpJobsCurrent5.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired6.Value > 1 Then
            If numExpJobsDesired6.Value > numExpJobsCurrent6.Value Then
                clipBuffer = clipBuffer & Space(2) & "Thief " & numExpJobsCurrent6.Value.ToString & " > " & numExpJobsDesired6.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Thief " & numExpJobsCurrent6.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired7.Value > 1 Then
            If numExpJobsDesired7.Value > numExpJobsCurrent7.Value Then
                clipBuffer = clipBuffer & Space(2) & "Paladin " & numExpJobsCurrent7.Value.ToString & " > " & numExpJobsDesired7.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Paladin " & numExpJobsCurrent7.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired8.Value > 1 Then
            If numExpJobsDesired8.Value > numExpJobsCurrent8.Value Then
                clipBuffer = clipBuffer & Space(2) & "Dark Knight " & numExpJobsCurrent8.Value.ToString & " > " & numExpJobsDesired8.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Dark Knight " & numExpJobsCurrent8.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired9.Value > 1 Then
            If numExpJobsDesired9.Value > numExpJobsCurrent9.Value Then
                clipBuffer = clipBuffer & Space(2) & "Beastmaster " & numExpJobsCurrent9.Value.ToString & " > " & numExpJobsDesired9.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Beastmaster " & numExpJobsCurrent9.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired10.Value > 1 Then
            If numExpJobsDesired10.Value > numExpJobsCurrent10.Value Then
                clipBuffer = clipBuffer & Space(2) & "Bard " & numExpJobsCurrent10.Value.ToString & " > " & numExpJobsDesired10.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Bard " & numExpJobsCurrent10.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired11.Value > 1 Then
            If numExpJobsDesired11.Value > numExpJobsCurrent11.Value Then
                clipBuffer = clipBuffer & Space(2) & "Ranger " & numExpJobsCurrent11.Value.ToString & " > " & numExpJobsDesired11.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Ranger " & numExpJobsCurrent11.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired12.Value > 1 Then
            If numExpJobsDesired12.Value > numExpJobsCurrent12.Value Then
                clipBuffer = clipBuffer & Space(2) & "Samurai " & numExpJobsCurrent12.Value.ToString & " > " & numExpJobsDesired12.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Samurai " & numExpJobsCurrent12.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired13.Value > 1 Then
            If numExpJobsDesired13.Value > numExpJobsCurrent13.Value Then
                clipBuffer = clipBuffer & Space(2) & "Ninja " & numExpJobsCurrent13.Value.ToString & " > " & numExpJobsDesired13.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Ninja " & numExpJobsCurrent13.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired14.Value > 1 Then
            If numExpJobsDesired14.Value > numExpJobsCurrent14.Value Then
                clipBuffer = clipBuffer & Space(2) & "Dragoon " & numExpJobsCurrent14.Value.ToString & " > " & numExpJobsDesired14.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Dragoon " & numExpJobsCurrent14.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired15.Value > 1 Then
            If numExpJobsDesired15.Value > numExpJobsCurrent15.Value Then
                clipBuffer = clipBuffer & Space(2) & "Summoner " & numExpJobsCurrent15.Value.ToString & " > " & numExpJobsDesired15.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Summoner " & numExpJobsCurrent15.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired16.Value > 1 Then
            If numExpJobsDesired16.Value > numExpJobsCurrent16.Value Then
                clipBuffer = clipBuffer & Space(2) & "Blue Mage " & numExpJobsCurrent16.Value.ToString & " > " & numExpJobsDesired16.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Blue Mage " & numExpJobsCurrent16.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired17.Value > 1 Then
            If numExpJobsDesired17.Value > numExpJobsCurrent17.Value Then
                clipBuffer = clipBuffer & Space(2) & "Corsair " & numExpJobsCurrent17.Value.ToString & " > " & numExpJobsDesired17.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Corsair " & numExpJobsCurrent17.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired18.Value > 1 Then
            If numExpJobsDesired18.Value > numExpJobsCurrent18.Value Then
                clipBuffer = clipBuffer & Space(2) & "Puppetmaster " & numExpJobsCurrent18.Value.ToString & " > " & numExpJobsDesired18.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Puppetmaster " & numExpJobsCurrent18.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired19.Value > 1 Then
            If numExpJobsDesired19.Value > numExpJobsCurrent19.Value Then
                clipBuffer = clipBuffer & Space(2) & "Dancer " & numExpJobsCurrent19.Value.ToString & " > " & numExpJobsDesired19.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Dancer " & numExpJobsCurrent19.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired20.Value > 1 Then
            If numExpJobsDesired20.Value > numExpJobsCurrent20.Value Then
                clipBuffer = clipBuffer & Space(2) & "Scholar " & numExpJobsCurrent20.Value.ToString & " > " & numExpJobsDesired20.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Scholar " & numExpJobsCurrent20.Value.ToString & vbNewLine
            End If
        End If
        If numExpJobsDesired21.Value > 1 Then
            If numExpJobsDesired21.Value > numExpJobsCurrent21.Value Then
                clipBuffer = clipBuffer & Space(2) & "Geomancer " & numExpJobsCurrent21.Value.ToString & " > " & numExpJobsDesired21.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Geomancer " & numExpJobsCurrent21.Value.ToString & vbNewLine
            End If
        End If
        ' The last pair handled. Any further job needs its own block added here, plus matching
        ' resets in ClearExp.
        If numExpJobsDesired22.Value > 1 Then
            If numExpJobsDesired22.Value > numExpJobsCurrent22.Value Then
                clipBuffer = clipBuffer & Space(2) & "Rune Fencer " & numExpJobsCurrent22.Value.ToString & " > " & numExpJobsDesired22.Value.ToString & vbNewLine
            Else
                clipBuffer = clipBuffer & Space(2) & "Rune Fencer " & numExpJobsCurrent22.Value.ToString & vbNewLine
            End If
        End If


        ' The one-argument SetDataObject overload does not ask for the data to stay after the
        ' application exits. The text is available for pasting while the program runs.
        Clipboard.SetDataObject(clipBuffer)

    End Sub
#End Region

#Region "Clear"

    ''' <summary>
    ''' Puts the form's inputs back to their starting state, and can be called from anywhere in the
    ''' assembly. Setting a NumericUpDown Value outside its Minimum..Maximum range throws
    ''' ArgumentOutOfRangeException. So each spinner assigned 1 here must allow 1, and the merits
    ''' spinner must allow 0.
    ''' </summary>
    Friend Sub ClearExp()

        ' reset Jobs
        numExpJobsCurrent1.Value = 1
        numExpJobsCurrent2.Value = 1
        numExpJobsCurrent3.Value = 1
        numExpJobsCurrent4.Value = 1
        numExpJobsCurrent5.Value = 1
        numExpJobsCurrent6.Value = 1
        numExpJobsCurrent7.Value = 1
        numExpJobsCurrent8.Value = 1
        numExpJobsCurrent9.Value = 1
        numExpJobsCurrent10.Value = 1
        numExpJobsCurrent11.Value = 1
        numExpJobsCurrent12.Value = 1
        numExpJobsCurrent13.Value = 1
        numExpJobsCurrent14.Value = 1
        numExpJobsCurrent15.Value = 1
        numExpJobsCurrent16.Value = 1
        numExpJobsCurrent17.Value = 1
        numExpJobsCurrent18.Value = 1
        numExpJobsCurrent19.Value = 1
        numExpJobsCurrent20.Value = 1
        numExpJobsCurrent21.Value = 1
        numExpJobsCurrent22.Value = 1
        ' With every desired level set to 1, the copy handler's "greater than 1" test fails for
        ' all 22 jobs, so a report copied right after a clear has an empty job section.
        numExpJobsDesired1.Value = 1
        numExpJobsDesired2.Value = 1
        numExpJobsDesired3.Value = 1
        numExpJobsDesired4.Value = 1
        numExpJobsDesired5.Value = 1
        numExpJobsDesired6.Value = 1
        numExpJobsDesired7.Value = 1
        numExpJobsDesired8.Value = 1
        numExpJobsDesired9.Value = 1
        numExpJobsDesired10.Value = 1
        numExpJobsDesired11.Value = 1
        numExpJobsDesired12.Value = 1
        numExpJobsDesired13.Value = 1
        numExpJobsDesired14.Value = 1
        numExpJobsDesired15.Value = 1
        numExpJobsDesired16.Value = 1
        numExpJobsDesired17.Value = 1
        numExpJobsDesired18.Value = 1
        numExpJobsDesired19.Value = 1
        numExpJobsDesired20.Value = 1
        numExpJobsDesired21.Value = 1
        numExpJobsDesired22.Value = 1
        ' Each of the 22 buffer text boxes is emptied, matching the 22 job pairs reset above.
        txtExpJobsBuffer1.Text = ""
        txtExpJobsBuffer2.Text = ""
        txtExpJobsBuffer3.Text = ""
        txtExpJobsBuffer4.Text = ""
        txtExpJobsBuffer5.Text = ""
        txtExpJobsBuffer6.Text = ""
        txtExpJobsBuffer7.Text = ""
        txtExpJobsBuffer8.Text = ""
        txtExpJobsBuffer9.Text = ""
        txtExpJobsBuffer10.Text = ""
        txtExpJobsBuffer11.Text = ""
        txtExpJobsBuffer12.Text = ""
        txtExpJobsBuffer13.Text = ""
        txtExpJobsBuffer14.Text = ""
        txtExpJobsBuffer15.Text = ""
        txtExpJobsBuffer16.Text = ""
        txtExpJobsBuffer17.Text = ""
        txtExpJobsBuffer18.Text = ""
        txtExpJobsBuffer19.Text = ""
        txtExpJobsBuffer20.Text = ""
        txtExpJobsBuffer21.Text = ""
        txtExpJobsBuffer22.Text = ""

        ' reset Maat
        chkExpJobsMaat1.Checked = False
        ' The Maat check boxes run from 1 to 15, and all of them are unchecked here.
        chkExpJobsMaat2.Checked = False
        chkExpJobsMaat3.Checked = False
        chkExpJobsMaat4.Checked = False
        chkExpJobsMaat5.Checked = False
        chkExpJobsMaat6.Checked = False
        chkExpJobsMaat7.Checked = False
        chkExpJobsMaat8.Checked = False
        chkExpJobsMaat9.Checked = False
        chkExpJobsMaat10.Checked = False
        chkExpJobsMaat11.Checked = False
        chkExpJobsMaat12.Checked = False
        chkExpJobsMaat13.Checked = False
        chkExpJobsMaat14.Checked = False
        chkExpJobsMaat15.Checked = False

        ' reset Merits
        txtExpMeritsCurrent.Text = ""
        ' Desired merits reset to 0, while job levels above reset to 1.
        numExpMeritsDesired.Value = 0
        ' Emptied, so Val later reads it as 0 and the copy handler writes "(0/10,000)" until a new
        ' value is entered.
        txtExpStoredLimitPoints.Text = ""

        ' reset Hourly EXP
        txtExpPerHour.Text = ""

        ' reset EXP per Monster
        txtExpPerMonster.Text = ""

        ' reset time estimates
        lblExpTotalsHours.Text = "--"
        ' Both time-estimate labels show "--" as placeholder text. The total, earned and desired
        ' EXP labels read by the copy handler are not written here.
        lblExpTotalsKills.Text = "--"

    End Sub

#End Region

End Class
