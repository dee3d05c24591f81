' Pairs two skillchain elements into an ordered combination that can be sorted, compared and
' hashed. CompareTo orders pairs by the first element and breaks ties with the second, Equals
' reports equality exactly when CompareTo returns zero, and GetHashCode mixes both element hashes
' so the pair's order matters.
Option Strict On
Option Explicit On
Public Class SkillchainElementCombo
    Implements IComparable

    Dim _FirstSkillchain As SkillchainElement
    Dim _SecondSkillchain As SkillchainElement


    ''' <summary>
    ''' A Nothing argument leaves the matching field unset.
    ''' </summary>
    Public Sub New(ByRef inputSkillchainOne As SkillchainElement, ByRef inputSkillchainTwo As SkillchainElement)

        If inputSkillchainOne IsNot Nothing Then
            _FirstSkillchain = inputSkillchainOne
        End If

        If inputSkillchainTwo IsNot Nothing Then
            _SecondSkillchain = inputSkillchainTwo
        End If

    End Sub

    Public ReadOnly Property FirstSkillchain As SkillchainElement
        Get
            Return _FirstSkillchain
        End Get
    End Property

    Public ReadOnly Property SecondSkillchain As SkillchainElement
        Get
            Return _SecondSkillchain
        End Get
    End Property

    ''' <summary>
    ''' Delegates to CompareTo so equality and sort order always agree.
    ''' </summary>
    Public Overloads Overrides Function Equals(ByVal obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        End If

        Dim Item As SkillchainElementCombo = TryCast(obj, SkillchainElementCombo)
        If Item Is Nothing Then
            Return False
        End If

        Return (Me.CompareTo(Item) = 0)

    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Any combo sorts after Nothing.
        If obj Is Nothing Then
            Return 1
        End If

        Dim OtherItem As SkillchainElementCombo = TryCast(obj, SkillchainElementCombo)

        If OtherItem IsNot Nothing Then

            ' Zero, and so equality, requires both element comparisons to be zero.
            Dim FirstResult As Integer = _FirstSkillchain.CompareTo(OtherItem.FirstSkillchain)
            If FirstResult <> 0 Then
                Return FirstResult
            End If
            Return _SecondSkillchain.CompareTo(OtherItem.SecondSkillchain)

        Else
            ' Only combos can be compared, so any other type is rejected here.
            Throw New ArgumentException("Object is not a SkillchainCombo")
        End If
    End Function

    Public Overrides Function GetHashCode() As Integer

        ' For element hashes 1 and 2 this gives 322*456+2 = 146834, while the swapped pair gives
        ' 323*456+1 = 147289.
        Return (_FirstSkillchain.GetHashCode + 321) * 456 + _
                _SecondSkillchain.GetHashCode

    End Function

End Class
