''' <summary>
''' A Button that keeps raising Click while the left mouse button is held on it: after a first
''' delay, once every repeat interval, until the mouse is released or leaves the button. A plain
''' press and release raises Click once, as any Button does.
''' </summary>
Public Class RepeatButton
    Inherits Button

    Private Const FirstDelay As Integer = 400
    Private Const RepeatInterval As Integer = 80

    Private WithEvents RepeatTimer As New Timer
    ''' <summary>
    ''' True once the held button has raised Click by itself, so the Click of the release that
    ''' ends the hold is passed over.
    ''' </summary>
    Private Repeated As Boolean

    Protected Overrides Sub OnMouseDown(ByVal mevent As MouseEventArgs)
        MyBase.OnMouseDown(mevent)
        If mevent.Button = MouseButtons.Left Then
            Repeated = False
            RepeatTimer.Interval = FirstDelay
            RepeatTimer.Start()
        End If
    End Sub

    Private Sub RepeatTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RepeatTimer.Tick
        RepeatTimer.Interval = RepeatInterval
        Repeated = True
        MyBase.OnClick(EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If Repeated Then
            Repeated = False
        Else
            MyBase.OnClick(e)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As MouseEventArgs)
        RepeatTimer.Stop()
        MyBase.OnMouseUp(mevent)
    End Sub

    ''' <summary>
    ''' Leaving the button ends the hold; a release outside it raises no Click to pass over.
    ''' </summary>
    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        RepeatTimer.Stop()
        Repeated = False
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then RepeatTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
