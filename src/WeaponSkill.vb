''' <summary>
''' Holds a weapon skill's name and its skillchain elements, plus a category flag read from a tag
''' inside the name. The constructor sets all state once, and the read-only properties only expose
''' it. ToString returns the full name, so any tag stays in the displayed text.
''' </summary>
Public Class WeaponSkill
    Private WSName As String
    Private WSElement As New List(Of SkillchainElement)
    Private _WSRelic As Boolean = False
    Private _WSMythic As Boolean = False
    Private _WSEmpyrean As Boolean = False
    Private _WSMerit As Boolean = False
    Private _WSQuest As Boolean = False
    Private _WSCampaign As Boolean = False
    Private _WSTrust As Boolean = False

    ''' <summary>
    ''' Tags are tested in the order listed and the first match wins, so at most one flag is set.
    ''' For example, "Slash (R) (Q)" marks only Relic. Case is ignored, and an untagged name leaves
    ''' every flag False.
    ''' </summary>
    Sub New(ByRef inputName As String, ParamArray args() As SkillchainElement)
        'Relic:    (R)
        'Mythic:   (M)
        'Empyrean: (E)
        'Merit:    (MM)
        'Quest:    (Q)
        'Campaign: (C)
        'Trust:    (T)
        If inputName.ContainsIgnoreCase("(R)") Then
            _WSRelic = True
        ElseIf inputName.ContainsIgnoreCase("(M)") Then
            _WSMythic = True
        ElseIf inputName.ContainsIgnoreCase("(E)") Then
            _WSEmpyrean = True
        ElseIf inputName.ContainsIgnoreCase("(MM)") Then
            _WSMerit = True
        ElseIf inputName.ContainsIgnoreCase("(Q)") Then
            _WSQuest = True
        ElseIf inputName.ContainsIgnoreCase("(C)") Then
            _WSCampaign = True
        ElseIf inputName.ContainsIgnoreCase("(T)") Then
            _WSTrust = True
        End If

        WSName = inputName
        For Each var In args
            ' Nothing arguments are dropped, so the list may be shorter than args; the rest keep
            ' their order.
            If var Is Nothing Then Continue For
            WSElement.Add(var)
        Next
    End Sub

    ReadOnly Property GetName As String
        Get
            Return WSName
        End Get
    End Property

    ReadOnly Property TotalElements As Integer
        Get
            ' Gives the index of the last element rather than the count: two elements give 1, and
            ' none gives -1.
            Return WSElement.Count - 1
        End Get
    End Property

    ReadOnly Property ReturnElements As List(Of SkillchainElement)
        Get
            ' Returns the internal list itself, so a caller that adds or removes items changes
            ' this skill's elements.
            Return WSElement
        End Get
    End Property

    ReadOnly Property IsRelic As Boolean
        Get
            Return _WSRelic
        End Get
    End Property

    ReadOnly Property IsMythic As Boolean
        Get
            Return _WSMythic
        End Get
    End Property

    ReadOnly Property IsEmpyrean As Boolean
        Get
            Return _WSEmpyrean
        End Get
    End Property

    ReadOnly Property IsMerit As Boolean
        Get
            Return _WSMerit
        End Get
    End Property

    ReadOnly Property IsQuest As Boolean
        Get
            Return _WSQuest
        End Get
    End Property

    ReadOnly Property IsCampaign As Boolean
        Get
            Return _WSCampaign
        End Get
    End Property
    ReadOnly Property IsTrust As Boolean
        Get
            Return _WSTrust
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return WSName
    End Function
End Class
