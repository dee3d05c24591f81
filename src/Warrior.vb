''' <summary>
''' Job holds a level and an optional sub-job of the same base type, and Warrior adds shared name
''' and abbreviation values that can be read without an instance.
''' </summary>
Public MustInherit Class Job
    Private Const MIN_LEVEL As Integer = 1
    Private Const MAX_LEVEL As Integer = 99
    Private _JobLevel As Integer
    Private _SubJob As Job
    Public Sub New()
        _JobLevel = 1
    End Sub
    Public Sub New(ByVal inputJobLevel As Integer)
        ' Input outside 1 to 99, such as 0 or 100, is ignored and leaves _JobLevel at the Integer
        ' default of 0, not 1.
        If inputJobLevel >= MIN_LEVEL AndAlso inputJobLevel <= MAX_LEVEL Then
            _JobLevel = inputJobLevel
        End If
    End Sub
    Public Property JobLevel As Integer
        Get
            Return _JobLevel
        End Get
        Set(ByVal value As Integer)
            _JobLevel = value
        End Set
    End Property
    Public Property SubJob As Job
        Get
            Return _SubJob
        End Get
        Set(ByVal value As Job)
            _SubJob = value
        End Set
    End Property
End Class
Public Class Warrior
    Inherits Job

    Private Const JOB_NAME As String = "Warrior"
    Private Const JOB_ABB As String = "WAR"
    Private Shared _MeritsGroup1 As List(Of String)

    ''' <summary>
    ''' This implicitly runs Job's parameterless constructor, so a new Warrior starts at level 1.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Shared ReadOnly Property JobName As String
        Get
            Return JOB_NAME
        End Get
    End Property
    ''' <summary>
    ''' This is shared, like JobName, and returns the abbreviation constant.
    ''' </summary>
    Public Shared ReadOnly Property Job3 As String
        Get
            Return JOB_ABB
        End Get
    End Property
End Class
