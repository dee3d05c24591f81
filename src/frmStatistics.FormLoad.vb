' Sets the statistics form's startup defaults and looks up phantom roll bonuses from fixed
' twelve-entry tables. On load, the job, food, delay and merit combo boxes start at their first
' entry, melee accuracy and neutral weather and day are checked, and CalculateCure runs last. On
' activation, the form reports itself to frmFFXI under the name "Statistics".
' ReturnPhantomRollEffect is a standalone lookup.
Imports System.Xml.XPath
Imports System.Math

Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    Private Sub frmStatistics_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        My.Forms.frmFFXI.MarkDisplayedForm("Statistics")
    End Sub

    ''' <summary>
    ''' Defaults are assigned before CalculateCure is called, so that call runs after every control
    ''' below has its starting value.
    ''' </summary>
    Private Sub frmStatistics_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Accuracy
        cmbAccuracyMainJob.SelectedIndex = 0
        cmbAccuracySubJob.SelectedIndex = 0

        radAccuracyAccuracyTypeMelee.Checked = True

        cmbStatisticsAccuracyFood.SelectedIndex = 0

        cmbDelayMainJob.SelectedIndex = 0
        cmbDelaySubJob.SelectedIndex = 0

        cmbEnhancingPhalanxIIMerits.SelectedIndex = 0

        chkEnhancingEnSpellWeatherNeutral.Checked = True
        chkEnhancingEnSpellDayNeutral.Checked = True

        clbBlueMagicSpells.Sorted = True

        CalculateCure()
    End Sub

    ''' <summary>
    ''' Picks a pair of tables by rollType (0, 1 or 2), takes the with-class table of that pair when
    ''' classPresent is True, and reads the entry at rollIndex. For example, rollType 1, rollIndex
    ''' 15 and classPresent False reads PhantomRollDEFEffect(11), giving -5.
    ''' </summary>
    Private Function ReturnPhantomRollEffect(rollType As Integer, rollIndex As Integer, classPresent As Boolean) As Integer
        Dim PhantomRollACCEffect As Integer()
        PhantomRollACCEffect = New Integer() {10, 13, 15, 40, 18, 20, 25, 5, 27, 30, 50, -5}

        Dim PhantomRollACCAffectWithClass As Integer()
        PhantomRollACCAffectWithClass = New Integer() {25, 28, 30, 55, 33, 35, 40, 20, 42, 45, 65, -5}

        Dim PhantomRollDEFEffect As Integer()
        PhantomRollDEFEffect = New Integer() {8, 32, 10, 12, 14, 4, 16, 20, 22, 24, 40, -5}

        Dim PhantomRollDEFAffectWithClass As Integer()
        PhantomRollDEFAffectWithClass = New Integer() {18, 42, 20, 22, 24, 14, 26, 30, 32, 34, 50, -5}

        Dim PhantomRollEVAEffect As Integer()
        PhantomRollEVAEffect = New Integer() {20, 34, 46, 115, 54, 65, 73, 84, 15, 104, 123, 0}

        Dim PhantomRollEVAAffectWithClass As Integer()
        PhantomRollEVAAffectWithClass = New Integer() {2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24}

        Dim rollIndexTemp As Object
        Dim rollEffect As Integer

        rollEffect = 0
        rollIndexTemp = 0

        ' Any index above 11 reads the last table entry, index 11.
        If rollIndex > 11 Then
            rollIndexTemp = 11
        Else
            ' Only the upper bound is clamped, so a negative rollIndex reaches the array access
            ' unchanged and raises an IndexOutOfRangeException.
            rollIndexTemp = rollIndex
        End If

        ' A rollType other than 0, 1 or 2 matches no case, so the function returns the 0 set
        ' earlier.
        Select Case rollType
            Case 0 'Accuracy / Attack
                If classPresent = True Then
                    rollEffect = PhantomRollACCAffectWithClass(CInt(rollIndexTemp))
                Else
                    rollEffect = PhantomRollACCEffect(CInt(rollIndexTemp))
                End If
            Case 1 'Defense
                If classPresent = True Then
                    rollEffect = PhantomRollDEFAffectWithClass(CInt(rollIndexTemp))
                Else
                    rollEffect = PhantomRollDEFEffect(CInt(rollIndexTemp))
                End If
            Case 2 'Evasion / Magic Evasion
                If classPresent = True Then
                    rollEffect = PhantomRollEVAAffectWithClass(CInt(rollIndexTemp))
                Else
                    rollEffect = PhantomRollEVAEffect(CInt(rollIndexTemp))
                End If
        End Select

        Return rollEffect
    End Function

End Class
