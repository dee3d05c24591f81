''' <summary>
''' Drives the main window's toolbar and checks the child windows it opens: Battle Events as a
''' tabbed notes window holding the Ambuscade and Limbus grids, and Equipment as a set of drop-downs
''' whose choices add up in one stats box. Each test gets a fresh main window from StartMainWindow,
''' and Dispose closes it.
''' </summary>
Public Class BattleEventsEquipmentTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub BattleEventsShowsTheAmbuscadeGridAndTheWholeLimbusGuide()
        Main.tsbBattleEvents.PerformClick()
        ' Lets queued window messages run so the new child is laid out before its controls are
        ' read.
        Application.DoEvents()
        Dim tabs As TabControl = Main.MdiChildren.OfType(Of frmNotes)().Single().Controls.OfType(Of TabControl)().Single()
        Dim ambuscade As frmAmbuscade = tabs.TabPages(0).Controls.OfType(Of frmAmbuscade)().Single()
        Assert.True(ambuscade.Visible)
        Assert.Equal("6500000", ambuscade.txtAmbuscade1ByneBillAH.Text)

        Dim limbus As LimbusGrid = tabs.TabPages(1).Controls.OfType(Of LimbusGrid)().Single()
        ' The Apollyon tabs must come in exactly this order, with CS last.
        Assert.Equal({"NW", "SW", "NE", "SE", "Central", "CS"}, limbus.tabCLimbusApollyon.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        Assert.True(limbus.tabApollyonCS.Contains(limbus.Label873))
        ' Reflects over the private instance fields LimbusGrid declares and keeps each Control
        ' that is not inside the grid, so any designer control left out of every container makes
        ' this list non-empty.
        Dim unplaced = GetType(LimbusGrid).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).
            Select(Function(f) TryCast(f.GetValue(limbus), Control)).Where(Function(c) c IsNot Nothing AndAlso Not limbus.Contains(c))
        Assert.Empty(unplaced)
    End Sub

    <Fact>
    Public Sub EquipmentShowsOneChoicePerTableFilledAtStart()
        Main.tsbEquipment.PerformClick()
        Application.DoEvents()
        Dim equipment As frmEquipment = Main.MdiChildren.OfType(Of frmEquipment)().Single()
        ' One drop-down per table, keyed by table name; the Weapon list starts with a blank entry
        ' for no choice.
        Assert.Equal(13, equipment.EquipmentChoices.Count)
        Assert.Equal({"", "Ridill", "Enhancing Sword"}, equipment.EquipmentChoices("Weapon").Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub EquipmentChoicesSumTheirStatsAndListTheirNotes()
        Main.tsbEquipment.PerformClick()
        Dim equipment As frmEquipment = Main.MdiChildren.OfType(Of frmEquipment)().Single()
        equipment.EquipmentChoices("Weapon").SelectedItem = "Ridill"
        equipment.EquipmentChoices("Head").SelectedItem = "Perle Salade"
        equipment.EquipmentChoices("Waist").SelectedItem = "Searing Sash"
        ' All three items' stats are summed into one line per stat in this fixed order, and each
        ' item's note follows as "name: note".
        Assert.Equal({"Damage: 40", "Delay: 236", "Defense: 40", "STR: 5", "VIT: 5", "Attack: 7", "Haste: 3",
                      "Magic Attack Bonus: 3", "Enmity: 2", "Ridill: Occasionally attacks 2 to 3 times"},
                     equipment.txtEquipmentStats.Lines)
    End Sub

End Class
