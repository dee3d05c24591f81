''' <summary>
''' Builds lookup tables for chaining weapon skills and searches them for chains that two, three or
''' four skills in sequence can form. BuildSkillChainElements fills a table that maps each chain
''' element to the property pairs that produce it. BuildWeaponSkillList fills one module-level array
''' per weapon type with each skill's display name and up to three properties. Both must run before
''' SearchSkillChainElements, which reads these arrays, pairs every skill of the first array with
''' every skill of the second, feeds each element it finds into the next step, and groups the
''' resulting chains by element into one text report. ReturnWeaponSkillList copies the name column
''' of any weapon-skill array for display.
''' </summary>
Module ffcSkillchains
    ''' <summary>
    ''' Element names shared by both tables. The chain table and every weapon-skill row are built
    ''' from these constants, so a lookup pattern such as "Impaction&gt;Liquefaction" matches only
    ''' when both sides use exactly these spellings; a literal typed by hand into either table would
    ''' silently never match.
    ''' </summary>
    Private Const Liquefaction As String = "Liquefaction"
    Private Const Detonation As String = "Detonation"
    Private Const Impaction As String = "Impaction"
    Private Const Scission As String = "Scission"
    Private Const Induration As String = "Induration"
    Private Const Reverberation As String = "Reverberation"
    Private Const Transfixion As String = "Transfixion"
    Private Const Compression As String = "Compression"
    Private Const Fusion As String = "Fusion"
    Private Const Distortion As String = "Distortion"
    Private Const Fragmentation As String = "Fragmentation"
    Private Const Gravitation As String = "Gravitation"
    Private Const Darkness As String = "Darkness"
    Private Const Light As String = "Light"

    ''' <summary>
    ''' Each Total constant is the highest row index, not a row count, because a Visual Basic array
    ''' declaration takes an upper bound. SkillchainElementsTotal of 13 gives rows 0 to 13, fourteen
    ''' elements, and HandToHandWeaponSkillsTotal of 14 gives fifteen skill rows. Adding a row to a
    ''' builder needs the matching constant raised by one, or the assignment past the bound throws
    ''' IndexOutOfRangeException when BuildWeaponSkillList runs.
    ''' </summary>
    Friend Const SkillchainElementsTotal As Integer = 13
    Friend Const HandToHandWeaponSkillsTotal As Integer = 14
    Friend Const DaggerWeaponSkillsTotal As Integer = 14
    Friend Const SwordWeaponSkillsTotal As Integer = 17
    Friend Const GreatSwordWeaponSkillsTotal As Integer = 12
    Friend Const AxeWeaponSkillsTotal As Integer = 13
    Friend Const GreatAxeWeaponSkillsTotal As Integer = 13
    Friend Const ScytheWeaponSkillsTotal As Integer = 13
    Friend Const PolearmWeaponSkillsTotal As Integer = 13
    Friend Const KatanaWeaponSkillsTotal As Integer = 13
    Friend Const GreatKatanaWeaponSkillsTotal As Integer = 13
    Friend Const ClubWeaponSkillsTotal As Integer = 11
    Friend Const StaffWeaponSkillsTotal As Integer = 13
    Friend Const ArcheryWeaponSkillsTotal As Integer = 10
    Friend Const MarksmanshipWeaponSkillsTotal As Integer = 12
    Friend Const AvatarWeaponSkillsTotal As Integer = 15
    ''' <summary>
    ''' BlueMagicWeaponSkillsTotal of 52 gives 53 rows, numbered 0 to 52 in
    ''' BuildBlueMagicWeaponSkills.
    ''' </summary>
    Friend Const BlueMagicWeaponSkillsTotal As Integer = 52
    ''' <summary>
    ''' The three puppet constants 2, 4 and 3 give 3, 5 and 4 rows, and BuildPuppetWeaponSkills
    ''' fills every one of them from a single method.
    ''' </summary>
    Friend Const PuppetHSWeaponSkillsTotal As Integer = 2
    Friend Const PuppetValorEdgeWeaponSkillsTotal As Integer = 4
    Friend Const PuppetSharpshotWeaponSkillsTotal As Integer = 3
    Friend Const ImmanenceWeaponSkillsTotal As Integer = 7

    ''' <summary>
    ''' Every weapon-skill array has the same four-column layout. Column 0 is the display name,
    ''' which the search compares with the user's selection and scans for the tags "(M)", "(R)",
    ''' "(E)" and "(C)". Columns 1 to 3 hold the skill's chain properties in the order they are
    ''' tried, padded with "NONE". "NONE" appears in no chain-table entry, so a pair involving it
    ''' never matches.
    ''' </summary>
    Friend HandToHandWeaponSkills(HandToHandWeaponSkillsTotal, 3) As String
    Friend DaggerWeaponSkills(DaggerWeaponSkillsTotal, 3) As String
    Friend SwordWeaponSkills(SwordWeaponSkillsTotal, 3) As String
    Friend GreatSwordWeaponSkills(GreatSwordWeaponSkillsTotal, 3) As String
    Friend AxeWeaponSkills(AxeWeaponSkillsTotal, 3) As String
    Friend GreatAxeWeaponSkills(GreatAxeWeaponSkillsTotal, 3) As String
    Friend ScytheWeaponSkills(ScytheWeaponSkillsTotal, 3) As String
    Friend PolearmWeaponSkills(PolearmWeaponSkillsTotal, 3) As String
    Friend KatanaWeaponSkills(KatanaWeaponSkillsTotal, 3) As String
    Friend GreatKatanaWeaponSkills(GreatKatanaWeaponSkillsTotal, 3) As String
    Friend ClubWeaponSkills(ClubWeaponSkillsTotal, 3) As String
    Friend StaffWeaponSkills(StaffWeaponSkillsTotal, 3) As String
    Friend ArcheryWeaponSkills(ArcheryWeaponSkillsTotal, 3) As String
    Friend MarksmanshipWeaponSkills(MarksmanshipWeaponSkillsTotal, 3) As String
    Friend AvatarWeaponSkills(AvatarWeaponSkillsTotal, 3) As String
    Friend BlueMagicWeaponSkills(BlueMagicWeaponSkillsTotal, 3) As String
    Friend PuppetHSWeaponSkills(PuppetHSWeaponSkillsTotal, 3) As String
    Friend PuppetValorEdgeWeaponSkills(PuppetValorEdgeWeaponSkillsTotal, 3) As String
    Friend PuppetSharpshotWeaponSkills(PuppetSharpshotWeaponSkillsTotal, 3) As String
    Friend ImmanenceWeaponSkills(ImmanenceWeaponSkillsTotal, 3) As String

    ''' <summary>
    ''' Chain table with two columns: column 0 is an element name and column 1 is a comma-terminated
    ''' list of "First&gt;Second" property pairs that produce that element. The row index itself
    ''' carries meaning, because the search turns a matched row back into an element name by number.
    ''' </summary>
    Friend SkillchainElements(SkillchainElementsTotal, 1) As String

    ''' <summary>
    ''' Fills the chain table in a fixed row order, from Liquefaction at row 0 to Light at row 13.
    ''' Five Select Case blocks in SearchSkillChainElements switch on these same row numbers, so
    ''' moving or inserting a row means renumbering all five to match. Must be called before any
    ''' search, because the search calls Contains on column 1 and an unfilled entry is Nothing.
    ''' </summary>
    Friend Sub BuildSkillChainElements()
        SkillchainElements(0, 0) = Liquefaction
        ' Each pair is written as first property, ">", second property, followed by a comma.
        ' Searching for "Impaction>Liquefaction" finds it here, so Combo (Impaction) followed by
        ' Burning Blade (Liquefaction) is reported under row 0.
        SkillchainElements(0, 1) = Impaction & ">" & Liquefaction & "," &
            Scission & ">" & Liquefaction & ","


        SkillchainElements(1, 0) = Detonation
        ' Three pairs lead to this row. The search stops at the first row containing a pair, so a
        ' pair listed in two rows would only ever be reported under the lower index. Wasp Sting
        ' (Scission) followed by Gust Slash (Detonation) matches "Scission>Detonation" here.
        SkillchainElements(1, 1) = Impaction & ">" & Detonation & "," &
            Compression & ">" & Detonation & "," &
            Scission & ">" & Detonation & ","


        SkillchainElements(2, 0) = Scission
        ' Pairs are ordered. Burning Blade (Liquefaction) followed by Wasp Sting (Scission)
        ' matches "Liquefaction>Scission" here, while Wasp Sting first gives
        ' "Scission>Liquefaction" and lands in row 0 instead.
        SkillchainElements(2, 1) = Liquefaction & ">" & Scission & "," &
            Detonation & ">" & Scission & ","


        SkillchainElements(3, 0) = Reverberation
        ' "Transfixion>Reverberation" matches here, but "Reverberation>Transfixion" is listed in
        ' no row, so swapping those two skills yields no chain at all.
        SkillchainElements(3, 1) = Transfixion & ">" & Reverberation & "," &
            Scission & ">" & Reverberation & ","


        SkillchainElements(4, 0) = Impaction
        ' "Reverberation>Impaction" is the pair the Shoulder Tackle example in the search would
        ' reach on a later property column if an earlier one had not already matched.
        SkillchainElements(4, 1) = Reverberation & ">" & Impaction & "," &
            Induration & ">" & Impaction & ","


        SkillchainElements(5, 0) = Compression
        ' Transfixion and Compression form each other in either order. Transfixion first gives
        ' this row, and Compression first matches "Compression>Transfixion" in row 7.
        SkillchainElements(5, 1) = Transfixion & ">" & Compression & "," &
            Induration & ">" & Compression & ","


        SkillchainElements(6, 0) = Induration
        ' Rows 6 and 7 hold one pair each. Shoulder Tackle (Reverberation first) followed by
        ' Tornado Kick (Induration first) matches "Reverberation>Induration" here using the first
        ' property of each skill.
        SkillchainElements(6, 1) = Reverberation & ">" & Induration & ","


        SkillchainElements(7, 0) = Transfixion
        SkillchainElements(7, 1) = Compression & ">" & Transfixion & ","


        SkillchainElements(8, 0) = Gravitation
        ' Level 2 rows 8 to 11 each list one pair of level 1 properties and one pair whose first
        ' half is another level 2 element. Steps three and four rely on the second kind: a chain
        ' that ended on Fusion, followed by a skill with a Gravitation property, matches
        ' "Fusion>Gravitation" here.
        SkillchainElements(8, 1) = Detonation & ">" & Compression & "," &
            Fusion & ">" & Gravitation & ","


        SkillchainElements(9, 0) = Fragmentation
        ' Guillotine (Induration) followed by Shockwave (Reverberation) matches
        ' "Induration>Reverberation" and is reported under Fragmentation. No earlier row's text
        ' contains that pattern, so it is not caught by a level 1 row first.
        SkillchainElements(9, 1) = Induration & ">" & Reverberation & "," &
            Gravitation & ">" & Fragmentation & ","


        SkillchainElements(10, 0) = Distortion
        ' Across these second pairs the level 2 elements form a loop. Gravitation leads to
        ' Fragmentation, Fragmentation to Distortion, Distortion to Fusion, and Fusion back to
        ' Gravitation, so a chain can keep stepping through level 2 while the next skill has the
        ' right property.
        SkillchainElements(10, 1) = Transfixion & ">" & Scission & "," &
            Fragmentation & ">" & Distortion & ","


        SkillchainElements(11, 0) = Fusion
        ' Burning Blade (Liquefaction) followed by Combo (Impaction) matches
        ' "Liquefaction>Impaction" here and reports a level 2 Fusion chain from two
        ' single-property skills.
        SkillchainElements(11, 1) = Liquefaction & ">" & Impaction & "," &
            Distortion & ">" & Fusion & ","


        SkillchainElements(12, 0) = Darkness
        ' Rows 12 and 13 are the level 3 elements. Unlike most pairs, the level 2 pairs here work
        ' in either order, so Gravitation then Distortion and Distortion then Gravitation both
        ' give Darkness. "Darkness>Darkness" lets two skills whose property is already Darkness
        ' chain again.
        SkillchainElements(12, 1) = Darkness & ">" & Darkness & "," &
            Gravitation & ">" & Distortion & "," &
            Distortion & ">" & Gravitation & ","


        SkillchainElements(13, 0) = Light
        ' Light mirrors Darkness: "Light>Light" plus Fusion and Fragmentation in either order. The
        ' search rejects a third identical Light or Darkness step by comparing raw properties, not
        ' through this table.
        SkillchainElements(13, 1) = Light & ">" & Light & "," &
            Fusion & ">" & Fragmentation & "," &
            Fragmentation & ">" & Fusion & ","
    End Sub

    ''' <summary>
    ''' Builds the report. The four weaponType arrays use the weapon-skill layout. selectedSkills(0
    ''' to 3) holds, per step, either a display name or text containing "Any Weapon Skill".
    ''' advancedSkills(0 to 3) enables names tagged (M), (R), (E) and (C), in that order.
    ''' monsterWeakness(0 to 7) flags Light, Fire, Lightning, Wind, Dark, Earth, Ice and Water.
    ''' chainLevels(0 to 2) shows level 1, 2 and 3 elements, and skillchainSteps(0 to 2) includes
    ''' two-, three- and four-skill chains. The function only reads these arrays and never assigns
    ''' to them.
    ''' </summary>
    Friend Function SearchSkillChainElements(ByRef weaponTypeOne(,) As String,
                                             ByRef weaponTypeTwo(,) As String,
                                             ByRef weaponTypeThree(,) As String,
                                             ByRef weaponTypeFour(,) As String,
                                             ByRef chainLevels() As Boolean,
                                             ByRef monsterWeakness() As Boolean,
                                             ByRef selectedSkills() As String,
                                             ByRef advancedSkills() As Boolean,
                                             ByRef skillchainSteps() As Boolean) As String

        ' Collects the report sections in display order. It stays empty when nothing matches or
        ' every match is filtered out, and that empty string is what the caller receives.
        Dim resultString As String = ""

        ' One total per chain-table row. Each total joins that element's enabled step lists only
        ' after the whole search has finished.
        Dim liquefactionTotal As String = ""
        Dim detonationTotal As String = ""
        Dim scissionTotal As String = ""
        Dim reverberationTotal As String = ""
        Dim impactionTotal As String = ""
        Dim compressionTotal As String = ""
        Dim indurationTotal As String = ""
        Dim transfixionTotal As String = ""
        Dim gravitationTotal As String = ""
        Dim fragmentationTotal As String = ""
        Dim distortionTotal As String = ""
        Dim fusionTotal As String = ""
        Dim darknessTotal As String = ""
        Dim lightTotal As String = ""

        ' Two-skill chains found for each element, one indented line per pair of skills.
        Dim liquefactionStep As String = ""
        Dim detonationStep As String = ""
        Dim scissionStep As String = ""
        Dim reverberationStep As String = ""
        Dim impactionStep As String = ""
        Dim compressionStep As String = ""
        Dim indurationStep As String = ""
        Dim transfixionStep As String = ""
        Dim gravitationStep As String = ""
        Dim fragmentationStep As String = ""
        Dim distortionStep As String = ""
        Dim fusionStep As String = ""
        Dim darknessStep As String = ""
        Dim lightStep As String = ""

        ' Three-skill chains, filed under the element that the third skill produces, which can
        ' differ from the element the first two made.
        Dim liquefactionDStep As String = ""
        Dim detonationDStep As String = ""
        Dim scissionDStep As String = ""
        Dim reverberationDStep As String = ""
        Dim impactionDStep As String = ""
        Dim compressionDStep As String = ""
        Dim indurationDStep As String = ""
        Dim transfixionDStep As String = ""
        Dim gravitationDStep As String = ""
        Dim fragmentationDStep As String = ""
        Dim distortionDStep As String = ""
        Dim fusionDStep As String = ""
        Dim darknessDStep As String = ""
        Dim lightDStep As String = ""

        ' Four-skill chains, filed under the element that the fourth skill produces.
        Dim liquefactionTStep As String = ""
        Dim detonationTStep As String = ""
        Dim scissionTStep As String = ""
        Dim reverberationTStep As String = ""
        Dim impactionTStep As String = ""
        Dim compressionTStep As String = ""
        Dim indurationTStep As String = ""
        Dim transfixionTStep As String = ""
        Dim gravitationTStep As String = ""
        Dim fragmentationTStep As String = ""
        Dim distortionTStep As String = ""
        Dim fusionTStep As String = ""
        Dim darknessTStep As String = ""
        Dim lightTStep As String = ""

        ' Found flag shared by every nesting level of the search. It is 0 while looking and 1 once
        ' a match has been recorded, which makes each inner For exit on its next check. The deeper
        ' searches reset it to 0 for each candidate skill, so after they return the code has to
        ' set it back to 1 explicitly.
        Dim weaponSearchCount As Integer = 0

        ' maxLevel2String holds the element made by steps one and two, and maxLevelString holds
        ' the element made by steps one to three. Each becomes the first half of the next lookup
        ' pattern.
        Dim maxLevelString As String = ""
        Dim maxLevel2String As String = ""
        ' Steps three and four are searched only while these stay True. They are decided once,
        ' below, from the third and fourth arrays.
        Dim allowWS3 As Boolean = True
        Dim allowWS4 As Boolean = True


        Dim advancedEnspell1Flag As Boolean
        Dim advancedEnspell2Flag As Boolean
        Dim advancedEnlight1Flag As Boolean
        Dim advancedEndark1Flag As Boolean


        ' Section headings. The elements in parentheses are the same ones that each heading's
        ' weakness test checks near the end of the function.
        Dim liquefactionTitle As String = "Liquefaction (Fire) - Level 1"
        Dim detonationTitle As String = "Detonation (Wind) - Level 1"
        Dim impactionTitle As String = "Impaction (Lightning) - Level 1"
        Dim scissionTitle As String = "Scission (Earth) - Level 1"
        Dim indurationTitle As String = "Induration (Ice) - Level 1"
        Dim reverberationTitle As String = "Reverberation (Water) - Level 1"
        Dim transfixionTitle As String = "Transfixion (Light) - Level 1"

        Dim compressionTitle As String = "Compression (Dark) - Level 1"
        Dim fusionTitle As String = "Fusion (Fire, Light) - Level 2"
        Dim distortionTitle As String = "Distortion (Ice, Water) - Level 2"
        Dim fragmentationTitle As String = "Fragmentation (Wind, Lightning) - Level 2"
        Dim gravitationTitle As String = "Gravitation (Earth, Dark) - Level 2"
        Dim darknessTitle As String = "Darkness (Earth, Ice, Water, Dark) - Level 3"
        Dim lightTitle As String = "Light (Fire, Wind, Lightning, Light) - Level 3"

        ' advancedSkills positions 0 to 3 pair with the name tags (M), (R), (E) and (C) in the
        ' eligibility tests. Because each test Ors the tag checks together, a name carrying two
        ' tags would pass if either flag is set. A name with none of the four tags is always
        ' eligible.
        advancedEnspell1Flag = advancedSkills(0)
        advancedEnspell2Flag = advancedSkills(1)
        advancedEnlight1Flag = advancedSkills(2)
        advancedEndark1Flag = advancedSkills(3)

        ' Each entry must be a string, not Nothing, because Contains is called on it once a pair
        ' matches. The name comparison uses String.Equals, which is ordinal and case-sensitive, so
        ' "combo" would not select "Combo". All four entries are read even when only two steps are
        ' in use.
        Dim weaponSkillOne As String = selectedSkills(0)
        Dim weaponSkillTwo As String = selectedSkills(1)
        Dim weaponSkillThree As String = selectedSkills(2)
        Dim weaponSkillFour As String = selectedSkills(3)

        ' monsterWeakness must have at least eight entries, and they are read in this element
        ' order.
        Dim monsterWeaknessLight As Boolean = monsterWeakness(0)
        Dim monsterWeaknessFire As Boolean = monsterWeakness(1)
        Dim monsterWeaknessLightning As Boolean = monsterWeakness(2)
        Dim monsterWeaknessWind As Boolean = monsterWeakness(3)
        Dim monsterWeaknessDark As Boolean = monsterWeakness(4)
        Dim monsterWeaknessEarth As Boolean = monsterWeakness(5)
        Dim monsterWeaknessIce As Boolean = monsterWeakness(6)
        Dim monsterWeaknessWater As Boolean = monsterWeakness(7)
        ' True when any weakness is set. With none set, the final filters show every element that
        ' has lines. With some set, an element is shown only if one of its own elements is
        ' flagged.
        Dim monsterWeaknessBoolean As Boolean = monsterWeaknessLight Or
                                                monsterWeaknessFire Or
                                                monsterWeaknessLightning Or
                                                monsterWeaknessWind Or
                                                monsterWeaknessDark Or
                                                monsterWeaknessEarth Or
                                                monsterWeaknessIce Or
                                                monsterWeaknessWater

        ' A third or fourth array whose first display name is empty switches that step off. An
        ' unset Nothing entry compares equal to "" under Visual Basic string rules, so it switches
        ' the step off too. Both arrays must still exist with at least one row, since element (0,
        ' 0) is read here. With step three off, step four is never reached, because its loop sits
        ' inside step three's.
        If weaponTypeThree(0, 0) = "" Then allowWS3 = False
        If weaponTypeFour(0, 0) = "" Then allowWS4 = False

        ' Every skill of the first array is paired with every skill of the second. The work grows
        ' with the product of the array sizes, multiplied again by the third and fourth sizes when
        ' those steps are on. If the same array is passed twice, a skill is also paired with
        ' itself.
        For WS1Count As Integer = 0 To weaponTypeOne.GetUpperBound(0) Step 1


            For WS2Count As Integer = 0 To weaponTypeTwo.GetUpperBound(0) Step 1
                ' Reset for each pair of skills, so each pair records at most one two-skill chain.
                weaponSearchCount = 0


                ' Levels are property columns 1 to 3. The loops try first-skill properties in
                ' column order, and for each one every second-skill property, then chain rows 0 to
                ' 13, keeping only the first hit. Shoulder Tackle (Reverberation, Impaction)
                ' followed by Tornado Kick (Induration, Impaction, Detonation) matches
                ' "Reverberation>Induration" at levels 1 and 1. The Impaction result from the
                ' second skill's column 2 is therefore never recorded.
                For WS1Level As Integer = 1 To 3 Step 1

                    ' Each inner loop checks the flag before doing any work, so setting it to 1 at
                    ' any depth unwinds the level and row loops on their next pass without needing
                    ' a GoTo.
                    If weaponSearchCount = 1 Then Exit For

                    For WS2Level As Integer = 1 To 3 Step 1

                        If weaponSearchCount = 1 Then Exit For


                        ' GetUpperBound(0) is 13 here, so every chain row is tried for the current
                        ' property pair.
                        For skillChainElementCount As Integer = 0 To SkillchainElements.GetUpperBound(0) Step 1

                            If weaponSearchCount = 1 Then Exit For


                            ' All of these must hold. The property pair must appear in this chain
                            ' row. Each skill must be the one selected for its step, or the step
                            ' must accept any skill. Each skill's tag, if it has one, must be
                            ' enabled by the matching advancedSkills flag. The pair test comes
                            ' first and the rest follow AndAlso, so the name and tag tests are
                            ' skipped whenever the pair does not chain.
                            If SkillchainElements(skillChainElementCount, 1).Contains(weaponTypeOne(WS1Count, WS1Level) & ">" & weaponTypeTwo(WS2Count, WS2Level)) AndAlso
                              (((weaponSkillOne.Contains("Any Weapon Skill")) Or (weaponSkillOne.Equals(weaponTypeOne(WS1Count, 0)))) And
                              ((weaponSkillTwo.Contains("Any Weapon Skill")) Or (weaponSkillTwo.Equals(weaponTypeTwo(WS2Count, 0))))) AndAlso
                              (((weaponTypeOne(WS1Count, 0).Contains("(M)") And advancedEnspell1Flag) Or (weaponTypeOne(WS1Count, 0).Contains("(R)") And advancedEnspell2Flag) Or (weaponTypeOne(WS1Count, 0).Contains("(E)") And advancedEnlight1Flag) Or (weaponTypeOne(WS1Count, 0).Contains("(C)") And advancedEndark1Flag) Or
                              (Not weaponTypeOne(WS1Count, 0).Contains("(M)") And Not weaponTypeOne(WS1Count, 0).Contains("(R)") And Not weaponTypeOne(WS1Count, 0).Contains("(E)") And Not weaponTypeOne(WS1Count, 0).Contains("(C)"))) And
                              ((weaponTypeTwo(WS2Count, 0).Contains("(M)") And advancedEnspell1Flag) Or (weaponTypeTwo(WS2Count, 0).Contains("(R)") And advancedEnspell2Flag) Or (weaponTypeTwo(WS2Count, 0).Contains("(E)") And advancedEnlight1Flag) Or (weaponTypeTwo(WS2Count, 0).Contains("(C)") And advancedEndark1Flag) Or
                              (Not weaponTypeTwo(WS2Count, 0).Contains("(M)") And Not weaponTypeTwo(WS2Count, 0).Contains("(R)") And Not weaponTypeTwo(WS2Count, 0).Contains("(E)") And Not weaponTypeTwo(WS2Count, 0).Contains("(C)")))) Then

                                ' The three-skill search starts only from a valid two-skill chain,
                                ' so every three-skill result extends a two-skill chain that is
                                ' also recorded below.
                                If allowWS3 = True Then
                                    ' Turns the matched row index into its element name. The cases
                                    ' follow the row order of BuildSkillChainElements, so index 0
                                    ' gives Liquefaction and index 13 gives Light.
                                    Select Case skillChainElementCount
                                        Case 0
                                            maxLevel2String = Liquefaction
                                        Case 1
                                            maxLevel2String = Detonation
                                        Case 2
                                            maxLevel2String = Scission
                                        Case 3
                                            maxLevel2String = Reverberation
                                        Case 4
                                            maxLevel2String = Impaction
                                        Case 5
                                            maxLevel2String = Compression
                                        Case 6
                                            maxLevel2String = Induration
                                        Case 7
                                            maxLevel2String = Transfixion
                                        Case 8
                                            maxLevel2String = Gravitation
                                        Case 9
                                            maxLevel2String = Fragmentation
                                        Case 10
                                            maxLevel2String = Distortion
                                        Case 11
                                            maxLevel2String = Fusion
                                        Case 12
                                            maxLevel2String = Darkness
                                        Case 13
                                            maxLevel2String = Light
                                    End Select

                                    ' Every skill of the third array is tried against the element
                                    ' just formed. Each third skill gets its own reset of the flag
                                    ' and can add at most one three-skill line.
                                    For WS3Count As Integer = 0 To weaponTypeThree.GetUpperBound(0) Step 1
                                        weaponSearchCount = 0

                                        For WS3Level As Integer = 1 To 3 Step 1

                                            If weaponSearchCount = 1 Then Exit For

                                            ' Tries every chain row against the step-two element
                                            ' paired with each property of the third skill in
                                            ' turn.
                                            For SearchCount As Integer = 0 To SkillchainElements.GetUpperBound(0) Step 1

                                                If weaponSearchCount = 1 Then Exit For

                                                ' The pattern pairs the element from steps one and
                                                ' two with a property of the third skill. For
                                                ' example, Liquefaction followed by Wasp Sting's
                                                ' Scission matches "Liquefaction>Scission" in row 2.
                                                ' The exclusion compares the three raw properties:
                                                ' Light, Light, Light forms Light at step two
                                                ' through "Light>Light" and would match the same
                                                ' pair again. That sequence and its Darkness twin
                                                ' are therefore dropped.
                                                If SkillchainElements(SearchCount, 1).Contains(maxLevel2String & ">" & weaponTypeThree(WS3Count, WS3Level)) And
                                                  Not ((weaponTypeOne(WS1Count, WS1Level) & ">" & weaponTypeTwo(WS2Count, WS2Level) & ">" & weaponTypeThree(WS3Count, WS3Level)) = "Light>Light>Light" Or
                                                          (weaponTypeOne(WS1Count, WS1Level) & ">" & weaponTypeTwo(WS2Count, WS2Level) & ">" & weaponTypeThree(WS3Count, WS3Level)) = "Darkness>Darkness>Darkness") AndAlso
                                                  (((weaponSkillThree.Contains("Any Weapon Skill")) Or (weaponSkillThree.Equals(weaponTypeThree(WS3Count, 0))))) AndAlso
                                                  ((weaponTypeThree(WS3Count, 0).Contains("(M)") And advancedEnspell1Flag) Or (weaponTypeThree(WS3Count, 0).Contains("(R)") And advancedEnspell2Flag) Or (weaponTypeThree(WS3Count, 0).Contains("(E)") And advancedEnlight1Flag) Or (weaponTypeThree(WS3Count, 0).Contains("(C)") And advancedEndark1Flag) Or
                                                  (Not weaponTypeThree(WS3Count, 0).Contains("(M)") And Not weaponTypeThree(WS3Count, 0).Contains("(R)") And Not weaponTypeThree(WS3Count, 0).Contains("(E)") And Not weaponTypeThree(WS3Count, 0).Contains("(C)"))) Then

                                                    ' Step four runs only after step three matched,
                                                    ' mirroring how step three depends on step two.
                                                    If allowWS4 = True Then
                                                        ' Same index-to-name mapping as for step two. The
                                                        ' result leads the fourth lookup.
                                                        Select Case SearchCount
                                                            Case 0
                                                                maxLevelString = Liquefaction
                                                            Case 1
                                                                maxLevelString = Detonation
                                                            Case 2
                                                                maxLevelString = Scission
                                                            Case 3
                                                                maxLevelString = Reverberation
                                                            Case 4
                                                                maxLevelString = Impaction
                                                            Case 5
                                                                maxLevelString = Compression
                                                            Case 6
                                                                maxLevelString = Induration
                                                            Case 7
                                                                maxLevelString = Transfixion
                                                            Case 8
                                                                maxLevelString = Gravitation
                                                            Case 9
                                                                maxLevelString = Fragmentation
                                                            Case 10
                                                                maxLevelString = Distortion
                                                            Case 11
                                                                maxLevelString = Fusion
                                                            Case 12
                                                                maxLevelString = Darkness
                                                            Case 13
                                                                maxLevelString = Light
                                                        End Select

                                                        ' Reset for each fourth skill, so each fourth skill
                                                        ' adds at most one four-skill line for this
                                                        ' three-skill chain.
                                                        For WS4Count As Integer = 0 To weaponTypeFour.GetUpperBound(0) Step 1
                                                            weaponSearchCount = 0

                                                            ' Fourth-step levels and rows follow the same
                                                            ' first-hit rule as the earlier steps.
                                                            For WS4Level As Integer = 1 To 3 Step 1
                                                                If weaponSearchCount = 1 Then Exit For

                                                                For SearchCount2 As Integer = 0 To SkillchainElements.GetUpperBound(0) Step 1
                                                                    If weaponSearchCount = 1 Then Exit For

                                                                    ' Looks for the element from steps one to three
                                                                    ' followed by a property of the fourth skill. Two
                                                                    ' exclusions apply. The first is the raw properties
                                                                    ' of skills two to four spelling Light, Light, Light
                                                                    ' or Darkness three times. The second is the
                                                                    ' step-two element followed by the raw properties of
                                                                    ' skills three and four spelling the same. Selection
                                                                    ' and tag gating work as in the earlier steps.
                                                                    If SkillchainElements(SearchCount2, 1).Contains(maxLevelString & ">" & weaponTypeFour(WS4Count, WS4Level)) _
                                                                      And Not ((weaponTypeTwo(WS2Count, WS2Level) & ">" & weaponTypeThree(WS3Count, WS3Level) & ">" & weaponTypeFour(WS4Count, WS4Level)) = "Light>Light>Light" Or
                                                                              (weaponTypeTwo(WS2Count, WS2Level) & ">" & weaponTypeThree(WS3Count, WS3Level) & ">" & weaponTypeFour(WS4Count, WS4Level)) = "Darkness>Darkness>Darkness" Or
                                                                              (maxLevel2String & ">" & weaponTypeThree(WS3Count, WS3Level) & ">" & weaponTypeFour(WS4Count, WS4Level)) = "Light>Light>Light" Or
                                                                              (maxLevel2String & ">" & weaponTypeThree(WS3Count, WS3Level) & ">" & weaponTypeFour(WS4Count, WS4Level)) = "Darkness>Darkness>Darkness") _
                                                                      AndAlso (((weaponSkillFour.Contains("Any Weapon Skill")) Or (weaponSkillFour.Equals(weaponTypeFour(WS4Count, 0))))) _
                                                                      AndAlso ((weaponTypeFour(WS4Count, 0).Contains("(M)") And advancedEnspell1Flag) Or (weaponTypeFour(WS4Count, 0).Contains("(R)") And advancedEnspell2Flag) Or (weaponTypeFour(WS4Count, 0).Contains("(E)") And advancedEnlight1Flag) Or (weaponTypeFour(WS4Count, 0).Contains("(C)") And advancedEndark1Flag) Or
                                                                      (Not weaponTypeFour(WS4Count, 0).Contains("(M)") And Not weaponTypeFour(WS4Count, 0).Contains("(R)") And Not weaponTypeFour(WS4Count, 0).Contains("(E)") And Not weaponTypeFour(WS4Count, 0).Contains("(C)"))) Then

                                                                        ' Records the whole sequence by display name under
                                                                        ' the element the fourth step produces, indented
                                                                        ' four spaces and joined with " > ". Combo, Burning
                                                                        ' Blade, Wasp Sting, Gust Slash goes Liquefaction,
                                                                        ' then Scission through "Liquefaction>Scission",
                                                                        ' then Detonation through "Scission>Detonation", so
                                                                        ' it is filed under Detonation.
                                                                        Select Case SearchCount2
                                                                            Case 0 '<<Liquefaction
                                                                                liquefactionTStep = liquefactionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 1 '<<Detonation
                                                                                detonationTStep = detonationTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 2 '<<Scission
                                                                                scissionTStep = scissionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 3 '<<Reverberation
                                                                                reverberationTStep = reverberationTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 4 '<<Impaction
                                                                                impactionTStep = impactionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 5 '<<Compression
                                                                                compressionTStep = compressionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 6 '<<Induration
                                                                                indurationTStep = indurationTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 7 '<<Transfixion
                                                                                transfixionTStep = transfixionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 8 '<<Gravitation
                                                                                gravitationTStep = gravitationTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 9 '<<Fragmentation
                                                                                fragmentationTStep = fragmentationTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 10 '<<Distortion
                                                                                distortionTStep = distortionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 11 '<<Fusion
                                                                                fusionTStep = fusionTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 12 '<<Darkness
                                                                                darknessTStep = darknessTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf
                                                                            Case 13 '<<Light
                                                                                lightTStep = lightTStep & Space(4) &
                                                                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                                                                           weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                                           weaponTypeThree(WS3Count, 0) & " > " &
                                                                                                           weaponTypeFour(WS4Count, 0) & vbCrLf

                                                                        End Select
                                                                        ' Stops the row and level loops for this fourth
                                                                        ' skill. The next WS4Count resets the flag.
                                                                        weaponSearchCount = 1


                                                                    End If
                                                                Next SearchCount2

                                                            Next WS4Level

                                                        Next WS4Count

                                                    End If

                                                    ' Records the three-skill chain whether or not any
                                                    ' fourth skill extended it, so a three-skill line
                                                    ' and its four-skill extensions can both appear.
                                                    Select Case SearchCount
                                                        Case 0 '<<Liquefaction
                                                            ' Combo, Burning Blade, Wasp Sting is filed here
                                                            ' under Scission, because the third step matched
                                                            ' "Liquefaction>Scission" in row 2.
                                                            liquefactionDStep = liquefactionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 1 '<<Detonation
                                                            detonationDStep = detonationDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 2 '<<Scission
                                                            scissionDStep = scissionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 3 '<<Reverberation
                                                            reverberationDStep = reverberationDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 4 '<<Impaction
                                                            impactionDStep = impactionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 5 '<<Compression
                                                            compressionDStep = compressionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 6 '<<Induration
                                                            indurationDStep = indurationDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 7 '<<Transfixion
                                                            transfixionDStep = transfixionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 8 '<<Gravitation
                                                            gravitationDStep = gravitationDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 9 '<<Fragmentation
                                                            fragmentationDStep = fragmentationDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 10 '<<Distortion
                                                            distortionDStep = distortionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 11 '<<Fusion
                                                            fusionDStep = fusionDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 12 '<<Darkness
                                                            darknessDStep = darknessDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf
                                                        Case 13 '<<Light
                                                            lightDStep = lightDStep & Space(4) &
                                                                                       weaponTypeOne(WS1Count, 0) & " > " &
                                                                                       weaponTypeTwo(WS2Count, 0) & " > " &
                                                                                       weaponTypeThree(WS3Count, 0) & vbCrLf

                                                    End Select

                                                    ' Needed after the fourth-step loop, which leaves
                                                    ' the flag at 0 whenever the last fourth skill did
                                                    ' not match. Without this line the WS3Level and
                                                    ' SearchCount loops would keep going and could
                                                    ' record the same third skill again under another
                                                    ' property or element.
                                                    weaponSearchCount = 1

                                                End If

                                            Next SearchCount

                                        Next WS3Level

                                    Next WS3Count

                                End If


                                ' Records the two-skill chain regardless of what steps three and
                                ' four found.
                                Select Case skillChainElementCount
                                    Case 0 '<<Liquefaction
                                        ' Combo followed by Burning Blade is written here as "
                                        ' Combo > Burning Blade" plus a line break.
                                        liquefactionStep = liquefactionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 1 '<<Detonation
                                        detonationStep = detonationStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 2 '<<Scission
                                        scissionStep = scissionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 3 '<<Reverberation
                                        reverberationStep = reverberationStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 4 '<<Impaction
                                        impactionStep = impactionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 5 '<<Compression
                                        compressionStep = compressionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 6 '<<Induration
                                        indurationStep = indurationStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 7 '<<Transfixion
                                        transfixionStep = transfixionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 8 '<<Gravitation
                                        gravitationStep = gravitationStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 9 '<<Fragmentation
                                        fragmentationStep = fragmentationStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 10 '<<Distortion
                                        distortionStep = distortionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 11 '<<Fusion
                                        fusionStep = fusionStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 12 '<<Darkness
                                        darknessStep = darknessStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf
                                    Case 13 '<<Light
                                        lightStep = lightStep & Space(4) &
                                                           weaponTypeOne(WS1Count, 0) & " > " &
                                                           weaponTypeTwo(WS2Count, 0) & vbCrLf

                                End Select

                                ' Restores the flag after the step-three loop may have left it at
                                ' 0. This stops the level and row loops for this pair, so no
                                ' second two-skill line is written for the same two skills.
                                weaponSearchCount = 1
                            End If

                        Next skillChainElementCount

                    Next WS2Level

                Next WS1Level

                weaponSearchCount = 1
            Next WS2Count

        Next WS1Count



        ' Each section lists longer chains first: four-skill lines from skillchainSteps(2), then
        ' three-skill lines from (1), then two-skill lines from (0). A disabled chain length was
        ' still searched; its lines are simply left out here.
        If skillchainSteps(2) = True Then
            liquefactionTotal &= liquefactionTStep
            detonationTotal &= detonationTStep
            scissionTotal &= scissionTStep
            reverberationTotal &= reverberationTStep
            impactionTotal &= impactionTStep
            compressionTotal &= compressionTStep
            indurationTotal &= indurationTStep
            transfixionTotal &= transfixionTStep
            gravitationTotal &= gravitationTStep
            fragmentationTotal &= fragmentationTStep
            distortionTotal &= distortionTStep
            fusionTotal &= fusionTStep
            darknessTotal &= darknessTStep
            lightTotal &= lightTStep
        End If
        If skillchainSteps(1) = True Then
            liquefactionTotal &= liquefactionDStep
            detonationTotal &= detonationDStep
            scissionTotal &= scissionDStep
            reverberationTotal &= reverberationDStep
            impactionTotal &= impactionDStep
            compressionTotal &= compressionDStep
            indurationTotal &= indurationDStep
            transfixionTotal &= transfixionDStep
            gravitationTotal &= gravitationDStep
            fragmentationTotal &= fragmentationDStep
            distortionTotal &= distortionDStep
            fusionTotal &= fusionDStep
            darknessTotal &= darknessDStep
            lightTotal &= lightDStep
        End If
        ' Two-skill lines come last. In the Liquefaction section, a line such as "    Combo >
        ' Burning Blade" follows any longer chains that ended on Liquefaction.
        If skillchainSteps(0) = True Then
            liquefactionTotal &= liquefactionStep
            detonationTotal &= detonationStep
            scissionTotal &= scissionStep
            reverberationTotal &= reverberationStep
            impactionTotal &= impactionStep
            compressionTotal &= compressionStep
            indurationTotal &= indurationStep
            transfixionTotal &= transfixionStep
            gravitationTotal &= gravitationStep
            fragmentationTotal &= fragmentationStep
            distortionTotal &= distortionStep
            fusionTotal &= fusionStep
            darknessTotal &= darknessStep
            lightTotal &= lightStep
        End If

        ' Sections are added in fixed order: level 3, then level 2, then level 1. Each is added
        ' only when it has lines, its level is enabled in chainLevels, and it passes the weakness
        ' test. And binds tighter than Or, so the test reads: no weakness set, or a weakness set
        ' and one of this element's own elements flagged. With only Fire flagged, Light, Fusion
        ' and Liquefaction can appear but Darkness cannot.
        If lightTotal <> "" And chainLevels(2) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessLight Or monsterWeaknessFire Or monsterWeaknessLightning Or monsterWeaknessWind)) Then
            ' Each section is the heading, a blank line, the indented lines and one more line
            ' break. Because every indented line already ends in a line break, consecutive
            ' sections are separated by one empty line.
            resultString &= lightTitle & vbCrLf & vbCrLf & lightTotal & vbCrLf
        End If
        ' Darkness shares the level 3 switch with Light and checks the four elements named in its
        ' heading.
        If darknessTotal <> "" And chainLevels(2) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessDark Or monsterWeaknessWater Or monsterWeaknessIce Or monsterWeaknessEarth)) Then
            resultString &= darknessTitle & vbCrLf & vbCrLf & darknessTotal & vbCrLf
        End If
        ' Report order comes from the sequence of these If blocks, not from the chain table. Level
        ' 2 and level 3 sections come out in the reverse of their row order, while level 1
        ' sections keep it.
        If fusionTotal <> "" And chainLevels(1) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessLight Or monsterWeaknessFire)) Then
            resultString &= fusionTitle & vbCrLf & vbCrLf & fusionTotal & vbCrLf
        End If
        ' With only Ice flagged, Distortion, Darkness and Induration can appear, while Fusion and
        ' Fragmentation cannot.
        If distortionTotal <> "" And chainLevels(1) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessIce Or monsterWeaknessWater)) Then
            resultString &= distortionTitle & vbCrLf & vbCrLf & distortionTotal & vbCrLf
        End If
        If fragmentationTotal <> "" And chainLevels(1) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessLightning Or monsterWeaknessWind)) Then
            resultString &= fragmentationTitle & vbCrLf & vbCrLf & fragmentationTotal & vbCrLf
        End If
        If gravitationTotal <> "" And chainLevels(1) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And (monsterWeaknessEarth Or monsterWeaknessDark)) Then
            resultString &= gravitationTitle & vbCrLf & vbCrLf & gravitationTotal & vbCrLf
        End If
        ' Level 1 sections use chainLevels(0) and each checks a single element.
        If liquefactionTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessFire) Then
            resultString &= liquefactionTitle & vbCrLf & vbCrLf & liquefactionTotal & vbCrLf
        End If
        If detonationTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessWind) Then
            resultString &= detonationTitle & vbCrLf & vbCrLf & detonationTotal & vbCrLf
        End If
        If scissionTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessEarth) Then
            resultString &= scissionTitle & vbCrLf & vbCrLf & scissionTotal & vbCrLf
        End If
        If reverberationTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessWater) Then
            resultString &= reverberationTitle & vbCrLf & vbCrLf & reverberationTotal & vbCrLf
        End If
        If impactionTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessLightning) Then
            resultString &= impactionTitle & vbCrLf & vbCrLf & impactionTotal & vbCrLf
        End If
        If compressionTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessDark) Then
            resultString &= compressionTitle & vbCrLf & vbCrLf & compressionTotal & vbCrLf
        End If
        If indurationTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessIce) Then
            resultString &= indurationTitle & vbCrLf & vbCrLf & indurationTotal & vbCrLf
        End If
        If transfixionTotal <> "" And chainLevels(0) = True And (monsterWeaknessBoolean = False Or monsterWeaknessBoolean And monsterWeaknessLight) Then
            resultString &= transfixionTitle & vbCrLf & vbCrLf & transfixionTotal & vbCrLf
        End If

        ' An empty result gives the caller no separate signal about whether nothing matched or
        ' everything was filtered out.
        Return resultString

    End Function

    ''' <summary>
    ''' Copies column 0 of a weapon-skill array into a new one-dimensional array with the same upper
    ''' bound. HandToHandWeaponSkills, with upper bound 14, gives fifteen display names in row
    ''' order. Property columns are not copied, and the source is only read. Called on an unbuilt
    ''' array, it returns Nothing entries.
    ''' </summary>
    Friend Function ReturnWeaponSkillList(ByRef weaponType(,) As String) As String()

        ' Declared with the source's upper bound, which Visual Basic treats as the last index, so
        ' the two arrays line up one for one.
        Dim weaponSkillsList(weaponType.GetUpperBound(0)) As String

        For i As Integer = 0 To weaponType.GetUpperBound(0) Step 1

            ' Names keep their tags such as "(M)". A caller that passes a chosen name back in
            ' selectedSkills therefore gets the exact string the search compares against.
            weaponSkillsList(i) = weaponType(i, 0)

        Next i

        Return weaponSkillsList

    End Function

    ''' <summary>
    ''' Fills hand-to-hand rows 0 to 14. Row order is the display order from ReturnWeaponSkillList
    ''' and the search order in SearchSkillChainElements. Earlier rows of the first array therefore
    ''' produce earlier lines within each group of a report section.
    ''' </summary>
    Private Sub BuildHandToHandWeaponSkills()
        'Combo
        HandToHandWeaponSkills(0, 0) = "Combo"
        ' Single-property rows fill columns 2 and 3 with "NONE". "NONE" never forms a pair in the
        ' chain table, so only column 1 can chain.
        HandToHandWeaponSkills(0, 1) = Impaction
        HandToHandWeaponSkills(0, 2) = "NONE"
        HandToHandWeaponSkills(0, 3) = "NONE"


        'Shoulder Tackle
        HandToHandWeaponSkills(1, 0) = "Shoulder Tackle"
        HandToHandWeaponSkills(1, 1) = Reverberation
        ' For the same partner property, column 1 is tried before column 2. When both columns
        ' would chain, the column 1 result is the one reported.
        HandToHandWeaponSkills(1, 2) = Impaction
        HandToHandWeaponSkills(1, 3) = "NONE"


        'One Inch Punch
        HandToHandWeaponSkills(2, 0) = "One Inch Punch"
        HandToHandWeaponSkills(2, 1) = Compression
        HandToHandWeaponSkills(2, 2) = "NONE"
        HandToHandWeaponSkills(2, 3) = "NONE"


        'Backhand Blow
        HandToHandWeaponSkills(3, 0) = "Backhand Blow"
        HandToHandWeaponSkills(3, 1) = Detonation
        HandToHandWeaponSkills(3, 2) = "NONE"
        HandToHandWeaponSkills(3, 3) = "NONE"


        'Raging Fists
        HandToHandWeaponSkills(4, 0) = "Raging Fists"
        HandToHandWeaponSkills(4, 1) = Impaction
        HandToHandWeaponSkills(4, 2) = "NONE"
        HandToHandWeaponSkills(4, 3) = "NONE"


        'Spinning Attack
        HandToHandWeaponSkills(5, 0) = "Spinning Attack"
        HandToHandWeaponSkills(5, 1) = Liquefaction
        HandToHandWeaponSkills(5, 2) = Impaction
        HandToHandWeaponSkills(5, 3) = "NONE"


        'Howling Fist
        HandToHandWeaponSkills(6, 0) = "Howling Fist"
        HandToHandWeaponSkills(6, 1) = Transfixion
        HandToHandWeaponSkills(6, 2) = Impaction
        HandToHandWeaponSkills(6, 3) = "NONE"


        'Dragon Kick
        HandToHandWeaponSkills(7, 0) = "Dragon Kick"
        HandToHandWeaponSkills(7, 1) = Fragmentation
        HandToHandWeaponSkills(7, 2) = "NONE"
        HandToHandWeaponSkills(7, 3) = "NONE"


        'Asuran Fists
        HandToHandWeaponSkills(8, 0) = "Asuran Fists"
        HandToHandWeaponSkills(8, 1) = Gravitation
        HandToHandWeaponSkills(8, 2) = Liquefaction
        HandToHandWeaponSkills(8, 3) = "NONE"


        'Tornado Kick
        HandToHandWeaponSkills(9, 0) = "Tornado Kick"
        HandToHandWeaponSkills(9, 1) = Induration
        HandToHandWeaponSkills(9, 2) = Impaction
        ' One of the few rows with all three columns set. Column 3 is tried only after columns 1
        ' and 2 found no chain with the same partner property.
        HandToHandWeaponSkills(9, 3) = Detonation


        'Shijin Spiral
        HandToHandWeaponSkills(10, 0) = "Shijin Spiral"
        HandToHandWeaponSkills(10, 1) = Fusion
        HandToHandWeaponSkills(10, 2) = Reverberation
        HandToHandWeaponSkills(10, 3) = "NONE"


        'Stringing Pummel - M
        HandToHandWeaponSkills(11, 0) = "Stringing Pummel (M)"
        ' The "(M)" in the display name is what gates this row: the search uses it only when
        ' advancedSkills(0) is True. The tag lives in the name string, so renaming the row without
        ' it would make the skill always eligible.
        HandToHandWeaponSkills(11, 1) = Gravitation
        HandToHandWeaponSkills(11, 2) = Liquefaction
        HandToHandWeaponSkills(11, 3) = "NONE"


        'Ascetic's Fury - M
        HandToHandWeaponSkills(12, 0) = "Ascetic's Fury (M)"
        HandToHandWeaponSkills(12, 1) = Fusion
        HandToHandWeaponSkills(12, 2) = Transfixion
        HandToHandWeaponSkills(12, 3) = "NONE"


        'Final Heaven - R
        HandToHandWeaponSkills(13, 0) = "Final Heaven (R)"
        ' Tagged "(R)", so it is eligible only when advancedSkills(1) is True. Its Light property
        ' can meet another Light skill through the "Light>Light" pair in chain row 13.
        HandToHandWeaponSkills(13, 1) = Light
        HandToHandWeaponSkills(13, 2) = Fusion
        HandToHandWeaponSkills(13, 3) = "NONE"


        'Victory Smite - E
        HandToHandWeaponSkills(14, 0) = "Victory Smite (E)"
        ' Tagged "(E)", so it is gated by advancedSkills(2).
        HandToHandWeaponSkills(14, 1) = Light
        HandToHandWeaponSkills(14, 2) = Fragmentation
        HandToHandWeaponSkills(14, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills dagger rows 0 to 14. Rows 10 to 14 carry tags and are gated like the tagged
    ''' hand-to-hand rows.
    ''' </summary>
    Private Sub BuildDaggerWeaponSkills()
        'Wasp Sting
        DaggerWeaponSkills(0, 0) = "Wasp Sting"
        DaggerWeaponSkills(0, 1) = Scission
        DaggerWeaponSkills(0, 2) = "NONE"
        DaggerWeaponSkills(0, 3) = "NONE"


        'Gust Slash
        DaggerWeaponSkills(1, 0) = "Gust Slash"
        ' Wasp Sting followed by Gust Slash matches "Scission>Detonation" and is filed under
        ' Detonation.
        DaggerWeaponSkills(1, 1) = Detonation
        DaggerWeaponSkills(1, 2) = "NONE"
        DaggerWeaponSkills(1, 3) = "NONE"


        'Shadowstitch
        DaggerWeaponSkills(2, 0) = "Shadowswitch"
        DaggerWeaponSkills(2, 1) = Reverberation
        DaggerWeaponSkills(2, 2) = "NONE"
        DaggerWeaponSkills(2, 3) = "NONE"


        'Viper Bite
        DaggerWeaponSkills(3, 0) = "Viper Bite"
        DaggerWeaponSkills(3, 1) = Scission
        DaggerWeaponSkills(3, 2) = "NONE"
        DaggerWeaponSkills(3, 3) = "NONE"


        'Cyclone
        DaggerWeaponSkills(4, 0) = "Cyclone"
        DaggerWeaponSkills(4, 1) = Detonation
        ' Cyclone can open with Detonation or Impaction. Impaction is tried only after Detonation
        ' found nothing with the partner's same property.
        DaggerWeaponSkills(4, 2) = Impaction
        DaggerWeaponSkills(4, 3) = "NONE"


        'Dancing Edge
        DaggerWeaponSkills(5, 0) = "Dancing Edge"
        DaggerWeaponSkills(5, 1) = Scission
        DaggerWeaponSkills(5, 2) = Detonation
        DaggerWeaponSkills(5, 3) = "NONE"


        'Shark_Bite
        DaggerWeaponSkills(6, 0) = "Shark Bite"
        DaggerWeaponSkills(6, 1) = Fragmentation
        DaggerWeaponSkills(6, 2) = "NONE"
        DaggerWeaponSkills(6, 3) = "NONE"


        'Evisceration
        DaggerWeaponSkills(7, 0) = "Evisceration"
        DaggerWeaponSkills(7, 1) = Gravitation
        DaggerWeaponSkills(7, 2) = Transfixion
        DaggerWeaponSkills(7, 3) = "NONE"


        'Aeolian Edge
        DaggerWeaponSkills(8, 0) = "Aeolian Edge"
        DaggerWeaponSkills(8, 1) = Impaction
        DaggerWeaponSkills(8, 2) = Scission
        ' With three properties, this skill can open with Impaction, Scission or Detonation, tried
        ' in that order.
        DaggerWeaponSkills(8, 3) = Detonation


        'Exenterator
        DaggerWeaponSkills(9, 0) = "Exenterator"
        DaggerWeaponSkills(9, 1) = Fragmentation
        DaggerWeaponSkills(9, 2) = Scission
        DaggerWeaponSkills(9, 3) = "NONE"


        'Mordant Rime - M
        DaggerWeaponSkills(10, 0) = "Mordant Rime (M)"
        ' Mordant Rime (Fragmentation) followed by Phyrric Kleos (Distortion) matches
        ' "Fragmentation>Distortion" in row 10. Both names carry "(M)", so that chain appears only
        ' when advancedSkills(0) is True.
        DaggerWeaponSkills(10, 1) = Fragmentation
        DaggerWeaponSkills(10, 2) = Distortion
        DaggerWeaponSkills(10, 3) = "NONE"


        'Phyrric Kleos, M
        DaggerWeaponSkills(11, 0) = "Phyrric Kleos (M)"
        DaggerWeaponSkills(11, 1) = Distortion
        DaggerWeaponSkills(11, 2) = Scission
        DaggerWeaponSkills(11, 3) = "NONE"


        'Mandalic Stab
        DaggerWeaponSkills(12, 0) = "Mandalic Stab (M)"
        DaggerWeaponSkills(12, 1) = Fusion
        DaggerWeaponSkills(12, 2) = Compression
        DaggerWeaponSkills(12, 3) = "NONE"


        'Mercy Stroke - Darkness - R
        DaggerWeaponSkills(13, 0) = "Mercy Stroke (R)"
        ' Darkness as first property. Two such skills in a row match "Darkness>Darkness" in row
        ' 12, and the search's Darkness, Darkness, Darkness exclusion keeps a third step from
        ' repeating it.
        DaggerWeaponSkills(13, 1) = Darkness
        DaggerWeaponSkills(13, 2) = Gravitation
        DaggerWeaponSkills(13, 3) = "NONE"


        'Rudras Storm
        DaggerWeaponSkills(14, 0) = "Rudra's Storm (E)"
        DaggerWeaponSkills(14, 1) = Darkness
        DaggerWeaponSkills(14, 2) = Distortion
        DaggerWeaponSkills(14, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills sword rows 0 to 17, matching SwordWeaponSkillsTotal of 17. Rows 11 to 17 carry the
    ''' (M), (R), (E) and (C) tags.
    ''' </summary>
    Private Sub BuildSwordWeaponSkills()

        'Fast Blade
        SwordWeaponSkills(0, 0) = "Fast Blade"
        SwordWeaponSkills(0, 1) = Scission
        SwordWeaponSkills(0, 2) = "NONE"
        SwordWeaponSkills(0, 3) = "NONE"


        'Burning Blade
        SwordWeaponSkills(1, 0) = "Burning Blade"
        SwordWeaponSkills(1, 1) = Liquefaction
        SwordWeaponSkills(1, 2) = "NONE"
        SwordWeaponSkills(1, 3) = "NONE"


        'Red Lotus Blade
        SwordWeaponSkills(2, 0) = "Red Lotus Blade"
        ' Red Lotus Blade followed by Fast Blade (Scission) matches "Liquefaction>Scission" on
        ' column 1. Detonation in column 2 is tried only if that fails.
        SwordWeaponSkills(2, 1) = Liquefaction
        SwordWeaponSkills(2, 2) = Detonation
        SwordWeaponSkills(2, 3) = "NONE"


        'Flat Blade
        SwordWeaponSkills(3, 0) = "Flat Blade"
        SwordWeaponSkills(3, 1) = Impaction
        SwordWeaponSkills(3, 2) = "NONE"
        SwordWeaponSkills(3, 3) = "NONE"


        'Shining Blade
        SwordWeaponSkills(4, 0) = "Shining Blade"
        SwordWeaponSkills(4, 1) = Scission
        SwordWeaponSkills(4, 2) = "NONE"
        SwordWeaponSkills(4, 3) = "NONE"


        'Seraph Blade
        SwordWeaponSkills(5, 0) = "Seraph Blade"
        SwordWeaponSkills(5, 1) = Scission
        SwordWeaponSkills(5, 2) = "NONE"
        SwordWeaponSkills(5, 3) = "NONE"


        'Circle Blade
        SwordWeaponSkills(6, 0) = "Circle Blade"
        SwordWeaponSkills(6, 1) = Reverberation
        SwordWeaponSkills(6, 2) = Impaction
        SwordWeaponSkills(6, 3) = "NONE"


        'Vorpal Blade
        SwordWeaponSkills(7, 0) = "Vorpal Blade"
        SwordWeaponSkills(7, 1) = Scission
        SwordWeaponSkills(7, 2) = Impaction
        SwordWeaponSkills(7, 3) = "NONE"


        'Swift Blade
        SwordWeaponSkills(8, 0) = "Swift Blade"
        SwordWeaponSkills(8, 1) = Gravitation
        SwordWeaponSkills(8, 2) = "NONE"
        SwordWeaponSkills(8, 3) = "NONE"


        'Savage Blade
        SwordWeaponSkills(9, 0) = "Savage Blade"
        SwordWeaponSkills(9, 1) = Fragmentation
        SwordWeaponSkills(9, 2) = Scission
        SwordWeaponSkills(9, 3) = "NONE"


        'Requiescat
        SwordWeaponSkills(10, 0) = "Requiescat"
        SwordWeaponSkills(10, 1) = Gravitation
        SwordWeaponSkills(10, 2) = Scission
        SwordWeaponSkills(10, 3) = "NONE"


        'Death Blossom - Marchosias
        SwordWeaponSkills(11, 0) = "Death Blossom (M)"
        SwordWeaponSkills(11, 1) = Fragmentation
        SwordWeaponSkills(11, 2) = Distortion
        SwordWeaponSkills(11, 3) = "NONE"


        'Expiacion, M
        SwordWeaponSkills(12, 0) = "Expiacion (M)"
        SwordWeaponSkills(12, 1) = Distortion
        SwordWeaponSkills(12, 2) = Scission
        SwordWeaponSkills(12, 3) = "NONE"


        'Atonement (M)
        SwordWeaponSkills(13, 0) = "Atonement (M)"
        SwordWeaponSkills(13, 1) = Fusion
        SwordWeaponSkills(13, 2) = Reverberation
        SwordWeaponSkills(13, 3) = "NONE"


        'KOR, R
        SwordWeaponSkills(14, 0) = "Knights of Round (R)"
        ' Knights of Round followed by Chant du Cygne gives "Light>Light" and a Light chain. That
        ' chain needs both advancedSkills(1) and advancedSkills(2) set, one for each tag.
        SwordWeaponSkills(14, 1) = Light
        SwordWeaponSkills(14, 2) = Fusion
        SwordWeaponSkills(14, 3) = "NONE"


        'Chant du Cygne, E
        SwordWeaponSkills(15, 0) = "Chant du Cygne (E)"
        SwordWeaponSkills(15, 1) = Light
        SwordWeaponSkills(15, 2) = Distortion
        SwordWeaponSkills(15, 3) = "NONE"

        'Glory Slash, C
        SwordWeaponSkills(16, 0) = "Glory Slash (C)"
        ' Only these two sword rows carry "(C)", so advancedSkills(3) affects nothing else in
        ' these tables.
        SwordWeaponSkills(16, 1) = Light
        SwordWeaponSkills(16, 2) = Fusion
        SwordWeaponSkills(16, 3) = "NONE"

        'Uriel Blade, C
        SwordWeaponSkills(17, 0) = "Uriel Blade (C)"
        SwordWeaponSkills(17, 1) = Light
        SwordWeaponSkills(17, 2) = Fragmentation
        SwordWeaponSkills(17, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills great sword rows 0 to 12.
    ''' </summary>
    Private Sub BuildGreatSwordWeaponSkills()
        'Hard Slash
        GreatSwordWeaponSkills(0, 0) = "Hard Slash"
        GreatSwordWeaponSkills(0, 1) = Scission
        GreatSwordWeaponSkills(0, 2) = "NONE"
        GreatSwordWeaponSkills(0, 3) = "NONE"


        'Power Slash
        GreatSwordWeaponSkills(1, 0) = "Power Slash"
        ' Power Slash (Transfixion) followed by Hard Slash (Scission) matches
        ' "Transfixion>Scission" in row 10, a level 2 Distortion result from two single-property
        ' skills.
        GreatSwordWeaponSkills(1, 1) = Transfixion
        GreatSwordWeaponSkills(1, 2) = "NONE"
        GreatSwordWeaponSkills(1, 3) = "NONE"


        'Frostbite
        GreatSwordWeaponSkills(2, 0) = "Frostbite"
        GreatSwordWeaponSkills(2, 1) = Induration
        GreatSwordWeaponSkills(2, 2) = "NONE"
        GreatSwordWeaponSkills(2, 3) = "NONE"


        'Freezebite
        GreatSwordWeaponSkills(3, 0) = "Freezebite"
        GreatSwordWeaponSkills(3, 1) = Induration
        GreatSwordWeaponSkills(3, 2) = Detonation
        GreatSwordWeaponSkills(3, 3) = "NONE"


        'Shockwave
        GreatSwordWeaponSkills(4, 0) = "Shockwave"
        GreatSwordWeaponSkills(4, 1) = Reverberation
        GreatSwordWeaponSkills(4, 2) = "NONE"
        GreatSwordWeaponSkills(4, 3) = "NONE"


        'Crescent_Moon
        GreatSwordWeaponSkills(5, 0) = "Crescent Moon"
        GreatSwordWeaponSkills(5, 1) = Scission
        GreatSwordWeaponSkills(5, 2) = "NONE"
        GreatSwordWeaponSkills(5, 3) = "NONE"


        'Sickle Moon
        GreatSwordWeaponSkills(6, 0) = "Sickle Moon"
        GreatSwordWeaponSkills(6, 1) = Scission
        GreatSwordWeaponSkills(6, 2) = Impaction
        GreatSwordWeaponSkills(6, 3) = "NONE"


        'Spinning Slash
        GreatSwordWeaponSkills(7, 0) = "Spinning Slash"
        GreatSwordWeaponSkills(7, 1) = Fragmentation
        GreatSwordWeaponSkills(7, 2) = "NONE"
        GreatSwordWeaponSkills(7, 3) = "NONE"


        'Ground Strike
        GreatSwordWeaponSkills(8, 0) = "Ground Strike"
        GreatSwordWeaponSkills(8, 1) = Fragmentation
        GreatSwordWeaponSkills(8, 2) = Distortion
        GreatSwordWeaponSkills(8, 3) = "NONE"


        'Herculean Slash
        GreatSwordWeaponSkills(9, 0) = "Herculean Slash"
        GreatSwordWeaponSkills(9, 1) = Induration
        GreatSwordWeaponSkills(9, 2) = Impaction
        ' Herculean Slash sets all three columns, so it can open with Induration, Impaction or
        ' Detonation, tried in that order.
        GreatSwordWeaponSkills(9, 3) = Detonation


        'Resolution
        GreatSwordWeaponSkills(10, 0) = "Resolution"
        GreatSwordWeaponSkills(10, 1) = Fragmentation
        GreatSwordWeaponSkills(10, 2) = Scission
        GreatSwordWeaponSkills(10, 3) = "NONE"


        'Scourge - R
        GreatSwordWeaponSkills(11, 0) = "Scourge (R)"
        ' Scourge and Torcleaver both open with Light, and their tags (R) and (E) are gated
        ' separately.
        GreatSwordWeaponSkills(11, 1) = Light
        GreatSwordWeaponSkills(11, 2) = Fusion
        GreatSwordWeaponSkills(11, 3) = "NONE"


        'Torcleaver - E
        GreatSwordWeaponSkills(12, 0) = "Torcleaver (E)"
        GreatSwordWeaponSkills(12, 1) = Light
        GreatSwordWeaponSkills(12, 2) = Distortion
        GreatSwordWeaponSkills(12, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills axe rows 0 to 13. Rows 11 to 13 are tagged.
    ''' </summary>
    Private Sub BuildAxeWeaponSkills()
        'Raging Axe
        AxeWeaponSkills(0, 0) = "Raging Axe"
        AxeWeaponSkills(0, 1) = Detonation
        AxeWeaponSkills(0, 2) = Impaction
        AxeWeaponSkills(0, 3) = "NONE"


        'Smash Axe
        AxeWeaponSkills(1, 0) = "Smash Axe"
        ' Smash Axe followed by Raging Axe first tries "Induration>Detonation", which is in no
        ' row. The search then moves to Raging Axe's column 2 and matches "Induration>Impaction"
        ' in row 4.
        AxeWeaponSkills(1, 1) = Induration
        AxeWeaponSkills(1, 2) = Reverberation
        AxeWeaponSkills(1, 3) = "NONE"


        'Gale Axe
        AxeWeaponSkills(2, 0) = "Gale Axe"
        AxeWeaponSkills(2, 1) = Detonation
        AxeWeaponSkills(2, 2) = "NONE"
        AxeWeaponSkills(2, 3) = "NONE"


        'Avalanche Axe
        AxeWeaponSkills(3, 0) = "Avalanche Axe"
        AxeWeaponSkills(3, 1) = Scission
        AxeWeaponSkills(3, 2) = Impaction
        AxeWeaponSkills(3, 3) = "NONE"


        'Spinning Axe
        AxeWeaponSkills(4, 0) = "Spinning Axe"
        AxeWeaponSkills(4, 1) = Liquefaction
        AxeWeaponSkills(4, 2) = Scission
        ' All three columns set. This row is one of the widest openers in the axe table.
        AxeWeaponSkills(4, 3) = Impaction


        'Rampage
        AxeWeaponSkills(5, 0) = "Rampage"
        AxeWeaponSkills(5, 1) = Scission
        AxeWeaponSkills(5, 2) = "NONE"
        AxeWeaponSkills(5, 3) = "NONE"


        'Calamity
        AxeWeaponSkills(6, 0) = "Calamity"
        AxeWeaponSkills(6, 1) = Scission
        AxeWeaponSkills(6, 2) = Impaction
        AxeWeaponSkills(6, 3) = "NONE"


        'Mistral Axe
        AxeWeaponSkills(7, 0) = "Mistral Axe"
        AxeWeaponSkills(7, 1) = Fusion
        AxeWeaponSkills(7, 2) = "NONE"
        AxeWeaponSkills(7, 3) = "NONE"


        'Decimation
        AxeWeaponSkills(8, 0) = "Decimation"
        AxeWeaponSkills(8, 1) = Fusion
        AxeWeaponSkills(8, 2) = Reverberation
        AxeWeaponSkills(8, 3) = "NONE"


        'Bora Axe
        AxeWeaponSkills(9, 0) = "Bora Axe"
        AxeWeaponSkills(9, 1) = Scission
        AxeWeaponSkills(9, 2) = Detonation
        AxeWeaponSkills(9, 3) = "NONE"


        'Ruinator
        AxeWeaponSkills(10, 0) = "Ruinator"
        AxeWeaponSkills(10, 1) = Distortion
        AxeWeaponSkills(10, 2) = Detonation
        AxeWeaponSkills(10, 3) = "NONE"


        'Primal Rend - M
        AxeWeaponSkills(11, 0) = "Primal Rend (M)"
        AxeWeaponSkills(11, 1) = Gravitation
        AxeWeaponSkills(11, 2) = Reverberation
        AxeWeaponSkills(11, 3) = "NONE"


        'Onslaught - R
        AxeWeaponSkills(12, 0) = "Onslaught (R)"
        ' Onslaught and Cloudsplitter open with Darkness under different tags, so pairing them
        ' needs both advancedSkills(1) and advancedSkills(2).
        AxeWeaponSkills(12, 1) = Darkness
        AxeWeaponSkills(12, 2) = Gravitation
        AxeWeaponSkills(12, 3) = "NONE"


        'Cloudsplitter - E
        AxeWeaponSkills(13, 0) = "Cloudsplitter (E)"
        AxeWeaponSkills(13, 1) = Darkness
        AxeWeaponSkills(13, 2) = Fragmentation
        AxeWeaponSkills(13, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills great axe rows 0 to 13.
    ''' </summary>
    Private Sub BuildGreatAxeWeaponSkills()
        'Shield Break
        GreatAxeWeaponSkills(0, 0) = "Shield Break"
        ' Shield Break followed by Steel Cyclone first tries "Impaction>Distortion", which is in
        ' no row. It then matches "Impaction>Detonation" on Steel Cyclone's column 2 and is filed
        ' under Detonation.
        GreatAxeWeaponSkills(0, 1) = Impaction
        GreatAxeWeaponSkills(0, 2) = "NONE"
        GreatAxeWeaponSkills(0, 3) = "NONE"


        'Iron Tempest
        GreatAxeWeaponSkills(1, 0) = "Iron Tempest"
        GreatAxeWeaponSkills(1, 1) = Scission
        GreatAxeWeaponSkills(1, 2) = "NONE"
        GreatAxeWeaponSkills(1, 3) = "NONE"


        'Sturmwind
        GreatAxeWeaponSkills(2, 0) = "Sturmwind"
        GreatAxeWeaponSkills(2, 1) = Reverberation
        GreatAxeWeaponSkills(2, 2) = Scission
        GreatAxeWeaponSkills(2, 3) = "NONE"


        'Armor Break
        GreatAxeWeaponSkills(3, 0) = "Armor Break"
        GreatAxeWeaponSkills(3, 1) = Impaction
        GreatAxeWeaponSkills(3, 2) = "NONE"
        GreatAxeWeaponSkills(3, 3) = "NONE"


        'Keen Edge
        GreatAxeWeaponSkills(4, 0) = "Keen Edge"
        GreatAxeWeaponSkills(4, 1) = Compression
        GreatAxeWeaponSkills(4, 2) = "NONE"
        GreatAxeWeaponSkills(4, 3) = "NONE"


        'Weapon Break
        GreatAxeWeaponSkills(5, 0) = "Weapon Break"
        GreatAxeWeaponSkills(5, 1) = Impaction
        GreatAxeWeaponSkills(5, 2) = "NONE"
        GreatAxeWeaponSkills(5, 3) = "NONE"


        'Raging Rush
        GreatAxeWeaponSkills(6, 0) = "Raging Rush"
        GreatAxeWeaponSkills(6, 1) = Induration
        GreatAxeWeaponSkills(6, 2) = Reverberation
        GreatAxeWeaponSkills(6, 3) = "NONE"


        'Full Break
        GreatAxeWeaponSkills(7, 0) = "Full Break"
        GreatAxeWeaponSkills(7, 1) = Distortion
        GreatAxeWeaponSkills(7, 2) = "NONE"
        GreatAxeWeaponSkills(7, 3) = "NONE"


        'Steel Cyclone
        GreatAxeWeaponSkills(8, 0) = "Steel Cyclone"
        GreatAxeWeaponSkills(8, 1) = Distortion
        GreatAxeWeaponSkills(8, 2) = Detonation
        GreatAxeWeaponSkills(8, 3) = "NONE"


        'Fell Cleave
        GreatAxeWeaponSkills(9, 0) = "Fell Cleave"
        GreatAxeWeaponSkills(9, 1) = Impaction
        GreatAxeWeaponSkills(9, 2) = Scission
        ' Fell Cleave sets all three columns: Impaction, Scission, then Detonation.
        GreatAxeWeaponSkills(9, 3) = Detonation


        'Upheaval
        GreatAxeWeaponSkills(10, 0) = "Upheaval"
        GreatAxeWeaponSkills(10, 1) = Fusion
        GreatAxeWeaponSkills(10, 2) = Compression
        GreatAxeWeaponSkills(10, 3) = "NONE"


        'King's Justice - M
        GreatAxeWeaponSkills(11, 0) = "King's Justice (M)"
        GreatAxeWeaponSkills(11, 1) = Fragmentation
        GreatAxeWeaponSkills(11, 2) = Scission
        GreatAxeWeaponSkills(11, 3) = "NONE"


        'Metatron Torment - R
        GreatAxeWeaponSkills(12, 0) = "Metatron Torment (R)"
        ' Metatron Torment (R) and Ukko's Fury (E) both open with Light.
        GreatAxeWeaponSkills(12, 1) = Light
        GreatAxeWeaponSkills(12, 2) = Fusion
        GreatAxeWeaponSkills(12, 3) = "NONE"


        'Ukko's Fury - E
        GreatAxeWeaponSkills(13, 0) = "Ukko's Fury (E)"
        GreatAxeWeaponSkills(13, 1) = Light
        GreatAxeWeaponSkills(13, 2) = Fragmentation
        GreatAxeWeaponSkills(13, 3) = "NONE"


    End Sub

    ''' <summary>
    ''' Fills scythe rows 0 to 13.
    ''' </summary>
    Private Sub BuildScytheWeaponSkills()

        'Slice
        ScytheWeaponSkills(0, 0) = "Slice"
        ScytheWeaponSkills(0, 1) = Scission
        ScytheWeaponSkills(0, 2) = "NONE"
        ScytheWeaponSkills(0, 3) = "NONE"


        'Dark Harvest
        ScytheWeaponSkills(1, 0) = "Dark Harvest"
        ScytheWeaponSkills(1, 1) = Reverberation
        ScytheWeaponSkills(1, 2) = "NONE"
        ScytheWeaponSkills(1, 3) = "NONE"


        'Shadow of Death
        ScytheWeaponSkills(2, 0) = "Shadow of Death"
        ScytheWeaponSkills(2, 1) = Induration
        ScytheWeaponSkills(2, 2) = Reverberation
        ScytheWeaponSkills(2, 3) = "NONE"


        'Nightmare Scythe
        ScytheWeaponSkills(3, 0) = "Nightmare Scythe"
        ScytheWeaponSkills(3, 1) = Compression
        ScytheWeaponSkills(3, 2) = Scission
        ScytheWeaponSkills(3, 3) = "NONE"


        'Spinning Scythe
        ScytheWeaponSkills(4, 0) = "Spinning Scythe"
        ScytheWeaponSkills(4, 1) = Reverberation
        ScytheWeaponSkills(4, 2) = Scission
        ScytheWeaponSkills(4, 3) = "NONE"


        'Vorpal Scythe
        ScytheWeaponSkills(5, 0) = "Vorpal Scythe"
        ScytheWeaponSkills(5, 1) = Transfixion
        ScytheWeaponSkills(5, 2) = Scission
        ScytheWeaponSkills(5, 3) = "NONE"


        'Guillotine
        ScytheWeaponSkills(6, 0) = "Guillotine"
        ScytheWeaponSkills(6, 1) = Induration
        ScytheWeaponSkills(6, 2) = "NONE"
        ScytheWeaponSkills(6, 3) = "NONE"


        'Cross Reaper
        ScytheWeaponSkills(7, 0) = "Cross Reaper"
        ScytheWeaponSkills(7, 1) = Distortion
        ScytheWeaponSkills(7, 2) = "NONE"
        ScytheWeaponSkills(7, 3) = "NONE"


        'Spiral Hell
        ScytheWeaponSkills(8, 0) = "Spiral Hell"
        ScytheWeaponSkills(8, 1) = Distortion
        ScytheWeaponSkills(8, 2) = Scission
        ScytheWeaponSkills(8, 3) = "NONE"


        'Infernal Scythe
        ScytheWeaponSkills(9, 0) = "Infernal Scythe"
        ScytheWeaponSkills(9, 1) = Compression
        ' Infernal Scythe (Compression first) followed by Vorpal Scythe (Transfixion first)
        ' matches "Compression>Transfixion" in row 7.
        ScytheWeaponSkills(9, 2) = Reverberation
        ScytheWeaponSkills(9, 3) = "NONE"


        'Entropy
        ScytheWeaponSkills(10, 0) = "Entropy"
        ScytheWeaponSkills(10, 1) = Gravitation
        ScytheWeaponSkills(10, 2) = Reverberation
        ScytheWeaponSkills(10, 3) = "NONE"


        'Insurgency - M
        ScytheWeaponSkills(11, 0) = "Insurgency (M)"
        ScytheWeaponSkills(11, 1) = Fusion
        ScytheWeaponSkills(11, 2) = Compression
        ScytheWeaponSkills(11, 3) = "NONE"


        'Catastrophe - R
        ScytheWeaponSkills(12, 0) = "Catastrophe (R)"
        ' Catastrophe (R) and Quietus (E) both open with Darkness.
        ScytheWeaponSkills(12, 1) = Darkness
        ScytheWeaponSkills(12, 2) = Gravitation
        ScytheWeaponSkills(12, 3) = "NONE"


        'Quietus - E
        ScytheWeaponSkills(13, 0) = "Quietus (E)"
        ScytheWeaponSkills(13, 1) = Darkness
        ScytheWeaponSkills(13, 2) = Distortion
        ScytheWeaponSkills(13, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills polearm rows 0 to 13.
    ''' </summary>
    Private Sub BuildPolearmWeaponSkills()
        'Double Thrust
        PolearmWeaponSkills(0, 0) = "Double Thrust"
        PolearmWeaponSkills(0, 1) = Transfixion
        PolearmWeaponSkills(0, 2) = "NONE"
        PolearmWeaponSkills(0, 3) = "NONE"


        'Thunder Thrust
        PolearmWeaponSkills(1, 0) = "Thunder Thrust"
        PolearmWeaponSkills(1, 1) = Transfixion
        PolearmWeaponSkills(1, 2) = Impaction
        PolearmWeaponSkills(1, 3) = "NONE"


        'Raiden Thrust
        PolearmWeaponSkills(2, 0) = "Raiden Thrust"
        PolearmWeaponSkills(2, 1) = Transfixion
        ' Raiden Thrust has the same properties as Thunder Thrust. Both rows produce identical
        ' chains, listed as separate lines under their own names.
        PolearmWeaponSkills(2, 2) = Impaction
        PolearmWeaponSkills(2, 3) = "NONE"


        'Leg_Sweep
        PolearmWeaponSkills(3, 0) = "Leg Sweep"
        PolearmWeaponSkills(3, 1) = Impaction
        PolearmWeaponSkills(3, 2) = "NONE"
        PolearmWeaponSkills(3, 3) = "NONE"


        'Penta Thrust
        PolearmWeaponSkills(4, 0) = "Penta Thrust"
        ' Penta Thrust (Compression) followed by Double Thrust (Transfixion) is filed under
        ' Transfixion.
        PolearmWeaponSkills(4, 1) = Compression
        PolearmWeaponSkills(4, 2) = "NONE"
        PolearmWeaponSkills(4, 3) = "NONE"


        'Vorpal Thrust
        PolearmWeaponSkills(5, 0) = "Vorpal Thrust"
        PolearmWeaponSkills(5, 1) = Reverberation
        PolearmWeaponSkills(5, 2) = Transfixion
        PolearmWeaponSkills(5, 3) = "NONE"


        'Skewer
        PolearmWeaponSkills(6, 0) = "Skewer"
        PolearmWeaponSkills(6, 1) = Transfixion
        PolearmWeaponSkills(6, 2) = Impaction
        PolearmWeaponSkills(6, 3) = "NONE"


        'Wheeling Thrust
        PolearmWeaponSkills(7, 0) = "Wheeling Thrust"
        PolearmWeaponSkills(7, 1) = Fusion
        PolearmWeaponSkills(7, 2) = "NONE"
        PolearmWeaponSkills(7, 3) = "NONE"


        'Impulse Drive
        PolearmWeaponSkills(8, 0) = "Impulse Drive"
        PolearmWeaponSkills(8, 1) = Gravitation
        PolearmWeaponSkills(8, 2) = Induration
        PolearmWeaponSkills(8, 3) = "NONE"


        'Sonic Thrust
        PolearmWeaponSkills(9, 0) = "Sonic Thrust"
        PolearmWeaponSkills(9, 1) = Transfixion
        PolearmWeaponSkills(9, 2) = Scission
        PolearmWeaponSkills(9, 3) = "NONE"


        'Stardiver
        PolearmWeaponSkills(10, 0) = "Stardiver"
        PolearmWeaponSkills(10, 1) = Gravitation
        PolearmWeaponSkills(10, 2) = Transfixion
        PolearmWeaponSkills(10, 3) = "NONE"


        'Drakesbane - M
        PolearmWeaponSkills(11, 0) = "Drakesbane (M)"
        PolearmWeaponSkills(11, 1) = Fusion
        PolearmWeaponSkills(11, 2) = Transfixion
        PolearmWeaponSkills(11, 3) = "NONE"


        'Geirskogul - R
        PolearmWeaponSkills(12, 0) = "Geirskogul (R)"
        ' Geirskogul (R) and Camlann's Torment (E) both open with Light.
        PolearmWeaponSkills(12, 1) = Light
        PolearmWeaponSkills(12, 2) = Distortion
        PolearmWeaponSkills(12, 3) = "NONE"


        'Camlanns_Torment - E
        PolearmWeaponSkills(13, 0) = "Camlann's Torment (E)"
        PolearmWeaponSkills(13, 1) = Light
        PolearmWeaponSkills(13, 2) = Fragmentation
        PolearmWeaponSkills(13, 3) = "NONE"


    End Sub

    ''' <summary>
    ''' Fills katana rows 0 to 13.
    ''' </summary>
    Private Sub BuildKatanaWeaponSkills()
        'Blade_Rin
        KatanaWeaponSkills(0, 0) = "Blade: Rin"
        KatanaWeaponSkills(0, 1) = Transfixion
        KatanaWeaponSkills(0, 2) = "NONE"
        KatanaWeaponSkills(0, 3) = "NONE"


        'Blade_Retsu
        KatanaWeaponSkills(1, 0) = "Blade: Retsu"
        ' Blade: Retsu (Scission) followed by Blade: Teki (Reverberation) matches
        ' "Scission>Reverberation" in row 3.
        KatanaWeaponSkills(1, 1) = Scission
        KatanaWeaponSkills(1, 2) = "NONE"
        KatanaWeaponSkills(1, 3) = "NONE"


        'Blade_Teki
        KatanaWeaponSkills(2, 0) = "Blade: Teki"
        KatanaWeaponSkills(2, 1) = Reverberation
        KatanaWeaponSkills(2, 2) = "NONE"
        KatanaWeaponSkills(2, 3) = "NONE"


        'Blade_To
        KatanaWeaponSkills(3, 0) = "Blade: To"
        KatanaWeaponSkills(3, 1) = Induration
        KatanaWeaponSkills(3, 2) = Detonation
        KatanaWeaponSkills(3, 3) = "NONE"


        'Blade_Chi
        KatanaWeaponSkills(4, 0) = "Blade: Chi"
        KatanaWeaponSkills(4, 1) = Impaction
        KatanaWeaponSkills(4, 2) = Transfixion
        KatanaWeaponSkills(4, 3) = "NONE"


        'Blade_Ei
        KatanaWeaponSkills(5, 0) = "Blade: Ei"
        KatanaWeaponSkills(5, 1) = Compression
        KatanaWeaponSkills(5, 2) = "NONE"
        KatanaWeaponSkills(5, 3) = "NONE"


        'Blade_Jin
        KatanaWeaponSkills(6, 0) = "Blade: Jin"
        KatanaWeaponSkills(6, 1) = Detonation
        KatanaWeaponSkills(6, 2) = Impaction
        KatanaWeaponSkills(6, 3) = "NONE"


        'Blade_Ten
        KatanaWeaponSkills(7, 0) = "Blade: Ten"
        KatanaWeaponSkills(7, 1) = Gravitation
        KatanaWeaponSkills(7, 2) = "NONE"
        KatanaWeaponSkills(7, 3) = "NONE"


        'Blade_Ku
        KatanaWeaponSkills(8, 0) = "Blade: Ku"
        KatanaWeaponSkills(8, 1) = Gravitation
        KatanaWeaponSkills(8, 2) = Transfixion
        KatanaWeaponSkills(8, 3) = "NONE"


        'Blade_Yu
        KatanaWeaponSkills(9, 0) = "Blade: Yu"
        KatanaWeaponSkills(9, 1) = Reverberation
        KatanaWeaponSkills(9, 2) = Scission
        KatanaWeaponSkills(9, 3) = "NONE"


        'Blade_Shun
        KatanaWeaponSkills(10, 0) = "Blade: Shun"
        KatanaWeaponSkills(10, 1) = Fusion
        KatanaWeaponSkills(10, 2) = Impaction
        KatanaWeaponSkills(10, 3) = "NONE"


        'Blade_Kamu - M
        KatanaWeaponSkills(11, 0) = "Blade: Kamu (M)"
        KatanaWeaponSkills(11, 1) = Fragmentation
        KatanaWeaponSkills(11, 2) = Compression
        KatanaWeaponSkills(11, 3) = "NONE"


        'Blade_Metsu - R
        KatanaWeaponSkills(12, 0) = "Blade: Metsu (R)"
        ' Blade: Metsu (R) and Blade: Hi (E) both open with Darkness.
        KatanaWeaponSkills(12, 1) = Darkness
        KatanaWeaponSkills(12, 2) = Fragmentation
        KatanaWeaponSkills(12, 3) = "NONE"


        'Blade_Hi - E
        KatanaWeaponSkills(13, 0) = "Blade: Hi (E)"
        KatanaWeaponSkills(13, 1) = Darkness
        KatanaWeaponSkills(13, 2) = Gravitation
        KatanaWeaponSkills(13, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills great katana rows 0 to 13.
    ''' </summary>
    Private Sub BuildGreatKatanaWeaponSkills()

        'Tachi_Enpi
        GreatKatanaWeaponSkills(0, 0) = "Tachi: Enpi"
        GreatKatanaWeaponSkills(0, 1) = Transfixion
        GreatKatanaWeaponSkills(0, 2) = Scission
        GreatKatanaWeaponSkills(0, 3) = "NONE"


        'Tachi_Hobaku
        GreatKatanaWeaponSkills(1, 0) = "Tachi: Hobaku"
        GreatKatanaWeaponSkills(1, 1) = Induration
        GreatKatanaWeaponSkills(1, 2) = "NONE"
        GreatKatanaWeaponSkills(1, 3) = "NONE"


        'Tachi_Goten
        GreatKatanaWeaponSkills(2, 0) = "Tachi: Goten"
        GreatKatanaWeaponSkills(2, 1) = Transfixion
        GreatKatanaWeaponSkills(2, 2) = Impaction
        GreatKatanaWeaponSkills(2, 3) = "NONE"


        'Tachi_Kagero
        GreatKatanaWeaponSkills(3, 0) = "Tachi: Kagero"
        ' Tachi: Kagero (Liquefaction) followed by Tachi: Goten first tries
        ' "Liquefaction>Transfixion", which is in no row. It then matches "Liquefaction>Impaction"
        ' on Goten's column 2, giving Fusion.
        GreatKatanaWeaponSkills(3, 1) = Liquefaction
        GreatKatanaWeaponSkills(3, 2) = "NONE"
        GreatKatanaWeaponSkills(3, 3) = "NONE"


        'Tachi_Jinpu
        GreatKatanaWeaponSkills(4, 0) = "Tachi: Jinpu"
        GreatKatanaWeaponSkills(4, 1) = Scission
        GreatKatanaWeaponSkills(4, 2) = Detonation
        GreatKatanaWeaponSkills(4, 3) = "NONE"


        'Tachi_Koki
        GreatKatanaWeaponSkills(5, 0) = "Tachi: Koki"
        GreatKatanaWeaponSkills(5, 1) = Reverberation
        GreatKatanaWeaponSkills(5, 2) = Impaction
        GreatKatanaWeaponSkills(5, 3) = "NONE"


        'Tachi_Yukikaze
        GreatKatanaWeaponSkills(6, 0) = "Tachi: Yukikaze"
        GreatKatanaWeaponSkills(6, 1) = Induration
        GreatKatanaWeaponSkills(6, 2) = Detonation
        GreatKatanaWeaponSkills(6, 3) = "NONE"


        'Tachi_Gekko
        GreatKatanaWeaponSkills(7, 0) = "Tachi: Gekko"
        GreatKatanaWeaponSkills(7, 1) = Distortion
        GreatKatanaWeaponSkills(7, 2) = Reverberation
        GreatKatanaWeaponSkills(7, 3) = "NONE"


        'Tachi_Kasha
        GreatKatanaWeaponSkills(8, 0) = "Tachi: Kasha"
        GreatKatanaWeaponSkills(8, 1) = Fusion
        GreatKatanaWeaponSkills(8, 2) = Compression
        GreatKatanaWeaponSkills(8, 3) = "NONE"


        'Tachi_Ageha
        GreatKatanaWeaponSkills(9, 0) = "Tachi: Ageha"
        GreatKatanaWeaponSkills(9, 1) = Compression
        GreatKatanaWeaponSkills(9, 2) = Scission
        GreatKatanaWeaponSkills(9, 3) = "NONE"


        'Tachi Shoha
        GreatKatanaWeaponSkills(10, 0) = "Tachi: Shoha"
        GreatKatanaWeaponSkills(10, 1) = Fragmentation
        GreatKatanaWeaponSkills(10, 2) = Compression
        GreatKatanaWeaponSkills(10, 3) = "NONE"


        'Tachi Rana - Marchosias
        GreatKatanaWeaponSkills(11, 0) = "Tachi: Rana (M)"
        ' Tagged "(M)", so this row needs advancedSkills(0).
        GreatKatanaWeaponSkills(11, 1) = Gravitation
        GreatKatanaWeaponSkills(11, 2) = Induration
        GreatKatanaWeaponSkills(11, 3) = "NONE"


        'Tachi_Kaiten - R
        GreatKatanaWeaponSkills(12, 0) = "Tachi: Kaiten (R)"
        GreatKatanaWeaponSkills(12, 1) = Light
        GreatKatanaWeaponSkills(12, 2) = Fragmentation
        GreatKatanaWeaponSkills(12, 3) = "NONE"


        'Tachi_Fudo - E
        GreatKatanaWeaponSkills(13, 0) = "Tachi: Fudo (E)"
        GreatKatanaWeaponSkills(13, 1) = Light
        GreatKatanaWeaponSkills(13, 2) = Distortion
        GreatKatanaWeaponSkills(13, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills club rows 0 to 11, matching ClubWeaponSkillsTotal of 11. Only row 10 carries a tag.
    ''' </summary>
    Private Sub BuildClubWeaponSkills()
        'Shining Strike
        ClubWeaponSkills(0, 0) = "Shining Strike"
        ClubWeaponSkills(0, 1) = Impaction
        ClubWeaponSkills(0, 2) = "NONE"
        ClubWeaponSkills(0, 3) = "NONE"


        'Seraph Strike
        ClubWeaponSkills(1, 0) = "Seraph Strike"
        ClubWeaponSkills(1, 1) = Impaction
        ClubWeaponSkills(1, 2) = "NONE"
        ClubWeaponSkills(1, 3) = "NONE"


        'Brainshaker
        ClubWeaponSkills(2, 0) = "Brainshaker"
        ' Brainshaker (Reverberation) followed by Shining Strike (Impaction) matches
        ' "Reverberation>Impaction" and is filed under Impaction.
        ClubWeaponSkills(2, 1) = Reverberation
        ClubWeaponSkills(2, 2) = "NONE"
        ClubWeaponSkills(2, 3) = "NONE"


        'Skullbreaker
        ClubWeaponSkills(3, 0) = "Skullbreaker"
        ClubWeaponSkills(3, 1) = Induration
        ClubWeaponSkills(3, 2) = Reverberation
        ClubWeaponSkills(3, 3) = "NONE"


        'True Strike
        ClubWeaponSkills(4, 0) = "True Strike"
        ClubWeaponSkills(4, 1) = Detonation
        ClubWeaponSkills(4, 2) = Impaction
        ClubWeaponSkills(4, 3) = "NONE"


        'Judgement
        ClubWeaponSkills(5, 0) = "Judgement"
        ClubWeaponSkills(5, 1) = Impaction
        ClubWeaponSkills(5, 2) = "NONE"
        ClubWeaponSkills(5, 3) = "NONE"


        'Hexastrike
        ClubWeaponSkills(6, 0) = "Hexastrike"
        ClubWeaponSkills(6, 1) = Fusion
        ClubWeaponSkills(6, 2) = "NONE"
        ClubWeaponSkills(6, 3) = "NONE"


        'Black Halo
        ClubWeaponSkills(7, 0) = "Black Halo"
        ClubWeaponSkills(7, 1) = Fragmentation
        ClubWeaponSkills(7, 2) = Compression
        ClubWeaponSkills(7, 3) = "NONE"


        'Flash Nova
        ClubWeaponSkills(8, 0) = "Flash Nova"
        ClubWeaponSkills(8, 1) = Induration
        ClubWeaponSkills(8, 2) = Reverberation
        ClubWeaponSkills(8, 3) = "NONE"


        'Realmrazer
        ClubWeaponSkills(9, 0) = "Realmrazer"
        ClubWeaponSkills(9, 1) = Fusion
        ClubWeaponSkills(9, 2) = Impaction
        ClubWeaponSkills(9, 3) = "NONE"


        'Randgrith - R
        ClubWeaponSkills(10, 0) = "Randgrith (R)"
        ' Randgrith is the club table's only tagged row and is gated by advancedSkills(1).
        ClubWeaponSkills(10, 1) = Light
        ClubWeaponSkills(10, 2) = Fragmentation
        ClubWeaponSkills(10, 3) = "NONE"


        'Justicebreaker
        ClubWeaponSkills(11, 0) = "Justicebreaker"
        ClubWeaponSkills(11, 1) = Fragmentation
        ClubWeaponSkills(11, 2) = "NONE"
        ClubWeaponSkills(11, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills staff rows 0 to 13.
    ''' </summary>
    Private Sub BuildStaffWeaponSkills()
        'Heavy_Swing
        StaffWeaponSkills(0, 0) = "Heavy Swing"
        StaffWeaponSkills(0, 1) = Impaction
        StaffWeaponSkills(0, 2) = "NONE"
        StaffWeaponSkills(0, 3) = "NONE"


        'Rock_Crusher
        StaffWeaponSkills(1, 0) = "Rock Crusher"
        StaffWeaponSkills(1, 1) = Impaction
        StaffWeaponSkills(1, 2) = "NONE"
        StaffWeaponSkills(1, 3) = "NONE"


        'Earth_Crusher
        StaffWeaponSkills(2, 0) = "Earth Crusher"
        StaffWeaponSkills(2, 1) = Detonation
        StaffWeaponSkills(2, 2) = Impaction
        StaffWeaponSkills(2, 3) = "NONE"


        'Starburst
        StaffWeaponSkills(3, 0) = "Starburst"
        StaffWeaponSkills(3, 1) = Compression
        StaffWeaponSkills(3, 2) = Reverberation
        StaffWeaponSkills(3, 3) = "NONE"


        'Sunburst
        StaffWeaponSkills(4, 0) = "Sunburst"
        StaffWeaponSkills(4, 1) = Compression
        StaffWeaponSkills(4, 2) = Reverberation
        StaffWeaponSkills(4, 3) = "NONE"


        'Shell_Crusher
        StaffWeaponSkills(5, 0) = "Shell Crusher"
        StaffWeaponSkills(5, 1) = Detonation
        StaffWeaponSkills(5, 2) = "NONE"
        StaffWeaponSkills(5, 3) = "NONE"


        'Full_Swing
        StaffWeaponSkills(6, 0) = "Full Swing"
        ' Full Swing followed by Heavy Swing matches "Liquefaction>Impaction" on Full Swing's
        ' column 1, giving Fusion.
        StaffWeaponSkills(6, 1) = Liquefaction
        StaffWeaponSkills(6, 2) = Impaction
        StaffWeaponSkills(6, 3) = "NONE"


        'Retribution
        StaffWeaponSkills(7, 0) = "Retribution"
        StaffWeaponSkills(7, 1) = Gravitation
        StaffWeaponSkills(7, 2) = Reverberation
        StaffWeaponSkills(7, 3) = "NONE"


        'Cataclysm
        StaffWeaponSkills(8, 0) = "Cataclysm"
        StaffWeaponSkills(8, 1) = Compression
        StaffWeaponSkills(8, 2) = Reverberation
        StaffWeaponSkills(8, 3) = "NONE"


        'Shattersoul
        StaffWeaponSkills(9, 0) = "Shattersoul"
        StaffWeaponSkills(9, 1) = Gravitation
        StaffWeaponSkills(9, 2) = Induration
        StaffWeaponSkills(9, 3) = "NONE"


        'Omniscience - Marchosias
        StaffWeaponSkills(10, 0) = "Omniscience (M)"
        StaffWeaponSkills(10, 1) = Gravitation
        StaffWeaponSkills(10, 2) = Transfixion
        StaffWeaponSkills(10, 3) = "NONE"


        'Vidohunir - marchosias
        StaffWeaponSkills(11, 0) = "Vidohunir (M)"
        StaffWeaponSkills(11, 1) = Fragmentation
        StaffWeaponSkills(11, 2) = Distortion
        StaffWeaponSkills(11, 3) = "NONE"


        'Garland_Bliss
        StaffWeaponSkills(12, 0) = "Garland of Bliss (M)"
        StaffWeaponSkills(12, 1) = Fusion
        StaffWeaponSkills(12, 2) = Reverberation
        StaffWeaponSkills(12, 3) = "NONE"


        'Gate_Tartarus - Dark - R
        StaffWeaponSkills(13, 0) = "Gate of Tartarus (R)"
        ' Gate of Tartarus (R) is the staff table's only Darkness opener.
        StaffWeaponSkills(13, 1) = Darkness
        StaffWeaponSkills(13, 2) = Distortion
        StaffWeaponSkills(13, 3) = "NONE"


    End Sub

    ''' <summary>
    ''' Fills archery rows 0 to 10.
    ''' </summary>
    Private Sub BuildArcheryWeaponSkills()
        'Flaming_Arrow
        ArcheryWeaponSkills(0, 0) = "Flaming Arrow"
        ' Flaming Arrow followed by Piercing Arrow shows the column order. All three of Piercing
        ' Arrow's columns are tried against Liquefaction, and none chains. Then Flaming Arrow's
        ' column 2, Transfixion, matches "Transfixion>Reverberation" and is filed under
        ' Reverberation.
        ArcheryWeaponSkills(0, 1) = Liquefaction
        ArcheryWeaponSkills(0, 2) = Transfixion
        ArcheryWeaponSkills(0, 3) = "NONE"


        'Piercing_Arrow
        ArcheryWeaponSkills(1, 0) = "Piercing Arrow"
        ArcheryWeaponSkills(1, 1) = Reverberation
        ArcheryWeaponSkills(1, 2) = Transfixion
        ArcheryWeaponSkills(1, 3) = "NONE"


        'Dulling_Arrow
        ArcheryWeaponSkills(2, 0) = "Dulling Arrow"
        ArcheryWeaponSkills(2, 1) = Liquefaction
        ArcheryWeaponSkills(2, 2) = Transfixion
        ArcheryWeaponSkills(2, 3) = "NONE"


        'Sidewinder
        ArcheryWeaponSkills(3, 0) = "Sidewinder"
        ArcheryWeaponSkills(3, 1) = Reverberation
        ArcheryWeaponSkills(3, 2) = Transfixion
        ' Sidewinder sets all three columns.
        ArcheryWeaponSkills(3, 3) = Detonation


        'Blast_Arrow
        ArcheryWeaponSkills(4, 0) = "Blast Arrow"
        ArcheryWeaponSkills(4, 1) = Induration
        ArcheryWeaponSkills(4, 2) = Transfixion
        ArcheryWeaponSkills(4, 3) = "NONE"


        'Arching_Arrow
        ArcheryWeaponSkills(5, 0) = "Arching Arrow"
        ArcheryWeaponSkills(5, 1) = Fusion
        ArcheryWeaponSkills(5, 2) = "NONE"
        ArcheryWeaponSkills(5, 3) = "NONE"


        'Empyreal_Arrow
        ArcheryWeaponSkills(6, 0) = "Empyreal Arrow"
        ArcheryWeaponSkills(6, 1) = Fusion
        ArcheryWeaponSkills(6, 2) = Transfixion
        ArcheryWeaponSkills(6, 3) = "NONE"


        'Refulgent_Arrow
        ArcheryWeaponSkills(7, 0) = "Refulgent Arrow"
        ArcheryWeaponSkills(7, 1) = Reverberation
        ArcheryWeaponSkills(7, 2) = Transfixion
        ArcheryWeaponSkills(7, 3) = "NONE"


        'Apex Arrow
        ArcheryWeaponSkills(8, 0) = "Apex Arrow"
        ArcheryWeaponSkills(8, 1) = Fragmentation
        ArcheryWeaponSkills(8, 2) = Transfixion
        ArcheryWeaponSkills(8, 3) = "NONE"


        'Namas Arrow - R
        ArcheryWeaponSkills(9, 0) = "Namas Arrow (R)"
        ' Namas Arrow (R) opens with Light and Jishnu's Radiance (E) does too, each under its own
        ' flag.
        ArcheryWeaponSkills(9, 1) = Light
        ArcheryWeaponSkills(9, 2) = Distortion
        ArcheryWeaponSkills(9, 3) = "NONE"


        'Jishnus Radiance
        ArcheryWeaponSkills(10, 0) = "Jishnu's Radiance (E)"
        ArcheryWeaponSkills(10, 1) = Light
        ArcheryWeaponSkills(10, 2) = Fusion
        ArcheryWeaponSkills(10, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills marksmanship rows 0 to 12. Rows 9 to 12 are tagged.
    ''' </summary>
    Private Sub BuildMarksmanshipWeaponSkills()
        'Hot_Shot
        MarksmanshipWeaponSkills(0, 0) = "Hot Shot"
        MarksmanshipWeaponSkills(0, 1) = Liquefaction
        MarksmanshipWeaponSkills(0, 2) = Transfixion
        MarksmanshipWeaponSkills(0, 3) = "NONE"


        'Split_Shot
        MarksmanshipWeaponSkills(1, 0) = "Split Shot"
        MarksmanshipWeaponSkills(1, 1) = Reverberation
        MarksmanshipWeaponSkills(1, 2) = Transfixion
        MarksmanshipWeaponSkills(1, 3) = "NONE"


        'Sniper_Shot
        MarksmanshipWeaponSkills(2, 0) = "Sniper Shot"
        MarksmanshipWeaponSkills(2, 1) = Liquefaction
        MarksmanshipWeaponSkills(2, 2) = Transfixion
        MarksmanshipWeaponSkills(2, 3) = "NONE"


        'Slug_Shot
        MarksmanshipWeaponSkills(3, 0) = "Slug Shot"
        MarksmanshipWeaponSkills(3, 1) = Reverberation
        MarksmanshipWeaponSkills(3, 2) = Transfixion
        ' Slug Shot sets all three columns, like Sidewinder in the archery table.
        MarksmanshipWeaponSkills(3, 3) = Detonation


        'Blast_Shot
        MarksmanshipWeaponSkills(4, 0) = "Blast Shot"
        MarksmanshipWeaponSkills(4, 1) = Induration
        MarksmanshipWeaponSkills(4, 2) = Transfixion
        MarksmanshipWeaponSkills(4, 3) = "NONE"


        'Heavy_Shot
        MarksmanshipWeaponSkills(5, 0) = "Heavy Shot"
        MarksmanshipWeaponSkills(5, 1) = Fusion
        MarksmanshipWeaponSkills(5, 2) = "NONE"
        MarksmanshipWeaponSkills(5, 3) = "NONE"


        'Detonator
        MarksmanshipWeaponSkills(6, 0) = "Detonator"
        MarksmanshipWeaponSkills(6, 1) = Fusion
        MarksmanshipWeaponSkills(6, 2) = Transfixion
        MarksmanshipWeaponSkills(6, 3) = "NONE"


        'Numbing Shot
        MarksmanshipWeaponSkills(7, 0) = "Numbing Shot"
        ' Numbing Shot followed by Hot Shot matches "Impaction>Liquefaction" and is filed under
        ' Liquefaction.
        MarksmanshipWeaponSkills(7, 1) = Impaction
        MarksmanshipWeaponSkills(7, 2) = Detonation
        MarksmanshipWeaponSkills(7, 3) = "NONE"


        'Last Stand
        MarksmanshipWeaponSkills(8, 0) = "Last Stand"
        MarksmanshipWeaponSkills(8, 1) = Fusion
        MarksmanshipWeaponSkills(8, 2) = Reverberation
        MarksmanshipWeaponSkills(8, 3) = "NONE"


        'Leaden Salute
        MarksmanshipWeaponSkills(9, 0) = "Leaden Salute (M)"
        MarksmanshipWeaponSkills(9, 1) = Gravitation
        MarksmanshipWeaponSkills(9, 2) = Transfixion
        MarksmanshipWeaponSkills(9, 3) = "NONE"


        'Trueflight
        MarksmanshipWeaponSkills(10, 0) = "Trueflight (M)"
        MarksmanshipWeaponSkills(10, 1) = Fragmentation
        MarksmanshipWeaponSkills(10, 2) = Scission
        MarksmanshipWeaponSkills(10, 3) = "NONE"

        'Coronach
        MarksmanshipWeaponSkills(11, 0) = "Coronach (R)"
        ' Coronach (R) and Wildfire (E) both open with Darkness.
        MarksmanshipWeaponSkills(11, 1) = Darkness
        MarksmanshipWeaponSkills(11, 2) = Fragmentation
        MarksmanshipWeaponSkills(11, 3) = "NONE"

        'Wildfire
        MarksmanshipWeaponSkills(12, 0) = "Wildfire (E)"
        MarksmanshipWeaponSkills(12, 1) = Darkness
        MarksmanshipWeaponSkills(12, 2) = Gravitation
        MarksmanshipWeaponSkills(12, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills rows 0 to 15. The parenthesized names here are none of the four tags, and the search
    ''' matches only "(M)", "(R)", "(E)" and "(C)", so every row is always eligible.
    ''' </summary>
    Private Sub BuildAvatarWeaponSkills()
        'Camisado - Diabolos
        AvatarWeaponSkills(0, 0) = "Camisado (Diabolos)"
        ' Every avatar row has a single level 1 property.
        AvatarWeaponSkills(0, 1) = Compression
        AvatarWeaponSkills(0, 2) = "NONE"
        AvatarWeaponSkills(0, 3) = "NONE"


        'Claw - Garuda
        AvatarWeaponSkills(1, 0) = "Claw (Garuda)"
        AvatarWeaponSkills(1, 1) = Detonation
        AvatarWeaponSkills(1, 2) = "NONE"
        AvatarWeaponSkills(1, 3) = "NONE"


        'Rock Throw - Titan
        AvatarWeaponSkills(2, 0) = "Rock Throw (Titan)"
        AvatarWeaponSkills(2, 1) = Scission
        AvatarWeaponSkills(2, 2) = "NONE"
        AvatarWeaponSkills(2, 3) = "NONE"


        'Shock Strike - Ramuh
        AvatarWeaponSkills(3, 0) = "Shock Strike (Ramuh)"
        AvatarWeaponSkills(3, 1) = Impaction
        AvatarWeaponSkills(3, 2) = "NONE"
        AvatarWeaponSkills(3, 3) = "NONE"


        'Barracuda Dive - Leviathan
        AvatarWeaponSkills(4, 0) = "Barracuda Dive (Leviathan)"
        AvatarWeaponSkills(4, 1) = Reverberation
        AvatarWeaponSkills(4, 2) = "NONE"
        AvatarWeaponSkills(4, 3) = "NONE"


        'Punch - Ifrit
        AvatarWeaponSkills(5, 0) = "Punch (Ifrit)"
        AvatarWeaponSkills(5, 1) = Liquefaction
        AvatarWeaponSkills(5, 2) = "NONE"
        AvatarWeaponSkills(5, 3) = "NONE"


        'Axe Kick - Shiva
        AvatarWeaponSkills(6, 0) = "Axe Kick (Shiva)"
        AvatarWeaponSkills(6, 1) = Induration
        AvatarWeaponSkills(6, 2) = "NONE"
        AvatarWeaponSkills(6, 3) = "NONE"


        'Poison Nails - Carbuncle
        AvatarWeaponSkills(7, 0) = "Poison Nails (Carbuncle)"
        AvatarWeaponSkills(7, 1) = Transfixion
        AvatarWeaponSkills(7, 2) = "NONE"
        AvatarWeaponSkills(7, 3) = "NONE"


        'Moonlit Charge - Fenrir
        AvatarWeaponSkills(8, 0) = "Moonlit Charge (Fenrir)"
        AvatarWeaponSkills(8, 1) = Compression
        AvatarWeaponSkills(8, 2) = "NONE"
        AvatarWeaponSkills(8, 3) = "NONE"


        'Crescent_Fang - Fenrir
        AvatarWeaponSkills(9, 0) = "Crescent Fang (Fenrir)"
        AvatarWeaponSkills(9, 1) = Transfixion
        AvatarWeaponSkills(9, 2) = "NONE"
        AvatarWeaponSkills(9, 3) = "NONE"


        'Rock Buster - Titan
        AvatarWeaponSkills(10, 0) = "Rock Buster (Titan)"
        AvatarWeaponSkills(10, 1) = Reverberation
        AvatarWeaponSkills(10, 2) = "NONE"
        AvatarWeaponSkills(10, 3) = "NONE"


        'Burning Strike - Ifrit
        AvatarWeaponSkills(11, 0) = "Burning Strike (Ifrit)"
        AvatarWeaponSkills(11, 1) = Impaction
        AvatarWeaponSkills(11, 2) = "NONE"
        AvatarWeaponSkills(11, 3) = "NONE"


        'Tail Whip - Leviathan
        AvatarWeaponSkills(12, 0) = "Tail Whip (Leviathan)"
        AvatarWeaponSkills(12, 1) = Detonation
        AvatarWeaponSkills(12, 2) = "NONE"
        AvatarWeaponSkills(12, 3) = "NONE"


        'Double Punch - Ifrit
        AvatarWeaponSkills(13, 0) = "Double Punch (Ifrit)"
        AvatarWeaponSkills(13, 1) = Compression
        AvatarWeaponSkills(13, 2) = "NONE"
        AvatarWeaponSkills(13, 3) = "NONE"


        'Megalith Throw - Titan
        AvatarWeaponSkills(14, 0) = "Megalith Throw (Titan)"
        AvatarWeaponSkills(14, 1) = Induration
        AvatarWeaponSkills(14, 2) = "NONE"
        AvatarWeaponSkills(14, 3) = "NONE"


        'Double Slap - Shiva
        AvatarWeaponSkills(15, 0) = "Double Slap (Shiva)"
        AvatarWeaponSkills(15, 1) = Scission
        AvatarWeaponSkills(15, 2) = "NONE"
        AvatarWeaponSkills(15, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills rows 0 to 52, the largest table. No name carries a tag, so every row, including the
    ''' Light and Darkness openers at the end, is always eligible.
    ''' </summary>
    Private Sub BuildBlueMagicWeaponSkills()
        'Foot_Kick
        BlueMagicWeaponSkills(0, 0) = "Foot Kick"
        BlueMagicWeaponSkills(0, 1) = Detonation
        BlueMagicWeaponSkills(0, 2) = "NONE"
        BlueMagicWeaponSkills(0, 3) = "NONE"

        'Power_Attack
        BlueMagicWeaponSkills(1, 0) = "Power Attack"
        BlueMagicWeaponSkills(1, 1) = Reverberation
        BlueMagicWeaponSkills(1, 2) = "NONE"
        BlueMagicWeaponSkills(1, 3) = "NONE"

        'Sprout Smack
        BlueMagicWeaponSkills(2, 0) = "Sprout Smack"
        BlueMagicWeaponSkills(2, 1) = Reverberation
        BlueMagicWeaponSkills(2, 2) = "NONE"
        BlueMagicWeaponSkills(2, 3) = "NONE"

        'Wild_Oats
        BlueMagicWeaponSkills(3, 0) = "Wild Oats"
        BlueMagicWeaponSkills(3, 1) = Transfixion
        BlueMagicWeaponSkills(3, 2) = "NONE"
        BlueMagicWeaponSkills(3, 3) = "NONE"


        'Queasyshroom
        BlueMagicWeaponSkills(4, 0) = "Queasyshroom"
        ' Queasyshroom (Compression) followed by Feather Storm (Transfixion) matches
        ' "Compression>Transfixion" and is filed under Transfixion.
        BlueMagicWeaponSkills(4, 1) = Compression
        BlueMagicWeaponSkills(4, 2) = "NONE"
        BlueMagicWeaponSkills(4, 3) = "NONE"


        'Battle_Dance
        BlueMagicWeaponSkills(5, 0) = "Battle Dance"
        BlueMagicWeaponSkills(5, 1) = Impaction
        BlueMagicWeaponSkills(5, 2) = "NONE"
        BlueMagicWeaponSkills(5, 3) = "NONE"


        'Feather_Storm
        BlueMagicWeaponSkills(6, 0) = "Feather Storm"
        BlueMagicWeaponSkills(6, 1) = Transfixion
        BlueMagicWeaponSkills(6, 2) = "NONE"
        BlueMagicWeaponSkills(6, 3) = "NONE"


        'Head_Butt
        BlueMagicWeaponSkills(7, 0) = "Head Butt"
        BlueMagicWeaponSkills(7, 1) = Impaction
        BlueMagicWeaponSkills(7, 2) = "NONE"
        BlueMagicWeaponSkills(7, 3) = "NONE"


        'Helldive
        BlueMagicWeaponSkills(8, 0) = "Helldive"
        BlueMagicWeaponSkills(8, 1) = Transfixion
        BlueMagicWeaponSkills(8, 2) = "NONE"
        BlueMagicWeaponSkills(8, 3) = "NONE"


        'Bludgeon
        BlueMagicWeaponSkills(9, 0) = "Bludgeon"
        BlueMagicWeaponSkills(9, 1) = Liquefaction
        BlueMagicWeaponSkills(9, 2) = "NONE"
        BlueMagicWeaponSkills(9, 3) = "NONE"


        'Claw_Cyclone
        BlueMagicWeaponSkills(10, 0) = "Claw Cyclone"
        BlueMagicWeaponSkills(10, 1) = Scission
        BlueMagicWeaponSkills(10, 2) = "NONE"
        BlueMagicWeaponSkills(10, 3) = "NONE"


        'Screwdriver
        BlueMagicWeaponSkills(11, 0) = "Screwdriver"
        BlueMagicWeaponSkills(11, 1) = Transfixion
        BlueMagicWeaponSkills(11, 2) = Scission
        BlueMagicWeaponSkills(11, 3) = "NONE"


        'Grand_Slam
        BlueMagicWeaponSkills(12, 0) = "Grand Slam"
        BlueMagicWeaponSkills(12, 1) = Induration
        BlueMagicWeaponSkills(12, 2) = "NONE"
        BlueMagicWeaponSkills(12, 3) = "NONE"


        'Smite_Rage
        BlueMagicWeaponSkills(13, 0) = "Smite of Rage"
        BlueMagicWeaponSkills(13, 1) = Detonation
        BlueMagicWeaponSkills(13, 2) = "NONE"
        BlueMagicWeaponSkills(13, 3) = "NONE"


        'Pinecone
        BlueMagicWeaponSkills(14, 0) = "Pinecone Bomb"
        BlueMagicWeaponSkills(14, 1) = Liquefaction
        BlueMagicWeaponSkills(14, 2) = "NONE"
        BlueMagicWeaponSkills(14, 3) = "NONE"


        'Jet_Stream
        BlueMagicWeaponSkills(15, 0) = "Jet Stream"
        BlueMagicWeaponSkills(15, 1) = Impaction
        BlueMagicWeaponSkills(15, 2) = "NONE"
        BlueMagicWeaponSkills(15, 3) = "NONE"


        'Uppercut
        BlueMagicWeaponSkills(16, 0) = "Uppercut"
        BlueMagicWeaponSkills(16, 1) = Liquefaction
        BlueMagicWeaponSkills(16, 2) = Impaction
        BlueMagicWeaponSkills(16, 3) = "NONE"


        'Terror_Touch
        BlueMagicWeaponSkills(17, 0) = "Terror Touch"
        BlueMagicWeaponSkills(17, 1) = Compression
        BlueMagicWeaponSkills(17, 2) = Reverberation
        BlueMagicWeaponSkills(17, 3) = "NONE"


        'Mandibular
        BlueMagicWeaponSkills(18, 0) = "Mandibular Bite"
        BlueMagicWeaponSkills(18, 1) = Induration
        BlueMagicWeaponSkills(18, 2) = "NONE"
        BlueMagicWeaponSkills(18, 3) = "NONE"


        'Sickle_Slash
        BlueMagicWeaponSkills(19, 0) = "Sickle Slash"
        BlueMagicWeaponSkills(19, 1) = Compression
        BlueMagicWeaponSkills(19, 2) = "NONE"
        BlueMagicWeaponSkills(19, 3) = "NONE"


        'Death Scissors
        BlueMagicWeaponSkills(20, 0) = "Death Scissors"
        BlueMagicWeaponSkills(20, 1) = Compression
        BlueMagicWeaponSkills(20, 2) = Reverberation
        BlueMagicWeaponSkills(20, 3) = "NONE"


        'Dimensional Death
        BlueMagicWeaponSkills(21, 0) = "Dimensional Death"
        BlueMagicWeaponSkills(21, 1) = Transfixion
        BlueMagicWeaponSkills(21, 2) = Impaction
        BlueMagicWeaponSkills(21, 3) = "NONE"


        'Spiral Spin
        BlueMagicWeaponSkills(22, 0) = "Spiral Spin"
        BlueMagicWeaponSkills(22, 1) = Transfixion
        BlueMagicWeaponSkills(22, 2) = "NONE"
        BlueMagicWeaponSkills(22, 3) = "NONE"


        'Seedspray
        BlueMagicWeaponSkills(23, 0) = "Seedspray"
        BlueMagicWeaponSkills(23, 1) = Induration
        BlueMagicWeaponSkills(23, 2) = Detonation
        BlueMagicWeaponSkills(23, 3) = "NONE"


        'Body_Slam
        BlueMagicWeaponSkills(24, 0) = "Body Slam"
        BlueMagicWeaponSkills(24, 1) = Impaction
        BlueMagicWeaponSkills(24, 2) = "NONE"
        BlueMagicWeaponSkills(24, 3) = "NONE"


        'Frenetic_Rip
        BlueMagicWeaponSkills(25, 0) = "Frenetic Rip"
        BlueMagicWeaponSkills(25, 1) = Induration
        BlueMagicWeaponSkills(25, 2) = "NONE"
        BlueMagicWeaponSkills(25, 3) = "NONE"


        'Frypan
        BlueMagicWeaponSkills(26, 0) = "Frypan"
        BlueMagicWeaponSkills(26, 1) = Impaction
        BlueMagicWeaponSkills(26, 2) = "NONE"
        BlueMagicWeaponSkills(26, 3) = "NONE"


        'Hydro_Shot
        BlueMagicWeaponSkills(27, 0) = "Hydro Shot"
        BlueMagicWeaponSkills(27, 1) = Reverberation
        BlueMagicWeaponSkills(27, 2) = "NONE"
        BlueMagicWeaponSkills(27, 3) = "NONE"


        'Spinal_Cleave
        BlueMagicWeaponSkills(28, 0) = "Spinal Cleave"
        BlueMagicWeaponSkills(28, 1) = Scission
        BlueMagicWeaponSkills(28, 2) = Detonation
        BlueMagicWeaponSkills(28, 3) = "NONE"


        'Hysteric_Barrage
        BlueMagicWeaponSkills(29, 0) = "Hysteric Barrage"
        BlueMagicWeaponSkills(29, 1) = Detonation
        BlueMagicWeaponSkills(29, 2) = "NONE"
        BlueMagicWeaponSkills(29, 3) = "NONE"


        'Tail_Slap
        BlueMagicWeaponSkills(30, 0) = "Tail Slap"
        BlueMagicWeaponSkills(30, 1) = Reverberation
        BlueMagicWeaponSkills(30, 2) = "NONE"
        BlueMagicWeaponSkills(30, 3) = "NONE"


        'Asuran_Claws
        BlueMagicWeaponSkills(31, 0) = "Asuran Claws"
        BlueMagicWeaponSkills(31, 1) = Liquefaction
        BlueMagicWeaponSkills(31, 2) = Impaction
        BlueMagicWeaponSkills(31, 3) = "NONE"


        'Cannonball
        BlueMagicWeaponSkills(32, 0) = "Cannonball"
        BlueMagicWeaponSkills(32, 1) = Fusion
        BlueMagicWeaponSkills(32, 2) = "NONE"
        BlueMagicWeaponSkills(32, 3) = "NONE"


        'SubZero
        BlueMagicWeaponSkills(33, 0) = "Sub-zero Smash"
        BlueMagicWeaponSkills(33, 1) = Fragmentation
        BlueMagicWeaponSkills(33, 2) = "NONE"
        BlueMagicWeaponSkills(33, 3) = "NONE"


        'Disseverment
        BlueMagicWeaponSkills(34, 0) = "Disseverment"
        BlueMagicWeaponSkills(34, 1) = Distortion
        BlueMagicWeaponSkills(34, 2) = "NONE"
        BlueMagicWeaponSkills(34, 3) = "NONE"


        'Ram_Charge
        BlueMagicWeaponSkills(35, 0) = "Ram Charge"
        BlueMagicWeaponSkills(35, 1) = Fragmentation
        BlueMagicWeaponSkills(35, 2) = "NONE"
        BlueMagicWeaponSkills(35, 3) = "NONE"


        'Vertical_Cleave
        BlueMagicWeaponSkills(36, 0) = "Vertical Cleave"
        BlueMagicWeaponSkills(36, 1) = Gravitation
        BlueMagicWeaponSkills(36, 2) = "NONE"
        BlueMagicWeaponSkills(36, 3) = "NONE"


        'Final_Sting
        BlueMagicWeaponSkills(37, 0) = "Final Sting"
        BlueMagicWeaponSkills(37, 1) = Fusion
        BlueMagicWeaponSkills(37, 2) = "NONE"
        BlueMagicWeaponSkills(37, 3) = "NONE"


        'Goblin_Rush
        BlueMagicWeaponSkills(38, 0) = "Goblin Rush"
        BlueMagicWeaponSkills(38, 1) = Fusion
        BlueMagicWeaponSkills(38, 2) = Impaction
        BlueMagicWeaponSkills(38, 3) = "NONE"


        'Vanity_Dive
        BlueMagicWeaponSkills(39, 0) = "Vanity Dive"
        BlueMagicWeaponSkills(39, 1) = Transfixion
        BlueMagicWeaponSkills(39, 2) = Scission
        BlueMagicWeaponSkills(39, 3) = "NONE"


        'Whirl_Rage
        BlueMagicWeaponSkills(40, 0) = "Whirl of Rage"
        BlueMagicWeaponSkills(40, 1) = Scission
        BlueMagicWeaponSkills(40, 2) = Detonation
        BlueMagicWeaponSkills(40, 3) = "NONE"


        'Benthic Typhoon
        BlueMagicWeaponSkills(41, 0) = "Benthic Typhoon"
        BlueMagicWeaponSkills(41, 1) = Gravitation
        BlueMagicWeaponSkills(41, 2) = Transfixion
        BlueMagicWeaponSkills(41, 3) = "NONE"


        'QuadContinuum
        BlueMagicWeaponSkills(42, 0) = "Quadratic Continuum"
        BlueMagicWeaponSkills(42, 1) = Distortion
        BlueMagicWeaponSkills(42, 2) = Scission
        BlueMagicWeaponSkills(42, 3) = "NONE"


        'Empty_Thrash
        BlueMagicWeaponSkills(43, 0) = "Empty Thrash"
        BlueMagicWeaponSkills(43, 1) = Compression
        BlueMagicWeaponSkills(43, 2) = Scission
        BlueMagicWeaponSkills(43, 3) = "NONE"


        'Delta_Thrust
        BlueMagicWeaponSkills(44, 0) = "Delta Thrust"
        BlueMagicWeaponSkills(44, 1) = Liquefaction
        BlueMagicWeaponSkills(44, 2) = Detonation
        BlueMagicWeaponSkills(44, 3) = "NONE"


        'Heavy_Strike
        BlueMagicWeaponSkills(45, 0) = "Heavy Strike"
        BlueMagicWeaponSkills(45, 1) = Fragmentation
        BlueMagicWeaponSkills(45, 2) = Transfixion
        BlueMagicWeaponSkills(45, 3) = "NONE"


        'Sudden Lunge
        BlueMagicWeaponSkills(46, 0) = "Sudden Lunge"
        BlueMagicWeaponSkills(46, 1) = Detonation
        BlueMagicWeaponSkills(46, 2) = "NONE"
        BlueMagicWeaponSkills(46, 3) = "NONE"


        'Quadrastrike
        BlueMagicWeaponSkills(47, 0) = "Quadrastrike"
        BlueMagicWeaponSkills(47, 1) = Liquefaction
        BlueMagicWeaponSkills(47, 2) = Scission
        BlueMagicWeaponSkills(47, 3) = "NONE"


        'Amorphic Spikes
        BlueMagicWeaponSkills(48, 0) = "Amorphic Spikes"
        BlueMagicWeaponSkills(48, 1) = Gravitation
        BlueMagicWeaponSkills(48, 2) = "NONE"
        BlueMagicWeaponSkills(48, 3) = "NONE"


        'Barbed Crescent
        BlueMagicWeaponSkills(49, 0) = "Barbed Crescent"
        BlueMagicWeaponSkills(49, 1) = Distortion
        BlueMagicWeaponSkills(49, 2) = Liquefaction
        BlueMagicWeaponSkills(49, 3) = "NONE"


        'Tourbillion
        BlueMagicWeaponSkills(50, 0) = "Tourbillion"
        ' Tourbillion, Bilgestorm and Bloodrake open with Light or Darkness without a tag. They
        ' can form level 3 chains with no advancedSkills flag set.
        BlueMagicWeaponSkills(50, 1) = Light
        BlueMagicWeaponSkills(50, 2) = Fragmentation
        BlueMagicWeaponSkills(50, 3) = "NONE"

        'Bilgestorm
        BlueMagicWeaponSkills(51, 0) = "Bilgestorm"
        BlueMagicWeaponSkills(51, 1) = Darkness
        BlueMagicWeaponSkills(51, 2) = Gravitation
        BlueMagicWeaponSkills(51, 3) = "NONE"

        'Bloodrake
        BlueMagicWeaponSkills(52, 0) = "Bloodrake"
        BlueMagicWeaponSkills(52, 1) = Darkness
        BlueMagicWeaponSkills(52, 2) = Distortion
        BlueMagicWeaponSkills(52, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Writes three arrays in one method: rows 0 to 2, rows 0 to 4 and rows 0 to 3. Each block must
    ''' stay within its own Total constant, since an extra row in one block fails even if the others
    ''' are short.
    ''' </summary>
    Private Sub BuildPuppetWeaponSkills()
        'Puppet weapon skills for hand-to-hand

        'Slapstick
        PuppetHSWeaponSkills(0, 0) = "Slapstick"
        ' Rows for the first of the three arrays.
        PuppetHSWeaponSkills(0, 1) = Reverberation
        PuppetHSWeaponSkills(0, 2) = Impaction
        PuppetHSWeaponSkills(0, 3) = "NONE"


        'Knockout
        PuppetHSWeaponSkills(1, 0) = "Knockout"
        PuppetHSWeaponSkills(1, 1) = Scission
        PuppetHSWeaponSkills(1, 2) = Detonation
        PuppetHSWeaponSkills(1, 3) = "NONE"


        'Magic_Mortar
        PuppetHSWeaponSkills(2, 0) = "Magic Mortar"
        PuppetHSWeaponSkills(2, 1) = Fusion
        PuppetHSWeaponSkills(2, 2) = Liquefaction
        PuppetHSWeaponSkills(2, 3) = "NONE"


        'Puppet weapon skills for Valoredge

        'String_Clipper
        PuppetValorEdgeWeaponSkills(0, 0) = "String Clipper"
        ' Rows for the second array.
        PuppetValorEdgeWeaponSkills(0, 1) = Scission
        PuppetValorEdgeWeaponSkills(0, 2) = "NONE"
        PuppetValorEdgeWeaponSkills(0, 3) = "NONE"


        'Chimera_Ripper
        PuppetValorEdgeWeaponSkills(1, 0) = "Chimera Ripper"
        PuppetValorEdgeWeaponSkills(1, 1) = Detonation
        PuppetValorEdgeWeaponSkills(1, 2) = Induration
        PuppetValorEdgeWeaponSkills(1, 3) = "NONE"


        'Cannibal_Blade
        PuppetValorEdgeWeaponSkills(2, 0) = "Cannibal Blade"
        PuppetValorEdgeWeaponSkills(2, 1) = Compression
        PuppetValorEdgeWeaponSkills(2, 2) = Reverberation
        PuppetValorEdgeWeaponSkills(2, 3) = "NONE"


        'Bone_Crusher
        PuppetValorEdgeWeaponSkills(3, 0) = "Bone Crusher"
        PuppetValorEdgeWeaponSkills(3, 1) = Fragmentation
        PuppetValorEdgeWeaponSkills(3, 2) = "NONE"
        PuppetValorEdgeWeaponSkills(3, 3) = "NONE"

        ' String Shredder sits at row 4, the upper bound set by PuppetValorEdgeWeaponSkillsTotal
        ' of 4.
        PuppetValorEdgeWeaponSkills(4, 0) = "String Shredder"
        PuppetValorEdgeWeaponSkills(4, 1) = Distortion
        PuppetValorEdgeWeaponSkills(4, 2) = Scission
        PuppetValorEdgeWeaponSkills(4, 3) = "NONE"


        'Puppet weapon skills for Marksmanship.
        'Arcuballista
        PuppetSharpshotWeaponSkills(0, 0) = "Arcuballista"
        ' Rows for the third array, whose Total constant of 3 allows rows 0 to 3.
        PuppetSharpshotWeaponSkills(0, 1) = Liquefaction
        PuppetSharpshotWeaponSkills(0, 2) = Transfixion
        PuppetSharpshotWeaponSkills(0, 3) = "NONE"

        'Daze
        PuppetSharpshotWeaponSkills(1, 0) = "Daze"
        PuppetSharpshotWeaponSkills(1, 1) = Impaction
        PuppetSharpshotWeaponSkills(1, 2) = Transfixion
        PuppetSharpshotWeaponSkills(1, 3) = "NONE"


        'Armor_Piercer
        PuppetSharpshotWeaponSkills(2, 0) = "Armor Piercer"
        PuppetSharpshotWeaponSkills(2, 1) = Gravitation
        PuppetSharpshotWeaponSkills(2, 2) = "NONE"
        PuppetSharpshotWeaponSkills(2, 3) = "NONE"


        'Armor_Shatterer
        PuppetSharpshotWeaponSkills(3, 0) = "Armor Shatterer"
        PuppetSharpshotWeaponSkills(3, 1) = Fusion
        PuppetSharpshotWeaponSkills(3, 2) = Impaction
        PuppetSharpshotWeaponSkills(3, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Fills rows 0 to 7, one per level 1 element, each with a single property. Two rows form a
    ''' chain only where the chain table lists their properties in that order.
    ''' </summary>
    Private Sub BuildImmanenceWeaponSkills()
        'Fire_Magic
        ImmanenceWeaponSkills(0, 0) = "Fire Magic"
        ' Fire Magic followed by Earth Magic matches "Liquefaction>Scission" and is filed under
        ' Scission. The reverse order gives Liquefaction instead.
        ImmanenceWeaponSkills(0, 1) = Liquefaction
        ImmanenceWeaponSkills(0, 2) = "NONE"
        ImmanenceWeaponSkills(0, 3) = "NONE"


        'Wind_Magic
        ImmanenceWeaponSkills(1, 0) = "Wind Magic"
        ImmanenceWeaponSkills(1, 1) = Detonation
        ImmanenceWeaponSkills(1, 2) = "NONE"
        ImmanenceWeaponSkills(1, 3) = "NONE"


        'Lightning_Magic
        ImmanenceWeaponSkills(2, 0) = "Lightning Magic"
        ImmanenceWeaponSkills(2, 1) = Impaction
        ImmanenceWeaponSkills(2, 2) = "NONE"
        ImmanenceWeaponSkills(2, 3) = "NONE"


        'Light_Magic
        ImmanenceWeaponSkills(3, 0) = "Light Magic"
        ImmanenceWeaponSkills(3, 1) = Transfixion
        ImmanenceWeaponSkills(3, 2) = "NONE"
        ImmanenceWeaponSkills(3, 3) = "NONE"


        'Earth_Magic
        ImmanenceWeaponSkills(4, 0) = "Earth Magic"
        ImmanenceWeaponSkills(4, 1) = Scission
        ImmanenceWeaponSkills(4, 2) = "NONE"
        ImmanenceWeaponSkills(4, 3) = "NONE"


        'Ice_Magic
        ImmanenceWeaponSkills(5, 0) = "Ice Magic"
        ImmanenceWeaponSkills(5, 1) = Induration
        ImmanenceWeaponSkills(5, 2) = "NONE"
        ImmanenceWeaponSkills(5, 3) = "NONE"


        'Water_Magic
        ImmanenceWeaponSkills(6, 0) = "Water Magic"
        ImmanenceWeaponSkills(6, 1) = Reverberation
        ImmanenceWeaponSkills(6, 2) = "NONE"
        ImmanenceWeaponSkills(6, 3) = "NONE"


        'Dark_Magic
        ImmanenceWeaponSkills(7, 0) = "Dark Magic"
        ImmanenceWeaponSkills(7, 1) = Compression
        ImmanenceWeaponSkills(7, 2) = "NONE"
        ImmanenceWeaponSkills(7, 3) = "NONE"

    End Sub

    ''' <summary>
    ''' Runs every private builder once. SearchSkillChainElements and ReturnWeaponSkillList read the
    ''' arrays these fill, so this must run before them, and the chain table needs its own call to
    ''' BuildSkillChainElements as well. Running it again writes the same values.
    ''' </summary>
    Friend Sub BuildWeaponSkillList()
        BuildHandToHandWeaponSkills()
        BuildDaggerWeaponSkills()
        BuildSwordWeaponSkills()
        BuildGreatSwordWeaponSkills()
        BuildAxeWeaponSkills()
        BuildGreatAxeWeaponSkills()
        BuildScytheWeaponSkills()
        BuildPolearmWeaponSkills()
        BuildKatanaWeaponSkills()
        BuildGreatKatanaWeaponSkills()
        BuildClubWeaponSkills()
        BuildStaffWeaponSkills()
        BuildArcheryWeaponSkills()
        BuildMarksmanshipWeaponSkills()
        BuildAvatarWeaponSkills()
        BuildBlueMagicWeaponSkills()
        BuildPuppetWeaponSkills()
        BuildImmanenceWeaponSkills()
    End Sub

End Module
