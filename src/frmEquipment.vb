''' <summary>
''' The Equipment pane: one drop-down per ffcEquipment table, and a read-only box with the chosen
''' items' summed stats, named by CodeDescription, and their notes.
''' </summary>
Public Class frmEquipment

    ''' <summary>
    ''' Each slot's drop-down by slot name; its Tag holds the equipment table it chooses from.
    ''' </summary>
    Friend EquipmentChoices As New Dictionary(Of String, ComboBox)

    Private Sub frmEquipment_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        frmFFXI.MarkDisplayedForm("Equipment")
    End Sub

    ''' <summary>
    ''' Lays out a labelled drop-down per table in slot order, its first entry empty for no item.
    ''' </summary>
    Private Sub frmEquipment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim tables As New Dictionary(Of String, String(,)) From {
            {"Weapon", WeaponEquipment}, {"Range", RangeEquipment}, {"Ammo", AmmoEquipment}, {"Head", HeadEquipment},
            {"Neck", NeckEquipment}, {"Ear", EarEquipment}, {"Body", BodyEquipment}, {"Hands", HandsEquipment},
            {"Ring", RingEquipment}, {"Back", BackEquipment}, {"Waist", WaistEquipment}, {"Legs", LegsEquipment},
            {"Feet", FeetEquipment}}
        Dim y As Integer = 6

        For Each table As KeyValuePair(Of String, String(,)) In tables
            Dim choice As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(60, y), .Width = 220, .Tag = table.Value}
            choice.Items.Add("")
            For row As Integer = 0 To table.Value.GetUpperBound(0)
                choice.Items.Add(table.Value(row, 0))
            Next
            AddHandler choice.SelectedIndexChanged, AddressOf ShowEquipmentStats
            Controls.Add(New Label With {.Text = table.Key, .Location = New Point(6, y + 3), .AutoSize = True})
            Controls.Add(choice)
            EquipmentChoices.Add(table.Key, choice)
            y += 27
        Next
    End Sub

    ''' <summary>
    ''' Sums ReturnEquipmentStats over the chosen items, lists each non-zero total under its
    ''' CodeDescription, then each chosen item's note from ReturnEquipmentText.
    ''' </summary>
    Private Sub ShowEquipmentStats(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim totals(FFCStatCodes) As Integer
        Dim notes As New List(Of String)

        For Each choice As ComboBox In EquipmentChoices.Values
            Dim gear(,) As String = DirectCast(choice.Tag, String(,))
            Dim stats() As Integer = ReturnEquipmentStats(choice.Text, gear)
            For i As Integer = 0 To FFCStatCodes
                totals(i) += stats(i)
            Next
            Dim note As String = ReturnEquipmentText(choice.Text, gear)
            If note <> "" Then notes.Add(choice.Text & ": " & note)
        Next

        Dim lines As New List(Of String)
        For i As Integer = 0 To FFCStatCodes
            If totals(i) <> 0 Then lines.Add(CodeDescription(i) & ": " & totals(i))
        Next
        lines.AddRange(notes)
        txtEquipmentStats.Text = String.Join(vbCrLf, lines)
    End Sub

End Class
