''' <summary>
''' Models a skillchain as a backward-linked list of nodes. A base node holds two weapon skills, and
''' each extension node points to an earlier chain and adds one skill. Every node stores the element
''' its step produced. The list properties and ToSB recurse through PreviousSkillchain to rebuild
''' the full sequence, oldest first. ToString then interleaves the weapons with the elements they
''' produced.
''' </summary>
Public Class Skillchain

    Private PreviousSkillchain As Skillchain
    Private FirstWeaponSkill As WeaponSkill

    Private SecondWeaponSkill As WeaponSkill

    Private SkillchainElement As SkillchainElement



    ''' <summary>
    ''' Base-chain constructor: PreviousSkillchain stays Nothing, which is what the recursive
    ''' properties use to detect the start of the chain.
    ''' </summary>
    Sub New(ByRef WeaponOne As WeaponSkill, ByRef WeaponTwo As WeaponSkill, ByRef WeaponElementOne As SkillchainElement, ByRef WeaponElementTwo As SkillchainElement, ByRef inputElement As SkillchainElement)


        Me.FirstWeaponSkill = WeaponOne
        Me.SecondWeaponSkill = WeaponTwo
        Me.SkillchainElement = inputElement

    End Sub

    ''' <summary>
    ''' Extension constructor: stores the new skill in FirstWeaponSkill and leaves SecondWeaponSkill
    ''' unset, so only the base node's second skill appears in the lists.
    ''' </summary>
    Sub New(ByRef InputSkillchain As Skillchain, ByRef NextWeapon As WeaponSkill, ByRef NextWeaponElement As SkillchainElement, ByRef inputElement As SkillchainElement)
        Me.PreviousSkillchain = InputSkillchain
        Me.FirstWeaponSkill = NextWeapon
        Me.SkillchainElement = inputElement
    End Sub

    Public ReadOnly Property WeaponList As List(Of WeaponSkill)
        Get
            Dim _returnList = New List(Of WeaponSkill)
            If Me.PreviousSkillchain IsNot Nothing Then

                _returnList.AddRange(PreviousSkillchain.WeaponList)
                _returnList.Add(Me.FirstWeaponSkill)
            Else

                _returnList.Add(Me.FirstWeaponSkill)
                _returnList.Add(Me.SecondWeaponSkill)
            End If


            Return _returnList
        End Get
    End Property

    Public ReadOnly Property ChainElementList As List(Of SkillchainElement)
        Get
            Dim _returnList = New List(Of SkillchainElement)

            If Me.PreviousSkillchain IsNot Nothing Then
                _returnList.AddRange(PreviousSkillchain.ChainElementList)
            End If

            _returnList.Add(Me.SkillchainElement)
            Return _returnList
        End Get

    End Property

    Public ReadOnly Property DiscoveredElement As SkillchainElement
        Get
            Return Me.SkillchainElement
        End Get
    End Property

    Public ReadOnly Property ChainSteps As Integer
        Get
            Dim _returnList = New List(Of WeaponSkill)

            ' Counts transitions, not weapons: a base chain gives 1 and each extension adds 1.
            Return Me.WeaponList.Count - 1
        End Get
    End Property

    Public ReadOnly Property ChainStepsNew As Integer
        Get
            Dim _returnInt = 0
            If Me.PreviousSkillchain IsNot Nothing Then
                _returnInt += Me.PreviousSkillchain.ChainStepsNew
                _returnInt += 1



            Else
                ' Counts weapons rather than transitions, so it is always one more than ChainSteps
                ' for the same chain.
                _returnInt += 2
            End If

            Return _returnInt

        End Get
    End Property

    Public Overrides Function ToString() As String
        Dim _Count = 0
        Dim _ChainArray = Me.ChainElementList.ToArray

        Dim _ReturnSB = New System.Text.StringBuilder


        _ReturnSB.Append(Space(4))

        For Each Weapon In Me.WeaponList
            _ReturnSB.Append(Weapon.GetName).Append(" > ")
            _Count += 1


            ' For weapons A, B, C and elements E1, E2, this gives "A > B > [E1] > C". The bracket
            ' goes after the second weapon onward, and the last element is never shown.
            If _Count >= 2 And _Count - 2 <> _ChainArray.Length - 1 Then
                _ReturnSB.Append("[").Append(_ChainArray(_Count - 2).ReturnName).Append("] > ")
            End If


        Next

        With _ReturnSB
            ' Drops the trailing " > " left by the loop; the list always has at least two weapons.
            .Length -= 3
        End With

        Return _ReturnSB.ToString

    End Function

    Public Function ToSB() As System.Text.StringBuilder
        Dim SB = New System.Text.StringBuilder

        If Me.PreviousSkillchain IsNot Nothing Then
            ' The nested result has already lost its trailing separator, so it is re-added before
            ' this node's skill.
            SB.Append(Me.PreviousSkillchain.ToSB).Append(" > ")
            SB.Append(FirstWeaponSkill.GetName).Append(" > ")
        Else

            SB.Append(Space(4)).Append(FirstWeaponSkill.GetName).Append(" > ")
            SB.Append(SecondWeaponSkill.GetName).Append(" > ")
        End If

        With SB
            .Length -= 3
        End With

        Return SB
    End Function
End Class
