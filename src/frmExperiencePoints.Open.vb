' Loads a saved experience-points plan from a text file into the form's level selectors and text
' boxes. OpenExp chooses one of three line layouts by the format tag it is given. It calls
' ClearExp to reset the form, then reads one value per line from the caller's reader straight into
' the controls. Level lines go through CDec into Value properties, while buffer, current merit,
' limit point and rate lines are copied as raw text. The reader is advanced but not closed here,
' so the caller keeps ownership of it.
Partial Public Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' fileType is matched exactly against the three tags below, and any other string, including an
    ''' empty one, falls to Case Else. ffcReader must already sit on the first data line, because
    ''' every read is positional and nothing here skips a header.
    ''' </summary>
    Friend Sub OpenExp(ByVal fileType As String, ByRef ffcReader As System.IO.StreamReader)
        Select Case fileType
            ' A 2.90 record is 71 lines in this exact order: 21 current levels, 21 desired levels,
            ' 21 buffer texts, then current merits, desired merits, stored limit points, per-hour
            ' and per-monster rates, then job 22's current level, desired level and buffer. Files
            ' saved before job 22 was written end after the rates (68 lines). The order must match
            ' whatever writes the file, since one missing or swapped line shifts every later
            ' field.
            Case "2.90Exp"
                ' ClearExp runs before any line is read, so fields that this layout does not fill
                ' show their cleared state rather than values from a plan opened earlier.
                ClearExp()
                ' Each pass consumes one whole record. If the file holds more lines than one
                ' record, the loop runs again and later lines overwrite the controls. An empty
                ' file skips the body and leaves the cleared form.
                While ffcReader.Peek <> -1
                    ' CDec turns the line text into a Decimal. A blank or non-numeric line makes
                    ' it throw, which stops the load part-way: earlier controls are already set
                    ' and later ones are still cleared.
                    numExpJobsCurrent1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent18.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent19.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent20.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent21.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired18.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired19.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired20.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired21.Value = CDec(ffcReader.ReadLine())
                    txtExpJobsBuffer1.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer2.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer3.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer4.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer5.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer6.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer7.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer8.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer9.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer10.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer11.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer12.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer13.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer14.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer15.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer16.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer17.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer18.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer19.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer20.Text = ffcReader.ReadLine()
                    txtExpJobsBuffer21.Text = ffcReader.ReadLine()
                    txtExpMeritsCurrent.Text = ffcReader.ReadLine()
                    numExpMeritsDesired.Value = CDec(ffcReader.ReadLine())
                    txtExpStoredLimitPoints.Text = ffcReader.ReadLine()
                    txtExpPerHour.Text = ffcReader.ReadLine()
                    txtExpPerMonster.Text = ffcReader.ReadLine()
                    ' Peek returns -1 at the end of the stream, so a 68-line file stops here and
                    ' job 22's controls stay as ClearExp left them. Any remaining data is read as
                    ' the three job 22 lines, 69 to 71.
                    If ffcReader.Peek <> -1 Then
                        numExpJobsCurrent22.Value = CDec(ffcReader.ReadLine())
                        numExpJobsDesired22.Value = CDec(ffcReader.ReadLine())
                        txtExpJobsBuffer22.Text = ffcReader.ReadLine()
                    End If
                End While
            ' The 2.21 layout is 41 lines: 18 current levels and 18 desired levels, then current
            ' merits, desired merits, stored limit points and the two rates. It has no buffer
            ' lines and nothing for jobs 19 to 22.
            Case "2.21Exp"
                ' Clearing matters here because jobs 19 to 22 and every buffer box are absent from
                ' this layout and would otherwise show whatever was loaded before.
                ClearExp()
                While ffcReader.Peek <> -1
                    numExpJobsCurrent1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent18.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired18.Value = CDec(ffcReader.ReadLine())
                    txtExpMeritsCurrent.Text = ffcReader.ReadLine()
                    numExpMeritsDesired.Value = CDec(ffcReader.ReadLine())
                    txtExpStoredLimitPoints.Text = ffcReader.ReadLine()
                    txtExpPerHour.Text = ffcReader.ReadLine()
                    txtExpPerMonster.Text = ffcReader.ReadLine()
                End While
            ' The 1.90 layout is 40 lines, the same as 2.21 except that it has no stored limit
            ' points line.
            Case "1.90Exp"
                ClearExp()
                While ffcReader.Peek <> -1
                    numExpJobsCurrent1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsCurrent18.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired1.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired2.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired3.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired4.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired5.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired6.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired7.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired8.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired9.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired10.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired11.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired12.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired13.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired14.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired15.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired16.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired17.Value = CDec(ffcReader.ReadLine())
                    numExpJobsDesired18.Value = CDec(ffcReader.ReadLine())
                    txtExpMeritsCurrent.Text = ffcReader.ReadLine()
                    numExpMeritsDesired.Value = CDec(ffcReader.ReadLine())
                    txtExpPerHour.Text = ffcReader.ReadLine()
                    txtExpPerMonster.Text = ffcReader.ReadLine()
                End While
            ' An unknown tag shows an error and returns without calling ClearExp or reading any
            ' line. The form keeps whatever it showed before, and the reader's position does not
            ' change.
            Case Else
                MsgBox("This is not a proper FFXI Calculator Experience Points file!", MsgBoxStyle.Critical, "FFXI Calculator")
        End Select

    End Sub

End Class
