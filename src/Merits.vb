''' <summary>
''' Tracks one character's merit levels in fixed-size integer arrays, one per general category or
''' job group, and enforces a per-item cap and a per-category cap on every raise or set. Callers
''' name a merit by a category constant and an item index. The increase, decrease, change and
''' default-property paths each pick the matching array with a Select Case. Raises pass through
''' VerifyIncrement, which re-totals the category. Point costs are computed apart from levels, by
''' summing a per-level cost table up to each item's level and then adding the categories together.
''' The level and name arrays share one item index, and ClearMerits resets every level by replacing
''' the arrays.
''' </summary>
Public Class Merits
    'This calculates the merits available to each job/character. For reference the method
    'of using the maximum merit points you can achieve and the cost of the helper merit point (0, 3, 6, 9, 12, 15, 18, 21, 24, 27, 30, 33, 36, 39, 42, 45, 45, 45, 45, 45, 48, 48, 48, 48, 48, 48, 48, 48, 48, 48, 51, 51, 51, 51, 51, 51, 51, 51, 51)
    'Annoyingly, there are some merits which you have lesser points than you do points 

    'Methods of increasing merits will include some sort of verification method that the total points allowed for each group of merits is not
    'exceeded. In each category the maximum points available for each category will be defined. EG. HPMP (for Max MP you only receive 60 and for Max HP you receive 75). This 
    'has nothing to do with a maximum you can achieve for just that category item (the maximum points you can achieve for that particular item).
    'For example Max MP can only be increased to 15 whereas Max HP can be increased to 45. Max merit points can be increased to 105, however in the same category as Max MP/HP 
    'until that characteristic has been maximized you cannot increase the maximum merit points (it will increase the total merit points required for both categories at the same time).

    'Mostly Used By Classes Based on Lv 30 Merits and Current/Past Data
    'Class    HPMP   Attributes CombatSkills MagicSkills  Others
    'WAR      15     15         15             0            0
    'MNK      5      0          15             0            0
    'WHM      20     10         0              30           0
    'BLM      10     0          5              30           0
    'RDM      10     5          12             20           0
    'THF      10     5          20             0            0
    'PLD      12     0          30             0            0
    'DRK      20     0          15             25           0
    'BST      20     5          10             10           0
    'BRD      15     5          5              25           0
    'RNG      15     5          30             0            0
    'SAM      12     15         15             0            0
    'NIN      20     0          20             10           0
    'DRG      15     5          25             0            0
    'SMN      10     0          0              45           0
    'BLU      10     0          10             15           0
    'COR      15     0          5              25           0
    'PUP      10     0          15             0            0
    'DNC      5      25         10             0            0
    'SCH      15     0          0              30           0
    'GEO      10     0          0              30           0
    'RUN      10     0          0              35           0

    'SE's actual order

    'WAR Attributes - Max HP, Max MP, Maximum Merit Points, STR, DEX, VIT, AGI, INT, MND, CHR
    'Combat Skills - Hand-to-Hand Skill, Dagger Skill, Sword Skill, Great Sword Skill, Axe Skill, Great Axe Skill, Scythe Skill, Polearm Skill, Katana Skill, Great Katana Skill, Club Skill, Staff Skill, Archery Skill, Marksmanship Skill, Throwing Skill, Guarding Skill, Evasion Skill, Shield Skill, Parrying Skill
    'Magic Skills - Divine Magic Skill, Healing Magic Skill, Enhancing Magic Skill, Enfeebling Magic Skill, Elemental Magic Skill, Dark Magic Skill Summoning Magic Skill, Ninjutsu Skill, Singing Skill, String Instrument Skill, Wind Instrument Skill, Blue Magic Skill, Geomancy Skill, Handbell Skill
    'Others - Enmity Increase, Emnity Decrease, Critical Hit Rate, Enemy Critical Hit Rate, Spell Interruption Rate
    'Weapon Skills - Shijin Spiral (Hand-to-Hand), Exenterator (Dagger), Requiescat (Sword), Resolution (Great Sword), Ruinator (Axe), Upheaval (Great Axe), Entropy (Scythe), Stardiver (Polearm), Blade: Shun (Katana), Tachi: Shoha (Great Katana), Realmrazer (Club), Shattersoul (Staff), Apex Arrow (Archery), Last Stand (Marksmanship)
    'Job Specific Group 1 - (example) Berserk Recast, Defender Recast, Warcry Recast, Aggressor Recast, double Attack Rate
    'Job Specific Group 2 - (example) Warrior's Charge, Tomahawk, Savagery, Aggressive Aim
    'Merit Merit Name Max Points Obtainable
    '1 Max HP Up 45
    '1 Max MP Up 60
    '1 Maximum Merit Points 105
    '2 STR Up 15
    '2 DEX Up 15
    '2 VIT Up 15
    '2 AGI Up 15
    '2 INT Up 15
    '2 MND Up 15
    '2 CHR Up 15
    '3 Hand-to-Hand Skill Up 15
    '3 Dagger Skill Up 15
    '3 Sword Skill Up 15
    '3 Great Sword Skill Up 15
    '3 Axe Skill Up 15
    '3 Great Axe Skill Up 15
    '3 Scythe Skill Up 15
    '3 Polearm Skill Up 15
    '3 Katana Skill Up 15
    '3 Great Katana Skill Up 15
    '3 Club Skill Up 15
    '3 Staff Skill Up 15
    '3 Archery Skill Up 15
    '3 Marksmanship Skill Up 15
    '3 Throwing Skill Up 15
    '3 Guarding Skill Up 15
    '3 Evasion Skill Up 15
    '3 Shield Skill Up 15
    '3 Parrying Skill Up 15
    '4 Divine Magic Skill Up 30
    '4 Healing Magic Skill Up 30
    '4 Enhancing Magic Skill Up 30
    '4 Enfeebling Magic Skill Up 30
    '4 Elemental Magic Skill Up 30
    '4 Dark Magic Skill Up 30
    '4 Summoning Magic Skill Up 30
    '4 Ninjutsu Skill Up 30
    '4 Singing Skill Up 30
    '4 String Instrument Skill Up 30
    '4 Wind Instrument Skill Up 30
    '4 Blue Magic Skill Up 30
    '4 Geomancy Skill Up 30
    '4 Handbell Skill Up 30
    '5 Enmity Increase Up 10
    '5 Emnity Decrease Up 10
    '5 Critical Hit Rate Up 10
    '5 Enemy Critical Hit Rate Up 10
    '5 Spell Interruption Rate Up 5
    '8 Shijin Spiral (Hand-to-Hand) Up 5
    '8 Exenterator (Dagger) Up 5
    '8 Requiescat (Sword) Up 5
    '8 Resolution (Great Sword) Up 5
    '8 Ruinator (Axe) Up 5
    '8 Upheaval (Great Axe) Up 5
    '8 Entropy (Scythe) Up 5
    '8 Stardiver (Polearm) Up 5
    '8 Blade: Shun (Katana) Up 5
    '8 Tachi: Shoha (Great Katana) Up 5
    '8 Realmrazer (Club) Up 5
    '8 Shattersoul (Staff) Up 5
    '8 Apex Arrow (Archery) Up 5
    '8 Last Stand (Marksmanship) Up 5
    '20 Berserk Recast Down 2
    '20 Defender Recast Down 2
    '20 Warcry Recast Down 1
    '20 Aggressor Recast Down 2
    '20 Double Attack Rate Up 5
    '21 Focus Recast Down 1
    '21 Dodge Recast Down 3
    '21 Chakra Recast Down 1
    '21 Counter Rate Up 8
    '21 Kick Attack Rate Up 8
    '22 Divine Seal Recast Down 2
    '22 Cure Cast Time Down 10%
    '22 Bar Spell Effect Up 3
    '22 Banish Effect Up 3
    '22 Regen Spell Effect Up 100%
    '23 Elemental Seal Recast Down 2
    '23 Fire Magic Potency Up 10
    '23 Ice Magic Potency Up 10
    '23 Wind Magic Potency Up 10
    '23 Earth Magic Potency Up 10
    '23 Lightning Magic Potency Up 10
    '23 Water Magic Potency Up 10
    '24 Convert Recast Down 5
    '24 Fire Magic Accuracy Up 15
    '24 Ice Magic Accuracy Up 15
    '24 Wind Magic Accuracy Up 15
    '24 Earth Magic Accuracy Up 15
    '24 Lightning Magic Accuracy Up 15
    '24 Water Magic Accuracy Up 15
    '25 Flee Recast Down 3
    '25 Hide Recast Down 3
    '25 Sneak Attack Recast Down 1
    '25 Trick Attack Recast Down 1
    '25 Triple Attack Rate Up 7
    '26 Shield Bash Recast Down 1
    '26 Holy Circle Recast Down 1
    '26 Sentinel Recast Down 2
    '26 Cover Effect Length Up 7 Sec
    '26 Rampart Recast Down 2
    '27 Souleater Recast Down 2
    '27 Arcane Circle Recast Down 7Sec(Lv30)
    '27 Last Resort Recast Down 5
    '27 Last Resort Effect Up 5%
    '27 Weapon Bash Recast Down 2
    '28 Killer Effects Duration Up 30 Min.(Lv30)
    '28 Reward Recast Down 5
    '28 Call Beast Recast Down 20
    '28 Sic/Ready Recast Down 1
    '28 Tame Recast Down 30 Min.
    '29 Lullaby Recast Down 2
    '29 Finale Recast Down 3
    '29 Minne Effect Up 5
    '29 Minuet Effect Up 5
    '29 Madrigal Effect Up 5
    '30 Scavenge Recast Down 1
    '30 Camouflage Recast Down 2
    '30 Sharpshot Recast Down 1
    '30 Unlimited Shot Recast Down 2
    '30 Rapid Shot Rate Up 7
    '31 Third Eye Recast Down 3Sec
    '31 Warding Circle Recast Down 7Sec
    '31 Store TP Effect Up 5
    '31 Meditate Recast Down 25Sec
    '31 Zanshin Attack Rate Up 8
    '32 Subtle Blow Effect Up 10
    '32 Katon Effect Up 10
    '32 Hyoton Effect Up 10
    '32 Huton Effect Up 10
    '32 Doton Effect Up 10
    '32 Raiton Effect Up 10
    '32 Suiton Effect Up 10
    '33 Ancient Circle Recast Down 4Sec
    '33 Jump Recast Down 1
    '33 High Jump Recast Down 5
    '33 Super Jump Recast Down 5
    '33 Spirit Link Recast Down 2
    '34 Avatar Physical Accuracy Up 10
    '34 Avatar Physical Attack Up 10
    '34 Avatar Magical Accuracy Up 10
    '34 Avatar Magical Attack Up 10
    '34 Summoning Magic Cast Time Down 5%
    '35 Chain Affinity Recast Down 1
    '35 Burst Affinity Recast Down 1
    '35 Monster Correlation Down 7
    '35 Physical Potency Up 10
    '35 Magical Accruacy Up 10
    '36 Phantom Roll Recast Down 2
    '36 Quick Draw Recast Down 1
    '36 Quick Draw Accuracy Up 10
    '36 Random Deal Recast Down 5Sec
    '36 Bust Duration Up 5Sec
    '37 Automaton Melee Skill Up 10
    '37 Automaton Ranged Skill Up 10
    '37 Automaton Magic Skill Up 10
    '37 Activate Recast Down 4Sec
    '37 Repair Recast Down 4Sec
    '38 Steps Accruacy Up 30
    '38 Haste Samba Effect Up 2%
    '38 Reverse Flourish Effect Down 25%
    '38 Building Flourish Effect Down 5%
    '39 Grimoire Recast Down 1Sec
    '39 Modus Veritas Duration Up 60Sec
    '39 Helix Magic Acc./Atk. Up 4
    '39 Max Sublimation Up 1
    '40 Full Circle Effect Up 5
    '40 Ecliptic Attrition Recast Down 2
    '40 Life Cycle Recast Down 1
    '40 Blaze Of Glory Recast Down 10Sec
    '40 Dematerialize Recast Down 10Sec
    '41 Extra Duration Up 5Sec
    '41 Battuta Up 2% (i.e. 0/5/10/20/25)
    '41 Rayke Up 1
    Private Const mHPMPItemMax As Integer = 15
    ''' <summary>
    ''' Per-item cap for HPMP slot 2 (Maximum Merit Points). IncreaseMerits and ChangeMerits use it
    ''' in place of mHPMPItemMax only when meritItem is 2, and ReturnCategoryMax returns it for
    ''' mCategoryMaximumMeritPoints. It equals the last index of mMaximumMeritPointsMeritsCost, so
    ''' level 45 is the highest level the cost loop reads from that table.
    ''' </summary>
    Private Const mMaxMeritsItemMax As Integer = 45
    ''' <summary>
    ''' Category cap on the summed levels of all three HPMP slots, Maximum Merit Points included.
    ''' The item caps are 15, 15 and 45, which add up to exactly 75, so this total cannot be
    ''' exceeded while every slot stays within its own item cap.
    ''' </summary>
    Private Const mHPMPMax As Integer = 75
    'HPMP Max is established at 45 for REMA max as Max HP can go up 45 and Max MP can go up 60. Due to REMA potentially being equipped it is set at 75.

    Private Const mAttributesItemMax As Integer = 15
    ''' <summary>
    ''' Category cap on the summed attribute levels. Seven attributes times the 15-level item cap is
    ''' exactly 105, so this check cannot refuse a raise that the item check allows while every
    ''' attribute stays at or under 15.
    ''' </summary>
    Private Const mAttributesMax As Integer = 105
    ''' <summary>
    ''' Per-item level cap for combat skills. It equals the last index of mCombatSkillsMeritsCost,
    ''' which is as far as the cost loop reads for a maxed skill.
    ''' </summary>
    Private Const mCombatSkillsItemMax As Integer = 8
    ''' <summary>
    ''' 19 combat skills times 8 levels is 152, so this total is reached only when every combat
    ''' skill sits at 8.
    ''' </summary>
    Private Const mCombatSkillsMax As Integer = 152
    ''' <summary>
    ''' Per-item cap for magic skills, equal to the last index of mMagicSkillsMeritsCost.
    ''' </summary>
    Private Const mMagicSkillsItemMax As Integer = 8
    ''' <summary>
    ''' 14 magic skills times 8 levels gives 112, which is the level total only when all of them are
    ''' maxed.
    ''' </summary>
    Private Const mMagicSkillsMax As Integer = 112
    ''' <summary>
    ''' Per-item cap for the five Others merits. mOthersMeritsCost has six entries, so level 5 is
    ''' the top index the cost loop reads.
    ''' </summary>
    Private Const mOthersItemMax As Integer = 5
    ''' <summary>
    ''' Unlike the skill caps, this one binds. Five items could hold 25 levels, but the category
    ''' stops at 10, so with two items at 5 any further raise in Others is refused.
    ''' </summary>
    Private Const mOthersMax As Integer = 10
    ''' <summary>
    ''' Item cap shared by every job's first group. Each such array is checked against it regardless
    ''' of how many slots the array has.
    ''' </summary>
    Private Const mJobSpecificGroup1ItemMax As Integer = 5
    ''' <summary>
    ''' Group total shared by every job's first group. BLM's seven slots, for example, still hold at
    ''' most 10 levels together, such as two slots at 5.
    ''' </summary>
    Private Const mJobSpecificGroup1Max As Integer = 10
    ''' <summary>
    ''' Item cap for every job's second group. The five-level limit matches the six-entry
    ''' mJobSpecificGroup2MeritsCost table.
    ''' </summary>
    Private Const mJobSpecificGroup2ItemMax As Integer = 5
    ''' <summary>
    ''' Group total for every job's second group. NIN's eight slots share the same 10 as WAR's four.
    ''' </summary>
    Private Const mJobSpecificGroup2Max As Integer = 10
    ''' <summary>
    ''' Per-item cap for the 14 weapon-skill merits, equal to the last index of
    ''' mWeaponSkillsMeritsCost.
    ''' </summary>
    Private Const mWeaponSkillsItemMax As Integer = 5
    ''' <summary>
    ''' With 14 items, the category total of 15 binds early: three weapon skills at 5 fill it, and
    ''' every other weapon skill must then stay at 0.
    ''' </summary>
    Private Const mWeaponSkillsMax As Integer = 15

    Dim dictMerits As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Holds one string per merit, in the same order as the level arrays. The order is: three HPMP
    ''' slots, seven attributes, 19 combat skills, 14 magic skills, five Others and 14 weapon
    ''' skills, then for each job its first-group keys followed by its second-group keys. Each job's
    ''' key counts equal the slot counts of its two arrays. For example, there are seven BLM
    ''' first-group keys for the seven slots of mBLMGroup1 and eight NIN second-group keys for
    ''' mNINGroup2.
    ''' </summary>
    Dim meritsKeys() As String = {"MeritsHP", "MeritsMP", "MeritsMaximumMeritPoints", "MeritsSTR", "MeritsDEX", "MeritsVIT", _
                                  "MeritsAGI", "MeritsINT", "MeritsMND", "MeritsCHR", "MeritsH2H", "MeritsDagger", _
                                  "MeritsSword", "MeritsGreatSword", "MeritsAxe", "MeritsGreatAxe", "MeritsScythe", _
                                  "MeritsPolearm", "MeritsKatana", "MeritsGreatKatana", "MeritsClub", "MeritsStaff", _
                                  "MeritsArchery", "MeritsMarksmanship", "MeritsThrowing", "MeritsGuard", "MeritsEvasion", _
                                  "MeritsShield", "MeritsParrying", "MeritsDivine", "MeritsHealing", "MeritsEnhancing", _
                                  "MeritsEnfeebling", "MeritsElemental", "MeritsDark", "MeritsSummoning", "MeritsNinjutsu", _
                                  "MeritsSinging", "MeritsString", "MeritsWind", "MeritsBlue", "MeritsGeomancy", _
                                  "MeritsHandbell", "MeritsEnmityUp", "MeritsEnmityDown", "MeritsCritical", _
                                  "MeritsEnemyCritical", "MeritsSpellIntDown", "MeritsWSH2H", "MeritsWSDagger", _
                                  "MeritsWSSword", "MeritsWSGreatSword", "MeritsWSAxe", "MeritsWSGreatAxe", _
                                  "MeritsWSScythe", "MeritsWSPolearm", "MeritsWSKatana", "MeritsWSGreatKatana", _
                                  "MeritsWSClub", "MeritsWSStaff", "MeritsWSArchery", "MeritsWSMarksmanship", _
                                  "MeritsWARG11", "MeritsWARG12", "MeritsWARG13", "MeritsWARG14", "MeritsWARG15", _
                                  "MeritsWARG21", "MeritsWARG22", "MeritsWARG23", "MeritsWARG24", "MeritsMNKG11", _
                                  "MeritsMNKG12", "MeritsMNKG13", "MeritsMNKG14", "MeritsMNKG15", "MeritsMNKG21", _
                                  "MeritsMNKG22", "MeritsMNKG23", "MeritsMNKG24", "MeritsWHMG11", "MeritsWHMG12", _
                                  "MeritsWHMG13", "MeritsWHMG14", "MeritsWHMG15", "MeritsWHMG21", "MeritsWHMG22", _
                                  "MeritsWHMG23", "MeritsWHMG24", "MeritsBLMG11", "MeritsBLMG12", "MeritsBLMG13", _
                                  "MeritsBLMG14", "MeritsBLMG15", "MeritsBLMG16", "MeritsBLMG17", "MeritsBLMG21", _
                                  "MeritsBLMG22", "MeritsBLMG23", "MeritsBLMG24", "MeritsBLMG25", "MeritsBLMG26", _
                                  "MeritsRDMG11", "MeritsRDMG12", "MeritsRDMG13", "MeritsRDMG14", "MeritsRDMG15", _
                                  "MeritsRDMG16", "MeritsRDMG17", "MeritsRDMG21", "MeritsRDMG22", "MeritsRDMG23", _
                                  "MeritsRDMG24", "MeritsRDMG25", "MeritsRDMG26", "MeritsTHFG11", "MeritsTHFG12", _
                                  "MeritsTHFG13", "MeritsTHFG14", "MeritsTHFG15", "MeritsTHFG21", "MeritsTHFG22", _
                                  "MeritsTHFG23", "MeritsTHFG24", "MeritsPLDG11", "MeritsPLDG12", "MeritsPLDG13", _
                                  "MeritsPLDG14", "MeritsPLDG15", "MeritsPLDG21", "MeritsPLDG22", "MeritsPLDG23", _
                                  "MeritsPLDG24", "MeritsDRKG11", "MeritsDRKG12", "MeritsDRKG13", "MeritsDRKG14", _
                                  "MeritsDRKG15", "MeritsDRKG21", "MeritsDRKG22", "MeritsDRKG23", "MeritsDRKG24", _
                                  "MeritsBSTG11", "MeritsBSTG12", "MeritsBSTG13", "MeritsBSTG14", "MeritsBSTG15", _
                                  "MeritsBSTG21", "MeritsBSTG22", "MeritsBSTG23", "MeritsBSTG24", "MeritsBRDG11", _
                                  "MeritsBRDG12", "MeritsBRDG13", "MeritsBRDG14", "MeritsBRDG15", "MeritsBRDG21", _
                                  "MeritsBRDG22", "MeritsBRDG23", "MeritsBRDG24", "MeritsRNGG11", "MeritsRNGG12", _
                                  "MeritsRNGG13", "MeritsRNGG14", "MeritsRNGG15", "MeritsRNGG21", "MeritsRNGG22", _
                                  "MeritsRNGG23", "MeritsRNGG24", "MeritsSAMG11", "MeritsSAMG12", "MeritsSAMG13", _
                                  "MeritsSAMG14", "MeritsSAMG15", "MeritsSAMG21", "MeritsSAMG22", "MeritsSAMG23", _
                                  "MeritsSAMG24", "MeritsNING11", "MeritsNING12", "MeritsNING13", "MeritsNING14", _
                                  "MeritsNING15", "MeritsNING16", "MeritsNING17", "MeritsNING21", "MeritsNING22", _
                                  "MeritsNING23", "MeritsNING24", "MeritsNING25", "MeritsNING26", "MeritsNING27", _
                                  "MeritsNING28", "MeritsDRGG11", "MeritsDRGG12", "MeritsDRGG13", "MeritsDRGG14", _
                                  "MeritsDRGG15", "MeritsDRGG21", "MeritsDRGG22", "MeritsDRGG23", "MeritsDRGG24", _
                                  "MeritsSMNG11", "MeritsSMNG12", "MeritsSMNG13", "MeritsSMNG14", "MeritsSMNG15", _
                                  "MeritsSMNG21", "MeritsSMNG22", "MeritsSMNG23", "MeritsSMNG24", "MeritsSMNG25", _
                                  "MeritsSMNG26", "MeritsBLUG11", "MeritsBLUG12", "MeritsBLUG13", "MeritsBLUG14", _
                                  "MeritsBLUG15", "MeritsBLUG21", "MeritsBLUG22", "MeritsBLUG23", "MeritsBLUG24", _
                                  "MeritsCORG11", "MeritsCORG12", "MeritsCORG13", "MeritsCORG14", "MeritsCORG15", _
                                  "MeritsCORG21", "MeritsCORG22", "MeritsCORG23", "MeritsCORG24", "MeritsPUPG11", _
                                  "MeritsPUPG12", "MeritsPUPG13", "MeritsPUPG14", "MeritsPUPG15", "MeritsPUPG21", _
                                  "MeritsPUPG22", "MeritsPUPG23", "MeritsPUPG24", "MeritsDNCG11", "MeritsDNCG12", _
                                  "MeritsDNCG13", "MeritsDNCG14", "MeritsDNCG21", "MeritsDNCG22", "MeritsDNCG23", _
                                  "MeritsDNCG24", "MeritsSCHG11", "MeritsSCHG12", "MeritsSCHG13", "MeritsSCHG14", _
                                  "MeritsSCHG21", "MeritsSCHG22", "MeritsSCHG23", "MeritsSCHG24", "MeritsSCHG25", _
                                  "MeritsSCHG26", "MeritsGEOG11", "MeritsGEOG12", "MeritsGEOG13", "MeritsGEOG14", _
                                  "MeritsGEOG15", "MeritsGEOG21", "MeritsGEOG22", "MeritsGEOG23", "MeritsGEOG24", _
                                  "MeritsRUNG11", "MeritsRUNG12", "MeritsRUNG13", "MeritsRUNG14", "MeritsRUNG15", _
                                  "MeritsRUNG21", "MeritsRUNG22", "MeritsRUNG23", "MeritsRUNG24"}

    'These are the current values of each merit.
    Dim mHPMP(2) As Integer             'WAR to BLU, BST to GEO
    ''' <summary>
    ''' Upper bound 6 gives seven slots, one per entry of mAttributesName. Every level array is
    ''' indexed by the same meritItem that ReturnMeritsName uses, while the value held in each slot
    ''' is a level, which is what the cost tables index.
    ''' </summary>
    Dim mAttributes(6) As Integer       'WAR to BRD, BLU to GEO
    ''' <summary>
    ''' Upper bound 18 gives the 19 combat-skill slots named in mCombatSkillsName.
    ''' </summary>
    Dim mCombatSkills(18) As Integer    'WAR to BST, BLU to GEO
    ''' <summary>
    ''' Upper bound 13 gives 14 slots, matching mMagicSkillsName.
    ''' </summary>
    Dim mMagicSkills(13) As Integer     'WAR to BST, BLU
    ''' <summary>
    ''' Five slots, matching mOthersName. The category total of 10 means these slots are never all
    ''' at their item cap at once.
    ''' </summary>
    Dim mOthers(4) As Integer           'WAR to BLM, DRK to PUP, SCH
    ''' <summary>
    ''' 14 slots, matching mWeaponSkillsName. With a category total of 15, at most three can sit at
    ''' the item cap of 5.
    ''' </summary>
    Dim mWeaponSkills(13) As Integer    'WAR to BST, BLU to PUP
    ''' <summary>
    ''' VB upper bounds give five slots here and four in the second group, matching mWARGroup1Name
    ''' and mWARGroup2Name. The other jobs follow the same pairing with their own sizes.
    ''' </summary>
    Dim mWARGroup1(4) As Integer        'WAR
    Dim mWARGroup2(3) As Integer        'WAR
    Dim mMNKGroup1(4) As Integer        'MNK
    Dim mMNKGroup2(3) As Integer        'MNK
    Dim mWHMGroup1(4) As Integer        'WHM
    Dim mWHMGroup2(3) As Integer        'WHM
    ''' <summary>
    ''' Seven slots, two more than most first groups, sized to the seven names in mBLMGroup1Name.
    ''' </summary>
    Dim mBLMGroup1(6) As Integer        'BLM, DRK
    ''' <summary>
    ''' Six slots for the six names in mBLMGroup2Name.
    ''' </summary>
    Dim mBLMGroup2(5) As Integer        'BLM, DRK
    ''' <summary>
    ''' Seven slots, matching mRDMGroup1Name, with the same 10-level group total as the five-slot
    ''' groups.
    ''' </summary>
    Dim mRDMGroup1(6) As Integer        'RDM, SAM
    Dim mRDMGroup2(5) As Integer        'RDM, SAM
    Dim mTHFGroup1(4) As Integer        'THF
    Dim mTHFGroup2(3) As Integer        'THF
    Dim mPLDGroup1(4) As Integer        'PLD
    Dim mPLDGroup2(3) As Integer        'PLD
    Dim mDRKGroup1(4) As Integer        'DRK
    Dim mDRKGroup2(3) As Integer        'DRK
    Dim mBSTGroup1(4) As Integer        'BST, DRG
    Dim mBSTGroup2(3) As Integer        'BST, DRG
    Dim mBRDGroup1(4) As Integer        'BRD, PUP
    Dim mBRDGroup2(3) As Integer        'BRD, PUP
    Dim mRNGGroup1(4) As Integer        'RNG
    Dim mRNGGroup2(3) As Integer        'RNG
    Dim mSAMGroup1(4) As Integer        'SAM, RUN
    Dim mSAMGroup2(3) As Integer        'SAM, RUN
    ''' <summary>
    ''' Seven slots for NIN's first group, matching mNINGroup1Name.
    ''' </summary>
    Dim mNINGroup1(6) As Integer        'NIN, COR
    ''' <summary>
    ''' Eight slots, the largest group array. The shared group-two total of 10 still applies across
    ''' all eight.
    ''' </summary>
    Dim mNINGroup2(7) As Integer        'NIN, COR
    Dim mDRGGroup1(4) As Integer        'DRG, SMN
    Dim mDRGGroup2(3) As Integer        'DRG, SMN
    Dim mSMNGroup1(4) As Integer        'SMN
    ''' <summary>
    ''' Six slots for SMN's second group, matching the six names in mSMNGroup2Name.
    ''' </summary>
    Dim mSMNGroup2(5) As Integer        'SMN
    Dim mBLUGroup1(4) As Integer        'BLU
    Dim mBLUGroup2(3) As Integer        'BLU
    Dim mCORGroup1(4) As Integer        'COR
    Dim mCORGroup2(3) As Integer        'COR
    Dim mPUPGroup1(4) As Integer        'PUP
    Dim mPUPGroup2(3) As Integer        'PUP
    ''' <summary>
    ''' Four slots in each DNC group, matching the four names per group.
    ''' </summary>
    Dim mDNCGroup1(3) As Integer        'DNC
    Dim mDNCGroup2(3) As Integer        'DNC
    ''' <summary>
    ''' Four slots in SCH's first group, against six in its second.
    ''' </summary>
    Dim mSCHGroup1(3) As Integer        'SCH
    Dim mSCHGroup2(5) As Integer        'SCH
    Dim mGEOGroup1(4) As Integer        'GEO
    Dim mGEOGroup2(3) As Integer        'GEO
    Dim mRUNGroup1(4) As Integer        'RUN
    Dim mRUNGroup2(3) As Integer        'RUN


    'These are the names of the merits. They are not required, useful though.
    Dim mHPMPName() As String = {"Max HP", "Max MP", "Maximum Merit Points"}
    ''' <summary>
    ''' ReturnMeritsName reads these by meritItem, so each name array must keep the same order and
    ''' length as its level array. A shorter name array would throw IndexOutOfRangeException on the
    ''' missing index.
    ''' </summary>
    Dim mAttributesName() As String = {"STR", "DEX", "VIT", "AGI", "INT", "MND", "CHR"}
    ''' <summary>
    ''' 19 names, in the same order as mCombatSkills slots 0 through 18.
    ''' </summary>
    Dim mCombatSkillsName() As String = {"Hand-to-Hand Skill", "Dagger Skill", "Sword Skill", "Great Sword Skill", _
                                         "Axe Skill", "Great Axe Skill", "Scythe Skill", "Polearm Skill", "Katana Skill", _
                                         "Great Katana Skill", "Club Skill", "Staff Skill", "Archery Skill", _
                                         "Marksmanship Skill", "Throwing Skill", "Guarding Skill", "Evasion Skill", _
                                         "Shield Skill", "Parrying Skill"}
    Dim mMagicSkillsName() As String = {"Divine Magic Skill", "Healing Magic Skill", "Enhancing Magic Skill", _
                                        "Enfeebling Magic Skill", "Elemental Magic Skill", "Dark Magic Skill", _
                                        "Summoning Magic Skill", "Ninjutsu Skill", "Singing Skill", "String Instrument Skill", _
                                        "Wind Instrument Skill", "Blue Magic Skill", "Geomancy Skill", "Handbell Skill"}
    ''' <summary>
    ''' Five names for the five Others slots. Index 4 is capped at 5 levels like the other four,
    ''' since the code applies one item cap to the whole category.
    ''' </summary>
    Dim mOthersName() As String = {"Enmity Increase", "Emnity Decrease", "Critical Hit Rate", "Enemy Critical Hit Rate", _
                                   "Spell Interruption Rate"}
    ''' <summary>
    ''' 14 names for the 14 weapon-skill slots. Index 0 pairs with mWeaponSkills(0).
    ''' </summary>
    Dim mWeaponSkillsName() As String = {"Shijin Spiral (Hand-to-Hand)", "Exenterator (Dagger)", "Requiescat (Sword)", _
                                         "Resolution (Great Sword)", "Ruinator (Axe)", "Upheaval (Great Axe)", _
                                         "Entropy (Scythe)", "Stardiver (Polearm)", "Blade: Shun (Katana)", _
                                         "Tachi: Shoha (Great Katana)", "Realmrazer (Club)", "Shattersoul (Staff)", _
                                         "Apex Arrow (Archery)", "Last Stand (Marksmanship)"}
    ''' <summary>
    ''' Job name arrays come in first-group and second-group pairs per job, usually five and four
    ''' entries long.
    ''' </summary>
    Dim mWARGroup1Name() As String = {"Berserk Recast", "Defender Recast", "Warcry Recast", "Aggressor Recast", _
                                      "Double Attack Rate"}
    Dim mWARGroup2Name() As String = {"Warrior's Charge", "Tomahawk", "Savagery", "Aggressive Aim"}
    Dim mMNKGroup1Name() As String = {"Focus Recast", "Dodge Recast", "Chakra Recast", "Counter Rate", _
                                      "Kick Attack Rate"}
    Dim mMNKGroup2Name() As String = {"Mantra", "Formless Strikes", "Invigorate", "Penance"}
    Dim mWHMGroup1Name() As String = {"Divine Seal Recast", "Cure Cast Time", "Bar Spell Effect", "Banish Effect", _
                                      "Regen Spell Effect"}
    Dim mWHMGroup2Name() As String = {"Martyr", "Devotion", "Protectra V", "Shellra V"}
    Dim mBLMGroup1Name() As String = {"Elemental Seal Recast", "Fire Magic Potency", "Ice Magic Potency", _
                                      "Wind Magic Potency", "Earth Magic Potency", "Lightning Magic Potency", _
                                      "Water Magic Potency"}
    ''' <summary>
    ''' Six entries for BLM's second group, pairing with the six slots of mBLMGroup2.
    ''' </summary>
    Dim mBLMGroup2Name() As String = {"Flare II", "Freeze II", "Tornado II", "Quake II", "Burst II", _
                                      "Flood II"}
    Dim mRDMGroup1Name() As String = {"Convert Recast", "Fire Magic Accuracy", "Ice Magic Accuracy", _
                                      "Wind Magic Accuracy", "Earth Magic Accuracy", "Lightning Magic Accuracy", _
                                      "Water Magic Accuracy"}
    Dim mRDMGroup2Name() As String = {"Dia III", "Slow II", "Paralyze II", "Phalanx II", "Bio III", "Blind II"}
    Dim mTHFGroup1Name() As String = {"Flee Recast", "Hide Recast", "Sneak Attack Recast", "Trick Attack Recast", _
                                      "Triple Attack Rate"}
    Dim mTHFGroup2Name() As String = {"Assassin's Charge", "Feint", "Aura Steal", "Ambush"}
    Dim mPLDGroup1Name() As String = {"Shield Bash Recast", "Holy Circle Recast", "Sentinel Recast", _
                                      "Cover Effect Length", "Rampart Recast"}
    Dim mPLDGroup2Name() As String = {"Fealty", "Chivalry", "Iron Will", "Guardian"}
    Dim mDRKGroup1Name() As String = {"Souleater Recast", "Arcane Circle Recast", "Last Resort Recast", _
                                      "Last Resort Effect", "Weapon Bash Recast"}
    Dim mDRKGroup2Name() As String = {"Dark Seal", "Diabolic Eye", "Muted Soul", "Desperate Blows"}
    Dim mBSTGroup1Name() As String = {"Killer Effects", "Reward Recast", "Call Beast Recast", "Sic/Ready Recast", _
                                      "Tame Recast"}
    Dim mBSTGroup2Name() As String = {"Feral Howl", "Killer Instinct", "Beast Affinity", "Beast Healer"}
    Dim mBRDGroup1Name() As String = {"Lullaby Recast", "Finale Recast", "Minne Effect", "Minuet Effect", _
                                      "Madrigal Effect"}
    Dim mBRDGroup2Name() As String = {"Nightingale", "Troubadour", "Foe Sirvente", "Adventurer's Dirge"}
    Dim mRNGGroup1Name() As String = {"Scavenge Recast", "Camouflage Recast", "Sharpshot Recast", _
                                      "Unlimited Shot Recast", "Rapid Shot Rate"}
    Dim mRNGGroup2Name() As String = {"Stealth Shot", "Flashy Shot", "Snapshot", "Recycle"}
    Dim mSAMGroup1Name() As String = {"Third Eye Recast", "Warding Circle Recast", "Store TP Effect", _
                                      "Meditate Recast", "Zanshin Attack Rate"}
    Dim mSAMGroup2Name() As String = {"Shikikoyo", "Blade Bash", "Ikishoten", "Overwhelm"}
    Dim mNINGroup1Name() As String = {"Subtle Blow Effect", "Katon Effect", "Hyoton Effect", "Huton Effect", _
                                      "Doton Effect", "Raiton Effect", "Suiton Effect"}
    ''' <summary>
    ''' Eight entries, the longest second-group name list, pairing with mNINGroup2.
    ''' </summary>
    Dim mNINGroup2Name() As String = {"Sange", "Ninja Tool Expertise", "Katon: San", "Hyoton: San", _
                                      "Huton: San", "Doton: San", "Raiton: San", "Suiton: San"}
    Dim mDRGGroup1Name() As String = {"Ancient Circle Recast", "Jump Recast", "High Jump Recast", _
                                      "Super Jump Recast", "Spirit Link Recast"}
    Dim mDRGGroup2Name() As String = {"Deep Breathing", "Angon", "Empathy", "Strafe"}
    Dim mSMNGroup1Name() As String = {"Avatar Physical Accuracy", "Avatar Physical Attack", _
                                      "Avatar Magical Accuracy", "Avatar Magical Attack", "Summoning Magic Cast Time"}
    Dim mSMNGroup2Name() As String = {"Meteor Strike", "Heavenly Strike", "Wind Blade", "Geocrush", _
                                      "Thunderstorm", "Grand Fall"}
    Dim mBLUGroup1Name() As String = {"Chain Affinity Recast", "Burst Affinity Recast", "Monster Correlation", _
                                      "Physical Potency", "Magical Accuracy"}
    Dim mBLUGroup2Name() As String = {"Convergence", "Diffusion", "Enchainment", "Assimilation"}
    Dim mCORGroup1Name() As String = {"Phantom Roll Recast", "Quick Draw Recast", "Quick Draw Accuracy", _
                                      "Random Deal Recast", "Bust Duration"}
    Dim mCORGroup2Name() As String = {"Snake Eye", "Fold", "Winning Streak", "Loaded Deck"}
    Dim mPUPGroup1Name() As String = {"Automaton Melee Skill", "Automaton Ranged Skill", "Automaton Magic Skill", _
                                      "Activate Recast", "Repair Recast"}
    Dim mPUPGroup2Name() As String = {"Role Reversal", "Ventriloquy", "Fine-Tuning", "Optimization"}
    Dim mDNCGroup1Name() As String = {"Steps Accuracy", "Haste Samba Effect", "Reverse Flourish Effect", _
                                      "Building Flourish Effect"}
    Dim mDNCGroup2Name() As String = {"Saber Dance", "Fan Dance", "No Foot Rise", "Closed Position"}
    Dim mSCHGroup1Name() As String = {"Grimoire Recast", "Modus Veritas Duration", "Helix Magic Acc./Atk.", _
                                      "Max Sublimation"}
    ''' <summary>
    ''' Six SCH second-group names for the six-slot mSCHGroup2.
    ''' </summary>
    Dim mSCHGroup2Name() As String = {"Altruism", "Focalization", "Tranquility", "Equanimity", "Enlightenment", _
                                      "Stormsurge"}
    Dim mGEOGroup1Name() As String = {"Full Circle Effect", "Ecliptic Attrition Recast", "Life Cycle Recast", _
                                      "Blaze of Glory Recast", "Dematerialize Recast"}
    Dim mGEOGroup2Name() As String = {"Mending Halation", "Radial Arcana", "Curative Recantation", "Primordial Zeal"}
    Dim mRUNGroup1Name() As String = {"Rune Enhancement Effect", "Vallation Effect", "Lunge Effect", _
                                      "Pflug Effect", "Gambit Effect"}
    ''' <summary>
    ''' Four RUN second-group names, matching mRUNGroup2's four slots.
    ''' </summary>
    Dim mRUNGroup2Name() As String = {"Battuta", "Rayke", "Inspiration", "Sleight of Sword"}

    'These are the number of merit points required to unlock each level
    Dim mHPMPMeritsCost() As Integer = {0, 1, 2, 3, 4, 5, 5, 5, 5, 5, 7, 7, 7, 9, 9, 9}
    ''' <summary>
    ''' Attribute cost per level. An attribute at 3 costs 3+6+9 = 18, and one at the 15 cap costs
    ''' 174.
    ''' </summary>
    Dim mAttributesMeritsCost() As Integer = {0, 3, 6, 9, 9, 9, 12, 12, 12, 12, 15, 15, 15, 15, 15, 15}
    ''' <summary>
    ''' Combat-skill cost per level for levels 0 to 8. A skill at 4 costs 1+2+3+3 = 9, and at 8 it
    ''' costs 21.
    ''' </summary>
    Dim mCombatSkillsMeritsCost() As Integer = {0, 1, 2, 3, 3, 3, 3, 3, 3}
    ''' <summary>
    ''' Same values as the combat table; its nine entries cover the 8-level magic cap.
    ''' </summary>
    Dim mMagicSkillsMeritsCost() As Integer = {0, 1, 2, 3, 3, 3, 3, 3, 3}
    ''' <summary>
    ''' Others cost per level. An item at 3 costs 1+2+3 = 6.
    ''' </summary>
    Dim mOthersMeritsCost() As Integer = {0, 1, 2, 3, 4, 5}
    ''' <summary>
    ''' Cost for every job's first group, with the same values as the Others table, so a first-group
    ''' item at 2 costs 1+2 = 3.
    ''' </summary>
    Dim mJobSpecificGroup1MeritsCost() As Integer = {0, 1, 2, 3, 4, 5}
    ''' <summary>
    ''' Cost for every job's second group, dearer at the start. An item at 1 already costs 3, and
    ''' one at 5 costs 3+4+5+5+5 = 22.
    ''' </summary>
    Dim mJobSpecificGroup2MeritsCost() As Integer = {0, 3, 4, 5, 5, 5}
    ''' <summary>
    ''' Weapon-skill cost per level. Even level 1 costs 20, and an item at 5 costs 20+22+24+27+30 =
    ''' 123.
    ''' </summary>
    Dim mWeaponSkillsMeritsCost() As Integer = {0, 20, 22, 24, 27, 30}
    ''' <summary>
    ''' Cost table used only for HPMP slot 2. Its 46 entries cover levels 0 to 45, matching
    ''' mMaxMeritsItemMax. Level 5 costs 1+3+5+7+9 = 25, and every step past level 16 costs 45, 48
    ''' or 51.
    ''' </summary>
    Dim mMaximumMeritPointsMeritsCost() As Integer = {0, 1, 3, 5, 7, 9, 12, 15, 18, 21, 24, 27, 30, 33, 36, 39, 42, _
                                                      45, 45, 45, 45, 45, 45, 45, 45, 45, 45, _
                                                      48, 48, 48, 48, 48, 48, 48, 48, 48, 48, _
                                                      51, 51, 51, 51, 51, 51, 51, 51, 51} '51 to 105

    ''' <summary>
    ''' Raises one merit by a single level when VerifyIncrement allows it under both the item cap
    ''' and the category total. Otherwise it changes nothing and reports nothing, so a caller that
    ''' needs to know reads the level back with ReturnMerits. An unmatched categoryType falls
    ''' through the Select Case with no effect. A meritItem outside the chosen array throws
    ''' IndexOutOfRangeException inside VerifyIncrement. Each case must pass the same category
    ''' constant and array, because VerifyIncrement checks the item in the array it receives but
    ''' totals the category by constant.
    ''' </summary>
    Public Sub IncreaseMerits(ByVal categoryType As Integer, ByVal meritItem As Integer)
        Select Case categoryType
            Case mCategoryHPMP
                ' HPMP slot 2 is Maximum Merit Points, whose item cap is 45 rather than the 15
                ' used by Max HP and Max MP. Both branches still share the 75 category total.
                ' Example: with HP and MP at 15 each, slot 2 can climb to 45 before either cap
                ' stops it.
                If meritItem = 2 Then
                    If VerifyIncrement(mCategoryHPMP, meritItem, mMaxMeritsItemMax, mHPMPMax, mHPMP) = True Then
                        ' The level is written only after the check passes, so a refused raise
                        ' leaves the array untouched.
                        mHPMP(meritItem) += 1
                    End If
                Else
                    If VerifyIncrement(mCategoryHPMP, meritItem, mHPMPItemMax, mHPMPMax, mHPMP) = True Then
                        mHPMP(meritItem) += 1
                    End If
                End If
            ' Attributes stop at 15 each. Because 7 × 15 equals the 105 total, the item cap is the
            ' one that refuses here.
            Case mCategoryAttributes
                If VerifyIncrement(mCategoryAttributes, meritItem, mAttributesItemMax, mAttributesMax, mAttributes) = True Then
                    mAttributes(meritItem) += 1
                End If
            ' Combat skills stop at 8 each. The 152 total is reached only when all 19 skills are
            ' at 8.
            Case mCategoryCombatSkills
                If VerifyIncrement(mCategoryCombatSkills, meritItem, mCombatSkillsItemMax, mCombatSkillsMax, mCombatSkills) = True Then
                    mCombatSkills(meritItem) += 1
                End If
            ' Magic skills follow the same pattern as combat skills: 8 per item and 112 in total
            ' for 14 items.
            Case mCategoryMagicSkills
                If VerifyIncrement(mCategoryMagicSkills, meritItem, mMagicSkillsItemMax, mMagicSkillsMax, mMagicSkills) = True Then
                    mMagicSkills(meritItem) += 1
                End If
            ' Others is where the category total usually refuses first. With items at {5,5,0,0,0}
            ' the total is 10, so raising item 2 from 0 fails even though 1 is within its item
            ' cap.
            Case mCategoryOthers
                If VerifyIncrement(mCategoryOthers, meritItem, mOthersItemMax, mOthersMax, mOthers) = True Then
                    mOthers(meritItem) += 1
                End If
            ' Weapon skills: three items at 5 make a total of 15, so a raise of any fourth item is
            ' refused.
            Case mCategoryWeaponSkills
                If VerifyIncrement(mCategoryWeaponSkills, meritItem, mWeaponSkillsItemMax, mWeaponSkillsMax, mWeaponSkills) = True Then
                    mWeaponSkills(meritItem) += 1
                End If
            ' Every job's first-group case uses the same group caps (5 per item, 10 in total) but
            ' its own array, so each job's group is totalled separately from the others.
            Case mCategoryWARGroup1
                If VerifyIncrement(mCategoryWARGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mWARGroup1) = True Then
                    mWARGroup1(meritItem) += 1
                End If
            ' Second-group cases switch to the group-two caps. Their values equal the group-one
            ' caps; only the cost table used later differs.
            Case mCategoryWARGroup2
                If VerifyIncrement(mCategoryWARGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mWARGroup2) = True Then
                    mWARGroup2(meritItem) += 1
                End If
            Case mCategoryMNKGroup1
                If VerifyIncrement(mCategoryMNKGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mMNKGroup1) = True Then
                    mMNKGroup1(meritItem) += 1
                End If
            Case mCategoryMNKGroup2
                If VerifyIncrement(mCategoryMNKGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mMNKGroup2) = True Then
                    mMNKGroup2(meritItem) += 1
                End If
            Case mCategoryWHMGroup1
                If VerifyIncrement(mCategoryWHMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mWHMGroup1) = True Then
                    mWHMGroup1(meritItem) += 1
                End If
            Case mCategoryWHMGroup2
                If VerifyIncrement(mCategoryWHMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mWHMGroup2) = True Then
                    mWHMGroup2(meritItem) += 1
                End If
            ' BLM's first group has seven slots, yet the 10-level total means at most two of them
            ' can reach 5.
            Case mCategoryBLMGroup1
                If VerifyIncrement(mCategoryBLMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBLMGroup1) = True Then
                    mBLMGroup1(meritItem) += 1
                End If
            Case mCategoryBLMGroup2
                If VerifyIncrement(mCategoryBLMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBLMGroup2) = True Then
                    mBLMGroup2(meritItem) += 1
                End If
            Case mCategoryRDMGroup1
                If VerifyIncrement(mCategoryRDMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRDMGroup1) = True Then
                    mRDMGroup1(meritItem) += 1
                End If
            Case mCategoryRDMGroup2
                If VerifyIncrement(mCategoryRDMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRDMGroup2) = True Then
                    mRDMGroup2(meritItem) += 1
                End If
            Case mCategoryTHFGroup1
                If VerifyIncrement(mCategoryTHFGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mTHFGroup1) = True Then
                    mTHFGroup1(meritItem) += 1
                End If
            Case mCategoryTHFGroup2
                If VerifyIncrement(mCategoryTHFGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mTHFGroup2) = True Then
                    mTHFGroup2(meritItem) += 1
                End If
            Case mCategoryPLDGroup1
                If VerifyIncrement(mCategoryPLDGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mPLDGroup1) = True Then
                    mPLDGroup1(meritItem) += 1
                End If
            Case mCategoryPLDGroup2
                If VerifyIncrement(mCategoryPLDGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mPLDGroup2) = True Then
                    mPLDGroup2(meritItem) += 1
                End If
            Case mCategoryDRKGroup1
                If VerifyIncrement(mCategoryDRKGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDRKGroup1) = True Then
                    mDRKGroup1(meritItem) += 1
                End If
            Case mCategoryDRKGroup2
                If VerifyIncrement(mCategoryDRKGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDRKGroup2) = True Then
                    mDRKGroup2(meritItem) += 1
                End If
            Case mCategoryBSTGroup1
                If VerifyIncrement(mCategoryBSTGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBSTGroup1) = True Then
                    mBSTGroup1(meritItem) += 1
                End If
            Case mCategoryBSTGroup2
                If VerifyIncrement(mCategoryBSTGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBSTGroup2) = True Then
                    mBSTGroup2(meritItem) += 1
                End If
            Case mCategoryBRDGroup1
                If VerifyIncrement(mCategoryBRDGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBRDGroup1) = True Then
                    mBRDGroup1(meritItem) += 1
                End If
            Case mCategoryBRDGroup2
                If VerifyIncrement(mCategoryBRDGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBRDGroup2) = True Then
                    mBRDGroup2(meritItem) += 1
                End If
            Case mCategoryRNGGroup1
                If VerifyIncrement(mCategoryRNGGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRNGGroup1) = True Then
                    mRNGGroup1(meritItem) += 1
                End If
            Case mCategoryRNGGroup2
                If VerifyIncrement(mCategoryRNGGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRNGGroup2) = True Then
                    mRNGGroup2(meritItem) += 1
                End If
            Case mCategorySAMGroup1
                If VerifyIncrement(mCategorySAMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSAMGroup1) = True Then
                    mSAMGroup1(meritItem) += 1
                End If
            Case mCategorySAMGroup2
                If VerifyIncrement(mCategorySAMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSAMGroup2) = True Then
                    mSAMGroup2(meritItem) += 1
                End If
            Case mCategoryNINGroup1
                If VerifyIncrement(mCategoryNINGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mNINGroup1) = True Then
                    mNINGroup1(meritItem) += 1
                End If
            ' NIN's second group has eight slots under the same 10-level total as the four-slot
            ' groups.
            Case mCategoryNINGroup2
                If VerifyIncrement(mCategoryNINGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mNINGroup2) = True Then
                    mNINGroup2(meritItem) += 1
                End If
            Case mCategoryDRGGroup1
                If VerifyIncrement(mCategoryDRGGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDRGGroup1) = True Then
                    mDRGGroup1(meritItem) += 1
                End If
            Case mCategoryDRGGroup2
                If VerifyIncrement(mCategoryDRGGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDRGGroup2) = True Then
                    mDRGGroup2(meritItem) += 1
                End If
            Case mCategorySMNGroup1
                If VerifyIncrement(mCategorySMNGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSMNGroup1) = True Then
                    mSMNGroup1(meritItem) += 1
                End If
            ' SMN's second group has six slots; the shared group total still limits them to 10
            ' levels together.
            Case mCategorySMNGroup2
                If VerifyIncrement(mCategorySMNGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSMNGroup2) = True Then
                    mSMNGroup2(meritItem) += 1
                End If
            Case mCategoryBLUGroup1
                If VerifyIncrement(mCategoryBLUGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBLUGroup1) = True Then
                    mBLUGroup1(meritItem) += 1
                End If
            Case mCategoryBLUGroup2
                If VerifyIncrement(mCategoryBLUGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBLUGroup2) = True Then
                    mBLUGroup2(meritItem) += 1
                End If
            Case mCategoryCORGroup1
                If VerifyIncrement(mCategoryCORGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mCORGroup1) = True Then
                    mCORGroup1(meritItem) += 1
                End If
            Case mCategoryCORGroup2
                If VerifyIncrement(mCategoryCORGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mCORGroup2) = True Then
                    mCORGroup2(meritItem) += 1
                End If
            Case mCategoryPUPGroup1
                If VerifyIncrement(mCategoryPUPGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mPUPGroup1) = True Then
                    mPUPGroup1(meritItem) += 1
                End If
            Case mCategoryPUPGroup2
                If VerifyIncrement(mCategoryPUPGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mPUPGroup2) = True Then
                    mPUPGroup2(meritItem) += 1
                End If
            ' DNC's first group has four slots. Four items at up to 5 could reach 20, so the group
            ' total of 10 still binds here.
            Case mCategoryDNCGroup1
                If VerifyIncrement(mCategoryDNCGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDNCGroup1) = True Then
                    mDNCGroup1(meritItem) += 1
                End If
            Case mCategoryDNCGroup2
                If VerifyIncrement(mCategoryDNCGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDNCGroup2) = True Then
                    mDNCGroup2(meritItem) += 1
                End If
            Case mCategorySCHGroup1
                If VerifyIncrement(mCategorySCHGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSCHGroup1) = True Then
                    mSCHGroup1(meritItem) += 1
                End If
            ' SCH's second group has six slots, checked against the same group-two caps as every
            ' other job.
            Case mCategorySCHGroup2
                If VerifyIncrement(mCategorySCHGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSCHGroup2) = True Then
                    mSCHGroup2(meritItem) += 1
                End If
            Case mCategoryGEOGroup1
                If VerifyIncrement(mCategoryGEOGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mGEOGroup1) = True Then
                    mGEOGroup1(meritItem) += 1
                End If
            Case mCategoryGEOGroup2
                If VerifyIncrement(mCategoryGEOGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mGEOGroup2) = True Then
                    mGEOGroup2(meritItem) += 1
                End If
            Case mCategoryRUNGroup1
                If VerifyIncrement(mCategoryRUNGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRUNGroup1) = True Then
                    mRUNGroup1(meritItem) += 1
                End If
            ' This is the last arm. A categoryType that matches none of these constants leaves
            ' every level unchanged.
            Case mCategoryRUNGroup2
                If VerifyIncrement(mCategoryRUNGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRUNGroup2) = True Then
                    mRUNGroup2(meritItem) += 1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Lowers one merit by one level, stopping at zero. No cap check is needed, because a lower
    ''' level cannot push an item or category over its maximum. A level already at 0 is left alone,
    ''' as is any unmatched category. An out-of-range meritItem on a matched category throws
    ''' IndexOutOfRangeException when the level is read.
    ''' </summary>
    Public Sub DecreaseMerits(ByVal categoryType As Integer, ByVal meritItem As Integer)
        Select Case categoryType
            ' HPMP slot 2 needs no special branch here, since the 45 cap only matters when
            ' raising.
            Case mCategoryHPMP
                If mHPMP(meritItem) > 0 Then
                    ' Guarded by the test above, so levels never drop below 0 through this method.
                    mHPMP(meritItem) -= 1
                End If
            Case mCategoryAttributes
                If mAttributes(meritItem) > 0 Then
                    mAttributes(meritItem) -= 1
                End If
            Case mCategoryCombatSkills
                If mCombatSkills(meritItem) > 0 Then
                    mCombatSkills(meritItem) -= 1
                End If
            Case mCategoryMagicSkills
                If mMagicSkills(meritItem) > 0 Then
                    mMagicSkills(meritItem) -= 1
                End If
            Case mCategoryOthers
                If mOthers(meritItem) > 0 Then
                    mOthers(meritItem) -= 1
                End If
            Case mCategoryWeaponSkills
                If mWeaponSkills(meritItem) > 0 Then
                    mWeaponSkills(meritItem) -= 1
                End If
            Case mCategoryWARGroup1
                If mWARGroup1(meritItem) > 0 Then
                    mWARGroup1(meritItem) -= 1
                End If
            Case mCategoryWARGroup2
                If mWARGroup2(meritItem) > 0 Then
                    mWARGroup2(meritItem) -= 1
                End If
            Case mCategoryMNKGroup1
                If mMNKGroup1(meritItem) > 0 Then
                    mMNKGroup1(meritItem) -= 1
                End If
            Case mCategoryMNKGroup2
                If mMNKGroup2(meritItem) > 0 Then
                    mMNKGroup2(meritItem) -= 1
                End If
            Case mCategoryWHMGroup1
                If mWHMGroup1(meritItem) > 0 Then
                    mWHMGroup1(meritItem) -= 1
                End If
            Case mCategoryWHMGroup2
                If mWHMGroup2(meritItem) > 0 Then
                    mWHMGroup2(meritItem) -= 1
                End If
            Case mCategoryBLMGroup1
                If mBLMGroup1(meritItem) > 0 Then
                    mBLMGroup1(meritItem) -= 1
                End If
            Case mCategoryBLMGroup2
                If mBLMGroup2(meritItem) > 0 Then
                    mBLMGroup2(meritItem) -= 1
                End If
            Case mCategoryRDMGroup1
                If mRDMGroup1(meritItem) > 0 Then
                    mRDMGroup1(meritItem) -= 1
                End If
            Case mCategoryRDMGroup2
                If mRDMGroup2(meritItem) > 0 Then
                    mRDMGroup2(meritItem) -= 1
                End If
            Case mCategoryTHFGroup1
                If mTHFGroup1(meritItem) > 0 Then
                    mTHFGroup1(meritItem) -= 1
                End If
            Case mCategoryTHFGroup2
                If mTHFGroup2(meritItem) > 0 Then
                    mTHFGroup2(meritItem) -= 1
                End If
            Case mCategoryPLDGroup1
                If mPLDGroup1(meritItem) > 0 Then
                    mPLDGroup1(meritItem) -= 1
                End If
            Case mCategoryPLDGroup2
                If mPLDGroup2(meritItem) > 0 Then
                    mPLDGroup2(meritItem) -= 1
                End If
            Case mCategoryDRKGroup1
                If mDRKGroup1(meritItem) > 0 Then
                    mDRKGroup1(meritItem) -= 1
                End If
            Case mCategoryDRKGroup2
                If mDRKGroup2(meritItem) > 0 Then
                    mDRKGroup2(meritItem) -= 1
                End If
            Case mCategoryBSTGroup1
                If mBSTGroup1(meritItem) > 0 Then
                    mBSTGroup1(meritItem) -= 1
                End If
            Case mCategoryBSTGroup2
                If mBSTGroup2(meritItem) > 0 Then
                    mBSTGroup2(meritItem) -= 1
                End If
            Case mCategoryBRDGroup1
                If mBRDGroup1(meritItem) > 0 Then
                    mBRDGroup1(meritItem) -= 1
                End If
            Case mCategoryBRDGroup2
                If mBRDGroup2(meritItem) > 0 Then
                    mBRDGroup2(meritItem) -= 1
                End If
            Case mCategoryRNGGroup1
                If mRNGGroup1(meritItem) > 0 Then
                    mRNGGroup1(meritItem) -= 1
                End If
            Case mCategoryRNGGroup2
                If mRNGGroup2(meritItem) > 0 Then
                    mRNGGroup2(meritItem) -= 1
                End If
            Case mCategorySAMGroup1
                If mSAMGroup1(meritItem) > 0 Then
                    mSAMGroup1(meritItem) -= 1
                End If
            Case mCategorySAMGroup2
                If mSAMGroup2(meritItem) > 0 Then
                    mSAMGroup2(meritItem) -= 1
                End If
            Case mCategoryNINGroup1
                If mNINGroup1(meritItem) > 0 Then
                    mNINGroup1(meritItem) -= 1
                End If
            Case mCategoryNINGroup2
                If mNINGroup2(meritItem) > 0 Then
                    mNINGroup2(meritItem) -= 1
                End If
            Case mCategoryDRGGroup1
                If mDRGGroup1(meritItem) > 0 Then
                    mDRGGroup1(meritItem) -= 1
                End If
            Case mCategoryDRGGroup2
                If mDRGGroup2(meritItem) > 0 Then
                    mDRGGroup2(meritItem) -= 1
                End If
            Case mCategorySMNGroup1
                If mSMNGroup1(meritItem) > 0 Then
                    mSMNGroup1(meritItem) -= 1
                End If
            Case mCategorySMNGroup2
                If mSMNGroup2(meritItem) > 0 Then
                    mSMNGroup2(meritItem) -= 1
                End If
            Case mCategoryBLUGroup1
                If mBLUGroup1(meritItem) > 0 Then
                    mBLUGroup1(meritItem) -= 1
                End If
            Case mCategoryBLUGroup2
                If mBLUGroup2(meritItem) > 0 Then
                    mBLUGroup2(meritItem) -= 1
                End If
            Case mCategoryCORGroup1
                If mCORGroup1(meritItem) > 0 Then
                    mCORGroup1(meritItem) -= 1
                End If
            Case mCategoryCORGroup2
                If mCORGroup2(meritItem) > 0 Then
                    mCORGroup2(meritItem) -= 1
                End If
            Case mCategoryPUPGroup1
                If mPUPGroup1(meritItem) > 0 Then
                    mPUPGroup1(meritItem) -= 1
                End If
            Case mCategoryPUPGroup2
                If mPUPGroup2(meritItem) > 0 Then
                    mPUPGroup2(meritItem) -= 1
                End If
            Case mCategoryDNCGroup1
                If mDNCGroup1(meritItem) > 0 Then
                    mDNCGroup1(meritItem) -= 1
                End If
            Case mCategoryDNCGroup2
                If mDNCGroup2(meritItem) > 0 Then
                    mDNCGroup2(meritItem) -= 1
                End If
            Case mCategorySCHGroup1
                If mSCHGroup1(meritItem) > 0 Then
                    mSCHGroup1(meritItem) -= 1
                End If
            Case mCategorySCHGroup2
                If mSCHGroup2(meritItem) > 0 Then
                    mSCHGroup2(meritItem) -= 1
                End If
            Case mCategoryGEOGroup1
                If mGEOGroup1(meritItem) > 0 Then
                    mGEOGroup1(meritItem) -= 1
                End If
            Case mCategoryGEOGroup2
                If mGEOGroup2(meritItem) > 0 Then
                    mGEOGroup2(meritItem) -= 1
                End If
            Case mCategoryRUNGroup1
                If mRUNGroup1(meritItem) > 0 Then
                    mRUNGroup1(meritItem) -= 1
                End If
            Case mCategoryRUNGroup2
                If mRUNGroup2(meritItem) > 0 Then
                    mRUNGroup2(meritItem) -= 1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when adding incrementAmount keeps the item at or under itemMax and the
    ''' category's summed level at or under categoryMax. The item is read from categoryArray, but
    ''' the total comes from ReturnCategoryTotal(categoryType), so both arguments must name the same
    ''' category. VB's And evaluates both sides, so the total is computed even when the item test
    ''' already fails. A negative incrementAmount from ChangeMerits passes whenever the state is
    ''' within both caps. Example: with Others at {5,4,0,0,0}, raising item 2 gives 0+1 ≤ 5 and 9+1
    ''' ≤ 10, so the result is True.
    ''' </summary>
    Private Function VerifyIncrement(ByVal categoryType As Integer, ByVal meritItem As Integer, _
                                     ByVal itemMax As Integer, ByVal categoryMax As Integer, _
                                     ByRef categoryArray() As Integer, _
                                     Optional ByVal incrementAmount As Integer = 1) As Boolean
        'Checks that adding incrementAmount keeps both the item and its category within their maximums.
        If (categoryArray(meritItem) + incrementAmount <= itemMax) And (ReturnCategoryTotal(categoryType) + incrementAmount <= categoryMax) Then
            Return True
        Else
            ' Example: once Others totals 10, any further +1 makes 11 and lands here, whatever the
            ' item's own level.
            Return False
        End If
    End Function

    ''' <summary>
    ''' Looks up one stored level by category and item. ChangeMerits calls it first to turn an
    ''' absolute new value into the delta that VerifyIncrement checks, and the default property's
    ''' getter returns it directly.
    ''' </summary>
    Public Function ReturnMerits(ByVal categoryType As Integer, ByVal meritItem As Integer) As Integer
        Dim returnValue As Integer
        Select Case categoryType
            Case mCategoryHPMP
                returnValue = mHPMP(meritItem)
            Case mCategoryAttributes
                returnValue = mAttributes(meritItem)
            Case mCategoryCombatSkills
                returnValue = mCombatSkills(meritItem)
            Case mCategoryMagicSkills
                returnValue = mMagicSkills(meritItem)
            Case mCategoryOthers
                returnValue = mOthers(meritItem)
            Case mCategoryWeaponSkills
                returnValue = mWeaponSkills(meritItem)
            Case mCategoryWARGroup1
                returnValue = mWARGroup1(meritItem)
            Case mCategoryWARGroup2
                returnValue = mWARGroup2(meritItem)
            Case mCategoryMNKGroup1
                returnValue = mMNKGroup1(meritItem)
            Case mCategoryMNKGroup2
                returnValue = mMNKGroup2(meritItem)
            Case mCategoryWHMGroup1
                returnValue = mWHMGroup1(meritItem)
            Case mCategoryWHMGroup2
                returnValue = mWHMGroup2(meritItem)
            Case mCategoryBLMGroup1
                returnValue = mBLMGroup1(meritItem)
            Case mCategoryBLMGroup2
                returnValue = mBLMGroup2(meritItem)
            Case mCategoryRDMGroup1
                returnValue = mRDMGroup1(meritItem)
            Case mCategoryRDMGroup2
                returnValue = mRDMGroup2(meritItem)
            Case mCategoryTHFGroup1
                returnValue = mTHFGroup1(meritItem)
            Case mCategoryTHFGroup2
                returnValue = mTHFGroup2(meritItem)
            Case mCategoryPLDGroup1
                returnValue = mPLDGroup1(meritItem)
            Case mCategoryPLDGroup2
                returnValue = mPLDGroup2(meritItem)
            Case mCategoryDRKGroup1
                returnValue = mDRKGroup1(meritItem)
            Case mCategoryDRKGroup2
                returnValue = mDRKGroup2(meritItem)
            Case mCategoryBSTGroup1
                returnValue = mBSTGroup1(meritItem)
            Case mCategoryBSTGroup2
                returnValue = mBSTGroup2(meritItem)
            Case mCategoryBRDGroup1
                returnValue = mBRDGroup1(meritItem)
            Case mCategoryBRDGroup2
                returnValue = mBRDGroup2(meritItem)
            Case mCategoryRNGGroup1
                returnValue = mRNGGroup1(meritItem)
            Case mCategoryRNGGroup2
                returnValue = mRNGGroup2(meritItem)
            Case mCategorySAMGroup1
                returnValue = mSAMGroup1(meritItem)
            Case mCategorySAMGroup2
                returnValue = mSAMGroup2(meritItem)
            Case mCategoryNINGroup1
                returnValue = mNINGroup1(meritItem)
            Case mCategoryNINGroup2
                returnValue = mNINGroup2(meritItem)
            Case mCategoryDRGGroup1
                returnValue = mDRGGroup1(meritItem)
            Case mCategoryDRGGroup2
                returnValue = mDRGGroup2(meritItem)
            Case mCategorySMNGroup1
                returnValue = mSMNGroup1(meritItem)
            Case mCategorySMNGroup2
                returnValue = mSMNGroup2(meritItem)
            Case mCategoryBLUGroup1
                returnValue = mBLUGroup1(meritItem)
            Case mCategoryBLUGroup2
                returnValue = mBLUGroup2(meritItem)
            Case mCategoryCORGroup1
                returnValue = mCORGroup1(meritItem)
            Case mCategoryCORGroup2
                returnValue = mCORGroup2(meritItem)
            Case mCategoryPUPGroup1
                returnValue = mPUPGroup1(meritItem)
            Case mCategoryPUPGroup2
                returnValue = mPUPGroup2(meritItem)
            Case mCategoryDNCGroup1
                returnValue = mDNCGroup1(meritItem)
            Case mCategoryDNCGroup2
                returnValue = mDNCGroup2(meritItem)
            Case mCategorySCHGroup1
                returnValue = mSCHGroup1(meritItem)
            Case mCategorySCHGroup2
                returnValue = mSCHGroup2(meritItem)
            Case mCategoryGEOGroup1
                returnValue = mGEOGroup1(meritItem)
            Case mCategoryGEOGroup2
                returnValue = mGEOGroup2(meritItem)
            Case mCategoryRUNGroup1
                returnValue = mRUNGroup1(meritItem)
            Case mCategoryRUNGroup2
                returnValue = mRUNGroup2(meritItem)
            ' An unmatched category reads as level 0 instead of throwing. A bad meritItem on a
            ' matched category still throws.
            Case Else
                returnValue = 0
        End Select
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the display name at the same item index the level arrays use. Names play no part in
    ''' caps or costs.
    ''' </summary>
    Public Function ReturnMeritsName(ByVal categoryType As Integer, ByVal meritItem As Integer) As String
        Dim returnValue As String
        Select Case categoryType
            Case mCategoryHPMP
                returnValue = mHPMPName(meritItem)
            Case mCategoryAttributes
                returnValue = mAttributesName(meritItem)
            Case mCategoryCombatSkills
                returnValue = mCombatSkillsName(meritItem)
            Case mCategoryMagicSkills
                returnValue = mMagicSkillsName(meritItem)
            Case mCategoryOthers
                returnValue = mOthersName(meritItem)
            Case mCategoryWeaponSkills
                returnValue = mWeaponSkillsName(meritItem)
            Case mCategoryWARGroup1
                returnValue = mWARGroup1Name(meritItem)
            Case mCategoryWARGroup2
                returnValue = mWARGroup2Name(meritItem)
            Case mCategoryMNKGroup1
                returnValue = mMNKGroup1Name(meritItem)
            Case mCategoryMNKGroup2
                returnValue = mMNKGroup2Name(meritItem)
            Case mCategoryWHMGroup1
                returnValue = mWHMGroup1Name(meritItem)
            Case mCategoryWHMGroup2
                returnValue = mWHMGroup2Name(meritItem)
            Case mCategoryBLMGroup1
                returnValue = mBLMGroup1Name(meritItem)
            Case mCategoryBLMGroup2
                returnValue = mBLMGroup2Name(meritItem)
            Case mCategoryRDMGroup1
                returnValue = mRDMGroup1Name(meritItem)
            Case mCategoryRDMGroup2
                returnValue = mRDMGroup2Name(meritItem)
            Case mCategoryTHFGroup1
                returnValue = mTHFGroup1Name(meritItem)
            Case mCategoryTHFGroup2
                returnValue = mTHFGroup2Name(meritItem)
            Case mCategoryPLDGroup1
                returnValue = mPLDGroup1Name(meritItem)
            Case mCategoryPLDGroup2
                returnValue = mPLDGroup2Name(meritItem)
            Case mCategoryDRKGroup1
                returnValue = mDRKGroup1Name(meritItem)
            Case mCategoryDRKGroup2
                returnValue = mDRKGroup2Name(meritItem)
            Case mCategoryBSTGroup1
                returnValue = mBSTGroup1Name(meritItem)
            Case mCategoryBSTGroup2
                returnValue = mBSTGroup2Name(meritItem)
            Case mCategoryBRDGroup1
                returnValue = mBRDGroup1Name(meritItem)
            Case mCategoryBRDGroup2
                returnValue = mBRDGroup2Name(meritItem)
            Case mCategoryRNGGroup1
                returnValue = mRNGGroup1Name(meritItem)
            Case mCategoryRNGGroup2
                returnValue = mRNGGroup2Name(meritItem)
            Case mCategorySAMGroup1
                returnValue = mSAMGroup1Name(meritItem)
            Case mCategorySAMGroup2
                returnValue = mSAMGroup2Name(meritItem)
            Case mCategoryNINGroup1
                returnValue = mNINGroup1Name(meritItem)
            Case mCategoryNINGroup2
                returnValue = mNINGroup2Name(meritItem)
            Case mCategoryDRGGroup1
                returnValue = mDRGGroup1Name(meritItem)
            Case mCategoryDRGGroup2
                returnValue = mDRGGroup2Name(meritItem)
            Case mCategorySMNGroup1
                returnValue = mSMNGroup1Name(meritItem)
            Case mCategorySMNGroup2
                returnValue = mSMNGroup2Name(meritItem)
            Case mCategoryBLUGroup1
                returnValue = mBLUGroup1Name(meritItem)
            Case mCategoryBLUGroup2
                returnValue = mBLUGroup2Name(meritItem)
            Case mCategoryCORGroup1
                returnValue = mCORGroup1Name(meritItem)
            Case mCategoryCORGroup2
                returnValue = mCORGroup2Name(meritItem)
            Case mCategoryPUPGroup1
                returnValue = mPUPGroup1Name(meritItem)
            Case mCategoryPUPGroup2
                returnValue = mPUPGroup2Name(meritItem)
            Case mCategoryDNCGroup1
                returnValue = mDNCGroup1Name(meritItem)
            Case mCategoryDNCGroup2
                returnValue = mDNCGroup2Name(meritItem)
            Case mCategorySCHGroup1
                returnValue = mSCHGroup1Name(meritItem)
            Case mCategorySCHGroup2
                returnValue = mSCHGroup2Name(meritItem)
            Case mCategoryGEOGroup1
                returnValue = mGEOGroup1Name(meritItem)
            Case mCategoryGEOGroup2
                returnValue = mGEOGroup2Name(meritItem)
            Case mCategoryRUNGroup1
                returnValue = mRUNGroup1Name(meritItem)
            Case mCategoryRUNGroup2
                returnValue = mRUNGroup2Name(meritItem)
            ' An unmatched category yields this text rather than throwing. An out-of-range
            ' meritItem on a valid category still throws.
            Case Else
                returnValue = "Invalid Category"
        End Select
        Return returnValue
    End Function

    ''' <summary>
    ''' Sums the raw levels, not point costs, of one category through AddCategoryMerits;
    ''' VerifyIncrement compares this against the category maximum. There is no Case Else, so an
    ''' unknown category reports 0. Example: HPMP at {10, 5, 20} totals 35, leaving 40 of the 75
    ''' cap.
    ''' </summary>
    Public Function ReturnCategoryTotal(ByVal categoryType As Integer) As Integer
        Dim categoryTotal As Integer = 0
        Select Case categoryType
            Case mCategoryHPMP
                categoryTotal = AddCategoryMerits(mHPMP)
            Case mCategoryAttributes
                categoryTotal = AddCategoryMerits(mAttributes)
            Case mCategoryCombatSkills
                categoryTotal = AddCategoryMerits(mCombatSkills)
            Case mCategoryMagicSkills
                categoryTotal = AddCategoryMerits(mMagicSkills)
            Case mCategoryOthers
                categoryTotal = AddCategoryMerits(mOthers)
            Case mCategoryWeaponSkills
                categoryTotal = AddCategoryMerits(mWeaponSkills)
            Case mCategoryWARGroup1
                categoryTotal = AddCategoryMerits(mWARGroup1)
            Case mCategoryWARGroup2
                categoryTotal = AddCategoryMerits(mWARGroup2)
            Case mCategoryMNKGroup1
                categoryTotal = AddCategoryMerits(mMNKGroup1)
            Case mCategoryMNKGroup2
                categoryTotal = AddCategoryMerits(mMNKGroup2)
            Case mCategoryWHMGroup1
                categoryTotal = AddCategoryMerits(mWHMGroup1)
            Case mCategoryWHMGroup2
                categoryTotal = AddCategoryMerits(mWHMGroup2)
            Case mCategoryBLMGroup1
                categoryTotal = AddCategoryMerits(mBLMGroup1)
            Case mCategoryBLMGroup2
                categoryTotal = AddCategoryMerits(mBLMGroup2)
            Case mCategoryRDMGroup1
                categoryTotal = AddCategoryMerits(mRDMGroup1)
            Case mCategoryRDMGroup2
                categoryTotal = AddCategoryMerits(mRDMGroup2)
            Case mCategoryTHFGroup1
                categoryTotal = AddCategoryMerits(mTHFGroup1)
            Case mCategoryTHFGroup2
                categoryTotal = AddCategoryMerits(mTHFGroup2)
            Case mCategoryPLDGroup1
                categoryTotal = AddCategoryMerits(mPLDGroup1)
            Case mCategoryPLDGroup2
                categoryTotal = AddCategoryMerits(mPLDGroup2)
            Case mCategoryDRKGroup1
                categoryTotal = AddCategoryMerits(mDRKGroup1)
            Case mCategoryDRKGroup2
                categoryTotal = AddCategoryMerits(mDRKGroup2)
            Case mCategoryBSTGroup1
                categoryTotal = AddCategoryMerits(mBSTGroup1)
            Case mCategoryBSTGroup2
                categoryTotal = AddCategoryMerits(mBSTGroup2)
            Case mCategoryBRDGroup1
                categoryTotal = AddCategoryMerits(mBRDGroup1)
            Case mCategoryBRDGroup2
                categoryTotal = AddCategoryMerits(mBRDGroup2)
            Case mCategoryRNGGroup1
                categoryTotal = AddCategoryMerits(mRNGGroup1)
            Case mCategoryRNGGroup2
                categoryTotal = AddCategoryMerits(mRNGGroup2)
            Case mCategorySAMGroup1
                categoryTotal = AddCategoryMerits(mSAMGroup1)
            Case mCategorySAMGroup2
                categoryTotal = AddCategoryMerits(mSAMGroup2)
            Case mCategoryNINGroup1
                categoryTotal = AddCategoryMerits(mNINGroup1)
            Case mCategoryNINGroup2
                categoryTotal = AddCategoryMerits(mNINGroup2)
            Case mCategoryDRGGroup1
                categoryTotal = AddCategoryMerits(mDRGGroup1)
            Case mCategoryDRGGroup2
                categoryTotal = AddCategoryMerits(mDRGGroup2)
            Case mCategorySMNGroup1
                categoryTotal = AddCategoryMerits(mSMNGroup1)
            Case mCategorySMNGroup2
                categoryTotal = AddCategoryMerits(mSMNGroup2)
            Case mCategoryBLUGroup1
                categoryTotal = AddCategoryMerits(mBLUGroup1)
            Case mCategoryBLUGroup2
                categoryTotal = AddCategoryMerits(mBLUGroup2)
            Case mCategoryCORGroup1
                categoryTotal = AddCategoryMerits(mCORGroup1)
            Case mCategoryCORGroup2
                categoryTotal = AddCategoryMerits(mCORGroup2)
            Case mCategoryPUPGroup1
                categoryTotal = AddCategoryMerits(mPUPGroup1)
            Case mCategoryPUPGroup2
                categoryTotal = AddCategoryMerits(mPUPGroup2)
            Case mCategoryDNCGroup1
                categoryTotal = AddCategoryMerits(mDNCGroup1)
            Case mCategoryDNCGroup2
                categoryTotal = AddCategoryMerits(mDNCGroup2)
            Case mCategorySCHGroup1
                categoryTotal = AddCategoryMerits(mSCHGroup1)
            Case mCategorySCHGroup2
                categoryTotal = AddCategoryMerits(mSCHGroup2)
            Case mCategoryGEOGroup1
                categoryTotal = AddCategoryMerits(mGEOGroup1)
            Case mCategoryGEOGroup2
                categoryTotal = AddCategoryMerits(mGEOGroup2)
            Case mCategoryRUNGroup1
                categoryTotal = AddCategoryMerits(mRUNGroup1)
            Case mCategoryRUNGroup2
                categoryTotal = AddCategoryMerits(mRUNGroup2)
        End Select
        Return categoryTotal
    End Function

    ''' <summary>
    ''' Reports the level cap for a category, or 0 for an unknown one. The raise paths pass the cap
    ''' constants to VerifyIncrement directly and do not call this.
    ''' </summary>
    Public Function ReturnCategoryMax(ByVal categoryType As Integer) As Integer
        Dim categoryMax As Integer = 0
        Select Case categoryType
            Case mCategoryHPMP
                categoryMax = mHPMPMax
            ' Maximum Merit Points has its own category constant here and gets its 45 item cap.
            ' Its level lives in HPMP slot 2, which the other methods reach through mCategoryHPMP
            ' with meritItem 2.
            Case mCategoryMaximumMeritPoints
                categoryMax = mMaxMeritsItemMax
            Case mCategoryAttributes
                categoryMax = mAttributesMax
            Case mCategoryCombatSkills
                categoryMax = mCombatSkillsMax
            Case mCategoryMagicSkills
                categoryMax = mMagicSkillsMax
            Case mCategoryOthers
                categoryMax = mOthersMax
            Case mCategoryWeaponSkills
                categoryMax = mWeaponSkillsMax
            ' These range arms depend on the numeric order of the category constants: any value
            ' between the WAR and RUN first-group constants matches here. Select Case takes the
            ' first matching arm, so a value inside both ranges gets the group-one maximum. Both
            ' maxima are 10, so the result is 10 either way.
            Case mCategoryWARGroup1 To mCategoryRUNGroup1
                categoryMax = mJobSpecificGroup1Max
            Case mCategoryWARGroup2 To mCategoryRUNGroup2
                categoryMax = mJobSpecificGroup2Max
        End Select
        Return categoryMax
    End Function

    ''' <summary>
    ''' The array is passed ByRef but only read. The loop adds every slot, so an empty array returns
    ''' 0. Example: a first group at {2,1,0,0,5} totals 8.
    ''' </summary>
    Private Function AddCategoryMerits(ByRef categoryArray() As Integer) As Integer
        'Tallies the totals for a certain category. Merits cannot 
        'be set so that they violate the maximums for each category found on
        'forums with subscription content like www.jp-hq.com.
        'For each category these are:
        '{75, 105, 152, 112, 10, 15, 10, 10}
        'for HPMP, Attributes, Combat Skills, Magic Skills, Others and 
        'Weapon Skills, Job specific 1 and Job Specific 2. 
        Dim categoryTotal As Integer = 0
        For Each categoryItem As Integer In categoryArray
            categoryTotal += categoryItem
        Next
        Return categoryTotal
    End Function

    ''' <summary>
    ''' HPMP slot 2 is the only slot priced from a different table than its neighbours. Every other
    ''' category prices all its slots with one table through AddCategoryMeritsCost. An unknown
    ''' category costs 0.
    ''' </summary>
    Public Function ReturnCategoryMeritsCost(ByVal categoryType As Integer) As Integer
        'This returns the merit point cost of a certain category. Basically you add the cost of each merit until you hit 
        'this value to determine the maximum merit level you can achieve.
        Dim categoryCost As Integer = 0
        Select Case categoryType
            Case mCategoryHPMP
                ' Slots 0 and 1 (Max HP, Max MP) use the HP/MP table. Each inner loop starts at
                ' index 0, whose cost is 0, so a level of n adds costs 1 through n. Example: HP 2
                ' and MP 1 give (1+2) + 1 = 4.
                For i As Integer = 0 To 1
                    For j As Integer = 0 To mHPMP(i)
                        categoryCost += mHPMPMeritsCost(j)
                    Next
                Next
                ' Slot 2 is priced from the Maximum Merit Points table, so its level can go up to
                ' 45 without running past the 16-entry HP/MP table.
                For j As Integer = 0 To mHPMP(2)
                    categoryCost += mMaximumMeritPointsMeritsCost(j)
                Next
            Case mCategoryAttributes
                ' Example: attributes at {3,0,0,0,0,0,1} cost (3+6+9) + 3 = 21.
                categoryCost = AddCategoryMeritsCost(mAttributes, mAttributesMeritsCost)
            Case mCategoryCombatSkills
                ' A combat skill at 8 contributes 21, so all 19 maxed cost 399.
                categoryCost = AddCategoryMeritsCost(mCombatSkills, mCombatSkillsMeritsCost)
            Case mCategoryMagicSkills
                categoryCost = AddCategoryMeritsCost(mMagicSkills, mMagicSkillsMeritsCost)
            Case mCategoryOthers
                categoryCost = AddCategoryMeritsCost(mOthers, mOthersMeritsCost)
            Case mCategoryWeaponSkills
                ' Weapon skills use their own steep table: one item at level 1 alone costs 20.
                categoryCost = AddCategoryMeritsCost(mWeaponSkills, mWeaponSkillsMeritsCost)
            Case mCategoryWARGroup1
                ' Each job's first group pairs its own level array with the shared group-one
                ' table, and its second group with the shared group-two table. The job decides
                ' only which levels are read, not which prices apply.
                categoryCost = AddCategoryMeritsCost(mWARGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryWARGroup2
                categoryCost = AddCategoryMeritsCost(mWARGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryMNKGroup1
                categoryCost = AddCategoryMeritsCost(mMNKGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryMNKGroup2
                categoryCost = AddCategoryMeritsCost(mMNKGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryWHMGroup1
                categoryCost = AddCategoryMeritsCost(mWHMGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryWHMGroup2
                categoryCost = AddCategoryMeritsCost(mWHMGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryBLMGroup1
                categoryCost = AddCategoryMeritsCost(mBLMGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryBLMGroup2
                categoryCost = AddCategoryMeritsCost(mBLMGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryRDMGroup1
                categoryCost = AddCategoryMeritsCost(mRDMGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryRDMGroup2
                categoryCost = AddCategoryMeritsCost(mRDMGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryTHFGroup1
                categoryCost = AddCategoryMeritsCost(mTHFGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryTHFGroup2
                categoryCost = AddCategoryMeritsCost(mTHFGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryPLDGroup1
                categoryCost = AddCategoryMeritsCost(mPLDGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryPLDGroup2
                categoryCost = AddCategoryMeritsCost(mPLDGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryDRKGroup1
                categoryCost = AddCategoryMeritsCost(mDRKGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryDRKGroup2
                categoryCost = AddCategoryMeritsCost(mDRKGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryBSTGroup1
                categoryCost = AddCategoryMeritsCost(mBSTGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryBSTGroup2
                categoryCost = AddCategoryMeritsCost(mBSTGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryBRDGroup1
                categoryCost = AddCategoryMeritsCost(mBRDGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryBRDGroup2
                categoryCost = AddCategoryMeritsCost(mBRDGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryRNGGroup1
                categoryCost = AddCategoryMeritsCost(mRNGGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryRNGGroup2
                categoryCost = AddCategoryMeritsCost(mRNGGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategorySAMGroup1
                categoryCost = AddCategoryMeritsCost(mSAMGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategorySAMGroup2
                categoryCost = AddCategoryMeritsCost(mSAMGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryNINGroup1
                categoryCost = AddCategoryMeritsCost(mNINGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryNINGroup2
                categoryCost = AddCategoryMeritsCost(mNINGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryDRGGroup1
                categoryCost = AddCategoryMeritsCost(mDRGGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryDRGGroup2
                categoryCost = AddCategoryMeritsCost(mDRGGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategorySMNGroup1
                categoryCost = AddCategoryMeritsCost(mSMNGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategorySMNGroup2
                categoryCost = AddCategoryMeritsCost(mSMNGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryBLUGroup1
                categoryCost = AddCategoryMeritsCost(mBLUGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryBLUGroup2
                categoryCost = AddCategoryMeritsCost(mBLUGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryCORGroup1
                categoryCost = AddCategoryMeritsCost(mCORGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryCORGroup2
                categoryCost = AddCategoryMeritsCost(mCORGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryPUPGroup1
                categoryCost = AddCategoryMeritsCost(mPUPGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryPUPGroup2
                categoryCost = AddCategoryMeritsCost(mPUPGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryDNCGroup1
                categoryCost = AddCategoryMeritsCost(mDNCGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryDNCGroup2
                categoryCost = AddCategoryMeritsCost(mDNCGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategorySCHGroup1
                categoryCost = AddCategoryMeritsCost(mSCHGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategorySCHGroup2
                categoryCost = AddCategoryMeritsCost(mSCHGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryGEOGroup1
                categoryCost = AddCategoryMeritsCost(mGEOGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryGEOGroup2
                categoryCost = AddCategoryMeritsCost(mGEOGroup2, mJobSpecificGroup2MeritsCost)
            Case mCategoryRUNGroup1
                categoryCost = AddCategoryMeritsCost(mRUNGroup1, mJobSpecificGroup1MeritsCost)
            Case mCategoryRUNGroup2
                categoryCost = AddCategoryMeritsCost(mRUNGroup2, mJobSpecificGroup2MeritsCost)
        End Select
        Return categoryCost
    End Function

    ''' <summary>
    ''' Both arrays are ByRef but only read. Every level must be at most the cost table's last
    ''' index, or reading the cost throws IndexOutOfRangeException. The item caps used by the raise
    ''' paths all equal the last index of their category's table. A negative level makes the inner
    ''' loop run zero times, adding nothing.
    ''' </summary>
    Private Function AddCategoryMeritsCost(ByRef categoryArray() As Integer, ByRef categoryCostArray() As Integer) As Integer
        'Tallies the categorys merit point costs. First it checks the merit level for each item in the
        'category then it adds the cost of all the points up to that into a total for the category as a whole
        Dim categoryTotal = 0
        For Each categoryItem As Integer In categoryArray 'For each item in the selected category
            For j As Integer = 0 To categoryItem 'For each level up to the highest selected for that item add to the total points
                categoryTotal += categoryCostArray(j) 'if j = 5 this is a total of 0+1+2+3+4+5=15
            Next
        Next
        Return categoryTotal
    End Function

    ''' <summary>
    ''' Adds the point cost of every general category and of both groups of every job, with no job
    ''' filter, so levels left in any job's groups all count toward the total. Example: one
    ''' attribute at 2 (3+6 = 9) plus one weapon skill at 1 (20) gives 29.
    ''' </summary>
    Public Function ReturnTotalMeritsCost() As Integer
        Dim totalMerits As Integer = 0
        ' The HPMP call already prices all three slots, including Maximum Merit Points, so that
        ' slot is not added again anywhere else.
        totalMerits += ReturnCategoryMeritsCost(mCategoryHPMP)
        totalMerits += ReturnCategoryMeritsCost(mCategoryAttributes)
        totalMerits += ReturnCategoryMeritsCost(mCategoryCombatSkills)
        totalMerits += ReturnCategoryMeritsCost(mCategoryMagicSkills)
        totalMerits += ReturnCategoryMeritsCost(mCategoryOthers)
        totalMerits += ReturnCategoryMeritsCost(mCategoryWeaponSkills)
        totalMerits += ReturnCategoryMeritsCost(mCategoryWARGroup1) + ReturnCategoryMeritsCost(mCategoryWARGroup2) 'Job specific groups are grouped together so they are always
        totalMerits += ReturnCategoryMeritsCost(mCategoryMNKGroup1) + ReturnCategoryMeritsCost(mCategoryMNKGroup2) 'combined together. I know it would be just easier to add 6-19 etc
        totalMerits += ReturnCategoryMeritsCost(mCategoryWHMGroup1) + ReturnCategoryMeritsCost(mCategoryWHMGroup2) 'But this is cleaner code and provides easier ability to adjust
        totalMerits += ReturnCategoryMeritsCost(mCategoryBLMGroup1) + ReturnCategoryMeritsCost(mCategoryBLMGroup2) 'When different versions of FFXI come about. JP version
        totalMerits += ReturnCategoryMeritsCost(mCategoryRDMGroup1) + ReturnCategoryMeritsCost(mCategoryRDMGroup2) 'With new merits do not need to adjust all code, just one place.
        totalMerits += ReturnCategoryMeritsCost(mCategoryTHFGroup1) + ReturnCategoryMeritsCost(mCategoryTHFGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryPLDGroup1) + ReturnCategoryMeritsCost(mCategoryPLDGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryDRKGroup1) + ReturnCategoryMeritsCost(mCategoryDRKGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryBSTGroup1) + ReturnCategoryMeritsCost(mCategoryBSTGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryBRDGroup1) + ReturnCategoryMeritsCost(mCategoryBRDGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryRNGGroup1) + ReturnCategoryMeritsCost(mCategoryRNGGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategorySAMGroup1) + ReturnCategoryMeritsCost(mCategorySAMGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryNINGroup1) + ReturnCategoryMeritsCost(mCategoryNINGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryDRGGroup1) + ReturnCategoryMeritsCost(mCategoryDRGGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategorySMNGroup1) + ReturnCategoryMeritsCost(mCategorySMNGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryBLUGroup1) + ReturnCategoryMeritsCost(mCategoryBLUGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryCORGroup1) + ReturnCategoryMeritsCost(mCategoryCORGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryPUPGroup1) + ReturnCategoryMeritsCost(mCategoryPUPGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryDNCGroup1) + ReturnCategoryMeritsCost(mCategoryDNCGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategorySCHGroup1) + ReturnCategoryMeritsCost(mCategorySCHGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryGEOGroup1) + ReturnCategoryMeritsCost(mCategoryGEOGroup2)
        totalMerits += ReturnCategoryMeritsCost(mCategoryRUNGroup1) + ReturnCategoryMeritsCost(mCategoryRUNGroup2)
        Return totalMerits
    End Function

    ''' <summary>
    ''' Sets a merit to an absolute level. It turns newValue into a delta from the current level and
    ''' hands that to VerifyIncrement, so a jump of several levels is accepted or refused as a
    ''' whole, and lowering from a valid state passes. A refused value leaves the old level in place
    ''' with no signal. Example: with Others at {5,3,0,0,0}, setting item 1 to 5 gives delta 2 and
    ''' total 8+2 = 10, which is accepted; setting it to 6 fails the item cap.
    ''' </summary>
    Public Sub ChangeMerits(ByVal categoryType As Integer, ByVal meritItem As Integer, ByVal newValue As Integer)
        ' This is computed before the Select Case. For an unmatched category ReturnMerits gives 0,
        ' nothing below runs, and the delta goes unused.
        Dim incrementAmount As Integer = newValue - ReturnMerits(categoryType, meritItem)
        Select Case categoryType
            Case mCategoryHPMP
                ' As in IncreaseMerits, HPMP slot 2 is checked against the 45 cap. With HP and MP
                ' at 15 each, the largest value accepted for slot 2 is 45.
                If meritItem = 2 Then
                    If VerifyIncrement(mCategoryHPMP, meritItem, mMaxMeritsItemMax, mHPMPMax, mHPMP, incrementAmount) = True Then
                        mHPMP(meritItem) = newValue
                    End If
                Else
                    If VerifyIncrement(mCategoryHPMP, meritItem, mHPMPItemMax, mHPMPMax, mHPMP, incrementAmount) = True Then
                        mHPMP(meritItem) = newValue
                    End If
                End If
            Case mCategoryAttributes
                ' Setting an attribute from 0 straight to 15 is one delta of 15. It is accepted if
                ' the other six attributes total 90 or less.
                If VerifyIncrement(mCategoryAttributes, meritItem, mAttributesItemMax, mAttributesMax, mAttributes, incrementAmount) = True Then
                    mAttributes(meritItem) = newValue
                End If
            Case mCategoryCombatSkills
                If VerifyIncrement(mCategoryCombatSkills, meritItem, mCombatSkillsItemMax, mCombatSkillsMax, mCombatSkills, incrementAmount) = True Then
                    mCombatSkills(meritItem) = newValue
                End If
            Case mCategoryMagicSkills
                If VerifyIncrement(mCategoryMagicSkills, meritItem, mMagicSkillsItemMax, mMagicSkillsMax, mMagicSkills, incrementAmount) = True Then
                    mMagicSkills(meritItem) = newValue
                End If
            Case mCategoryOthers
                If VerifyIncrement(mCategoryOthers, meritItem, mOthersItemMax, mOthersMax, mOthers, incrementAmount) = True Then
                    mOthers(meritItem) = newValue
                End If
            Case mCategoryWeaponSkills
                ' Setting a weapon skill from 0 straight to 5 is one delta of 5. It is accepted
                ' only if the category total is 10 or less beforehand.
                If VerifyIncrement(mCategoryWeaponSkills, meritItem, mWeaponSkillsItemMax, mWeaponSkillsMax, mWeaponSkills, incrementAmount) = True Then
                    mWeaponSkills(meritItem) = newValue
                End If
            ' Job groups use the same shared group caps as in IncreaseMerits, and each job's total
            ' comes from its own array.
            Case mCategoryWARGroup1
                If VerifyIncrement(mCategoryWARGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mWARGroup1, incrementAmount) = True Then
                    mWARGroup1(meritItem) = newValue
                End If
            Case mCategoryWARGroup2
                If VerifyIncrement(mCategoryWARGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mWARGroup2, incrementAmount) = True Then
                    mWARGroup2(meritItem) = newValue
                End If
            Case mCategoryMNKGroup1
                If VerifyIncrement(mCategoryMNKGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mMNKGroup1, incrementAmount) = True Then
                    mMNKGroup1(meritItem) = newValue
                End If
            Case mCategoryMNKGroup2
                If VerifyIncrement(mCategoryMNKGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mMNKGroup2, incrementAmount) = True Then
                    mMNKGroup2(meritItem) = newValue
                End If
            Case mCategoryWHMGroup1
                If VerifyIncrement(mCategoryWHMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mWHMGroup1, incrementAmount) = True Then
                    mWHMGroup1(meritItem) = newValue
                End If
            Case mCategoryWHMGroup2
                If VerifyIncrement(mCategoryWHMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mWHMGroup2, incrementAmount) = True Then
                    mWHMGroup2(meritItem) = newValue
                End If
            Case mCategoryBLMGroup1
                If VerifyIncrement(mCategoryBLMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBLMGroup1, incrementAmount) = True Then
                    mBLMGroup1(meritItem) = newValue
                End If
            Case mCategoryBLMGroup2
                If VerifyIncrement(mCategoryBLMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBLMGroup2, incrementAmount) = True Then
                    mBLMGroup2(meritItem) = newValue
                End If
            Case mCategoryRDMGroup1
                If VerifyIncrement(mCategoryRDMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRDMGroup1, incrementAmount) = True Then
                    mRDMGroup1(meritItem) = newValue
                End If
            Case mCategoryRDMGroup2
                If VerifyIncrement(mCategoryRDMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRDMGroup2, incrementAmount) = True Then
                    mRDMGroup2(meritItem) = newValue
                End If
            Case mCategoryTHFGroup1
                If VerifyIncrement(mCategoryTHFGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mTHFGroup1, incrementAmount) = True Then
                    mTHFGroup1(meritItem) = newValue
                End If
            Case mCategoryTHFGroup2
                If VerifyIncrement(mCategoryTHFGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mTHFGroup2, incrementAmount) = True Then
                    mTHFGroup2(meritItem) = newValue
                End If
            Case mCategoryPLDGroup1
                If VerifyIncrement(mCategoryPLDGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mPLDGroup1, incrementAmount) = True Then
                    mPLDGroup1(meritItem) = newValue
                End If
            Case mCategoryPLDGroup2
                If VerifyIncrement(mCategoryPLDGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mPLDGroup2, incrementAmount) = True Then
                    mPLDGroup2(meritItem) = newValue
                End If
            Case mCategoryDRKGroup1
                If VerifyIncrement(mCategoryDRKGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDRKGroup1, incrementAmount) = True Then
                    mDRKGroup1(meritItem) = newValue
                End If
            Case mCategoryDRKGroup2
                If VerifyIncrement(mCategoryDRKGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDRKGroup2, incrementAmount) = True Then
                    mDRKGroup2(meritItem) = newValue
                End If
            Case mCategoryBSTGroup1
                If VerifyIncrement(mCategoryBSTGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBSTGroup1, incrementAmount) = True Then
                    mBSTGroup1(meritItem) = newValue
                End If
            Case mCategoryBSTGroup2
                If VerifyIncrement(mCategoryBSTGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBSTGroup2, incrementAmount) = True Then
                    mBSTGroup2(meritItem) = newValue
                End If
            Case mCategoryBRDGroup1
                If VerifyIncrement(mCategoryBRDGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBRDGroup1, incrementAmount) = True Then
                    mBRDGroup1(meritItem) = newValue
                End If
            Case mCategoryBRDGroup2
                If VerifyIncrement(mCategoryBRDGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBRDGroup2, incrementAmount) = True Then
                    mBRDGroup2(meritItem) = newValue
                End If
            Case mCategoryRNGGroup1
                If VerifyIncrement(mCategoryRNGGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRNGGroup1, incrementAmount) = True Then
                    mRNGGroup1(meritItem) = newValue
                End If
            Case mCategoryRNGGroup2
                If VerifyIncrement(mCategoryRNGGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRNGGroup2, incrementAmount) = True Then
                    mRNGGroup2(meritItem) = newValue
                End If
            Case mCategorySAMGroup1
                If VerifyIncrement(mCategorySAMGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSAMGroup1, incrementAmount) = True Then
                    mSAMGroup1(meritItem) = newValue
                End If
            Case mCategorySAMGroup2
                If VerifyIncrement(mCategorySAMGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSAMGroup2, incrementAmount) = True Then
                    mSAMGroup2(meritItem) = newValue
                End If
            Case mCategoryNINGroup1
                If VerifyIncrement(mCategoryNINGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mNINGroup1, incrementAmount) = True Then
                    mNINGroup1(meritItem) = newValue
                End If
            Case mCategoryNINGroup2
                If VerifyIncrement(mCategoryNINGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mNINGroup2, incrementAmount) = True Then
                    mNINGroup2(meritItem) = newValue
                End If
            Case mCategoryDRGGroup1
                If VerifyIncrement(mCategoryDRGGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDRGGroup1, incrementAmount) = True Then
                    mDRGGroup1(meritItem) = newValue
                End If
            Case mCategoryDRGGroup2
                If VerifyIncrement(mCategoryDRGGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDRGGroup2, incrementAmount) = True Then
                    mDRGGroup2(meritItem) = newValue
                End If
            Case mCategorySMNGroup1
                If VerifyIncrement(mCategorySMNGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSMNGroup1, incrementAmount) = True Then
                    mSMNGroup1(meritItem) = newValue
                End If
            Case mCategorySMNGroup2
                If VerifyIncrement(mCategorySMNGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSMNGroup2, incrementAmount) = True Then
                    mSMNGroup2(meritItem) = newValue
                End If
            Case mCategoryBLUGroup1
                If VerifyIncrement(mCategoryBLUGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mBLUGroup1, incrementAmount) = True Then
                    mBLUGroup1(meritItem) = newValue
                End If
            Case mCategoryBLUGroup2
                If VerifyIncrement(mCategoryBLUGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mBLUGroup2, incrementAmount) = True Then
                    mBLUGroup2(meritItem) = newValue
                End If
            Case mCategoryCORGroup1
                If VerifyIncrement(mCategoryCORGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mCORGroup1, incrementAmount) = True Then
                    mCORGroup1(meritItem) = newValue
                End If
            Case mCategoryCORGroup2
                If VerifyIncrement(mCategoryCORGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mCORGroup2, incrementAmount) = True Then
                    mCORGroup2(meritItem) = newValue
                End If
            Case mCategoryPUPGroup1
                If VerifyIncrement(mCategoryPUPGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mPUPGroup1, incrementAmount) = True Then
                    mPUPGroup1(meritItem) = newValue
                End If
            Case mCategoryPUPGroup2
                If VerifyIncrement(mCategoryPUPGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mPUPGroup2, incrementAmount) = True Then
                    mPUPGroup2(meritItem) = newValue
                End If
            Case mCategoryDNCGroup1
                If VerifyIncrement(mCategoryDNCGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mDNCGroup1, incrementAmount) = True Then
                    mDNCGroup1(meritItem) = newValue
                End If
            Case mCategoryDNCGroup2
                If VerifyIncrement(mCategoryDNCGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mDNCGroup2, incrementAmount) = True Then
                    mDNCGroup2(meritItem) = newValue
                End If
            Case mCategorySCHGroup1
                If VerifyIncrement(mCategorySCHGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mSCHGroup1, incrementAmount) = True Then
                    mSCHGroup1(meritItem) = newValue
                End If
            Case mCategorySCHGroup2
                If VerifyIncrement(mCategorySCHGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mSCHGroup2, incrementAmount) = True Then
                    mSCHGroup2(meritItem) = newValue
                End If
            Case mCategoryGEOGroup1
                If VerifyIncrement(mCategoryGEOGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mGEOGroup1, incrementAmount) = True Then
                    mGEOGroup1(meritItem) = newValue
                End If
            Case mCategoryGEOGroup2
                If VerifyIncrement(mCategoryGEOGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mGEOGroup2, incrementAmount) = True Then
                    mGEOGroup2(meritItem) = newValue
                End If
            Case mCategoryRUNGroup1
                If VerifyIncrement(mCategoryRUNGroup1, meritItem, mJobSpecificGroup1ItemMax, mJobSpecificGroup1Max, mRUNGroup1, incrementAmount) = True Then
                    mRUNGroup1(meritItem) = newValue
                End If
            Case mCategoryRUNGroup2
                If VerifyIncrement(mCategoryRUNGroup2, meritItem, mJobSpecificGroup2ItemMax, mJobSpecificGroup2Max, mRUNGroup2, incrementAmount) = True Then
                    mRUNGroup2(meritItem) = newValue
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Resets by replacing each array with a new zero-filled one of the same upper bound rather
    ''' than clearing in place. The bounds here must match the field declarations, or later indexing
    ''' by meritItem would cover a different range than the name arrays.
    ''' </summary>
    Public Sub ClearMerits()
        'Sets the merit values to 0.
        mHPMP = New Integer(2) {}
        mAttributes = New Integer(6) {}
        mCombatSkills = New Integer(18) {}
        mMagicSkills = New Integer(13) {}
        mOthers = New Integer(4) {}
        mWeaponSkills = New Integer(13) {}
        mWARGroup1 = New Integer(4) {}
        mWARGroup2 = New Integer(3) {}
        mMNKGroup1 = New Integer(4) {}
        mMNKGroup2 = New Integer(3) {}
        mWHMGroup1 = New Integer(4) {}
        mWHMGroup2 = New Integer(3) {}
        ' BLM and RDM first groups keep seven slots and their second groups six, as in their
        ' declarations.
        mBLMGroup1 = New Integer(6) {}
        mBLMGroup2 = New Integer(5) {}
        mRDMGroup1 = New Integer(6) {}
        mRDMGroup2 = New Integer(5) {}
        mTHFGroup1 = New Integer(4) {}
        mTHFGroup2 = New Integer(3) {}
        mPLDGroup1 = New Integer(4) {}
        mPLDGroup2 = New Integer(3) {}
        mDRKGroup1 = New Integer(4) {}
        mDRKGroup2 = New Integer(3) {}
        mBSTGroup1 = New Integer(4) {}
        mBSTGroup2 = New Integer(3) {}
        mBRDGroup1 = New Integer(4) {}
        mBRDGroup2 = New Integer(3) {}
        mRNGGroup1 = New Integer(4) {}
        mRNGGroup2 = New Integer(3) {}
        mSAMGroup1 = New Integer(4) {}
        mSAMGroup2 = New Integer(3) {}
        ' NIN keeps seven first-group slots and eight second-group slots, the largest pair, as
        ' declared.
        mNINGroup1 = New Integer(6) {}
        mNINGroup2 = New Integer(7) {}
        mDRGGroup1 = New Integer(4) {}
        mDRGGroup2 = New Integer(3) {}
        mSMNGroup1 = New Integer(4) {}
        mSMNGroup2 = New Integer(5) {}
        mBLUGroup1 = New Integer(4) {}
        mBLUGroup2 = New Integer(3) {}
        mCORGroup1 = New Integer(4) {}
        mCORGroup2 = New Integer(3) {}
        mPUPGroup1 = New Integer(4) {}
        mPUPGroup2 = New Integer(3) {}
        ' DNC's first group is rebuilt with four slots, as is SCH's first group just below.
        mDNCGroup1 = New Integer(3) {}
        mDNCGroup2 = New Integer(3) {}
        mSCHGroup1 = New Integer(3) {}
        mSCHGroup2 = New Integer(5) {}
        mGEOGroup1 = New Integer(4) {}
        mGEOGroup2 = New Integer(3) {}
        mRUNGroup1 = New Integer(4) {}
        mRUNGroup2 = New Integer(3) {}
    End Sub

    ''' <summary>
    ''' Default property, so callers can write merits(category, item) to read or set a level. Get
    ''' goes to ReturnMerits and Set goes to ChangeMerits. An assignment beyond a cap is therefore
    ''' dropped without error, and reading the property back shows the old value.
    ''' </summary>
    Default Public Property AccessMerits(ByVal categoryType As Integer, ByVal meritItem As Integer) _
                                         As Integer
        Get
            Return ReturnMerits(categoryType, meritItem)
        End Get
        Set(ByVal value As Integer)
            ' Assigning the current value gives a delta of 0, which passes when the state is
            ' within its caps and rewrites the same level.
            ChangeMerits(categoryType, meritItem, value)
        End Set
    End Property

End Class
