''' <summary>
''' Stores a main-hand delay and an optional off-hand delay passed to the constructor, alongside
''' job, level and weapon-style fields whose flags start False.
''' </summary>
Public Class DelayCalculator
Private Enum FFXIJobs
WAR
MNK
WHM
BLM
RDM
THF
PLD
DRK
BST
BRD
RNG
SAM
NIN
DRG
SMN
BLU
COR
PUP
DNC
SCH
GEO
RUN
End Enum
    Dim _MainJob As Integer
    Dim _SupportJob As Integer
    Dim _PlayerLevel As Integer
    Dim _MainHandDelay As Integer
    Dim _OffhandDelay As Integer
    Dim _DualWield As Boolean = False
    Dim _HandToHand As Boolean = False
    Dim _Ranged As Boolean = False
''' <summary>
''' An omitted off-hand delay is Nothing, which becomes 0 for an Integer.
''' </summary>
Public Sub New(ByVal inputMainHandDelay As Integer, Optional ByVal inputOffhandDelay As Integer = Nothing)
_MainHandDelay = inputMainHandDelay
_OffhandDelay = inputOffhandDelay
End Sub

End Class
