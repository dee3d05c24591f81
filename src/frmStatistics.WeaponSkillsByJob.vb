Option Strict On

Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region "Statistics Methods"
    ''' <summary>
    ''' Returns the weapon skills available for the given job, sub job, weapon and level as one
    ''' comma-terminated string. The sub job is looked up first, at half level, only to supply a
    ''' fallback cap when the main job has no rank in the weapon.
    ''' </summary>
    Private Function ReturnWeaponSkills(ByVal playerJob As String, ByVal playerWeapon As String, ByVal playerLevel As Integer, ByVal playerSubJob As String) As String
        ' One rank per skill slot. Slots 0 to 13 are the weapon types that get a cap here. The
        ' tables also write slots up to 30, but those never become caps. Only indices 0 to 30 are
        ' written or reset.
        Dim weaponSkillTier(35) As String
        ' Caps for slots 0 to 13, in the same order as the weapon cases below. Each cap is the
        ' text ReturnSkillCap returns, which is read back as a number later.
        Dim skillCap(14) As String
        ' Holds the main job's cap text for the chosen weapon. Each weapon case assigns it from
        ' that weapon's own skillCap slot before reading it, so no value carries over from one
        ' case to another. It is never assigned when playerWeapon matches none of the cases.
        Dim mainWeaponSkill As String
        ' Holds the sub job's cap text for the chosen weapon, copied out of skillCap during the
        ' sub-job pass. It keeps its starting value when that pass is skipped or the weapon
        ' matches none of its cases. The weapon cases read it only after the main cap text has
        ' compared equal to "--".
        Dim subWeaponSkill As String = ""
        ' Both reset loops share this counter. They run one after the other and never nest, so one
        ' variable serves both.
        Dim i As Integer

        ' Marks every slot as unranked. The job tables then set only the slots that job has a rank
        ' in, so every other slot reads "--".
        For i = 0 To 30
            ' The weapon cases compare cap text against this same "--" literal to choose between
            ' the main cap, the sub cap and zero. If either spelling changes, both must change
            ' together.
            weaponSkillTier(i) = "--"
        Next

        ' Any value other than this exact text runs the sub-job pass. A sub-job name missing from
        ' the cases below leaves every slot at "--", which then gives no sub cap.
        If playerSubJob <> "No Sub Job" Then
            ' Sub-job caps are worked out at half the main level, rounded down: level 75 gives 37
            ' (from 37.5) and level 1 gives 0. The "/" here is floating-point division, so
            ' Math.Floor is what drops the half.
            Dim subJobLevel As Integer = CInt(Math.Floor(playerLevel / 2))

            'Save the player's Sub Job
            Select Case playerSubJob
                ' This sub-job table must stay identical to the main-job table further down. A
                ' rank changed in one and not the other makes a job's sub-job cap disagree with
                ' its own main-job cap.
                Case "Warrior"
                    ' Slot numbers match the weapon cases further down: 0 Hand-to-Hand, 1 Dagger,
                    ' 2 Sword, 3 Great Sword, 4 Axe, 5 Great Axe, 6 Scythe, 7 Polearm, 8 Katana, 9
                    ' Great Katana, 10 Club, 11 Staff, 12 Archery, 13 Marksmanship. Warrior sets
                    ' every one of these except 8 and 9, so as a sub job it supplies no fallback
                    ' for Katana or Great Katana.
                    weaponSkillTier(0) = "D"
                    weaponSkillTier(1) = "B-"
                    weaponSkillTier(2) = "B"
                    weaponSkillTier(3) = "B+"
                    weaponSkillTier(4) = "A-"
                    weaponSkillTier(5) = "A+"
                    weaponSkillTier(6) = "B+"
                    weaponSkillTier(7) = "B-"
                    weaponSkillTier(10) = "B-"
                    weaponSkillTier(11) = "B"
                    weaponSkillTier(12) = "D"
                    weaponSkillTier(13) = "D"
                    weaponSkillTier(14) = "D"
                    weaponSkillTier(16) = "C"
                    weaponSkillTier(17) = "C+"
                    weaponSkillTier(18) = "C-"

                ' Of these slots, only 0, 10 and 11 are turned into caps. A Monk sub job can
                ' therefore supply a fallback only for Hand-to-Hand, Club and Staff.
                Case "Monk"
                    weaponSkillTier(0) = "A+"
                    weaponSkillTier(10) = "C+"
                    weaponSkillTier(11) = "B"
                    weaponSkillTier(14) = "E"
                    weaponSkillTier(15) = "A-"
                    weaponSkillTier(16) = "B+"
                    weaponSkillTier(18) = "E"

                ' Only slots 10 and 11 reach a cap here, so a White Mage sub job can supply a
                ' fallback only on Club or Staff. Its other ranks sit in slots above 13.
                Case "White Mage"
                    weaponSkillTier(10) = "B+"
                    weaponSkillTier(11) = "C+"
                    weaponSkillTier(14) = "E"
                    weaponSkillTier(16) = "E"
                    weaponSkillTier(17) = "D"
                    weaponSkillTier(19) = "A-"
                    weaponSkillTier(20) = "A+"
                    weaponSkillTier(21) = "C+"
                    weaponSkillTier(22) = "C"

                ' Caps come from slots 1, 6, 10 and 11, so a Black Mage sub job is a fallback for
                ' Dagger, Scythe, Club and Staff only.
                Case "Black Mage"
                    weaponSkillTier(1) = "D"
                    weaponSkillTier(6) = "E"
                    weaponSkillTier(10) = "C+"
                    weaponSkillTier(11) = "B-"
                    weaponSkillTier(14) = "D"
                    weaponSkillTier(16) = "E"
                    weaponSkillTier(21) = "E"
                    weaponSkillTier(22) = "C+"
                    weaponSkillTier(23) = "A+"
                    weaponSkillTier(24) = "A-"

                ' The capped slots are 1, 2, 10 and 12: Dagger, Sword, Club and Archery. Both "F"
                ' ranks sit in slots above 13, so they never become a cap.
                Case "Red Mage"
                    weaponSkillTier(1) = "B"
                    weaponSkillTier(2) = "B"
                    weaponSkillTier(10) = "D"
                    weaponSkillTier(12) = "D"
                    weaponSkillTier(14) = "F"
                    weaponSkillTier(16) = "D"
                    weaponSkillTier(17) = "F"
                    weaponSkillTier(18) = "E"
                    weaponSkillTier(19) = "E"
                    weaponSkillTier(20) = "C-"
                    weaponSkillTier(21) = "B+"
                    weaponSkillTier(22) = "A+"
                    weaponSkillTier(23) = "C+"
                    weaponSkillTier(24) = "E"

                ' The capped slots are 0, 1, 2, 10, 12 and 13. A Thief sub job therefore covers
                ' both ranged weapons as well as Hand-to-Hand, Dagger, Sword and Club.
                Case "Thief"
                    weaponSkillTier(0) = "E"
                    weaponSkillTier(1) = "A-"
                    weaponSkillTier(2) = "D"
                    weaponSkillTier(10) = "E"
                    weaponSkillTier(12) = "C-"
                    weaponSkillTier(13) = "C+"
                    weaponSkillTier(14) = "D"
                    weaponSkillTier(16) = "A+"
                    weaponSkillTier(17) = "F"
                    weaponSkillTier(18) = "A-"

                ' The capped slots are 1, 2, 3, 7, 10 and 11: Dagger, Sword, Great Sword, Polearm,
                ' Club and Staff.
                Case "Paladin"
                    weaponSkillTier(1) = "C-"
                    weaponSkillTier(2) = "A+"
                    weaponSkillTier(3) = "B"
                    weaponSkillTier(7) = "E"
                    weaponSkillTier(10) = "A-"
                    weaponSkillTier(11) = "A-"
                    weaponSkillTier(16) = "C"
                    weaponSkillTier(17) = "A+"
                    weaponSkillTier(18) = "C"
                    weaponSkillTier(19) = "B+"
                    weaponSkillTier(20) = "C"
                    weaponSkillTier(21) = "D"

                ' The capped slots are 1 to 6, 10 and 13. Hand-to-Hand, Polearm, Katana, Great
                ' Katana, Staff and Archery get no fallback from a Dark Knight sub job.
                Case "Dark Knight"
                    weaponSkillTier(1) = "C"
                    weaponSkillTier(2) = "B-"
                    weaponSkillTier(3) = "A-"
                    weaponSkillTier(4) = "B-"
                    weaponSkillTier(5) = "B-"
                    weaponSkillTier(6) = "A+"
                    weaponSkillTier(10) = "C-"
                    weaponSkillTier(13) = "E"
                    weaponSkillTier(16) = "C"
                    weaponSkillTier(18) = "E"
                    weaponSkillTier(22) = "C"
                    weaponSkillTier(23) = "B+"
                    weaponSkillTier(24) = "A-"

                ' The capped slots are 1, 2, 4, 6 and 10: Dagger, Sword, Axe, Scythe and Club.
                Case "Beastmaster"
                    weaponSkillTier(1) = "C+"
                    weaponSkillTier(2) = "E"
                    weaponSkillTier(4) = "A-"
                    weaponSkillTier(6) = "B-"
                    weaponSkillTier(10) = "D"
                    weaponSkillTier(16) = "C"
                    weaponSkillTier(17) = "E"
                    weaponSkillTier(18) = "C"

                ' The capped slots are 1, 2, 10 and 11. The ranks in slots 25 to 27 are written
                ' but never reach a cap.
                Case "Bard"
                    weaponSkillTier(1) = "B-"
                    weaponSkillTier(2) = "C-"
                    weaponSkillTier(10) = "D"
                    weaponSkillTier(11) = "C+"
                    weaponSkillTier(14) = "E"
                    weaponSkillTier(16) = "D"
                    weaponSkillTier(18) = "E"
                    weaponSkillTier(25) = "C"
                    weaponSkillTier(26) = "C"
                    weaponSkillTier(27) = "C"

                ' The capped slots are 1, 2, 4, 10, 12 and 13, which include both ranged weapons.
                Case "Ranger"
                    weaponSkillTier(1) = "B-"
                    weaponSkillTier(2) = "D"
                    weaponSkillTier(4) = "B-"
                    weaponSkillTier(10) = "E"
                    weaponSkillTier(12) = "A-"
                    weaponSkillTier(13) = "A-"
                    weaponSkillTier(14) = "C-"
                    weaponSkillTier(16) = "E"

                ' The capped slots are 1, 2, 7, 9, 10 and 12. Samurai and Ninja are the only sub
                ' jobs that set slot 9, the Great Katana slot.
                Case "Samurai"
                    weaponSkillTier(1) = "E"
                    weaponSkillTier(2) = "C+"
                    weaponSkillTier(7) = "B-"
                    weaponSkillTier(9) = "A+"
                    weaponSkillTier(10) = "E"
                    weaponSkillTier(12) = "C+"
                    weaponSkillTier(14) = "C+"
                    weaponSkillTier(16) = "B+"
                    weaponSkillTier(18) = "A-"

                ' The capped slots are 0, 1, 2, 8, 9, 10, 12 and 13. Ninja is the only job in
                ' either table that sets slot 8, so a job reaches a Katana cap only through Ninja,
                ' as main or as sub.
                Case "Ninja"
                    weaponSkillTier(0) = "E"
                    weaponSkillTier(1) = "C+"
                    weaponSkillTier(2) = "C"
                    weaponSkillTier(8) = "A-"
                    weaponSkillTier(9) = "C-"
                    weaponSkillTier(10) = "E"
                    weaponSkillTier(12) = "E"
                    weaponSkillTier(13) = "C"
                    weaponSkillTier(14) = "A-"
                    weaponSkillTier(16) = "A-"
                    weaponSkillTier(18) = "A-"
                    weaponSkillTier(28) = "A-"

                ' The capped slots are 1, 2, 7, 10 and 11: Dagger, Sword, Polearm, Club and Staff.
                Case "Dragoon"
                    weaponSkillTier(1) = "E"
                    weaponSkillTier(2) = "C-"
                    weaponSkillTier(7) = "A+"
                    weaponSkillTier(10) = "E"
                    weaponSkillTier(11) = "B-"
                    weaponSkillTier(16) = "C-"
                    weaponSkillTier(18) = "C"

                ' The capped slots are 1, 10 and 11. The "A" in slot 29 is above 13 and never
                ' becomes a cap.
                Case "Summoner"
                    weaponSkillTier(1) = "E"
                    weaponSkillTier(10) = "C+"
                    weaponSkillTier(11) = "B"
                    weaponSkillTier(16) = "E"
                    weaponSkillTier(29) = "A"

                ' Only slots 2 and 10 are capped, so a Blue Mage sub job can supply a fallback
                ' only for Sword and Club.
                Case "Blue Mage"
                    weaponSkillTier(2) = "A-"
                    weaponSkillTier(10) = "B"
                    weaponSkillTier(16) = "C"
                    weaponSkillTier(18) = "D"
                    weaponSkillTier(30) = "A+"

                ' The capped slots are 1, 2 and 13: Dagger, Sword and Marksmanship.
                Case "Corsair"
                    weaponSkillTier(1) = "B+"
                    weaponSkillTier(2) = "B-"
                    weaponSkillTier(13) = "B"
                    weaponSkillTier(14) = "C"
                    weaponSkillTier(16) = "D"
                    weaponSkillTier(18) = "A-"

                ' The capped slots are 0, 1 and 10: Hand-to-Hand, Dagger and Club.
                Case "Puppetmaster"
                    weaponSkillTier(0) = "C"
                    weaponSkillTier(1) = "C-"
                    weaponSkillTier(10) = "D"
                    weaponSkillTier(14) = "C+"
                    weaponSkillTier(15) = "B"
                    weaponSkillTier(16) = "B"
                    weaponSkillTier(18) = "D"

            End Select

            'Convert Skill Tiers to Weapon Skill Levels
            skillCap(0) = ReturnSkillCap(weaponSkillTier(0), subJobLevel, 0)
            ' Each call passes the slot's rank, subJobLevel and 0. A slot the sub job left
            ' unranked is passed in as the text "--". All fourteen caps are worked out, even
            ' though the weapon Select below keeps only one of them.
            skillCap(1) = ReturnSkillCap(weaponSkillTier(1), subJobLevel, 0)
            skillCap(2) = ReturnSkillCap(weaponSkillTier(2), subJobLevel, 0)
            skillCap(3) = ReturnSkillCap(weaponSkillTier(3), subJobLevel, 0)
            skillCap(4) = ReturnSkillCap(weaponSkillTier(4), subJobLevel, 0)
            skillCap(5) = ReturnSkillCap(weaponSkillTier(5), subJobLevel, 0)
            skillCap(6) = ReturnSkillCap(weaponSkillTier(6), subJobLevel, 0)
            skillCap(7) = ReturnSkillCap(weaponSkillTier(7), subJobLevel, 0)
            skillCap(8) = ReturnSkillCap(weaponSkillTier(8), subJobLevel, 0)
            skillCap(9) = ReturnSkillCap(weaponSkillTier(9), subJobLevel, 0)
            skillCap(10) = ReturnSkillCap(weaponSkillTier(10), subJobLevel, 0)
            skillCap(11) = ReturnSkillCap(weaponSkillTier(11), subJobLevel, 0)
            skillCap(12) = ReturnSkillCap(weaponSkillTier(12), subJobLevel, 0)
            skillCap(13) = ReturnSkillCap(weaponSkillTier(13), subJobLevel, 0)

            ' Only the sub job's cap for the chosen weapon is kept; the other sub-job caps are not
            ' used after this point. A weapon name not listed here leaves subWeaponSkill unchanged
            ' from its starting value.
            Select Case playerWeapon
                ' The weapon names and slot numbers here must match the main weapon cases further
                ' down, case for case. If they differ, the fallback cap for a weapon would come
                ' from another weapon's slot.
                Case "Hand-to-Hand"
                    subWeaponSkill = skillCap(0)
                Case "Dagger"
                    subWeaponSkill = skillCap(1)
                Case "Sword"
                    subWeaponSkill = skillCap(2)
                Case "Great Sword"
                    subWeaponSkill = skillCap(3)
                Case "Axe"
                    subWeaponSkill = skillCap(4)
                Case "Great Axe"
                    subWeaponSkill = skillCap(5)
                Case "Scythe"
                    subWeaponSkill = skillCap(6)
                Case "Polearm"
                    subWeaponSkill = skillCap(7)
                Case "Katana"
                    subWeaponSkill = skillCap(8)
                Case "Great Katana"
                    subWeaponSkill = skillCap(9)
                Case "Club"
                    subWeaponSkill = skillCap(10)
                Case "Staff"
                    subWeaponSkill = skillCap(11)
                Case "Archery"
                    subWeaponSkill = skillCap(12)
                Case "Marksmanship"
                    subWeaponSkill = skillCap(13)
            End Select
        End If

        ' The sub-job pass above left its own ranks in this array, so it is cleared again before
        ' the main job's table is applied. Without this loop, any slot the main job does not set
        ' would keep the sub job's rank. For example, a White Mage with a Warrior sub job would
        ' show the Warrior's "A+" Great Axe rank as if it were the White Mage's own, at full
        ' level.
        For i = 0 To 30
            weaponSkillTier(i) = "--"
        Next

        'Save the player's Job's Weapon Skill Tiers
        Select Case playerJob

            ' Mirrors the sub-job table above, rank for rank. A job name not listed here leaves
            ' every slot at "--", so no main cap exists for any weapon.
            Case "Warrior"
                ' Because Warrior leaves slots 8 and 9 unset, a Warrior main job's Katana and
                ' Great Katana caps come from the sub job. For example, a Warrior with a Samurai
                ' sub job on Great Katana is capped by Samurai's "A+" rank at half level.
                weaponSkillTier(0) = "D"
                weaponSkillTier(1) = "B-"
                weaponSkillTier(2) = "B"
                weaponSkillTier(3) = "B+"
                weaponSkillTier(4) = "A-"
                weaponSkillTier(5) = "A+"
                weaponSkillTier(6) = "B+"
                weaponSkillTier(7) = "B-"
                weaponSkillTier(10) = "B-"
                weaponSkillTier(11) = "B"
                weaponSkillTier(12) = "D"
                weaponSkillTier(13) = "D"
                weaponSkillTier(14) = "D"
                weaponSkillTier(16) = "C"
                weaponSkillTier(17) = "C+"
                weaponSkillTier(18) = "C-"

            ' Monk ranks only slots 0, 10 and 11 among the capped ones, so on any other weapon a
            ' Monk's cap comes from its sub job. For example, a Monk with a Thief sub job on
            ' Dagger is capped by Thief's "A-" rank at half level.
            Case "Monk"
                weaponSkillTier(0) = "A+"
                weaponSkillTier(10) = "C+"
                weaponSkillTier(11) = "B"
                weaponSkillTier(14) = "E"
                weaponSkillTier(15) = "A-"
                weaponSkillTier(16) = "B+"
                weaponSkillTier(18) = "E"

            ' White Mage is the only job in whiteMageSubJobList in the Club case, so only a White
            ' Mage main job lists Judgment and Hexa Strike.
            Case "White Mage"
                weaponSkillTier(10) = "B+"
                weaponSkillTier(11) = "C+"
                weaponSkillTier(14) = "E"
                weaponSkillTier(16) = "E"
                weaponSkillTier(17) = "D"
                weaponSkillTier(19) = "A-"
                weaponSkillTier(20) = "A+"
                weaponSkillTier(21) = "C+"
                weaponSkillTier(22) = "C"

            ' Black Mage appears in none of the job lists except the Club and Staff unlock lists.
            ' Black Halo and Retribution are therefore the only gated skills it can get as a main
            ' job, and as a sub job it opens no gate.
            Case "Black Mage"
                weaponSkillTier(1) = "D"
                weaponSkillTier(6) = "E"
                weaponSkillTier(10) = "C+"
                weaponSkillTier(11) = "B-"
                weaponSkillTier(14) = "D"
                weaponSkillTier(16) = "E"
                weaponSkillTier(21) = "E"
                weaponSkillTier(22) = "C+"
                weaponSkillTier(23) = "A+"
                weaponSkillTier(24) = "A-"

            ' In the Dagger case, Red Mage is in thiefJobList and the unlock list. A Red Mage can
            ' therefore get Viper Bite, Cyclone, Energy Drain and Evisceration, but not Dancing
            ' Edge or Shark Bite, which need a Thief main job.
            Case "Red Mage"
                weaponSkillTier(1) = "B"
                weaponSkillTier(2) = "B"
                weaponSkillTier(10) = "D"
                weaponSkillTier(12) = "D"
                weaponSkillTier(14) = "F"
                weaponSkillTier(16) = "D"
                weaponSkillTier(17) = "F"
                weaponSkillTier(18) = "E"
                weaponSkillTier(19) = "E"
                weaponSkillTier(20) = "C-"
                weaponSkillTier(21) = "B+"
                weaponSkillTier(22) = "A+"
                weaponSkillTier(23) = "C+"
                weaponSkillTier(24) = "E"

            ' Thief is the only entry in the Dagger case's thiefSubJobList, so only a Thief main
            ' job lists Dancing Edge and Shark Bite.
            Case "Thief"
                weaponSkillTier(0) = "E"
                weaponSkillTier(1) = "A-"
                weaponSkillTier(2) = "D"
                weaponSkillTier(10) = "E"
                weaponSkillTier(12) = "C-"
                weaponSkillTier(13) = "C+"
                weaponSkillTier(14) = "D"
                weaponSkillTier(16) = "A+"
                weaponSkillTier(17) = "F"
                weaponSkillTier(18) = "A-"

            ' In the Great Sword case, Paladin is in all three lists. In the Sword case, it is the
            ' only job that lists Swift Blade.
            Case "Paladin"
                weaponSkillTier(1) = "C-"
                weaponSkillTier(2) = "A+"
                weaponSkillTier(3) = "B"
                weaponSkillTier(7) = "E"
                weaponSkillTier(10) = "A-"
                weaponSkillTier(11) = "A-"
                weaponSkillTier(16) = "C"
                weaponSkillTier(17) = "A+"
                weaponSkillTier(18) = "C"
                weaponSkillTier(19) = "B+"
                weaponSkillTier(20) = "C"
                weaponSkillTier(21) = "D"

            ' Dark Knight's "A+" is in slot 6, the Scythe slot. It is the only job in dkSubJobList
            ' there, so Guillotine and Cross Reaper need a Dark Knight main job.
            Case "Dark Knight"
                weaponSkillTier(1) = "C"
                weaponSkillTier(2) = "B-"
                weaponSkillTier(3) = "A-"
                weaponSkillTier(4) = "B-"
                weaponSkillTier(5) = "B-"
                weaponSkillTier(6) = "A+"
                weaponSkillTier(10) = "C-"
                weaponSkillTier(13) = "E"
                weaponSkillTier(16) = "C"
                weaponSkillTier(18) = "E"
                weaponSkillTier(22) = "C"
                weaponSkillTier(23) = "B+"
                weaponSkillTier(24) = "A-"

            ' Beastmaster's "A-" is in slot 4, the Axe slot. In the Axe case it shares
            ' warriorBSMSubJobList with Warrior, which opens Calamity and Mistral Axe for it as a
            ' main job.
            Case "Beastmaster"
                weaponSkillTier(1) = "C+"
                weaponSkillTier(2) = "E"
                weaponSkillTier(4) = "A-"
                weaponSkillTier(6) = "B-"
                weaponSkillTier(10) = "D"
                weaponSkillTier(16) = "C"
                weaponSkillTier(17) = "E"
                weaponSkillTier(18) = "C"

            ' Bard appears in both Dagger lists that test the sub job as well as the main job, in
            ' the Dagger unlock list and in the Staff unlock list. Its ranks in slots 25 to 27
            ' never reach a cap.
            Case "Bard"
                weaponSkillTier(1) = "B-"
                weaponSkillTier(2) = "C-"
                weaponSkillTier(10) = "D"
                weaponSkillTier(11) = "C+"
                weaponSkillTier(14) = "E"
                weaponSkillTier(16) = "D"
                weaponSkillTier(18) = "E"
                weaponSkillTier(25) = "C"
                weaponSkillTier(26) = "C"
                weaponSkillTier(27) = "C"

            ' Ranger is the only job in all three Archery lists, so every arrow skill, even the
            ' first, needs Ranger as the main or sub job.
            Case "Ranger"
                weaponSkillTier(1) = "B-"
                weaponSkillTier(2) = "D"
                weaponSkillTier(4) = "B-"
                weaponSkillTier(10) = "E"
                weaponSkillTier(12) = "A-"
                weaponSkillTier(13) = "A-"
                weaponSkillTier(14) = "C-"
                weaponSkillTier(16) = "E"

            ' Samurai's "A+" is in slot 9, the Great Katana slot. Samurai also appears in the Club
            ' contentJobList and the Polearm unlock list.
            Case "Samurai"
                weaponSkillTier(1) = "E"
                weaponSkillTier(2) = "C+"
                weaponSkillTier(7) = "B-"
                weaponSkillTier(9) = "A+"
                weaponSkillTier(10) = "E"
                weaponSkillTier(12) = "C+"
                weaponSkillTier(14) = "C+"
                weaponSkillTier(16) = "B+"
                weaponSkillTier(18) = "A-"

            ' Ninja is the only job that sets slot 8. In the Katana case, Blade: Jin, Blade: Ten
            ' and Blade: Ku test only the main job against "Ninja".
            Case "Ninja"
                weaponSkillTier(0) = "E"
                weaponSkillTier(1) = "C+"
                weaponSkillTier(2) = "C"
                weaponSkillTier(8) = "A-"
                weaponSkillTier(9) = "C-"
                weaponSkillTier(10) = "E"
                weaponSkillTier(12) = "E"
                weaponSkillTier(13) = "C"
                weaponSkillTier(14) = "A-"
                weaponSkillTier(16) = "A-"
                weaponSkillTier(18) = "A-"
                weaponSkillTier(28) = "A-"

            ' Dragoon's "A+" is in slot 7, the Polearm slot. It is the only job in
            ' dragoonSubJobList, which gates Skewer and Wheeling Thrust.
            Case "Dragoon"
                weaponSkillTier(1) = "E"
                weaponSkillTier(2) = "C-"
                weaponSkillTier(7) = "A+"
                weaponSkillTier(10) = "E"
                weaponSkillTier(11) = "B-"
                weaponSkillTier(16) = "C-"
                weaponSkillTier(18) = "C"

            ' Summoner's "A" is in slot 29 and never becomes a cap. Summoner appears only in the
            ' Club and Staff unlock lists.
            Case "Summoner"
                weaponSkillTier(1) = "E"
                weaponSkillTier(10) = "C+"
                weaponSkillTier(11) = "B"
                weaponSkillTier(16) = "E"
                weaponSkillTier(29) = "A"

            ' Blue Mage's capped ranks are Sword "A-" and Club "B". Blue Mage appears in the Sword
            ' paladinJobList, the Sword unlock list and the Club unlock list.
            Case "Blue Mage"
                weaponSkillTier(2) = "A-"
                weaponSkillTier(10) = "B"
                weaponSkillTier(16) = "C"
                weaponSkillTier(18) = "D"
                weaponSkillTier(30) = "A+"

            ' Corsair is in the Marksmanship contentJobList and unlock list but not in
            ' rangerSubJobList. A Corsair therefore never lists Blast Shot or Heavy Shot.
            Case "Corsair"
                weaponSkillTier(1) = "B+"
                weaponSkillTier(2) = "B-"
                weaponSkillTier(13) = "B"
                weaponSkillTier(14) = "C"
                weaponSkillTier(16) = "D"
                weaponSkillTier(18) = "A-"

            ' Puppetmaster is in the Hand-to-Hand monkJobList and thiefSubJobList but not in the
            ' "Monk"-only unlock list, so Asuran Fists never appears for it.
            Case "Puppetmaster"
                weaponSkillTier(0) = "C"
                weaponSkillTier(1) = "C-"
                weaponSkillTier(10) = "D"
                weaponSkillTier(14) = "C+"
                weaponSkillTier(15) = "B"
                weaponSkillTier(16) = "B"
                weaponSkillTier(18) = "D"
        End Select

        'Convert Skill Tiers to Weapon Skill Levels
        skillCap(0) = ReturnSkillCap(weaponSkillTier(0), playerLevel, 0)
        ' These full-level calls overwrite the sub-job caps held in skillCap. The sub cap still
        ' reaches the weapon cases because the chosen weapon's value was copied into
        ' subWeaponSkill earlier, so that copy must stay ahead of this block.
        skillCap(1) = ReturnSkillCap(weaponSkillTier(1), playerLevel, 0)
        skillCap(2) = ReturnSkillCap(weaponSkillTier(2), playerLevel, 0)
        skillCap(3) = ReturnSkillCap(weaponSkillTier(3), playerLevel, 0)
        skillCap(4) = ReturnSkillCap(weaponSkillTier(4), playerLevel, 0)
        skillCap(5) = ReturnSkillCap(weaponSkillTier(5), playerLevel, 0)
        skillCap(6) = ReturnSkillCap(weaponSkillTier(6), playerLevel, 0)
        skillCap(7) = ReturnSkillCap(weaponSkillTier(7), playerLevel, 0)
        skillCap(8) = ReturnSkillCap(weaponSkillTier(8), playerLevel, 0)
        skillCap(9) = ReturnSkillCap(weaponSkillTier(9), playerLevel, 0)
        skillCap(10) = ReturnSkillCap(weaponSkillTier(10), playerLevel, 0)
        skillCap(11) = ReturnSkillCap(weaponSkillTier(11), playerLevel, 0)
        skillCap(12) = ReturnSkillCap(weaponSkillTier(12), playerLevel, 0)
        skillCap(13) = ReturnSkillCap(weaponSkillTier(13), playerLevel, 0)

        ' Each skill reached appends "Name,", so the result keeps ascending threshold order and
        ' ends with a comma. It stays empty when the cap is below 10 or the weapon is not one of
        ' the cases.
        Dim combinedWeaponSkillList As String = ""

        'Choose type of Weapon Skill
        Select Case playerWeapon
            ' Every weapon case follows the same pattern: read the main cap from this weapon's
            ' slot, settle weaponSkillCap as the main cap, the sub cap or zero, and then test
            ' ascending thresholds. Ungated skills need only the cap; gated skills also test job
            ' names with String.Contains, which is ordinal and case-sensitive.
            Case "Hand-to-Hand"
                mainWeaponSkill = skillCap(0)
                ' Contains does a substring search on these comma-joined names, so a job matches
                ' whenever its exact name appears anywhere in the list. Entries must be spelled
                ' exactly as the job names passed in, or the gate never opens.
                Dim monkJobList As String = "Monk,Puppetmaster"
                ' Used below with the main job only, so Monk or Puppetmaster as a sub job does not
                ' unlock the skills it gates.
                Dim thiefSubJobList As String = "Monk,Puppetmaster"
                ' Only a Monk main job passes this test. "Monk".Contains("Puppetmaster") is false,
                ' so Puppetmaster is left out here.
                Dim unlockMartialArtsJobList As String = "Monk"

                ' Each Case declares its own weaponSkillCap. A Dim inside a Case block is scoped
                ' to that block, so every case can reuse the same name.
                Dim weaponSkillCap As Integer
                ' The main job's cap wins. The sub job's cap is used only when the main job's cap
                ' for this weapon is "--", and the two are never added or compared. Example: a
                ' Black Mage with a Warrior sub job on Great Axe has no slot-5 rank of its own, so
                ' the Warrior's "A+" cap at half level is used. With neither rank, the cap is 0
                ' and nothing below is added.
                If mainWeaponSkill <> "--" Then
                    ' Val reads only the leading number of the cap text and CInt turns it into an
                    ' Integer, so any trailing text in the cap is ignored.
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                ' Each check uses "greater than" one below the needed cap, so "> 9" means a cap of
                ' 10 or more. The checks run independently rather than stopping at the first miss.
                ' For example, a cap of 160 adds every ungated skill with a threshold of 150 or
                ' less.
                If weaponSkillCap > 9 Then
                    ' Example: a Puppetmaster main job with a cap of 230 gets Combo, Shoulder
                    ' Tackle, One Inch Punch, Backhand Blow, Raging Fists, Spinning Attack,
                    ' Howling Fist and Dragon Kick, but not Asuran Fists.
                    combinedWeaponSkillList = combinedWeaponSkillList & "Combo,"
                End If
                If weaponSkillCap > 39 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shoulder Tackle,"
                End If
                If weaponSkillCap > 74 Then
                    'if ( monk )
                    If monkJobList.Contains(playerJob) Or monkJobList.Contains(playerSubJob) Then
                        ' Either the main job or the sub job can open this gate, and VB's Or
                        ' evaluates both Contains calls. A Warrior with a Monk sub job and a cap
                        ' of 130 gets Combo, Shoulder Tackle, One Inch Punch, Backhand Blow and
                        ' Raging Fists. With "No Sub Job", the sub-job test never matches, because
                        ' that text is in none of these lists.
                        combinedWeaponSkillList = combinedWeaponSkillList & "One Inch Punch,"
                    End If
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Backhand Blow,"
                End If
                If weaponSkillCap > 124 Then
                    'if ( monk )
                    If monkJobList.Contains(playerJob) Or monkJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Raging Fists,"
                    End If
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Spinning Attack,"
                End If
                If weaponSkillCap > 199 Then
                    'If Job is Monk / Puppetmaster
                    If thiefSubJobList.Contains(playerJob) Then
                        ' Only playerJob is tested here, so Monk or Puppetmaster as a sub job does
                        ' not add Howling Fist or Dragon Kick.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Howling Fist,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is Monk / Puppetmaster
                    If thiefSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Dragon Kick,"
                    End If
                End If
                ' Needs a cap of 250 or more and a Monk main job.
                If weaponSkillCap > 249 Then
                    'If Job is Monk
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Asuran Fists,"
                    End If
                End If
            Case "Dagger"
                mainWeaponSkill = skillCap(1)
                ' thiefJobList gates Viper Bite, Cyclone and Energy Drain and accepts the main or
                ' the sub job. thiefSubJobList gates Dancing Edge and Shark Bite, and the third
                ' list gates Evisceration, both for the main job only.
                Dim thiefJobList As String = "Red Mage,Thief,Bard,Ranger,Ninja"
                Dim thiefSubJobList As String = "Thief"
                Dim unlockMartialArtsJobList As String = "Warrior,Red Mage,Thief,Beastmaster,Bard,Ranger,Ninja,Corsair"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                ' Example: a Thief with a cap of 230 gets all ten dagger skills. A Warrior at 230
                ' gets only Wasp Sting, Gust Slash, Shadowstitch, Energy Steal and Evisceration,
                ' because it is missing from the first list and is not a Thief.
                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Wasp Sting,"
                End If
                If weaponSkillCap > 39 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Gust Slash,"
                End If
                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shadowstitch,"
                End If
                If weaponSkillCap > 99 Then
                    'if ( Thief )
                    If thiefJobList.Contains(playerJob) Or thiefJobList.Contains(playerSubJob) Then
                        ' Example: a Warrior with a Thief sub job and a cap of 130 gets Wasp
                        ' Sting, Gust Slash, Shadowstitch, Viper Bite and Cyclone. The last two
                        ' come through the sub-job test, since Warrior itself is not in
                        ' thiefJobList.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Viper Bite,"
                    End If
                End If
                If weaponSkillCap > 124 Then
                    'if ( Thief )
                    If thiefJobList.Contains(playerJob) Or thiefJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Cyclone,"
                    End If
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Energy Steal,"
                End If
                If weaponSkillCap > 174 Then
                    'if ( Thief )
                    If thiefJobList.Contains(playerJob) Or thiefJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Energy Drain,"
                    End If
                End If
                If weaponSkillCap > 199 Then
                    'If Job is Thief
                    If thiefSubJobList.Contains(playerJob) Then
                        ' The main job alone is tested, so a Thief sub job never adds Dancing Edge
                        ' or Shark Bite.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Dancing Edge,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is Thief
                    If thiefSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Shark Bite,"
                    End If
                End If
                ' Needs a cap of 230 or more, a lower threshold than the 250 used for
                ' hand-to-hand.
                If weaponSkillCap > 229 Then
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Evisceration,"
                    End If
                End If
            Case "Sword"
                mainWeaponSkill = skillCap(2)
                ' paladinJobList gates Red Lotus Blade, Seraph Blade and Vorpal Blade for the main
                ' or sub job. paladinSubJobList gates Swift Blade, and the unlock list gates
                ' Savage Blade, both for the main job only.
                Dim paladinJobList As String = "Warrior,Paladin,Dark Knight,Blue Mage"
                Dim paladinSubJobList As String = "Paladin"
                Dim unlockMartialArtsJobList As String = "Warrior,Red Mage,Paladin,Dark Knight,Blue Mage,Corsair"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Fast Blade,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Burning Blade,"
                End If
                If weaponSkillCap > 49 Then
                    'if ( paladin )
                    If paladinJobList.Contains(playerJob) Or paladinJobList.Contains(playerSubJob) Then
                        ' Example: a Red Mage with a cap of 245 gets Fast Blade, Burning Blade,
                        ' Flat Blade, Shining Blade, Circle Blade, Spirits Within and Savage
                        ' Blade. A Paladin sub job adds Red Lotus Blade, Seraph Blade and Vorpal
                        ' Blade through this sub-job test.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Red Lotus Blade,"
                    End If
                End If
                If weaponSkillCap > 74 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Flat Blade,"
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shining Blade,"
                End If
                If weaponSkillCap > 124 Then
                    'if ( paladin )
                    If paladinJobList.Contains(playerJob) Or paladinJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Seraph Blade,"
                    End If
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Circle Blade,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Spirits Within,"
                End If
                If weaponSkillCap > 199 Then
                    'if ( paladin )
                    If paladinJobList.Contains(playerJob) Or paladinJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Vorpal Blade,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is pala
                    If paladinSubJobList.Contains(playerJob) Then
                        ' Only a Paladin main job lists Swift Blade. A Warrior at 245 gets every
                        ' other sword skill.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Swift Blade,"
                    End If
                End If
                ' Needs a cap of 240 or more and a main job from unlockMartialArtsJobList.
                If weaponSkillCap > 239 Then
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Savage Blade,"
                    End If
                End If
            Case "Great Sword"
                mainWeaponSkill = skillCap(3)
                ' Example: a Dark Knight with a cap of 260 is in all three lists and gets all nine
                ' great sword skills, from Hard Slash through Ground Strike.
                Dim paladinJobList As String = "Warrior,Paladin,Dark Knight"
                Dim paladinSubJobList As String = "Paladin,Dark Knight"
                Dim unlockMartialArtsJobList As String = "Warrior,Paladin,Dark Knight"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Hard Slash,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Power Slash,"
                End If
                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Frostbite,"
                End If
                If weaponSkillCap > 99 Then
                    'if ( paladin )
                    If paladinJobList.Contains(playerJob) Or paladinJobList.Contains(playerSubJob) Then
                        ' Either job may open this gate. A job outside the list, with a sub job
                        ' also outside it, skips Freezebite but still gets Shockwave and Crescent
                        ' Moon at their caps.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Freezebite,"
                    End If
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shockwave,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Crescent Moon,"
                End If
                If weaponSkillCap > 199 Then
                    'If Job is pala / DK
                    If paladinSubJobList.Contains(playerJob) Then
                        ' Sickle Moon and Spinning Slash test only the main job against
                        ' "Paladin,Dark Knight", so a Paladin or Dark Knight sub job does not add
                        ' them.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Sickle Moon,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is pala / DK
                    If paladinSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Spinning Slash,"
                    End If
                End If
                ' Needs a cap of 250 or more and a main job from unlockMartialArtsJobList.
                If weaponSkillCap > 249 Then
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Ground Strike,"
                    End If
                End If
            Case "Axe"
                mainWeaponSkill = skillCap(4)
                ' Example: a Ranger with a cap of 245 gets Raging Axe, Smash Axe, Gale Axe,
                ' Avalanche Axe, Rampage and Decimation. It is missing from the first two lists,
                ' and a Warrior sub job would add only Spinning Axe.
                Dim warriorDKJobList As String = "Warrior,Dark Knight,Beastmaster"
                Dim warriorBSMSubJobList As String = "Warrior,Beastmaster"
                Dim unlockMartialArtsJobList As String = "Warrior,Dark Knight,Beastmaster,Ranger"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Raging Axe,"
                End If
                If weaponSkillCap > 39 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Smash Axe,"
                End If
                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Gale Axe,"
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Avalanche Axe,"
                End If
                If weaponSkillCap > 149 Then
                    'If Warrior / DK / BST
                    If warriorDKJobList.Contains(playerJob) Or warriorDKJobList.Contains(playerSubJob) Then
                        ' This is the only axe gate that also accepts the sub job.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Spinning Axe,"
                    End If
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Rampage,"
                End If
                If weaponSkillCap > 199 Then
                    'If Job is Warrior / Beastmaster
                    If warriorBSMSubJobList.Contains(playerJob) Then
                        ' Only a Warrior or Beastmaster main job passes. A Dark Knight is in the
                        ' first and third lists but not this one, so it never lists Calamity or
                        ' Mistral Axe.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Calamity,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is Warrior / Beastmaster
                    If warriorBSMSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Mistral Axe,"
                    End If
                End If
                If weaponSkillCap > 239 Then
                    'if ( warrior / DK / BST / RNG )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Decimation,"
                    End If
                End If
            Case "Great Axe"
                mainWeaponSkill = skillCap(5)
                ' Example: a Dark Knight with a cap of 240 gets Shield Break, Iron Tempest,
                ' Sturmwind, Armor Break, Keen Edge, Weapon Break and Steel Cyclone. Raging Rush
                ' and Full Break need a Warrior main job.
                Dim warriorDKJobList As String = "Warrior,Dark Knight"
                Dim warriorSubJobList As String = "Warrior"
                Dim unlockMartialArtsJobList As String = "Warrior,Dark Knight"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shield Break,"
                End If
                If weaponSkillCap > 39 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Iron Tempest,"
                End If
                If weaponSkillCap > 69 Then
                    'If WAR/DK
                    If warriorDKJobList.Contains(playerJob) Or warriorDKJobList.Contains(playerSubJob) Then
                        ' Either job may open this gate, so a Warrior or Dark Knight sub job adds
                        ' Sturmwind to any main job with a cap of 70 or more.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Sturmwind,"
                    End If
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Armor Break,"
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Keen Edge,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Weapon Break,"
                End If
                If weaponSkillCap > 199 Then
                    'pure warrior
                    If warriorSubJobList.Contains(playerJob) Then
                        ' warriorSubJobList holds only "Warrior" and is tested against the main
                        ' job alone.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Raging Rush,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'pure warrior
                    If warriorSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Full Break,"
                    End If
                End If
                If weaponSkillCap > 239 Then
                    'if ( warrior / DK)
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Steel Cyclone,"
                    End If
                End If
            Case "Scythe"
                mainWeaponSkill = skillCap(6)
                ' Example: a Beastmaster with a cap of 240 gets Slice, Dark Harvest, Nightmare
                ' Scythe, Spinning Scythe, Vorpal Scythe and Spiral Hell. Shadow of Death needs a
                ' Warrior or Dark Knight as the main or sub job.
                Dim warriorDKJobList As String = "Warrior,Dark Knight"
                Dim dkSubJobList As String = "Dark Knight"
                Dim unlockMartialArtsJobList As String = "Warrior,Dark Knight,Beastmaster"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Slice,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Dark Harvest,"
                End If
                If weaponSkillCap > 69 Then
                    'If WAR/DK
                    If warriorDKJobList.Contains(playerJob) Or warriorDKJobList.Contains(playerSubJob) Then
                        ' This is the only scythe gate that accepts the sub job.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Shadow of Death,"
                    End If
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Nightmare Scythe,"
                End If
                If weaponSkillCap > 124 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Spinning Scythe,"
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Vorpal Scythe,"
                End If
                If weaponSkillCap > 199 Then
                    'if ( dark knights )
                    If dkSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Guillotine,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'if ( dark knights )
                    If dkSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Cross Reaper,"
                    End If
                End If
                If weaponSkillCap > 239 Then
                    'if ( warrior / DK / BST )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Spiral Hell,"
                    End If
                End If
            Case "Polearm"
                mainWeaponSkill = skillCap(7)
                ' Example: a Samurai with a cap of 240 gets Double Thrust, Thunder Thrust, Leg
                ' Sweep, Penta Thrust, Vorpal Thrust and Impulse Drive. Raiden Thrust needs a
                ' Warrior, Paladin or Dragoon as the main or sub job.
                Dim warriorPaladinJobList As String = "Warrior,Paladin,Dragoon"
                Dim dragoonSubJobList As String = "Dragoon"
                Dim unlockMartialArtsJobList As String = "Warrior,Samurai,Dragoon"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Double Thrust,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Thunder Thrust,"
                End If
                If weaponSkillCap > 69 Then
                    'if ( warrior / PLD / DRG )
                    If warriorPaladinJobList.Contains(playerJob) Or warriorPaladinJobList.Contains(playerSubJob) Then
                        ' This is the only polearm gate that also accepts the sub job.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Raiden Thrust,"
                    End If
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Leg Sweep,"
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Penta Thrust,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Vorpal Thrust,"
                End If
                If weaponSkillCap > 199 Then
                    'If Job is DRG
                    If dragoonSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Skewer,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is DRG
                    If dragoonSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Wheeling Thrust,"
                    End If
                End If

                If weaponSkillCap > 239 Then
                    'if ( warrior / SAM / DRG)
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Impulse Drive,"
                    End If
                End If
            Case "Katana"
                mainWeaponSkill = skillCap(8)
                ' All three lists hold only "Ninja". The gates below test samuraiSubJobList and
                ' unlockMartialArtsJobList, both against the main job, so a Warrior with a Ninja
                ' sub job gets at most the skills up to Blade: Ei, at a cap taken from Ninja's
                ' "A-" at half level.
                Dim samuraiJobList As String = "Ninja"
                Dim samuraiSubJobList As String = "Ninja"
                Dim unlockMartialArtsJobList As String = "Ninja"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                ' The katana skills up to a cap of 170 have no job gate, so any job with a katana
                ' rank, or with a sub job that has one, lists them.
                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Rin,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Retsu,"
                End If

                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Teki,"
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: To,"
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Chi,"
                End If
                If weaponSkillCap > 169 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Ei,"
                End If
                If weaponSkillCap > 199 Then
                    'if ( ninja )
                    If samuraiSubJobList.Contains(playerJob) Then
                        ' Only a Ninja main job passes. A Ninja sub job supplies the cap but not
                        ' this skill.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Jin,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'if ( ninja )
                    If samuraiSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Ten,"
                    End If
                End If
                If weaponSkillCap > 249 Then
                    'if ( ninja )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Blade: Ku,"
                    End If
                End If
            Case "Great Katana"
                mainWeaponSkill = skillCap(9)
                ' All three lists hold only "Samurai". For example, a Ninja main job has its own
                ' "C-" Great Katana rank, so it can list the ungated tachi skills, but Tachi:
                ' Yukikaze, Tachi: Gekko and Tachi: Kasha need a Samurai main job.
                Dim samuraiJobList As String = "Samurai"
                Dim samuraiSubJobList As String = "Samurai"
                Dim unlockMartialArtsJobList As String = "Samurai"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                ' The great katana skills up to a cap of 175 have no job gate.
                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Enpi,"
                End If
                If weaponSkillCap > 29 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Hobaku,"
                End If

                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Goten,"
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Kagero,"
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Jinpu,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Koki,"
                End If
                If weaponSkillCap > 199 Then
                    'if ( samurai )
                    If samuraiSubJobList.Contains(playerJob) Then
                        ' Only playerJob is tested, so a Samurai sub job does not open this gate.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Yukikaze,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'if ( samurai )
                    If samuraiSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Gekko,"
                    End If
                End If
                If weaponSkillCap > 249 Then
                    'if ( samurai )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Tachi: Kasha,"
                    End If
                End If
            Case "Club"
                mainWeaponSkill = skillCap(10)
                ' contentJobList gates Seraph Strike and Moonlight for the main or sub job.
                ' whiteMageSubJobList gates Judgment and Hexa Strike, and the unlock list gates
                ' Black Halo, both for the main job only.
                Dim contentJobList As String = "Warrior,White Mage,Paladin,Dark Knight,Samurai"
                Dim whiteMageSubJobList As String = "White Mage"
                Dim unlockMartialArtsJobList As String = "Warrior,Monk,White Mage,Black Mage,Paladin,Summoner,Blue Mage"
                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shining Strike,"
                End If
                If weaponSkillCap > 39 Then
                    'If Job is War / WHM / PLD / DRK / SAM
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        ' Example: a Paladin with a cap of 235 gets Shining Strike, Seraph Strike,
                        ' Brainshaker, Starlight, Moonlight, Skullbreaker, True Strike and Black
                        ' Halo. A White Mage at the same cap gets all ten club skills.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Seraph Strike,"
                    End If
                End If
                If weaponSkillCap > 69 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Brainshaker,"
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Starlight,"
                End If
                If weaponSkillCap > 124 Then
                    'If Job is War / WHM / PLD / DRK / SAM
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Moonlight,"
                    End If
                End If
                If weaponSkillCap > 149 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Skullbreaker,"
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "True Strike,"
                End If
                If weaponSkillCap > 199 Then
                    'If Job is White Mage
                    If whiteMageSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Judgment,"
                    End If
                End If
                ' Needs a cap of 220 or more, between the 200 and 230 steps used elsewhere.
                If weaponSkillCap > 219 Then
                    'If Job is White Mage
                    If whiteMageSubJobList.Contains(playerJob) Then
                        ' Hexa Strike needs the same White Mage main job as Judgment, so a White
                        ' Mage with a cap between 200 and 219 lists Judgment only.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Hexa Strike,"
                    End If
                End If
                If weaponSkillCap > 229 Then
                    'If Job is WAR / MNK / WHM / BLM / PLD / SMN / BLU
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Black Halo,"
                    End If
                End If
            Case "Staff"
                mainWeaponSkill = skillCap(11)
                ' The space before "Paladin" does not stop a match, because Contains searches for
                ' a substring rather than splitting on commas.
                Dim stockJobList As String = "Warrior,Monk,White Mage, Paladin"
                ' This list gates only Retribution and tests only the main job. It also contains
                ' Black Mage, Bard, Dragoon and Summoner, which stockJobList does not.
                Dim unlockMartialArtsJobList As String = "Warrior,Monk,White Mage,Black Mage,Paladin,Bard,Dragoon,Summoner"

                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Heavy Swing,"
                End If
                If weaponSkillCap > 39 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Rock Crusher,"
                End If
                If weaponSkillCap > 69 Then
                    'if ( warrior / monk / whm / pld )
                    If stockJobList.Contains(playerJob) Or stockJobList.Contains(playerSubJob) Then
                        ' Example: a Black Mage with a cap of 235 gets Heavy Swing, Rock Crusher,
                        ' Starburst, Shell Crusher, Full Swing, Spirit Taker and Retribution.
                        ' Earth Crusher and Sunburst need a job from stockJobList as the main or
                        ' sub job.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Earth Crusher,"
                    End If
                End If
                If weaponSkillCap > 99 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Starburst,"
                End If
                If weaponSkillCap > 149 Then
                    'if ( warrior / monk / whm / pld )
                    If stockJobList.Contains(playerJob) Or stockJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Sunburst,"
                    End If
                End If
                If weaponSkillCap > 174 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Shell Crusher,"
                End If
                If weaponSkillCap > 199 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Full Swing,"
                End If
                ' Needs a cap of 215 or more. It has no job gate, unlike most skills at this
                ' range.
                If weaponSkillCap > 214 Then
                    combinedWeaponSkillList = combinedWeaponSkillList & "Spirit Taker,"
                End If
                If weaponSkillCap > 229 Then
                    'if ( warrior / monk / whm / blm / pld / brd / drg / summ )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Retribution,"
                    End If
                End If
            Case "Archery"
                mainWeaponSkill = skillCap(12)
                ' Every archery skill is gated, even at a cap of 10. A Warrior has its own "D"
                ' rank here but lists nothing without a Ranger sub job. With one and a cap of 180,
                ' it gets Flaming Arrow, Piercing Arrow, Dulling Arrow and Sidewinder, but never
                ' Blast Arrow, Arching Arrow or Empyreal Arrow, which test the main job.
                Dim rangerJobList As String = "Ranger"
                Dim rangerSubJobList As String = "Ranger"
                Dim unlockMartialArtsJobList As String = "Ranger"
                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    'if ( ranger )
                    If rangerJobList.Contains(playerJob) Or rangerJobList.Contains(playerSubJob) Then
                        ' The main job or the sub job may open this gate. The next three arrow
                        ' skills use the same test.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Flaming Arrow,"
                    End If
                End If
                If weaponSkillCap > 39 Then
                    'if ( ranger )
                    If rangerJobList.Contains(playerJob) Or rangerJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Piercing Arrow,"
                    End If
                End If
                If weaponSkillCap > 79 Then
                    'if ( ranger )
                    If rangerJobList.Contains(playerJob) Or rangerJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Dulling Arrow,"
                    End If
                End If
                If weaponSkillCap > 174 Then
                    'if ( ranger )
                    If rangerJobList.Contains(playerJob) Or rangerJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Sidewinder,"
                    End If
                End If
                If weaponSkillCap > 199 Then
                    'If Job is Ranger
                    If rangerSubJobList.Contains(playerJob) Then
                        ' The main job alone is tested here, so the Ranger must be the main job.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Blast Arrow,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is Ranger
                    If rangerSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Arching Arrow,"
                    End If
                End If
                If weaponSkillCap > 249 Then
                    'if ( ranger )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Empyreal Arrow,"
                    End If
                End If
            Case "Marksmanship"
                mainWeaponSkill = skillCap(13)
                ' Example: a Corsair with a cap of 255 gets Hot Shot, Split Shot, Sniper Shot,
                ' Slug Shot and Detonator. Blast Shot and Heavy Shot need a Ranger main job.
                Dim contentJobList As String = "Ranger,Corsair"
                Dim rangerSubJobList As String = "Ranger"
                Dim unlockMartialArtsJobList As String = "Ranger,Corsair"
                Dim weaponSkillCap As Integer
                If mainWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(mainWeaponSkill))
                ElseIf subWeaponSkill <> "--" Then
                    weaponSkillCap = CInt(Val(subWeaponSkill))
                Else
                    weaponSkillCap = 0
                End If

                If weaponSkillCap > 9 Then
                    'if ( ranger / cor )
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        ' As in Archery, even the first skill is gated. Any job other than Ranger
                        ' or Corsair, as main or sub, lists no marksmanship skills whatever its
                        ' cap.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Hot Shot,"
                    End If
                End If
                If weaponSkillCap > 39 Then
                    'if ( ranger / cor )
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Split Shot,"
                    End If
                End If
                If weaponSkillCap > 79 Then
                    'if ( ranger / cor )
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Sniper Shot,"
                    End If
                End If
                If weaponSkillCap > 174 Then
                    'if ( ranger / cor )
                    If contentJobList.Contains(playerJob) Or contentJobList.Contains(playerSubJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Slug Shot,"
                    End If
                End If
                If weaponSkillCap > 199 Then
                    'If Job is Ranger
                    If rangerSubJobList.Contains(playerJob) Then
                        ' Only a Ranger main job passes, so a Ranger sub job adds nothing from
                        ' this point on.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Blast Shot,"
                    End If
                End If
                If weaponSkillCap > 224 Then
                    'If Job is Ranger
                    If rangerSubJobList.Contains(playerJob) Then
                        combinedWeaponSkillList = combinedWeaponSkillList & "Heavy Shot,"
                    End If
                End If
                If weaponSkillCap > 249 Then
                    'if ( ranger / COR )
                    If unlockMartialArtsJobList.Contains(playerJob) Then
                        ' Detonator needs a cap of 250 or more and a Ranger or Corsair main job.
                        ' It is the last skill appended in this case, so for such a job it ends
                        ' the list, just before the trailing comma.
                        combinedWeaponSkillList = combinedWeaponSkillList & "Detonator,"
                    End If
                End If
        End Select

        ' The trailing comma is kept.
        Return combinedWeaponSkillList
    End Function
#End Region
End Class
