Option Explicit On

''' <summary>
''' Holds the stat names and the slot tables as shared module fields, so every caller reads the same
''' arrays. BuildEquipmentList fills them. ReturnEquipmentStats and ReturnEquipmentText then take
''' one table and an item name, and read each row whose column 0 equals that name. Stats are stored
''' as comma-separated code strings in column 2. The position of each total in the returned array is
''' the index that CodeDescription uses for that stat's name.
''' </summary>
Module ffcEquipment
    ''' <summary>
    ''' Highest stat index, not a count. Arrays declared with it have 89 slots, 0 to 88, and
    ''' BuildCodeDescription fills every one of them.
    ''' </summary>
    Friend Const FFCStatCodes As Integer = 88
    ''' <summary>
    ''' BuildWeaponEquipment writes rows 0 and 1, which fits this bound. Its last x += 1 leaves x at
    ''' 2, but nothing is written at that index, so no exception is raised.
    ''' </summary>
    Friend Const WeaponTotal As Integer = 1
    Friend Const RangeTotal As Integer = 1
    Friend Const AmmoTotal As Integer = 1
    Friend Const HeadTotal As Integer = 1
    Friend Const NeckTotal As Integer = 1
    Friend Const EarTotal As Integer = 1
    Friend Const BodyTotal As Integer = 1
    Friend Const HandsTotal As Integer = 1
    Friend Const RingTotal As Integer = 1
    Friend Const BackTotal As Integer = 1
    ''' <summary>
    ''' Each Total is the highest row index of its table, so a table holds Total + 1 rows: 10 for
    ''' the waist and 2 for the others. A builder that writes more rows than that throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend Const WaistTotal As Integer = 9
    Friend Const LegsTotal As Integer = 1
    Friend Const FeetTotal As Integer = 1
    ''' <summary>
    ''' 8 rows by 3 columns, sized on their own and not tied to any Total constant.
    ''' </summary>
    Friend BardEmpyrean(7, 2) As String
    ''' <summary>
    ''' Shares its bound with the array ReturnEquipmentStats returns, so one loop from 0 to
    ''' FFCStatCodes can walk both. If FFCStatCodes were raised, the new slot would stay Nothing
    ''' until BuildCodeDescription gets another entry.
    ''' </summary>
    Friend CodeDescription(FFCStatCodes) As String
    ''' <summary>
    ''' Columns run 0 to 6. Column 0 is the name used as the lookup key, 1 is the level followed by
    ''' jobs, 2 holds comma-separated stat codes and 3 holds note text. Builders set 4 and 5 to
    ''' empty strings and never set 6, which stays Nothing.
    ''' </summary>
    Friend WeaponEquipment(WeaponTotal, 6) As String
    ''' <summary>
    ''' Uses the same seven-column layout as WeaponEquipment. Every slot table below is read the
    ''' same way, so any of them can be passed as gearType.
    ''' </summary>
    Friend RangeEquipment(RangeTotal, 6) As String
    Friend AmmoEquipment(AmmoTotal, 6) As String
    Friend HeadEquipment(HeadTotal, 6) As String
    Friend NeckEquipment(NeckTotal, 6) As String
    Friend EarEquipment(EarTotal, 6) As String
    Friend BodyEquipment(BodyTotal, 6) As String
    Friend HandsEquipment(HandsTotal, 6) As String
    Friend RingEquipment(RingTotal, 6) As String
    Friend BackEquipment(BackTotal, 6) As String
    Friend WaistEquipment(WaistTotal, 6) As String
    Friend LegsEquipment(LegsTotal, 6) As String
    Friend FeetEquipment(FeetTotal, 6) As String

    ''' <summary>
    ''' Fills row 0 only; rows 1 to 7 keep Nothing.
    ''' </summary>
    Private Sub BuildBardEmpyrean()
        ' Each of the three columns holds one plain string. Unlike column 2 of the equipment
        ' tables, none of these is split on commas by any routine here.
        BardEmpyrean(0, 0) = "Aoidos' Calot,Misareaux,Cruor Prospector"
        BardEmpyrean(0, 1) = "8 Aoidos' Seal: Head"
        BardEmpyrean(0, 2) = "6 Stone of Vision"
    End Sub

    ''' <summary>
    ''' Each builder writes fixed strings into fixed cells, so calling this a second time rewrites
    ''' the same values and leaves every table as it was.
    ''' </summary>
    Friend Sub BuildEquipmentList()
        ' Each builder writes only its own array, so their order does not matter here. This must
        ' run before ReturnEquipmentStats or ReturnEquipmentText is called, or lookups scan rows
        ' that are still Nothing.
        BuildCodeDescription()
        BuildWeaponEquipment()
        BuildRangeEquipment()
        BuildAmmoEquipment()
        BuildHeadEquipment()
        BuildNeckEquipment()
        BuildEarEquipment()
        BuildBodyEquipment()
        BuildHandsEquipment()
        BuildRingEquipment()
        BuildBackEquipment()
        BuildWaistEquipment()
        BuildLegsEquipment()
        BuildFeetEquipment()
    End Sub

    ''' <summary>
    ''' Entry i describes equipStats(i) as returned by ReturnEquipmentStats. Inserting or moving an
    ''' entry shifts every later index.
    ''' </summary>
    Private Sub BuildCodeDescription()
        ' x is the next free index. Each line stores at x and then advances it, so an entry's
        ' index equals the number of entries above it. For example, "Defense" is the seventh entry
        ' and lands at 6, the slot filled from DEF codes.
        Dim x As Integer = 0

        ' Indexes 0 to 5 are filled from DMG, DLY, RDG, RDY, ADG and ADY, in that order.
        CodeDescription(x) = "Damage" : x += 1
        CodeDescription(x) = "Delay" : x += 1
        CodeDescription(x) = "Ranged Damage" : x += 1
        CodeDescription(x) = "Ranged Delay" : x += 1
        CodeDescription(x) = "Ammo Damage" : x += 1
        CodeDescription(x) = "Ammo Delay" : x += 1
        CodeDescription(x) = "Defense" : x += 1
        ' Index 7 is filled from HPS and index 8 from MPS. The HPH and MPH codes do not feed
        ' these; they go to 48 and 49.
        CodeDescription(x) = "HP" : x += 1
        CodeDescription(x) = "MP" : x += 1
        ' Indexes 9 to 15 hold seven entries whose codes are spelled exactly as these labels: STR,
        ' DEX, VIT, AGI, INT, MND and CHR.
        CodeDescription(x) = "STR" : x += 1
        CodeDescription(x) = "DEX" : x += 1
        CodeDescription(x) = "VIT" : x += 1
        CodeDescription(x) = "AGI" : x += 1
        CodeDescription(x) = "INT" : x += 1
        CodeDescription(x) = "MND" : x += 1
        CodeDescription(x) = "CHR" : x += 1
        ' Index 16 is summed from CHM and the next entry, 17, from CMH. The two codes share
        ' letters, but neither contains the other, so a CMH token is not taken by the CHM check.
        CodeDescription(x) = "Convert HP to MP" : x += 1
        CodeDescription(x) = "Convert MP to HP" : x += 1
        ' Index 18 comes from ACC, 19 from ATK and 20, two lines down, from HAS.
        CodeDescription(x) = "Accuracy" : x += 1
        CodeDescription(x) = "Attack" : x += 1
        CodeDescription(x) = "Haste" : x += 1
        ' Indexes 21 to 23 come from STP, SB and CTP.
        CodeDescription(x) = "Store TP" : x += 1
        CodeDescription(x) = "Subtle Blow" : x += 1
        CodeDescription(x) = "Conserve TP" : x += 1
        ' Indexes 24 and 25 take the four-letter codes CRTR and CRTD.
        CodeDescription(x) = "Critical Hit Rate" : x += 1
        CodeDescription(x) = "Crital Hit Damage" : x += 1
        ' Indexes 26 to 29 come from DAE, TAE, DWE and MAE.
        CodeDescription(x) = "Double Attack" : x += 1
        CodeDescription(x) = "Triple Attack" : x += 1
        CodeDescription(x) = "Dual Wield Effect" : x += 1
        CodeDescription(x) = "Martial Arts Effect" : x += 1
        ' Index 30 comes from ESD. Enhancing Sword's ESD5 puts 5 here.
        CodeDescription(x) = "Enhancement Spell Damage" : x += 1
        ' Indexes 31 and 32 come from RAC and RAT.
        CodeDescription(x) = "Ranged Accuracy" : x += 1
        CodeDescription(x) = "Ranged Attack" : x += 1
        ' Index 33 comes from MAB. Searing Sash's MAB3 adds 3 here.
        CodeDescription(x) = "Magic Attack Bonus" : x += 1
        CodeDescription(x) = "Magic Accuracy" : x += 1
        CodeDescription(x) = "Magical Critical Hit Rate" : x += 1
        ' Indexes 36 to 42 come from CNMP, CURP, SIR, BPAD, APC, CST and SST, in that order.
        CodeDescription(x) = "Conserve MP" : x += 1
        CodeDescription(x) = "Cure Potency" : x += 1
        CodeDescription(x) = "Spell Interruption Rate" : x += 1
        CodeDescription(x) = " Blood Pact Ability Delay" : x += 1
        CodeDescription(x) = "Avatar Perpetuation Cost" : x += 1
        CodeDescription(x) = "Cure Spellcasting Time" : x += 1
        CodeDescription(x) = "Song Spellcasting Time" : x += 1
        ' Index 43 is summed from EVA. Armada Mufflers' EVA-5 gives -5 here and Nusku's Sash's
        ' EVA5 gives 5.
        CodeDescription(x) = "Evasion" : x += 1
        ' Index 44 comes from ENM. Searing Sash, Perle Brayettes and Perle Solerets each add 2
        ' here through ENM2.
        CodeDescription(x) = "Enmity" : x += 1
        ' Indexes 45 to 47 come from ADT, PDT and MDT.
        CodeDescription(x) = "Damage Taken" : x += 1
        CodeDescription(x) = "Physical Damage Taken" : x += 1
        CodeDescription(x) = "Magic Damage Taken" : x += 1
        ' Index 48 comes from HPH. Amir Boots' HPH1 adds 1 here.
        CodeDescription(x) = "HP recovered while healing" : x += 1
        CodeDescription(x) = "MP recovered while healing" : x += 1
        ' Index 50 opens a run of 31 entries, ending with Blue Magic at 80. Each entry takes one
        ' three-letter code, from H2H through BLU, in the same order as the checks in
        ' ReturnEquipmentStats.
        CodeDescription(x) = "Hand-to-Hand" : x += 1
        CodeDescription(x) = "Dagger" : x += 1
        CodeDescription(x) = "Sword" : x += 1
        CodeDescription(x) = "Great Sword" : x += 1
        CodeDescription(x) = "Axe" : x += 1
        CodeDescription(x) = "Great Axe" : x += 1
        CodeDescription(x) = "Scythe" : x += 1
        CodeDescription(x) = "Polearm" : x += 1
        CodeDescription(x) = "Katana" : x += 1
        CodeDescription(x) = "Great Katana" : x += 1
        CodeDescription(x) = "Club" : x += 1
        CodeDescription(x) = "Staff" : x += 1
        CodeDescription(x) = "Archery" : x += 1
        CodeDescription(x) = "Marksmanship" : x += 1
        CodeDescription(x) = "Throwing" : x += 1
        CodeDescription(x) = "Guard" : x += 1
        CodeDescription(x) = "Evasion Skill" : x += 1
        CodeDescription(x) = "Shield" : x += 1
        CodeDescription(x) = "Parrying" : x += 1
        CodeDescription(x) = "Divine" : x += 1
        CodeDescription(x) = "Healing" : x += 1
        CodeDescription(x) = "Enhancing" : x += 1
        CodeDescription(x) = "Enfeebling" : x += 1
        CodeDescription(x) = "Elemental" : x += 1
        CodeDescription(x) = "Dark" : x += 1
        CodeDescription(x) = "Summoning" : x += 1
        CodeDescription(x) = "Ninjutsu" : x += 1
        CodeDescription(x) = "Singing" : x += 1
        CodeDescription(x) = "String" : x += 1
        CodeDescription(x) = "Wind" : x += 1
        CodeDescription(x) = "Blue Magic" : x += 1

        ' Element entries start at index 81. "Wind" and "Dark" repeat names already used at 79 and
        ' 74, so look a stat up by index rather than by its description.
        CodeDescription(x) = "Fire" : x += 1
        ' The element entries map one-to-one, in this order, to the codes FIRE, ICE, WIND, EARTH,
        ' LIT, WATER, DARK and LIGHT. LIT is the only one that is not the name written out in
        ' full.
        CodeDescription(x) = "Ice" : x += 1
        CodeDescription(x) = "Wind" : x += 1
        CodeDescription(x) = "Earth" : x += 1
        CodeDescription(x) = "Lightning" : x += 1
        CodeDescription(x) = "Water" : x += 1
        CodeDescription(x) = "Dark" : x += 1
        ' Index 88, equal to FFCStatCodes. The counter is not advanced because one more entry
        ' would fall outside the array.
        CodeDescription(x) = "Light"
    End Sub

    ''' <summary>
    ''' Each row is one item: name, level and jobs, stat codes, note, then two empty columns. x
    ''' moves to the next row after each block.
    ''' </summary>
    Private Sub BuildWeaponEquipment()
        Dim x As Integer = 0

        WeaponEquipment(x, 0) = "Ridill"
        WeaponEquipment(x, 1) = "70,WAR,THF,DRK,BST,RNG,SAM"
        ' DMG40 lands in equipStats(0) and DLY236 in equipStats(1).
        WeaponEquipment(x, 2) = "DMG40,DLY236"
        ' ReturnEquipmentText("Ridill", WeaponEquipment) returns this string unchanged.
        ' ReturnEquipmentStats never reads column 3.
        WeaponEquipment(x, 3) = "Occasionally attacks 2 to 3 times"
        WeaponEquipment(x, 4) = ""
        WeaponEquipment(x, 5) = ""
        x += 1

        WeaponEquipment(x, 0) = "Enhancing Sword"
        WeaponEquipment(x, 1) = "68,RDM"
        ' Traced through the checks, this row gives equipStats(0) = 40, (1) = 240 and (30) = 5.
        WeaponEquipment(x, 2) = "DMG40,DLY240,ESD5"
        ' The Accuracy and Attack in this note are only text. Only column 2 is parsed, so they add
        ' nothing to equipStats(18) or (19).
        WeaponEquipment(x, 3) = "Latent Effects: Accuracy+8 Attack+16"
        WeaponEquipment(x, 4) = ""
        WeaponEquipment(x, 5) = ""
        x += 1

    End Sub

    ''' <summary>
    ''' Fills the range table with the same two rows that the ammo, head, neck, ear, ring and back
    ''' builders write. A lookup of either name returns equal totals from any of these seven tables.
    ''' </summary>
    Private Sub BuildRangeEquipment()
        Dim x As Integer = 0

        ' The same item rows appear in several slot tables. Each lookup searches only the table
        ' passed in, so a shared name never mixes rows across tables.
        RangeEquipment(x, 0) = "Perle Salade"
        RangeEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        ' Gives 37 at index 6, 5 at 9 and at 11, 7 at 19 and 3 at 20.
        RangeEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        RangeEquipment(x, 3) = ""
        RangeEquipment(x, 4) = ""
        RangeEquipment(x, 5) = ""
        x += 1

        RangeEquipment(x, 0) = "Askar Zucchetto"
        RangeEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        ' Gives 23 at index 6, 4 at each of 9, 10 and 11, and 4 at 20.
        RangeEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        RangeEquipment(x, 3) = ""
        RangeEquipment(x, 4) = ""
        RangeEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildAmmoEquipment()
        Dim x As Integer = 0

        AmmoEquipment(x, 0) = "Perle Salade"
        AmmoEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        AmmoEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        AmmoEquipment(x, 3) = ""
        AmmoEquipment(x, 4) = ""
        AmmoEquipment(x, 5) = ""
        x += 1

        AmmoEquipment(x, 0) = "Askar Zucchetto"
        AmmoEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        AmmoEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        AmmoEquipment(x, 3) = ""
        AmmoEquipment(x, 4) = ""
        AmmoEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildHeadEquipment()
        Dim x As Integer = 0

        HeadEquipment(x, 0) = "Perle Salade"
        HeadEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        HeadEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        HeadEquipment(x, 3) = ""
        HeadEquipment(x, 4) = ""
        HeadEquipment(x, 5) = ""
        x += 1

        HeadEquipment(x, 0) = "Askar Zucchetto"
        HeadEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        HeadEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        HeadEquipment(x, 3) = ""
        HeadEquipment(x, 4) = ""
        HeadEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildNeckEquipment()
        Dim x As Integer = 0

        NeckEquipment(x, 0) = "Perle Salade"
        NeckEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        NeckEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        NeckEquipment(x, 3) = ""
        NeckEquipment(x, 4) = ""
        NeckEquipment(x, 5) = ""
        x += 1

        NeckEquipment(x, 0) = "Askar Zucchetto"
        NeckEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        NeckEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        NeckEquipment(x, 3) = ""
        NeckEquipment(x, 4) = ""
        NeckEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildEarEquipment()
        Dim x As Integer = 0

        EarEquipment(x, 0) = "Perle Salade"
        EarEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        EarEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        EarEquipment(x, 3) = ""
        EarEquipment(x, 4) = ""
        EarEquipment(x, 5) = ""
        x += 1

        EarEquipment(x, 0) = "Askar Zucchetto"
        EarEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        EarEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        EarEquipment(x, 3) = ""
        EarEquipment(x, 4) = ""
        EarEquipment(x, 5) = ""
        x += 1

    End Sub

    ''' <summary>
    ''' The body, hands, legs and feet builders each write two rows of items of their own, unlike
    ''' the seven tables that share Perle Salade and Askar Zucchetto.
    ''' </summary>
    Private Sub BuildBodyEquipment()
        Dim x As Integer = 0

        ' Apart from the crit value, this row gives 61 at index 6, 8 at 9, 4 at 10, 8 at 18 and 8
        ' at 19.
        BodyEquipment(x, 0) = "Perle Hauberk"
        BodyEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        ' CRTR2 adds 2 at index 24.
        BodyEquipment(x, 2) = "DEF61,STR8,DEX4,ACC8,ATK8,CRTR2"
        BodyEquipment(x, 3) = ""
        BodyEquipment(x, 4) = ""
        BodyEquipment(x, 5) = ""
        x += 1

        BodyEquipment(x, 0) = "Adaman Hauberk"
        BodyEquipment(x, 1) = "73,WAR,DRK,BST"
        BodyEquipment(x, 2) = "DEF53,STR10,DEX10,ACC15,ATK15,EVA-10"
        BodyEquipment(x, 3) = ""
        BodyEquipment(x, 4) = ""
        BodyEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildHandsEquipment()
        Dim x As Integer = 0

        HandsEquipment(x, 0) = "Perle Moufles"
        HandsEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        ' Gives 23 at index 6, 4 at 9, 3 at 10, 10 at 19 and 2 at 20.
        HandsEquipment(x, 2) = "DEF23,STR4,DEX3,ATK10,HAS2"
        HandsEquipment(x, 3) = ""
        HandsEquipment(x, 4) = ""
        HandsEquipment(x, 5) = ""
        x += 1

        HandsEquipment(x, 0) = "Armada Mufflers"
        HandsEquipment(x, 1) = "73,WAR,DRK,BST"
        ' Stripping INT from INT-11 leaves "-11", which Val reads as -11 at index 13. EVA-5 gives
        ' -5 at 43, and ACC5 and ATK11 go to 18 and 19.
        HandsEquipment(x, 2) = "DEF23,INT-11,ACC5,ATK11,EVA-5"
        HandsEquipment(x, 3) = ""
        HandsEquipment(x, 4) = ""
        HandsEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildRingEquipment()
        Dim x As Integer = 0

        RingEquipment(x, 0) = "Perle Salade"
        RingEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        RingEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        RingEquipment(x, 3) = ""
        RingEquipment(x, 4) = ""
        RingEquipment(x, 5) = ""
        x += 1

        RingEquipment(x, 0) = "Askar Zucchetto"
        RingEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        RingEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        RingEquipment(x, 3) = ""
        RingEquipment(x, 4) = ""
        RingEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildBackEquipment()
        Dim x As Integer = 0

        BackEquipment(x, 0) = "Perle Salade"
        BackEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        BackEquipment(x, 2) = "DEF37,STR5,VIT5,ATK7,HAS3"
        BackEquipment(x, 3) = ""
        BackEquipment(x, 4) = ""
        BackEquipment(x, 5) = ""
        x += 1

        BackEquipment(x, 0) = "Askar Zucchetto"
        BackEquipment(x, 1) = "75,WAR,PLD,DRK,BST,SAM,DRG"
        BackEquipment(x, 2) = "DEF23,STR4,DEX4,VIT4,HAS4"
        BackEquipment(x, 3) = ""
        BackEquipment(x, 4) = ""
        BackEquipment(x, 5) = ""
        x += 1

    End Sub

    ''' <summary>
    ''' Writes ten rows, one for each index from 0 to WaistTotal. The x += 1 after every block
    ''' except the last moves to the next row.
    ''' </summary>
    Private Sub BuildWaistEquipment()
        Dim x As Integer = 0

        WaistEquipment(x, 0) = "Searing Sash"
        WaistEquipment(x, 1) = "80,WHM,BLM,SMN,SCH"
        ' Gives 3 at index 6, 3 at 33 from MAB3 and 2 at 44 from ENM2.
        WaistEquipment(x, 2) = "DEF3,MAB3,ENM2"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Raider's Belt"
        WaistEquipment(x, 1) = "80,THF"
        ' TAE1 adds 1 at 27 and CHR3 adds 3 at 15. TAE is not a substring of DAE, which is checked
        ' just before it, so the DAE check does not claim this token.
        WaistEquipment(x, 2) = "DEF11,DEX3,CHR3,TAE1"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Nusku's Sash"
        WaistEquipment(x, 1) = "80,WAR,BLM,THF,DRK,BST,RNG,NIN,DRG,PUP,DNC,SCH"
        ' EVA5 goes to 43, DWE5 to 28 and SB5 to 22. This row has no DEF code, so index 6 stays 0
        ' for it.
        WaistEquipment(x, 2) = "EVA5,DWE5,SB5"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Cognizant Belt"
        WaistEquipment(x, 1) = "80,MNK,WHM,BLM,RDM,PLD,BRD,RNG,SMN,BLU,PUP,SCH"
        ' CHM20 adds 20 at index 16. CHR, checked just before, is not a substring of CHM, so the
        ' two stay apart.
        WaistEquipment(x, 2) = "DEF4,MND7,CHM20"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Cognition Belt"
        WaistEquipment(x, 1) = "80,WHM,BLM,RDM,BRD,SMN,SCH"
        ' MPS-30 subtracts 30 at index 8, and INT7 adds 7 at index 13.
        WaistEquipment(x, 2) = "DEF2,MPS-30,INT7"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Caller's Sash"
        WaistEquipment(x, 1) = "80,SMN"
        ' MPS20 adds 20 at index 8, the same slot that Cognition Belt lowers by 30.
        WaistEquipment(x, 2) = "DEF4,MPS20"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Bullwhip Belt"
        WaistEquipment(x, 1) = "80,WAR,MNK,THF,BST,BRD,RNG,SAM,NIN,DRG,COR,PUP,DNC"
        ' Negative values subtract. This row gives equipStats(7) = -75, -50 at each element index
        ' from 81 to 86, and 7 at index 20. Dark and Light get nothing from it.
        WaistEquipment(x, 2) = "HPS-75,FIRE-50,ICE-50,WIND-50,EARTH-50,LIT-50,WATER-50,HAS7"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Bale Belt"
        WaistEquipment(x, 1) = "80,DRK"
        ' Gives 6 at each of indexes 9, 13 and 18. There is no DEF code, so index 6 stays 0.
        WaistEquipment(x, 2) = "STR6,INT6,ACC6"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Speed Belt"
        WaistEquipment(x, 1) = "55,WAR,RDM,THF,PLD,DRK,BST,BRD,RNG,SAM,NIN,DRG,BLU,COR,DNC"
        ' A column with no comma splits into a one-element array, so this single token gives 6 at
        ' index 20.
        WaistEquipment(x, 2) = "HAS6"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        WaistEquipment(x, 5) = ""
        x += 1

        WaistEquipment(x, 0) = "Swift Belt"
        ' Column 1 may hold "ALL" in place of a job list. This module stores it as text and never
        ' parses column 1.
        WaistEquipment(x, 1) = "50,ALL"
        ' Gives 3 at index 18, -5 at 19 and 4 at 20.
        WaistEquipment(x, 2) = "ACC3,ATK-5,HAS4"
        WaistEquipment(x, 3) = ""
        WaistEquipment(x, 4) = ""
        ' Last waist row, at index 9, which equals WaistTotal. Adding a row here means raising
        ' WaistTotal first.
        WaistEquipment(x, 5) = ""

    End Sub

    Private Sub BuildLegsEquipment()
        Dim x As Integer = 0

        LegsEquipment(x, 0) = "Perle Brayettes"
        LegsEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        ' Gives 37 at index 6, 5 at 10 and at 11, 10 at 18, 2 at 44 and 2 at 20.
        LegsEquipment(x, 2) = "DEF37,DEX5,VIT5,ACC10,ENM2,HAS2"
        LegsEquipment(x, 3) = ""
        LegsEquipment(x, 4) = ""
        LegsEquipment(x, 5) = ""
        x += 1

        LegsEquipment(x, 0) = "Byakko's Haidate"
        LegsEquipment(x, 1) = "75,WAR,MNK,BST,BRD,RNG,SAM,NIN"
        ' LIT50 adds 50 at index 85. DEX15 gives 15 at 10 and HAS5 gives 5 at 20.
        LegsEquipment(x, 2) = "DEF42,DEX15,LIT50,HAS5"
        LegsEquipment(x, 3) = ""
        LegsEquipment(x, 4) = ""
        LegsEquipment(x, 5) = ""
        x += 1

    End Sub

    Private Sub BuildFeetEquipment()
        Dim x As Integer = 0

        FeetEquipment(x, 0) = "Perle Solerets"
        FeetEquipment(x, 1) = "78,WAR,PLD,DRK,BST,SAM,DRG"
        ' Gives 21 at index 6, 5 at 9, 3 at 10, 2 at 44 and 2 at 20.
        FeetEquipment(x, 2) = "DEF21,STR5,DEX3,ENM2,HAS2"
        FeetEquipment(x, 3) = ""
        FeetEquipment(x, 4) = ""
        FeetEquipment(x, 5) = ""
        x += 1

        FeetEquipment(x, 0) = "Amir Boots"
        FeetEquipment(x, 1) = "72,WAR,PLD,DRK,SAM,DRG"
        ' Token order within column 2 has no effect: ATK5 written before ACC6 still lands at 19,
        ' and ACC6 at 18. HPH1 passes the HPS and MPS checks unmatched and adds 1 at 48.
        FeetEquipment(x, 2) = "DEF16,ATK5,ACC6,HPH1"
        FeetEquipment(x, 3) = ""
        FeetEquipment(x, 4) = ""
        FeetEquipment(x, 5) = ""
        x += 1

    End Sub

    ''' <summary>
    ''' Sums the coded bonuses of every row of gearType whose name equals oneName. Returns
    ''' FFCStatCodes + 1 integers, one per stat index, all zero when no row matches. gearType is
    ''' only read, never reassigned.
    ''' </summary>
    Friend Function ReturnEquipmentStats(ByVal oneName As String, ByRef gearType(,) As String) As Integer()

        ' Each of these accumulators matches one stat index and restarts at 0 on every call. They
        ' sum over every token of every matching row and are copied into equipStats at the end, in
        ' the same order as CodeDescription.
        Dim DMGTotal As Integer = 0
        Dim DLYTotal As Integer = 0
        Dim RDGTotal As Integer = 0
        Dim RDYTotal As Integer = 0
        Dim ADGTotal As Integer = 0
        Dim ADYTotal As Integer = 0
        Dim DEFTotal As Integer = 0
        Dim HPSTotal As Integer = 0
        Dim MPSTotal As Integer = 0
        Dim STRTotal As Integer = 0
        Dim DEXTotal As Integer = 0
        Dim VITTotal As Integer = 0
        Dim AGITotal As Integer = 0
        Dim INTTotal As Integer = 0
        Dim MNDTotal As Integer = 0
        Dim CHRTotal As Integer = 0
        Dim CHMTotal As Integer = 0
        Dim CMHTotal As Integer = 0
        Dim ACCTotal As Integer = 0
        Dim ATKTotal As Integer = 0
        Dim HASTotal As Integer = 0
        Dim STPTotal As Integer = 0
        Dim SBTotal As Integer = 0
        Dim CTPTotal As Integer = 0
        Dim CRTRTotal As Integer = 0
        Dim CRTDTotal As Integer = 0
        Dim DAETotal As Integer = 0
        Dim TAETotal As Integer = 0
        Dim DWETotal As Integer = 0
        Dim MAETotal As Integer = 0
        Dim FFCEsdTotal As Integer = 0
        Dim FFCRacTotal As Integer = 0
        Dim FFCRatTotal As Integer = 0
        Dim FFCMabTotal As Integer = 0
        Dim FFCMacTotal As Integer = 0
        Dim FFCMcrtTotal As Integer = 0
        Dim FFCCnmpTotal As Integer = 0
        Dim FFCCurpTotal As Integer = 0
        Dim FFCSirTotal As Integer = 0
        Dim FFCBpadTotal As Integer = 0
        Dim FFCApcTotal As Integer = 0
        Dim FFCCstTotal As Integer = 0
        Dim FFCSstTotal As Integer = 0
        Dim FFCEvaTotal As Integer = 0
        Dim FFCEnmTotal As Integer = 0
        Dim FFCAdtTotal As Integer = 0
        Dim FFCPdtTotal As Integer = 0
        Dim FFCMdtTotal As Integer = 0
        Dim FFCHphTotal As Integer = 0
        Dim FFCMphTotal As Integer = 0
        Dim FFCH2hTotal As Integer = 0
        Dim FFCDagTotal As Integer = 0
        Dim FFCSwdTotal As Integer = 0
        Dim FFCGsdTotal As Integer = 0
        Dim FFCAxeTotal As Integer = 0
        Dim FFCGaxTotal As Integer = 0
        Dim FFCScyTotal As Integer = 0
        Dim FFCPolTotal As Integer = 0
        Dim FFCKatTotal As Integer = 0
        Dim FFCGktTotal As Integer = 0
        Dim FFCClbTotal As Integer = 0
        Dim FFCStfTotal As Integer = 0
        Dim FFCArcTotal As Integer = 0
        Dim FFCMrkTotal As Integer = 0
        Dim FFCThrTotal As Integer = 0
        Dim FFCGuaTotal As Integer = 0
        Dim FFCEvsTotal As Integer = 0
        Dim FFCShdTotal As Integer = 0
        Dim FFCParTotal As Integer = 0
        Dim FFCDivTotal As Integer = 0
        Dim FFCHeaTotal As Integer = 0
        Dim FFCEnhTotal As Integer = 0
        Dim FFCEnfTotal As Integer = 0
        Dim FFCEleTotal As Integer = 0
        Dim FFCDrkTotal As Integer = 0
        Dim FFCSumTotal As Integer = 0
        Dim FFCNinTotal As Integer = 0
        Dim FFCSngTotal As Integer = 0
        Dim FFCSrgTotal As Integer = 0
        Dim FFCWndTotal As Integer = 0
        Dim FFCBluTotal As Integer = 0
        Dim FFCFireTotal As Integer = 0
        Dim FFCIceTotal As Integer = 0
        Dim FFCWindTotal As Integer = 0
        Dim FFCEarthTotal As Integer = 0
        Dim FFCLitTotal As Integer = 0
        Dim FFCWaterTotal As Integer = 0
        Dim FFCDarkTotal As Integer = 0
        Dim FFCLightTotal As Integer = 0

        ' Holds the tokens of one row. Split builds a new array, so stripping codes from its
        ' elements leaves the table's column 2 string unchanged for later lookups.
        Dim codeStats As String()
        ' Declared with upper bound FFCStatCodes, so it has 89 elements, all starting at 0.
        Dim equipStats(FFCStatCodes) As Integer

        ' Every row up to the table's upper bound is read, so every row must be filled first. VB
        ' compares a Nothing string as equal to "", so an empty oneName would match an unfilled
        ' row, and the Split below would then be called on Nothing.
        For e As Integer = 0 To gearType.GetUpperBound(0)
            ' The loop does not stop at the first match. If a name appears twice in one table,
            ' both rows' bonuses are added together. The comparison is exact, with no trimming.
            If gearType(e, 0) = oneName Then
                ' Column 2 is split on commas only. Tokens keep any surrounding spaces, which Val
                ' ignores.
                codeStats = gearType(e, 2).Split(",")
                ' An empty column 2 splits into one empty token, which matches no check and adds
                ' nothing. A token whose code is not listed below also passes every check
                ' unmatched and is dropped without notice.
                For x As Integer = 0 To codeStats.GetUpperBound(0)

                    ' Each token goes through every check below, in this order, and a match strips
                    ' its code so later checks see only the number. Codes are found with Contains,
                    ' an ordinal, case-sensitive substring test. So table codes must be upper
                    ' case, and a code must not contain any code checked before it. Otherwise the
                    ' earlier check claims the token and Val reads the leftover letters as 0.
                    If codeStats(x).Contains("DMG") Then
                        codeStats(x) = codeStats(x).Replace("DMG", "")
                        ' Val reads the leading number and skips blanks: "236" gives 236, "-10"
                        ' gives -10, and text with no leading number gives 0. It returns a Double,
                        ' which is narrowed to Integer on assignment.
                        DMGTotal += Val(codeStats(x))
                    End If

                    ' A token such as "DLY236" passes the DMG check untouched and is stripped here
                    ' to "236".
                    If codeStats(x).Contains("DLY") Then
                        codeStats(x) = codeStats(x).Replace("DLY", "")
                        DLYTotal += Val(codeStats(x))
                    End If

                    ' RDG and RDY are summed into indexes 2 and 3. Neither DMG nor DLY occurs
                    ' inside them, so a token like "RDG30" is stripped only here.
                    If codeStats(x).Contains("RDG") Then
                        codeStats(x) = codeStats(x).Replace("RDG", "")
                        RDGTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("RDY") Then
                        codeStats(x) = codeStats(x).Replace("RDY", "")
                        RDYTotal += Val(codeStats(x))
                    End If

                    ' ADG and ADY fill indexes 4 and 5. ADT, checked much later, shares "AD" with
                    ' them but matches neither.
                    If codeStats(x).Contains("ADG") Then
                        codeStats(x) = codeStats(x).Replace("ADG", "")
                        ADGTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("ADY") Then
                        codeStats(x) = codeStats(x).Replace("ADY", "")
                        ADYTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("DEF") Then
                        codeStats(x) = codeStats(x).Replace("DEF", "")
                        DEFTotal += Val(codeStats(x))
                    End If

                    ' HPS and HPH are separate codes. "HPH1" does not contain "HPS", so it passes
                    ' this check and reaches the HPH check for index 48.
                    If codeStats(x).Contains("HPS") Then
                        codeStats(x) = codeStats(x).Replace("HPS", "")
                        HPSTotal += Val(codeStats(x))
                    End If

                    ' In the same way, MPH tokens pass this MPS check unmatched and go to index 49
                    ' rather than 8.
                    If codeStats(x).Contains("MPS") Then
                        codeStats(x) = codeStats(x).Replace("MPS", "")
                        MPSTotal += Val(codeStats(x))
                    End If

                    ' STR is checked before STP, STF and SRG, and none of those contains it, so
                    ' strength tokens land only at index 9.
                    If codeStats(x).Contains("STR") Then
                        codeStats(x) = codeStats(x).Replace("STR", "")
                        STRTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("DEX") Then
                        codeStats(x) = codeStats(x).Replace("DEX", "")
                        DEXTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("VIT") Then
                        codeStats(x) = codeStats(x).Replace("VIT", "")
                        VITTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("AGI") Then
                        codeStats(x) = codeStats(x).Replace("AGI", "")
                        AGITotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("INT") Then
                        codeStats(x) = codeStats(x).Replace("INT", "")
                        INTTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MND") Then
                        codeStats(x) = codeStats(x).Replace("MND", "")
                        MNDTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CHR") Then
                        codeStats(x) = codeStats(x).Replace("CHR", "")
                        CHRTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CHM") Then
                        codeStats(x) = codeStats(x).Replace("CHM", "")
                        CHMTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CMH") Then
                        codeStats(x) = codeStats(x).Replace("CMH", "")
                        CMHTotal += Val(codeStats(x))
                    End If

                    ' ACC is not a substring of RAC or MAC, which are checked later. Tokens such
                    ' as "RAC12" or "MAC4" therefore pass here untouched and reach their own
                    ' indexes, 31 and 34.
                    If codeStats(x).Contains("ACC") Then
                        codeStats(x) = codeStats(x).Replace("ACC", "")
                        ACCTotal += Val(codeStats(x))
                    End If

                    ' RAT, checked later for index 32, does not contain ATK, so ranged attack
                    ' tokens are not claimed by this check.
                    If codeStats(x).Contains("ATK") Then
                        codeStats(x) = codeStats(x).Replace("ATK", "")
                        ATKTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("HAS") Then
                        codeStats(x) = codeStats(x).Replace("HAS", "")
                        HASTotal += Val(codeStats(x))
                    End If

                    ' STP and CTP share two letters, but neither contains the other, so STP tokens
                    ' go to 21 and CTP tokens to 23.
                    If codeStats(x).Contains("STP") Then
                        codeStats(x) = codeStats(x).Replace("STP", "")
                        STPTotal += Val(codeStats(x))
                    End If

                    ' SB is the only two-letter code and so the broadest match. No code checked
                    ' after it may contain "SB".
                    If codeStats(x).Contains("SB") Then
                        codeStats(x) = codeStats(x).Replace("SB", "")
                        SBTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CTP") Then
                        codeStats(x) = codeStats(x).Replace("CTP", "")
                        CTPTotal += Val(codeStats(x))
                    End If

                    ' CRTR and CRTD each need all four letters to match. A token holding only
                    ' "CRT" matches neither of them, nor any later check, and adds nothing.
                    If codeStats(x).Contains("CRTR") Then
                        codeStats(x) = codeStats(x).Replace("CRTR", "")
                        CRTRTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CRTD") Then
                        codeStats(x) = codeStats(x).Replace("CRTD", "")
                        CRTDTotal += Val(codeStats(x))
                    End If

                    ' DAE and DAG share "DA" but are distinct codes, so a DAG token passes here
                    ' and goes on to index 51.
                    If codeStats(x).Contains("DAE") Then
                        codeStats(x) = codeStats(x).Replace("DAE", "")
                        DAETotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("TAE") Then
                        codeStats(x) = codeStats(x).Replace("TAE", "")
                        TAETotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("DWE") Then
                        codeStats(x) = codeStats(x).Replace("DWE", "")
                        DWETotal += Val(codeStats(x))
                    End If

                    ' MAE, MAB and MAC differ only in their last letter, so each reaches only its
                    ' own check and fills 29, 33 or 34.
                    If codeStats(x).Contains("MAE") Then
                        codeStats(x) = codeStats(x).Replace("MAE", "")
                        MAETotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("ESD") Then
                        codeStats(x) = codeStats(x).Replace("ESD", "")
                        FFCEsdTotal += Val(codeStats(x))
                    End If

                    ' RAC is checked after ACC and does not contain it. ARC, checked much later
                    ' for index 62, does not contain RAC either.
                    If codeStats(x).Contains("RAC") Then
                        codeStats(x) = codeStats(x).Replace("RAC", "")
                        FFCRacTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("RAT") Then
                        codeStats(x) = codeStats(x).Replace("RAT", "")
                        FFCRatTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MAB") Then
                        codeStats(x) = codeStats(x).Replace("MAB", "")
                        FFCMabTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MAC") Then
                        codeStats(x) = codeStats(x).Replace("MAC", "")
                        FFCMacTotal += Val(codeStats(x))
                    End If

                    ' MCRT contains neither CRTR nor CRTD, so a token such as "MCRT3" reaches this
                    ' check intact and adds 3 at index 35.
                    If codeStats(x).Contains("MCRT") Then
                        codeStats(x) = codeStats(x).Replace("MCRT", "")
                        FFCMcrtTotal += Val(codeStats(x))
                    End If

                    ' No earlier code occurs inside CNMP, so "CNMP5" is stripped only here and
                    ' adds 5 at index 36.
                    If codeStats(x).Contains("CNMP") Then
                        codeStats(x) = codeStats(x).Replace("CNMP", "")
                        FFCCnmpTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CURP") Then
                        codeStats(x) = codeStats(x).Replace("CURP", "")
                        FFCCurpTotal += Val(codeStats(x))
                    End If

                    ' No earlier code occurs in SIR, and Val keeps the sign, so "SIR-10" would add
                    ' -10 at index 38.
                    If codeStats(x).Contains("SIR") Then
                        codeStats(x) = codeStats(x).Replace("SIR", "")
                        FFCSirTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("BPAD") Then
                        codeStats(x) = codeStats(x).Replace("BPAD", "")
                        FFCBpadTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("APC") Then
                        codeStats(x) = codeStats(x).Replace("APC", "")
                        FFCApcTotal += Val(codeStats(x))
                    End If

                    ' CST and SST differ only in the first letter. "SST4" does not contain "CST",
                    ' so it goes to 42 rather than 41.
                    If codeStats(x).Contains("CST") Then
                        codeStats(x) = codeStats(x).Replace("CST", "")
                        FFCCstTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SST") Then
                        codeStats(x) = codeStats(x).Replace("SST", "")
                        FFCSstTotal += Val(codeStats(x))
                    End If

                    ' EVS is checked later and does not contain "EVA", so Evasion (43) and Evasion
                    ' Skill (66) stay apart.
                    If codeStats(x).Contains("EVA") Then
                        codeStats(x) = codeStats(x).Replace("EVA", "")
                        FFCEvaTotal += Val(codeStats(x))
                    End If

                    ' ENM, ENH and ENF share "EN". Only the full three letters match, so tokens
                    ' are sent to 44, 71 or 72.
                    If codeStats(x).Contains("ENM") Then
                        codeStats(x) = codeStats(x).Replace("ENM", "")
                        FFCEnmTotal += Val(codeStats(x))
                    End If

                    ' ADT, PDT and MDT end alike, but none contains another. They fill indexes 45,
                    ' 46 and 47.
                    If codeStats(x).Contains("ADT") Then
                        codeStats(x) = codeStats(x).Replace("ADT", "")
                        FFCAdtTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("PDT") Then
                        codeStats(x) = codeStats(x).Replace("PDT", "")
                        FFCPdtTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MDT") Then
                        codeStats(x) = codeStats(x).Replace("MDT", "")
                        FFCMdtTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("HPH") Then
                        codeStats(x) = codeStats(x).Replace("HPH", "")
                        FFCHphTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MPH") Then
                        codeStats(x) = codeStats(x).Replace("MPH", "")
                        FFCMphTotal += Val(codeStats(x))
                    End If

                    ' This code holds a digit itself. For example, "H2H10" is stripped to "10", so
                    ' Val reads 10 and not the 2 inside the code.
                    If codeStats(x).Contains("H2H") Then
                        codeStats(x) = codeStats(x).Replace("H2H", "")
                        FFCH2hTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("DAG") Then
                        codeStats(x) = codeStats(x).Replace("DAG", "")
                        FFCDagTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SWD") Then
                        codeStats(x) = codeStats(x).Replace("SWD", "")
                        FFCSwdTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("GSD") Then
                        codeStats(x) = codeStats(x).Replace("GSD", "")
                        FFCGsdTotal += Val(codeStats(x))
                    End If

                    ' GAX is checked after AXE but does not contain it, so "GAX5" survives this
                    ' check and adds 5 at 55 instead of 54.
                    If codeStats(x).Contains("AXE") Then
                        codeStats(x) = codeStats(x).Replace("AXE", "")
                        FFCAxeTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("GAX") Then
                        codeStats(x) = codeStats(x).Replace("GAX", "")
                        FFCGaxTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SCY") Then
                        codeStats(x) = codeStats(x).Replace("SCY", "")
                        FFCScyTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("POL") Then
                        codeStats(x) = codeStats(x).Replace("POL", "")
                        FFCPolTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("KAT") Then
                        codeStats(x) = codeStats(x).Replace("KAT", "")
                        FFCKatTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("GKT") Then
                        codeStats(x) = codeStats(x).Replace("GKT", "")
                        FFCGktTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("CLB") Then
                        codeStats(x) = codeStats(x).Replace("CLB", "")
                        FFCClbTotal += Val(codeStats(x))
                    End If

                    ' STF and STR share "ST". STR was checked long before and "STF" does not
                    ' contain it, so staff tokens reach index 61.
                    If codeStats(x).Contains("STF") Then
                        codeStats(x) = codeStats(x).Replace("STF", "")
                        FFCStfTotal += Val(codeStats(x))
                    End If

                    ' "ARC7" contains neither RAC nor ACC, so it is untouched by those earlier
                    ' checks and adds 7 here at index 62.
                    If codeStats(x).Contains("ARC") Then
                        codeStats(x) = codeStats(x).Replace("ARC", "")
                        FFCArcTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("MRK") Then
                        codeStats(x) = codeStats(x).Replace("MRK", "")
                        FFCMrkTotal += Val(codeStats(x))
                    End If

                    ' THR fills index 64. CHR and THR share only "HR", so neither claims the
                    ' other's tokens.
                    If codeStats(x).Contains("THR") Then
                        codeStats(x) = codeStats(x).Replace("THR", "")
                        FFCThrTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("GUA") Then
                        codeStats(x) = codeStats(x).Replace("GUA", "")
                        FFCGuaTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("EVS") Then
                        codeStats(x) = codeStats(x).Replace("EVS", "")
                        FFCEvsTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SHD") Then
                        codeStats(x) = codeStats(x).Replace("SHD", "")
                        FFCShdTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("PAR") Then
                        codeStats(x) = codeStats(x).Replace("PAR", "")
                        FFCParTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("DIV") Then
                        codeStats(x) = codeStats(x).Replace("DIV", "")
                        FFCDivTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("HEA") Then
                        codeStats(x) = codeStats(x).Replace("HEA", "")
                        FFCHeaTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("ENH") Then
                        codeStats(x) = codeStats(x).Replace("ENH", "")
                        FFCEnhTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("ENF") Then
                        codeStats(x) = codeStats(x).Replace("ENF", "")
                        FFCEnfTotal += Val(codeStats(x))
                    End If

                    ' ELE for index 73 appears inside no element code. Element tokens use FIRE,
                    ' ICE and the rest, so none of them is taken here.
                    If codeStats(x).Contains("ELE") Then
                        codeStats(x) = codeStats(x).Replace("ELE", "")
                        FFCEleTotal += Val(codeStats(x))
                    End If

                    ' This DRK is the stat code for index 74. Column 1, where DRK appears as a
                    ' job, is never parsed here.
                    If codeStats(x).Contains("DRK") Then
                        codeStats(x) = codeStats(x).Replace("DRK", "")
                        FFCDrkTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SUM") Then
                        codeStats(x) = codeStats(x).Replace("SUM", "")
                        FFCSumTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("NIN") Then
                        codeStats(x) = codeStats(x).Replace("NIN", "")
                        FFCNinTotal += Val(codeStats(x))
                    End If

                    ' SNG and SRG differ in the middle letter and go to 77 and 78.
                    If codeStats(x).Contains("SNG") Then
                        codeStats(x) = codeStats(x).Replace("SNG", "")
                        FFCSngTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("SRG") Then
                        codeStats(x) = codeStats(x).Replace("SRG", "")
                        FFCSrgTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("WND") Then
                        codeStats(x) = codeStats(x).Replace("WND", "")
                        FFCWndTotal += Val(codeStats(x))
                    End If

                    If codeStats(x).Contains("BLU") Then
                        codeStats(x) = codeStats(x).Replace("BLU", "")
                        FFCBluTotal += Val(codeStats(x))
                    End If

                    ' FIRE is the first element code. No earlier code occurs inside it, so
                    ' "FIRE-50" is stripped only here and adds -50 at index 81.
                    If codeStats(x).Contains("FIRE") Then
                        codeStats(x) = codeStats(x).Replace("FIRE", "")
                        FFCFireTotal += Val(codeStats(x))
                    End If

                    ' No earlier code occurs in "ICE", so ICE tokens add only at index 82.
                    If codeStats(x).Contains("ICE") Then
                        codeStats(x) = codeStats(x).Replace("ICE", "")
                        FFCIceTotal += Val(codeStats(x))
                    End If

                    ' "WIND" contains neither "WND" nor "INT". A token such as "WIND-50" therefore
                    ' reaches only this check and lands at index 83, apart from the skill at 79.
                    If codeStats(x).Contains("WIND") Then
                        codeStats(x) = codeStats(x).Replace("WIND", "")
                        FFCWindTotal += Val(codeStats(x))
                    End If

                    ' EARTH holds "EAR", "ART" and "RTH", and none of these is a code checked
                    ' earlier. So "EARTH-50" is stripped only here and adds -50 at index 84.
                    If codeStats(x).Contains("EARTH") Then
                        codeStats(x) = codeStats(x).Replace("EARTH", "")
                        FFCEarthTotal += Val(codeStats(x))
                    End If

                    ' "LIGHT" does not contain "LIT", so Lightning (85) and Light (88) stay
                    ' separate. Example: "LIT-50" gives equipStats(85) = -50.
                    If codeStats(x).Contains("LIT") Then
                        codeStats(x) = codeStats(x).Replace("LIT", "")
                        FFCLitTotal += Val(codeStats(x))
                    End If

                    ' WATER contains no earlier code, not even SB, so "WATER-50" adds -50 only at
                    ' index 86.
                    If codeStats(x).Contains("WATER") Then
                        codeStats(x) = codeStats(x).Replace("WATER", "")
                        FFCWaterTotal += Val(codeStats(x))
                    End If

                    ' "DARK" does not contain "DRK", so the element (87) is not taken by the skill
                    ' check for index 74.
                    If codeStats(x).Contains("DARK") Then
                        codeStats(x) = codeStats(x).Replace("DARK", "")
                        FFCDarkTotal += Val(codeStats(x))
                    End If

                    ' This is the last check. A token that still holds letters after it matched
                    ' nothing and is dropped. No row built here carries a LIGHT code, so index 88
                    ' is 0 for every item in these tables.
                    If codeStats(x).Contains("LIGHT") Then
                        codeStats(x) = codeStats(x).Replace("LIGHT", "")
                        FFCLightTotal += Val(codeStats(x))
                    End If
                Next
            End If
        Next

        ' equipStats(i) holds the total for the stat named by CodeDescription(i). The check order
        ' above, these indexes and the entries in BuildCodeDescription must stay in step. Example:
        ' "DEF53,STR10,DEX10,ACC15,ATK15,EVA-10" gives equipStats(6)=53, (9)=10, (10)=10, (18)=15,
        ' (19)=15 and (43)=-10, with every other slot 0.
        equipStats(0) = DMGTotal
        equipStats(1) = DLYTotal
        equipStats(2) = RDGTotal
        equipStats(3) = RDYTotal
        equipStats(4) = ADGTotal
        equipStats(5) = ADYTotal
        equipStats(6) = DEFTotal
        equipStats(7) = HPSTotal
        equipStats(8) = MPSTotal
        equipStats(9) = STRTotal
        equipStats(10) = DEXTotal
        equipStats(11) = VITTotal
        equipStats(12) = AGITotal
        equipStats(13) = INTTotal
        equipStats(14) = MNDTotal
        equipStats(15) = CHRTotal
        equipStats(16) = CHMTotal
        equipStats(17) = CMHTotal
        equipStats(18) = ACCTotal
        equipStats(19) = ATKTotal
        equipStats(20) = HASTotal
        equipStats(21) = STPTotal
        equipStats(22) = SBTotal
        equipStats(23) = CTPTotal
        equipStats(24) = CRTRTotal
        equipStats(25) = CRTDTotal
        equipStats(26) = DAETotal
        equipStats(27) = TAETotal
        equipStats(28) = DWETotal
        equipStats(29) = MAETotal
        equipStats(30) = FFCEsdTotal
        equipStats(31) = FFCRacTotal
        equipStats(32) = FFCRatTotal
        equipStats(33) = FFCMabTotal
        equipStats(34) = FFCMacTotal
        equipStats(35) = FFCMcrtTotal
        equipStats(36) = FFCCnmpTotal
        equipStats(37) = FFCCurpTotal
        equipStats(38) = FFCSirTotal
        equipStats(39) = FFCBpadTotal
        equipStats(40) = FFCApcTotal
        equipStats(41) = FFCCstTotal
        equipStats(42) = FFCSstTotal
        equipStats(43) = FFCEvaTotal
        equipStats(44) = FFCEnmTotal
        equipStats(45) = FFCAdtTotal
        equipStats(46) = FFCPdtTotal
        equipStats(47) = FFCMdtTotal
        equipStats(48) = FFCHphTotal
        equipStats(49) = FFCMphTotal
        equipStats(50) = FFCH2hTotal
        equipStats(51) = FFCDagTotal
        equipStats(52) = FFCSwdTotal
        equipStats(53) = FFCGsdTotal
        equipStats(54) = FFCAxeTotal
        equipStats(55) = FFCGaxTotal
        equipStats(56) = FFCScyTotal
        equipStats(57) = FFCPolTotal
        equipStats(58) = FFCKatTotal
        equipStats(59) = FFCGktTotal
        equipStats(60) = FFCClbTotal
        equipStats(61) = FFCStfTotal
        equipStats(62) = FFCArcTotal
        equipStats(63) = FFCMrkTotal
        equipStats(64) = FFCThrTotal
        equipStats(65) = FFCGuaTotal
        equipStats(66) = FFCEvsTotal
        equipStats(67) = FFCShdTotal
        equipStats(68) = FFCParTotal
        equipStats(69) = FFCDivTotal
        equipStats(70) = FFCHeaTotal
        equipStats(71) = FFCEnhTotal
        equipStats(72) = FFCEnfTotal
        equipStats(73) = FFCEleTotal
        equipStats(74) = FFCDrkTotal
        equipStats(75) = FFCSumTotal
        equipStats(76) = FFCNinTotal
        equipStats(77) = FFCSngTotal
        equipStats(78) = FFCSrgTotal
        equipStats(79) = FFCWndTotal
        equipStats(80) = FFCBluTotal
        equipStats(81) = FFCFireTotal
        equipStats(82) = FFCIceTotal
        equipStats(83) = FFCWindTotal
        equipStats(84) = FFCEarthTotal
        equipStats(85) = FFCLitTotal
        equipStats(86) = FFCWaterTotal
        equipStats(87) = FFCDarkTotal
        ' Index 88 is written through FFCStatCodes while 0 to 87 are literals, so the two agree
        ' only while FFCStatCodes is 88.
        equipStats(FFCStatCodes) = FFCLightTotal

        ' equipStats is a new local array on each call. The caller owns it, and changes made to it
        ' reach neither later calls nor the tables.
        Return equipStats

    End Function

    ''' <summary>
    ''' Concatenates column 3 of every row whose name equals oneName, with no separator between
    ''' rows. Returns "" when nothing matches.
    ''' </summary>
    Friend Function ReturnEquipmentText(ByVal oneName As String, ByRef gearType(,) As String) As String
        Dim returnString As String = ""
        ' GetUpperBound(0) gives the row bound, so this visits WaistTotal + 1 rows for the waist
        ' table and two rows for each of the others. The name match is the same exact comparison
        ' ReturnEquipmentStats uses.
        For e As Integer = 0 To gearType.GetUpperBound(0)
            If gearType(e, 0) = oneName Then
                ' Rows with an empty note add nothing, so an item with no note gives "".
                returnString += gearType(e, 3)
            End If
        Next
        ' For example, ReturnEquipmentText("Enhancing Sword", WeaponEquipment) returns "Latent
        ' Effects: Accuracy+8 Attack+16".
        Return returnString
    End Function

End Module
