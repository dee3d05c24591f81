' Turns a letter rank and a player level into a displayed skill cap, using a separate linear
' formula for each rank inside each level band. The band formulas join up, so each band starts
' from the floored value the previous band reaches at its top level. The result is the floored cap
' plus an optional bonus, followed by the rank in parentheses. Importing System.Math lets the
' unqualified Floor call below resolve.
Imports System.Math

Partial Public Class frmStatistics
    Inherits Form

    ''' <summary>
    ''' Returns text rather than a number, so "--", a bare rank and a formatted cap can all come
    ''' back from the same call; extraSkill is added after flooring.
    ''' </summary>
    Private Function ReturnSkillCap(ByVal capRank As String, ByVal playerLevel As Integer, Optional ByVal extraSkill As Integer = 0) As String
        Dim level As Double
        Dim returnValue As Integer
        Dim returnString As String = ""
        ' A rank of "--" short-circuits everything, and the test before the suffix also excludes
        ' it, so the result is exactly "--".
        If capRank = "--" Then
            returnString = "--"
        Else
            ' A playerLevel below 0 or above 99 matches no band, and neither does an unlisted rank
            ' inside 1..99, so level stays 0 and the result is just extraSkill plus the suffix;
            ' for example, level 100 with rank "A+" gives "0 (A+)".
            Select Case playerLevel

                ' Level 0 sets returnString to the rank itself, so the numeric text below never
                ' replaces it and the suffix is skipped; "B+" comes back unchanged and extraSkill
                ' is ignored.
                Case 0
                    level = 0
                    returnString = capRank
                ' Each formula counts from level 1; at level 50 they floor to this band's top
                ' values (A 153, B 147, C 142, D 136, E 126, F 116), which are the bases the next
                ' band uses. For B: 49*2.9+5 = 147.1, floored to 147.
                Case 1 To 50
                    Select Case capRank
                        ' Plus and minus grades share one formula through level 60 and only split
                        ' into separate formulas from 61.
                        Case "A+", "A-"
                            level = (playerLevel - 1) * 3 + 6
                        Case "B+", "B", "B-"
                            level = (playerLevel - 1) * 2.9 + 5
                        Case "C+", "C", "C-"
                            level = (playerLevel - 1) * 2.8 + 5
                        Case "D"
                            level = (playerLevel - 1) * 2.7 + 4
                        Case "E"
                            level = (playerLevel - 1) * 2.5 + 4
                        Case "F"
                            level = (playerLevel - 1) * 2.3 + 4
                    End Select
                ' At level 60 these reach A 203, B 196, C 190, D 183, E 171, F 159, which the
                ' 61..70 formulas take as bases. For D: 10*4.7+136 = 183.
                Case 51 To 60
                    Select Case capRank
                        Case "A+", "A-"
                            level = (playerLevel - 50) * 5 + 153
                        Case "B+", "B", "B-"
                            level = (playerLevel - 50) * 4.9 + 147
                        Case "C+", "C", "C-"
                            level = (playerLevel - 50) * 4.8 + 142
                        Case "D"
                            level = (playerLevel - 50) * 4.7 + 136
                        Case "E"
                            level = (playerLevel - 50) * 4.5 + 126
                        Case "F"
                            level = (playerLevel - 50) * 4.3 + 116
                    End Select
                ' Per-rank slopes split here. The fractional results are floored only at the end;
                ' for example, A+ at 70 gives 10*4.85+203 = 251.5, floored to 251, which the next
                ' band starts from.
                Case 61 To 70
                    Select Case capRank
                        Case "A+"
                            level = (playerLevel - 60) * 4.85 + 203
                        Case "A-"
                            level = (playerLevel - 60) * 4.1 + 203
                        Case "B+"
                            level = (playerLevel - 60) * 3.7 + 196
                        Case "B"
                            level = (playerLevel - 60) * 3.23 + 196
                        Case "B-"
                            level = (playerLevel - 60) * 2.7 + 196
                        Case "C+"
                            level = (playerLevel - 60) * 2.5 + 190
                        Case "C"
                            level = (playerLevel - 60) * 2.25 + 190
                        Case "C-"
                            level = (playerLevel - 60) * 2 + 190
                        Case "D"
                            level = (playerLevel - 60) * 1.85 + 183
                        Case "E"
                            level = (playerLevel - 60) * 1.95 + 171
                        Case "F"
                            level = (playerLevel - 60) * 2.05 + 159
                    End Select
                ' Each term is floored separately. B+, B and B- add a whole-number bonus every 4
                ' or 5 levels, which lets them reach the 76..80 bases at level 75: B+ at 75 gives
                ' Floor(22+233)+Floor(1.25) = 255+1 = 256.
                Case 71 To 75
                    Select Case capRank
                        Case "A+"
                            level = Math.Floor((playerLevel - 70) * 5 + 251)
                        Case "A-"
                            level = Math.Floor((playerLevel - 70) * 5 + 244)
                        Case "B+"
                            ' Worked case at level 73: Floor(13.2+233) = 246 plus Floor(0.75) = 0
                            ' gives 246.
                            level = Math.Floor((playerLevel - 70) * 4.4 + 233) + Math.Floor((playerLevel - 70) / 4)
                        Case "B"
                            level = Math.Floor((playerLevel - 70) * 4.3 + 228) + Math.Floor((playerLevel - 70) / 5)
                        Case "B-"
                            level = Math.Floor((playerLevel - 70) * 3.3 + 223) + Math.Floor((playerLevel - 70) / 5)
                        Case "C+"
                            level = Math.Floor((playerLevel - 70) * 3 + 215)
                        Case "C"
                            level = Math.Floor(((playerLevel - 70) * 2.6) + 212)
                        Case "C-"
                            level = Math.Floor((playerLevel - 70) * 2 + 210)
                        Case "D"
                            level = Math.Floor(((playerLevel - 70) * 1.7) + 202)
                        Case "E"
                            level = Math.Floor((playerLevel - 70) * 2 + 190)
                        Case "F"
                            level = Math.Floor((playerLevel - 70) * 2 + 179)
                    End Select
                ' From here the arithmetic is all integer; each base is the value at level 75 and
                ' each slope is a whole number per level. A+ at 80 gives 276+25 = 301, the next
                ' band's base.
                Case 76 To 80
                    Select Case capRank
                        Case "A+"
                            level = 276 + 5 * (playerLevel - 75)
                        Case "A-"
                            level = 269 + 5 * (playerLevel - 75)
                        Case "B+"
                            level = 256 + 5 * (playerLevel - 75)
                        Case "B"
                            level = 250 + 5 * (playerLevel - 75)
                        Case "B-"
                            level = 240 + 5 * (playerLevel - 75)
                        Case "C+"
                            level = 230 + 5 * (playerLevel - 75)
                        Case "C"
                            level = 225 + 5 * (playerLevel - 75)
                        Case "C-"
                            level = 220 + 5 * (playerLevel - 75)
                        Case "D"
                            level = 210 + 4 * (playerLevel - 75)
                        Case "E"
                            level = 200 + 3 * (playerLevel - 75)
                        Case "F"
                            level = 189 + 2 * (playerLevel - 75)
                    End Select
                ' At level 90 these reach the 91..99 bases; for example, F gives 199+3*10 = 229.
                Case 81 To 90
                    Select Case capRank
                        Case "A+"
                            level = 301 + 6 * (playerLevel - 80)
                        Case "A-"
                            level = 294 + 6 * (playerLevel - 80)
                        Case "B+"
                            level = 281 + 6 * (playerLevel - 80)
                        Case "B"
                            level = 275 + 6 * (playerLevel - 80)
                        Case "B-"
                            level = 265 + 6 * (playerLevel - 80)
                        Case "C+"
                            level = 255 + 6 * (playerLevel - 80)
                        Case "C"
                            level = 250 + 6 * (playerLevel - 80)
                        Case "C-"
                            level = 245 + 6 * (playerLevel - 80)
                        Case "D"
                            level = 230 + 5 * (playerLevel - 80)
                        Case "E"
                            level = 215 + 4 * (playerLevel - 80)
                        Case "F"
                            level = 199 + 3 * (playerLevel - 80)
                    End Select
                ' The top band ends at 99; A+ there gives 361+7*9 = 424.
                Case 91 To 99
                    Select Case capRank
                        Case "A+"
                            level = 361 + 7 * (playerLevel - 90)
                        Case "A-"
                            level = 354 + 7 * (playerLevel - 90)
                        Case "B+"
                            level = 341 + 7 * (playerLevel - 90)
                        Case "B"
                            level = 335 + 7 * (playerLevel - 90)
                        Case "B-"
                            level = 325 + 7 * (playerLevel - 90)
                        Case "C+"
                            level = 315 + 7 * (playerLevel - 90)
                        Case "C"
                            level = 310 + 7 * (playerLevel - 90)
                        Case "C-"
                            level = 305 + 7 * (playerLevel - 90)
                        Case "D"
                            level = 280 + 6 * (playerLevel - 90)
                        Case "E"
                            level = 255 + 5 * (playerLevel - 90)
                        Case "F"
                            level = 229 + 4 * (playerLevel - 90)
                    End Select
            End Select
            ' Flooring happens before the bonus is added. A level of 147.1 with extraSkill 3 gives
            ' 150.
            returnValue = CInt(Floor(level) + extraSkill)
            ' The only band that leaves returnString non-empty here is level 0, so this keeps the
            ' bare rank for that case.
            If returnString = "" Then returnString = returnValue.ToString()
        End If
        ' Both sides are always evaluated because And does not short-circuit. With a numeric
        ' result, the output looks like "150 (B)".
        If capRank <> "--" And playerLevel > 0 Then
            returnString &= " (" & capRank & ")"
        End If
        Return returnString
    End Function

End Class
