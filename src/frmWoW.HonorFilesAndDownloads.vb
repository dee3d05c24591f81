' Holds several tabs of the calculator form: saving and reloading the PvP honor inputs as a text
' file with one value per line, working out Zandalar reputation from coin and bijou counts,
' queuing and downloading files, and copying one column out of tab-separated text. SaveHonor and
' OpenHonor share a fixed field order that follows a version line, so a change to one must be
' mirrored in the other; OpenHonor also still reads an older, shorter layout. Download entries go
' from a text box into a list. DownloadFiles then works through a snapshot of that list on a
' background thread, polling each ffcDownload object and reporting through SetUpdateStatus and
' SetProgress. CalculateZandalar keeps nothing between calls and rebuilds its text and progress
' bars from the current inputs each time.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Threading
Partial Public Class frmWoW
    Inherits System.Windows.Forms.Form

    'Save PvP Honor
    Private Sub SaveHonor()
        Dim hsfile As String
        hsfile = ""
        ' Resetting FileName stops the dialog from offering the previous choice as the default.
        SaveFile.FileName = ""
        SaveFile.Filter = "WoW Calculator Honor files (*.wowh)|*.wowh|All files (*.*)|*.*"
        SaveFile.FilterIndex = 1
        SaveFile.Title = "Save WoW Calculator Honor File..."
        If SaveFile.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            hsfile = SaveFile.FileName
        End If

        If hsfile <> "" Then
            Dim objWriter As System.IO.StreamWriter
            ' False means an existing file is overwritten, not appended to.
            objWriter = New System.IO.StreamWriter(hsfile, False)

            ' OpenHonor compares this exact text to pick its read order, so a layout change needs
            ' a new tag here and a matching branch there.
            objWriter.WriteLine("1.01Honor") 'Version Number. Used for later appending.
            ' OpenHonor reads every value back purely by position, so each control must take
            ' exactly one line and the order here must match the reads there.
            objWriter.WriteLine(txtPvPHonorStored.Text)
            objWriter.WriteLine(txtPvPHonorToday.Text)
            objWriter.WriteLine(txtPvPHonorWGMarks.Text)
            objWriter.WriteLine(txtPvPHonorABMarks.Text)
            objWriter.WriteLine(txtPvPHonorAVMarks.Text)
            objWriter.WriteLine(txtPvPHonorESMarks.Text)
            objWriter.WriteLine(txtPvPHonorHead.Text)
            objWriter.WriteLine(txtPvPHonorShoulder.Text)
            objWriter.WriteLine(txtPvPHonorChest.Text)
            objWriter.WriteLine(txtPvPHonorHands.Text)
            objWriter.WriteLine(txtPvPHonorLegs.Text)
            objWriter.WriteLine(txtPvPHonorWrist.Text)
            objWriter.WriteLine(txtPvPHonorWaist.Text)
            objWriter.WriteLine(txtPvPHonorFeet.Text)
            objWriter.WriteLine(txtPvPHonorMain.Text)
            objWriter.WriteLine(txtPvPHonorOffhand.Text)
            objWriter.WriteLine(txtPvPHonorRanged.Text)
            objWriter.WriteLine(txtPvPHonorBack.Text)
            objWriter.WriteLine(txtPvPHonorNeck.Text)
            objWriter.WriteLine(txtPvPHonorFinger1.Text)
            objWriter.WriteLine(txtPvPHonorFinger2.Text)
            objWriter.WriteLine(txtPvPHonorTrinket1.Text)
            objWriter.WriteLine(txtPvPHonorTrinket2.Text)
            objWriter.WriteLine(txtPvPHonorHeadMarks.Text)
            objWriter.WriteLine(txtPvPHonorShoulderMarks.Text)
            objWriter.WriteLine(txtPvPHonorChestMarks.Text)
            objWriter.WriteLine(txtPvPHonorHandsMarks.Text)
            objWriter.WriteLine(txtPvPHonorLegsMarks.Text)
            objWriter.WriteLine(txtPvPHonorWristMarks.Text)
            objWriter.WriteLine(txtPvPHonorWaistMarks.Text)
            objWriter.WriteLine(txtPvPHonorFeetMarks.Text)
            objWriter.WriteLine(txtPvPHonorMainMarks.Text)
            objWriter.WriteLine(txtPvPHonorOffhandMarks.Text)
            objWriter.WriteLine(txtPvPHonorRangedMarks.Text)
            objWriter.WriteLine(txtPvPHonorBackMarks.Text)
            objWriter.WriteLine(txtPvPHonorNeckMarks.Text)
            objWriter.WriteLine(txtPvPHonorFinger1Marks.Text)
            objWriter.WriteLine(txtPvPHonorFinger2Marks.Text)
            objWriter.WriteLine(txtPvPHonorTrinket1Marks.Text)
            objWriter.WriteLine(txtPvPHonorTrinket2Marks.Text)
            ' SelectedIndex is written as an integer, -1 when nothing is selected, and OpenHonor
            ' assigns the text back through implicit conversion.
            objWriter.WriteLine(cmbPvPHonorHeadType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorShoulderType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorChestType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorHandsType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorLegsType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorWristType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorWaistType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorFeetType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorMainType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorOffhandType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorRangedType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorBackType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorNeckType.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorFinger1Type.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorFinger2Type.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorTrinket1Type.SelectedIndex)
            objWriter.WriteLine(cmbPvPHonorTrinket2Type.SelectedIndex)
            ' Booleans are written as True or False, which Convert.ToBoolean parses on load.
            objWriter.WriteLine(chkPvPHonorHead.Checked)
            objWriter.WriteLine(chkPvPHonorShoulder.Checked)
            objWriter.WriteLine(chkPvPHonorChest.Checked)
            objWriter.WriteLine(chkPvPHonorHands.Checked)
            objWriter.WriteLine(chkPvPHonorLegs.Checked)
            objWriter.WriteLine(chkPvPHonorWrist.Checked)
            objWriter.WriteLine(chkPvPHonorWaist.Checked)
            objWriter.WriteLine(chkPvPHonorFeet.Checked)
            objWriter.WriteLine(chkPvPHonorMain.Checked)
            objWriter.WriteLine(chkPvPHonorOffhand.Checked)
            objWriter.WriteLine(chkPvPHonorRanged.Checked)
            objWriter.WriteLine(chkPvPHonorBack.Checked)
            objWriter.WriteLine(chkPvPHonorNeck.Checked)
            objWriter.WriteLine(chkPvPHonorFinger1.Checked)
            objWriter.WriteLine(chkPvPHonorFinger2.Checked)
            objWriter.WriteLine(chkPvPHonorTrinket1.Checked)
            objWriter.WriteLine(chkPvPHonorTrinket2.Checked)
            objWriter.WriteLine(txtPvPHonorPerDay.Text)

            ' Closing flushes the buffered lines to disk; until then the file may be incomplete.
            objWriter.Close()
        End If
    End Sub
    ''' <summary>
    ''' Loads a file written by SaveHonor, choosing the read order from the first line: the current
    ''' 1.01 layout has 75 values, and the older 1.00 layout has 67. Any other first line only shows
    ''' an error.
    ''' </summary>
    Private Sub OpenHonor()
        Dim hsfile As String
        hsfile = ""
        OpenFile.FileName = ""
        OpenFile.Filter = "WoW Calculator Honor files (*.wowh)|*.wowh|All files (*.*)|*.*"
        OpenFile.FilterIndex = 1
        OpenFile.Title = "Open WoW Calculator Honor File..."
        If OpenFile.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            hsfile = OpenFile.FileName
        End If

        ' A cancelled dialog leaves the name empty, and File.Exists returns False for an empty
        ' path, so nothing is opened.
        If File.Exists(hsfile) = True Then
            Dim objReader As System.IO.StreamReader
            objReader = New System.IO.StreamReader(hsfile)
            Try

            Dim VersionNumber As String
            ' Only this first line selects the layout, and reading it here leaves the reader at
            ' the first value.
            VersionNumber = objReader.ReadLine()

            If VersionNumber = "1.01Honor" Then
                ' ClearHonor runs only after the tag matches, so an unrecognised file leaves the
                ' form as it was.
                ClearHonor()

                ' Peek returns -1 at end of stream. For a file from SaveHonor the body runs once
                ' and consumes every line; extra lines would start another pass that overwrites
                ' the same controls.
                Do While objReader.Peek() <> -1 'For each line in the file
                    txtPvPHonorStored.Text = objReader.ReadLine()
                    txtPvPHonorToday.Text = objReader.ReadLine()
                    txtPvPHonorWGMarks.Text = objReader.ReadLine()
                    txtPvPHonorABMarks.Text = objReader.ReadLine()
                    txtPvPHonorAVMarks.Text = objReader.ReadLine()
                    txtPvPHonorESMarks.Text = objReader.ReadLine()
                    txtPvPHonorHead.Text = objReader.ReadLine()
                    txtPvPHonorShoulder.Text = objReader.ReadLine()
                    txtPvPHonorChest.Text = objReader.ReadLine()
                    txtPvPHonorHands.Text = objReader.ReadLine()
                    txtPvPHonorLegs.Text = objReader.ReadLine()
                    txtPvPHonorWrist.Text = objReader.ReadLine()
                    txtPvPHonorWaist.Text = objReader.ReadLine()
                    txtPvPHonorFeet.Text = objReader.ReadLine()
                    txtPvPHonorMain.Text = objReader.ReadLine()
                    txtPvPHonorOffhand.Text = objReader.ReadLine()
                    txtPvPHonorRanged.Text = objReader.ReadLine()
                    txtPvPHonorBack.Text = objReader.ReadLine()
                    txtPvPHonorNeck.Text = objReader.ReadLine()
                    txtPvPHonorFinger1.Text = objReader.ReadLine()
                    txtPvPHonorFinger2.Text = objReader.ReadLine()
                    txtPvPHonorTrinket1.Text = objReader.ReadLine()
                    txtPvPHonorTrinket2.Text = objReader.ReadLine()
                    txtPvPHonorHeadMarks.Text = objReader.ReadLine()
                    txtPvPHonorShoulderMarks.Text = objReader.ReadLine()
                    txtPvPHonorChestMarks.Text = objReader.ReadLine()
                    txtPvPHonorHandsMarks.Text = objReader.ReadLine()
                    txtPvPHonorLegsMarks.Text = objReader.ReadLine()
                    txtPvPHonorWristMarks.Text = objReader.ReadLine()
                    txtPvPHonorWaistMarks.Text = objReader.ReadLine()
                    txtPvPHonorFeetMarks.Text = objReader.ReadLine()
                    txtPvPHonorMainMarks.Text = objReader.ReadLine()
                    txtPvPHonorOffhandMarks.Text = objReader.ReadLine()
                    txtPvPHonorRangedMarks.Text = objReader.ReadLine()
                    txtPvPHonorBackMarks.Text = objReader.ReadLine()
                    txtPvPHonorNeckMarks.Text = objReader.ReadLine()
                    txtPvPHonorFinger1Marks.Text = objReader.ReadLine()
                    txtPvPHonorFinger2Marks.Text = objReader.ReadLine()
                    txtPvPHonorTrinket1Marks.Text = objReader.ReadLine()
                    txtPvPHonorTrinket2Marks.Text = objReader.ReadLine()
                    ' With Option Strict Off the line text converts to Integer implicitly, so a
                    ' line reading 2 selects the third item.
                    cmbPvPHonorHeadType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorShoulderType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorChestType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorHandsType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorLegsType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorWristType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorWaistType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorFeetType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorMainType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorOffhandType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorRangedType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorBackType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorNeckType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorFinger1Type.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorFinger2Type.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorTrinket1Type.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorTrinket2Type.SelectedIndex = objReader.ReadLine()
                    ' Setting Checked to a different value raises CheckedChanged, so
                    ' CalculatePvPHonor runs through the shared handler while the file is still
                    ' being read.
                    chkPvPHonorHead.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorShoulder.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorChest.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorHands.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorLegs.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorWrist.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorWaist.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorFeet.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorMain.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorOffhand.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorRanged.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorBack.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorNeck.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorFinger1.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorFinger2.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorTrinket1.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorTrinket2.Checked = Convert.ToBoolean(objReader.ReadLine)
                    ' This is the last value SaveHonor writes, so one pass ends exactly at end of
                    ' stream.
                    txtPvPHonorPerDay.Text = objReader.ReadLine()
                Loop
            ElseIf VersionNumber = "1.00Honor" Then
                ' The older layout has no Finger2 or Trinket2 values, so those controls keep
                ' whatever state ClearHonor leaves them in.
                ClearHonor()

                ' Reads 67 values: 6 totals and then four groups of 15 slots each, plus the
                ' per-day figure.
                Do While objReader.Peek() <> -1 'For each line in the file
                    txtPvPHonorStored.Text = objReader.ReadLine()
                    txtPvPHonorToday.Text = objReader.ReadLine()
                    txtPvPHonorWGMarks.Text = objReader.ReadLine()
                    txtPvPHonorABMarks.Text = objReader.ReadLine()
                    txtPvPHonorAVMarks.Text = objReader.ReadLine()
                    txtPvPHonorESMarks.Text = objReader.ReadLine()
                    txtPvPHonorHead.Text = objReader.ReadLine()
                    txtPvPHonorShoulder.Text = objReader.ReadLine()
                    txtPvPHonorChest.Text = objReader.ReadLine()
                    txtPvPHonorHands.Text = objReader.ReadLine()
                    txtPvPHonorLegs.Text = objReader.ReadLine()
                    txtPvPHonorWrist.Text = objReader.ReadLine()
                    txtPvPHonorWaist.Text = objReader.ReadLine()
                    txtPvPHonorFeet.Text = objReader.ReadLine()
                    txtPvPHonorMain.Text = objReader.ReadLine()
                    txtPvPHonorOffhand.Text = objReader.ReadLine()
                    txtPvPHonorBack.Text = objReader.ReadLine()
                    txtPvPHonorNeck.Text = objReader.ReadLine()
                    txtPvPHonorFinger1.Text = objReader.ReadLine()
                    txtPvPHonorTrinket1.Text = objReader.ReadLine()
                    ' In this layout Ranged comes after Trinket1, not after Offhand, and the same
                    ' holds in the marks, type and checkbox groups below.
                    txtPvPHonorRanged.Text = objReader.ReadLine()
                    txtPvPHonorHeadMarks.Text = objReader.ReadLine()
                    txtPvPHonorShoulderMarks.Text = objReader.ReadLine()
                    txtPvPHonorChestMarks.Text = objReader.ReadLine()
                    txtPvPHonorHandsMarks.Text = objReader.ReadLine()
                    txtPvPHonorLegsMarks.Text = objReader.ReadLine()
                    txtPvPHonorWristMarks.Text = objReader.ReadLine()
                    txtPvPHonorWaistMarks.Text = objReader.ReadLine()
                    txtPvPHonorFeetMarks.Text = objReader.ReadLine()
                    txtPvPHonorMainMarks.Text = objReader.ReadLine()
                    txtPvPHonorOffhandMarks.Text = objReader.ReadLine()
                    txtPvPHonorBackMarks.Text = objReader.ReadLine()
                    txtPvPHonorNeckMarks.Text = objReader.ReadLine()
                    txtPvPHonorFinger1Marks.Text = objReader.ReadLine()
                    txtPvPHonorTrinket1Marks.Text = objReader.ReadLine()
                    txtPvPHonorRangedMarks.Text = objReader.ReadLine()
                    cmbPvPHonorHeadType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorShoulderType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorChestType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorHandsType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorLegsType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorWristType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorWaistType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorFeetType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorMainType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorOffhandType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorBackType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorNeckType.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorFinger1Type.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorTrinket1Type.SelectedIndex = objReader.ReadLine()
                    cmbPvPHonorRangedType.SelectedIndex = objReader.ReadLine()
                    chkPvPHonorHead.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorShoulder.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorChest.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorHands.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorLegs.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorWrist.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorWaist.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorFeet.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorMain.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorOffhand.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorBack.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorNeck.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorFinger1.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorTrinket1.Checked = Convert.ToBoolean(objReader.ReadLine)
                    chkPvPHonorRanged.Checked = Convert.ToBoolean(objReader.ReadLine)
                    txtPvPHonorPerDay.Text = objReader.ReadLine()
                Loop
            Else
                ' Nothing has been cleared or loaded at this point, so the form keeps its current
                ' values.
                MsgBox("This is not a proper WoW Calculator Honor file!", MsgBoxStyle.Critical, "WoW Calculator")
            End If
            Finally
                ' The reader is closed even if a conversion throws partway through, but controls
                ' already assigned keep their new values.
                objReader.Close()
            End Try
        End If
    End Sub
    Private Sub butSaveHonor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSaveHonor.Click
        SaveHonor()
    End Sub
    Private Sub butOpenHonor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOpenHonor.Click
        OpenHonor()
    End Sub
    Private Sub butClearHonor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClearHonor.Click
        ClearHonor()
    End Sub

    ''' <summary>
    ''' One handler serves all 17 slot checkboxes, so ticking or unticking any slot recalculates the
    ''' PvP honor result.
    ''' </summary>
    Private Sub chkPvPHonorHead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPvPHonorHead.CheckedChanged, chkPvPHonorShoulder.CheckedChanged, chkPvPHonorChest.CheckedChanged, chkPvPHonorHands.CheckedChanged, chkPvPHonorLegs.CheckedChanged, chkPvPHonorWrist.CheckedChanged, chkPvPHonorWaist.CheckedChanged, chkPvPHonorFeet.CheckedChanged, chkPvPHonorMain.CheckedChanged, chkPvPHonorOffhand.CheckedChanged, chkPvPHonorRanged.CheckedChanged, chkPvPHonorBack.CheckedChanged, chkPvPHonorNeck.CheckedChanged, chkPvPHonorFinger1.CheckedChanged, chkPvPHonorFinger2.CheckedChanged, chkPvPHonorTrinket1.CheckedChanged, chkPvPHonorTrinket2.CheckedChanged
        CalculatePvPHonor()
    End Sub
    ''' <summary>
    ''' Adds up reputation from three coin groups and nine bijou boxes, writes both parts as text,
    ''' and splits the total across five progress bars, one for each reputation band.
    ''' </summary>
    Private Sub CalculateZandalar()
        Dim RepCoin As Double, RepBijou As Double, RepTotal As Double
        Dim BijouTotal As Integer, CoinMin(2) As Integer
        Dim c1 As Integer, c2 As Integer, c3 As Integer
        Dim GuildModifier As Double, MaxGuild As Integer
        GuildModifier = 1
        MaxGuild = 0
        ' The human option scales both sources by 1.1, and the valor option adds 50 to the amount
        ' earned for each coin set and each bijou.
        If chkRepHuman.Checked = True Then GuildModifier = 1.1
        If chkRepUseValor.Checked = True Then MaxGuild = 50
        RepCoin = 0
        RepBijou = 0
        RepTotal = 0

        ' Val reads the leading number of each box and gives 0 for text that is not a number; the
        ' Double sum is converted to Integer on assignment.
        BijouTotal = Val(txtRepBijou1.Text) + Val(txtRepBijou2.Text) + Val(txtRepBijou3.Text) + Val(txtRepBijou4.Text) + Val(txtRepBijou5.Text) + Val(txtRepBijou6.Text) + Val(txtRepBijou7.Text) + Val(txtRepBijou8.Text) + Val(txtRepBijou9.Text)

        CoinMin(0) = Val(txtRepCoin11.Text)
        CoinMin(1) = Val(txtRepCoin12.Text)
        CoinMin(2) = Val(txtRepCoin13.Text)
        ' Each group counts as many times as its smallest box. The box 1 value is the starting
        ' point and the loop lowers it, so boxes of 5, 3 and 7 give 3.
        c1 = CoinMin(0)

        For i = 0 To 2
            If CoinMin(i) < c1 Then c1 = CoinMin(i)
        Next

        CoinMin(0) = Val(txtRepCoin21.Text)
        CoinMin(1) = Val(txtRepCoin22.Text)
        CoinMin(2) = Val(txtRepCoin23.Text)
        c2 = CoinMin(0)

        For i = 0 To 2
            If CoinMin(i) < c2 Then c2 = CoinMin(i)
        Next

        CoinMin(0) = Val(txtRepCoin31.Text)
        CoinMin(1) = Val(txtRepCoin32.Text)
        CoinMin(2) = Val(txtRepCoin33.Text)
        c3 = CoinMin(0)

        For i = 0 To 2
            If CoinMin(i) < c3 Then c3 = CoinMin(i)
        Next

        ' The three group minimums are added and multiplied by GuildLevels plus the valor bonus,
        ' then by the human modifier; e.g. minimums of 3, 2 and 0 give 5 times that per-set
        ' amount.
        RepCoin = (c1 + c2 + c3) * (GuildLevels + MaxGuild) * GuildModifier

        ' Each bijou is worth 75 before bonuses; e.g. 4 bijous with both options ticked give 4 ×
        ' 125 × 1.1 = 550.
        RepBijou = (BijouTotal * (75 + MaxGuild)) * GuildModifier

        ' Assigning here replaces any earlier result before the bijou line is appended.
        txtRepDisplayRepInfo.Text = "Reputation from Coins: " & RepCoin.ToString & vbCrLf & vbCrLf
        txtRepDisplayRepInfo.Text &= "Reputation from Bijous: " & RepBijou.ToString & vbCrLf & vbCrLf

        RepTotal = RepCoin + RepBijou

        ' The bands are cumulative: Neutral covers the first 3000, Friendly the next 6000 (to
        ' 9000), Honored the next 12000 (to 21000), Revered the next 21000 (to 42000), and Exalted
        ' covers what lies beyond. Each earlier bar is set to its full width.
        If RepTotal >= 42000 And RepTotal < 43000 Then
            prgRepNeutral.Value = 3000
            prgRepFriendly.Value = 6000
            prgRepHonored.Value = 12000
            prgRepRevered.Value = 21000
            ' RepTotal is a Double, and with Option Strict Off it is converted to Integer when
            ' assigned to Value, so a fractional total from the 1.1 modifier is rounded.
            prgRepExalted.Value = RepTotal - 42000
        ElseIf RepTotal >= 21000 And RepTotal < 42000 Then
            prgRepNeutral.Value = 3000
            prgRepFriendly.Value = 6000
            prgRepHonored.Value = 12000
            prgRepRevered.Value = RepTotal - 21000
            prgRepExalted.Value = 0
        ElseIf RepTotal >= 9000 And RepTotal < 21000 Then
            prgRepNeutral.Value = 3000
            prgRepFriendly.Value = 6000
            ' E.g. a total of 15000 gives Neutral 3000, Friendly 6000, Honored 6000, and 0 for the
            ' two higher bars.
            prgRepHonored.Value = RepTotal - 9000
            prgRepRevered.Value = 0
            prgRepExalted.Value = 0
        ElseIf RepTotal >= 3000 And RepTotal < 9000 Then
            prgRepNeutral.Value = 3000
            prgRepFriendly.Value = RepTotal - 3000
            prgRepHonored.Value = 0
            prgRepRevered.Value = 0
            prgRepExalted.Value = 0
        ElseIf RepTotal < 3000 Then
            ' Below 3000 the whole total goes on the first bar, and every higher bar is reset to 0
            ' so a smaller result does not leave old values showing.
            prgRepNeutral.Value = RepTotal
            prgRepFriendly.Value = 0
            prgRepHonored.Value = 0
            prgRepRevered.Value = 0
            prgRepExalted.Value = 0
        ElseIf RepTotal >= 43000 Then
            prgRepNeutral.Value = 3000
            prgRepFriendly.Value = 6000
            prgRepHonored.Value = 12000
            prgRepRevered.Value = 21000
            ' At 43000 or more, Exalted is set to the fixed value 999 instead of the amount above
            ' 42000.
            prgRepExalted.Value = 999
        End If
    End Sub

    Private Sub butCalculateZandalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalculateZandalar.Click
        CalculateZandalar()
    End Sub
    Private Sub butDownloadAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDownloadAdd.Click
        ' A %20 in the pasted address is stored as a space, so the list shows the decoded name.
        lstDownloadFiles.Items.Add(txtDownloadInput.Text.Replace("%20", " "))
        ' Clearing the box lets the next address be typed without deleting the old one.
        txtDownloadInput.Text = ""
    End Sub
    Private Sub butDownloadStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDownloadStart.Click
        ' Downloading runs off the UI thread so the form keeps responding. DownloadThread keeps a
        ' reference to the latest thread started.
        DownloadThread = New Threading.Thread(New ThreadStart(AddressOf DownloadFiles))
        DownloadThread.IsBackground = True 'Allows the thread to exit even if it's still running
        DownloadThread.Start() 'Kicks off the thread

    End Sub
    ''' <summary>
    ''' Runs on the background thread. Each queued entry is downloaded in turn by an ffcDownload
    ''' object, and its progress is polled about once a second and reported through SetProgress.
    ''' Each file is marked 100 when its download stops reporting active.
    ''' </summary>
    Private Sub DownloadFiles()
        Dim currentfile As String
        Dim file As ffcDownload
        ' Controls may only be read on the thread that created them, so the destination text is
        ' fetched through Me.Invoke on the UI thread.
        Dim downloadLocation As String = CStr(Me.Invoke(New Func(Of String)(Function() txtDownloadLocation.Text)))
        ' The list items are copied into an array on the UI thread, so entries added after the
        ' start are not downloaded in this run, and the loop never walks a collection that the UI
        ' is changing.
        Dim queuedFiles As Object() = CType(Me.Invoke(New Func(Of Object())(Function() New System.Collections.ArrayList(lstDownloadFiles.Items).ToArray())), Object())
        Dim shownProgress As Integer
        For Each currentfile In queuedFiles
            ' The entry is passed to SetUpdateStatus before its download starts.
            SetUpdateStatus(currentfile)
            file = New ffcDownload()
            file.remoteLocationFilename = currentfile
            file.localLocation = downloadLocation
            file.BeginDownload()

            SetProgress(0)
            shownProgress = 0

            ' Polls while the download reports it is active. A changed progress value is reported
            ' at once without sleeping, and an unchanged value waits one second before the next
            ' check.
            While file.DownloadStatus = True
                If shownProgress = file.DownloadProgress Then
                    Threading.Thread.Sleep(1000)
                Else
                    shownProgress = file.DownloadProgress
                    SetProgress(shownProgress)
                End If
            End While
            ' Once the loop exits the bar is set to 100, whatever the last polled value was.
            SetProgress(100)
        Next
    End Sub 'Never used. Variable replaced.
    ''' <summary>
    ''' Does the same work as DownloadFiles but on the UI thread, updating the controls directly and
    ''' pumping messages with DoEvents while it waits.
    ''' </summary>
    Private Sub OldButton2()
        Dim currentfile As String
        Dim file As ffcDownload
        For Each currentfile In lstDownloadFiles.Items
            lblDownloadCurrent.Text = currentfile
            file = New ffcDownload()
            file.remoteLocationFilename = currentfile
            file.localLocation = txtDownloadLocation.Text
            file.BeginDownload()

            prgDownloadProgress.Value = 0
            lblDownloadProgress.Text = "0%"

            While file.DownloadStatus = True
                ' The bar's own value stands in for the last shown progress, so it sleeps only
                ' when nothing has changed.
                If prgDownloadProgress.Value = file.DownloadProgress Then
                    Threading.Thread.Sleep(1000)
                    ' Without DoEvents the form would not repaint or respond during the one-second
                    ' waits, because this loop holds the UI thread.
                    My.Application.DoEvents()
                Else
                    prgDownloadProgress.Value = file.DownloadProgress
                    lblDownloadProgress.Text = file.DownloadProgress.ToString & "%"
                End If
            End While
        Next
    End Sub 'Depricated
    ''' <summary>
    ''' Downloads one URL into localLocation\localFilename with a 4 KB read loop, updating the
    ''' progress bar and label as it goes. It returns 0 when the download completes and 1 when the
    ''' request or the file creation fails, after telling the user with a message box. It touches
    ''' controls and calls DoEvents, so it has to run on the UI thread.
    ''' </summary>
    Private Function DownloadFileToDrive(ByVal remoteLocationFilename As String, ByVal localLocation As String, ByVal localFilename As String) As Integer
        Dim start As Integer = 0
        Dim lContentLength As Long
        Dim strResult As FileStream

        Dim ByteArray As Byte()
        Dim BytesRead As Long
        Dim total As Long
        Dim progress As Double
        ' The folder and name are joined with a backslash, so localLocation is expected without a
        ' trailing one.
        Dim localfile As String = localLocation & "\" & localFilename
        Dim httpRequest As HttpWebRequest
        Dim httpResponse As HttpWebResponse
        Dim downloadUrl As String = remoteLocationFilename 'The complete HTTP url
        Try
            httpRequest = CType(WebRequest.Create(downloadUrl), HttpWebRequest)
            ' The request uses the shared user agent string from ffcGeneral.
            httpRequest.UserAgent = ffcGeneral.FFCUserAgent

            httpResponse = CType(httpRequest.GetResponse(), HttpWebResponse)

        Catch ex As Exception
            MsgBox("An error occurred while accessing the website." & vbCrLf & vbCrLf & _
                    "Check your internet connection and try again.", MsgBoxStyle.Information)
            start = 1
            Return start
        End Try
        ' ContentLength is -1 when the server sends no length, and in that case progress is never
        ' computed below.
        lContentLength = httpResponse.ContentLength

        Try
            ' FileMode.Create truncates an existing file of the same name.
            strResult = New FileStream(localfile, FileMode.Create)
        Catch ex As Exception
            MsgBox("Unable to create file: " & vbCrLf & vbCrLf & localFilename, MsgBoxStyle.Critical)
            ' The response is closed here because the method returns before the read loop that
            ' would otherwise close it.
            httpResponse.Close()
            start = 1
            Return start
        End Try

        ' Create a striped-down progress message to the user
        Do
            My.Application.DoEvents()
            ' A fresh 4096-byte buffer is allocated on each pass; Read may fill less than that.
            ReDim ByteArray(4095)
            BytesRead = httpResponse.GetResponseStream.Read(ByteArray, 0, 4096)
            total += BytesRead
            ' E.g. 2048 of 8192 bytes gives 25. With no known length, progress stays 0 until the
            ' end.
            If lContentLength > 0 Then progress = (total * 100) / (lContentLength)
            prgDownloadProgress.Value = CInt(Math.Floor(progress))
            My.Application.DoEvents()
            lblDownloadProgress.Text = localFilename & " " & Math.Floor(progress).ToString & "%"
            My.Application.DoEvents()
            ' Only the bytes actually read are written, so a short final read does not copy stale
            ' data.
            If BytesRead > 0 Then strResult.Write(ByteArray, 0, BytesRead)


        Loop While BytesRead <> 0

        ' Set to 100 explicitly because floored progress can stop below 100, and stays 0 when the
        ' length is unknown.
        prgDownloadProgress.Value = 100
        httpResponse.GetResponseStream.Close()
        strResult.Close()

        Return start

    End Function

    Private Sub butWSPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWSPoints.Click
        ' The form's default instance is shown without blocking, so this form stays usable.
        frmWSPoints.Show()
    End Sub

    ''' <summary>
    ''' Copies the second tab-separated column of every line into txtColumnOutput, one value per line, each
    ''' ending in CRLF. Lines without a tab are skipped, and "a", tab, "b", tab, "c" yields "b". The
    ''' output is rebuilt in full on every change to txtColumnInput.
    ''' </summary>
    Private Sub txtColumnInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtColumnInput.TextChanged

        Dim lineArray() As String

        Dim newTemp As String = ""
        For Each line As String In txtColumnInput.Lines
            ' A line made of a, then a tab and nothing else, still splits into two parts, so it
            ' adds an empty line to the output.
            lineArray = line.Split(vbTab)
            If lineArray.Length > 1 Then newTemp &= lineArray(1) & vbCrLf
        Next
        txtColumnOutput.Text = newTemp
    End Sub
End Class
