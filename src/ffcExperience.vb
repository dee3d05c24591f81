Option Explicit On

''' <summary>
''' Holds the experience table and the per-job merit upgrade lists. Each upgrade row is (name,
''' points spent, current cap), all kept as strings.
''' </summary>
Module ffcExperience

#Region "Declarations"
    ''' <summary>
    ''' ReturnExp clamps the target level to this value. The last entry it reads is LevelLimit - 1,
    ''' so LevelTNL's upper bound must stay at least LevelLimit - 1.
    ''' </summary>
    Friend Const LevelLimit As Integer = 99

    ''' <summary>
    ''' Each value is the highest row index of that job's group 1 list, not the row count. 4 gives
    ''' rows 0 to 4 (five upgrades), and 3 gives four. The Build routine must fill exactly that many
    ''' rows, and NewDetermineJobMaximum must pick the Set helper that reads that many.
    ''' </summary>
    Friend Const WARGroup1 As Integer = 4
    ''' <summary>
    ''' Each constant does two jobs. It is the declared row upper bound of the Merits array with the
    ''' same prefix, and it is the last row index that the matching Build routine writes. Changing
    ''' one without the other breaks the pairing.
    ''' </summary>
    Friend Const MNKGroup1 As Integer = 4
    Friend Const WHMGroup1 As Integer = 4
    ''' <summary>
    ''' BLMGroup1 = 6 gives seven rows. Three places must move together: the array bound declared
    ''' from this value, the row indexes BuildBLMMerits fills, and the fixed indexes
    ''' SetGroup1Maximum7 reads. Changing only the constant leaves the other two out of step.
    ''' </summary>
    Friend Const BLMGroup1 As Integer = 6
    Friend Const RDMGroup1 As Integer = 6
    Friend Const THFGroup1 As Integer = 4
    Friend Const PLDGroup1 As Integer = 4
    Friend Const DRKGroup1 As Integer = 4
    Friend Const BSTGroup1 As Integer = 4
    Friend Const BRDGroup1 As Integer = 4
    Friend Const RNGGroup1 As Integer = 4
    Friend Const SAMGroup1 As Integer = 4
    ''' <summary>
    ''' NIN group 1 has the same seven-row size as BLM and RDM. All three lists go through
    ''' SetGroup1Maximum7.
    ''' </summary>
    Friend Const NINGroup1 As Integer = 6
    Friend Const DRGGroup1 As Integer = 4
    Friend Const SMNGroup1 As Integer = 4
    Friend Const BLUGroup1 As Integer = 4
    Friend Const CORGroup1 As Integer = 4
    Friend Const PUPGroup1 As Integer = 4
    ''' <summary>
    ''' DNCGroup1 and SCHGroup1 are the only group 1 constants below 4. That is why these two jobs
    ''' are the only ones sent to SetGroup1Maximum4.
    ''' </summary>
    Friend Const DNCGroup1 As Integer = 3
    ''' <summary>
    ''' If either DNC or SCH were raised to 4, NewDetermineJobMaximum would also have to switch that
    ''' job's group 1 call to SetGroup1Maximum5. Its Build routine would also need a fifth row.
    ''' </summary>
    Friend Const SCHGroup1 As Integer = 3

    ''' <summary>
    ''' Same rule as the group 1 constants: highest row index, not count. 3 gives four upgrades, 5
    ''' gives six, and 7 gives eight.
    ''' </summary>
    Friend Const WARGroup2 As Integer = 3
    Friend Const MNKGroup2 As Integer = 3
    Friend Const WHMGroup2 As Integer = 3
    ''' <summary>
    ''' BLM and RDM both have six group 2 rows. The same six-row helper reads both lists.
    ''' </summary>
    Friend Const BLMGroup2 As Integer = 5
    Friend Const RDMGroup2 As Integer = 5
    Friend Const THFGroup2 As Integer = 3
    Friend Const PLDGroup2 As Integer = 3
    Friend Const DRKGroup2 As Integer = 3
    Friend Const BSTGroup2 As Integer = 3
    Friend Const BRDGroup2 As Integer = 3
    Friend Const RNGGroup2 As Integer = 3
    Friend Const SAMGroup2 As Integer = 3
    ''' <summary>
    ''' NINGroup2 = 7 is the largest constant in the module and gives eight rows. SetGroup2Maximum8
    ''' is the only helper that reads that many.
    ''' </summary>
    Friend Const NINGroup2 As Integer = 7
    Friend Const DRGGroup2 As Integer = 3
    ''' <summary>
    ''' SMN's group 2 list has six rows against five in its group 1 list. Its two lists therefore go
    ''' through helpers of different sizes.
    ''' </summary>
    Friend Const SMNGroup2 As Integer = 5
    Friend Const BLUGroup2 As Integer = 3
    Friend Const CORGroup2 As Integer = 3
    Friend Const PUPGroup2 As Integer = 3
    Friend Const DNCGroup2 As Integer = 3
    ''' <summary>
    ''' SCH has the widest gap between its two lists: four rows in group 1 and six in group 2.
    ''' </summary>
    Friend Const SCHGroup2 As Integer = 5

    ''' <summary>
    ''' Entry n is the experience added when going from level n to n + 1, as ReturnExp sums it. The
    ''' array stays all zero until BuildTNLTable runs.
    ''' </summary>
    Friend LevelTNL(99) As Integer

    Friend MeritsCurrentCategory As Integer = 0
    Friend MeritsCurrentJob As Integer = 0
    Friend MeritsSwitching As Boolean = False

    ''' <summary>
    ''' Column 0 is the upgrade name, column 1 the points spent, and column 2 the highest value the
    ''' upgrade may be raised to. These are String arrays, so anything stored through the Object(,)
    ''' parameters of the helpers below must also be a String, or the store fails at run time.
    ''' </summary>
    Friend WARGroup1Merits(WARGroup1, 2) As String
    ''' <summary>
    ''' The declared bounds are inclusive. (WARGroup2, 2) gives rows 0 to 3 and columns 0 to 2, a
    ''' four-by-three grid.
    ''' </summary>
    Friend WARGroup2Merits(WARGroup2, 2) As String
    Friend MNKGroup1Merits(MNKGroup1, 2) As String
    Friend MNKGroup2Merits(MNKGroup2, 2) As String
    Friend WHMGroup1Merits(WHMGroup1, 2) As String
    Friend WHMGroup2Merits(WHMGroup2, 2) As String
    ''' <summary>
    ''' No routine here resizes these arrays with ReDim. A list's size changes only through its
    ''' constant at compile time.
    ''' </summary>
    Friend BLMGroup1Merits(BLMGroup1, 2) As String
    Friend BLMGroup2Merits(BLMGroup2, 2) As String
    Friend RDMGroup1Merits(RDMGroup1, 2) As String
    Friend RDMGroup2Merits(RDMGroup2, 2) As String
    Friend THFGroup1Merits(THFGroup1, 2) As String
    Friend THFGroup2Merits(THFGroup2, 2) As String
    Friend PLDGroup1Merits(PLDGroup1, 2) As String
    Friend PLDGroup2Merits(PLDGroup2, 2) As String
    Friend DRKGroup1Merits(DRKGroup1, 2) As String
    Friend DRKGroup2Merits(DRKGroup2, 2) As String
    Friend BSTGroup1Merits(BSTGroup1, 2) As String
    Friend BSTGroup2Merits(BSTGroup2, 2) As String
    Friend BRDGroup1Merits(BRDGroup1, 2) As String
    Friend BRDGroup2Merits(BRDGroup2, 2) As String
    Friend RNGGroup1Merits(RNGGroup1, 2) As String
    Friend RNGGroup2Merits(RNGGroup2, 2) As String
    Friend SAMGroup1Merits(SAMGroup1, 2) As String
    Friend SAMGroup2Merits(SAMGroup2, 2) As String
    Friend NINGroup1Merits(NINGroup1, 2) As String
    Friend NINGroup2Merits(NINGroup2, 2) As String
    Friend DRGGroup1Merits(DRGGroup1, 2) As String
    Friend DRGGroup2Merits(DRGGroup2, 2) As String
    Friend SMNGroup1Merits(SMNGroup1, 2) As String
    Friend SMNGroup2Merits(SMNGroup2, 2) As String
    Friend BLUGroup1Merits(BLUGroup1, 2) As String
    Friend BLUGroup2Merits(BLUGroup2, 2) As String
    Friend CORGroup1Merits(CORGroup1, 2) As String
    Friend CORGroup2Merits(CORGroup2, 2) As String
    Friend PUPGroup1Merits(PUPGroup1, 2) As String
    Friend PUPGroup2Merits(PUPGroup2, 2) As String
    Friend DNCGroup1Merits(DNCGroup1, 2) As String
    Friend DNCGroup2Merits(DNCGroup2, 2) As String
    Friend SCHGroup1Merits(SCHGroup1, 2) As String
    ''' <summary>
    ''' There are forty arrays, two for each of the twenty jobs. Until BuildMerits runs, every cell
    ''' holds Nothing rather than a name or a number.
    ''' </summary>
    Friend SCHGroup2Merits(SCHGroup2, 2) As String
#End Region

    ''' <summary>
    ''' Must run before ReturnExp is called; otherwise every sum comes out 0.
    ''' </summary>
    Public Sub BuildTNLTable()
        ' Entry 0 is zero, so a start level of 0 or 1 gives the same total.
        LevelTNL(0) = 0
        ' Entries 1 to 7 rise by 250 each, from 500 to 2000. Summing from the start, ReturnExp(10)
        ' adds entries 0 to 9 and gives 13350.
        LevelTNL(1) = 500
        LevelTNL(2) = 750
        LevelTNL(3) = 1000
        LevelTNL(4) = 1250
        LevelTNL(5) = 1500
        LevelTNL(6) = 1750
        LevelTNL(7) = 2000
        ' Entries 8 to 22 rise by 200 each, reaching 5000 at entry 22.
        LevelTNL(8) = 2200
        LevelTNL(9) = 2400
        LevelTNL(10) = 2600
        LevelTNL(11) = 2800
        LevelTNL(12) = 3000
        LevelTNL(13) = 3200
        LevelTNL(14) = 3400
        LevelTNL(15) = 3600
        LevelTNL(16) = 3800
        LevelTNL(17) = 4000
        LevelTNL(18) = 4200
        LevelTNL(19) = 4400
        LevelTNL(20) = 4600
        LevelTNL(21) = 4800
        LevelTNL(22) = 5000
        ' Entries 23 to 50 rise by 100 each, reaching 7800 at entry 50.
        LevelTNL(23) = 5100
        LevelTNL(24) = 5200
        LevelTNL(25) = 5300
        LevelTNL(26) = 5400
        LevelTNL(27) = 5500
        LevelTNL(28) = 5600
        LevelTNL(29) = 5700
        LevelTNL(30) = 5800
        LevelTNL(31) = 5900
        LevelTNL(32) = 6000
        LevelTNL(33) = 6100
        LevelTNL(34) = 6200
        LevelTNL(35) = 6300
        LevelTNL(36) = 6400
        LevelTNL(37) = 6500
        LevelTNL(38) = 6600
        LevelTNL(39) = 6700
        LevelTNL(40) = 6800
        LevelTNL(41) = 6900
        LevelTNL(42) = 7000
        LevelTNL(43) = 7100
        LevelTNL(44) = 7200
        LevelTNL(45) = 7300
        LevelTNL(46) = 7400
        LevelTNL(47) = 7500
        LevelTNL(48) = 7600
        LevelTNL(49) = 7700
        LevelTNL(50) = 7800
        ' Entry 51 steps by 200 to 8000. From entry 52 the step jumps to 1200 per level, until
        ' entry 61 reaches 20000.
        LevelTNL(51) = 8000
        LevelTNL(52) = 9200
        LevelTNL(53) = 10400
        LevelTNL(54) = 11600
        LevelTNL(55) = 12800
        LevelTNL(56) = 14000
        LevelTNL(57) = 15200
        LevelTNL(58) = 16400
        LevelTNL(59) = 17600
        LevelTNL(60) = 18800
        LevelTNL(61) = 20000
        ' Entries 62 to 69 rise by 1500 each, reaching 32000.
        LevelTNL(62) = 21500
        LevelTNL(63) = 23000
        LevelTNL(64) = 24500
        LevelTNL(65) = 26000
        LevelTNL(66) = 27500
        LevelTNL(67) = 29000
        LevelTNL(68) = 30500
        LevelTNL(69) = 32000
        ' Entries 70 to 75 rise by 2000 each, reaching 44000.
        LevelTNL(70) = 34000
        LevelTNL(71) = 36000
        LevelTNL(72) = 38000
        LevelTNL(73) = 40000
        LevelTNL(74) = 42000
        LevelTNL(75) = 44000
        ' From entry 76 the step drops to 500 and stays there to the end of the table. Entry 99
        ' ends at 56000.
        LevelTNL(76) = 44500
        LevelTNL(77) = 45000
        LevelTNL(78) = 45500
        LevelTNL(79) = 46000
        LevelTNL(80) = 46500
        LevelTNL(81) = 47000
        LevelTNL(82) = 47500
        LevelTNL(83) = 48000
        LevelTNL(84) = 48500
        LevelTNL(85) = 49000
        LevelTNL(86) = 49500
        LevelTNL(87) = 50000
        LevelTNL(88) = 50500
        LevelTNL(89) = 51000
        LevelTNL(90) = 51500
        LevelTNL(91) = 52000
        LevelTNL(92) = 52500
        LevelTNL(93) = 53000
        LevelTNL(94) = 53500
        LevelTNL(95) = 54000
        LevelTNL(96) = 54500
        LevelTNL(97) = 55000
        LevelTNL(98) = 55500
        ' ReturnExp reads this entry only if LevelLimit is raised to 100. Any higher limit would
        ' make the loop index past the end of the 100-entry array.
        LevelTNL(99) = 56000
    End Sub

    ''' <summary>
    ''' Returns the experience needed to go from playerLevelStart up to playerLevel, summing entries
    ''' playerLevelStart through playerLevel - 1. For example, ReturnExp(3, 1) = 500 + 750 = 1250,
    ''' and ReturnExp(52, 50) = 7800 + 8000 = 15800. If playerLevelStart is not below playerLevel,
    ''' the loop does not run and the result is 0. A negative playerLevelStart indexes outside the
    ''' table.
    ''' </summary>
    Public Function ReturnExp(ByVal playerLevel As Integer, Optional ByVal playerLevelStart As Integer = 0) As Integer
        ' The largest possible result is ReturnExp(99) = 1,995,350, the sum of entries 0 to 98.
        ' That is far below the Integer limit, so this table cannot overflow the accumulator.
        Dim returnVal As Integer = 0

        ' The clamp keeps the highest index read at 98. Entry 99 is filled but never summed here.
        If playerLevel > LevelLimit Then
            ' Any target above the limit behaves like 99. ReturnExp(120) and ReturnExp(99) both
            ' return 1,995,350.
            playerLevel = LevelLimit
        End If

        ' playerLevelStart is never clamped. ReturnExp(150, 120) lowers the target to 99, then
        ' loops from 120 to 98, which runs zero times and returns 0. ReturnExp(100, 98) becomes a
        ' loop of one pass that adds entry 98, 55500.
        For lvlExp = playerLevelStart To playerLevel - 1
            ' Each pass adds the cost of leaving level lvlExp. The total covers every level from
            ' the start up to, but not including, playerLevel.
            returnVal += LevelTNL(lvlExp)
        Next

        ' The ranges are contiguous, so for a <= b <= c <= 99, ReturnExp(b, a) + ReturnExp(c, b)
        ' equals ReturnExp(c, a). A caller can split a total at any level and get the same sum.
        Return returnVal
    End Function

    ''' <summary>
    ''' Returns the cumulative merit points needed to bring one upgrade from 0 to total. Only
    ''' catagoryType 6 and 7 are priced. Any other type, or a total outside 0 to 5, returns 0. The
    ''' cost of a single step is the difference between neighbours. For example, under type 6, going
    ''' from 3 to 4 costs 10 - 6 = 4.
    ''' </summary>
    Friend Function ReturnMerits(ByVal catagoryType As Integer, ByVal total As Integer) As Integer
        ' There is no Case Else anywhere below. An unknown type, or a total with no matching inner
        ' Case, leaves this initial 0 as the result.
        Dim returnVal As Integer = 0

        Select Case catagoryType
            ' Each point costs one more than the last: steps of 1, 2, 3, 4 and 5 give 0, 1, 3, 6,
            ' 10, 15.
            Case 6
                ' Example: raising a type 6 upgrade from 2 to 5 costs ReturnMerits(6, 5) -
                ' ReturnMerits(6, 2) = 15 - 3 = 12 points.
                Select Case total
                    Case 0
                        returnVal = 0
                    Case 1
                        returnVal = 1
                    Case 2
                        returnVal = 3
                    Case 3
                        returnVal = 6
                    Case 4
                        returnVal = 10
                    Case 5
                        returnVal = 15
                End Select
            ' Steps of 3, 4, 5, 5 and 5 give 0, 3, 7, 12, 17, 22.
            Case 7
                ' Type 7 costs more for the first points but levels off. Going from 2 to 5 costs
                ' 22 - 7 = 15, and each of the last three steps costs exactly 5.
                Select Case total
                    Case 0
                        returnVal = 0
                    Case 1
                        returnVal = 3
                    Case 2
                        returnVal = 7
                    Case 3
                        returnVal = 12
                    Case 4
                        returnVal = 17
                    Case 5
                        returnVal = 22
                End Select
        End Select

        Return returnVal
    End Function

#Region "Experience Merit Setup"

    ''' <summary>
    ''' catagoryType here is a job code from 1 to 20, in the same order as BuildMerits (1 = WAR, up
    ''' to 20 = SCH). Any other code changes nothing. Each branch passes the job's list to the Set
    ''' helper whose row count matches that list's size. A helper that reads more rows than the list
    ''' has runs past the end of the array. One that reads fewer leaves the extra rows' caps
    ''' unchanged.
    ''' </summary>
    Friend Sub NewDetermineJobMaximum(ByVal catagoryType As Integer, ByVal jobGroup As Integer)

        ' The same parameter name means a price type in ReturnMerits but a job code here. Passing
        ' 6 here selects THF's lists, not the type 6 price curve.
        Select Case catagoryType
            ' Every branch has one shape. It picks the job's group 1 or group 2 array and hands it
            ' to a Set helper, which rewrites column 2 of that array.
            Case 1

                ' Only jobGroup = 1 selects group 1. Every other value, including 0, selects group
                ' 2.
                If jobGroup = 1 Then
                    ' For WAR, spent points 4, 4, 2, 0, 0 total 10, so the caps become 4, 4, 2, 0,
                    ' 0. Once any later change moves the total off 10, calling this again puts all
                    ' five caps back at 5.
                    SetGroup1Maximum5(WARGroup1Merits)
                Else
                    ' WARGroup2 is 3, so its four rows go to the four-row helper.
                    SetGroup2Maximum4(WARGroup2Merits)
                End If
            Case 2

                If jobGroup = 1 Then
                    ' The helper writes into the array it is given. The new caps therefore end up
                    ' in MNKGroup1Merits itself, where every later reader of that module-level
                    ' list sees them.
                    SetGroup1Maximum5(MNKGroup1Merits)
                Else
                    SetGroup2Maximum4(MNKGroup2Merits)
                End If
            Case 3

                If jobGroup = 1 Then
                    SetGroup1Maximum5(WHMGroup1Merits)
                Else
                    SetGroup2Maximum4(WHMGroup2Merits)
                End If
            Case 4

                ' BLM lists hold seven and six rows (constants 6 and 5), so the 7- and 6-row
                ' helpers are used.
                If jobGroup = 1 Then
                    SetGroup1Maximum7(BLMGroup1Merits)
                Else
                    SetGroup2Maximum6(BLMGroup2Merits)
                End If
            Case 5

                ' RDM has the same seven- and six-row layout as BLM.
                If jobGroup = 1 Then
                    SetGroup1Maximum7(RDMGroup1Merits)
                Else
                    SetGroup2Maximum6(RDMGroup2Merits)
                End If
            Case 6

                ' Job code 6 is THF, matching the sixth Build call in BuildMerits.
                If jobGroup = 1 Then
                    SetGroup1Maximum5(THFGroup1Merits)
                Else
                    SetGroup2Maximum4(THFGroup2Merits)
                End If
            Case 7

                If jobGroup = 1 Then
                    SetGroup1Maximum5(PLDGroup1Merits)
                Else
                    SetGroup2Maximum4(PLDGroup2Merits)
                End If
            Case 8

                If jobGroup = 1 Then
                    SetGroup1Maximum5(DRKGroup1Merits)
                Else
                    SetGroup2Maximum4(DRKGroup2Merits)
                End If
            Case 9

                If jobGroup = 1 Then
                    SetGroup1Maximum5(BSTGroup1Merits)
                Else
                    SetGroup2Maximum4(BSTGroup2Merits)
                End If
            ' BRD, job code 10, uses the common five-row and four-row layout.
            Case 10

                If jobGroup = 1 Then
                    SetGroup1Maximum5(BRDGroup1Merits)
                Else
                    SetGroup2Maximum4(BRDGroup2Merits)
                End If
            Case 11

                If jobGroup = 1 Then
                    SetGroup1Maximum5(RNGGroup1Merits)
                Else
                    SetGroup2Maximum4(RNGGroup2Merits)
                End If
            Case 12

                If jobGroup = 1 Then
                    SetGroup1Maximum5(SAMGroup1Merits)
                Else
                    SetGroup2Maximum4(SAMGroup2Merits)
                End If
            Case 13

                ' NIN lists hold seven and eight rows (constants 6 and 7).
                If jobGroup = 1 Then
                    SetGroup1Maximum7(NINGroup1Merits)
                Else
                    SetGroup2Maximum8(NINGroup2Merits)
                End If
            Case 14

                ' DRG, job code 14, keeps the common layout: five group 1 rows and four group 2
                ' rows.
                If jobGroup = 1 Then
                    SetGroup1Maximum5(DRGGroup1Merits)
                Else
                    SetGroup2Maximum4(DRGGroup2Merits)
                End If
            Case 15

                ' SMN group 2 holds six rows (constant 5), while group 1 keeps the usual five.
                If jobGroup = 1 Then
                    SetGroup1Maximum5(SMNGroup1Merits)
                Else
                    SetGroup2Maximum6(SMNGroup2Merits)
                End If
            Case 16

                If jobGroup = 1 Then
                    SetGroup1Maximum5(BLUGroup1Merits)
                Else
                    SetGroup2Maximum4(BLUGroup2Merits)
                End If
            Case 17

                If jobGroup = 1 Then
                    SetGroup1Maximum5(CORGroup1Merits)
                Else
                    SetGroup2Maximum4(CORGroup2Merits)
                End If
            Case 18

                If jobGroup = 1 Then
                    ' PUP, job code 18, is the last job with the common five-row and four-row
                    ' layout.
                    SetGroup1Maximum5(PUPGroup1Merits)
                Else
                    SetGroup2Maximum4(PUPGroup2Merits)
                End If
            Case 19

                ' DNC group 1 holds only four rows (constant 3), the same as its group 2.
                If jobGroup = 1 Then
                    SetGroup1Maximum4(DNCGroup1Merits)
                Else
                    SetGroup2Maximum4(DNCGroup2Merits)
                End If
            Case 20

                ' SCH lists hold four and six rows (constants 3 and 5).
                If jobGroup = 1 Then
                    SetGroup1Maximum4(SCHGroup1Merits)
                Else
                    SetGroup2Maximum6(SCHGroup2Merits)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Adds column 1 over every row, using the array's own upper bound, so it works for any list
    ''' size. The cells are converted to numbers at run time, not through Val. A cell that is not a
    ''' number raises an error here instead of counting as 0.
    ''' </summary>
    Friend Function SumMerits(ByRef jobData As Object(,)) As Integer
        ' Each addition below is late-bound on an Object cell. The numeric result is converted
        ' back to Integer when it is stored in total.
        Dim total As Integer = 0
        ' GetUpperBound(0) is the row bound. A four-row list runs i from 0 to 3, and an eight-row
        ' list from 0 to 7, with no per-job code.
        For i = 0 To jobData.GetUpperBound(0)
            total += jobData(i, 1)
        Next
        ' For spent cells "2", "5", "3", "0", "0" this returns 10. That is the total the Set
        ' helpers test, although each helper computes its own sum with Val instead of calling this
        ' function.
        Return total
    End Function

    ''' <summary>
    ''' Cap logic for a four-row list. When the group's spent points total exactly 10, each cap is
    ''' frozen at the current value so nothing can be raised further. Any other total, above or
    ''' below 10, restores every cap to 5. For example, spent 3, 5, 2, 0 gives a total of 10 and
    ''' caps 3, 5, 2, 0. Spent 3, 5, 1, 0 gives a total of 9 and caps of 5 on every row.
    ''' </summary>
    Private Sub SetGroup1Maximum4(ByRef jobMerits As Object(,))
        ' Val turns a non-numeric cell into 0 rather than failing, so such a row counts as nothing
        ' spent.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)))

        ' The comparison is an exact match on 10, so a total of 11 takes the reset branch.
        If totalMerits = 10 Then
            ' Copying column 1 into column 2 sets each cap to exactly what is spent. A row with
            ' "0" spent gets a cap of "0". The copied values are already Strings, so the String
            ' array behind the parameter accepts them.
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
        Else
            ' The reset writes the String "5", not the number 5. A non-String stored into the
            ' String array behind this Object(,) parameter would fail at run time.
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule as SetGroup1Maximum4, over rows 0 to 4. Used for lists whose constant is 4.
    ''' </summary>
    Private Sub SetGroup1Maximum5(ByRef jobMerits As Object(,))
        ' Val returns a Double and CInt rounds the summed total to the nearest Integer. For
        ' whole-number cells such as "3" the sum is exact.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)) + _
                          Val(jobMerits(4, 1)))

        ' With five rows, spent 5, 5, 0, 0, 0 total 10. The caps freeze at 5, 5, 0, 0, 0, so the
        ' last three rows are locked at zero.
        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
            jobMerits(4, 2) = jobMerits(4, 1)
        Else
            ' Below 10, for example spent 2, 2, 2, 2, 0 totalling 8, every row's cap is back at 5.
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
            jobMerits(4, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule over rows 0 to 6. Used for lists whose constant is 6.
    ''' </summary>
    Private Sub SetGroup1Maximum7(ByRef jobMerits As Object(,))
        ' Rows 0 to 6 are read by fixed index. Passing a five-row list here would read row 5 and
        ' throw an IndexOutOfRangeException.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)) + _
                          Val(jobMerits(4, 1)) + Val(jobMerits(5, 1)) + _
                          Val(jobMerits(6, 1)))

        ' For BLM, spent 1, 2, 2, 2, 1, 1, 1 total 10, so each of the seven caps becomes that
        ' row's own value.
        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
            jobMerits(4, 2) = jobMerits(4, 1)
            jobMerits(5, 2) = jobMerits(5, 1)
            jobMerits(6, 2) = jobMerits(6, 1)
        Else
            ' There are seven reset writes, one per row, matching the three lists whose group 1
            ' constant is 6: BLM, RDM and NIN.
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
            jobMerits(4, 2) = "5"
            jobMerits(5, 2) = "5"
            jobMerits(6, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule over rows 0 to 3. Used for group 2 lists whose constant is 3.
    ''' </summary>
    Private Sub SetGroup2Maximum4(ByRef jobMerits As Object(,))
        ' The body is identical to SetGroup1Maximum4. The group in the name only reflects which
        ' list NewDetermineJobMaximum passes, and both give the same caps for any four-row list.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)))

        ' Spent 0, 0, 5, 5 total 10, so rows 0 and 1 are capped at 0 and rows 2 and 3 at 5.
        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
        Else
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule over rows 0 to 5. Used for group 2 lists whose constant is 5.
    ''' </summary>
    Private Sub SetGroup2Maximum6(ByRef jobMerits As Object(,))
        ' NewDetermineJobMaximum uses this helper for four lists, the group 2 lists of BLM, RDM,
        ' SMN and SCH. All four have six rows.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)) + _
                          Val(jobMerits(4, 1)) + Val(jobMerits(5, 1)))

        ' Example for SCH group 2: spent 5, 0, 0, 0, 0, 5 total 10, so rows 1 to 4 are capped at
        ' 0.
        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
            jobMerits(4, 2) = jobMerits(4, 1)
            jobMerits(5, 2) = jobMerits(5, 1)
        Else
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
            jobMerits(4, 2) = "5"
            jobMerits(5, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule over rows 0 to 6, for a group 2 list whose constant would be 6.
    ''' </summary>
    Private Sub SetGroup2Maximum7(ByRef jobMerits As Object(,))
        ' The body matches SetGroup1Maximum7 term for term, over the same seven fixed indexes.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)) + _
                          Val(jobMerits(4, 1)) + Val(jobMerits(5, 1)) + _
                          Val(jobMerits(6, 1)))

        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
            jobMerits(4, 2) = jobMerits(4, 1)
            jobMerits(5, 2) = jobMerits(5, 1)
            jobMerits(6, 2) = jobMerits(6, 1)
        Else
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
            jobMerits(4, 2) = "5"
            jobMerits(5, 2) = "5"
            jobMerits(6, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Same rule over rows 0 to 7. Used for the eight-row NIN group 2 list.
    ''' </summary>
    Private Sub SetGroup2Maximum8(ByRef jobMerits As Object(,))
        ' This is the only helper with eight Val terms. A ninth NIN group 2 row would need another
        ' term here, another cap write in each branch, and a larger NINGroup2.
        Dim totalMerits As Integer = CInt(Val(jobMerits(0, 1)) + Val(jobMerits(1, 1)) + _
                          Val(jobMerits(2, 1)) + Val(jobMerits(3, 1)) + _
                          Val(jobMerits(4, 1)) + Val(jobMerits(5, 1)) + _
                          Val(jobMerits(6, 1)) + Val(jobMerits(7, 1)))

        ' Example: spent 2 in rows 0 to 4 and 0 in rows 5 to 7 total 10. Rows 5, 6 and 7 are
        ' capped at 0 while rows 0 to 4 keep caps of 2.
        If totalMerits = 10 Then
            jobMerits(0, 2) = jobMerits(0, 1)
            jobMerits(1, 2) = jobMerits(1, 1)
            jobMerits(2, 2) = jobMerits(2, 1)
            jobMerits(3, 2) = jobMerits(3, 1)
            jobMerits(4, 2) = jobMerits(4, 1)
            jobMerits(5, 2) = jobMerits(5, 1)
            jobMerits(6, 2) = jobMerits(6, 1)
            jobMerits(7, 2) = jobMerits(7, 1)
        Else
            jobMerits(0, 2) = "5"
            jobMerits(1, 2) = "5"
            jobMerits(2, 2) = "5"
            jobMerits(3, 2) = "5"
            jobMerits(4, 2) = "5"
            jobMerits(5, 2) = "5"
            jobMerits(6, 2) = "5"
            jobMerits(7, 2) = "5"
        End If
    End Sub

    ''' <summary>
    ''' Fills every list with names, 0 points spent and a cap of 5. This must run before
    ''' NewDetermineJobMaximum or SumMerits reads the lists. Running it again resets all spent
    ''' points to 0. The call order here matches the job codes 1 to 20 used by
    ''' NewDetermineJobMaximum.
    ''' </summary>
    Friend Sub BuildMerits()
        ' Each Build routine writes only its own job's two arrays. Reordering these calls would
        ' therefore not change any list, though the present order lines up with the job codes.
        BuildWARMerits()
        BuildMNKMerits()
        BuildWHMMerits()
        BuildBLMMerits()
        BuildRDMMerits()
        BuildTHFMerits()
        BuildPLDMerits()
        BuildDRKMerits()
        BuildBSTMerits()
        BuildBRDMerits()
        BuildRNGMerits()
        BuildSAMMerits()
        BuildNINMerits()
        BuildDRGMerits()
        BuildSMNMerits()
        BuildBLUMerits()
        BuildCORMerits()
        BuildPUPMerits()
        BuildDNCMerits()
        BuildSCHMerits()
    End Sub

    ''' <summary>
    ''' Every Build routine starts each row at 0 spent with a cap of 5, the same state the Set
    ''' helpers restore when a group's total is not 10. The row indexes filled must run from 0 to
    ''' the matching Group constant, no more and no fewer.
    ''' </summary>
    Private Sub BuildWARMerits()
        ' No routine in this module reads the names in column 0. The row index alone ties a name
        ' to its spent points and cap, so the Set helpers and SumMerits walk rows by position.
        WARGroup1Merits(0, 0) = "Berserk Recast"
        ' Spent points start as the String "0". Val and SumMerits both read it as 0, so a freshly
        ' built list totals 0 and the next Set call takes the reset branch.
        WARGroup1Merits(0, 1) = "0"
        WARGroup1Merits(0, 2) = "5"
        WARGroup1Merits(1, 0) = "Defender Recast"
        WARGroup1Merits(1, 1) = "0"
        WARGroup1Merits(1, 2) = "5"
        WARGroup1Merits(2, 0) = "Warcry Recast"
        WARGroup1Merits(2, 1) = "0"
        WARGroup1Merits(2, 2) = "5"
        WARGroup1Merits(3, 0) = "Aggressor Recast"
        WARGroup1Merits(3, 1) = "0"
        WARGroup1Merits(3, 2) = "5"
        WARGroup1Merits(4, 0) = "Double Attack Rate"
        WARGroup1Merits(4, 1) = "0"
        WARGroup1Merits(4, 2) = "5"

        ' Group 2 uses the same three-column layout but only rows 0 to 3, because WARGroup2 is 3.
        WARGroup2Merits(0, 0) = "Warrior's Charge"
        WARGroup2Merits(0, 1) = "0"
        WARGroup2Merits(0, 2) = "5"
        WARGroup2Merits(1, 0) = "Tomahawk"
        WARGroup2Merits(1, 1) = "0"
        WARGroup2Merits(1, 2) = "5"
        WARGroup2Merits(2, 0) = "Savagery"
        WARGroup2Merits(2, 1) = "0"
        WARGroup2Merits(2, 2) = "5"
        WARGroup2Merits(3, 0) = "Aggressive Aim"
        WARGroup2Merits(3, 1) = "0"
        WARGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' MNK is job code 2. It has five group 1 rows (MNKGroup1 = 4) and four group 2 rows (MNKGroup2
    ''' = 3), checked by SetGroup1Maximum5 and SetGroup2Maximum4.
    ''' </summary>
    Private Sub BuildMNKMerits()
        MNKGroup1Merits(0, 0) = "Focus Recast"
        MNKGroup1Merits(0, 1) = "0"
        MNKGroup1Merits(0, 2) = "5"
        MNKGroup1Merits(1, 0) = "Dodge Recast"
        MNKGroup1Merits(1, 1) = "0"
        MNKGroup1Merits(1, 2) = "5"
        MNKGroup1Merits(2, 0) = "Chakra Recast"
        MNKGroup1Merits(2, 1) = "0"
        MNKGroup1Merits(2, 2) = "5"
        MNKGroup1Merits(3, 0) = "Counter Rate"
        MNKGroup1Merits(3, 1) = "0"
        MNKGroup1Merits(3, 2) = "5"
        MNKGroup1Merits(4, 0) = "Kick Attack Rate"
        MNKGroup1Merits(4, 1) = "0"
        MNKGroup1Merits(4, 2) = "5"

        MNKGroup2Merits(0, 0) = "Mantra"
        MNKGroup2Merits(0, 1) = "0"
        MNKGroup2Merits(0, 2) = "5"
        MNKGroup2Merits(1, 0) = "Formless Strikes"
        MNKGroup2Merits(1, 1) = "0"
        MNKGroup2Merits(1, 2) = "5"
        MNKGroup2Merits(2, 0) = "Invigorate"
        MNKGroup2Merits(2, 1) = "0"
        MNKGroup2Merits(2, 2) = "5"
        MNKGroup2Merits(3, 0) = "Penance"
        MNKGroup2Merits(3, 1) = "0"
        MNKGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' WHM is job code 3 and has the same five-row and four-row shape as WAR and MNK.
    ''' </summary>
    Private Sub BuildWHMMerits()
        WHMGroup1Merits(0, 0) = "Divine Seal Recast"
        WHMGroup1Merits(0, 1) = "0"
        WHMGroup1Merits(0, 2) = "5"
        WHMGroup1Merits(1, 0) = "Cure Cast Time"
        WHMGroup1Merits(1, 1) = "0"
        WHMGroup1Merits(1, 2) = "5"
        WHMGroup1Merits(2, 0) = "Bar Spell Effect"
        WHMGroup1Merits(2, 1) = "0"
        WHMGroup1Merits(2, 2) = "5"
        WHMGroup1Merits(3, 0) = "Banish Effect"
        WHMGroup1Merits(3, 1) = "0"
        WHMGroup1Merits(3, 2) = "5"
        WHMGroup1Merits(4, 0) = "Regen Spell Effect"
        WHMGroup1Merits(4, 1) = "0"
        WHMGroup1Merits(4, 2) = "5"

        WHMGroup2Merits(0, 0) = "Martyr"
        WHMGroup2Merits(0, 1) = "0"
        WHMGroup2Merits(0, 2) = "5"
        WHMGroup2Merits(1, 0) = "Devotion"
        WHMGroup2Merits(1, 1) = "0"
        WHMGroup2Merits(1, 2) = "5"
        WHMGroup2Merits(2, 0) = "Protectra V"
        WHMGroup2Merits(2, 1) = "0"
        WHMGroup2Merits(2, 2) = "5"
        WHMGroup2Merits(3, 0) = "Shellra V"
        WHMGroup2Merits(3, 1) = "0"
        WHMGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' Fills seven group 1 rows and six group 2 rows, matching BLMGroup1 = 6 and BLMGroup2 = 5.
    ''' </summary>
    Private Sub BuildBLMMerits()
        BLMGroup1Merits(0, 0) = "Elemental Seal Recast"
        BLMGroup1Merits(0, 1) = "0"
        BLMGroup1Merits(0, 2) = "5"
        BLMGroup1Merits(1, 0) = "Fire Magic Potency"
        BLMGroup1Merits(1, 1) = "0"
        BLMGroup1Merits(1, 2) = "5"
        BLMGroup1Merits(2, 0) = "Ice Magic Potency"
        BLMGroup1Merits(2, 1) = "0"
        BLMGroup1Merits(2, 2) = "5"
        BLMGroup1Merits(3, 0) = "Wind Magic Potency"
        BLMGroup1Merits(3, 1) = "0"
        BLMGroup1Merits(3, 2) = "5"
        BLMGroup1Merits(4, 0) = "Earth Magic Potency"
        BLMGroup1Merits(4, 1) = "0"
        BLMGroup1Merits(4, 2) = "5"
        BLMGroup1Merits(5, 0) = "Lightning Magic Potency"
        BLMGroup1Merits(5, 1) = "0"
        BLMGroup1Merits(5, 2) = "5"
        BLMGroup1Merits(6, 0) = "Water Magic Potency"
        BLMGroup1Merits(6, 1) = "0"
        BLMGroup1Merits(6, 2) = "5"

        ' Six rows are written here. A row 6 write would fail with an index error, since
        ' BLMGroup2Merits ends at row 5.
        BLMGroup2Merits(0, 0) = "Flare II"
        BLMGroup2Merits(0, 1) = "0"
        BLMGroup2Merits(0, 2) = "5"
        BLMGroup2Merits(1, 0) = "Freeze II"
        BLMGroup2Merits(1, 1) = "0"
        BLMGroup2Merits(1, 2) = "5"
        BLMGroup2Merits(2, 0) = "Tornado II"
        BLMGroup2Merits(2, 1) = "0"
        BLMGroup2Merits(2, 2) = "5"
        BLMGroup2Merits(3, 0) = "Quake II"
        BLMGroup2Merits(3, 1) = "0"
        BLMGroup2Merits(3, 2) = "5"
        BLMGroup2Merits(4, 0) = "Burst II"
        BLMGroup2Merits(4, 1) = "0"
        BLMGroup2Merits(4, 2) = "5"
        BLMGroup2Merits(5, 0) = "Flood II"
        BLMGroup2Merits(5, 1) = "0"
        BLMGroup2Merits(5, 2) = "5"
    End Sub

    ''' <summary>
    ''' Fills seven group 1 rows and six group 2 rows, matching RDMGroup1 = 6 and RDMGroup2 = 5.
    ''' </summary>
    Private Sub BuildRDMMerits()
        RDMGroup1Merits(0, 0) = "Convert Recast"
        RDMGroup1Merits(0, 1) = "0"
        RDMGroup1Merits(0, 2) = "5"
        RDMGroup1Merits(1, 0) = "Fire Magic Accuracy"
        RDMGroup1Merits(1, 1) = "0"
        RDMGroup1Merits(1, 2) = "5"
        RDMGroup1Merits(2, 0) = "Ice Magic Accuracy"
        RDMGroup1Merits(2, 1) = "0"
        RDMGroup1Merits(2, 2) = "5"
        RDMGroup1Merits(3, 0) = "Wind Magic Accuracy"
        RDMGroup1Merits(3, 1) = "0"
        RDMGroup1Merits(3, 2) = "5"
        RDMGroup1Merits(4, 0) = "Earth Magic Accuracy"
        RDMGroup1Merits(4, 1) = "0"
        RDMGroup1Merits(4, 2) = "5"
        RDMGroup1Merits(5, 0) = "Lightning Magic Accuracy"
        RDMGroup1Merits(5, 1) = "0"
        RDMGroup1Merits(5, 2) = "5"
        RDMGroup1Merits(6, 0) = "Water Magic Accuracy"
        RDMGroup1Merits(6, 1) = "0"
        RDMGroup1Merits(6, 2) = "5"

        ' RDM group 2 stops at row 5, the last index SetGroup2Maximum6 reads.
        RDMGroup2Merits(0, 0) = "Dia III"
        RDMGroup2Merits(0, 1) = "0"
        RDMGroup2Merits(0, 2) = "5"
        RDMGroup2Merits(1, 0) = "Slow II"
        RDMGroup2Merits(1, 1) = "0"
        RDMGroup2Merits(1, 2) = "5"
        RDMGroup2Merits(2, 0) = "Paralyze II"
        RDMGroup2Merits(2, 1) = "0"
        RDMGroup2Merits(2, 2) = "5"
        RDMGroup2Merits(3, 0) = "Phalanx II"
        RDMGroup2Merits(3, 1) = "0"
        RDMGroup2Merits(3, 2) = "5"
        RDMGroup2Merits(4, 0) = "Bio III"
        RDMGroup2Merits(4, 1) = "0"
        RDMGroup2Merits(4, 2) = "5"
        RDMGroup2Merits(5, 0) = "Blind II"
        RDMGroup2Merits(5, 1) = "0"
        RDMGroup2Merits(5, 2) = "5"
    End Sub

    ''' <summary>
    ''' THF is job code 6. Rows 0 to 4 fill group 1 and rows 0 to 3 fill group 2, matching THFGroup1
    ''' = 4 and THFGroup2 = 3.
    ''' </summary>
    Private Sub BuildTHFMerits()
        THFGroup1Merits(0, 0) = "Flee Recast"
        THFGroup1Merits(0, 1) = "0"
        THFGroup1Merits(0, 2) = "5"
        THFGroup1Merits(1, 0) = "Hide Recast"
        THFGroup1Merits(1, 1) = "0"
        THFGroup1Merits(1, 2) = "5"
        THFGroup1Merits(2, 0) = "Sneak Attack Recast"
        THFGroup1Merits(2, 1) = "0"
        THFGroup1Merits(2, 2) = "5"
        THFGroup1Merits(3, 0) = "Trick Attack Recast"
        THFGroup1Merits(3, 1) = "0"
        THFGroup1Merits(3, 2) = "5"
        THFGroup1Merits(4, 0) = "Triple Attack Rate"
        THFGroup1Merits(4, 1) = "0"
        THFGroup1Merits(4, 2) = "5"

        THFGroup2Merits(0, 0) = "Assassin's Charge"
        THFGroup2Merits(0, 1) = "0"
        THFGroup2Merits(0, 2) = "5"
        THFGroup2Merits(1, 0) = "Feint"
        THFGroup2Merits(1, 1) = "0"
        THFGroup2Merits(1, 2) = "5"
        THFGroup2Merits(2, 0) = "Aura Steal"
        THFGroup2Merits(2, 1) = "0"
        THFGroup2Merits(2, 2) = "5"
        THFGroup2Merits(3, 0) = "Ambush"
        THFGroup2Merits(3, 1) = "0"
        THFGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' PLD is job code 7, with five group 1 rows and four group 2 rows.
    ''' </summary>
    Private Sub BuildPLDMerits()
        PLDGroup1Merits(0, 0) = "Shield Bash Recast"
        PLDGroup1Merits(0, 1) = "0"
        PLDGroup1Merits(0, 2) = "5"
        PLDGroup1Merits(1, 0) = "Holy Circle Recast"
        PLDGroup1Merits(1, 1) = "0"
        PLDGroup1Merits(1, 2) = "5"
        PLDGroup1Merits(2, 0) = "Sentinel Recast"
        PLDGroup1Merits(2, 1) = "0"
        PLDGroup1Merits(2, 2) = "5"
        PLDGroup1Merits(3, 0) = "Cover Effect Length"
        PLDGroup1Merits(3, 1) = "0"
        PLDGroup1Merits(3, 2) = "5"
        PLDGroup1Merits(4, 0) = "Rampart Recast"
        PLDGroup1Merits(4, 1) = "0"
        PLDGroup1Merits(4, 2) = "5"

        PLDGroup2Merits(0, 0) = "Fealty"
        PLDGroup2Merits(0, 1) = "0"
        PLDGroup2Merits(0, 2) = "5"
        PLDGroup2Merits(1, 0) = "Chivalry"
        PLDGroup2Merits(1, 1) = "0"
        PLDGroup2Merits(1, 2) = "5"
        PLDGroup2Merits(2, 0) = "Iron Will"
        PLDGroup2Merits(2, 1) = "0"
        PLDGroup2Merits(2, 2) = "5"
        PLDGroup2Merits(3, 0) = "Guardian"
        PLDGroup2Merits(3, 1) = "0"
        PLDGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' DRK is job code 8 and uses the same five-row and four-row shape.
    ''' </summary>
    Private Sub BuildDRKMerits()
        DRKGroup1Merits(0, 0) = "Souleater Recast"
        DRKGroup1Merits(0, 1) = "0"
        DRKGroup1Merits(0, 2) = "5"
        DRKGroup1Merits(1, 0) = "Arcane Circle Recast"
        DRKGroup1Merits(1, 1) = "0"
        DRKGroup1Merits(1, 2) = "5"
        DRKGroup1Merits(2, 0) = "Last Resort Recast"
        DRKGroup1Merits(2, 1) = "0"
        DRKGroup1Merits(2, 2) = "5"
        DRKGroup1Merits(3, 0) = "Last Resort Effect"
        DRKGroup1Merits(3, 1) = "0"
        DRKGroup1Merits(3, 2) = "5"
        DRKGroup1Merits(4, 0) = "Weapon Bash Recast"
        DRKGroup1Merits(4, 1) = "0"
        DRKGroup1Merits(4, 2) = "5"

        DRKGroup2Merits(0, 0) = "Dark Seal"
        DRKGroup2Merits(0, 1) = "0"
        DRKGroup2Merits(0, 2) = "5"
        DRKGroup2Merits(1, 0) = "Diabolic Eye"
        DRKGroup2Merits(1, 1) = "0"
        DRKGroup2Merits(1, 2) = "5"
        DRKGroup2Merits(2, 0) = "Muted Soul"
        DRKGroup2Merits(2, 1) = "0"
        DRKGroup2Merits(2, 2) = "5"
        DRKGroup2Merits(3, 0) = "Desperate Blows"
        DRKGroup2Merits(3, 1) = "0"
        DRKGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' BST is job code 9. Its rows are checked by SetGroup1Maximum5 for group 1 and
    ''' SetGroup2Maximum4 for group 2.
    ''' </summary>
    Private Sub BuildBSTMerits()
        BSTGroup1Merits(0, 0) = "Killer Effects"
        BSTGroup1Merits(0, 1) = "0"
        BSTGroup1Merits(0, 2) = "5"
        BSTGroup1Merits(1, 0) = "Reward Recast"
        BSTGroup1Merits(1, 1) = "0"
        BSTGroup1Merits(1, 2) = "5"
        BSTGroup1Merits(2, 0) = "Call Beast Recast"
        BSTGroup1Merits(2, 1) = "0"
        BSTGroup1Merits(2, 2) = "5"
        BSTGroup1Merits(3, 0) = "Sic/Ready Recast"
        BSTGroup1Merits(3, 1) = "0"
        BSTGroup1Merits(3, 2) = "5"
        BSTGroup1Merits(4, 0) = "Tame Recast"
        BSTGroup1Merits(4, 1) = "0"
        BSTGroup1Merits(4, 2) = "5"

        BSTGroup2Merits(0, 0) = "Feral Howl"
        BSTGroup2Merits(0, 1) = "0"
        BSTGroup2Merits(0, 2) = "5"
        BSTGroup2Merits(1, 0) = "Killer Instinct"
        BSTGroup2Merits(1, 1) = "0"
        BSTGroup2Merits(1, 2) = "5"
        BSTGroup2Merits(2, 0) = "Beast Affinity"
        BSTGroup2Merits(2, 1) = "0"
        BSTGroup2Merits(2, 2) = "5"
        BSTGroup2Merits(3, 0) = "Beast Healer"
        BSTGroup2Merits(3, 1) = "0"
        BSTGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' BRD is job code 10, with rows 0 to 4 in group 1 and rows 0 to 3 in group 2.
    ''' </summary>
    Private Sub BuildBRDMerits()
        BRDGroup1Merits(0, 0) = "Lullaby Recast"
        BRDGroup1Merits(0, 1) = "0"
        BRDGroup1Merits(0, 2) = "5"
        BRDGroup1Merits(1, 0) = "Finale Recast"
        BRDGroup1Merits(1, 1) = "0"
        BRDGroup1Merits(1, 2) = "5"
        BRDGroup1Merits(2, 0) = "Minne Effect"
        BRDGroup1Merits(2, 1) = "0"
        BRDGroup1Merits(2, 2) = "5"
        BRDGroup1Merits(3, 0) = "Minuet Effect"
        BRDGroup1Merits(3, 1) = "0"
        BRDGroup1Merits(3, 2) = "5"
        BRDGroup1Merits(4, 0) = "Madrigal Effect"
        BRDGroup1Merits(4, 1) = "0"
        BRDGroup1Merits(4, 2) = "5"

        BRDGroup2Merits(0, 0) = "Nightingale"
        BRDGroup2Merits(0, 1) = "0"
        BRDGroup2Merits(0, 2) = "5"
        BRDGroup2Merits(1, 0) = "Troubadour"
        BRDGroup2Merits(1, 1) = "0"
        BRDGroup2Merits(1, 2) = "5"
        BRDGroup2Merits(2, 0) = "Foe Sirvente"
        BRDGroup2Merits(2, 1) = "0"
        BRDGroup2Merits(2, 2) = "5"
        BRDGroup2Merits(3, 0) = "Adventurer's Dirge"
        BRDGroup2Merits(3, 1) = "0"
        BRDGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' RNG is job code 11 and uses the five-row and four-row shape.
    ''' </summary>
    Private Sub BuildRNGMerits()
        RNGGroup1Merits(0, 0) = "Scavenge Recast"
        RNGGroup1Merits(0, 1) = "0"
        RNGGroup1Merits(0, 2) = "5"
        RNGGroup1Merits(1, 0) = "Camouflage Recast"
        RNGGroup1Merits(1, 1) = "0"
        RNGGroup1Merits(1, 2) = "5"
        RNGGroup1Merits(2, 0) = "Sharpshot Recast"
        RNGGroup1Merits(2, 1) = "0"
        RNGGroup1Merits(2, 2) = "5"
        RNGGroup1Merits(3, 0) = "Unlimited Shot Recast"
        RNGGroup1Merits(3, 1) = "0"
        RNGGroup1Merits(3, 2) = "5"
        RNGGroup1Merits(4, 0) = "Rapid Shot Rate"
        RNGGroup1Merits(4, 1) = "0"
        RNGGroup1Merits(4, 2) = "5"

        RNGGroup2Merits(0, 0) = "Stealth Shot"
        RNGGroup2Merits(0, 1) = "0"
        RNGGroup2Merits(0, 2) = "5"
        RNGGroup2Merits(1, 0) = "Flashy Shot"
        RNGGroup2Merits(1, 1) = "0"
        RNGGroup2Merits(1, 2) = "5"
        RNGGroup2Merits(2, 0) = "Snapshot"
        RNGGroup2Merits(2, 1) = "0"
        RNGGroup2Merits(2, 2) = "5"
        RNGGroup2Merits(3, 0) = "Recycle"
        RNGGroup2Merits(3, 1) = "0"
        RNGGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' SAM is job code 12, the last job before NIN's larger lists.
    ''' </summary>
    Private Sub BuildSAMMerits()
        SAMGroup1Merits(0, 0) = "Third Eye Recast"
        SAMGroup1Merits(0, 1) = "0"
        SAMGroup1Merits(0, 2) = "5"
        SAMGroup1Merits(1, 0) = "Warding Circle Recast"
        SAMGroup1Merits(1, 1) = "0"
        SAMGroup1Merits(1, 2) = "5"
        SAMGroup1Merits(2, 0) = "Store TP Effect"
        SAMGroup1Merits(2, 1) = "0"
        SAMGroup1Merits(2, 2) = "5"
        SAMGroup1Merits(3, 0) = "Meditate Recast"
        SAMGroup1Merits(3, 1) = "0"
        SAMGroup1Merits(3, 2) = "5"
        SAMGroup1Merits(4, 0) = "Zanshin Attack Rate"
        SAMGroup1Merits(4, 1) = "0"
        SAMGroup1Merits(4, 2) = "5"

        SAMGroup2Merits(0, 0) = "Shikikoyo"
        SAMGroup2Merits(0, 1) = "0"
        SAMGroup2Merits(0, 2) = "5"
        SAMGroup2Merits(1, 0) = "Blade Bash"
        SAMGroup2Merits(1, 1) = "0"
        SAMGroup2Merits(1, 2) = "5"
        SAMGroup2Merits(2, 0) = "Ikishoten"
        SAMGroup2Merits(2, 1) = "0"
        SAMGroup2Merits(2, 2) = "5"
        SAMGroup2Merits(3, 0) = "Overwhelm"
        SAMGroup2Merits(3, 1) = "0"
        SAMGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' Fills seven group 1 rows and eight group 2 rows, matching NINGroup1 = 6 and NINGroup2 = 7.
    ''' </summary>
    Private Sub BuildNINMerits()
        NINGroup1Merits(0, 0) = "Subtle Blow Effect"
        NINGroup1Merits(0, 1) = "0"
        NINGroup1Merits(0, 2) = "5"
        NINGroup1Merits(1, 0) = "Katon Effect"
        NINGroup1Merits(1, 1) = "0"
        NINGroup1Merits(1, 2) = "5"
        NINGroup1Merits(2, 0) = "Hyoton Effect"
        NINGroup1Merits(2, 1) = "0"
        NINGroup1Merits(2, 2) = "5"
        NINGroup1Merits(3, 0) = "Huton Effect"
        NINGroup1Merits(3, 1) = "0"
        NINGroup1Merits(3, 2) = "5"
        NINGroup1Merits(4, 0) = "Doton Effect"
        NINGroup1Merits(4, 1) = "0"
        NINGroup1Merits(4, 2) = "5"
        NINGroup1Merits(5, 0) = "Raiton Effect"
        NINGroup1Merits(5, 1) = "0"
        NINGroup1Merits(5, 2) = "5"
        NINGroup1Merits(6, 0) = "Suiton Effect"
        NINGroup1Merits(6, 1) = "0"
        NINGroup1Merits(6, 2) = "5"

        ' NIN group 2 has eight rows, indexes 0 to 7, the largest list in the module.
        NINGroup2Merits(0, 0) = "Sange"
        NINGroup2Merits(0, 1) = "0"
        NINGroup2Merits(0, 2) = "5"
        NINGroup2Merits(1, 0) = "Ninja Tool Expertise"
        NINGroup2Merits(1, 1) = "0"
        NINGroup2Merits(1, 2) = "5"
        NINGroup2Merits(2, 0) = "Katon: San"
        NINGroup2Merits(2, 1) = "0"
        NINGroup2Merits(2, 2) = "5"
        NINGroup2Merits(3, 0) = "Hyoton: San"
        NINGroup2Merits(3, 1) = "0"
        NINGroup2Merits(3, 2) = "5"
        NINGroup2Merits(4, 0) = "Huton: San"
        NINGroup2Merits(4, 1) = "0"
        NINGroup2Merits(4, 2) = "5"
        NINGroup2Merits(5, 0) = "Doton: San"
        NINGroup2Merits(5, 1) = "0"
        NINGroup2Merits(5, 2) = "5"
        NINGroup2Merits(6, 0) = "Raiton: San"
        NINGroup2Merits(6, 1) = "0"
        NINGroup2Merits(6, 2) = "5"
        NINGroup2Merits(7, 0) = "Suiton: San"
        NINGroup2Merits(7, 1) = "0"
        NINGroup2Merits(7, 2) = "5"
    End Sub

    ''' <summary>
    ''' DRG is job code 14, with five group 1 rows and four group 2 rows.
    ''' </summary>
    Private Sub BuildDRGMerits()
        DRGGroup1Merits(0, 0) = "Ancient Circle Recast"
        DRGGroup1Merits(0, 1) = "0"
        DRGGroup1Merits(0, 2) = "5"
        DRGGroup1Merits(1, 0) = "Jump Recast"
        DRGGroup1Merits(1, 1) = "0"
        DRGGroup1Merits(1, 2) = "5"
        DRGGroup1Merits(2, 0) = "High Jump Recast"
        DRGGroup1Merits(2, 1) = "0"
        DRGGroup1Merits(2, 2) = "5"
        DRGGroup1Merits(3, 0) = "Super Jump Recast"
        DRGGroup1Merits(3, 1) = "0"
        DRGGroup1Merits(3, 2) = "5"
        DRGGroup1Merits(4, 0) = "Spirit Link Recast"
        DRGGroup1Merits(4, 1) = "0"
        DRGGroup1Merits(4, 2) = "5"

        DRGGroup2Merits(0, 0) = "Deep Breathing"
        DRGGroup2Merits(0, 1) = "0"
        DRGGroup2Merits(0, 2) = "5"
        DRGGroup2Merits(1, 0) = "Angon"
        DRGGroup2Merits(1, 1) = "0"
        DRGGroup2Merits(1, 2) = "5"
        DRGGroup2Merits(2, 0) = "Empathy"
        DRGGroup2Merits(2, 1) = "0"
        DRGGroup2Merits(2, 2) = "5"
        DRGGroup2Merits(3, 0) = "Strafe"
        DRGGroup2Merits(3, 1) = "0"
        DRGGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' Group 2 gets six rows here, matching SMNGroup2 = 5.
    ''' </summary>
    Private Sub BuildSMNMerits()
        SMNGroup1Merits(0, 0) = "Avatar Physical Accuracy"
        SMNGroup1Merits(0, 1) = "0"
        SMNGroup1Merits(0, 2) = "5"
        SMNGroup1Merits(1, 0) = "Avatar Physical Attack"
        SMNGroup1Merits(1, 1) = "0"
        SMNGroup1Merits(1, 2) = "5"
        SMNGroup1Merits(2, 0) = "Avatar Magical Accuracy"
        SMNGroup1Merits(2, 1) = "0"
        SMNGroup1Merits(2, 2) = "5"
        SMNGroup1Merits(3, 0) = "Avatar Magical Attack"
        SMNGroup1Merits(3, 1) = "0"
        SMNGroup1Merits(3, 2) = "5"
        SMNGroup1Merits(4, 0) = "Summoning Magic Cast Time"
        SMNGroup1Merits(4, 1) = "0"
        SMNGroup1Merits(4, 2) = "5"

        ' SMN group 2 runs from row 0 to row 5, the same six-row size the BLM, RDM and SCH group 2
        ' lists have.
        SMNGroup2Merits(0, 0) = "Meteor Strike"
        SMNGroup2Merits(0, 1) = "0"
        SMNGroup2Merits(0, 2) = "5"
        SMNGroup2Merits(1, 0) = "Heavenly Strike"
        SMNGroup2Merits(1, 1) = "0"
        SMNGroup2Merits(1, 2) = "5"
        SMNGroup2Merits(2, 0) = "Wind Blade"
        SMNGroup2Merits(2, 1) = "0"
        SMNGroup2Merits(2, 2) = "5"
        SMNGroup2Merits(3, 0) = "Geocrush"
        SMNGroup2Merits(3, 1) = "0"
        SMNGroup2Merits(3, 2) = "5"
        SMNGroup2Merits(4, 0) = "Thunderstorm"
        SMNGroup2Merits(4, 1) = "0"
        SMNGroup2Merits(4, 2) = "5"
        SMNGroup2Merits(5, 0) = "Grand Fall"
        SMNGroup2Merits(5, 1) = "0"
        SMNGroup2Merits(5, 2) = "5"
    End Sub

    ''' <summary>
    ''' BLU is job code 16 and uses the common five-row and four-row shape.
    ''' </summary>
    Private Sub BuildBLUMerits()
        BLUGroup1Merits(0, 0) = "Chain Affinity Recast"
        BLUGroup1Merits(0, 1) = "0"
        BLUGroup1Merits(0, 2) = "5"
        BLUGroup1Merits(1, 0) = "Burst Affinity Recast"
        BLUGroup1Merits(1, 1) = "0"
        BLUGroup1Merits(1, 2) = "5"
        BLUGroup1Merits(2, 0) = "Monster Correlation"
        BLUGroup1Merits(2, 1) = "0"
        BLUGroup1Merits(2, 2) = "5"
        BLUGroup1Merits(3, 0) = "Physical Potency"
        BLUGroup1Merits(3, 1) = "0"
        BLUGroup1Merits(3, 2) = "5"
        BLUGroup1Merits(4, 0) = "Magical Accuracy"
        BLUGroup1Merits(4, 1) = "0"
        BLUGroup1Merits(4, 2) = "5"

        BLUGroup2Merits(0, 0) = "Convergence"
        BLUGroup2Merits(0, 1) = "0"
        BLUGroup2Merits(0, 2) = "5"
        BLUGroup2Merits(1, 0) = "Diffusion"
        BLUGroup2Merits(1, 1) = "0"
        BLUGroup2Merits(1, 2) = "5"
        BLUGroup2Merits(2, 0) = "Enchainment"
        BLUGroup2Merits(2, 1) = "0"
        BLUGroup2Merits(2, 2) = "5"
        BLUGroup2Merits(3, 0) = "Assimilation"
        BLUGroup2Merits(3, 1) = "0"
        BLUGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' COR is job code 17, with five group 1 rows and four group 2 rows.
    ''' </summary>
    Private Sub BuildCORMerits()
        CORGroup1Merits(0, 0) = "Phantom Roll Recast"
        CORGroup1Merits(0, 1) = "0"
        CORGroup1Merits(0, 2) = "5"
        CORGroup1Merits(1, 0) = "Quick Draw Recast"
        CORGroup1Merits(1, 1) = "0"
        CORGroup1Merits(1, 2) = "5"
        CORGroup1Merits(2, 0) = "Quick Draw Accuracy"
        CORGroup1Merits(2, 1) = "0"
        CORGroup1Merits(2, 2) = "5"
        CORGroup1Merits(3, 0) = "Random Deal Recast"
        CORGroup1Merits(3, 1) = "0"
        CORGroup1Merits(3, 2) = "5"
        CORGroup1Merits(4, 0) = "Bust Duration"
        CORGroup1Merits(4, 1) = "0"
        CORGroup1Merits(4, 2) = "5"

        CORGroup2Merits(0, 0) = "Snake Eye"
        CORGroup2Merits(0, 1) = "0"
        CORGroup2Merits(0, 2) = "5"
        CORGroup2Merits(1, 0) = "Fold"
        CORGroup2Merits(1, 1) = "0"
        CORGroup2Merits(1, 2) = "5"
        CORGroup2Merits(2, 0) = "Winning Streak"
        CORGroup2Merits(2, 1) = "0"
        CORGroup2Merits(2, 2) = "5"
        CORGroup2Merits(3, 0) = "Loaded Deck"
        CORGroup2Merits(3, 1) = "0"
        CORGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' PUP is job code 18, the last job using SetGroup1Maximum5 and SetGroup2Maximum4.
    ''' </summary>
    Private Sub BuildPUPMerits()
        PUPGroup1Merits(0, 0) = "Automaton Melee Skill"
        PUPGroup1Merits(0, 1) = "0"
        PUPGroup1Merits(0, 2) = "5"
        PUPGroup1Merits(1, 0) = "Automaton Ranged Skill"
        PUPGroup1Merits(1, 1) = "0"
        PUPGroup1Merits(1, 2) = "5"
        PUPGroup1Merits(2, 0) = "Automaton Magic Skill"
        PUPGroup1Merits(2, 1) = "0"
        PUPGroup1Merits(2, 2) = "5"
        PUPGroup1Merits(3, 0) = "Activate Recast"
        PUPGroup1Merits(3, 1) = "0"
        PUPGroup1Merits(3, 2) = "5"
        PUPGroup1Merits(4, 0) = "Repair Recast"
        PUPGroup1Merits(4, 1) = "0"
        PUPGroup1Merits(4, 2) = "5"

        PUPGroup2Merits(0, 0) = "Role Reversal"
        PUPGroup2Merits(0, 1) = "0"
        PUPGroup2Merits(0, 2) = "5"
        PUPGroup2Merits(1, 0) = "Ventriloquy"
        PUPGroup2Merits(1, 1) = "0"
        PUPGroup2Merits(1, 2) = "5"
        PUPGroup2Merits(2, 0) = "Fine-Tuning"
        PUPGroup2Merits(2, 1) = "0"
        PUPGroup2Merits(2, 2) = "5"
        PUPGroup2Merits(3, 0) = "Optimization"
        PUPGroup2Merits(3, 1) = "0"
        PUPGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' Both groups get four rows, matching DNCGroup1 = 3 and DNCGroup2 = 3.
    ''' </summary>
    Private Sub BuildDNCMerits()
        ' DNC group 1 stops at row 3. A row 4 write here would fail at run time, because
        ' DNCGroup1Merits ends at row 3.
        DNCGroup1Merits(0, 0) = "Steps Accuracy"
        DNCGroup1Merits(0, 1) = "0"
        DNCGroup1Merits(0, 2) = "5"
        DNCGroup1Merits(1, 0) = "Haste Samba Effect"
        DNCGroup1Merits(1, 1) = "0"
        DNCGroup1Merits(1, 2) = "5"
        DNCGroup1Merits(2, 0) = "Reverse Flourish Effect"
        DNCGroup1Merits(2, 1) = "0"
        DNCGroup1Merits(2, 2) = "5"
        DNCGroup1Merits(3, 0) = "Building Flourish Effect"
        DNCGroup1Merits(3, 1) = "0"
        DNCGroup1Merits(3, 2) = "5"

        DNCGroup2Merits(0, 0) = "Saber Dance"
        DNCGroup2Merits(0, 1) = "0"
        DNCGroup2Merits(0, 2) = "5"
        DNCGroup2Merits(1, 0) = "Fan Dance"
        DNCGroup2Merits(1, 1) = "0"
        DNCGroup2Merits(1, 2) = "5"
        DNCGroup2Merits(2, 0) = "No Foot Rise"
        DNCGroup2Merits(2, 1) = "0"
        DNCGroup2Merits(2, 2) = "5"
        DNCGroup2Merits(3, 0) = "Closed Position"
        DNCGroup2Merits(3, 1) = "0"
        DNCGroup2Merits(3, 2) = "5"
    End Sub

    ''' <summary>
    ''' Fills four group 1 rows and six group 2 rows, matching SCHGroup1 = 3 and SCHGroup2 = 5.
    ''' </summary>
    Private Sub BuildSCHMerits()
        ' SCH group 1 has four rows, indexes 0 to 3, so it is read by SetGroup1Maximum4 rather
        ' than the five-row helper.
        SCHGroup1Merits(0, 0) = "Grimoire Recast"
        SCHGroup1Merits(0, 1) = "0"
        SCHGroup1Merits(0, 2) = "5"
        SCHGroup1Merits(1, 0) = "Modus Veritas Duration"
        SCHGroup1Merits(1, 1) = "0"
        SCHGroup1Merits(1, 2) = "5"
        SCHGroup1Merits(2, 0) = "Helix Magic Acc./Atk."
        SCHGroup1Merits(2, 1) = "0"
        SCHGroup1Merits(2, 2) = "5"
        SCHGroup1Merits(3, 0) = "Max Sublimation"
        SCHGroup1Merits(3, 1) = "0"
        SCHGroup1Merits(3, 2) = "5"

        ' SCH group 2 has six rows. It is two rows longer than its own group 1 list and is read by
        ' SetGroup2Maximum6.
        SCHGroup2Merits(0, 0) = "Altruism"
        SCHGroup2Merits(0, 1) = "0"
        SCHGroup2Merits(0, 2) = "5"
        SCHGroup2Merits(1, 0) = "Focalization"
        SCHGroup2Merits(1, 1) = "0"
        SCHGroup2Merits(1, 2) = "5"
        SCHGroup2Merits(2, 0) = "Tranquility"
        SCHGroup2Merits(2, 1) = "0"
        SCHGroup2Merits(2, 2) = "5"
        SCHGroup2Merits(3, 0) = "Equanimity"
        SCHGroup2Merits(3, 1) = "0"
        SCHGroup2Merits(3, 2) = "5"
        SCHGroup2Merits(4, 0) = "Enlightenment"
        SCHGroup2Merits(4, 1) = "0"
        SCHGroup2Merits(4, 2) = "5"
        SCHGroup2Merits(5, 0) = "Stormsurge"
        SCHGroup2Merits(5, 1) = "0"
        SCHGroup2Merits(5, 2) = "5"
    End Sub

#End Region

End Module
