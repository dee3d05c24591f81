Partial Public Class frmCrafting
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetSearchResultsCallback(ByVal text As String)

#Region " Crafting Search "

    Private Sub numCraftingLevelMax_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numCraftingLevelMax.ValueChanged

        ' Pulls the minimum down when the maximum drops below it, so the range never inverts. The
        ' search runs after this, with the corrected range.
        If numCraftingLevelMax.Value < numCraftingLevelMin.Value Then
            numCraftingLevelMin.Value = numCraftingLevelMax.Value
        End If
        StartCraftingSearch()

    End Sub

    Private Sub butCraftingDisplayAll_Click(sender As System.Object, e As System.EventArgs) Handles butCraftingDisplayAll.Click

        ' Live search is unchecked before the "|all|" text is placed in the box.
        chkCraftingLiveSearch.Checked = False
        txtSearchString.Text = "|all|"
        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingUnknown_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingUnknown.CheckedChanged, chkCraftingMats.CheckedChanged

        ' Any option change reruns the search with the current settings.
        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingLiveSearch_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingLiveSearch.CheckedChanged
    End Sub

    Private Sub cmbCraftingSearch_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbCraftingSearch.SelectedIndexChanged

        StartCraftingSearch()

    End Sub

    Private Sub numCraftingLevelMin_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numCraftingLevelMin.ValueChanged

        ' Pushes the maximum up when the minimum rises above it, as the maximum's handler does the
        ' other way round.
        If numCraftingLevelMin.Value > numCraftingLevelMax.Value Then
            numCraftingLevelMax.Value = numCraftingLevelMin.Value
        End If
        StartCraftingSearch()

    End Sub

    ''' <summary>
    ''' Searches as the text is typed when live search is on. Display All turns live search off
    ''' before it sets its text, so it searches once.
    ''' </summary>
    Private Sub txtSearchString_TextChanged(sender As Object, e As System.EventArgs) Handles txtSearchString.TextChanged

        If chkCraftingLiveSearch.Checked Then
            StartCraftingSearch()
        End If

    End Sub

    Private Sub txtSearchString_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearchString.KeyPress

        ' Enter searches.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            StartCraftingSearch()
        ElseIf e.KeyChar = "$"c Then
            ' "$" separates the search's fields (SearchRecipeListT), so the key is refused.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' True from the start of a search until SetSearchResults shows its results. A search asked
    ''' for in that time sets CraftingSearchPending and starts when the running one ends.
    ''' </summary>
    Private CraftingSearchRunning As Boolean
    Private CraftingSearchPending As Boolean

    ''' <summary>
    ''' Searches the eight crafts for the search text with the chosen craft, level range and
    ''' options: one thread per craft when multithreading is checked, else one craft after
    ''' another. Each craft's SearchRecipeListT ends in SetSearchResults, which shows the results
    ''' once all eight are done. An empty search text searches nothing.
    ''' </summary>
    Private Sub StartCraftingSearch()

        If txtSearchString.Text = "" Then
            Exit Sub
        End If

        If CraftingSearchRunning Then
            CraftingSearchPending = True
            Exit Sub
        End If
        CraftingSearchRunning = True

        RecipeSearchCompleteAlchemy = 0
        RecipeSearchCompleteBonecraft = 0
        RecipeSearchCompleteClothcraft = 0
        RecipeSearchCompleteCooking = 0
        RecipeSearchCompleteGoldsmithing = 0
        RecipeSearchCompleteLeathercraft = 0
        RecipeSearchCompleteSmithing = 0
        RecipeSearchCompleteWoodworking = 0

        ffcRecipes.ResultsFound = 0
        ffcRecipes.ResultsFoundAlchemy = 0
        ffcRecipes.ResultsFoundBonecraft = 0
        ffcRecipes.ResultsFoundClothcraft = 0
        ffcRecipes.ResultsFoundCooking = 0
        ffcRecipes.ResultsFoundGoldsmithing = 0
        ffcRecipes.ResultsFoundLeathercraft = 0
        ffcRecipes.ResultsFoundSmithing = 0
        ffcRecipes.ResultsFoundWoodworking = 0

        StartTimeT = DateTime.Now

        ' The fields after maxItems and recipeName, in the order SearchRecipeListT reads them:
        ' searchItem, craftSkill (the combo's index, 0 for All), searchMats, minLevel, maxLevel,
        ' searchUnknown, displayRelated.
        Dim searchArgs As String = "$" & txtSearchString.Text & "$" & cmbCraftingSearch.SelectedIndex & "$" & chkCraftingMats.Checked & "$" & numCraftingLevelMin.Value & "$" & numCraftingLevelMax.Value & "$" & chkCraftingUnknown.Checked & "$" & chkCraftingRelated.Checked
        Dim craftArgs() As String = {
            ffcRecipes.AlchemyRecipeTotal & "$Alchemy" & searchArgs,
            ffcRecipes.BonecraftRecipeTotal & "$Bonecraft" & searchArgs,
            ffcRecipes.ClothcraftRecipeTotal & "$Clothcraft" & searchArgs,
            ffcRecipes.CookingRecipeTotal & "$Cooking" & searchArgs,
            ffcRecipes.GoldsmithingRecipeTotal & "$Goldsmithing" & searchArgs,
            ffcRecipes.LeathercraftRecipeTotal & "$Leathercraft" & searchArgs,
            ffcRecipes.SmithingRecipeTotal & "$Smithing" & searchArgs,
            ffcRecipes.WoodworkingRecipeTotal & "$Woodworking" & searchArgs}

        If chkCraftingMultithreading.Checked Then
            AlchemyThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            BonecraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            ClothcraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            CookingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            GoldsmithingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            LeathercraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            SmithingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            WoodworkingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)

            Dim craftThreads() As System.Threading.Thread = {AlchemyThread, BonecraftThread, ClothcraftThread, CookingThread, GoldsmithingThread, LeathercraftThread, SmithingThread, WoodworkingThread}
            For craftIndex As Integer = 0 To 7
                craftThreads(craftIndex).Start(craftArgs(craftIndex))
            Next
        Else
            For Each craftArg As String In craftArgs
                SearchRecipeListT(craftArg)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Called by the guild information tabs' item labels: selects the craft (1 Alchemy to 8
    ''' Woodworking) and searches the item on the search tab.
    ''' </summary>
    Private Sub UseCraftingSearch(ByVal itemName As String, ByVal craftNumber As Integer)

        tabCCrafting.SelectedTab = tabCraftingSearch
        txtSearchString.Text = itemName
        cmbCraftingSearch.SelectedIndex = craftNumber
        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingRelated_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingRelated.CheckedChanged

        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingMultithreading_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingMultithreading.CheckedChanged

        StartCraftingSearch()

    End Sub

#End Region

#Region " Guild Status "

    ''' <summary>
    ''' Refreshes every guild label from the game weekday and time at the real UTC instant
    ''' rlTimeNow.
    ''' </summary>
    Friend Sub CalculateVanaTime(ByVal rlTimeNow As DateTime)

        Dim weekdayText As String = ""
        Dim hour, minute, second As Integer

        ReturnVanaTime(rlTimeNow, weekdayText, hour, minute, second)
        GuildTimers(weekdayText, hour, minute, second)

    End Sub

    ''' <summary>
    ''' Turns a real UTC instant into the game weekday, hour, minute and second. The main
    ''' window's status bar clock reads it too.
    ''' </summary>
    Friend Shared Sub ReturnVanaTime(ByVal RlTimeNow As DateTime, ByRef WeekdayText As String, ByRef vanaHour As Integer, ByRef vanaMinute As Integer, ByRef vanaSecond As Integer)

        Const SECONDS_PER_VANA_DAY As Long = 86400
        Const SECONDS_PER_VANA_MINUTE As Long = 60
        Const HOURS_PER_VANA_DAY As Long = 24

        WeekdayText = ""

        Dim Offset As Long = 1117359360

        Dim VanaEpoch As DateTime = New DateTime(2002, 6, 23, 15, 0, 0, 0, DateTimeKind.Utc)
        Dim UnixEpoch As DateTime = New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc)
        ' VanaOffset is the game epoch in whole Unix seconds less Offset. It does not depend on
        ' the current time, so only the clock reading changes between ticks.
        Dim VanaOffset As Long = CLng(Math.Floor(VanaEpoch.Subtract(UnixEpoch).TotalMilliseconds / 1000) - Offset)

        ' Each real second adds 25 to this count, and the steps below read it as game seconds:
        ' 86400 per day, 3600 per hour, 60 per minute. The current time is rounded to the whole
        ' second before the subtraction, so the count moves in steps of 25.
        Dim TotalVanaSeconds As Long = CLng((Math.Round(RlTimeNow.Subtract(UnixEpoch).TotalMilliseconds / 1000) - VanaOffset) * 25)

        ' VanaDay = our total days since the epoch
        Dim VanaDay As Long = CLng(Math.Floor(TotalVanaSeconds / SECONDS_PER_VANA_DAY))

        ' The weekday runs 1 to 8 in the order of the Select below, and that order must stay in
        ' step with the day-after table in GuildStatusReturn. Example: VanaDay 1 gives 2,
        ' Earthsday. A negative VanaDay can give 0 or less, which matches no case, and WeekdayText
        ' stays empty.
        Dim VanaWeekdayNumber As Long = VanaDay Mod 8 + 1

        ' SECONDS_PER_VANA_MINUTE serves both as 60 seconds per minute and as 60 minutes per
        ' hour, so squared it is 3600. Example: a count of 90061 gives hour 1 (25 Mod 24), minute
        ' 1 (1501 Mod 60) and second 1.
        Dim Hour As Long = CLng(Math.Floor(TotalVanaSeconds / (SECONDS_PER_VANA_MINUTE * SECONDS_PER_VANA_MINUTE)) Mod HOURS_PER_VANA_DAY)
        Dim Minute As Long = CLng(Math.Floor(TotalVanaSeconds / SECONDS_PER_VANA_MINUTE) Mod SECONDS_PER_VANA_MINUTE)
        Dim Second As Long = TotalVanaSeconds Mod SECONDS_PER_VANA_MINUTE

        Select Case VanaWeekdayNumber
            Case 1
                WeekdayText = "Firesday"
            Case 2
                WeekdayText = "Earthsday"
            Case 3
                WeekdayText = "Watersday"
            Case 4
                WeekdayText = "Windsday"
            Case 5
                WeekdayText = "Iceday"
            Case 6
                WeekdayText = "Lightningday"
            Case 7
                WeekdayText = "Lightsday"
            Case 8
                WeekdayText = "Darksday"
        End Select

        vanaHour = CInt(Hour)
        vanaMinute = CInt(Minute)
        vanaSecond = CInt(Second)

    End Sub

    Private Sub GuildTimers(ByVal dayText As String, ByVal dayHour As Integer, ByVal dayMinute As Integer, ByVal daySeconds As Integer)

        ' After the time come the opening hour, the closing hour (excluded) and the holiday
        ' weekday. minHour must be below maxHour, because the open test is one range within a
        ' single day. The holiday text must match a WeekdayText spelling exactly.
        GuildStatusReturn(lblGuildStatusAlchemy, lblGuildStatusAlchemyRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Lightsday")
        GuildStatusReturn(lblGuildStatusBonecraft, lblGuildStatusBonecraftRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Windsday")
        GuildStatusReturn(lblGuildStatusClothcraft, lblGuildStatusClothcraftRe, dayText, dayHour, dayMinute, daySeconds, 6, 21, "Firesday")
        GuildStatusReturn(lblGuildStatusCooking, lblGuildStatusCookingRe, dayText, dayHour, dayMinute, daySeconds, 5, 20, "Darksday")
        GuildStatusReturn(lblGuildStatusFishing, lblGuildStatusFishingRe, dayText, dayHour, dayMinute, daySeconds, 3, 18, "Lightningday")
        GuildStatusReturn(lblGuildStatusGoldsmithing, lblGuildStatusGoldsmithingRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Iceday")
        GuildStatusReturn(lblGuildStatusLeathercraft, lblGuildStatusLeathercraftRe, dayText, dayHour, dayMinute, daySeconds, 3, 18, "Iceday")
        GuildStatusReturn(lblGuildStatusSmithing, lblGuildStatusSmithingRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Watersday")
        GuildStatusReturn(lblGuildStatusWoodworking, lblGuildStatusWoodworkingRe, dayText, dayHour, dayMinute, daySeconds, 6, 21, "Firesday")

    End Sub

    ''' <summary>
    ''' Sets one guild's status label and its countdown label from the current game weekday and
    ''' time. The countdowns are in real time.
    ''' </summary>
    Private Sub GuildStatusReturn(ByRef guildLabel As Label, ByRef guildLabelRe As Label, ByVal dayText As String, ByVal dayHour As Integer, ByVal dayMinute As Integer, ByVal daySecond As Integer, ByVal minHour As Integer, ByVal maxHour As Integer, ByVal holidayDay As String)

        Dim openTillValue As Integer
        Dim openInHour, openInMinute, openInSecond As Integer
        Dim yesterdayText As String = ""
        Dim openInText As String = ""
        Dim yesterdayAdd As Integer = 0

        ' Despite the name, yesterdayText gets the weekday that follows dayText, from Firesday to
        ' Earthsday and from Darksday back round to Firesday. A dayText outside these eight leaves
        ' it empty.
        Select Case dayText
            Case "Firesday"
                yesterdayText = "Earthsday"
            Case "Earthsday"
                yesterdayText = "Watersday"
            Case "Watersday"
                yesterdayText = "Windsday"
            Case "Windsday"
                yesterdayText = "Iceday"
            Case "Iceday"
                yesterdayText = "Lightningday"
            Case "Lightningday"
                yesterdayText = "Lightsday"
            Case "Lightsday"
                yesterdayText = "Darksday"
            Case "Darksday"
                yesterdayText = "Firesday"
        End Select

        ' The holiday test comes first, so on its holiday a guild shows Holiday even inside its
        ' opening hours.
        If dayText = holidayDay Then

            'Is it a holiday?
            guildLabel.Text = "Holiday"
            guildLabel.ForeColor = Color.RoyalBlue

            ' Game seconds until minHour on the next day; the 60 and 59 terms finish the current
            ' minute and hour. Example: 10:30:00 with minHour 8 gives 60 + 1740 + 21 * 3600 =
            ' 77400, which is 3096 real seconds, shown as "Opens in 51:36". This assumes the day
            ' after the holiday is not a holiday as well.
            openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + ((minHour + 24 - (dayHour + 1)) * 3600)

            ' Dividing by 25 turns game seconds into real seconds, then Floor splits them into
            ' minutes and hours. The remainders come from fractions times 60, and CInt rounds
            ' them, which absorbs floating error: 3096 / 60 = 51.6 gives 36 seconds, not 35.
            openInSecond = CInt(Math.Floor(openTillValue / 25))
            openInMinute = CInt(Math.Floor(openInSecond / 60))
            openInHour = CInt(Math.Floor(openInMinute / 60))
            openInSecond = CInt(((openInSecond / 60) - openInMinute) * 60)
            openInMinute = CInt(((openInMinute / 60) - openInHour) * 60)

            If openInHour > 0 Then
                openInText = "Opens in " & Format(openInHour, "#0") & ":" & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
                guildLabelRe.Text = openInText
            Else
                openInText = "Opens in " & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
                guildLabelRe.Text = openInText
            End If

        ElseIf dayHour >= minHour And dayHour < maxHour Then
            guildLabel.Text = "Open"
            guildLabel.ForeColor = Color.DarkGreen

            ' Game seconds until maxHour today; dayHour is below maxHour in this branch, so the
            ' value is positive.
            openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + ((maxHour - (dayHour + 1)) * 3600)

            openInSecond = CInt(Math.Floor(openTillValue / 25))
            openInMinute = CInt(Math.Floor(openInSecond / 60))
            openInHour = CInt(Math.Floor(openInMinute / 60))
            openInSecond = CInt(((openInSecond / 60) - openInMinute) * 60)
            openInMinute = CInt(((openInMinute / 60) - openInHour) * 60)

            ' Only minutes and seconds are shown. That holds while the open span is under 25 game
            ' hours, one real hour; every guild here is open 15 hours, at most 2160 real seconds.
            openInText = "Closes in " & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
            guildLabelRe.Text = openInText

        Else
            guildLabel.Text = "Closed"
            guildLabel.ForeColor = Color.DarkRed

            ' When the following day is the holiday, the next opening is a full day later, so 24
            ' hours are added. This only matters after closing time; before opening, the next
            ' opening is still today.
            If yesterdayText = holidayDay Then
                yesterdayAdd = 24
            Else
                yesterdayAdd = 0
            End If

            If dayHour >= maxHour Then
                ' Seconds until minHour tomorrow, plus yesterdayAdd. Example: 23:00:00, minHour 8,
                ' holiday next: 3600 + 32 * 3600 = 118800 game seconds, 4752 real seconds, shown
                ' as "Opens in 1:19:12".
                openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + (((yesterdayAdd + minHour + 24) - (dayHour + 1)) * 3600)
            Else
                ' Before opening, the countdown runs to minHour on the same day.
                openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + ((minHour - (dayHour + 1)) * 3600)
            End If

            openInSecond = CInt(Math.Floor(openTillValue / 25))
            openInMinute = CInt(Math.Floor(openInSecond / 60))
            openInHour = CInt(Math.Floor(openInMinute / 60))
            openInSecond = CInt(((openInSecond / 60) - openInMinute) * 60)
            openInMinute = CInt(((openInMinute / 60) - openInHour) * 60)

            If openInHour > 0 Then
                openInText = "Opens in " & Format(openInHour, "#0") & ":" & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
                guildLabelRe.Text = openInText
            Else
                openInText = "Opens in " & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
                guildLabelRe.Text = openInText
            End If

        End If

    End Sub

    ''' <summary>
    ''' Game time is rebuilt from the system clock on every tick rather than counted, so late or
    ''' missed ticks leave no drift.
    ''' </summary>
    Private Sub timerVanaTime_Tick(sender As System.Object, e As System.EventArgs) Handles timerVanaTime.Tick

        CalculateVanaTime(DateTime.UtcNow)

    End Sub

#End Region

#Region " Alchemy Testing "

    Private Sub lblAlchemyTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest1.Click
        ' The number picks the craft; the regions number them 1 to 8 in alphabetical order,
        ' Alchemy 1 through Woodworking 8.
        UseCraftingSearch("Animal Glue", 1)
    End Sub
    Private Sub lblAlchemyTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest2.Click
        UseCraftingSearch("Poison Potion", 1)
    End Sub
    Private Sub lblAlchemyTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest3.Click
        UseCraftingSearch("Blinding Potion", 1)
    End Sub
    Private Sub lblAlchemyTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest4.Click
        UseCraftingSearch("Firesand", 1)
    End Sub
    Private Sub lblAlchemyTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest5.Click
        UseCraftingSearch("Fire Sword", 1)
    End Sub
    Private Sub lblAlchemyTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest6.Click
        UseCraftingSearch("Hi-Potion", 1)
    End Sub
    Private Sub lblAlchemyTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest7.Click
        UseCraftingSearch("Acid Kukri", 1)
    End Sub
    Private Sub lblAlchemyTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest8.Click
        UseCraftingSearch("X-Potion", 1)
    End Sub
    Private Sub lblAlchemyTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyTest9.Click
        UseCraftingSearch("Bloody Sword", 1)
    End Sub

#End Region

#Region " Bonecraft Testing "

    Private Sub lblBonecraftTest1_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest1.Click
        UseCraftingSearch("Shell Ring", 2)
    End Sub

    Private Sub lblBonecraftTest2_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest2.Click
        UseCraftingSearch("Bone Ring", 2)
    End Sub

    Private Sub lblBonecraftTest3_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest3.Click
        UseCraftingSearch("Beetle Earring", 2)
    End Sub

    Private Sub lblBonecraftTest4_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest4.Click
        UseCraftingSearch("Horn Ring", 2)
    End Sub

    Private Sub lblBonecraftTest5_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest5.Click
        UseCraftingSearch("Carapace Gorget", 2)
    End Sub

    Private Sub lblBonecraftTest6_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest6.Click
        UseCraftingSearch("Astragalos", 2)
    End Sub

    Private Sub lblBonecraftTest7_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest7.Click
        UseCraftingSearch("Bone Patas", 2)
    End Sub

    Private Sub lblBonecraftTest8_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest8.Click
        UseCraftingSearch("Coral Hairpin", 2)
    End Sub

    Private Sub lblBonecraftTest9_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftTest9.Click
        UseCraftingSearch("Coral Bangles", 2)
    End Sub

#End Region

#Region " Clothcraft Testing "

    Private Sub lblClothcraftTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest1.Click
        UseCraftingSearch("Cape", 3)
    End Sub
    Private Sub lblClothcraftTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest2.Click
        UseCraftingSearch("Cotton Cape", 3)
    End Sub
    Private Sub lblClothcraftTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest3.Click
        UseCraftingSearch("Heko Obi", 3)
    End Sub
    Private Sub lblClothcraftTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest4.Click
        UseCraftingSearch("Feather Collar", 3)
    End Sub
    Private Sub lblClothcraftTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest5.Click
        UseCraftingSearch("Wool Bracers", 3)
    End Sub
    Private Sub lblClothcraftTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest6.Click
        UseCraftingSearch("Red Cape", 3)
    End Sub
    Private Sub lblClothcraftTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest7.Click
        UseCraftingSearch("Wool Doublet", 3)
    End Sub
    Private Sub lblClothcraftTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest8.Click
        UseCraftingSearch("Silk Cloak", 3)
    End Sub
    Private Sub lblClothcraftTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftTest9.Click
        UseCraftingSearch("Arhat's Hakama", 3)
    End Sub

#End Region

#Region " Cooking Testing "

    Private Sub lblCookingTest1_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest1.Click
        UseCraftingSearch("Salmon Sub Sandwich", 4)
    End Sub

    Private Sub lblCookingTest2_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest2.Click
        UseCraftingSearch("Pea Soup", 4)
    End Sub

    Private Sub lblCookingTest3_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest3.Click
        UseCraftingSearch("Vegetable Gruel", 4)
    End Sub

    Private Sub lblCookingTest4_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest4.Click
        UseCraftingSearch("Meat Mithkabob", 4)
    End Sub

    Private Sub lblCookingTest5_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest5.Click
        UseCraftingSearch("Apple Pie", 4)
    End Sub

    Private Sub lblCookingTest6_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest6.Click
        UseCraftingSearch("Yagudo Drink", 4)
    End Sub

    Private Sub lblCookingTest7_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest7.Click
        UseCraftingSearch("Raisin Bread", 4)
    End Sub

    Private Sub lblCookingTest8_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest8.Click
        UseCraftingSearch("Whitefish Stew", 4)
    End Sub

    Private Sub lblCookingTest9_Click(sender As Object, e As System.EventArgs) Handles lblCookingTest9.Click
        UseCraftingSearch("Seafood Stew", 4)
    End Sub

#End Region

#Region " Goldsmithing Testing "

    Private Sub lblGoldsmithingTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest1.Click
        UseCraftingSearch("Copper Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest2.Click
        UseCraftingSearch("Brass Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest3.Click
        UseCraftingSearch("Silver Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest4.Click
        UseCraftingSearch("Chain Gorget", 5)
    End Sub
    Private Sub lblGoldsmithingTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest5.Click
        UseCraftingSearch("Mythril Ring", 5)
    End Sub
    Private Sub lblGoldsmithingTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest6.Click
        UseCraftingSearch("Mythril Gorget", 5)
    End Sub
    Private Sub lblGoldsmithingTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest7.Click
        UseCraftingSearch("Mythril Breastplate", 5)
    End Sub
    Private Sub lblGoldsmithingTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest8.Click
        UseCraftingSearch("Torque", 5)
    End Sub
    Private Sub lblGoldsmithingTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingTest9.Click
        UseCraftingSearch("Colichemarde", 5)
    End Sub

#End Region

#Region " Leathercraft Testing "

    Private Sub lblLeathercraftTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest1.Click
        UseCraftingSearch("Rabbit Mantle", 6)
    End Sub
    Private Sub lblLeathercraftTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest2.Click
        UseCraftingSearch("Lizard Cesti", 6)
    End Sub
    Private Sub lblLeathercraftTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest3.Click
        UseCraftingSearch("Dhalmel Mantle", 6)
    End Sub
    Private Sub lblLeathercraftTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest4.Click
        UseCraftingSearch("Magic Belt", 6)
    End Sub
    Private Sub lblLeathercraftTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest5.Click
        UseCraftingSearch("Cuir Bouilli", 6)
    End Sub
    Private Sub lblLeathercraftTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest6.Click
        UseCraftingSearch("Raptor Jerkin", 6)
    End Sub
    Private Sub lblLeathercraftTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest7.Click
        UseCraftingSearch("Battle Boots", 6)
    End Sub
    Private Sub lblLeathercraftTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest8.Click
        UseCraftingSearch("Tiger Gloves", 6)
    End Sub
    Private Sub lblLeathercraftTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftTest9.Click
        UseCraftingSearch("Coeurl Mask", 6)
    End Sub

#End Region

#Region " Smithing Testing "

    Private Sub lblSmithingTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest1.Click
        UseCraftingSearch("Xiphos", 7)
    End Sub
    Private Sub lblSmithingTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest2.Click
        UseCraftingSearch("Aspis", 7)
    End Sub
    Private Sub lblSmithingTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest3.Click
        UseCraftingSearch("Bilbo", 7)
    End Sub
    Private Sub lblSmithingTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest4.Click
        UseCraftingSearch("War Pick", 7)
    End Sub
    Private Sub lblSmithingTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest5.Click
        UseCraftingSearch("Mythril Pick", 7)
    End Sub
    Private Sub lblSmithingTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest6.Click
        UseCraftingSearch("Darksteel Falchion", 7)
    End Sub
    Private Sub lblSmithingTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest7.Click
        UseCraftingSearch("Bascinet", 7)
    End Sub
    Private Sub lblSmithingTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest8.Click
        UseCraftingSearch("Bastard Sword", 7)
    End Sub
    Private Sub lblSmithingTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingTest9.Click
        UseCraftingSearch("Celata", 7)
    End Sub

#End Region

#Region " Woodworking Testing "

    Private Sub lblWoodworkingTest1_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest1.Click
        UseCraftingSearch("Workbench", 8)
    End Sub
    Private Sub lblWoodworkingTest2_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest2.Click
        UseCraftingSearch("Maple Table", 8)
    End Sub
    Private Sub lblWoodworkingTest3_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest3.Click
        UseCraftingSearch("Harp", 8)
    End Sub
    Private Sub lblWoodworkingTest4_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest4.Click
        UseCraftingSearch("Traversiere", 8)
    End Sub
    Private Sub lblWoodworkingTest5_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest5.Click
        UseCraftingSearch("Rose Wand", 8)
    End Sub
    Private Sub lblWoodworkingTest6_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest6.Click
        UseCraftingSearch("Kaman", 8)
    End Sub
    Private Sub lblWoodworkingTest7_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest7.Click
        UseCraftingSearch("Ebony Wand", 8)
    End Sub
    Private Sub lblWoodworkingTest8_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest8.Click
        UseCraftingSearch("Commode", 8)
    End Sub
    Private Sub lblWoodworkingTest9_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingTest9.Click
        UseCraftingSearch("Mythic Pole", 8)
    End Sub

#End Region

End Class
