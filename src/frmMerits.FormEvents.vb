' Reacts to form events: activation reports this form to frmFFXI as the one displayed, and loading
' picks the starting general and job merit views.
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

    Private Sub frmMerits_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        'Remember what form we are currently working with.
        frmFFXI.MarkDisplayedForm("Merits")
    End Sub
    Private Sub frmMerits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loading starts on the HPMP general merits category and job merits index 0.
        SwitchGeneralMerits(GeneralMeritsCategories.HPMP)
        SwitchJobMerits(0)
    End Sub
End Class
