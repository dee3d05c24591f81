' Tracks named items, each flagged deposited (True) or withdrawn (False), and provides a
' double-buffered TableLayoutPanel. Items are registered through Add or the list constructor,
' which starts them withdrawn; Deposit and Withdraw only change registered names, and Clear resets
' every item to withdrawn.
Imports System.ComponentModel

Public Class DepositWithdraw
    Private dictDepositWithdraw As Dictionary(Of String, Boolean)

    Public Sub New()
        dictDepositWithdraw = New Dictionary(Of String, Boolean)
    End Sub

    ''' <summary>
    ''' A repeated name in itemNames does not raise an error, because Add overwrites an existing
    ''' key.
    ''' </summary>
    Public Sub New(ByVal itemNames As List(Of String))
        dictDepositWithdraw = New Dictionary(Of String, Boolean)

        For Each itemName As String In itemNames
            Add(itemName, False)
        Next
    End Sub

    Public Sub Add(ByVal itemName As String, ByVal itemValue As Boolean)
        If dictDepositWithdraw.ContainsKey(itemName) Then
            dictDepositWithdraw(itemName) = itemValue
        Else
            dictDepositWithdraw.Add(itemName, itemValue)
        End If
    End Sub

    ''' <summary>
    ''' Unregistered names are silently ignored, and Withdraw behaves the same way.
    ''' </summary>
    Public Sub Deposit(ByVal itemName As String)
        If dictDepositWithdraw.ContainsKey(itemName) Then
            dictDepositWithdraw(itemName) = True
        End If
    End Sub

    Public Sub Withdraw(ByVal itemName As String)
        If dictDepositWithdraw.ContainsKey(itemName) Then
            dictDepositWithdraw(itemName) = False
        End If
    End Sub

    Public Sub Clear()
        ' The keys are copied to a list first, so the loop does not enumerate the dictionary it is
        ' modifying.
        Dim tempList As New List(Of String)(dictDepositWithdraw.Keys)
        For Each item As String In tempList
            dictDepositWithdraw(item) = False
        Next
    End Sub

    ''' <summary>
    ''' Each read builds a new list. For example, with "a" deposited and "b" withdrawn, this returns
    ''' ["a"] and WithdrawnItems returns ["b"].
    ''' </summary>
    Public ReadOnly Property DepositedItems As List(Of String)
        Get
            Dim temp As New List(Of String)

            For Each pair As KeyValuePair(Of String, Boolean) In dictDepositWithdraw
                If pair.Value = True Then
                    temp.Add(pair.Key)
                End If
            Next

            Return temp
        End Get
    End Property

    Public ReadOnly Property WithdrawnItems As List(Of String)
        Get
            Dim temp As New List(Of String)

            For Each pair As KeyValuePair(Of String, Boolean) In dictDepositWithdraw
                If pair.Value = False Then
                    temp.Add(pair.Key)
                End If
            Next

            Return temp
        End Get
    End Property
End Class

Public Class DBTableLayoutPanel
    Inherits TableLayoutPanel

    Public Sub New()
        Me.DoubleBuffered = True
    End Sub
End Class
