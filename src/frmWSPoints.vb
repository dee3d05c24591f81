''' <summary>
''' The form adds up latent-effect points from four spinners, weighted 1, 2, 3 and 5. It compares
''' that total with a target typed into a text box and shows how many more of each kind would close
''' the gap. Every spinner change and every edit of the target runs IncrementLETotal and then
''' DetermineLERemaining, in that order, because the remaining count reads the total back from its
''' label. The four spinner values can be saved to and loaded from a text file that starts with a
''' marker line, using the save and open dialogs on ffcGeneral.
''' </summary>
Public Class frmWSPoints

    Private Sub frmWSPoints_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Do nothing, for now.
    End Sub

    Private Sub IncrementLETotal()
        ' The weights are 1, 2, 3 and 5. For example, solo 4, level 1 at 2, level 2 at 1 and level
        ' 3 at 1 give 4 + 4 + 3 + 5 = 16.
        lblLETotal.Text = (numLESolo.Value + (numLELevel1.Value * 2) + (numLELevel2.Value * 3) + (numLELevel3.Value * 5)).ToString
    End Sub

    Private Sub DetermineLERemaining()
        ' Val turns an empty target into 0, so a blank box falls to the zero branch. With a target
        ' of 300 and a total of 16, the remainder is 284.
        Dim intRemaining As Integer = CInt(Val(txtLEInput.Text)) - Val(lblLETotal.Text)
        If intRemaining > 0 Then
            lblLE300Solo.Text = intRemaining.ToString
            ' Ceiling rounds up so that count still reaches the target. For 284, that gives 142
            ' here, 95 for level 2 (from 94.67) and 57 for level 3 (from 56.8).
            lblLE300Level1.Text = Math.Ceiling(intRemaining / 2).ToString
            lblLE300Level2.Text = Math.Ceiling(intRemaining / 3).ToString
            lblLE300Level3.Text = Math.Ceiling(intRemaining / 5).ToString
        Else
            ' A met, exceeded or empty target shows zeros instead of negative counts.
            lblLE300Solo.Text = "0"
            lblLE300Level1.Text = "0"
            lblLE300Level2.Text = "0"
            lblLE300Level3.Text = "0"
        End If
    End Sub

    Private Sub numLESolo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLESolo.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    Private Sub numLELevel1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLELevel1.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    Private Sub numLELevel2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLELevel2.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

    Private Sub numLELevel3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLELevel3.ValueChanged
        IncrementLETotal()
        DetermineLERemaining()
    End Sub

#Region "Text File Saving/Opening"
    Friend Sub ClearLatentEffect()
        ' Clears out all options in the Latent Effect box for allowing custom entry
        numLESolo.Value = 0
        numLELevel1.Value = 0
        numLELevel2.Value = 0
        numLELevel3.Value = 0
    End Sub

    Friend Sub LESave()
        ' Sets default starter information
        Dim strSaveTo As String = ""
        ffcGeneral.SaveFile.FileName = ""
        ffcGeneral.SaveFile.Filter = "FFXI Calculator Latent Effect files (*.ffc)|*.ffc|All files (*.*)|*.*"
        ffcGeneral.SaveFile.FilterIndex = 1
        ffcGeneral.SaveFile.Title = "Save FFXI Calculator Latent Effect File..."

        ' Locates the file to save to
        If ffcGeneral.SaveFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            strSaveTo = ffcGeneral.SaveFile.FileName
        End If

        ' Saves information to selected file
        If strSaveTo <> "" Then
            ' False overwrites any existing file rather than appending to it.
            Dim swLESaveFile As New System.IO.StreamWriter(strSaveTo, False)

            ' LEOpen checks this marker line before it reads any values, and the four values
            ' follow in the same order LEOpen reads them.
            swLESaveFile.WriteLine("2.22Latent")
            swLESaveFile.WriteLine(numLESolo.Value)
            swLESaveFile.WriteLine(numLELevel1.Value)
            swLESaveFile.WriteLine(numLELevel2.Value)
            swLESaveFile.WriteLine(numLELevel3.Value)

            swLESaveFile.Close()
        End If
    End Sub

    Friend Sub LEOpen()
        Dim strOpenFrom As String = ""
        ' Sets default starter information
        ffcGeneral.OpenFile.FileName = ""
        ffcGeneral.OpenFile.Filter = "FFXI Calculator Latent Effect files (*.ffc)|*.ffc|All files (*.*)|*.*"
        ffcGeneral.OpenFile.FilterIndex = 1
        ffcGeneral.OpenFile.Title = "Open FFXI Calculator Latent Effect File..."

        ' Locates the file to open
        If ffcGeneral.OpenFile.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            strOpenFrom = ffcGeneral.OpenFile.FileName
        End If

        ' Loads information from selected file
        If System.IO.File.Exists(strOpenFrom) = True Then
            Dim srLEOpenFile As New System.IO.StreamReader(strOpenFrom)
            Try
            Dim strFileLine As String = srLEOpenFile.ReadLine()

            If strFileLine = "2.22Latent" Then
                ClearLatentEffect()
                With srLEOpenFile
                    ' Each pass reads four lines, so a file holding several groups ends with the
                    ' last group shown. Text that cannot convert, or a value outside a spinner's
                    ' range, raises one of the exceptions filtered below.
                    Do Until srLEOpenFile.Peek = -1
                        numLESolo.Value = CDec(.ReadLine())
                        numLELevel1.Value = CDec(.ReadLine())
                        numLELevel2.Value = CDec(.ReadLine())
                        numLELevel3.Value = CDec(.ReadLine())
                    Loop
                End With
            Else
                MsgBox("This is not a proper FFXI Calculator Latent Effect file!", MsgBoxStyle.Critical, "FFXI Calculator")
            End If
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentOutOfRangeException
                MsgBox("This is not a proper FFXI Calculator Latent Effect file!", MsgBoxStyle.Critical, "FFXI Calculator")
            Finally
                ' Runs on both the success path and the error path, so the file is always
                ' released.
                srLEOpenFile.Close()
            End Try

        End If
    End Sub
#End Region

    Private Sub butLEClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLEClear.Click
        ClearLatentEffect()
    End Sub
    Private Sub butLESave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLESave.Click
        LESave()
    End Sub
    Private Sub butLEOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLEOpen.Click
        LEOpen()
    End Sub
    Private Sub txtLEInput_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLEInput.KeyPress
        ' Only digits and Backspace reach the box; any other key is dropped by marking it handled.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
    End Sub
    Private Sub txtLEInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLEInput.TextChanged
        ' Editing the target reruns the same two steps as a spinner change.
        IncrementLETotal()
        DetermineLERemaining()
    End Sub
    Private Sub chkLEAlwaysOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLEAlwaysOnTop.CheckedChanged
        If chkLEAlwaysOnTop.Checked = True Then Me.TopMost = True Else Me.TopMost = False
    End Sub

End Class
