' Declares the crafting form's designer-generated controls and its working state: a timer, a
' multithreading checkbox with a thread-count selector and label, one Integer completion field per
' craft, four result strings per craft, and a start time with duration fields. There are eight
' crafts: Alchemy, Bonecraft, Clothcraft, Cooking, Goldsmithing, Leathercraft, Smithing and
' Woodworking.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCrafting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so handlers on this form can attach to its Tick event with Handles
    ''' clauses. A Windows Forms Timer raises Tick on the UI thread.
    ''' </summary>
    Friend WithEvents timerVanaTime As System.Windows.Forms.Timer
    Friend WithEvents chkCraftingMultithreading As System.Windows.Forms.CheckBox
    Friend WithEvents lblCraftingProcessorThreads As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown exposes Value as Decimal, so reading it as an Integer thread count needs a
    ''' conversion. The value stays clamped between the control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents numCraftingProcessorThreads As System.Windows.Forms.NumericUpDown

    'For Multithreading

    'Recipe Search Lists / Flags
    Private RecipeSearchCompleteAlchemy As Integer
    Private RecipeSearchCompleteBonecraft As Integer
    Private RecipeSearchCompleteClothcraft As Integer
    Private RecipeSearchCompleteCooking As Integer
    Private RecipeSearchCompleteGoldsmithing As Integer
    Private RecipeSearchCompleteLeathercraft As Integer
    Private RecipeSearchCompleteSmithing As Integer
    Private RecipeSearchCompleteWoodworking As Integer

    ''' <summary>
    ''' Each craft keeps four separate result strings rather than a collection, so any per-craft
    ''' handling must name all four fields for each of the eight crafts.
    ''' </summary>
    Private RecipeSearchResultsAlchemy1 As String
    Private RecipeSearchResultsAlchemy2 As String
    Private RecipeSearchResultsAlchemy3 As String
    Private RecipeSearchResultsAlchemy4 As String
    Private RecipeSearchResultsBonecraft1 As String
    Private RecipeSearchResultsBonecraft2 As String
    Private RecipeSearchResultsBonecraft3 As String
    Private RecipeSearchResultsBonecraft4 As String
    Private RecipeSearchResultsClothcraft1 As String
    Private RecipeSearchResultsClothcraft2 As String
    Private RecipeSearchResultsClothcraft3 As String
    Private RecipeSearchResultsClothcraft4 As String
    Private RecipeSearchResultsCooking1 As String
    Private RecipeSearchResultsCooking2 As String
    Private RecipeSearchResultsCooking3 As String
    Private RecipeSearchResultsCooking4 As String
    Private RecipeSearchResultsGoldsmithing1 As String
    Private RecipeSearchResultsGoldsmithing2 As String
    Private RecipeSearchResultsGoldsmithing3 As String
    Private RecipeSearchResultsGoldsmithing4 As String
    Private RecipeSearchResultsLeathercraft1 As String
    Private RecipeSearchResultsLeathercraft2 As String
    Private RecipeSearchResultsLeathercraft3 As String
    Private RecipeSearchResultsLeathercraft4 As String
    Private RecipeSearchResultsSmithing1 As String
    Private RecipeSearchResultsSmithing2 As String
    Private RecipeSearchResultsSmithing3 As String
    Private RecipeSearchResultsSmithing4 As String
    Private RecipeSearchResultsWoodworking1 As String
    Private RecipeSearchResultsWoodworking2 As String
    Private RecipeSearchResultsWoodworking3 As String
    Private RecipeSearchResultsWoodworking4 As String

    'Vana'time
    Private StartTimeT As Date
    ''' <summary>
    ''' Subtracting one Date from another yields a TimeSpan, the type this field holds.
    ''' </summary>
    Private SearchDurationT As TimeSpan
    Private SearchMST As Integer
    Private SearchST As Integer
End Class
