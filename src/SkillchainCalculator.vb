Imports System.Text
Imports System.Windows.Forms
Imports System.Threading.Tasks

Partial Public Class SkillchainCalculator

#Region "Classwide Variables"
    ''' <summary>
    ''' These strings are matched exactly by ReturnWeaponSkills, so callers must pass the same
    ''' text.
    ''' </summary>
    Private Const mHandToHandWS As String = "Hand-to-Hand"
    ''' <summary>
    ''' Each category text is also a Case label that ReturnWeaponList turns into one of the Shared
    ''' skill lists below. Adding a category therefore needs a constant, a list and a Case together.
    ''' Any text that matches no Case gives Nothing.
    ''' </summary>
    Private Const mDaggerWS As String = "Dagger"
    Private Const mSwordWS As String = "Sword"
    Private Const mGreatSwordWS As String = "Great Sword"
    Private Const mAxeWS As String = "Axe"
    Private Const mGreatAxeWS As String = "Great Axe"
    Private Const mScytheWS As String = "Scythe"
    Private Const mPolearmWS As String = "Polearm"
    Private Const mKatanaWS As String = "Katana"
    Private Const mGreatKatanaWS As String = "Great Katana"
    Private Const mClubWS As String = "Club"
    Private Const mStaffWS As String = "Staff"

    ''' <summary>
    ''' The two ranged categories follow the same rule. The text in column 0 of a row must equal one
    ''' of them exactly, case and spacing included, for ArcheryWS or MarksmanshipWS to be found.
    ''' </summary>
    Private Const mArcheryWS As String = "Archery"
    Private Const mMarksmanshipWS As String = "Marksmanship"

    ''' <summary>
    ''' Each of the three puppet texts maps to its own list. "Harlequin/Stormwaker" is one category
    ''' text, slash included, not two.
    ''' </summary>
    Private Const mAvatarWS As String = "Avatar"
    Private Const mBlueMagicWS As String = "Blue Magic"
    Private Const mPuppetHSWS As String = "Harlequin/Stormwaker"
    Private Const mPuppetSSWS As String = "Sharpshot"
    Private Const mPuppetVEWS As String = "Valoredge"

    ''' <summary>
    ''' mKonzenIttaiWS and mWildFlourishWS are also the names of the single entries in their own
    ''' lists. A selection holding the category text itself therefore matches that entry in
    ''' ReturnSpecificWeaponSkills.
    ''' </summary>
    Private Const mImmanenceWS As String = "Immanence"
    Private Const mKonzenIttaiWS As String = "Konzen-ittai"
    Private Const mWildFlourishWS As String = "Wild Flourish"

    Private Const mBSTPetWS As String = "BST Jug Pet"
    ''' <summary>
    ''' Acts as a wildcard: any selection containing this text picks every skill of the list.
    ''' </summary>
    Private Const mAnyWS As String = "Any Weapon Skill"

    ''' <summary>
    ''' Codes 0 to 13 for the fourteen chain properties, used as keys of dictElementsHeader. By
    ''' the header labels, codes 0 to 7 are level 1, 8 to 11 level 2, and 12 and 13 level 3.
    ''' </summary>
    Private Const mLiquefaction As Integer = 0
    ''' <summary>
    ''' In this file only dictElementsHeader reads these codes. SkillchainCreation is filled through
    ''' SkillchainElement members and read through ReturnValue, not through these constants.
    ''' </summary>
    Private Const mDetonation As Integer = 1
    Private Const mImpaction As Integer = 2
    Private Const mScission As Integer = 3
    Private Const mInduration As Integer = 4
    Private Const mReverberation As Integer = 5
    Private Const mTransfixion As Integer = 6
    Private Const mCompression As Integer = 7
    ''' <summary>
    ''' Codes 8 to 11 are the four level 2 labels. In the table, Fusion with Fragmentation and
    ''' Gravitation with Distortion make the level 3 chains, in either order.
    ''' </summary>
    Private Const mFusion As Integer = 8
    Private Const mDistortion As Integer = 9
    Private Const mFragmentation As Integer = 10
    Private Const mGravitation As Integer = 11
    ''' <summary>
    ''' Darkness and Light, codes 12 and 13, are the only properties that chain with themselves in
    ''' the table, and each chains with nothing but itself.
    ''' </summary>
    Private Const mDarkness As Integer = 12
    Private Const mLight As Integer = 13

    ''' <summary>
    ''' Holds the same 29 ordered pairs as the table filled in New and as MakesSkillchainOld,
    ''' keyed by opener then closer. An edit to the pairs in one place needs the same edit in
    ''' the others to keep them in step.
    ''' </summary>
    Private Shared ReadOnly dictSkillchainElements As Dictionary(Of SkillchainElementCombo, SkillchainElement) = New Dictionary(Of SkillchainElementCombo, SkillchainElement) From {
        {New SkillchainElementCombo(ffcGeneral.Impaction, ffcGeneral.Liquefaction), ffcGeneral.Liquefaction},
        {New SkillchainElementCombo(ffcGeneral.Scission, ffcGeneral.Liquefaction), ffcGeneral.Liquefaction},
        {New SkillchainElementCombo(ffcGeneral.Impaction, ffcGeneral.Detonation), ffcGeneral.Detonation},
        {New SkillchainElementCombo(ffcGeneral.Compression, ffcGeneral.Detonation), ffcGeneral.Detonation},
        {New SkillchainElementCombo(ffcGeneral.Scission, ffcGeneral.Detonation), ffcGeneral.Detonation},
        {New SkillchainElementCombo(ffcGeneral.Liquefaction, ffcGeneral.Scission), ffcGeneral.Scission},
        {New SkillchainElementCombo(ffcGeneral.Detonation, ffcGeneral.Scission), ffcGeneral.Scission},
        {New SkillchainElementCombo(ffcGeneral.Transfixion, ffcGeneral.Reverberation), ffcGeneral.Reverberation},
        {New SkillchainElementCombo(ffcGeneral.Scission, ffcGeneral.Reverberation), ffcGeneral.Reverberation},
        {New SkillchainElementCombo(ffcGeneral.Reverberation, ffcGeneral.Impaction), ffcGeneral.Impaction},
        {New SkillchainElementCombo(ffcGeneral.Induration, ffcGeneral.Impaction), ffcGeneral.Impaction},
        {New SkillchainElementCombo(ffcGeneral.Transfixion, ffcGeneral.Compression), ffcGeneral.Compression},
        {New SkillchainElementCombo(ffcGeneral.Induration, ffcGeneral.Compression), ffcGeneral.Compression},
        {New SkillchainElementCombo(ffcGeneral.Reverberation, ffcGeneral.Induration), ffcGeneral.Induration},
        {New SkillchainElementCombo(ffcGeneral.Compression, ffcGeneral.Transfixion), ffcGeneral.Transfixion},
        {New SkillchainElementCombo(ffcGeneral.Detonation, ffcGeneral.Compression), ffcGeneral.Gravitation},
        {New SkillchainElementCombo(ffcGeneral.Fusion, ffcGeneral.Gravitation), ffcGeneral.Gravitation},
        {New SkillchainElementCombo(ffcGeneral.Induration, ffcGeneral.Reverberation), ffcGeneral.Fragmentation},
        {New SkillchainElementCombo(ffcGeneral.Gravitation, ffcGeneral.Fragmentation), ffcGeneral.Fragmentation},
        {New SkillchainElementCombo(ffcGeneral.Transfixion, ffcGeneral.Scission), ffcGeneral.Distortion},
        {New SkillchainElementCombo(ffcGeneral.Fragmentation, ffcGeneral.Distortion), ffcGeneral.Distortion},
        {New SkillchainElementCombo(ffcGeneral.Liquefaction, ffcGeneral.Impaction), ffcGeneral.Fusion},
        {New SkillchainElementCombo(ffcGeneral.Distortion, ffcGeneral.Fusion), ffcGeneral.Fusion},
        {New SkillchainElementCombo(ffcGeneral.Darkness, ffcGeneral.Darkness), ffcGeneral.Darkness},
        {New SkillchainElementCombo(ffcGeneral.Gravitation, ffcGeneral.Distortion), ffcGeneral.Darkness},
        {New SkillchainElementCombo(ffcGeneral.Distortion, ffcGeneral.Gravitation), ffcGeneral.Darkness},
        {New SkillchainElementCombo(ffcGeneral.Light, ffcGeneral.Light), ffcGeneral.Light},
        {New SkillchainElementCombo(ffcGeneral.Fusion, ffcGeneral.Fragmentation), ffcGeneral.Light},
        {New SkillchainElementCombo(ffcGeneral.Fragmentation, ffcGeneral.Fusion), ffcGeneral.Light}}

    ''' <summary>
    ''' Upper bounds of 13 give 14 slots per dimension, indexes 0 to 13. This is the same range
    ''' as the mLiquefaction to mLight codes.
    ''' </summary>
    Private Shared SkillchainCreation(13, 13) As SkillchainElement

    ''' <summary>
    ''' Keys are the mLiquefaction to mLight codes. The elements and level in each label are
    ''' display text only.
    ''' </summary>
    Private Shared ReadOnly dictElementsHeader As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String) From {
        {mLiquefaction, "Liquefaction (Fire) - Level 1"},
        {mDetonation, "Detonation (Wind) - Level 1"},
        {mImpaction, "Impaction (Lightning) - Level 1"},
        {mScission, "Scission (Earth) - Level 1"},
        {mInduration, "Induration (Ice) - Level 1"},
        {mReverberation, "Reverberation (Water) - Level 1"},
        {mTransfixion, "Transfixion (Light) - Level 1"},
        {mCompression, "Compression (Dark) - Level 1"},
        {mFusion, "Fusion (Fire, Light) - Level 2"},
        {mDistortion, "Distortion (Ice, Water) - Level 2"},
        {mFragmentation, "Fragmentation (Wind, Lightning) - Level 2"},
        {mGravitation, "Gravitation (Earth, Dark) - Level 2"},
        {mDarkness, "Darkness (Earth, Ice, Water, Dark) - Level 3"},
        {mLight, "Light (Fire, Wind, Lightning, Light) - Level 3"}}

    ''' <summary>
    ''' Each entry is a name followed by its elements. ReturnSpecificWeaponSkills finds entries
    ''' by name, ignoring case, and VerifyInputWS2 reads the bracketed tags (R), (M), (E) and
    ''' (C) in the name. Every "(MM) (2/3K)" entry repeats its "(MM)" entry with the same
    ''' elements, so either name can be picked on its own.
    ''' </summary>
    Private Shared HandToHandWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Combo", ffcGeneral.Impaction),
        New WeaponSkill("Shoulder Tackle", ffcGeneral.Reverberation, ffcGeneral.Impaction),
        New WeaponSkill("One Inch Punch", ffcGeneral.Compression),
        New WeaponSkill("Backhand Blow", ffcGeneral.Detonation),
        New WeaponSkill("Raging Fists", ffcGeneral.Impaction),
        New WeaponSkill("Spinning Attack", ffcGeneral.Liquefaction, ffcGeneral.Impaction),
        New WeaponSkill("Howling Fist", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Dragon Kick", ffcGeneral.Fragmentation),
        New WeaponSkill("Asuran Fists (Q)", ffcGeneral.Gravitation, ffcGeneral.Liquefaction),
        New WeaponSkill("Tornado Kick", ffcGeneral.Induration, ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Shijin Spiral (MM)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Shijin Spiral (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Stringing Pummel (M)", ffcGeneral.Gravitation, ffcGeneral.Liquefaction),
        New WeaponSkill("Ascetic's Fury (M)", ffcGeneral.Fusion, ffcGeneral.Transfixion),
        New WeaponSkill("Final Heaven (R)", ffcGeneral.Light, ffcGeneral.Fusion),
        New WeaponSkill("Victory Smite (E)", ffcGeneral.Light, ffcGeneral.Fragmentation),
        New WeaponSkill("Auroral Uppercut (T)", ffcGeneral.Fragmentation),
        New WeaponSkill("Imperial Authority (T)", ffcGeneral.Distortion)}

    ''' <summary>
    ''' Names must be selected with their bracket tags, because ReturnSpecificWeaponSkills compares
    ''' whole names. "Wasp Sting" matches, but "Evisceration" does not match "Evisceration (Q)".
    ''' Dagger holds 18 entries, so ReturnWeaponSkills("Dagger") gives 18 names.
    ''' </summary>
    Private Shared DaggerWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Wasp Sting", ffcGeneral.Scission),
        New WeaponSkill("Gust Slash", ffcGeneral.Detonation),
        New WeaponSkill("Shadowswitch", ffcGeneral.Reverberation),
        New WeaponSkill("Viper Bite", ffcGeneral.Scission),
        New WeaponSkill("Cyclone", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Dancing Edge", ffcGeneral.Scission, ffcGeneral.Detonation),
        New WeaponSkill("Shark Bite", ffcGeneral.Fragmentation),
        New WeaponSkill("Evisceration (Q)", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Aeolian Edge", ffcGeneral.Scission, ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Exenterator (MM)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Exenterator (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Mordant Rime (M)", ffcGeneral.Fragmentation, ffcGeneral.Distortion),
        New WeaponSkill("Phyrric Kleos (M)", ffcGeneral.Distortion, ffcGeneral.Scission),
        New WeaponSkill("Mandalic Stab (M)", ffcGeneral.Fusion, ffcGeneral.Compression),
        New WeaponSkill("Mercy Stroke (R)", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Rudra's Storm (E)", ffcGeneral.Darkness, ffcGeneral.Distortion),
        New WeaponSkill("Shockstorm Edge (T)", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("King Cobra Clamp (T)", ffcGeneral.Fragmentation)}

    ''' <summary>
    ''' The two "(C)" entries here are the only ones in all the lists. That tag is the one
    ''' VerifyInputWS2 ties to DisplayCampaign, which starts False.
    ''' </summary>
    Private Shared SwordWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Fast Blade", ffcGeneral.Scission),
        New WeaponSkill("Burning Blade", ffcGeneral.Liquefaction),
        New WeaponSkill("Red Lotus Blade", ffcGeneral.Liquefaction, ffcGeneral.Detonation),
        New WeaponSkill("Flat Blade", ffcGeneral.Impaction),
        New WeaponSkill("Shining Blade", ffcGeneral.Scission),
        New WeaponSkill("Seraph Blade", ffcGeneral.Scission),
        New WeaponSkill("Circle Blade", ffcGeneral.Reverberation, ffcGeneral.Impaction),
        New WeaponSkill("Vorpal Blade", ffcGeneral.Scission, ffcGeneral.Impaction),
        New WeaponSkill("Swift Blade", ffcGeneral.Gravitation),
        New WeaponSkill("Savage Blade (Q)", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Requiescat (MM)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Scission),
        New WeaponSkill("Requiescat (MM) (2/3K)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Scission),
        New WeaponSkill("Death Blossom (M)", ffcGeneral.Fragmentation, ffcGeneral.Distortion),
        New WeaponSkill("Expiacion (M)", ffcGeneral.Distortion, ffcGeneral.Scission),
        New WeaponSkill("Atonement (M)", ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Knights of Round (R)", ffcGeneral.Light, ffcGeneral.Fusion),
        New WeaponSkill("Chant du Cygne (E)", ffcGeneral.Light, ffcGeneral.Distortion),
        New WeaponSkill("Glory Slash (C)", ffcGeneral.Light, ffcGeneral.Fusion),
        New WeaponSkill("Uriel Blade (C)", ffcGeneral.Light, ffcGeneral.Fragmentation)}

    ''' <summary>
    ''' "Dimidiation" carries no bracket tag, so the tag test in VerifyInputWS2 always passes it,
    ''' even though it holds Light like the tagged "(R)" and "(E)" entries.
    ''' </summary>
    Private Shared GreatSwordWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Hard Slash", ffcGeneral.Scission),
        New WeaponSkill("Power Slash", ffcGeneral.Transfixion),
        New WeaponSkill("Frostbite", ffcGeneral.Induration),
        New WeaponSkill("Freezebite", ffcGeneral.Induration, ffcGeneral.Detonation),
        New WeaponSkill("Shockwave", ffcGeneral.Reverberation),
        New WeaponSkill("Crescent Moon", ffcGeneral.Scission),
        New WeaponSkill("Sickle Moon", ffcGeneral.Scission, ffcGeneral.Impaction),
        New WeaponSkill("Spinning Slash", ffcGeneral.Fragmentation),
        New WeaponSkill("Ground Strike (Q)", ffcGeneral.Fragmentation, ffcGeneral.Distortion),
        New WeaponSkill("Herculean Slash", ffcGeneral.Induration, ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Resolution (MM)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Resolution (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Dimidiation", ffcGeneral.Light, ffcGeneral.Fragmentation),
        New WeaponSkill("Scourge (R)", ffcGeneral.Light, ffcGeneral.Fusion),
        New WeaponSkill("Torcleaver (E)", ffcGeneral.Light, ffcGeneral.Distortion)}

    ''' <summary>
    ''' "Spinning Axe" carries three elements, so as an opener each of them is tried against every
    ''' closing element. chainsMade then keeps each resulting chain only once for one skill pair.
    ''' </summary>
    Private Shared AxeWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Raging Axe", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Smash Axe", ffcGeneral.Induration, ffcGeneral.Reverberation),
        New WeaponSkill("Gale Axe", ffcGeneral.Detonation),
        New WeaponSkill("Avalanche Axe", ffcGeneral.Scission, ffcGeneral.Impaction),
        New WeaponSkill("Spinning Axe", ffcGeneral.Liquefaction, ffcGeneral.Scission, ffcGeneral.Impaction),
        New WeaponSkill("Rampage", ffcGeneral.Scission),
        New WeaponSkill("Calamity", ffcGeneral.Scission, ffcGeneral.Impaction),
        New WeaponSkill("Mistral Axe", ffcGeneral.Fusion),
        New WeaponSkill("Decimation (Q)", ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Bora Axe", ffcGeneral.Scission, ffcGeneral.Detonation),
        New WeaponSkill("Ruinator (MM)", ffcGeneral.DarknessAM, ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Ruinator (MM) (2/3K)", ffcGeneral.DarknessAM, ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Primal Rend (M)", ffcGeneral.Gravitation, ffcGeneral.Reverberation),
        New WeaponSkill("Onslaught (R)", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Cloudsplitter (E)", ffcGeneral.Darkness, ffcGeneral.Fragmentation)}

    ''' <summary>
    ''' Shield Break, Armor Break and Weapon Break each hold only Impaction. Selecting all three
    ''' gives three identical sets of chains, one per skill, because chainsMade is reset for each
    ''' pair.
    ''' </summary>
    Private Shared GreatAxeWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Shield Break", ffcGeneral.Impaction),
        New WeaponSkill("Iron Tempest", ffcGeneral.Scission),
        New WeaponSkill("Sturmwind", ffcGeneral.Reverberation, ffcGeneral.Scission),
        New WeaponSkill("Armor Break", ffcGeneral.Impaction),
        New WeaponSkill("Keen Edge", ffcGeneral.Compression),
        New WeaponSkill("Weapon Break", ffcGeneral.Impaction),
        New WeaponSkill("Raging Rush", ffcGeneral.Induration, ffcGeneral.Reverberation),
        New WeaponSkill("Full Break", ffcGeneral.Distortion),
        New WeaponSkill("Steel Cyclone (Q)", ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Fell Cleave", ffcGeneral.Scission, ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Upheaval (MM)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Compression),
        New WeaponSkill("Upheaval (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Compression),
        New WeaponSkill("King's Justice (M)", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Metatron Torment (R)", ffcGeneral.Light, ffcGeneral.Fusion),
        New WeaponSkill("Ukko's Fury (E)", ffcGeneral.Light, ffcGeneral.Fragmentation)}

    Private Shared ScytheWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Slice", ffcGeneral.Scission),
        New WeaponSkill("Dark Harvest", ffcGeneral.Reverberation),
        New WeaponSkill("Shadow of Death", ffcGeneral.Induration, ffcGeneral.Reverberation),
        New WeaponSkill("Nightmare Scythe", ffcGeneral.Compression, ffcGeneral.Scission),
        New WeaponSkill("Spinning Scythe", ffcGeneral.Reverberation, ffcGeneral.Scission),
        New WeaponSkill("Vorpal Scythe", ffcGeneral.Transfixion, ffcGeneral.Scission),
        New WeaponSkill("Guillotine", ffcGeneral.Induration),
        New WeaponSkill("Cross Reaper", ffcGeneral.Distortion),
        New WeaponSkill("Spiral Hell (Q)", ffcGeneral.Distortion, ffcGeneral.Scission),
        New WeaponSkill("Infernal Scythe", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Entropy (MM)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Reverberation),
        New WeaponSkill("Entropy (MM) (2/3K)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Reverberation),
        New WeaponSkill("Insurgency (M)", ffcGeneral.Fusion, ffcGeneral.Compression),
        New WeaponSkill("Catastrophe (R)", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Quietus (E)", ffcGeneral.Darkness, ffcGeneral.Distortion)}

    Private Shared PolearmWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Double Thrust", ffcGeneral.Transfixion),
        New WeaponSkill("Thunder Thrust", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Raiden Thrust", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Leg Sweep", ffcGeneral.Impaction),
        New WeaponSkill("Penta Thrust", ffcGeneral.Compression),
        New WeaponSkill("Vorpal Thrust", ffcGeneral.Reverberation, ffcGeneral.Transfixion),
        New WeaponSkill("Skewer", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Wheeling Thrust", ffcGeneral.Fusion),
        New WeaponSkill("Impulse Drive (Q)", ffcGeneral.Gravitation, ffcGeneral.Induration),
        New WeaponSkill("Sonic Thrust", ffcGeneral.Transfixion, ffcGeneral.Scission),
        New WeaponSkill("Stardiver (MM)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Stardiver (MM) (2/3K)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Drakesbane (M)", ffcGeneral.Fusion, ffcGeneral.Transfixion),
        New WeaponSkill("Geirskogul (R)", ffcGeneral.Light, ffcGeneral.Distortion),
        New WeaponSkill("Camlann's Torment (E)", ffcGeneral.Light, ffcGeneral.Fragmentation)}

    ''' <summary>
    ''' Every name here begins with "Blade: ". The selection is split only on commas, so the colon
    ''' and space stay part of the name that must be matched.
    ''' </summary>
    Private Shared KatanaWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Blade: Rin", ffcGeneral.Transfixion),
        New WeaponSkill("Blade: Retsu", ffcGeneral.Scission),
        New WeaponSkill("Blade: Teki", ffcGeneral.Reverberation),
        New WeaponSkill("Blade: To", ffcGeneral.Induration, ffcGeneral.Detonation),
        New WeaponSkill("Blade: Chi", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Blade: Ei", ffcGeneral.Compression),
        New WeaponSkill("Blade: Jin", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Blade: Ten", ffcGeneral.Gravitation),
        New WeaponSkill("Blade: Ku (Q)", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Blade: Yu", ffcGeneral.Reverberation, ffcGeneral.Scission),
        New WeaponSkill("Blade: Shun (MM)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Impaction),
        New WeaponSkill("Blade: Shun (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Impaction),
        New WeaponSkill("Blade: Kamu (M)", ffcGeneral.Fragmentation, ffcGeneral.Compression),
        New WeaponSkill("Blade: Metsu (R)", ffcGeneral.Darkness, ffcGeneral.Fragmentation),
        New WeaponSkill("Blade: Hi (E)", ffcGeneral.Darkness, ffcGeneral.Gravitation)}

    ''' <summary>
    ''' All names begin with "Tachi: " except the "(T)" entry, which must be selected by its own
    ''' full name.
    ''' </summary>
    Private Shared GreatKatanaWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Tachi: Enpi", ffcGeneral.Transfixion, ffcGeneral.Scission),
        New WeaponSkill("Tachi: Hobaku", ffcGeneral.Induration),
        New WeaponSkill("Tachi: Goten", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Tachi: Kagero", ffcGeneral.Liquefaction),
        New WeaponSkill("Tachi: Jinpu", ffcGeneral.Scission, ffcGeneral.Detonation),
        New WeaponSkill("Tachi: Koki", ffcGeneral.Reverberation, ffcGeneral.Impaction),
        New WeaponSkill("Tachi: Yukikaze", ffcGeneral.Induration, ffcGeneral.Detonation),
        New WeaponSkill("Tachi: Gekko", ffcGeneral.Distortion, ffcGeneral.Reverberation),
        New WeaponSkill("Tachi: Kasha (Q)", ffcGeneral.Fusion, ffcGeneral.Compression),
        New WeaponSkill("Tachi: Ageha", ffcGeneral.Compression, ffcGeneral.Scission),
        New WeaponSkill("Tachi: Shoha (MM)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Compression),
        New WeaponSkill("Tachi: Shoha (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Compression),
        New WeaponSkill("Tachi: Rana (M)", ffcGeneral.Gravitation, ffcGeneral.Induration),
        New WeaponSkill("Tachi: Kaiten (R)", ffcGeneral.Light, ffcGeneral.Fragmentation),
        New WeaponSkill("Tachi: Fudo (E)", ffcGeneral.Light, ffcGeneral.Distortion),
        New WeaponSkill("Amatsu: Tsukikage (T)", ffcGeneral.Fragmentation, ffcGeneral.Detonation)}

    ''' <summary>
    ''' An entry with a single level 3 element, such as "Justicebreaker (T)", can open only a
    ''' Darkness chain, since in the table Darkness pairs with nothing but Darkness.
    ''' </summary>
    Private Shared ClubWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Shining Strike", ffcGeneral.Impaction),
        New WeaponSkill("Seraph Strike", ffcGeneral.Impaction),
        New WeaponSkill("Brainshaker", ffcGeneral.Reverberation),
        New WeaponSkill("Skullbreaker", ffcGeneral.Induration, ffcGeneral.Reverberation),
        New WeaponSkill("True Strike", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Judgement", ffcGeneral.Impaction),
        New WeaponSkill("Hexastrike", ffcGeneral.Fusion),
        New WeaponSkill("Black Halo (Q)", ffcGeneral.Fragmentation, ffcGeneral.Compression),
        New WeaponSkill("Flash Nova", ffcGeneral.Induration, ffcGeneral.Reverberation),
        New WeaponSkill("Realmrazer (MM)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Impaction),
        New WeaponSkill("Realmrazer (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Impaction),
        New WeaponSkill("Exudation", ffcGeneral.Darkness, ffcGeneral.Fragmentation),
        New WeaponSkill("Randgrith (R)", ffcGeneral.Light, ffcGeneral.Fragmentation),
        New WeaponSkill("Peacebreaker (T)", ffcGeneral.Gravitation),
        New WeaponSkill("Justicebreaker (T)", ffcGeneral.Darkness)}

    Private Shared StaffWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Heavy Swing", ffcGeneral.Impaction),
        New WeaponSkill("Rock Crusher", ffcGeneral.Impaction),
        New WeaponSkill("Earth Crusher", ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Starburst", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Sunburst", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Shell Crusher", ffcGeneral.Detonation),
        New WeaponSkill("Full Swing", ffcGeneral.Liquefaction, ffcGeneral.Impaction),
        New WeaponSkill("Retribution (Q)", ffcGeneral.Gravitation, ffcGeneral.Reverberation),
        New WeaponSkill("Cataclysm", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Shattersoul (MM)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Induration),
        New WeaponSkill("Shattersoul (MM) (2/3K)", ffcGeneral.DarknessAM, ffcGeneral.Gravitation, ffcGeneral.Induration),
        New WeaponSkill("Omniscience (M)", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Vidohunir (M)", ffcGeneral.Fragmentation, ffcGeneral.Distortion),
        New WeaponSkill("Garland of Bliss (M)", ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Gate of Tartarus (R)", ffcGeneral.Darkness, ffcGeneral.Distortion)}

    Private Shared ArcheryWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Flaming Arrow", ffcGeneral.Liquefaction, ffcGeneral.Transfixion),
        New WeaponSkill("Piercing Arrow", ffcGeneral.Reverberation, ffcGeneral.Transfixion),
        New WeaponSkill("Dulling Arrow", ffcGeneral.Liquefaction, ffcGeneral.Transfixion),
        New WeaponSkill("Sidewinder", ffcGeneral.Reverberation, ffcGeneral.Transfixion, ffcGeneral.Detonation),
        New WeaponSkill("Blast Arrow", ffcGeneral.Induration, ffcGeneral.Transfixion),
        New WeaponSkill("Arching Arrow", ffcGeneral.Fusion),
        New WeaponSkill("Empyreal Arrow (Q)", ffcGeneral.Fusion, ffcGeneral.Transfixion),
        New WeaponSkill("Refulgent Arrow", ffcGeneral.Reverberation, ffcGeneral.Transfixion),
        New WeaponSkill("Apex Arrow (MM)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Transfixion),
        New WeaponSkill("Apex Arrow (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fragmentation, ffcGeneral.Transfixion),
        New WeaponSkill("Namas Arrow (R)", ffcGeneral.Light, ffcGeneral.Distortion),
        New WeaponSkill("Jishnu's Radiance (E)", ffcGeneral.Light, ffcGeneral.Fusion)}

    Private Shared MarksmanshipWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Hot Shot", ffcGeneral.Liquefaction, ffcGeneral.Transfixion),
        New WeaponSkill("Split Shot", ffcGeneral.Reverberation, ffcGeneral.Transfixion),
        New WeaponSkill("Sniper Shot", ffcGeneral.Liquefaction, ffcGeneral.Transfixion),
        New WeaponSkill("Slug Shot", ffcGeneral.Reverberation, ffcGeneral.Transfixion, ffcGeneral.Detonation),
        New WeaponSkill("Blast Shot", ffcGeneral.Induration, ffcGeneral.Transfixion),
        New WeaponSkill("Heavy Shot", ffcGeneral.Fusion),
        New WeaponSkill("Detonator (Q)", ffcGeneral.Fusion, ffcGeneral.Transfixion),
        New WeaponSkill("Numbing Shot", ffcGeneral.Induration, ffcGeneral.Detonation, ffcGeneral.Impaction),
        New WeaponSkill("Last Stand (MM)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Last Stand (MM) (2/3K)", ffcGeneral.LightAM, ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Leaden Salute (M)", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Trueflight (M)", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Coronach (R)", ffcGeneral.Darkness, ffcGeneral.Fragmentation),
        New WeaponSkill("Wildfire (E)", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Bisection (T)", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Akimbo Shot (T)", ffcGeneral.Reverberation, ffcGeneral.Detonation),
        New WeaponSkill("Grisly Horizon (T)", ffcGeneral.Gravitation)}

    ''' <summary>
    ''' Each name ends in " - " and a short suffix that is part of the name. A selection must
    ''' include it, as in "Punch - I", and several entries share the same suffix.
    ''' </summary>
    Private Shared AvatarWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Regal Scratch - CS", ffcGeneral.Scission),
        New WeaponSkill("Camisado - D", ffcGeneral.Compression),
        New WeaponSkill("Claw - G", ffcGeneral.Detonation),
        New WeaponSkill("Punch - I", ffcGeneral.Liquefaction),
        New WeaponSkill("Barracuda Dive - L", ffcGeneral.Reverberation),
        New WeaponSkill("Shock Strike - R", ffcGeneral.Impaction),
        New WeaponSkill("Axe Kick - Sh", ffcGeneral.Induration),
        New WeaponSkill("Rock Throw - T", ffcGeneral.Scission),
        New WeaponSkill("Poison Nails - C", ffcGeneral.Transfixion),
        New WeaponSkill("Moonlit Charge - F", ffcGeneral.Compression),
        New WeaponSkill("Crescent Fang - F", ffcGeneral.Transfixion),
        New WeaponSkill("Rock Buster - T", ffcGeneral.Reverberation),
        New WeaponSkill("Burning Strike - I", ffcGeneral.Impaction),
        New WeaponSkill("Tail Whip - L", ffcGeneral.Detonation),
        New WeaponSkill("Double Punch - I", ffcGeneral.Compression),
        New WeaponSkill("Megalith Throw - T", ffcGeneral.Induration),
        New WeaponSkill("Double Slap - Sh", ffcGeneral.Scission),
        New WeaponSkill("Eclipse Bite - F", ffcGeneral.Gravitation, ffcGeneral.Scission),
        New WeaponSkill("Flaming Crush - I", ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Mountain Buster - T", ffcGeneral.Gravitation, ffcGeneral.Induration),
        New WeaponSkill("Spinning Dive - L", ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Predator Claws - G", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Rush - Sh", ffcGeneral.Distortion, ffcGeneral.Scission),
        New WeaponSkill("Chaotic Strike - R", ffcGeneral.Fragmentation, ffcGeneral.Transfixion),
        New WeaponSkill("Volt Strike - R", ffcGeneral.Fragmentation, ffcGeneral.Scission),
        New WeaponSkill("Crag Throw - T", ffcGeneral.Gravitation, ffcGeneral.Scission),
        New WeaponSkill("Blindside - D", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Regal Gash - CS", ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Welt - Si", ffcGeneral.Scission),
        New WeaponSkill("Roundhouse - Si", ffcGeneral.Detonation),
        New WeaponSkill("Hysteric Assault - Si", ffcGeneral.Fragmentation, ffcGeneral.Transfixion)}

    ''' <summary>
    ''' Some names here, such as Foot Kick, also appear in BSTPetWS with other elements. Lookups
    ''' stay within one list, so the two do not collide.
    ''' </summary>
    Private Shared BlueMagicWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Foot Kick", ffcGeneral.Detonation),
        New WeaponSkill("Power Attack", ffcGeneral.Reverberation),
        New WeaponSkill("Sprout Smack", ffcGeneral.Reverberation),
        New WeaponSkill("Wild Oats", ffcGeneral.Transfixion),
        New WeaponSkill("Queasyshroom", ffcGeneral.Compression),
        New WeaponSkill("Battle Dance", ffcGeneral.Impaction),
        New WeaponSkill("Feather Storm", ffcGeneral.Transfixion),
        New WeaponSkill("Head Butt", ffcGeneral.Impaction),
        New WeaponSkill("Helldive", ffcGeneral.Transfixion),
        New WeaponSkill("Bludgeon", ffcGeneral.Liquefaction),
        New WeaponSkill("Claw Cyclone", ffcGeneral.Scission),
        New WeaponSkill("Screwdriver", ffcGeneral.Transfixion, ffcGeneral.Scission),
        New WeaponSkill("Grand Slam", ffcGeneral.Induration),
        New WeaponSkill("Smite of Rage", ffcGeneral.Detonation),
        New WeaponSkill("Pinecone Bomb", ffcGeneral.Liquefaction),
        New WeaponSkill("Jet Stream", ffcGeneral.Impaction),
        New WeaponSkill("Uppercut", ffcGeneral.Liquefaction, ffcGeneral.Impaction),
        New WeaponSkill("Terror Touch", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Mandibular Bite", ffcGeneral.Induration),
        New WeaponSkill("Sickle Slash", ffcGeneral.Compression),
        New WeaponSkill("Death Scissors", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Dimensional Death", ffcGeneral.Transfixion, ffcGeneral.Impaction),
        New WeaponSkill("Spiral Spin", ffcGeneral.Transfixion),
        New WeaponSkill("Seedspray", ffcGeneral.Induration, ffcGeneral.Detonation),
        New WeaponSkill("Body Slam", ffcGeneral.Impaction),
        New WeaponSkill("Frenetic Rip", ffcGeneral.Induration),
        New WeaponSkill("Frypan", ffcGeneral.Impaction),
        New WeaponSkill("Hydro Shot", ffcGeneral.Reverberation),
        New WeaponSkill("Spinal Cleave", ffcGeneral.Scission, ffcGeneral.Detonation),
        New WeaponSkill("Hysteric Barrage", ffcGeneral.Detonation),
        New WeaponSkill("Tail Slap", ffcGeneral.Reverberation),
        New WeaponSkill("Asuran Claws", ffcGeneral.Impaction, ffcGeneral.Liquefaction),
        New WeaponSkill("Cannonball", ffcGeneral.Fusion),
        New WeaponSkill("Disseverment", ffcGeneral.Distortion),
        New WeaponSkill("Sub-zero Smash", ffcGeneral.Fragmentation),
        New WeaponSkill("Ram Charge", ffcGeneral.Fragmentation),
        New WeaponSkill("Vertical Cleave", ffcGeneral.Gravitation),
        New WeaponSkill("Final Sting", ffcGeneral.Fusion),
        New WeaponSkill("Goblin Rush", ffcGeneral.Fusion, ffcGeneral.Impaction),
        New WeaponSkill("Vanity Dive", ffcGeneral.Transfixion, ffcGeneral.Scission),
        New WeaponSkill("Whirl of Rage", ffcGeneral.Scission, ffcGeneral.Detonation),
        New WeaponSkill("Benthic Typhoon", ffcGeneral.Gravitation, ffcGeneral.Transfixion),
        New WeaponSkill("Quadratic Continuum", ffcGeneral.Distortion, ffcGeneral.Scission),
        New WeaponSkill("Empty Thrash", ffcGeneral.Compression, ffcGeneral.Scission),
        New WeaponSkill("Delta Thrust", ffcGeneral.Liquefaction, ffcGeneral.Detonation),
        New WeaponSkill("Heavy Strike", ffcGeneral.Fragmentation, ffcGeneral.Transfixion),
        New WeaponSkill("Sudden Lunge", ffcGeneral.Detonation),
        New WeaponSkill("Quadrastrike", ffcGeneral.Liquefaction, ffcGeneral.Scission),
        New WeaponSkill("Amorphic Spikes", ffcGeneral.Gravitation),
        New WeaponSkill("Barbed Crescent", ffcGeneral.Distortion, ffcGeneral.Liquefaction),
        New WeaponSkill("Tourbillion", ffcGeneral.Light, ffcGeneral.Fragmentation),
        New WeaponSkill("Bilgestorm", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Bloodrake", ffcGeneral.Darkness, ffcGeneral.Distortion),
        New WeaponSkill("Paralyzing Triad", ffcGeneral.Gravitation),
        New WeaponSkill("Glutinous Dart", ffcGeneral.Fragmentation),
        New WeaponSkill("Thrashing Assault", ffcGeneral.Fusion),
        New WeaponSkill("Sinker Drill", ffcGeneral.Gravitation, ffcGeneral.Reverberation),
        New WeaponSkill("Saurian Slide", ffcGeneral.Fragmentation, ffcGeneral.Distortion)}

    Private Shared PuppetHSWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Slapstick", ffcGeneral.Reverberation, ffcGeneral.Impaction),
        New WeaponSkill("Knockout", ffcGeneral.Detonation, ffcGeneral.Scission),
        New WeaponSkill("Magic Mortar", ffcGeneral.Fusion, ffcGeneral.Liquefaction),
        New WeaponSkill("Sixth Element (T)", ffcGeneral.Gravitation)}

    Private Shared PuppetVEWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("String Clipper", ffcGeneral.Scission),
        New WeaponSkill("Chimera Ripper", ffcGeneral.Detonation, ffcGeneral.Induration),
        New WeaponSkill("Cannibal Blade", ffcGeneral.Compression, ffcGeneral.Reverberation),
        New WeaponSkill("Bone Crusher", ffcGeneral.Fragmentation),
        New WeaponSkill("String Shredder", ffcGeneral.Distortion, ffcGeneral.Scission)}

    Private Shared PuppetSSWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Arcuballista", ffcGeneral.Liquefaction, ffcGeneral.Transfixion),
        New WeaponSkill("Daze", ffcGeneral.Transfixion),
        New WeaponSkill("Armor Piercer", ffcGeneral.Gravitation),
        New WeaponSkill("Armor Shatterer", ffcGeneral.Fusion, ffcGeneral.Impaction)}

    ''' <summary>
    ''' The eight entries each hold one of the eight level 1 elements. Selecting them all offers
    ''' every level 1 property as an opener or closer.
    ''' </summary>
    Private Shared ImmanenceWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Fire Magic", ffcGeneral.Liquefaction),
        New WeaponSkill("Wind Magic", ffcGeneral.Detonation),
        New WeaponSkill("Lightning Magic", ffcGeneral.Impaction),
        New WeaponSkill("Light Magic", ffcGeneral.Transfixion),
        New WeaponSkill("Earth Magic", ffcGeneral.Scission),
        New WeaponSkill("Ice Magic", ffcGeneral.Induration),
        New WeaponSkill("Water Magic", ffcGeneral.Reverberation),
        New WeaponSkill("Dark Magic", ffcGeneral.Compression)}

    ''' <summary>
    ''' A single entry named after its category carries all of its elements. One selection
    ''' therefore tries each of them against the other skill.
    ''' </summary>
    Private Shared KonzenIttaiWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill(mKonzenIttaiWS, ffcGeneral.Light, ffcGeneral.Darkness, ffcGeneral.Gravitation, ffcGeneral.Fragmentation, ffcGeneral.Distortion, ffcGeneral.Fusion, ffcGeneral.Liquefaction, ffcGeneral.Induration, ffcGeneral.Reverberation, ffcGeneral.Compression, ffcGeneral.Impaction)}

    ''' <summary>
    ''' Same layout as KonzenIttaiWS: one entry, named after the category, holding five
    ''' elements.
    ''' </summary>
    Private Shared WildFlourishWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill(mWildFlourishWS, ffcGeneral.Liquefaction, ffcGeneral.Induration, ffcGeneral.Reverberation, ffcGeneral.Compression, ffcGeneral.Impaction)}

    ''' <summary>
    ''' "Pentapeck" and "Chomp Rush" pair a level 3 element with a level 2 one. The others hold one
    ''' level 1 or level 2 element, or two.
    ''' </summary>
    Private Shared BSTPetWS As List(Of WeaponSkill) = New List(Of WeaponSkill) From {
        New WeaponSkill("Foot Kick", ffcGeneral.Reverberation),
        New WeaponSkill("Whirl Claws", ffcGeneral.Impaction),
        New WeaponSkill("Big Scissors", ffcGeneral.Scission),
        New WeaponSkill("Tail Blow", ffcGeneral.Impaction),
        New WeaponSkill("Blockhead", ffcGeneral.Reverberation),
        New WeaponSkill("Brain Crush", ffcGeneral.Liquefaction),
        New WeaponSkill("Sensilla Blades", ffcGeneral.Scission),
        New WeaponSkill("Tegmina Buffet", ffcGeneral.Distortion, ffcGeneral.Detonation),
        New WeaponSkill("Lamb Chop", ffcGeneral.Impaction),
        New WeaponSkill("Sheep Charge", ffcGeneral.Reverberation),
        New WeaponSkill("Swooping Frenzy", ffcGeneral.Fusion, ffcGeneral.Reverberation),
        New WeaponSkill("Pentapeck", ffcGeneral.Light, ffcGeneral.Distortion),
        New WeaponSkill("Recoil Dive", ffcGeneral.Transfixion),
        New WeaponSkill("Frogkick", ffcGeneral.Compression),
        New WeaponSkill("Nimble Snap", ffcGeneral.Impaction),
        New WeaponSkill("Cyclotail", ffcGeneral.Impaction),
        New WeaponSkill("Somersault", ffcGeneral.Compression),
        New WeaponSkill("Tickling Tendrils", ffcGeneral.Impaction),
        New WeaponSkill("Sweeping Gouge", ffcGeneral.Induration),
        New WeaponSkill("Double Claw", ffcGeneral.Liquefaction),
        New WeaponSkill("Grapple", ffcGeneral.Reverberation),
        New WeaponSkill("Spinning Top", ffcGeneral.Impaction),
        New WeaponSkill("Power Attack", ffcGeneral.Reverberation),
        New WeaponSkill("Rhino Attack", ffcGeneral.Detonation),
        New WeaponSkill("Razor Fang", ffcGeneral.Impaction),
        New WeaponSkill("Claw Cyclone", ffcGeneral.Scission),
        New WeaponSkill("Scythe Tail", ffcGeneral.Liquefaction),
        New WeaponSkill("Ripper Fang", ffcGeneral.Induration),
        New WeaponSkill("Chomp Rush", ffcGeneral.Darkness, ffcGeneral.Gravitation),
        New WeaponSkill("Pecking Flurry", ffcGeneral.Transfixion),
        New WeaponSkill("Sickle Slash", ffcGeneral.Transfixion),
        New WeaponSkill("Mandibular Bite", ffcGeneral.Detonation),
        New WeaponSkill("Wing Slap", ffcGeneral.Gravitation, ffcGeneral.Liquefaction),
        New WeaponSkill("Beak Lunge", ffcGeneral.Scission),
        New WeaponSkill("Sudden Lunge", ffcGeneral.Impaction),
        New WeaponSkill("Spiral Spin", ffcGeneral.Scission),
        New WeaponSkill("Head Butt", ffcGeneral.Detonation),
        New WeaponSkill("Wild Oats", ffcGeneral.Transfixion),
        New WeaponSkill("Leaf Dagger", ffcGeneral.Scission)}

    ''' <summary>
    ''' Display switches for the skill tiers. Campaign and Trust start hidden.
    ''' </summary>
    Private DisplayRelic As Boolean = True
    Private DisplayMythic As Boolean = True
    Private DisplayEmpyrean As Boolean = True
    Private DisplayMerit As Boolean = True
    Private DisplayQuest As Boolean = True
    ''' <summary>
    ''' Read by VerifySpecialWS through IsCampaign, and by VerifyInputWS2 through the "(C)" tag in a
    ''' name.
    ''' </summary>
    Private DisplayCampaign As Boolean = False
    ''' <summary>
    ''' Read only by VerifySpecialWS. VerifyInputWS2 has no test tied to it.
    ''' </summary>
    Private DisplayTrust As Boolean = False

    ''' <summary>
    ''' In this file these flags change only through the Weakness...Setting properties, each of
    ''' which calls DetermineWeakness afterwards. VerifyInputElement reads WeaknessElement, never
    ''' these flags.
    ''' </summary>
    Private WeaknessFire As Boolean = False
    Private WeaknessLightning As Boolean = False
    Private WeaknessWind As Boolean = False
    Private WeaknessEarth As Boolean = False
    Private WeaknessIce As Boolean = False
    Private WeaknessWater As Boolean = False
    Private WeaknessDark As Boolean = False
    Private WeaknessLight As Boolean = False
    ''' <summary>
    ''' Starts as Nothing, no weakness filter. DetermineWeakness replaces it whenever any
    ''' weakness setting changes.
    ''' </summary>
    Private WeaknessElement() As Integer

    ''' <summary>
    ''' Indexed by chain level minus one. Levels 1 to 3 are shown by default and level 4 is not.
    ''' </summary>
    Private SCLevels() As Boolean = {True, True, True, False}
    ''' <summary>
    ''' Caps the level of the closing skills' aeonic elements; see GenerateSkillchainsT6.
    ''' </summary>
    Private AeonicLevel As Integer = 0
    ''' <summary>
    ''' Nothing until SCStepsSetting is assigned, and GenerateSkillchainsT6 indexes it without a
    ''' check.
    ''' </summary>
    Private SCSteps() As Boolean

#End Region

    ''' <summary>
    ''' SkillchainCreation is Shared but filled here, so every new instance writes the same 29
    ''' cells again. MakesSkillchain finds nothing until a constructor has run. The first index
    ''' is the opening element and the second the closing element; all other cells stay Nothing.
    ''' </summary>
    Public Sub New()
        ' Cells are indexed by SkillchainElement members, while the stored values are ffcGeneral
        ' instances. MakesSkillchain reads through ReturnValue, so each member used as an index
        ' must equal the ReturnValue of the matching element for lookups to land in these cells.
        SkillchainCreation(SkillchainElement.Impaction, SkillchainElement.Liquefaction) = ffcGeneral.Liquefaction
        SkillchainCreation(SkillchainElement.Scission, SkillchainElement.Liquefaction) = ffcGeneral.Liquefaction
        SkillchainCreation(SkillchainElement.Impaction, SkillchainElement.Detonation) = ffcGeneral.Detonation
        SkillchainCreation(SkillchainElement.Compression, SkillchainElement.Detonation) = ffcGeneral.Detonation
        SkillchainCreation(SkillchainElement.Scission, SkillchainElement.Detonation) = ffcGeneral.Detonation
        SkillchainCreation(SkillchainElement.Liquefaction, SkillchainElement.Scission) = ffcGeneral.Scission
        SkillchainCreation(SkillchainElement.Detonation, SkillchainElement.Scission) = ffcGeneral.Scission
        SkillchainCreation(SkillchainElement.Transfixion, SkillchainElement.Reverberation) = ffcGeneral.Reverberation
        SkillchainCreation(SkillchainElement.Scission, SkillchainElement.Reverberation) = ffcGeneral.Reverberation
        SkillchainCreation(SkillchainElement.Reverberation, SkillchainElement.Impaction) = ffcGeneral.Impaction
        SkillchainCreation(SkillchainElement.Induration, SkillchainElement.Impaction) = ffcGeneral.Impaction
        SkillchainCreation(SkillchainElement.Transfixion, SkillchainElement.Compression) = ffcGeneral.Compression
        SkillchainCreation(SkillchainElement.Induration, SkillchainElement.Compression) = ffcGeneral.Compression
        SkillchainCreation(SkillchainElement.Reverberation, SkillchainElement.Induration) = ffcGeneral.Induration
        SkillchainCreation(SkillchainElement.Compression, SkillchainElement.Transfixion) = ffcGeneral.Transfixion
        ' Detonation then Compression is the first pair that yields a level 2 chain. The fifteen
        ' assignments above all yield level 1 chains.
        SkillchainCreation(SkillchainElement.Detonation, SkillchainElement.Compression) = ffcGeneral.Gravitation
        SkillchainCreation(SkillchainElement.Fusion, SkillchainElement.Gravitation) = ffcGeneral.Gravitation
        SkillchainCreation(SkillchainElement.Induration, SkillchainElement.Reverberation) = ffcGeneral.Fragmentation
        SkillchainCreation(SkillchainElement.Gravitation, SkillchainElement.Fragmentation) = ffcGeneral.Fragmentation
        SkillchainCreation(SkillchainElement.Transfixion, SkillchainElement.Scission) = ffcGeneral.Distortion
        SkillchainCreation(SkillchainElement.Fragmentation, SkillchainElement.Distortion) = ffcGeneral.Distortion
        SkillchainCreation(SkillchainElement.Liquefaction, SkillchainElement.Impaction) = ffcGeneral.Fusion
        SkillchainCreation(SkillchainElement.Distortion, SkillchainElement.Fusion) = ffcGeneral.Fusion
        ' This table gives plain Darkness for Darkness then Darkness. NextSkillchainStep, not this
        ' table, turns that case into DoubleDarkness or Umbra.
        SkillchainCreation(SkillchainElement.Darkness, SkillchainElement.Darkness) = ffcGeneral.Darkness
        SkillchainCreation(SkillchainElement.Gravitation, SkillchainElement.Distortion) = ffcGeneral.Darkness
        SkillchainCreation(SkillchainElement.Distortion, SkillchainElement.Gravitation) = ffcGeneral.Darkness
        ' Light then Light gives plain Light here. NextSkillchainStep later turns it into
        ' DoubleLight or Radiance.
        SkillchainCreation(SkillchainElement.Light, SkillchainElement.Light) = ffcGeneral.Light
        SkillchainCreation(SkillchainElement.Fusion, SkillchainElement.Fragmentation) = ffcGeneral.Light
        SkillchainCreation(SkillchainElement.Fragmentation, SkillchainElement.Fusion) = ffcGeneral.Light
    End Sub

    ''' <summary>
    ''' Columns 0 and 1 of WeaponsAndWeaponSkills select the two skill lists. The whole array is
    ''' passed on as well, because its rows feed the result labels. SkillchainsList is replaced,
    ''' not added to.
    ''' </summary>
    Public Sub ReturnSkillchains(ByRef WeaponsAndWeaponSkills As String(,), ByRef SkillchainsList As SkillchainCalculatorResult)
        ' Both row lists are built before GenerateSkillchainsT6 runs, so the display switches are
        ' read during this call. ByRef on SkillchainsList is what hands the new result back. The
        ' array needs at least two rows and two columns.
        SkillchainsList = GenerateSkillchainsT6(ReturnWeaponArray(WeaponsAndWeaponSkills, 0), ReturnWeaponArray(WeaponsAndWeaponSkills, 1), WeaponsAndWeaponSkills)
    End Sub

    ''' <summary>
    ''' The skills of one row of WeaponsAndWeaponSkills: those of the weapon in column 0 chosen in
    ''' column 1 (or all of them), less the tiers whose display setting is off.
    ''' </summary>
    Private Function ReturnWeaponArray(ByRef WeaponsAndWeaponSkills As String(,), ByVal row As Integer) As List(Of WeaponSkill)
        ' Column 0 holds a category text from the constants above. Column 1 holds a
        ' comma-separated selection, or text containing mAnyWS. Example: ("Sword", "Fast
        ' Blade,Vorpal Blade") gives those two skills, in SwordWS order.
        Dim weaponArray As New List(Of WeaponSkill)
        For Each item As WeaponSkill In ReturnSpecificWeaponSkills(ReturnWeaponList(WeaponsAndWeaponSkills(row, 0)), WeaponsAndWeaponSkills(row, 1))
            If VerifyInputWS(item, WeaponsAndWeaponSkills(row, 1)) Then weaponArray.Add(item)
        Next
        ' A new list is returned even when nothing matched. A row that selects no skill gives an
        ' empty list, and no chain starts from or passes through it.
        Return weaponArray
    End Function

    ''' <summary>
    ''' ReturnWeaponArray calls this once for each skill already matched by name, so only the tier
    ''' filter is left to apply.
    ''' </summary>
    Private Function VerifyInputWS(ByRef WeaponSkillOne As WeaponSkill, ByRef SelectedSkillOne As String) As Boolean
        Dim InputVerified As Boolean = False

        ' SelectedSkillOne is not read. The result rests only on the tier flags checked by
        ' VerifySpecialWS.
        If VerifySpecialWS(WeaponSkillOne) Then
            InputVerified = True
        End If

        Return InputVerified
    End Function

    ''' <summary>
    ''' Returns True for a skill with no tier flag, or for one with a tier flag whose display
    ''' setting is on.
    ''' </summary>
    Private Function VerifySpecialWS(ByRef weaponSkill As WeaponSkill) As Boolean
        ' AndAlso binds tighter than OrElse, so this reads as: no tier flag set, or any set
        ' flag whose display setting is on. A skill marked both IsMerit and IsQuest passes
        ' when either DisplayMerit or DisplayQuest is True.
        If Not weaponSkill.IsRelic AndAlso Not weaponSkill.IsMythic AndAlso Not weaponSkill.IsEmpyrean AndAlso Not weaponSkill.IsMerit AndAlso Not weaponSkill.IsQuest AndAlso Not weaponSkill.IsCampaign AndAlso Not weaponSkill.IsTrust OrElse (weaponSkill.IsRelic AndAlso DisplayRelic OrElse (weaponSkill.IsMythic AndAlso DisplayMythic OrElse (weaponSkill.IsEmpyrean AndAlso DisplayEmpyrean OrElse (weaponSkill.IsMerit AndAlso DisplayMerit OrElse (weaponSkill.IsQuest AndAlso DisplayQuest OrElse (weaponSkill.IsCampaign AndAlso DisplayCampaign OrElse weaponSkill.IsTrust AndAlso DisplayTrust)))))) Then
            ' Example: a skill with only IsRelic set and DisplayRelic False fails the no-flag test
            ' and every flag clause, so it is dropped. The same skill with DisplayRelic True is
            ' kept.
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks a made chain against the level switches and the selected weaknesses.
    ''' </summary>
    Private Function VerifyInputElement(ByRef skillchainElement As SkillchainElement) As Boolean
        ' SCLevel counts from 1, so level 1 reads SCLevels(0). A level of 0 or above 4 throws.
        If SCLevels(skillchainElement.SCLevel - 1) Then
            ' Nothing means no weakness filter. Otherwise the made chain passes when any of its
            ' SCWeakness codes is among the selected codes.
            If WeaknessElement Is Nothing OrElse skillchainElement.SCWeakness.Intersect(WeaknessElement).Any Then
                ' Example: with Ice and Fire selected, WeaknessElement is {3, 7}. A chain whose
                ' SCWeakness holds 3 passes; one holding only 0 and 1 does not.
                Return True
            End If
        End If
        ' Reached when the level switch is off or no selected weakness code matches. The chain is
        ' then left out of the results, though NextSkillchainStep still tries to extend it.
        Return False
    End Function

    ''' <summary>
    ''' Takes a skill name and the raw selection text rather than a WeaponSkill object, so both the
    ''' selection test and the tier test happen here.
    ''' </summary>
    Private Function VerifyInputWS2(ByVal WeaponSkillOne As String, ByVal SelectedSkillOne As String) As Boolean
        Dim InputVerified As Boolean = False

        ' The tier here comes from tags in the name. "(MM)" does not contain the substring
        ' "(M)", so those entries are not held back by DisplayMythic. Names tagged only "(Q)"
        ' or "(T)" always pass the tag test. Both string tests are case-sensitive, unlike the
        ' name match in ReturnSpecificWeaponSkills.
        If (SelectedSkillOne.Contains(mAnyWS) _
            Or SelectedSkillOne.Equals(WeaponSkillOne)) _
                AndAlso ((WeaponSkillOne.Contains("(R)") And DisplayRelic) _
                Or (WeaponSkillOne.Contains("(M)") And DisplayMythic) _
                Or (WeaponSkillOne.Contains("(E)") And DisplayEmpyrean) _
                Or (WeaponSkillOne.Contains("(C)") And DisplayCampaign) _
                Or (Not WeaponSkillOne.Contains("(R)") And Not WeaponSkillOne.Contains("(M)") And Not WeaponSkillOne.Contains("(E)") And Not WeaponSkillOne.Contains("(C)"))) Then
            ' Example: "Scourge (R)" with selection "Any Weapon Skill" and DisplayRelic False
            ' passes the selection test and fails the "(R)" clause. It also fails the untagged
            ' clause because it contains "(R)", so the result is False. Or and And evaluate every
            ' operand, which changes nothing here since none has side effects.
            InputVerified = True
        End If

        Return InputVerified
    End Function

    ''' <summary>
    ''' Returns the skills of one weapon list whose names appear in a comma-separated selection,
    ''' ignoring case.
    ''' </summary>
    Private Function ReturnSpecificWeaponSkills(ByRef inputWeaponList As List(Of WeaponSkill), ByRef inputWeaponSkill As String) As List(Of WeaponSkill)
        ' Starts empty, so a selection naming no skill of the list returns an empty list rather
        ' than Nothing.
        Dim finalWeaponSkillList As New List(Of WeaponSkill)

        ' This case returns the shared static list itself. A caller that changes the result
        ' changes that list for every instance.
        If inputWeaponSkill.ContainsIgnoreCase(mAnyWS) Then
            finalWeaponSkillList = inputWeaponList
        Else
            ' The outer loop walks the weapon list and the inner loop the selection pieces, so
            ' each entry is tested against every piece. inputWeaponSkill must not be Nothing.
            For Each item As WeaponSkill In inputWeaponList
                ' The selection is split on commas without trimming, so "Combo, Raging Fists"
                ' matches Combo but not " Raging Fists". The output follows the order of the
                ' weapon list, not the selection, and a name given twice is added twice.
                For Each selectedWeaponSkill As String In inputWeaponSkill.Split(","c)
                    ' A whole-name comparison: "combo" matches "Combo". "Shijin Spiral (MM)"
                    ' matches only that entry, not its "(2/3K)" twin.
                    If item.GetName.Equals(selectedWeaponSkill, StringComparison.OrdinalIgnoreCase) Then
                        finalWeaponSkillList.Add(item)
                    End If
                Next
            Next
        End If

        ' Either the Shared list itself (wildcard case) or a new list holding matched entries.
        Return finalWeaponSkillList
    End Function

    ''' <summary>
    ''' Reads only Shared data, so it works without an instance and before any constructor has run.
    ''' </summary>
    Public Shared Function ReturnWeaponSkills(ByVal weaponType As String) As List(Of String)
        ' An unknown type returns Nothing, not an empty list, so callers must test for it.
        If ReturnWeaponList(weaponType) Is Nothing Then Return Nothing
        ' Both calls return the same Shared list object, so the list that passed the Nothing check
        ' is the one converted. Example: "Dagger" gives the 18 Dagger names in list order.
        Return ReturnWeaponSkillList(ReturnWeaponList(weaponType))
    End Function

    ''' <summary>
    ''' The skill list of one weapon type, or Nothing for an unknown type.
    ''' </summary>
    Private Shared Function ReturnWeaponList(ByVal weaponType As String) As List(Of WeaponSkill)
        ' String cases are compared exactly, case included.
        Select Case weaponType
            ' Each Case returns the Shared list field itself, so a caller that edits it changes it
            ' for every instance and for every later lookup.
            Case mHandToHandWS
                Return HandToHandWS

            Case mDaggerWS
                Return DaggerWS

            Case mSwordWS
                Return SwordWS

            Case mGreatSwordWS
                Return GreatSwordWS

            Case mAxeWS
                Return AxeWS

            Case mGreatAxeWS
                Return GreatAxeWS

            Case mScytheWS
                Return ScytheWS

            Case mPolearmWS
                Return PolearmWS

            Case mKatanaWS
                Return KatanaWS

            Case mGreatKatanaWS
                Return GreatKatanaWS

            Case mClubWS
                Return ClubWS

            Case mStaffWS
                Return StaffWS

            Case mArcheryWS
                Return ArcheryWS

            Case mMarksmanshipWS
                Return MarksmanshipWS

            Case mAvatarWS
                Return AvatarWS

            Case mBlueMagicWS
                Return BlueMagicWS

            Case mPuppetHSWS
                Return PuppetHSWS

            Case mPuppetSSWS
                Return PuppetSSWS

            Case mPuppetVEWS
                Return PuppetVEWS

            Case mImmanenceWS
                Return ImmanenceWS

            Case mKonzenIttaiWS
                ' Returns the one-entry list whose single entry carries eleven elements.
                Return KonzenIttaiWS

            Case mWildFlourishWS
                Return WildFlourishWS

            Case mBSTPetWS
                Return BSTPetWS

            Case Else
                ' Any other text lands here, including a differently cased one such as "sword".
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Copies only the names, in list order, into a new list.
    ''' </summary>
    Private Shared Function ReturnWeaponSkillList(ByRef weaponType As List(Of WeaponSkill)) As List(Of String)
        ' A fresh list, so callers may change the returned names without touching the skill lists.
        Dim weaponSkills As New List(Of String)
        For Each item As WeaponSkill In weaponType
            weaponSkills.Add(item.GetName)
        Next
        Return weaponSkills
    End Function

    ''' <summary>
    ''' An empty array has upper bound -1, so the loop does not run and the result is "". Each
    ''' element from index 1 up must be non-Nothing, since ToString is called on it.
    ''' </summary>
    Private Function CombineSkillchainLevels(ByRef ListElement As System.Text.StringBuilder()) As String
        Dim Result As New System.Text.StringBuilder
        ' Walks from the highest index down to 1, so index 0 is never appended. With four
        ' builders the output is items 3, 2 and 1 joined without separators.
        For i As Integer = ListElement.GetUpperBound(0) To 1 Step -1
            Result.Append(ListElement(i).ToString)
        Next

        Return Result.ToString
    End Function

    ''' <summary>
    ''' Counts exact matches of one character. An empty string gives 0.
    ''' </summary>
    Private Function CountCharacters(ByVal inputString As String, ByVal charInput As Char) As Integer
        ' Example: "Fast Blade,Vorpal Blade" with ',' gives 1. The comparison is exact per
        ' character, so 'a' is not counted when 'A' is asked for. inputString must not be Nothing.
        Dim Result As Integer = 0
        For Each element As Char In inputString
            If element = charInput Then
                Result += 1
            End If
        Next

        Return Result
    End Function

    Public Property RelicSetting() As Boolean
        Get
            Return DisplayRelic
        End Get
        Set(ByVal Value As Boolean)
            ' The tier properties are plain field accessors. A change takes effect on the next
            ' ReturnSkillchains, because ReturnWeaponArray reads the flags while it builds the
            ' lists.
            DisplayRelic = Value
        End Set
    End Property

    Public Property MythicSetting() As Boolean
        Get
            Return DisplayMythic
        End Get
        Set(ByVal Value As Boolean)
            ' DisplayMythic is also read by VerifyInputWS2 through the "(M)" tag.
            DisplayMythic = Value
        End Set
    End Property

    Public Property EmpyreanSetting() As Boolean
        Get
            Return DisplayEmpyrean
        End Get
        Set(ByVal Value As Boolean)
            DisplayEmpyrean = Value
        End Set
    End Property

    Public Property MeritSetting() As Boolean
        Get
            Return DisplayMerit
        End Get
        Set(ByVal Value As Boolean)
            ' VerifyInputWS2 has no name tag for Merit, so only VerifySpecialWS reads this flag.
            DisplayMerit = Value
        End Set
    End Property

    Public Property QuestSetting() As Boolean
        Get
            Return DisplayQuest
        End Get
        Set(ByVal Value As Boolean)
            ' Like Merit, Quest has no tag test in VerifyInputWS2 and is read only by
            ' VerifySpecialWS.
            DisplayQuest = Value
        End Set
    End Property

    Public Property CampaignSetting() As Boolean
        Get
            Return DisplayCampaign
        End Get
        Set(ByVal Value As Boolean)
            DisplayCampaign = Value
        End Set
    End Property

    Public Property TrustSetting() As Boolean
        Get
            Return DisplayTrust
        End Get
        Set(ByVal Value As Boolean)
            DisplayTrust = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets slot 0 of SCLevels, which switches level 1 chains on or off for both the opening
    ''' filter and VerifyInputElement.
    ''' </summary>
    Public Property SCLevel1Setting() As Boolean
        Get
            Return SCLevels(0)
        End Get
        Set(ByVal Value As Boolean)
            SCLevels(0) = Value
        End Set
    End Property

    Public Property SCLevel2Setting() As Boolean
        Get
            Return SCLevels(1)
        End Get
        Set(ByVal Value As Boolean)
            ' Slot 1 gates level 2 chains in results. GenerateSkillchainsT6 also uses it to skip
            ' level 2 opening elements of the first skill.
            SCLevels(1) = Value
        End Set
    End Property

    Public Property SCLevel3Setting() As Boolean
        Get
            Return SCLevels(2)
        End Get
        Set(ByVal Value As Boolean)
            ' Slot 2 works the same way for level 3, both for results and for the first skill's
            ' opening elements.
            SCLevels(2) = Value
        End Set
    End Property

    Public Property SCLevel4Setting() As Boolean
        Get
            Return SCLevels(3)
        End Get
        Set(ByVal Value As Boolean)
            ' SCLevels(3) starts False, so level 4 chains and level 4 openers are left out until
            ' this is set True.
            SCLevels(3) = Value
        End Set
    End Property

    Public Property SCAeonicLevel() As Integer
        Get
            Return AeonicLevel
        End Get
        Set(ByVal Value As Integer)
            ' Stored without a range check. Example: with 2, an aeonic closing element of SCLevel
            ' 2 is tried and one of SCLevel 3 is skipped.
            AeonicLevel = Value
        End Set
    End Property

    ''' <summary>
    ''' The array is stored as given, not copied, so later changes by the caller are seen here.
    ''' </summary>
    Public Property SCStepsSetting() As Boolean()
        Get
            Return SCSteps
        End Get
        Set(ByVal Value As Boolean())
            ' Needs one slot for each chain length from 2 up to the row count of
            ' WeaponsAndWeaponSkills. Six rows make chains of up to six skills, so five slots,
            ' indexes 0 to 4, are needed.
            SCSteps = Value
        End Set
    End Property

    Public Property WeaknessDarkSetting() As Boolean
        Get
            Return WeaknessDark
        End Get
        Set(ByVal Value As Boolean)
            WeaknessDark = Value
            ' Every weakness setter rebuilds the whole WeaknessElement array from all eight
            ' flags, not just the one changed.
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessEarthSetting() As Boolean
        Get
            Return WeaknessEarth
        End Get
        Set(ByVal Value As Boolean)
            ' Setting a flag to the value it already holds still rebuilds WeaknessElement, with
            ' the same contents.
            WeaknessEarth = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessWaterSetting() As Boolean
        Get
            Return WeaknessWater
        End Get
        Set(ByVal Value As Boolean)
            WeaknessWater = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessIceSetting() As Boolean
        Get
            Return WeaknessIce
        End Get
        Set(ByVal Value As Boolean)
            WeaknessIce = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessLightningSetting() As Boolean
        Get
            Return WeaknessLightning
        End Get
        Set(ByVal Value As Boolean)
            WeaknessLightning = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessWindSetting() As Boolean
        Get
            Return WeaknessWind
        End Get
        Set(ByVal Value As Boolean)
            WeaknessWind = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessLightSetting() As Boolean
        Get
            Return WeaknessLight
        End Get
        Set(ByVal Value As Boolean)
            WeaknessLight = Value
            DetermineWeakness()
        End Set
    End Property

    Public Property WeaknessFireSetting() As Boolean
        Get
            Return WeaknessFire
        End Get
        Set(ByVal Value As Boolean)
            WeaknessFire = Value
            DetermineWeakness()
        End Set
    End Property

    ''' <summary>
    ''' Tries every skill of the first list against every skill of the second, and extends each
    ''' chain made by the skills of the later rows of WeaponsAndWeaponSkills, one row per step.
    ''' </summary>
    Private Function GenerateSkillchainsT6(ByVal WeaponOne As List(Of WeaponSkill), ByVal WeaponTwo As List(Of WeaponSkill), ByVal WeaponsAndWeaponSkills As String(,)) As SkillchainCalculatorResult
        ' One result object receives the chains found by all the workers below.
        Dim result As New SkillchainCalculatorResult
        ' The skills of slots 3 to 6, one list per filled slot.
        Dim NextWeapons As New List(Of List(Of WeaponSkill))
        ' With a two-row array, GetUpperBound(0) is 1, the loop does not run and NextWeapons stays
        ' empty, so only two-skill chains are produced. With six rows, rows 2 to 5 give four
        ' lists.
        For row As Integer = 2 To WeaponsAndWeaponSkills.GetUpperBound(0)
            ' Later rows pass through the same name and tier filters as the first two.
            NextWeapons.Add(ReturnWeaponArray(WeaponsAndWeaponSkills, row))
        Next

        ' Each opening skill is handled on its own worker. The closing list, result and the
        ' settings fields are read by all workers at once.
        Parallel.ForEach(WeaponOne,
        Sub(ws1)
            ' Each closing skill is paired with the opener. When both rows pick the same weapon
            ' and name, this includes the same skill object.
            For Each ws2 As WeaponSkill In WeaponTwo
                ' Each chain a pair makes is kept once, even when several element pairs make it.
                Dim chainsMade As New List(Of SkillchainElement)
                ' Each element of the opening skill is tried as the first element of the pair.
                For Each item1 As SkillchainElement In ws1.ReturnElements
                    ' Opening elements are filtered by the SCLevels switches. A level
                    ' outside 1 to 4 would index past SCLevels and throw.
                    If SCLevels(item1.SCLevel - 1) Then
                        For Each item2 As SkillchainElement In ws2.ReturnElements
                            ' The placeholder survives only when MakesSkillchain fails, and then
                            ' the condition is already False and it is discarded.
                            Dim SkillchainMade As SkillchainElement = New SkillchainElement()
                            ' An aeonic closing element is tried only when its SCLevel is at
                            ' most SCAeonicLevel, so never while the aeonic option is off (0).
                            ' MakesSkillchain replaces SkillchainMade with the table's entry.
                            If (Not item2.IsAeonic OrElse item2.SCLevel <= SCAeonicLevel) AndAlso MakesSkillchain(item1, item2, SkillchainMade) AndAlso Not chainsMade.Contains(SkillchainMade) Then
                                chainsMade.Add(SkillchainMade)
                                ' A two-skill chain is handed on. NextSkillchainStep both records
                                ' it, if its filters allow, and tries to lengthen it.
                                NextSkillchainStep(New Skillchain(ws1, ws2, item1, item2, SkillchainMade), NextWeapons, result)
                            End If
                        Next
                    End If
                Next
            Next
        End Sub)

        ' Parallel.ForEach returns only after every opening skill has been processed, so result is
        ' complete here.
        Return result
    End Function

    ''' <summary>
    ''' Records a chain whose element passes the level and weakness filters and whose length is
    ''' switched on, then extends it by each skill of the next filled slot that continues it. A
    ''' Light or Darkness chain closed by Light or Darkness makes Double Light or Double Darkness,
    ''' or Radiance or Umbra when the closing element is aeonic; those chains end there.
    ''' </summary>
    Private Sub NextSkillchainStep(ByVal chain As Skillchain, ByVal NextWeapons As List(Of List(Of WeaponSkill)), ByVal result As SkillchainCalculatorResult)
        ' The chain's latest element, which the next skill's elements must chain from.
        Dim element As SkillchainElement = chain.DiscoveredElement
        ' ChainStepsNew counts the chain's skills; SCSteps index 0 is the 2-step switch, and
        ' NextWeapons index 0 the slot after the second.
        Dim stepIndex As Integer = chain.ChainStepsNew - 2
        ' Example: a two-skill chain has stepIndex 0 and is recorded only when SCSteps(0) is True.
        ' Recording and extending are separate, so a chain held back here is still extended below
        ' and longer chains through it can be recorded.
        If VerifyInputElement(element) AndAlso SCSteps(stepIndex) Then
            result.Add(chain, element)
        End If
        ' Example: with three rows, NextWeapons.Count is 1. A two-skill chain (stepIndex 0) goes
        ' on to row 2, while a three-skill chain (stepIndex 1) stops. An element whose ReturnValue
        ' is above Light's also stops here, so it never reaches MakesSkillchain as a first
        ' element.
        If stepIndex >= NextWeapons.Count OrElse element.ReturnValue > SkillchainElement.Light Then Return

        ' NextWeapons(stepIndex) is the row after the chain's last skill. Index 0 is row 2, which
        ' supplies the third skill.
        For Each ws As WeaponSkill In NextWeapons(stepIndex)
            ' Reset for each next skill, so the same resulting element can appear under different
            ' next skills but only once under each.
            Dim chainsMade As New List(Of SkillchainElement)
            For Each item2 As SkillchainElement In ws.ReturnElements
                Dim SkillchainMade As SkillchainElement = New SkillchainElement()
                ' Here the chain's current element opens, not the elements of its skills. A
                ' three-skill chain therefore depends only on the element made by the first two
                ' skills and the third skill's elements.
                If (Not item2.IsAeonic OrElse item2.SCLevel <= SCAeonicLevel) AndAlso MakesSkillchain(element, item2, SkillchainMade) Then
                    ' Example: a Light chain met by a non-aeonic Light element gets Light from the
                    ' table, equal to the current element, so it becomes DoubleLight. An aeonic
                    ' Light element allowed by SCAeonicLevel gives Radiance instead.
                    If SkillchainMade.Equals(element) AndAlso element.Equals(ffcGeneral.Light) Then SkillchainMade = If(item2.IsAeonic, ffcGeneral.Radiance, ffcGeneral.DoubleLight)
                    ' The same rule for Darkness gives DoubleDarkness for a non-aeonic closing
                    ' element and Umbra for an aeonic one.
                    If SkillchainMade.Equals(element) AndAlso element.Equals(ffcGeneral.Darkness) Then SkillchainMade = If(item2.IsAeonic, ffcGeneral.Umbra, ffcGeneral.DoubleDarkness)
                    ' The check runs after the conversion, so DoubleLight and Radiance from one
                    ' skill are kept as two distinct chains.
                    If Not chainsMade.Contains(SkillchainMade) Then
                        chainsMade.Add(SkillchainMade)
                        ' The extended chain has one more skill, so its stepIndex is one higher.
                        ' The recursion depth is therefore bounded by NextWeapons.Count.
                        NextSkillchainStep(New Skillchain(chain, ws, item2, SkillchainMade), NextWeapons, result)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Covers the same 29 ordered pairs as the SkillchainCreation table, written as an If chain
    ''' compared with Equals. When the first element matches a branch but the second does not,
    ''' SuccessfulElement keeps its default False. On any failure returnElement is left
    ''' untouched.
    ''' </summary>
    Private Function MakesSkillchainOld(ByRef firstElement As SkillchainElement, ByRef secondElement As SkillchainElement, ByRef returnElement As SkillchainElement) As Boolean
        ' Not assigned on branches where the second element matches no inner test, so it keeps the
        ' Boolean default False.
        Dim SuccessfulElement As Boolean

        ' Only the first element chooses a branch, and with an ElseIf chain at most one branch
        ' runs.
        If firstElement.Equals(ffcGeneral.Fusion) Then
            If secondElement.Equals(ffcGeneral.Gravitation) Then
                ' Example: Fusion then Gravitation gives Gravitation, while Gravitation then
                ' Fusion matches no inner test in the Gravitation branch and returns False.
                returnElement = ffcGeneral.Gravitation
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Fragmentation) Then
                returnElement = ffcGeneral.Light
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Gravitation) Then
            If secondElement.Equals(ffcGeneral.Fragmentation) Then
                returnElement = ffcGeneral.Fragmentation
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Distortion) Then
                returnElement = ffcGeneral.Darkness
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Fragmentation) Then
            If secondElement.Equals(ffcGeneral.Distortion) Then
                returnElement = ffcGeneral.Distortion
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Fusion) Then
                returnElement = ffcGeneral.Light
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Distortion) Then
            If secondElement.Equals(ffcGeneral.Fusion) Then
                returnElement = ffcGeneral.Fusion
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Gravitation) Then
                returnElement = ffcGeneral.Darkness
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Impaction) Then
            If secondElement.Equals(ffcGeneral.Liquefaction) Then
                returnElement = ffcGeneral.Liquefaction
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Detonation) Then
                returnElement = ffcGeneral.Detonation
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Scission) Then
            ' Scission, Transfixion and Induration are the three first elements with three
            ' possible closers each; the other first elements have two or one.
            If secondElement.Equals(ffcGeneral.Liquefaction) Then
                returnElement = ffcGeneral.Liquefaction
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Detonation) Then
                returnElement = ffcGeneral.Detonation
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Reverberation) Then
                returnElement = ffcGeneral.Reverberation
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Compression) Then
            If secondElement.Equals(ffcGeneral.Detonation) Then
                returnElement = ffcGeneral.Detonation
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Transfixion) Then
                returnElement = ffcGeneral.Transfixion
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Liquefaction) Then
            If secondElement.Equals(ffcGeneral.Scission) Then
                returnElement = ffcGeneral.Scission
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Impaction) Then
                returnElement = ffcGeneral.Fusion
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Detonation) Then
            If secondElement.Equals(ffcGeneral.Scission) Then
                returnElement = ffcGeneral.Scission
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Compression) Then
                ' Detonation then Compression gives Gravitation, a level 1 pair with a level 2
                ' result.
                returnElement = ffcGeneral.Gravitation
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Transfixion) Then
            If secondElement.Equals(ffcGeneral.Reverberation) Then
                returnElement = ffcGeneral.Reverberation
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Compression) Then
                returnElement = ffcGeneral.Compression
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Scission) Then
                returnElement = ffcGeneral.Distortion
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Reverberation) Then
            If secondElement.Equals(ffcGeneral.Impaction) Then
                returnElement = ffcGeneral.Impaction
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Induration) Then
                returnElement = ffcGeneral.Induration
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Induration) Then
            If secondElement.Equals(ffcGeneral.Impaction) Then
                returnElement = ffcGeneral.Impaction
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Compression) Then
                returnElement = ffcGeneral.Compression
                SuccessfulElement = True
            ElseIf secondElement.Equals(ffcGeneral.Reverberation) Then
                returnElement = ffcGeneral.Fragmentation
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Darkness) Then
            ' The Darkness and Light branches each accept only themselves as closer.
            If secondElement.Equals(ffcGeneral.Darkness) Then
                returnElement = ffcGeneral.Darkness
                SuccessfulElement = True
            End If
        ElseIf firstElement.Equals(ffcGeneral.Light) Then
            If secondElement.Equals(ffcGeneral.Light) Then
                returnElement = ffcGeneral.Light
                SuccessfulElement = True
            End If
        Else
            ' Reached for a first element that matches none of the fourteen branches.
            SuccessfulElement = False
        End If

        Return SuccessfulElement
    End Function

    Private Function MakesSkillchain(ByRef firstElement As SkillchainElement, ByRef secondElement As SkillchainElement, ByRef returnElement As SkillchainElement) As Boolean
        Dim SuccessfulElement As Boolean

        ' Both indexes come from ReturnValue and must fall in 0 to 13 or the lookup throws. An
        ' empty cell is Nothing and means the pair makes no chain. The table is directional:
        ' Liquefaction then Impaction gives Fusion, while Impaction then Liquefaction gives
        ' Liquefaction.
        If SkillchainCreation(firstElement.ReturnValue, secondElement.ReturnValue) IsNot Nothing Then
            ' Example: Liquefaction then Impaction finds ffcGeneral.Fusion in its cell. The method
            ' returns True, with returnElement now referring to the table's instance.
            returnElement = SkillchainCreation(firstElement.ReturnValue, secondElement.ReturnValue)
            SuccessfulElement = True
        Else
            ' returnElement is left as the caller passed it.
            SuccessfulElement = False
        End If

        Return SuccessfulElement
    End Function

    ''' <summary>
    ''' Turns the eight weakness flags into the element code array read by VerifyInputElement.
    ''' </summary>
    Private Sub DetermineWeakness()
        ' Rebuilt from scratch on each call, so a flag cleared since the last call drops its code.
        Dim elementsList As New List(Of Integer)
        ' These numbers are compared with SkillchainElement.SCWeakness through Intersect, so
        ' they must match the codes stored there: Dark 0, Earth 1, Water 2, Ice 3, Lightning
        ' 4, Wind 5, Light 6, Fire 7. Example: selecting Ice and Fire gives {3, 7}.
        If WeaknessDark Then
            elementsList.Add(0)
        End If
        If WeaknessEarth Then
            elementsList.Add(1)
        End If
        If WeaknessWater Then
            elementsList.Add(2)
        End If
        If WeaknessIce Then
            elementsList.Add(3)
        End If
        If WeaknessLightning Then
            elementsList.Add(4)
        End If
        If WeaknessWind Then
            elementsList.Add(5)
        End If
        If WeaknessLight Then
            elementsList.Add(6)
        End If
        If WeaknessFire Then
            elementsList.Add(7)
        End If

        ' With no weakness selected the field becomes Nothing, which VerifyInputElement treats
        ' as no filter rather than as an empty list that would match nothing.
        If elementsList.Count > 0 Then
            ' Codes are added in the fixed order Dark to Fire, whatever order the flags were set
            ' in. The Intersect in VerifyInputElement does not depend on that order.
            WeaknessElement = elementsList.ToArray
        Else
            WeaknessElement = Nothing
        End If
    End Sub

End Class
