''' <summary>
''' One skillchain property. The value is the index of SkillchainCalculator's creation table
''' (0 to 13) and of the result sections (0 to 17); the aeonic copies of Light and Darkness keep
''' the value of their element, so they compare equal to it.
''' </summary>
Public Class SkillchainElement
    Implements IComparable

    ''' <summary>
    ''' SCLevel reads these values as ranges: 0 to 7 give level 1, 8 to 11 level 2, 12 to 15 level
    ''' 3, and 16 and 17 level 4. A new constant has to fit inside those blocks, and ElementNames
    ''' and ElementWeakness need an entry at the same index.
    ''' </summary>
    Public Const Liquefaction As Integer = 0
    Public Const Detonation As Integer = 1
    Public Const Impaction As Integer = 2
    Public Const Scission As Integer = 3
    Public Const Induration As Integer = 4
    Public Const Reverberation As Integer = 5
    Public Const Transfixion As Integer = 6
    Public Const Compression As Integer = 7
    Public Const Fusion As Integer = 8
    Public Const Distortion As Integer = 9
    Public Const Fragmentation As Integer = 10
    Public Const Gravitation As Integer = 11
    Public Const Darkness As Integer = 12
    Public Const Light As Integer = 13
    Public Const DoubleDarkness As Integer = 14
    Public Const DoubleLight As Integer = 15
    Public Const Umbra As Integer = 16
    Public Const Radiance As Integer = 17

    ' Names and weakness codes (Dark 0, Earth 1, Water 2, Ice 3, Lightning 4, Wind 5, Light 6,
    ' Fire 7, as SkillchainCalculator.DetermineWeakness numbers them) by value, from the result
    ' section headers.
    Private Shared ReadOnly ElementNames() As String = {"Liquefaction", "Detonation", "Impaction", "Scission", "Induration", "Reverberation", "Transfixion", "Compression", "Fusion", "Distortion", "Fragmentation", "Gravitation", "Darkness", "Light", "Double Darkness", "Double Light", "Umbra", "Radiance"}
    ''' <summary>
    ''' Indexed by value, like ElementNames, and both hold 18 entries for values 0 to 17. Level-1
    ''' entries have one code, level-2 entries two, and entries 12 to 17 four. Each Double and
    ''' level-4 entry repeats the list of Darkness (12) or Light (13). Example: Fusion (8) gives {7,
    ''' 6}.
    ''' </summary>
    Private Shared ReadOnly ElementWeakness()() As Integer = {
        New Integer() {7}, New Integer() {5}, New Integer() {4}, New Integer() {1},
        New Integer() {3}, New Integer() {2}, New Integer() {6}, New Integer() {0},
        New Integer() {7, 6}, New Integer() {3, 2}, New Integer() {5, 4}, New Integer() {1, 0},
        New Integer() {1, 3, 2, 0}, New Integer() {7, 5, 4, 6},
        New Integer() {1, 3, 2, 0}, New Integer() {7, 5, 4, 6},
        New Integer() {1, 3, 2, 0}, New Integer() {7, 5, 4, 6}}

    ''' <summary>
    ''' -1 for an element made with no value, which SkillchainCalculator fills on success.
    ''' </summary>
    Private _Value As Integer = -1
    ''' <summary>
    ''' Read only by IsAeonic. CompareTo, Equals and GetHashCode use _Value alone.
    ''' </summary>
    Private _Aeonic As Boolean = False

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The value is not range-checked. A value above 17 is stored as given; SCLevel then returns 0,
    ''' and ReturnName and SCWeakness throw IndexOutOfRangeException when read.
    ''' </summary>
    Public Sub New(ByVal inputValue As Integer, Optional ByVal inputAeonic As Boolean = False)
        _Value = inputValue
        _Aeonic = inputAeonic
    End Sub

    Public ReadOnly Property ReturnValue As Integer
        Get
            Return _Value
        End Get
    End Property

    Public ReadOnly Property IsAeonic As Boolean
        Get
            Return _Aeonic
        End Get
    End Property

    ''' <summary>
    ''' Example: value 10 falls in Fusion To Gravitation (8 to 11) and gives 2. The unset value -1
    ''' matches no range and gives 0.
    ''' </summary>
    Public ReadOnly Property SCLevel As Integer
        Get
            Select Case _Value
                Case Liquefaction To Compression
                    Return 1
                Case Fusion To Gravitation
                    Return 2
                Case Darkness To DoubleLight
                    Return 3
                Case Umbra, Radiance
                    Return 4
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    Public ReadOnly Property SCName As String
        Get
            Return ReturnName
        End Get
    End Property

    Public ReadOnly Property ReturnName As String
        Get
            If _Value < 0 Then Return ""
            Return ElementNames(_Value)
        End Get
    End Property

    Public ReadOnly Property SCWeakness As Integer()
        Get
            If _Value < 0 Then Return New Integer() {}
            ' This returns the shared inner array itself, so a caller that writes into it changes
            ' the weakness list of every element with this value.
            Return ElementWeakness(_Value)
        End Get
    End Property

    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        If obj Is Nothing Then
            Return 1
        End If

        Dim OtherItem As SkillchainElement = TryCast(obj, SkillchainElement)
        If OtherItem Is Nothing Then
            Throw New ArgumentException("Object is not a SkillchainElement")
        End If

        ' Orders by value only, so an unset element (-1) sorts before every set one.
        Return _Value.CompareTo(OtherItem.ReturnValue)
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim Item As SkillchainElement = TryCast(obj, SkillchainElement)
        ' TryCast gives Nothing both for Nothing and for any other type, so both cases return
        ' False. Two unset elements are equal to each other.
        Return Item IsNot Nothing AndAlso Item.ReturnValue = _Value
    End Function

    Public Overrides Function GetHashCode() As Integer
        ' The value itself is the hash, which gives equal elements equal hashes, as Equals
        ' requires.
        Return _Value
    End Function

End Class
