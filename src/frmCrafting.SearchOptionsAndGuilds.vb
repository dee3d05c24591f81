' Runs the form's recipe search and its guild-hours display. Every search control's event leads to
' StartCraftingSearch. It uses CraftingSearchRunning and CraftingSearchPending to keep searches
' from overlapping, zeroes the shared per-craft counters, packs the options into one "$"-separated
' string per craft, and runs SearchRecipeListT for each craft, either on its own thread or one
' after another. The guild item labels reach the same path through UseCraftingSearch, which first
' sets the tab, text and craft. Separately, timerVanaTime turns the current UTC time into a game
' weekday and clock through ReturnVanaTime, and GuildTimers passes that to GuildStatusReturn for
' each guild's status label and countdown.
Partial Public Class frmCrafting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A delegate of this one-string shape is what Control.Invoke can take to pass text from a
    ''' search thread to the form's own thread, because worker threads must not set control
    ''' properties directly.
    ''' </summary>
    Public Delegate Sub SetSearchResultsCallback(ByVal text As String)

#Region " Crafting Search "

    Private Sub numCraftingLevelMax_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numCraftingLevelMax.ValueChanged

        ' Keeps the minimum no higher than the maximum; for example, with min 25, moving max to 20
        ' pulls min down to 20. Changing the minimum here raises numCraftingLevelMin_ValueChanged,
        ' which calls StartCraftingSearch itself. That search starts first, and the call at the
        ' end of this handler then finds CraftingSearchRunning set and only marks a search
        ' pending.
        If numCraftingLevelMax.Value < numCraftingLevelMin.Value Then
            numCraftingLevelMin.Value = numCraftingLevelMax.Value
        End If
        StartCraftingSearch()

    End Sub

    Private Sub butCraftingDisplayAll_Click(sender As System.Object, e As System.EventArgs) Handles butCraftingDisplayAll.Click

        chkCraftingLiveSearch.Checked = False
        ' The literal "|all|" goes into each craft's argument string as the search text,
        ' unchanged. Live search stays off afterwards until the box is checked again.
        txtSearchString.Text = "|all|"
        StartCraftingSearch()

    End Sub

    ''' <summary>
    ''' One handler serves both the unknown and the materials boxes, since each supplies a field of
    ''' the argument string.
    ''' </summary>
    Private Sub chkCraftingUnknown_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingUnknown.CheckedChanged, chkCraftingMats.CheckedChanged

        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingLiveSearch_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingLiveSearch.CheckedChanged
    End Sub

    Private Sub cmbCraftingSearch_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbCraftingSearch.SelectedIndexChanged

        ' Setting SelectedIndex in code, as UseCraftingSearch does, also arrives here, but only
        ' when the index actually changes.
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
            ' Marking the key handled keeps the text box from acting on the Enter character
            ' itself, so Enter only searches.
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

        ' An empty text returns before the running check, so it neither starts a search nor leaves
        ' one pending.
        If txtSearchString.Text = "" Then
            Exit Sub
        End If

        ' Only one search runs at a time. A request made while the flag is set records itself in a
        ' single Boolean and returns, so any number of such requests collapse into one pending
        ' search.
        If CraftingSearchRunning Then
            CraftingSearchPending = True
            Exit Sub
        End If
        CraftingSearchRunning = True

        ' The counters and totals are zeroed before any thread starts, because a started thread
        ' may run at once, and anything it recorded before a later reset would be lost.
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

        ' Taken after the resets and before the first craft starts, so any span measured from it
        ' covers all eight crafts.
        StartTimeT = DateTime.Now

        ' The fields after maxItems and recipeName, in the order SearchRecipeListT reads them:
        ' searchItem, craftSkill (the combo's index, 0 for All), searchMats, minLevel, maxLevel,
        ' searchUnknown, displayRelated.
        Dim searchArgs As String = "$" & txtSearchString.Text & "$" & cmbCraftingSearch.SelectedIndex & "$" & chkCraftingMats.Checked & "$" & numCraftingLevelMin.Value & "$" & numCraftingLevelMax.Value & "$" & chkCraftingUnknown.Checked & "$" & chkCraftingRelated.Checked
        ' Each entry puts that craft's recipe total and name in front of the shared options.
        ' Example: an Alchemy total of 500, text Hi-Potion, combo index 0, materials off, levels 1
        ' to 100, unknown off and related on give
        ' "500$Alchemy$Hi-Potion$0$False$1$100$False$True". Booleans are written as True or False.
        ' The order here must match the thread array below, since both use the same index.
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
            ' New Thread objects are made for every search, because a .NET Thread can be started
            ' only once. The fields keep the latest set.
            AlchemyThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            BonecraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            ClothcraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            CookingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            GoldsmithingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            LeathercraftThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            SmithingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)
            WoodworkingThread = New System.Threading.Thread(AddressOf SearchRecipeListT)

            Dim craftThreads() As System.Threading.Thread = {AlchemyThread, BonecraftThread, ClothcraftThread, CookingThread, GoldsmithingThread, LeathercraftThread, SmithingThread, WoodworkingThread}
            ' Start hands each craft's string to its thread as the argument. The loop does not
            ' wait, so StartCraftingSearch returns while the eight searches still run and
            ' CraftingSearchRunning stays set. These are foreground threads by default, so the
            ' process keeps running until they finish.
            For craftIndex As Integer = 0 To 7
                craftThreads(craftIndex).Start(craftArgs(craftIndex))
            Next
        Else
            ' Without multithreading, each craft is searched in turn on the calling thread, which
            ' for every caller here is the form's thread. The form does not respond until all
            ' eight calls return.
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

        ' The search page is shown first. Setting Text raises TextChanged, which searches at once
        ' if live search is on, before the craft below is chosen. A new SelectedIndex raises
        ' SelectedIndexChanged, which calls StartCraftingSearch again. Calls made while
        ' CraftingSearchRunning is set only mark a search pending. The final call covers the case
        ' where live search is off and the craft was already selected, so neither event searches.
        tabCCrafting.SelectedTab = tabCraftingSearch
        txtSearchString.Text = itemName
        cmbCraftingSearch.SelectedIndex = craftNumber
        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingRelated_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingRelated.CheckedChanged

        ' Toggling related items reruns the search with the new flag in each craft's argument
        ' string.
        StartCraftingSearch()

    End Sub

    Private Sub chkCraftingMultithreading_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCraftingMultithreading.CheckedChanged

        ' The mode is read only when a search starts, so the search is rerun to apply the new mode
        ' at once.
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

        ' ReturnVanaTime fills the four values through ByRef, and they go straight to GuildTimers,
        ' so every guild is judged against the same instant.
        ReturnVanaTime(rlTimeNow, weekdayText, hour, minute, second)
        GuildTimers(weekdayText, hour, minute, second)

    End Sub

    ''' <summary>
    ''' Turns a real UTC instant into the game weekday, hour, minute and second. The main
    ''' window's status bar clock reads it too.
    ''' </summary>
    Friend Shared Sub ReturnVanaTime(ByVal RlTimeNow As DateTime, ByRef WeekdayText As String, ByRef vanaHour As Integer, ByRef vanaMinute As Integer, ByRef vanaSecond As Integer)

        ' 86400 is 24 × 60 × 60, one game day in game seconds, which is the unit TotalVanaSeconds
        ' counts in.
        Const SECONDS_PER_VANA_DAY As Long = 86400
        Const SECONDS_PER_VANA_MINUTE As Long = 60
        Const HOURS_PER_VANA_DAY As Long = 24

        ' Cleared first, so a weekday number outside 1 to 8 leaves it empty instead of keeping
        ' whatever the caller passed in.
        WeekdayText = ""

        Dim Offset As Long = 1117359360

        Dim VanaEpoch As DateTime = New DateTime(2002, 6, 23, 15, 0, 0, 0, DateTimeKind.Utc)
        Dim UnixEpoch As DateTime = New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc)
        ' VanaOffset is a count of real seconds: the whole seconds from the Unix epoch to
        ' VanaEpoch, less Offset. It is subtracted from the current real-second count before that
        ' count is scaled.
        Dim VanaOffset As Long = CLng(Math.Floor(VanaEpoch.Subtract(UnixEpoch).TotalMilliseconds / 1000) - Offset)

        ' Whole real seconds since the Unix epoch, less VanaOffset, times 25, so each real second
        ' moves the game clock 25 seconds; GuildStatusReturn divides by 25 to go back. Math.Round
        ' sends a half second to the even neighbour. DateTime.Subtract ignores Kind, so RlTimeNow
        ' must already be UTC, as DateTime.UtcNow is; a local time would shift the result by the
        ' UTC offset.
        Dim TotalVanaSeconds As Long = CLng((Math.Round(RlTimeNow.Subtract(UnixEpoch).TotalMilliseconds / 1000) - VanaOffset) * 25)

        ' VanaDay = our total days since the epoch
        Dim VanaDay As Long = CLng(Math.Floor(TotalVanaSeconds / SECONDS_PER_VANA_DAY))

        ' Weekdays cycle in eights, numbered 1 to 8. Example: day 17 gives 17 Mod 8 + 1 = 2,
        ' Earthsday. VB's Mod keeps the sign of the dividend, so a count before the game epoch can
        ' give 0 or less; then no Case matches and WeekdayText stays empty.
        Dim VanaWeekdayNumber As Long = VanaDay Mod 8 + 1

        ' SECONDS_PER_VANA_MINUTE serves both as 60 seconds per minute and as 60 minutes per
        ' hour, so squared it is 3600. Example: a count of 90061 gives hour 1 (25 Mod 24), minute
        ' 1 (1501 Mod 60) and second 1.
        Dim Hour As Long = CLng(Math.Floor(TotalVanaSeconds / (SECONDS_PER_VANA_MINUTE * SECONDS_PER_VANA_MINUTE)) Mod HOURS_PER_VANA_DAY)
        Dim Minute As Long = CLng(Math.Floor(TotalVanaSeconds / SECONDS_PER_VANA_MINUTE) Mod SECONDS_PER_VANA_MINUTE)
        Dim Second As Long = TotalVanaSeconds Mod SECONDS_PER_VANA_MINUTE

        ' GuildStatusReturn compares these exact strings with its own day names and with the
        ' holiday names from GuildTimers, so any spelling change has to be made in all three
        ' places.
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

        ' For counts at or after the game epoch the values already lie within 0 to 23 or 0 to 59,
        ' so narrowing to Integer loses nothing.
        vanaHour = CInt(Hour)
        vanaMinute = CInt(Minute)
        vanaSecond = CInt(Second)

    End Sub

    Private Sub GuildTimers(ByVal dayText As String, ByVal dayHour As Integer, ByVal dayMinute As Integer, ByVal daySeconds As Integer)

        ' The arguments after the time are the first open game hour, the closing hour and the
        ' weekday the guild stays shut; a guild is open while the hour is at least the first and
        ' below the second. Example: Alchemy is open from 8:00 to 22:59, except on Lightsday.
        ' Guilds may share a holiday: Goldsmithing and Leathercraft both use Iceday.
        GuildStatusReturn(lblGuildStatusAlchemy, lblGuildStatusAlchemyRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Lightsday")
        GuildStatusReturn(lblGuildStatusBonecraft, lblGuildStatusBonecraftRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Windsday")
        GuildStatusReturn(lblGuildStatusClothcraft, lblGuildStatusClothcraftRe, dayText, dayHour, dayMinute, daySeconds, 6, 21, "Firesday")
        GuildStatusReturn(lblGuildStatusCooking, lblGuildStatusCookingRe, dayText, dayHour, dayMinute, daySeconds, 5, 20, "Darksday")
        ' Fishing has a status row but no entry among StartCraftingSearch's eight crafts or the
        ' item labels.
        GuildStatusReturn(lblGuildStatusFishing, lblGuildStatusFishingRe, dayText, dayHour, dayMinute, daySeconds, 3, 18, "Lightningday")
        GuildStatusReturn(lblGuildStatusGoldsmithing, lblGuildStatusGoldsmithingRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Iceday")
        GuildStatusReturn(lblGuildStatusLeathercraft, lblGuildStatusLeathercraftRe, dayText, dayHour, dayMinute, daySeconds, 3, 18, "Iceday")
        GuildStatusReturn(lblGuildStatusSmithing, lblGuildStatusSmithingRe, dayText, dayHour, dayMinute, daySeconds, 8, 23, "Watersday")
        GuildStatusReturn(lblGuildStatusWoodworking, lblGuildStatusWoodworkingRe, dayText, dayHour, dayMinute, daySeconds, 6, 21, "Firesday")

    End Sub

    ''' <summary>
    ''' Sets the status label's text and colour and writes a countdown to the second label. Each
    ''' countdown is first counted in game seconds, up to the next minute and hour boundary and then
    ''' whole hours, and is then divided by 25 to give real hours, minutes and seconds.
    ''' </summary>
    Private Sub GuildStatusReturn(ByRef guildLabel As Label, ByRef guildLabelRe As Label, ByVal dayText As String, ByVal dayHour As Integer, ByVal dayMinute As Integer, ByVal daySecond As Integer, ByVal minHour As Integer, ByVal maxHour As Integer, ByVal holidayDay As String)

        Dim openTillValue As Integer
        Dim openInHour, openInMinute, openInSecond As Integer
        Dim yesterdayText As String = ""
        Dim openInText As String = ""
        Dim yesterdayAdd As Integer = 0

        ' yesterdayText gets the weekday numbered one above dayText in ReturnVanaTime's order,
        ' with Darksday wrapping to Firesday. Only the closed branch reads it. A dayText outside
        ' the eight names leaves it empty.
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

        ' The holiday test comes first, so on that weekday the guild shows Holiday even during its
        ' usual hours.
        If dayText = holidayDay Then

            'Is it a holiday?
            guildLabel.Text = "Holiday"
            guildLabel.ForeColor = Color.RoyalBlue

            ' Game seconds until minHour the next day: the rest of the minute, the rest of the
            ' hour, then whole hours. Example: Alchemy on Lightsday at 10:30:00 gives 60 + 29×60 +
            ' (8 + 24 − 11)×3600 = 77400.
            openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + ((minHour + 24 - (dayHour + 1)) * 3600)

            ' Game time to real time, then split. 77400 / 25 = 3096 s, which is 51 min and 0 h.
            ' The next two lines take the remainder from the fraction: (3096/60 − 51)×60 = 36.
            ' CInt rounds to nearest rather than truncating, so a floating result such as 35.9999
            ' still gives 36.
            openInSecond = CInt(Math.Floor(openTillValue / 25))
            openInMinute = CInt(Math.Floor(openInSecond / 60))
            openInHour = CInt(Math.Floor(openInMinute / 60))
            openInSecond = CInt(((openInSecond / 60) - openInMinute) * 60)
            openInMinute = CInt(((openInMinute / 60) - openInHour) * 60)

            ' Hours appear only when there is at least one, so the example above shows "Opens in
            ' 51:36".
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

            ' Game seconds until maxHour. Example: Alchemy at 20:15:30 gives 30 + 44×60 + 2×3600 =
            ' 9870 game seconds, which is 394 real seconds, shown as "Closes in 06:34".
            openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + ((maxHour - (dayHour + 1)) * 3600)

            openInSecond = CInt(Math.Floor(openTillValue / 25))
            openInMinute = CInt(Math.Floor(openInSecond / 60))
            openInHour = CInt(Math.Floor(openInMinute / 60))
            openInSecond = CInt(((openInSecond / 60) - openInMinute) * 60)
            openInMinute = CInt(((openInMinute / 60) - openInHour) * 60)

            ' No hour field is needed. Any open span within one day is at most 86400 game seconds,
            ' or 3456 real seconds, which is under an hour, so openInHour is 0 here for every span
            ' GuildTimers passes.
            openInText = "Closes in " & Format(openInMinute, "00") & ":" & Format(openInSecond, "00")
            guildLabelRe.Text = openInText

        Else
            guildLabel.Text = "Closed"
            guildLabel.ForeColor = Color.DarkRed

            ' If the day numbered after today is the holiday, the wait after closing time runs
            ' through that whole day, so 24 more hours are added.
            If yesterdayText = holidayDay Then
                yesterdayAdd = 24
            Else
                yesterdayAdd = 0
            End If

            ' After closing, the wait runs past midnight to minHour, plus yesterdayAdd. Example:
            ' Alchemy on Lightningday at 23:00:00, with Lightsday next, gives 60 + 59×60 + (24 + 8
            ' + 24 − 24)×3600 = 118800 game seconds, which is 4752 real seconds, shown as "Opens
            ' in 1:19:12".
            If dayHour >= maxHour Then
                openTillValue = (60 - daySecond) + ((59 - dayMinute) * 60) + (((yesterdayAdd + minHour + 24) - (dayHour + 1)) * 3600)
            Else
                ' Before opening, the wait ends at minHour today. Example: Alchemy at 05:00:00
                ' gives 60 + 59×60 + (8 − 6)×3600 = 10800 game seconds, which is 432 real seconds,
                ' shown as "Opens in 07:12".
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

    Private Sub timerVanaTime_Tick(sender As System.Object, e As System.EventArgs) Handles timerVanaTime.Tick

        ' Passes UtcNow, the UTC instant ReturnVanaTime expects. Each tick recomputes every guild
        ' label from scratch, and nothing carries over between ticks.
        CalculateVanaTime(DateTime.UtcNow)

    End Sub

#End Region

#Region " Alchemy Items "

    Private Sub lblAlchemyItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem1.Click
        ' Each label passes a fixed item name with craft 1. Only the tab, text and craft change;
        ' the level range and check boxes go into the search as they stand.
        UseCraftingSearch("Animal Glue", 1)
    End Sub
    Private Sub lblAlchemyItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem2.Click
        UseCraftingSearch("Poison Potion", 1)
    End Sub
    Private Sub lblAlchemyItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem3.Click
        UseCraftingSearch("Blinding Potion", 1)
    End Sub
    Private Sub lblAlchemyItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem4.Click
        UseCraftingSearch("Firesand", 1)
    End Sub
    Private Sub lblAlchemyItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem5.Click
        UseCraftingSearch("Fire Sword", 1)
    End Sub
    Private Sub lblAlchemyItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem6.Click
        UseCraftingSearch("Hi-Potion", 1)
    End Sub
    Private Sub lblAlchemyItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem7.Click
        UseCraftingSearch("Acid Kukri", 1)
    End Sub
    Private Sub lblAlchemyItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem8.Click
        UseCraftingSearch("X-Potion", 1)
    End Sub
    Private Sub lblAlchemyItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblAlchemyItem9.Click
        UseCraftingSearch("Bloody Sword", 1)
    End Sub

#End Region

#Region " Bonecraft Items "

    Private Sub lblBonecraftItem1_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem1.Click
        ' Bonecraft labels pass craft 2, the next index after Alchemy in the same numbering.
        UseCraftingSearch("Shell Ring", 2)
    End Sub

    Private Sub lblBonecraftItem2_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem2.Click
        UseCraftingSearch("Bone Ring", 2)
    End Sub

    Private Sub lblBonecraftItem3_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem3.Click
        UseCraftingSearch("Beetle Earring", 2)
    End Sub

    Private Sub lblBonecraftItem4_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem4.Click
        UseCraftingSearch("Horn Ring", 2)
    End Sub

    Private Sub lblBonecraftItem5_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem5.Click
        UseCraftingSearch("Carapace Gorget", 2)
    End Sub

    Private Sub lblBonecraftItem6_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem6.Click
        UseCraftingSearch("Astragalos", 2)
    End Sub

    Private Sub lblBonecraftItem7_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem7.Click
        UseCraftingSearch("Bone Patas", 2)
    End Sub

    Private Sub lblBonecraftItem8_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem8.Click
        UseCraftingSearch("Coral Hairpin", 2)
    End Sub

    Private Sub lblBonecraftItem9_Click(sender As Object, e As System.EventArgs) Handles lblBonecraftItem9.Click
        UseCraftingSearch("Coral Bangles", 2)
    End Sub

#End Region

#Region " Clothcraft Items "

    Private Sub lblClothcraftItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem1.Click
        UseCraftingSearch("Cape", 3)
    End Sub
    Private Sub lblClothcraftItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem2.Click
        UseCraftingSearch("Cotton Cape", 3)
    End Sub
    Private Sub lblClothcraftItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem3.Click
        UseCraftingSearch("Heko Obi", 3)
    End Sub
    Private Sub lblClothcraftItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem4.Click
        UseCraftingSearch("Feather Collar", 3)
    End Sub
    Private Sub lblClothcraftItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem5.Click
        UseCraftingSearch("Wool Bracers", 3)
    End Sub
    Private Sub lblClothcraftItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem6.Click
        UseCraftingSearch("Red Cape", 3)
    End Sub
    Private Sub lblClothcraftItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem7.Click
        UseCraftingSearch("Wool Doublet", 3)
    End Sub
    Private Sub lblClothcraftItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem8.Click
        UseCraftingSearch("Silk Cloak", 3)
    End Sub
    Private Sub lblClothcraftItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblClothcraftItem9.Click
        ' The apostrophe needs no escaping: only "$" separates fields in the argument string, and
        ' none of these names contains one.
        UseCraftingSearch("Arhat's Hakama", 3)
    End Sub

#End Region

#Region " Cooking Items "

    Private Sub lblCookingItem1_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem1.Click
        ' If another search is still running, the click only marks a search pending. The text and
        ' craft are already set, though, so any search started later reads this item from the
        ' controls.
        UseCraftingSearch("Salmon Sub Sandwich", 4)
    End Sub

    Private Sub lblCookingItem2_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem2.Click
        UseCraftingSearch("Pea Soup", 4)
    End Sub

    Private Sub lblCookingItem3_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem3.Click
        UseCraftingSearch("Vegetable Gruel", 4)
    End Sub

    Private Sub lblCookingItem4_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem4.Click
        UseCraftingSearch("Meat Mithkabob", 4)
    End Sub

    Private Sub lblCookingItem5_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem5.Click
        UseCraftingSearch("Apple Pie", 4)
    End Sub

    Private Sub lblCookingItem6_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem6.Click
        UseCraftingSearch("Yagudo Drink", 4)
    End Sub

    Private Sub lblCookingItem7_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem7.Click
        UseCraftingSearch("Raisin Bread", 4)
    End Sub

    Private Sub lblCookingItem8_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem8.Click
        UseCraftingSearch("Whitefish Stew", 4)
    End Sub

    Private Sub lblCookingItem9_Click(sender As Object, e As System.EventArgs) Handles lblCookingItem9.Click
        UseCraftingSearch("Seafood Stew", 4)
    End Sub

#End Region

#Region " Goldsmithing Items "

    Private Sub lblGoldsmithingItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem1.Click
        UseCraftingSearch("Copper Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem2.Click
        UseCraftingSearch("Brass Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem3.Click
        UseCraftingSearch("Silver Hairpin", 5)
    End Sub
    Private Sub lblGoldsmithingItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem4.Click
        UseCraftingSearch("Chain Gorget", 5)
    End Sub
    Private Sub lblGoldsmithingItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem5.Click
        UseCraftingSearch("Mythril Ring", 5)
    End Sub
    Private Sub lblGoldsmithingItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem6.Click
        UseCraftingSearch("Mythril Gorget", 5)
    End Sub
    Private Sub lblGoldsmithingItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem7.Click
        UseCraftingSearch("Mythril Breastplate", 5)
    End Sub
    Private Sub lblGoldsmithingItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem8.Click
        UseCraftingSearch("Torque", 5)
    End Sub
    Private Sub lblGoldsmithingItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblGoldsmithingItem9.Click
        UseCraftingSearch("Colichemarde", 5)
    End Sub

#End Region

#Region " Leathercraft Items "

    Private Sub lblLeathercraftItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem1.Click
        UseCraftingSearch("Rabbit Mantle", 6)
    End Sub
    Private Sub lblLeathercraftItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem2.Click
        UseCraftingSearch("Lizard Cesti", 6)
    End Sub
    Private Sub lblLeathercraftItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem3.Click
        UseCraftingSearch("Dhalmel Mantle", 6)
    End Sub
    Private Sub lblLeathercraftItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem4.Click
        UseCraftingSearch("Magic Belt", 6)
    End Sub
    Private Sub lblLeathercraftItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem5.Click
        UseCraftingSearch("Cuir Bouilli", 6)
    End Sub
    Private Sub lblLeathercraftItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem6.Click
        UseCraftingSearch("Raptor Jerkin", 6)
    End Sub
    Private Sub lblLeathercraftItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem7.Click
        UseCraftingSearch("Battle Boots", 6)
    End Sub
    Private Sub lblLeathercraftItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem8.Click
        UseCraftingSearch("Tiger Gloves", 6)
    End Sub
    Private Sub lblLeathercraftItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblLeathercraftItem9.Click
        UseCraftingSearch("Coeurl Mask", 6)
    End Sub

#End Region

#Region " Smithing Items "

    Private Sub lblSmithingItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem1.Click
        ' The craft numbers are positions in cmbCraftingSearch, so reordering the combo's items
        ' would send these labels to a different craft.
        UseCraftingSearch("Xiphos", 7)
    End Sub
    Private Sub lblSmithingItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem2.Click
        UseCraftingSearch("Aspis", 7)
    End Sub
    Private Sub lblSmithingItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem3.Click
        UseCraftingSearch("Bilbo", 7)
    End Sub
    Private Sub lblSmithingItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem4.Click
        UseCraftingSearch("War Pick", 7)
    End Sub
    Private Sub lblSmithingItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem5.Click
        UseCraftingSearch("Mythril Pick", 7)
    End Sub
    Private Sub lblSmithingItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem6.Click
        UseCraftingSearch("Darksteel Falchion", 7)
    End Sub
    Private Sub lblSmithingItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem7.Click
        UseCraftingSearch("Bascinet", 7)
    End Sub
    Private Sub lblSmithingItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem8.Click
        UseCraftingSearch("Bastard Sword", 7)
    End Sub
    Private Sub lblSmithingItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblSmithingItem9.Click
        UseCraftingSearch("Celata", 7)
    End Sub

#End Region

#Region " Woodworking Items "

    Private Sub lblWoodworkingItem1_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem1.Click
        ' Craft 8 is the highest index these labels pass. Every craft's argument string carries
        ' the chosen index, so all eight searches see the same choice.
        UseCraftingSearch("Workbench", 8)
    End Sub
    Private Sub lblWoodworkingItem2_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem2.Click
        UseCraftingSearch("Maple Table", 8)
    End Sub
    Private Sub lblWoodworkingItem3_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem3.Click
        UseCraftingSearch("Harp", 8)
    End Sub
    Private Sub lblWoodworkingItem4_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem4.Click
        UseCraftingSearch("Traversiere", 8)
    End Sub
    Private Sub lblWoodworkingItem5_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem5.Click
        UseCraftingSearch("Rose Wand", 8)
    End Sub
    Private Sub lblWoodworkingItem6_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem6.Click
        UseCraftingSearch("Kaman", 8)
    End Sub
    Private Sub lblWoodworkingItem7_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem7.Click
        UseCraftingSearch("Ebony Wand", 8)
    End Sub
    Private Sub lblWoodworkingItem8_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem8.Click
        UseCraftingSearch("Commode", 8)
    End Sub
    Private Sub lblWoodworkingItem9_Click(sender As System.Object, e As System.EventArgs) Handles lblWoodworkingItem9.Click
        UseCraftingSearch("Mythic Pole", 8)
    End Sub

#End Region

End Class
