''' <summary>
''' The Battle Events pane: the borderless, control-box-free layout lives in the designer part, and
''' on loading it hosts the battle-event screens, one tab each: the Ambuscade price grid and the
''' Limbus guide.
''' </summary>
Public Class frmNotes

    Private Sub frmNotes_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        frmFFXI.MarkDisplayedForm("Battle Events")
    End Sub

    Private Sub frmNotes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
        tabs.TabPages.Add("Ambuscade")
        tabs.TabPages.Add("Limbus")
        frmAmbuscade.TopLevel = False
        tabs.TabPages(0).Controls.Add(frmAmbuscade)
        frmAmbuscade.Show()
        tabs.TabPages(1).Controls.Add(New LimbusGrid)
        Controls.Add(tabs)
    End Sub

End Class
