' Runs a recipe text search across eight crafting lists and shows the combined results in the
' form's text box. SearchRecipeListT receives one craft's settings packed into a "$"-separated
' string. It scans that craft's table in four consecutive index ranges through PerformSearch,
' stores the four text pieces and sets that craft's completion flag to 1. It then calls
' SetSearchResults, which does nothing until all eight flags are set, moves itself onto the UI
' thread, joins the pieces in fixed craft order, totals the per-craft counters and writes a
' summary. The Load handler builds the recipe index when the form loads.
Partial Public Class frmCrafting
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text argument is never read; it only matches the callback's signature so the same method
    ''' can be re-invoked on the UI thread.
    ''' </summary>
    Private Sub SetSearchResults(
        ByVal [text] As String)

        ' Each flag is 1 once its craft has stored its results, so the sum reaches 8 only after
        ' all eight crafts are done; calls from earlier finishers return without doing anything.
        If (
            RecipeSearchCompleteAlchemy +
            RecipeSearchCompleteBonecraft +
            RecipeSearchCompleteClothcraft +
            RecipeSearchCompleteCooking +
            RecipeSearchCompleteGoldsmithing +
            RecipeSearchCompleteLeathercraft +
            RecipeSearchCompleteSmithing +
            RecipeSearchCompleteWoodworking
            ) = 8 Then
            Dim searchStats As String
            Dim searchResultsString As String
            Dim searchResults As String

            ' Off the UI thread the text box cannot be touched, so the call is re-sent through
            ' Invoke, which waits until it runs; the completion check is repeated there.
            If Me.txtDisplaySearchResults.InvokeRequired Then

                Dim d As New SetSearchResultsCallback(AddressOf SetSearchResults)
                Me.Invoke(d, New Object() {[text]})

            Else

                ' Elapsed time runs from StartTimeT, which must already be set when the search
                ' begins, to the moment the results are shown.
                SearchDurationT = DateTime.Now.Subtract(StartTimeT)

                ' Pieces are joined in range order within each craft and in this fixed craft
                ' order, so the text follows each table's row order whichever craft finished
                ' first.
                searchResultsString = RecipeSearchResultsAlchemy1 +
                    RecipeSearchResultsAlchemy2 +
                    RecipeSearchResultsAlchemy3 +
                    RecipeSearchResultsAlchemy4 +
                    RecipeSearchResultsBonecraft1 +
                    RecipeSearchResultsBonecraft2 +
                    RecipeSearchResultsBonecraft3 +
                    RecipeSearchResultsBonecraft4 +
                    RecipeSearchResultsClothcraft1 +
                    RecipeSearchResultsClothcraft2 +
                    RecipeSearchResultsClothcraft3 +
                    RecipeSearchResultsClothcraft4 +
                    RecipeSearchResultsCooking1 +
                    RecipeSearchResultsCooking2 +
                    RecipeSearchResultsCooking3 +
                    RecipeSearchResultsCooking4 +
                    RecipeSearchResultsGoldsmithing1 +
                    RecipeSearchResultsGoldsmithing2 +
                    RecipeSearchResultsGoldsmithing3 +
                    RecipeSearchResultsGoldsmithing4 +
                    RecipeSearchResultsLeathercraft1 +
                    RecipeSearchResultsLeathercraft2 +
                    RecipeSearchResultsLeathercraft3 +
                    RecipeSearchResultsLeathercraft4 +
                    RecipeSearchResultsSmithing1 +
                    RecipeSearchResultsSmithing2 +
                    RecipeSearchResultsSmithing3 +
                    RecipeSearchResultsSmithing4 +
                    RecipeSearchResultsWoodworking1 +
                    RecipeSearchResultsWoodworking2 +
                    RecipeSearchResultsWoodworking3 +
                    RecipeSearchResultsWoodworking4

                ' Splits milliseconds into whole seconds and a remainder: 2,500 ms gives 2 and
                ' 500, shown as "2.500 seconds."
                SearchMST = SearchDurationT.TotalMilliseconds
                SearchST = Math.Floor(SearchMST / 1000)
                SearchMST = SearchMST Mod 1000
                TimeDisplayT = Format(SearchST, "###0") + "." + Format(SearchMST, "000") + " seconds."

                ' The overall count is rebuilt from the per-craft counters that PerformSearch
                ' increments, replacing whatever ResultsFound held before.
                ffcRecipes.ResultsFound = (ffcRecipes.ResultsFoundAlchemy +
                    ffcRecipes.ResultsFoundBonecraft +
                    ffcRecipes.ResultsFoundClothcraft +
                    ffcRecipes.ResultsFoundCooking +
                    ffcRecipes.ResultsFoundGoldsmithing +
                    ffcRecipes.ResultsFoundLeathercraft +
                    ffcRecipes.ResultsFoundSmithing +
                    ffcRecipes.ResultsFoundWoodworking
                    )

                ' Singular wording is used only for exactly one match; "#,###" adds thousands
                ' separators, so 1234 shows as 1,234.
                If ffcRecipes.ResultsFound = 1 Then
                    searchStats = "Found " + Format(ffcRecipes.ResultsFound, "#,###") + " result in " + TimeDisplayT + ControlChars.NewLine + ControlChars.NewLine
                Else
                    searchStats = "Found " + Format(ffcRecipes.ResultsFound, "#,###") + " results in " + TimeDisplayT + ControlChars.NewLine + ControlChars.NewLine
                End If

                ' An empty joined string means no row matched in any craft, so the count line is
                ' replaced by a plain message.
                If searchResultsString.Length = 0 Then
                    searchResults = "No results found."
                Else
                    searchResults = searchStats + searchResultsString
                End If

                Me.txtDisplaySearchResults.Text = searchResults

                ' The search has ended; one asked for while it ran starts now.
                CraftingSearchRunning = False
                ' A search requested while this one ran was deferred through this flag; it is
                ' cleared before StartCraftingSearch so the deferred request runs once.
                If CraftingSearchPending Then
                    CraftingSearchPending = False
                    StartCraftingSearch()
                End If

            End If

        End If

    End Sub

#Region "Crafting Form"
    ''' <summary>
    ''' Each time this form is activated, the main form is told that the crafting form is the one
    ''' now shown.
    ''' </summary>
    Private Sub frmCrafting_Activated(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles Me.Activated
        My.Forms.frmFFXI.MarkDisplayedForm("Crafting")
    End Sub

    ''' <summary>
    ''' Builds the recipe index, selects the first search option and shows a hint that results
    ''' appear while typing.
    ''' </summary>
    Private Sub frmCrafting_Load(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ffcRecipes.BuildRecipeIndex()

        Me.cmbCraftingSearch.SelectedIndex = 0
        Me.txtDisplaySearchResults.Text = "Search will find results as you type."

        ' The label uses the singular "Thread" only when exactly one processor thread is reported.
        If ffcGeneral.ProcessorThreads = 1 Then
            Me.lblCraftingProcessorThreads.Text = "(" + ffcGeneral.ProcessorThreads.ToString + " Thread)"
        Else
            Me.lblCraftingProcessorThreads.Text = "(" + ffcGeneral.ProcessorThreads.ToString + " Threads)"
        End If

        ' The time is computed once from the current UTC time before the timer is switched on.
        CalculateVanaTime(DateTime.UtcNow)

        Me.timerVanaTime.Enabled = True

    End Sub

#End Region

#Region "Crafting Search Functions"

    ''' <summary>
    ''' Scans rows startIndex through maxItems, both inclusive, of a table whose columns are name
    ''' (0), comma-separated materials (1), comma-separated conditions (2) and level text (3). It
    ''' returns one formatted block per matching row, concatenated in row order. searchItem must
    ''' already be lower case, because only the table side of each comparison is lowered.
    ''' </summary>
    Private Function PerformSearch(
        ByRef recipeList(,) As String,
        ByVal maxItems As Integer,
        ByVal recipeName As String,
        ByVal searchItem As String,
        ByVal craftSkill As Integer,
        ByVal recipeCraftSkill As Integer,
        ByVal searchMats As Boolean,
        ByVal minLevel As Integer,
        ByVal maxLevel As Integer,
        ByVal searchUnknown As Boolean,
        ByVal displayRelated As Boolean,
        Optional startIndex As Integer = 0
        ) As String

        Dim recipeDetailsString As String
        Dim itemString As String
        Dim conditionsString As String
        Dim fileString As String
        Dim textString As String

        Dim materialCount As Integer

        Dim dummyIndex As Integer
        Dim materials() As String
        Dim conditions() As String
        Dim materialsCount As Integer

        ReDim materials(7)
        ReDim conditions(2)
        fileString = ""

        For dummyIndex = startIndex To maxItems
            ' A row matches when the term is "|all|" or occurs in the name, the conditions or,
            ' with searchMats, the materials; its level must lie in minLevel..maxLevel or start
            ' with "?" while searchUnknown is on. Rows whose level contains "(Sub)" are skipped
            ' when craftSkill is 0. Val reads only leading digits, so "45 (Sub)" compares as 45
            ' and "?" as 0.
            If (searchItem = "|all|" Or recipeList(dummyIndex, 0).ToLower.Contains(searchItem) Or recipeList(dummyIndex, 2).ToLower.Contains(searchItem) Or (recipeList(dummyIndex, 1).ToLower.Contains(searchItem) And searchMats)) And ((Val(recipeList(dummyIndex, 3)) >= minLevel And Val(recipeList(dummyIndex, 3)) <= maxLevel) Or (recipeList(dummyIndex, 3).StartsWith("?") And searchUnknown)) And Not (recipeList(dummyIndex, 3).Contains("(Sub)") And craftSkill = 0) Then
                recipeDetailsString = recipeList(dummyIndex, 0) & ControlChars.NewLine
                ' The second line is indented two spaces and gives craft name and level, e.g. "
                ' Cooking 45".
                recipeDetailsString += Space(2) & recipeName & " " & recipeList(dummyIndex, 3) & ControlChars.NewLine & ControlChars.NewLine

                conditionsString = ""
                ' A conditions field containing "None" produces no conditions section; otherwise
                ' each comma-separated item gets its own line, indented three spaces.
                If Not recipeList(dummyIndex, 2).Contains("None") Then
                    conditions = recipeList(dummyIndex, 2).Split(",")
                    For materialCount = 0 To conditions.GetUpperBound(0)
                        conditionsString += Space(3) & conditions(materialCount) & ControlChars.NewLine
                    Next
                    conditionsString += ControlChars.NewLine
                End If

                ' Each craft has its own counter; an unknown name falls to the overall counter,
                ' which SetSearchResults later overwrites with the per-craft total.
                Select Case recipeName
                    Case "Alchemy"
                        ffcRecipes.ResultsFoundAlchemy += 1
                    Case "Bonecraft"
                        ffcRecipes.ResultsFoundBonecraft += 1
                    Case "Clothcraft"
                        ffcRecipes.ResultsFoundClothcraft += 1
                    Case "Cooking"
                        ffcRecipes.ResultsFoundCooking += 1
                    Case "Goldsmithing"
                        ffcRecipes.ResultsFoundGoldsmithing += 1
                    Case "Leathercraft"
                        ffcRecipes.ResultsFoundLeathercraft += 1
                    Case "Smithing"
                        ffcRecipes.ResultsFoundSmithing += 1
                    Case "Woodworking"
                        ffcRecipes.ResultsFoundWoodworking += 1
                    Case Else
                        ffcRecipes.ResultsFound += 1
                End Select

                materials = recipeList(dummyIndex, 1).Split(",")
                itemString = ""
                textString = ControlChars.NewLine
                For materialCount = 0 To materials.GetUpperBound(0)
                    ' An exact, case-sensitive match on one of the eight element names marks a
                    ' crystal, e.g. "Fire,Copper Ore,Tin Ore" lists "Fire Crystal", "Copper Ore",
                    ' "Tin Ore".
                    If materials(materialCount).Equals("Fire") Or _
                       materials(materialCount).Equals("Water") Or _
                       materials(materialCount).Equals("Wind") Or _
                       materials(materialCount).Equals("Earth") Or _
                       materials(materialCount).Equals("Ice") Or _
                       materials(materialCount).Equals("Light") Or _
                       materials(materialCount).Equals("Dark") Or _
                       materials(materialCount).Equals("Lightning") Then
                        ' With displayRelated on, RelatedSearch runs for every material after the
                        ' crystal, and its text is collected below the materials list.
                        If displayRelated Then
                            For materialsCount = (materialCount + 1) To materials.GetUpperBound(0)
                                textString += ffcRecipes.RelatedSearch(materials(materialsCount), 0)
                            Next
                        End If

                        materials(materialCount) += " Crystal"
                    End If

                    itemString += Space(4) & materials(materialCount) & ControlChars.NewLine
                Next

                ' Block order is name and level, conditions, four-space material lines and related
                ' text (which starts with a newline), then two more newlines before the next
                ' block.
                fileString += _
                    recipeDetailsString & _
                    conditionsString & _
                    itemString & _
                    textString & _
                    ControlChars.NewLine & _
                    ControlChars.NewLine
            End If
        Next
        Return fileString
    End Function

    ''' <summary>
    ''' Searches one craft's table with settings read from obj's string form, stores the results in
    ''' that craft's four slots, marks the craft done and hands off to SetSearchResults.
    ''' </summary>
    Private Sub SearchRecipeListT(
        ByVal obj As Object)

        ' Fields in order are last row index, craft name, search term, craft filter number, search
        ' materials, min level, max level, include unknown levels and show related. They convert
        ' implicitly, so a non-numeric or non-Boolean field throws, and a "$" inside the term
        ' shifts every later field.
        Dim objText() As String = obj.ToString.Split("$")
        Dim maxItems As Integer = objText(0)
        Dim recipeName As String = objText(1)
        Dim searchItem As String = objText(2)
        Dim craftSkill As Integer = objText(3)
        Dim searchMats As Boolean = objText(4)
        Dim minLevel As Integer = objText(5)
        Dim maxLevel As Integer = objText(6)
        Dim searchUnknown As Boolean = objText(7)
        Dim displayRelated As Boolean = objText(8)

        Dim recipeListName(,) As String
        Dim recipeListCount As Integer

        Dim fileString As String = ""
        Dim fileString1 As String = ""
        Dim fileString2 As String = ""
        Dim fileString3 As String = ""

        Dim index1 As Integer = 0

        ' Splits 0..maxItems into four inclusive ranges: maxItems 10 gives index1 2 and ranges
        ' 0-2, 3-4, 5-6, 7-10. With maxItems below 4, index1 is 0, the middle two ranges are empty
        ' and the last covers 1..maxItems.
        index1 = Math.Floor(maxItems / 4)

        ' Lowered here because PerformSearch lowers only the table side of each comparison.
        searchItem = searchItem.ToLower

        ' Each craft has a fixed number from 1 to 8 in this order, compared with craftSkill; an
        ' unknown name uses the Alchemy table as number 1.
        Select Case recipeName
            Case "Alchemy"
                recipeListName = ffcRecipes.AlchemyRecipes
                recipeListCount = 1

            Case "Bonecraft"
                recipeListName = ffcRecipes.BonecraftRecipes
                recipeListCount = 2

            Case "Clothcraft"
                recipeListName = ffcRecipes.ClothcraftRecipes
                recipeListCount = 3

            Case "Cooking"
                recipeListName = ffcRecipes.CookingRecipes
                recipeListCount = 4

            Case "Goldsmithing"
                recipeListName = ffcRecipes.GoldsmithingRecipes
                recipeListCount = 5

            Case "Leathercraft"
                recipeListName = ffcRecipes.LeathercraftRecipes
                recipeListCount = 6

            Case "Smithing"
                recipeListName = ffcRecipes.SmithingRecipes
                recipeListCount = 7

            Case "Woodworking"
                recipeListName = ffcRecipes.WoodworkingRecipes
                recipeListCount = 8

            Case Else
                recipeListName = ffcRecipes.AlchemyRecipes
                recipeListCount = 1

        End Select

        ' craftSkill 0 searches every craft; otherwise only the matching craft searches, and the
        ' others keep empty strings but still set their flag below, so the sum in SetSearchResults
        ' still reaches 8.
        If craftSkill = 0 Or craftSkill = recipeListCount Then

            ' The four ranges run one after another, and each result goes to its own slot so
            ' SetSearchResults can join them in order.
            fileString1 = PerformSearch(recipeListName, index1, recipeName, searchItem, craftSkill, recipeListCount, searchMats, minLevel, maxLevel, searchUnknown, displayRelated, 0)
            fileString2 = PerformSearch(recipeListName, (index1 * 2), recipeName, searchItem, craftSkill, recipeListCount, searchMats, minLevel, maxLevel, searchUnknown, displayRelated, index1 + 1)
            fileString3 = PerformSearch(recipeListName, (index1 * 3), recipeName, searchItem, craftSkill, recipeListCount, searchMats, minLevel, maxLevel, searchUnknown, displayRelated, (index1 * 2) + 1)
            fileString = PerformSearch(recipeListName, maxItems, recipeName, searchItem, craftSkill, recipeListCount, searchMats, minLevel, maxLevel, searchUnknown, displayRelated, (index1 * 3) + 1)
        End If

        Select Case recipeName
            Case "Alchemy"
                RecipeSearchCompleteAlchemy = 1
                RecipeSearchResultsAlchemy1 = fileString1
                RecipeSearchResultsAlchemy2 = fileString2
                RecipeSearchResultsAlchemy3 = fileString3
                RecipeSearchResultsAlchemy4 = fileString

            Case "Bonecraft"
                RecipeSearchCompleteBonecraft = 1
                RecipeSearchResultsBonecraft1 = fileString1
                RecipeSearchResultsBonecraft2 = fileString2
                RecipeSearchResultsBonecraft3 = fileString3
                RecipeSearchResultsBonecraft4 = fileString

            Case "Clothcraft"
                RecipeSearchCompleteClothcraft = 1
                RecipeSearchResultsClothcraft1 = fileString1
                RecipeSearchResultsClothcraft2 = fileString2
                RecipeSearchResultsClothcraft3 = fileString3
                RecipeSearchResultsClothcraft4 = fileString

            Case "Cooking"
                RecipeSearchCompleteCooking = 1
                RecipeSearchResultsCooking1 = fileString1
                RecipeSearchResultsCooking2 = fileString2
                RecipeSearchResultsCooking3 = fileString3
                RecipeSearchResultsCooking4 = fileString

            Case "Goldsmithing"
                RecipeSearchCompleteGoldsmithing = 1
                RecipeSearchResultsGoldsmithing1 = fileString1
                RecipeSearchResultsGoldsmithing2 = fileString2
                RecipeSearchResultsGoldsmithing3 = fileString3
                RecipeSearchResultsGoldsmithing4 = fileString

            Case "Leathercraft"
                RecipeSearchCompleteLeathercraft = 1
                RecipeSearchResultsLeathercraft1 = fileString1
                RecipeSearchResultsLeathercraft2 = fileString2
                RecipeSearchResultsLeathercraft3 = fileString3
                RecipeSearchResultsLeathercraft4 = fileString

            Case "Smithing"
                RecipeSearchCompleteSmithing = 1
                RecipeSearchResultsSmithing1 = fileString1
                RecipeSearchResultsSmithing2 = fileString2
                RecipeSearchResultsSmithing3 = fileString3
                RecipeSearchResultsSmithing4 = fileString

            Case "Woodworking"
                RecipeSearchCompleteWoodworking = 1
                RecipeSearchResultsWoodworking1 = fileString1
                RecipeSearchResultsWoodworking2 = fileString2
                RecipeSearchResultsWoodworking3 = fileString3
                RecipeSearchResultsWoodworking4 = fileString

        End Select

        ' Every craft makes this call; only the call that finds all eight flags set writes output.
        SetSearchResults("")

    End Sub

#End Region

End Class
