''' <summary>
''' The Crafting screen as the toolbar shows it: recipe searches, the item labels, the guild
''' status and the Vana'diel clock.
''' </summary>
Public Class CraftingTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly Crafting As frmCrafting

    ''' <summary>
    ''' Each test starts on the Crafting window the toolbar opens, with its default search settings.
    ''' </summary>
    Public Sub New()
        Main.tsbCrafting.PerformClick()
        Application.DoEvents()
        Crafting = Main.MdiChildren.OfType(Of frmCrafting)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    Private ReadOnly Property Results As String
        Get
            Return Crafting.txtDisplaySearchResults.Text
        End Get
    End Property

    <Fact>
    Public Sub SearchesANameInOneCraftAndInAll()
        ' Index 1 searches only Alchemy and index 0 every craft, so Maple Wand, a Woodworking
        ' recipe, appears only after index 0 is chosen.
        Crafting.cmbCraftingSearch.SelectedIndex = 1
        Crafting.txtSearchString.Text = "Wand"
        ' Live search is on by default, so changing the text or the craft reruns the search at
        ' once; every assertion below relies on that.
        Assert.StartsWith("Found 2 results in ", Results)
        Assert.Contains("Holy Wand", Results)
        Assert.Contains("Sacred Wand", Results)
        Assert.DoesNotContain("Maple Wand", Results)

        Crafting.cmbCraftingSearch.SelectedIndex = 0
        Assert.StartsWith("Found 13 results in ", Results)
        Assert.Contains("Maple Wand", Results)
        Assert.Contains("Woodworking 6", Results)

        ' A "(Sub)" recipe shows in its own craft but not across all crafts.
        Crafting.txtSearchString.Text = "Love Chocolate"
        Assert.Contains("Cooking 1,", Results)
        Assert.DoesNotContain("(Sub)", Results)
        Crafting.cmbCraftingSearch.SelectedIndex = 1
        Assert.Contains("Alchemy 1 (Sub)", Results)

        ' The ore recipe for Darksteel Ingot gives no high-quality item.
        Crafting.cmbCraftingSearch.SelectedIndex = 0
        Crafting.txtSearchString.Text = "Darksteel Ingot"
        Assert.Contains("Iron Ore x3", Results)
        Assert.DoesNotContain("Tabar", Results)
    End Sub

    <Fact>
    Public Sub LevelRangeNarrowsAndEnterSearchesIngredientsToo()
        Crafting.txtSearchString.Text = "Wand"
        Crafting.numCraftingLevelMin.Value = 30
        Crafting.numCraftingLevelMax.Value = 40
        ' Only three wand recipes fall within 30 to 40; Rose Wand, at Woodworking 47 as a later
        ' test shows, is left out.
        Assert.StartsWith("Found 3 results in ", Results)
        Assert.Contains("High Mana Wand", Results)
        Assert.DoesNotContain("Rose Wand", Results)

        ' The minimum pushes the maximum up rather than leave an empty range.
        Crafting.numCraftingLevelMin.Value = 84
        ' Raising the minimum to 84, above the maximum of 40, moves the maximum to 84, and the
        ' search reruns over 84 to 84.
        Assert.Equal(84D, Crafting.numCraftingLevelMax.Value)
        Assert.StartsWith("Found 2 results in ", Results)

        Crafting.numCraftingLevelMin.Value = 1
        Crafting.numCraftingLevelMax.Value = 110
        ' With live search off, text changes no longer search; the raised Enter key press is what
        ' runs it.
        Crafting.chkCraftingLiveSearch.Checked = False
        Crafting.txtSearchString.Text = "Mythic Wand"
        Raise(Crafting.txtSearchString, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.StartsWith("Found 1 result in ", Results)
        ' Ticking ingredients reruns the search without Enter and adds recipes that use Mythic
        ' Wand, such as Holy Wand, for two results.
        Crafting.chkCraftingMats.Checked = True
        Assert.StartsWith("Found 2 results in ", Results)
        Assert.Contains("Holy Wand", Results)
        ' Buckwheat Flour is found only as an ingredient, so the one result is the recipe that
        ' uses it.
        Crafting.txtSearchString.Text = "Buckwheat Flour"
        Raise(Crafting.txtSearchString, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.StartsWith("Found 1 result in ", Results)
        Assert.Contains("Soba Noodles", Results)

        ' "$" separates the search's fields, so the key is refused.
        Dim dollar As New KeyPressEventArgs("$"c)
        Raise(Crafting.txtSearchString, "OnKeyPress", dollar)
        Assert.True(dollar.Handled)
    End Sub

    <Fact>
    Public Sub RelatedSearchListsTheRecipesOfTheIngredients()
        Crafting.chkCraftingRelated.Checked = True
        Crafting.cmbCraftingSearch.SelectedIndex = 1
        Crafting.txtSearchString.Text = "Sacred Wand"
        Assert.StartsWith("Found 1 result in ", Results)
        ' Each ingredient of the found recipe is listed six spaces in, with its own recipe eight
        ' spaces in beneath it, as Holy Wand with Alchemy 81.
        Assert.Contains(Space(6) & "Holy Wand", Results)
        Assert.Contains(Space(8) & "Alchemy 81", Results)
        Assert.Contains(Space(6) & "Hallowed Water", Results)
    End Sub

    <Fact>
    Public Sub ItemLabelSearchesItsItemInItsCraft()
        Crafting.tabCCrafting.SelectedTab = Crafting.tabCraftingGuildInformation
        Assert.Equal("Rose Wand", Crafting.lblWoodworkingItem5.Text)
        ' Clicking a guild label switches to the search tab, selects the label's craft and
        ' searches its item name.
        Raise(Crafting.lblWoodworkingItem5, "OnClick", EventArgs.Empty)
        Assert.Same(Crafting.tabCraftingSearch, Crafting.tabCCrafting.SelectedTab)
        Assert.Equal("Woodworking", Crafting.cmbCraftingSearch.Text)
        Assert.StartsWith("Found 1 result in ", Results)
        Assert.Contains("Woodworking 47", Results)
    End Sub

    <Fact>
    Public Sub DisplayAllListsEveryRecipeAndAnEmptyTextSearchesNothing()
        Crafting.butCraftingDisplayAll.PerformClick()
        ' Display All turns live search off and lists every recipe; the count is shown with a
        ' thousands separator.
        Assert.False(Crafting.chkCraftingLiveSearch.Checked)
        Assert.StartsWith("Found 2,365 results in ", Results)

        Crafting.txtSearchString.Text = ""
        ' An empty search on Enter leaves the full list in place rather than finding nothing.
        Raise(Crafting.txtSearchString, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.StartsWith("Found 2,365 results in ", Results)
    End Sub

    <Fact>
    Public Sub ThreadedSearchAskedForWhileOneRunsStartsWhenItEnds()
        Crafting.chkCraftingMultithreading.Checked = True
        Crafting.txtSearchString.Text = "Wand"
        ' This change can arrive while the threaded Wand search still runs; it must start once
        ' that search ends, and its results must replace Wand's.
        Crafting.txtSearchString.Text = "Gorget"
        Dim giveUp As Date = Now.AddSeconds(10)
        ' Polls for up to ten seconds, pumping messages so the search thread's results can reach
        ' the form; Wand's results alone fail the Gorget check.
        Do Until Results.StartsWith("Found") AndAlso Results.Contains("Gorget") OrElse Now > giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.StartsWith("Found 11 results in ", Results)
        Assert.DoesNotContain("Wand", Results)
    End Sub

    <Fact>
    Public Sub GuildStatusAndVanadielTimeAtAFixedInstant()
        ' A fixed UTC instant makes the clock and guild hours repeatable; ReturnVanaTime fills the
        ' weekday and time through its ByRef arguments.
        Dim instant As New DateTime(2024, 1, 1, 0, 24, 3, DateTimeKind.Utc)
        Dim weekdayText As String = ""
        Dim hour, minute, second As Integer
        frmCrafting.ReturnVanaTime(instant, weekdayText, hour, minute, second)
        Assert.Equal({"Iceday", "19", "1", "15"}, {weekdayText, hour.ToString, minute.ToString, second.ToString})

        ' CalculateVanaTime takes the instant, so the guild labels can be checked without the live
        ' clock.
        Crafting.CalculateVanaTime(instant)
        Assert.Equal("Open", Crafting.lblGuildStatusCooking.Text)
        Assert.Equal("Closes in 02:21", Crafting.lblGuildStatusCookingRe.Text)
        ' Closed, and its holiday is the next day, so it opens a day later.
        Assert.Equal("Closed", Crafting.lblGuildStatusFishing.Text)
        ' A wait of more than a day adds a day count in front, as in 1:16:45, while the shorter
        ' waits show only hours and minutes.
        Assert.Equal("Opens in 1:16:45", Crafting.lblGuildStatusFishingRe.Text)
        Assert.Equal("Holiday", Crafting.lblGuildStatusLeathercraft.Text)
        Assert.Equal("Opens in 19:09", Crafting.lblGuildStatusLeathercraftRe.Text)
    End Sub

    <Fact>
    Public Sub MainWindowStatusBarShowsTheVanadielTime()
        Dim giveUp As Date = Now.AddSeconds(3)
        ' Waits up to three seconds for the status bar to leave its placeholder, which the main
        ' window replaces on its own clock.
        Do While Main.toolStripVanaTime.Text = "Vana'diel Time Here" AndAlso Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Dim weekdayText As String = ""
        Dim hour, minute, second As Integer
        frmCrafting.ReturnVanaTime(DateTime.UtcNow, weekdayText, hour, minute, second)
        ' Only the weekday is compared exactly; the time is matched as two-digit hours and
        ' minutes, since it moves between the two reads.
        Assert.Matches("^" & weekdayText & " \d\d:\d\d$", Main.toolStripVanaTime.Text)
    End Sub

End Class
