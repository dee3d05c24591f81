' Fills a per-level guild experience table when the form loads, then uses it to set two progress
' bars and to place three labels at proportional positions. It also marshals download progress and
' status text onto the UI thread. BuildGuildExperience must run before the load calculations,
' because they read the array it allocates. Slots 0 and 1 hold zero, so every sum starts at index
' 2.
Partial Public Class frmWoW
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highest level index. The array gets GuildLevels + 1 slots, 0 through 25.
    ''' </summary>
    Private Const GuildLevels As Integer = 25

    Private Sub SetProgress(ByVal progress As Integer)
        ' Off the UI thread, the same method is re-run through Invoke, which waits until the
        ' control has been updated.
        If Me.prgDownloadProgress.InvokeRequired Then
            Dim d As New SetProgressCallback(AddressOf SetProgress)
            Me.Invoke(d, New Object() {progress})
        Else
            ' Values of 100 or more are shown as 100, so 150 displays "100%".
            If progress < 100 Then
                Me.prgDownloadProgress.Value = progress
                Me.lblDownloadProgress.Text = progress.ToString & "%"
            Else
                Me.prgDownloadProgress.Value = 100
                Me.lblDownloadProgress.Text = "100%"
            End If
        End If
    End Sub

    Private Sub SetUpdateStatus(ByVal text As String)
        If Me.lblDownloadCurrent.InvokeRequired Then
            Dim d As New SetUpdateStatusCallback(AddressOf SetUpdateStatus)
            Me.Invoke(d, New Object() {text})
        Else
            Me.lblDownloadCurrent.Text = text
        End If
    End Sub

    Private Sub frmWoW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BuildGuildExperience()

        'Get total experience when guild has 25 levels
        Dim totalGuildExperience As Integer = 0
        Dim ExperienceToLevel12 As Integer = 0
        Dim ExperienceToLevel20 As Integer = 0
        Dim ExperienceToLevel15 As Integer = 0
        ' Each loop sums the per-level requirements from level 2 up to its limit. For example, 2
        ' to 12 gives 273620.
        For i As Integer = 2 To GuildLevels
            totalGuildExperience += GuildExperiencePerLevel(i)
        Next

        For i As Integer = 2 To 12
            ExperienceToLevel12 += GuildExperiencePerLevel(i)
        Next

        For i As Integer = 2 To 20
            ExperienceToLevel20 += GuildExperiencePerLevel(i)
        Next

        For i As Integer = 2 To 15
            ExperienceToLevel15 += GuildExperiencePerLevel(i)
        Next

        ' The / operator divides as Double, so 19128 / 34820 ≈ 0.549 and CInt turns that into 55.
        ProgressBar1.Value = CInt((19128 / GuildExperiencePerLevel(13)) * 100)
        ' Adds the same fixed amount to the total through level 12 and shows it as a share of the
        ' whole 2–25 total.
        ProgressBar2.Value = CInt(((ExperienceToLevel12 + 19128) / totalGuildExperience) * 100)

        ' Each label's left edge is set to its cumulative fraction multiplied by the bar width.
        Label35.Left = CInt((ExperienceToLevel20 / totalGuildExperience) * ProgressBar2.Width)
        Label36.Left = CInt((ExperienceToLevel15 / totalGuildExperience) * ProgressBar2.Width)
        Label37.Left = CInt((27025 / GuildExperiencePerLevel(13)) * ProgressBar1.Width)
    End Sub

    Private Sub BuildGuildExperience()
        ' ReDim without Preserve clears any earlier contents, so calling this again rebuilds the
        ' table from scratch.
        ReDim GuildExperiencePerLevel(GuildLevels)
        GuildExperiencePerLevel(0) = 0
        GuildExperiencePerLevel(1) = 0
        GuildExperiencePerLevel(2) = 16580
        GuildExperiencePerLevel(3) = 18240
        GuildExperiencePerLevel(4) = 19900
        GuildExperiencePerLevel(5) = 21550
        GuildExperiencePerLevel(6) = 23220
        GuildExperiencePerLevel(7) = 24880
        GuildExperiencePerLevel(8) = 26530
        GuildExperiencePerLevel(9) = 28190
        GuildExperiencePerLevel(10) = 29850
        GuildExperiencePerLevel(11) = 31510
        GuildExperiencePerLevel(12) = 33170
        GuildExperiencePerLevel(13) = 34820
        GuildExperiencePerLevel(14) = 36490
        GuildExperiencePerLevel(15) = 38140
        GuildExperiencePerLevel(16) = 39800
        GuildExperiencePerLevel(17) = 41450
        GuildExperiencePerLevel(18) = 43120
        GuildExperiencePerLevel(19) = 44780
        GuildExperiencePerLevel(20) = 46430
        GuildExperiencePerLevel(21) = 48090
        GuildExperiencePerLevel(22) = 49750
        GuildExperiencePerLevel(23) = 51410
        GuildExperiencePerLevel(24) = 53060
        GuildExperiencePerLevel(GuildLevels) = 54730
    End Sub

End Class
