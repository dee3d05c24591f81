''' <summary>
''' Sets values on the Experience Points window and checks the totals it computes, its clipboard
''' copy, Clear and Clear All, and saving and opening its .ffc file. The constructor opens the
''' window from the toolbar of a fresh main window. Dispose closes that window and deletes the
''' test's temp file, which only the save and open tests write.
''' </summary>
Public Class ExperiencePointsTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly Exp As frmExperiencePoints
    ''' <summary>
    ''' A new GUID per test instance keeps tests from sharing a save file.
    ''' </summary>
    Private ReadOnly FileName As String = Path.Combine(Path.GetTempPath(), "exp-" & Guid.NewGuid().ToString("N") & ".ffc")

    Public Sub New()
        Main.tsbExperiencePoints.PerformClick()
        Application.DoEvents()
        Exp = Main.MdiChildren.OfType(Of frmExperiencePoints)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        File.Delete(FileName)
    End Sub

    Private Function Levels(ByVal prefix As String) As Decimal()
        ' Reads rows 1 to 22 by control name, so a comparison covers every row; Single fails if a
        ' name is missing or repeated.
        Return Enumerable.Range(1, 22).Select(Function(row) DirectCast(Exp.Controls.Find(prefix & row, True).Single(), NumericUpDown).Value).ToArray()
    End Function

    <Fact>
    Public Sub TotalsCountTwoJobsLevelsMeritsRatesAndMaat()
        Exp.numExpJobsCurrent1.Value = 70
        Exp.numExpJobsDesired1.Value = 72
        Exp.numExpJobsCurrent2.Value = 50
        Exp.numExpJobsDesired2.Value = 52
        Exp.txtExpMeritsCurrent.Text = "2"
        Exp.numExpMeritsDesired.Value = 5
        Exp.txtExpStoredLimitPoints.Text = "2500"
        Exp.txtExpPerHour.Text = "10"
        Exp.txtExpPerMonster.Text = "200"
        Exp.chkExpJobsMaat1.Checked = True

        ' The other twenty rows stay at level 1, so earned levels are 70 + 50 + 20 = 140 and
        ' desired 72 + 52 + 20 = 144; merits count 10,000 each plus stored limit points, 2 ×
        ' 10,000 + 2,500 = 22,500, against 5 × 10,000 = 50,000.
        Assert.Equal({"140", "846,900", "22,500", "869,400"}, {Exp.lblExpEarnedLevels.Text, Exp.lblExpEarnedJobs.Text, Exp.lblExpEarnedMerits.Text, Exp.lblExpEarnedOverall.Text})
        Assert.Equal({"144", "932,700", "50,000", "982,700"}, {Exp.lblExpDesiredLevels.Text, Exp.lblExpDesiredJobs.Text, Exp.lblExpDesiredMerits.Text, Exp.lblExpDesiredOverall.Text})
        ' Still needed is 982,700 − 869,400 = 113,300 EXP; a per-hour rate of 10 gives 11.33,
        ' shown as 11.3 hours, and 200 per monster gives 566.5, shown as 567 kills.
        Assert.Equal({"113,300", "11.3 hours", "567"}, {Exp.lblExpTotalsEXP.Text, Exp.lblExpTotalsHours.Text, Exp.lblExpTotalsKills.Text})
        Assert.Equal({"1", "1"}, {Exp.lblExpMaatAvailable.Text, Exp.lblExpMaatCompleted.Text})

        Exp.txtExpMeritsCurrent.Text = "12000"
        ' Merits above the limit are cut to 9999, and the desired merits follow.
        Assert.Equal({"9999", "9999"}, {Exp.txtExpMeritsCurrent.Text, Exp.numExpMeritsDesired.Value.ToString()})
    End Sub

    <Fact>
    Public Sub ARateOf0ShowsDashes()
        Exp.numExpJobsDesired1.Value = 10
        Exp.txtExpPerHour.Text = "5"
        Exp.txtExpPerMonster.Text = "100"
        Assert.NotEqual("--", Exp.lblExpTotalsHours.Text)

        ' A zero rate and an empty one both count as no rate.
        Exp.txtExpPerHour.Text = "0"
        Exp.txtExpPerMonster.Text = ""
        Assert.Equal({"--", "--"}, {Exp.lblExpTotalsHours.Text, Exp.lblExpTotalsKills.Text})
    End Sub

    <Fact>
    Public Sub SaveAndOpenRoundTripEveryRow()
        For row As Integer = 1 To 22
            ' Rows get levels 78 to 99, so every row holds a different value and a row read into
            ' the wrong place would show.
            DirectCast(Exp.Controls.Find("numExpJobsCurrent" & row, True).Single(), NumericUpDown).Value = 77 + row
            DirectCast(Exp.Controls.Find("numExpJobsDesired" & row, True).Single(), NumericUpDown).Value = 77 + row
        Next
        Exp.numExpJobsDesired1.Value = 90
        Exp.txtExpJobsBuffer22.Text = "1234"
        Exp.txtExpMeritsCurrent.Text = "3"
        Exp.numExpMeritsDesired.Value = 8
        Exp.txtExpStoredLimitPoints.Text = "4000"
        Exp.txtExpPerHour.Text = "12.5"
        Exp.txtExpPerMonster.Text = "250"
        Dim current As Decimal() = Levels("numExpJobsCurrent")
        Dim desired As Decimal() = Levels("numExpJobsDesired")
        AnswerFileDialog(FileName, Sub() Main.tsbSave.PerformClick())
        Assert.Equal("2.90Exp", File.ReadLines(FileName).First())

        ' Clearing first means every value asserted below must have come from the file.
        Exp.ClearExp()
        AnswerFileDialog(FileName, Sub() Main.tsbOpen.PerformClick())

        Assert.Equal(current, Levels("numExpJobsCurrent"))
        Assert.Equal(desired, Levels("numExpJobsDesired"))
        Assert.Equal({"1234", "3", "8", "4000", "12.5", "250"}, {Exp.txtExpJobsBuffer22.Text, Exp.txtExpMeritsCurrent.Text, Exp.numExpMeritsDesired.Value.ToString(), Exp.txtExpStoredLimitPoints.Text, Exp.txtExpPerHour.Text, Exp.txtExpPerMonster.Text})
    End Sub

    <Fact>
    Public Sub OpensA290FileWrittenBeforeRow22WasSaved()
        ' An older 2.90 layout: 21 current levels, 21 desired levels, 21 blank buffers and five
        ' trailing values, with no row 22 anywhere.
        Dim lines As New List(Of String) From {"2.90Exp"}
        lines.AddRange(Enumerable.Range(1, 21).Select(Function(row) (70 + row).ToString()))
        lines.AddRange(Enumerable.Range(1, 21).Select(Function(row) (70 + row).ToString()))
        lines.AddRange(Enumerable.Repeat("", 21))
        lines.AddRange({"0", "0", "0", "0", "0"})
        File.WriteAllLines(FileName, lines)
        ' Row 22 is set so the test can show that opening resets it to 1 instead of reading it
        ' from the 21-row data.
        Exp.numExpJobsCurrent22.Value = 40

        AnswerFileDialog(FileName, Sub() Main.tsbOpen.PerformClick())

        Assert.Equal(91D, Exp.numExpJobsCurrent21.Value)
        Assert.Equal(1D, Exp.numExpJobsCurrent22.Value)
        ' The last trailing value lands in the per-monster box, so the fields after the rows are
        ' read at the right offsets.
        Assert.Equal("0", Exp.txtExpPerMonster.Text)
    End Sub

    <Fact>
    Public Sub ClearAndClearAllResetTheScreen()
        Exp.numExpJobsCurrent22.Value = 99
        Exp.txtExpJobsBuffer22.Text = "500"
        Exp.txtExpPerHour.Text = "9"
        Main.tsmiClearExperiencePoints.PerformClick()
        ' After clearing, all 22 rows sit at level 1, giving 22 earned levels, and with no rate
        ' the hours show dashes.
        Assert.Equal({"1", "", "22", "0", "--"}, {Exp.numExpJobsCurrent22.Value.ToString(), Exp.txtExpJobsBuffer22.Text, Exp.lblExpEarnedLevels.Text, Exp.lblExpEarnedOverall.Text, Exp.lblExpTotalsHours.Text})

        Exp.numExpJobsDesired3.Value = 30
        Main.tsmiClearAll.PerformClick()
        Assert.Equal({"1", "0"}, {Exp.numExpJobsDesired3.Value.ToString(), Exp.lblExpTotalsEXP.Text})
    End Sub

    <Fact>
    Public Sub CopyListsEveryJobRow()
        Exp.numExpJobsDesired21.Value = 20
        Exp.numExpJobsCurrent22.Value = 30
        Exp.butCopyExp.PerformClick()
        Dim copied As String = Clipboard.GetText()
        ' Rows 21 and 22 are Geomancer and Rune Fencer; a desired level above the current one
        ' shows as "current > desired", and a row without one shows just its level.
        Assert.Contains("  Geomancer 1 > 20" & vbNewLine, copied)
        Assert.Contains("  Rune Fencer 30" & vbNewLine, copied)
    End Sub

End Class
