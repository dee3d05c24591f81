' Holds one background thread per crafting skill, each created on the same SearchRecipeListT entry
' point, along with a shared display string; it also supplies the form's constructor and disposal.
Imports System.Threading

Partial Public Class frmCrafting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim AlchemyThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    ''' <summary>
    ''' A .NET Thread object can be started only once, so each of these fields covers a single run.
    ''' </summary>
    Dim BonecraftThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim ClothcraftThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim CookingThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim GoldsmithingThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim LeathercraftThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim SmithingThread As New System.Threading.Thread(AddressOf SearchRecipeListT)
    Dim WoodworkingThread As New System.Threading.Thread(AddressOf SearchRecipeListT)

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations work before any
    ''' assignment.
    ''' </summary>
    Dim TimeDisplayT As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only dispose the component container when called from Dispose() and when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form releases its resources even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
