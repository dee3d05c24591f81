' Declares module-wide storage for crafting recipe tables that any code in the assembly can read
' and change. Each of eight crafts gets a fixed row count, a string table sized from that count, a
' results counter and a per-craft integer setting.
Partial Module ffcRecipes

    Friend Const AlchemyRecipeTotal As Integer = 450
    Friend Const BonecraftRecipeTotal As Integer = 278
    Friend Const ClothcraftRecipeTotal As Integer = 472
    Friend Const CookingRecipeTotal As Integer = 378
    Friend Const GoldsmithingRecipeTotal As Integer = 689
    Friend Const LeathercraftRecipeTotal As Integer = 407
    Friend Const SmithingRecipeTotal As Integer = 406
    Friend Const WoodworkingRecipeTotal As Integer = 433
    ''' <summary>
    ''' The sum is folded at compile time to 3513, so adding a craft means adding a constant and
    ''' extending this expression.
    ''' </summary>
    Friend Const TotalRecipes As Integer = AlchemyRecipeTotal + BonecraftRecipeTotal + ClothcraftRecipeTotal + CookingRecipeTotal + GoldsmithingRecipeTotal + LeathercraftRecipeTotal + SmithingRecipeTotal + WoodworkingRecipeTotal

    ''' <summary>
    ''' These counters start at zero as module fields, and nothing here resets them.
    ''' </summary>
    Friend ResultsFound As Integer
    Friend ResultsFoundAlchemy As Integer
    Friend ResultsFoundBonecraft As Integer
    Friend ResultsFoundClothcraft As Integer
    Friend ResultsFoundCooking As Integer
    Friend ResultsFoundGoldsmithing As Integer
    Friend ResultsFoundLeathercraft As Integer
    Friend ResultsFoundSmithing As Integer
    Friend ResultsFoundWoodworking As Integer

    ''' <summary>
    ''' Unlike the totals, these are mutable fields with initializers, so callers can change them at
    ''' run time.
    ''' </summary>
    Friend AlchemyRecipePer As Integer = 13
    Friend BonecraftRecipePer As Integer = 8
    Friend ClothcraftRecipePer As Integer = 13
    Friend CookingRecipePer As Integer = 11
    Friend GoldsmithingRecipePer As Integer = 20
    Friend LeathercraftRecipePer As Integer = 12
    Friend SmithingRecipePer As Integer = 12
    Friend WoodworkingRecipePer As Integer = 12

    ''' <summary>
    ''' VB array bounds are upper bounds. AlchemyRecipes therefore has rows 0 to 450 (451 rows) and
    ''' columns 0 to 3 (four strings each), and unfilled cells hold Nothing.
    ''' </summary>
    Friend AlchemyRecipes(AlchemyRecipeTotal, 3) As String
    Friend BonecraftRecipes(BonecraftRecipeTotal, 3) As String
    Friend ClothcraftRecipes(ClothcraftRecipeTotal, 3) As String
    Friend CookingRecipes(CookingRecipeTotal, 3) As String
    Friend GoldsmithingRecipes(GoldsmithingRecipeTotal, 3) As String
    Friend LeathercraftRecipes(LeathercraftRecipeTotal, 3) As String
    Friend SmithingRecipes(SmithingRecipeTotal, 3) As String
    Friend WoodworkingRecipes(WoodworkingRecipeTotal, 3) As String

End Module
