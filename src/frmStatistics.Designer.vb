Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend DWMain(5) As String
    Friend DWSub(5) As String
    Friend DWRange(5) As String
    Friend DWAmmo(5) As String
    Friend DWHead(5) As String
    Friend DWNeck(5) As String
    Friend DWEar1(5) As String
    Friend DWEar2(5) As String
    Friend DWBody(5) As String
    Friend DWHands(5) As String
    Friend DWRing1(5) As String
    Friend DWRing2(5) As String
    Friend DWBack(5) As String
    Friend DWWaist(5) As String
    Friend DWLegs(5) As String
    Friend DWFeet(5) As String
End Class
