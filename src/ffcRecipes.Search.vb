Partial Module ffcRecipes
    'Recipe Totals

    'Recipe Listings

    ''' <summary>
    ''' Builds index of all crafting recipes.
    ''' </summary>
    Friend Sub BuildRecipeIndex()
        CreateAlchemyIndex()
        CreateBonecraftIndex()
        CreateClothcraftIndex()
        CreateCookingIndex()
        CreateGoldsmithingIndex()
        CreateLeathercraftIndex()
        CreateSmithingIndex()
        CreateWoodworkingIndex()
    End Sub


    ''' <summary>
    ''' This method searches a recipe list and returns the formatted result.
    ''' </summary>
    ''' <param name="recipeList">String array containing recipe list to be searched.</param>
    ''' <param name="maxItems">The most items to be listed.</param>
    ''' <param name="recipeName">String used to name the type of recipe being searched. Used in the output.</param>
    ''' <param name="searchItem">String used in the search by comparing it to Recipe name, key items and materials.</param>
    ''' <param name="craftSkill">The craft skill being searched.</param>
    ''' <param name="recipeCraftSkill">The craft skill of the current recipe being checked.</param>
    ''' <param name="searchMats">Boolean value telling whether or not to search material lists.</param>
    ''' <param name="minLevel">Recipe minimum level boundry.</param>
    ''' <param name="maxLevel">Recipe maximum level boundry.</param>
    ''' <param name="displayRelated">Boolean value telling whether or not to search related recipes.</param>
    ''' <returns>The formatted string output.</returns>
    Friend Function SearchRecipeList(ByRef recipeList(,) As String, ByVal maxItems As Integer, ByVal recipeName As String, ByVal searchItem As String, ByVal craftSkill As Integer, ByVal recipeCraftSkill As Integer, ByVal searchMats As Boolean, ByVal minLevel As Integer, ByVal maxLevel As Integer, ByVal searchUnknown As Boolean, ByVal displayRelated As Boolean, Optional ByVal startIndex As Integer = 0)

        Dim materials() As String = New String(7) {}
        Dim tokens() As String = New String(2) {}
        Dim output As String = ""
        Dim recipeOutput As String = ""
        Dim skillsOutput As String = ""
        Dim matsOutput As String = ""
        Dim relatedResults As String = ""

        ' The search text is lowered once so each comparison in the loop sees the same text.
        searchItem = searchItem.ToLower

        ' A craftSkill of 0 means every craft; otherwise only the list whose number matches is
        ' searched.
        If craftSkill = 0 Or craftSkill = recipeCraftSkill Then

            ' The loop includes maxItems, so callers pass the last index to read, not a count.
            For i = startIndex To maxItems
                ' "|all|" matches every recipe in range. Materials in column 1 are only compared
                ' when searchMats is set.
                If searchItem = "|all|" OrElse recipeList(i, 0).ContainsIgnoreCase(searchItem) OrElse recipeList(i, 2).ContainsIgnoreCase(searchItem) OrElse (recipeList(i, 1).ContainsIgnoreCase(searchItem) AndAlso searchMats <> False) Then
                    ' Val reads the leading number, so a level of "37 (Sub)" counts as 37. Levels
                    ' starting with "?" pass only when searchUnknown is set. "(Sub)" recipes are
                    ' hidden when all crafts are searched (craftSkill 0) and shown when one craft
                    ' is picked.
                    If ((Val(recipeList(i, 3)) >= minLevel AndAlso Val(recipeList(i, 3)) <= maxLevel) OrElse (recipeList(i, 3).StartsWith("?") AndAlso searchUnknown <> False)) AndAlso
                            (recipeList(i, 3).Contains("(Sub)") = False OrElse craftSkill <> 0) Then

                        recipeOutput = recipeList(i, 0) & vbCrLf
                        recipeOutput &= Space(2) & recipeName & " " & recipeList(i, 3) & vbCrLf & vbCrLf

                        skillsOutput = ""

                        ' Column 2 holds comma-separated entries, one per output line. Any
                        ' occurrence of "None" in it suppresses the whole block.
                        If recipeList(i, 2).Contains("None") = False Then
                            tokens = recipeList(i, 2).Split(","c)

                            For x = 0 To tokens.GetUpperBound(0)
                                skillsOutput &= Space(3) & tokens(x) & vbCrLf
                            Next

                            skillsOutput &= vbCrLf
                        End If

                        ' This module-level counter is not reset here, so it keeps adding up
                        ' across calls until the caller clears it.
                        ResultsFound += 1

                        ' Column 1 is the comma-separated material list; Split replaces the array
                        ' declared above.
                        materials = recipeList(i, 1).Split(","c)
                        matsOutput = ""
                        relatedResults = vbCrLf

                        For x = 0 To materials.GetUpperBound(0)
                            ' Equals is an exact, case-sensitive match, so element names only
                            ' match when the material list has no spaces around its commas.
                            If materials(x).Equals("Fire") Or materials(x).Equals("Water") Or materials(x).Equals("Wind") Or materials(x).Equals("Earth") Or
                                   materials(x).Equals("Ice") Or materials(x).Equals("Light") Or materials(x).Equals("Dark") Or materials(x).Equals("Lightning") Then
                                If displayRelated = True Then
                                    For y = x + 1 To materials.GetUpperBound(0)
                                        ' Only the materials listed after this element are looked
                                        ' up, so the element itself is never searched. The results
                                        ' nest under this recipe.
                                        relatedResults &= RelatedSearch(materials(y), 0)
                                    Next
                                End If
                                ' The suffix is added after the related lookup, so that lookup
                                ' never sees "Crystal".
                                materials(x) += " Crystal"
                            End If

                            matsOutput = matsOutput & Space(4) & materials(x) & vbCrLf

                        Next

                        ' Results are concatenated in list order, and each entry ends with two
                        ' blank line breaks.
                        output = output & recipeOutput & skillsOutput & matsOutput & relatedResults & vbCrLf & vbCrLf

                    End If
                End If
            Next

        End If

        Return output

    End Function

    ''' <summary>
    ''' This function searches a recipe list for materials.
    ''' </summary>
    ''' <param name="recipeList">String array containing recipe list to be searched.</param>
    ''' <param name="maxItems">The most items to be listed.</param>
    ''' <param name="recipeName">String used to name the type of recipe being searched. Used in the output.</param>
    ''' <param name="searchItem">String used in the search by comparing it to Recipe name, key items and materials.</param>
    ''' <param name="craftSkill">The craft skill being searched.</param>
    ''' <param name="recipeCraftSkill">The craft skill of the current recipe being checked.</param>
    ''' <returns>The formatted string output.</returns>
    Friend Function SearchForMaterials(ByRef recipeList(,) As String, ByVal maxItems As Integer, ByVal recipeName As String, ByVal searchItem As String, ByVal craftSkill As Integer, ByVal recipeCraftSkill As Integer, Optional ByVal startIndex As Integer = 0)

        Dim materials() As String = New String(7) {}
        Dim tokens() As String = New String(2) {}
        Dim output As String = ""
        Dim recipeOutput As String = ""
        Dim skillsOutput As String = ""
        Dim matsOutput As String = ""

        searchItem = searchItem.ToLower

        If craftSkill = 0 Or craftSkill = recipeCraftSkill Then

            For i = startIndex To maxItems
                ' Only the recipe name (column 0) and column 2 are matched here; the material list
                ' in column 1 is not compared.
                If recipeList(i, 0).ContainsIgnoreCase(searchItem) Or recipeList(i, 2).ContainsIgnoreCase(searchItem) Then

                    ' The extra six spaces indent these results under the recipe that triggered
                    ' the related search.
                    recipeOutput = Space(6) & recipeList(i, 0) & vbCrLf
                    recipeOutput &= Space(6) & Space(2) & recipeName & " " & recipeList(i, 3) & vbCrLf & vbCrLf

                    skillsOutput = ""

                    If recipeList(i, 2).Contains("None") = False Then
                        tokens = recipeList(i, 2).Split(","c)

                        For x = 0 To tokens.GetUpperBound(0)
                            skillsOutput &= Space(6) & Space(3) & tokens(x) & vbCrLf
                        Next

                        skillsOutput &= vbCrLf
                    End If

                    materials = recipeList(i, 1).Split(","c)
                    matsOutput = ""

                    For x = 0 To materials.GetUpperBound(0)
                        If materials(x).Equals("Fire") Or materials(x).Equals("Water") Or materials(x).Equals("Wind") Or materials(x).Equals("Earth") Or
                               materials(x).Equals("Ice") Or materials(x).Equals("Light") Or materials(x).Equals("Dark") Or materials(x).Equals("Lightning") Then
                            materials(x) += " Crystal"
                        End If

                        matsOutput = matsOutput & Space(6) & Space(4) & materials(x) & vbCrLf

                    Next

                    output = output & recipeOutput & skillsOutput & matsOutput & vbCrLf & vbCrLf

                End If

            Next

        End If

        Return output

    End Function

    ''' <summary>
    ''' Searches the recipes of every craft for recipes using the given material.
    ''' </summary>
    ''' <param name="searchItem">The material being searched for.</param>
    ''' <param name="craftSkill">The integer value of the skill used during the search process.</param>
    ''' <returns>A string containing the search results.</returns>
    Friend Function RelatedSearch(ByVal searchItem As String, ByVal craftSkill As Integer) As String

        Dim Alc1 As String, Alc2 As String, Alc3 As String, Bon1 As String, Bon2 As String, Bon3 As String
        Dim Clo1 As String, Clo2 As String, Clo3 As String, Coo1 As String, Coo2 As String, Coo3 As String
        Dim Gol1 As String, Gol2 As String, Gol3 As String, Lea1 As String, Lea2 As String, Lea3 As String
        Dim Smi1 As String, Smi2 As String, Smi3 As String, Woo1 As String, Woo2 As String, Woo3 As String

        ' Each craft is searched in three consecutive index ranges; with 450 alchemy recipes this
        ' gives 150, so the ranges are 0-150, 151-300 and 301-450, and the last one ends at the
        ' recipe total itself.
        Dim alcLength As Integer = AlchemyRecipeTotal \ 3
        Dim bonLength As Integer = BonecraftRecipeTotal \ 3
        Dim cloLength As Integer = ClothcraftRecipeTotal \ 3
        Dim cooLength As Integer = CookingRecipeTotal \ 3
        Dim golLength As Integer = GoldsmithingRecipeTotal \ 3
        Dim leaLength As Integer = LeathercraftRecipeTotal \ 3
        Dim smiLength As Integer = SmithingRecipeTotal \ 3
        Dim wooLength As Integer = WoodworkingRecipeTotal \ 3

        ' Passing craftSkill 0 from the related search makes every craft's list pass the skill
        ' check. Craft numbers run 1 to 8 in the order of these blocks.
        Alc1 = SearchForMaterials(AlchemyRecipes, alcLength, "Alchemy", searchItem, craftSkill, 1)
        Alc2 = SearchForMaterials(AlchemyRecipes, alcLength * 2, "Alchemy", searchItem, craftSkill, 1, alcLength + 1)
        Alc3 = SearchForMaterials(AlchemyRecipes, AlchemyRecipeTotal, "Alchemy", searchItem, craftSkill, 1, (alcLength * 2) + 1)

        Bon1 = SearchForMaterials(BonecraftRecipes, bonLength, "Bonecraft", searchItem, craftSkill, 2)
        Bon2 = SearchForMaterials(BonecraftRecipes, bonLength * 2, "Bonecraft", searchItem, craftSkill, 2, bonLength + 1)
        Bon3 = SearchForMaterials(BonecraftRecipes, BonecraftRecipeTotal, "Bonecraft", searchItem, craftSkill, 2, (bonLength * 2) + 1)

        Clo1 = SearchForMaterials(ClothcraftRecipes, cloLength, "Clothcraft", searchItem, craftSkill, 3)
        Clo2 = SearchForMaterials(ClothcraftRecipes, cloLength * 2, "Clothcraft", searchItem, craftSkill, 3, cloLength + 1)
        Clo3 = SearchForMaterials(ClothcraftRecipes, ClothcraftRecipeTotal, "Clothcraft", searchItem, craftSkill, 3, (cloLength * 2) + 1)

        Coo1 = SearchForMaterials(CookingRecipes, cooLength, "Cooking", searchItem, craftSkill, 4)
        Coo2 = SearchForMaterials(CookingRecipes, cooLength * 2, "Cooking", searchItem, craftSkill, 4, cooLength + 1)
        Coo3 = SearchForMaterials(CookingRecipes, CookingRecipeTotal, "Cooking", searchItem, craftSkill, 4, (cooLength * 2) + 1)

        Gol1 = SearchForMaterials(GoldsmithingRecipes, golLength, "Goldsmithing", searchItem, craftSkill, 5)
        Gol2 = SearchForMaterials(GoldsmithingRecipes, golLength * 2, "Goldsmithing", searchItem, craftSkill, 5, golLength + 1)
        Gol3 = SearchForMaterials(GoldsmithingRecipes, GoldsmithingRecipeTotal, "Goldsmithing", searchItem, craftSkill, 5, (golLength * 2) + 1)

        Lea1 = SearchForMaterials(LeathercraftRecipes, leaLength, "Leathercraft", searchItem, craftSkill, 6)
        Lea2 = SearchForMaterials(LeathercraftRecipes, leaLength * 2, "Leathercraft", searchItem, craftSkill, 6, leaLength + 1)
        Lea3 = SearchForMaterials(LeathercraftRecipes, LeathercraftRecipeTotal, "Leathercraft", searchItem, craftSkill, 6, (leaLength * 2) + 1)

        Smi1 = SearchForMaterials(SmithingRecipes, smiLength, "Smithing", searchItem, craftSkill, 7)
        Smi2 = SearchForMaterials(SmithingRecipes, smiLength * 2, "Smithing", searchItem, craftSkill, 7, smiLength + 1)
        Smi3 = SearchForMaterials(SmithingRecipes, SmithingRecipeTotal, "Smithing", searchItem, craftSkill, 7, (smiLength * 2) + 1)

        Woo1 = SearchForMaterials(WoodworkingRecipes, wooLength, "Woodworking", searchItem, craftSkill, 8)
        Woo2 = SearchForMaterials(WoodworkingRecipes, wooLength * 2, "Woodworking", searchItem, craftSkill, 8, wooLength + 1)
        Woo3 = SearchForMaterials(WoodworkingRecipes, WoodworkingRecipeTotal, "Woodworking", searchItem, craftSkill, 8, (wooLength * 2) + 1)

        ' The output keeps craft order and, within a craft, index order.
        Return Alc1 & Alc2 & Alc3 & Bon1 & Bon2 & Bon3 & Clo1 & Clo2 & Clo3 & Coo1 & Coo2 & Coo3 & Gol1 & Gol2 & Gol3 & Lea1 & Lea2 & Lea3 & Smi1 & Smi2 & Smi3 & Woo1 & Woo2 & Woo3

    End Function

End Module
