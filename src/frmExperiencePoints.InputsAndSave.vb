' Keeps the experience form's inputs in range, recalculates its totals after each edit, and writes
' its fields to a file. The buffer boxes for jobs 11 to 22 are clamped to one below
' LevelTNL(LevelLimit), and then CalculateExp runs. Key filters on the merit, stored-point,
' per-monster and per-hour boxes drop any typed key that is not a digit or backspace; the per-hour
' box also accepts one decimal point. The current and desired merit handlers correct each other so
' that current never stays above desired. SaveExp takes a path from the shared save dialog in
' ffcGeneral and writes every field in a fixed line order.
Imports System.IO

Partial Public Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads only the leading numeric part of the text, so "123abc" counts as 123 and an empty
    ''' box counts as 0 and is never clamped. For example, if LevelTNL(LevelLimit) were 50000,
    ''' typing 60000 would be rewritten as 49999.
    ''' </summary>
    Private Sub txtExpJobsBuffer11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer11.TextChanged
        ' The buffer is capped at one below LevelTNL(LevelLimit). Writing the capped value back fires
        ' TextChanged again. That second pass finds the value within the limit and only
        ' recalculates, so CalculateExp runs twice on a clamp.
        If Val(txtExpJobsBuffer11.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer11.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        ' CalculateExp runs on every pass, whether or not the value was clamped, so the totals
        ' follow each keystroke.
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Buffers 12 to 22 repeat the clamp from buffer 11 line for line, so a change to the limit
    ''' rule has to be made in every one of these handlers.
    ''' </summary>
    Private Sub txtExpJobsBuffer12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer12.TextChanged
        If Val(txtExpJobsBuffer12.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer12.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer13.TextChanged
        If Val(txtExpJobsBuffer13.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer13.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer14.TextChanged
        If Val(txtExpJobsBuffer14.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer14.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer15.TextChanged
        If Val(txtExpJobsBuffer15.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer15.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer16.TextChanged
        If Val(txtExpJobsBuffer16.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer16.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer17.TextChanged
        If Val(txtExpJobsBuffer17.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer17.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer18.TextChanged
        If Val(txtExpJobsBuffer18.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer18.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer19.TextChanged
        If Val(txtExpJobsBuffer19.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer19.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer20.TextChanged
        If Val(txtExpJobsBuffer20.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer20.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer21.TextChanged
        If Val(txtExpJobsBuffer21.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer21.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpJobsBuffer22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpJobsBuffer22.TextChanged
        If Val(txtExpJobsBuffer22.Text) > ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1 Then
            txtExpJobsBuffer22.Text = (ffcExperience.LevelTNL(ffcExperience.LevelLimit) - 1).ToString
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Chr(8) is backspace, which stays allowed so that digits can still be deleted. Setting
    ''' Handled discards any other non-digit key before it reaches the box, so only digits are typed
    ''' in.
    ''' </summary>
    Private Sub txtExpMeritsCurrent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpMeritsCurrent.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtExpMeritsCurrent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpMeritsCurrent.TextChanged
        ' The two merit handlers keep current at or below desired. Raising desired here, at most
        ' to its maximum, fires ValueChanged, whose own check then finds the two equal and changes
        ' nothing, or pulls a larger current down to that maximum, so the pair settles after one
        ' pass instead of looping.
        If Val(txtExpMeritsCurrent.Text) > numExpMeritsDesired.Value Then
            ' Math.Min keeps the new value within Maximum, because the control refuses a value
            ' above that limit. For example, with current 20, desired 10 and Maximum 15, desired
            ' becomes 15, and the ValueChanged handler then lowers current to 15. CDec turns Val's
            ' Double into the Decimal that Value needs.
            numExpMeritsDesired.Value = CDec(Math.Min(Val(txtExpMeritsCurrent.Text), numExpMeritsDesired.Maximum))
        End If
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Lowering desired below current rewrites the current box. That fires
    ''' txtExpMeritsCurrent_TextChanged, which finds the two equal and only recalculates, so
    ''' CalculateExp runs twice when the pair is corrected.
    ''' </summary>
    Private Sub numExpMeritsDesired_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numExpMeritsDesired.ValueChanged
        If Val(txtExpMeritsCurrent.Text) > numExpMeritsDesired.Value Then
            txtExpMeritsCurrent.Text = numExpMeritsDesired.Value.ToString
        End If
        CalculateExp()
    End Sub

    Private Sub txtExpPerHour_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpPerHour.KeyPress
        ' Once the text holds a ".", another dot is refused, so at most one decimal point can be
        ' typed. Before that, a dot is accepted like a digit.
        If txtExpPerHour.Text.Contains(".") Then
            If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
                e.Handled = True
                Exit Sub
            End If
        Else
            If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) And Not e.KeyChar = "."c Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Val reads "12." as 12 and "." as 0, so a half-typed decimal still gives CalculateExp a
    ''' number.
    ''' </summary>
    Private Sub txtExpPerHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpPerHour.TextChanged
        CalculateExp()
    End Sub

    Private Sub txtExpPerMonster_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpPerMonster.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtExpPerMonster_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpPerMonster.TextChanged
        CalculateExp()
    End Sub

    ''' <summary>
    ''' Stored limit points take whole digits only, in the same way as the merit box.
    ''' </summary>
    Private Sub txtExpStoredLimitPoints_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpStoredLimitPoints.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtExpStoredLimitPoints_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExpStoredLimitPoints.TextChanged
        CalculateExp()
    End Sub

    ''' <summary>
    ''' All fifteen Maat checkboxes share this handler. Any one toggling triggers a full recalculation.
    ''' </summary>
    Private Sub chkExpJobsMaat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExpJobsMaat1.CheckedChanged, chkExpJobsMaat2.CheckedChanged, chkExpJobsMaat3.CheckedChanged, chkExpJobsMaat4.CheckedChanged, chkExpJobsMaat5.CheckedChanged, chkExpJobsMaat6.CheckedChanged, chkExpJobsMaat7.CheckedChanged, chkExpJobsMaat8.CheckedChanged, chkExpJobsMaat9.CheckedChanged, chkExpJobsMaat10.CheckedChanged, chkExpJobsMaat11.CheckedChanged, chkExpJobsMaat12.CheckedChanged, chkExpJobsMaat13.CheckedChanged, chkExpJobsMaat14.CheckedChanged, chkExpJobsMaat15.CheckedChanged
        ' Checking or unchecking a box does not change any clamp; it only feeds the new state into
        ' the recalculation.
        CalculateExp()
    End Sub

    ''' <summary>
    ''' SaveExp writes nothing when the dialog is cancelled or returns no name. It clears the
    ''' dialog's FileName first, so the previous save name is not offered again, and it sets the
    ''' filter, filter index and title each time because the dialog is shared through ffcGeneral.
    ''' </summary>
    Friend Sub SaveExp()
        Dim FileName As String = ""
        ffcGeneral.SaveFile.FileName = ""
        ffcGeneral.SaveFile.Filter = "Experience Points files (*.ffc)|*.ffc|All files (*.*)|*.*"
        ffcGeneral.SaveFile.FilterIndex = 1
        ffcGeneral.SaveFile.Title = "Save FFXI Calculator Experience Points File..."
        ' Any result other than Cancel is taken as a confirmation. The empty-name check below
        ' still guards against a blank path.
        If ffcGeneral.SaveFile.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            FileName = ffcGeneral.SaveFile.FileName
        End If
        If FileName <> "" Then
            ' Passing False to the writer overwrites an existing file instead of appending to it,
            ' so a file saved again holds exactly one record.
            Dim sw As New StreamWriter(FileName, False)
            ' The saved file is positional: this header, then 21 current levels, 21 desired
            ' levels, 21 buffer texts, current merits, desired merits, stored points, rate per
            ' hour and rate per monster, then job 22's current level, desired level and buffer,
            ' which is 72 lines. Job 22 comes last so that files written before it was saved stay
            ' readable. Any reader must follow the same order, so insert or remove lines only
            ' together with it.
            sw.WriteLine("2.90Exp")
            ' The job level controls write their Decimal Value, so a level is always stored as a
            ' number and never as raw text.
            sw.WriteLine(numExpJobsCurrent1.Value)
            sw.WriteLine(numExpJobsCurrent2.Value)
            sw.WriteLine(numExpJobsCurrent3.Value)
            sw.WriteLine(numExpJobsCurrent4.Value)
            sw.WriteLine(numExpJobsCurrent5.Value)
            sw.WriteLine(numExpJobsCurrent6.Value)
            sw.WriteLine(numExpJobsCurrent7.Value)
            sw.WriteLine(numExpJobsCurrent8.Value)
            sw.WriteLine(numExpJobsCurrent9.Value)
            sw.WriteLine(numExpJobsCurrent10.Value)
            sw.WriteLine(numExpJobsCurrent11.Value)
            sw.WriteLine(numExpJobsCurrent12.Value)
            sw.WriteLine(numExpJobsCurrent13.Value)
            sw.WriteLine(numExpJobsCurrent14.Value)
            sw.WriteLine(numExpJobsCurrent15.Value)
            sw.WriteLine(numExpJobsCurrent16.Value)
            sw.WriteLine(numExpJobsCurrent17.Value)
            sw.WriteLine(numExpJobsCurrent18.Value)
            sw.WriteLine(numExpJobsCurrent19.Value)
            sw.WriteLine(numExpJobsCurrent20.Value)
            sw.WriteLine(numExpJobsCurrent21.Value)
            sw.WriteLine(numExpJobsDesired1.Value)
            sw.WriteLine(numExpJobsDesired2.Value)
            sw.WriteLine(numExpJobsDesired3.Value)
            sw.WriteLine(numExpJobsDesired4.Value)
            sw.WriteLine(numExpJobsDesired5.Value)
            sw.WriteLine(numExpJobsDesired6.Value)
            sw.WriteLine(numExpJobsDesired7.Value)
            sw.WriteLine(numExpJobsDesired8.Value)
            sw.WriteLine(numExpJobsDesired9.Value)
            sw.WriteLine(numExpJobsDesired10.Value)
            sw.WriteLine(numExpJobsDesired11.Value)
            sw.WriteLine(numExpJobsDesired12.Value)
            sw.WriteLine(numExpJobsDesired13.Value)
            sw.WriteLine(numExpJobsDesired14.Value)
            sw.WriteLine(numExpJobsDesired15.Value)
            sw.WriteLine(numExpJobsDesired16.Value)
            sw.WriteLine(numExpJobsDesired17.Value)
            sw.WriteLine(numExpJobsDesired18.Value)
            sw.WriteLine(numExpJobsDesired19.Value)
            sw.WriteLine(numExpJobsDesired20.Value)
            sw.WriteLine(numExpJobsDesired21.Value)
            ' Buffer boxes are written as raw text, so an empty buffer becomes an empty line and
            ' any reader has to allow for that.
            sw.WriteLine(txtExpJobsBuffer1.Text)
            sw.WriteLine(txtExpJobsBuffer2.Text)
            sw.WriteLine(txtExpJobsBuffer3.Text)
            sw.WriteLine(txtExpJobsBuffer4.Text)
            sw.WriteLine(txtExpJobsBuffer5.Text)
            sw.WriteLine(txtExpJobsBuffer6.Text)
            sw.WriteLine(txtExpJobsBuffer7.Text)
            sw.WriteLine(txtExpJobsBuffer8.Text)
            sw.WriteLine(txtExpJobsBuffer9.Text)
            sw.WriteLine(txtExpJobsBuffer10.Text)
            sw.WriteLine(txtExpJobsBuffer11.Text)
            sw.WriteLine(txtExpJobsBuffer12.Text)
            sw.WriteLine(txtExpJobsBuffer13.Text)
            sw.WriteLine(txtExpJobsBuffer14.Text)
            sw.WriteLine(txtExpJobsBuffer15.Text)
            sw.WriteLine(txtExpJobsBuffer16.Text)
            sw.WriteLine(txtExpJobsBuffer17.Text)
            sw.WriteLine(txtExpJobsBuffer18.Text)
            sw.WriteLine(txtExpJobsBuffer19.Text)
            sw.WriteLine(txtExpJobsBuffer20.Text)
            sw.WriteLine(txtExpJobsBuffer21.Text)
            ' These five fields pass through Val before writing, so an empty or partly typed box
            ' is saved as its numeric reading, for example 0 for an empty box.
            sw.WriteLine(Val(txtExpMeritsCurrent.Text))
            sw.WriteLine(numExpMeritsDesired.Value)
            sw.WriteLine(Val(txtExpStoredLimitPoints.Text))
            sw.WriteLine(Val(txtExpPerHour.Text))
            sw.WriteLine(Val(txtExpPerMonster.Text))
            ' The job 22 values written here follow the same formats as the other jobs: the level
            ' Values as numbers and the buffer as raw text.
            sw.WriteLine(numExpJobsCurrent22.Value)
            sw.WriteLine(numExpJobsDesired22.Value)
            sw.WriteLine(txtExpJobsBuffer22.Text)
            ' Close flushes the buffered lines to the file and releases it, so the file is not
            ' complete until this call returns.
            sw.Close()
        End If
    End Sub

End Class
