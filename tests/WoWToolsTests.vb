''' <summary>
''' frmWoW's tools, opened as the program opens them: Help, About, then a click on the .NET label.
''' </summary>
Public Class WoWToolsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own main
    ''' window, frmWoW and empty temporary folder, and Dispose tears them down afterwards.
    ''' </summary>
    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly WoW As frmWoW = OpenWoW(Main)
    ''' <summary>
    ''' The folder name holds a new GUID in "N" format (32 hex digits, no dashes), so parallel or
    ''' repeated runs never share files. The folder is created while the field is initialised, so
    ''' tests can write to it at once.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "wow-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only one test opens frmWSPoints. Any that are still open are disposed before the frmWoW
        ' that showed them. ToList copies the matches first, so disposing does not change
        ' OpenForms while it is being enumerated.
        For Each f As Form In Application.OpenForms.OfType(Of frmWSPoints)().ToList()
            f.Dispose()
        Next
        WoW.Dispose()
        Main.Dispose()
        ' The delete is recursive, so the subfolders and files that the tests made are removed
        ' with the folder.
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Shows About from the Help menu, clicks its lblAboutDotNet, closes About and returns the
    ''' frmWoW that the click showed.
    ''' </summary>
    Private Shared Function OpenWoW(ByVal main As frmFFXI) As frmWoW
        ' The timer is started before the menu click. If showing About blocks, the ticks still run
        ' inside that window's message loop and can find the form.
        Dim clicker As New Timer With {.Interval = 200}
        AddHandler clicker.Tick, Sub()
                                     Dim about As frmAbout = Application.OpenForms.OfType(Of frmAbout)().FirstOrDefault(Function(f) f.Visible)
                                     If about Is Nothing Then Return
                                     ' The timer stops before it raises the click, so a later tick
                                     ' cannot click the label a second time.
                                     clicker.Stop()
                                     Raise(about.lblAboutDotNet, "OnClick", EventArgs.Empty)
                                     about.Close()
                                 End Sub
        clicker.Start()
        main.tsmiAboutFFXICalculator.PerformClick()
        ' Pending messages are pumped so that the window shown by the click is handled before
        ' OpenForms is searched. Single throws if no frmWoW is open, or if more than one is.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of frmWoW)().Single()
    End Function

    <Fact>
    Public Sub GuildExperienceBarsAreFilledOnLoad()
        ' No input is given before these checks, so both values come from loading the form alone.
        Assert.Equal(55, WoW.ProgressBar1.Value)
        Assert.Equal(34, WoW.ProgressBar2.Value)
    End Sub

    <Fact>
    Public Sub HonorPlannerTotalsAndSaveClearOpenRoundTrip()
        WoW.txtPvPHonorHead.Text = "1000"
        WoW.cmbPvPHonorHeadType.SelectedIndex = 0
        WoW.txtPvPHonorHeadMarks.Text = "20"
        WoW.txtPvPHonorShoulder.Text = "500"
        WoW.cmbPvPHonorShoulderType.SelectedIndex = 1
        WoW.txtPvPHonorShoulderMarks.Text = "10"
        WoW.chkPvPHonorShoulder.Checked = True
        WoW.txtPvPHonorWGMarks.Text = "5"
        WoW.txtPvPHonorABMarks.Text = "3"
        WoW.txtPvPHonorStored.Text = "200"
        WoW.txtPvPHonorToday.Text = "100"
        WoW.txtPvPHonorPerDay.Text = "100"
        Dim summary As Func(Of String) = Function() String.Join(" | ", WoW.lblPvPHonorSummarySelected.Text, WoW.lblPvPHonorSummaryCompleted.Text, WoW.lblPvPHonorSummaryEarned.Text, WoW.lblPvPHonorSummaryRemaining.Text, WoW.lblPvPHonorSummaryWG.Text, WoW.lblPvPHonorSummaryAB.Text)
        ' Selected 1500 is 1000 + 500. Earned 300 is stored 200 + today 100. Remaining 700 is 1500
        ' − 500 completed − 300, which takes 7 days at 100 a day.
        Assert.Equal("1500 | 500 | 300 | 700 (7 days) | 15 | 0 (+3)", summary())

        Dim plan As String = Path.Combine(Folder, "plan.wowh")
        AnswerFileDialog(plan, Sub() WoW.butSaveHonor.PerformClick())
        ' "1.01Honor" is expected as the first line of the saved plan.
        Assert.Equal("1.01Honor", File.ReadLines(plan).First())
        WoW.butClearHonor.PerformClick()
        ' After Clear, every one of the six labels reads 0.
        Assert.Equal("0 | 0 | 0 | 0 | 0 | 0", summary())
        AnswerFileDialog(plan, Sub() WoW.butOpenHonor.PerformClick())
        Assert.Equal("1500 | 500 | 300 | 700 (7 days) | 15 | 0 (+3)", summary())
        ' Opening the plan restores the checkbox as well as the totals.
        Assert.True(WoW.chkPvPHonorShoulder.Checked)
        WoW.txtPvPHonorStored.Text = "2000"
        ' Raising stored honor to 2000 makes earned 2100. Then 1500 − 500 − 2100 = −1100, which is
        ' shown as 0 with the surplus in brackets.
        Assert.Equal("0 (+1100)", WoW.lblPvPHonorSummaryRemaining.Text)
    End Sub

    <Fact>
    Public Sub ReputationCountsFullCoinSetsAndFillsTheBands()
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage2
        WoW.txtRepCoin11.Text = "5" : WoW.txtRepCoin12.Text = "3" : WoW.txtRepCoin13.Text = "7"
        WoW.txtRepCoin21.Text = "2" : WoW.txtRepCoin22.Text = "2" : WoW.txtRepCoin23.Text = "2"
        WoW.txtRepBijou1.Text = "40"
        WoW.chkRepUseValor.Checked = True
        WoW.butCalculateZandalar.PerformClick()
        ' The expected 375 fits five full sets: the smallest count in each row, 3 and 2.
        Assert.Contains("Reputation from Coins: 375", WoW.txtRepDisplayRepInfo.Text)
        Assert.Contains("Reputation from Bijous: 5000", WoW.txtRepDisplayRepInfo.Text)
        ' The bands together hold 375 + 5000 = 5375. Neutral is full at 3000 and Friendly gets the
        ' remaining 2375.
        Assert.Equal({3000, 2375, 0}, {WoW.prgRepNeutral.Value, WoW.prgRepFriendly.Value, WoW.prgRepHonored.Value})
    End Sub

    <Fact>
    Public Sub AttacksPerRoundWeighsEachMultiHitTier()
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage6
        WoW.txtAPRWeaponMain.Text = "480"
        WoW.txtAPRWeaponSub.Text = "480"
        WoW.txtAPRQAMain.Text = "10"
        WoW.txtAPRTAMain.Text = "20"
        WoW.txtAPRDAMain.Text = "30"
        WoW.txtAPRDaken.Text = "35"
        WoW.butCalculateMultiHit.PerformClick()
        ' 18 is TA's 20 percent, taken over the 90 percent of rounds that QA's 10 percent leaves.
        Assert.Equal(18, CDbl(WoW.txtTotalTA.Text), 6)
        Assert.Equal(2.226, CDbl(WoW.txtAPR.Text), 6)
        Assert.Equal(4.102, CDbl(WoW.txtAPRDW.Text), 6)
        Assert.Equal(192, CDbl(WoW.lblDelay.Text), 6)
    End Sub

    <Fact>
    Public Sub DownloaderFetchesATypedUrlFromALocalServer()
        ' Binding to port 0 makes the OS pick a free port. The probe is stopped again so that the
        ' HttpListener can take that port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim server As New Net.HttpListener()
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        Dim body As Byte() = Text.Encoding.ASCII.GetBytes("honor and glory")
        ' The background task answers exactly two requests, in order. The first is the form's
        ' download and the second is the direct ffcDownload.
        Threading.Tasks.Task.Run(Sub()
                                     Dim context = server.GetContext()
                                     context.Response.ContentLength64 = body.Length
                                     context.Response.OutputStream.Write(body, 0, body.Length)
                                     context.Response.Close()
                                     ' The second file comes in chunks, without a length, with a pause after the first one.
                                     context = server.GetContext()
                                     context.Response.SendChunked = True
                                     context.Response.OutputStream.Write(body, 0, 5)
                                     context.Response.OutputStream.Flush()
                                     ' The pause keeps the second download running long enough for
                                     ' the polling loop to read its progress partway through.
                                     Threading.Thread.Sleep(1500)
                                     context.Response.OutputStream.Write(body, 5, body.Length - 5)
                                     context.Response.Close()
                                 End Sub)
        Try
            WoW.tabCWoWMain.SelectedTab = WoW.TabPage4
            WoW.txtDownloadInput.Text = "http://127.0.0.1:" & port & "/files/my%20file.txt"
            WoW.butDownloadAdd.PerformClick()
            WoW.txtDownloadLocation.Text = Folder
            WoW.butDownloadStart.PerformClick()
            ' The download thread reports through Invoke, so the form's messages are pumped until it ends.
            Dim downloading = CType(GetType(frmWoW).GetField("DownloadThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(WoW), Threading.Thread)
            Dim deadline As Date = Date.Now.AddSeconds(20)
            Do While downloading.IsAlive AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            ' The URL asks for "my%20file.txt", but the file is expected as "my file.txt", so the
            ' escaped name must be decoded when it is saved.
            Assert.Equal("honor and glory", File.ReadAllText(Path.Combine(Folder, "my file.txt")))
            Assert.Equal("100%", WoW.lblDownloadProgress.Text)

            Dim unknownLength As New ffcDownload With {.remoteLocationFilename = "http://127.0.0.1:" & port & "/files/chunked.txt", .localLocation = Folder}
            unknownLength.BeginDownload()
            Dim progress As New List(Of Double)
            deadline = Date.Now.AddSeconds(20)
            ' The loop polls until DownloadStatus turns false or 20 seconds pass. It collects
            ' every progress reading, because the server sends no length to work a percentage
            ' from.
            Do While unknownLength.DownloadStatus AndAlso Date.Now < deadline
                progress.Add(unknownLength.DownloadProgress)
                Threading.Thread.Sleep(50)
            Loop
            Assert.All(progress, Sub(percent) Assert.InRange(percent, 0, 100))
            Assert.Equal("honor and glory", File.ReadAllText(Path.Combine(Folder, "chunked.txt")))
        Finally
            ' Closing the listener in Finally frees the port even when an assertion fails.
            server.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ResolutionTableScalesTheOtherSide()
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage8
        WoW.txtResolutionStart.Text = "360"
        WoW.txtResolutionEnd.Text = "720"
        WoW.txtResolutionOther.Text = "1280"
        WoW.butResolution.PerformClick()
        ' Each row divides by the end value and scales the other side: 360/720 = 0.5, and 0.5 ×
        ' 1280 = 640.
        Assert.Equal("360: 0.5(640)", WoW.txtResolutionTable.Lines.First())
        ' The last non-blank line is skipped past any trailing empty line.
        Assert.Equal("720: 1(1280)", WoW.txtResolutionTable.Lines.Last(Function(l) l <> ""))

        ' A blank box counts from 0.
        WoW.txtResolutionStart.Text = ""
        WoW.butResolution.PerformClick()
        Assert.Equal("0: 0(0)", WoW.txtResolutionTable.Lines.First())
    End Sub

    <Fact>
    Public Sub BackupListerListsFoldersChangedSinceThePickedDay()
        Directory.CreateDirectory(Path.Combine(Folder, "today"))
        File.WriteAllText(Path.Combine(Folder, "today", "a.txt"), "a")
        Directory.CreateDirectory(Path.Combine(Folder, "old"))
        File.WriteAllText(Path.Combine(Folder, "old", "b.txt"), "b")
        ' Only the file's time is moved back. The "old" folder itself was just written, so leaving
        ' it out depends on the times of the files inside.
        File.SetLastWriteTime(Path.Combine(Folder, "old", "b.txt"), Date.Now.AddDays(-3))
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage9
        WoW.dtpBackup.Value = Date.Now
        WoW.txtBackupSource.Text = Folder
        WoW.btnBackup.PerformClick()
        ' Only "today" is expected, followed by today's short date.
        Assert.Equal({Path.Combine(Folder, "today") & "," & Date.Today.ToShortDateString}, WoW.txtBackupList.Lines.Where(Function(l) l <> "").ToArray())
    End Sub

    <Fact>
    Public Sub MediaListSearchMatchesKeywordAndCheckedTags()
        Dim list As String = Path.Combine(Folder, "bd.txt")
        File.WriteAllLines(list, {"Alpha [USA]", "Alpha [UK]", "Beta [USA]"})
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage9
        AnswerFileDialog(list, Sub() WoW.butMDLoad.PerformClick())
        WoW.txtMDFile.Text = "alpha"
        WoW.chkMDUSA.Checked = True
        WoW.butMDSearch.PerformClick()
        ' "alpha" matches both Alpha lines whatever their case. The USA tag narrows them to one,
        ' out of the 3 lines loaded.
        Assert.Equal("1/3", WoW.lblMDTotalResults.Text)
        Assert.Equal("Alpha [USA]", WoW.rtbMDFile.Text.Trim())
    End Sub

    <Fact>
    Public Sub WSPointsWindowCountsPointsAndSavesAndOpensThem()
        WoW.tabCWoWMain.SelectedTab = WoW.TabPage4
        WoW.butWSPoints.PerformClick()
        Dim points As frmWSPoints = Application.OpenForms.OfType(Of frmWSPoints)().Single()
        points.numLESolo.Value = 10
        points.numLELevel1.Value = 4
        points.numLELevel2.Value = 2
        points.numLELevel3.Value = 1
        points.txtLEInput.Text = "500"
        ' The total updates as soon as the values are set, with no button press.
        Assert.Equal("29", points.lblLETotal.Text)
        Assert.Equal("95", points.lblLE300Level3.Text)

        Dim weapon As String = Path.Combine(Folder, "weapon.ffc")
        AnswerFileDialog(weapon, Sub() points.butLESave.PerformClick())
        ' Clearing resets the total to "0", so the reopened file alone must bring 29 back.
        points.butLEClear.PerformClick()
        Assert.Equal("0", points.lblLETotal.Text)
        AnswerFileDialog(weapon, Sub() points.butLEOpen.PerformClick())
        Assert.Equal("29", points.lblLETotal.Text)
    End Sub

End Class
