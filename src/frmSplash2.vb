Public Class frmSplash2

    Delegate Sub SetProgressCallback([text] As String)
    Delegate Sub SetPercentCallback(percent As Integer)

    ''' <summary>
    ''' Set the loading status text
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Friend Sub SetLaunchStatus(ByVal [text] As String)
        ' Off the UI thread, this re-runs itself there through the delegate, and Invoke blocks
        ' until the label is set.
        If (Loading.InvokeRequired) Then
            Dim d As New SetProgressCallback(AddressOf SetLaunchStatus)
            Me.Invoke(d, New Object() {[text]})
        Else
            Loading.Text = [text]
        End If
    End Sub

    Friend Sub SetPercentStatus(percent As Integer)
        ' Same marshalling as SetLaunchStatus, applied to the progress control.
        If (mpbLoading.InvokeRequired) Then
            Dim d As New SetPercentCallback(AddressOf SetPercentStatus)
            Me.Invoke(d, New Object() {percent})
        Else
            mpbLoading.Value = percent
        End If
    End Sub

    Private Sub frmSplash2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Version.Text = ffcGeneral.ReturnFullVersion(False)
        Copyright.Text = ffcGeneral.ReturnCopyright()
    End Sub
End Class
