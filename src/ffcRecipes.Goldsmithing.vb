Partial Module ffcRecipes

    ''' <summary>
    ''' Fills GoldsmithingRecipes with four columns per row, as the other crafts' indexes do. The
    ''' Goldsmithing recipe rows are not in the source, so every row is written empty: an empty
    ''' row has level 0, below any search's minimum of 1, so no search or related search lists it,
    ''' and none meets Nothing.
    ''' </summary>
    Private Sub CreateGoldsmithingIndex()
        For i As Integer = 0 To GoldsmithingRecipeTotal
            GoldsmithingRecipes(i, 0) = ""
            GoldsmithingRecipes(i, 1) = ""
            GoldsmithingRecipes(i, 2) = ""
            GoldsmithingRecipes(i, 3) = ""
        Next
    End Sub

End Module
