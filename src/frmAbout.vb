Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = ffcGeneral.ReturnFullVersion(False)
        lblCopyright.Text = ffcGeneral.ReturnCopyright()
    End Sub

    Private Sub linklblWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblWebsite.LinkClicked
        System.Diagnostics.Process.Start("http://www.calcsite.example")
        ' Set only after Process.Start returns, so a launch that throws leaves the link unvisited.
        linklblWebsite.LinkVisited = True
    End Sub

    Private Sub linklblEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblEmail.LinkClicked
        System.Diagnostics.Process.Start("mailto:author@calcsite.example")
        linklblEmail.LinkVisited = True
    End Sub

    Private Sub lblAboutDotNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAboutDotNet.Click
        ' Uses the form's default instance and shows it modelessly, so the about box stays usable.
        frmWoW.Show()
    End Sub
End Class
