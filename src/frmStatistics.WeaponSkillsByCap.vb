' Works out which weapon skills a character can use with a given weapon by borrowing the form's
' skill-cap controls as a calculator. DetermineWeaponSkills writes the character's level and job
' into the skill-cap level text box and job combo box, then reads the cap shown in the chosen
' weapon's label. When a sub job is given, it reads the label a second time with half the level
' and the sub job selected. The first reading that is not "--" becomes a number and is checked
' against a ladder of thresholds, some limited to job lists, to build a list of skill names where
' each name ends in a comma. Before returning, it puts the text box and combo box back to the
' values they held on entry.
Partial Public Class frmStatistics
    Inherits Form

#Region "Attributes"

    ''' <summary>
    ''' Returns every unlocked skill for playerWeapon in ascending threshold order, each name
    ''' followed by a comma, so the text always ends in a comma when it is not empty. It returns an
    ''' empty string when playerWeapon matches none of the Case labels or when the cap found is
    ''' below 10. Weapon and job names are matched as exact text against the Case labels, so a name
    ''' spelled differently falls through its Select without effect.
    ''' </summary>
    Private Function DetermineWeaponSkills(ByVal playerWeapon As String, ByVal playerLevel As Integer, ByVal playerJob As String, ByVal playerSubJob As String) As String
        ' slashWS is the weapon label read with the main job at full level. subJobSkill is the
        ' same label read again after the sub-job inputs are applied. subJobSkill is consulted
        ' only when slashWS is "--".
        Dim slashWS, subJobSkill As String
        ' levelCap is an Integer, so the Double returned by Val is converted when it is assigned,
        ' and every threshold comparison below works on whole numbers.
        Dim levelCap As Integer
        ' The three comma-joined job lists are reset in each weapon case. The list in
        ' whiteMageJobs is tested against both the main job and the sub job. The lists in
        ' warriorJobs and monkJobs are tested against the main job only. Every test uses
        ' String.Contains, which matches any substring, so a list is not split into separate
        ' entries before the check.
        Dim whiteMageJobs, warriorJobs, monkJobs As String
        Dim currentSkillCapsLevel As String = Me.txtStatisticsSkillCapsLevel.Text
        Dim currentSkillCapsJob As Integer = Me.cmbStatisticsSkillCapsJob.SelectedIndex

        ' The Integer level is converted to text by assignment, so 75 becomes "75". This is set
        ' before any weapon case runs, so the first label read in each case reflects the main job
        ' at full level.
        Me.txtStatisticsSkillCapsLevel.Text = playerLevel
        ' Maps each of the 18 job names to a fixed combo box position from 0 to 17, which must
        ' match the order of the items in cmbStatisticsSkillCapsJob. A job name that matches no
        ' Case leaves the previous selection in place, and the label is then read with whatever
        ' job was already selected.
        Select Case playerJob
            Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
            Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
            Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
            Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
            Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
            Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
            Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
            Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
            Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
            Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
            Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
            Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
            Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
            Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
            Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
            Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
            Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
            Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
        End Select
        ' Assigning to the function name uses it as the accumulator for the result. Starting it
        ' empty is what makes an unknown weapon, or a cap below every threshold, return "".
        DetermineWeaponSkills = ""
        ' Every weapon case follows the same steps: read the label for the main job, set the job
        ' lists, optionally switch to the sub job at half level and read again, choose a cap, then
        ' append skills whose thresholds the cap exceeds.
        Select Case playerWeapon
            ' Hand-to-Hand is the only case that qualifies its label with Me; the other cases
            ' reach their labels without it, which refers to the same form instance.
            Case "Hand-to-Hand"
                slashWS = Me.lblStatisticsSkillCapsHandtoHand.Text
                ' Here the list in whiteMageJobs and the one in warriorJobs are identical, so both
                ' the main-or-sub tests and the main-only tests look for the same two jobs.
                whiteMageJobs = "Monk,Puppetmaster"
                warriorJobs = "Monk,Puppetmaster"
                monkJobs = "Monk"

                ' "No Sub Job" is the only value that skips the second reading. Any other text
                ' halves the level, even text that matches none of the sub-job Case labels below.
                If playerSubJob <> "No Sub Job" Then
                    ' In VB, "/" produces a Double, so Math.Floor is needed to drop the fraction.
                    ' A level of 75 gives Floor(37.5) = 37, and a level of 1 gives 0.
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    ' This uses the same name-to-index table as the main job, so both readings use
                    ' the same combo positions.
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                subJobSkill = lblStatisticsSkillCapsHandtoHand.Text
                ' The main-job cap wins whenever it is anything other than "--". The sub-job cap
                ' is used only as a fallback. If both are "--", the cap is 0 and no skill in this
                ' case is added.
                If slashWS <> "--" Then
                    ' Val reads leading numeric characters and stops at the first character it
                    ' cannot use, so "230" gives 230 and text with no leading digits gives 0. A
                    ' cap of 0 unlocks nothing.
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Thresholds are written as "greater than n", so "> 9" means a cap of 10 or more.
                ' A cap of exactly 9 unlocks nothing here.
                If levelCap > 9 Then DetermineWeaponSkills &= "Combo,"
                If levelCap > 39 Then DetermineWeaponSkills &= "Shoulder Tackle,"
                ' Entries gated by the list in whiteMageJobs pass when either the main job or the
                ' sub job is in the list, so a qualifying sub job alone can unlock them.
                If levelCap > 74 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "One Inch Punch,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Backhand Blow,"
                If levelCap > 124 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Raging Fists,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Spinning Attack,"
                ' Entries gated by warriorJobs or monkJobs look only at playerJob, so a sub job
                ' never unlocks them even when it appears in the list.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Howling Fist,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Dragon Kick,"
                ' Worked example: a Monk with a cap of 250 passes every threshold and is in all
                ' three lists. The result is all nine names, from "Combo," to "Asuran Fists,".
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Asuran Fists,"
            ' Dagger uses a wider list in monkJobs than in warriorJobs, so its final entry can
            ' reach jobs that the two entries before it cannot.
            Case "Dagger"
                slashWS = lblStatisticsSkillCapsDagger.Text
                ' Thief appears in all three Dagger lists. Red Mage appears in the list in
                ' whiteMageJobs and the one in monkJobs, but not in warriorJobs.
                whiteMageJobs = "Red Mage,Thief,Bard,Ranger,Ninja"
                warriorJobs = "Thief"
                monkJobs = "Warrior,Red Mage,Thief,Beastmaster,Bard,Ranger,Ninja,Corsair"
                ' This block is the same sub-job reading used in every weapon case. Only the label
                ' read after it changes from case to case.
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' If the main-job read gave "--" and this read gives "150", then levelCap becomes
                ' 150 through the ElseIf branch below.
                subJobSkill = lblStatisticsSkillCapsDagger.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Worked example: a Thief main job with a cap of 230 passes every Dagger test.
                ' Viper Bite, Cyclone and Energy Drain pass because Thief is in whiteMageJobs.
                ' Dancing Edge and Shark Bite pass because Thief is in warriorJobs. Evisceration
                ' passes because 230 > 229 and Thief is in monkJobs, so ten names are returned.
                If levelCap > 9 Then DetermineWeaponSkills &= "Wasp Sting,"
                If levelCap > 39 Then DetermineWeaponSkills &= "Gust Slash,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Shadowstitch,"
                ' For a Warrior/Ninja with a Dagger cap of 125, the Ninja sub job satisfies this
                ' list, so Viper Bite and Cyclone are added even though Warrior is not listed.
                If levelCap > 99 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Viper Bite,"
                If levelCap > 124 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Cyclone,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Energy Steal,"
                If levelCap > 174 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Energy Drain,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Dancing Edge,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Shark Bite,"
                ' Evisceration needs a cap above 229, a lower bar than the 250-and-up final
                ' entries used by several other weapons.
                If levelCap > 229 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Evisceration,"
            ' Sword uses the most thresholds of any case: eleven tiers starting at a cap of 10.
            Case "Sword"
                slashWS = lblStatisticsSkillCapsSword.Text
                ' Warrior, Paladin, Dark Knight and Blue Mage unlock the main-or-sub Sword
                ' entries. Only Paladin unlocks Swift Blade.
                whiteMageJobs = "Warrior,Paladin,Dark Knight,Blue Mage"
                warriorJobs = "Paladin"
                monkJobs = "Warrior,Red Mage,Paladin,Dark Knight,Blue Mage,Corsair"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' As in every case, this second read of the same label only matters when the first
                ' returned "--".
                subJobSkill = lblStatisticsSkillCapsSword.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' A Sword cap of 30 unlocks Fast Blade and Burning Blade and nothing more, since
                ' the next test needs more than 49.
                If levelCap > 9 Then DetermineWeaponSkills &= "Fast Blade,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Burning Blade,"
                ' Worked example: a Red Mage/Warrior with a cap of 50 gets Red Lotus Blade,
                ' because the Warrior sub job is in the list even though Red Mage is not.
                If levelCap > 49 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Red Lotus Blade,"
                If levelCap > 74 Then DetermineWeaponSkills &= "Flat Blade,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Shining Blade,"
                If levelCap > 124 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Seraph Blade,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Circle Blade,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Spirits Within,"
                ' Vorpal Blade uses the main-or-sub list, while Swift Blade below checks the main
                ' job alone against a different list.
                If levelCap > 199 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Vorpal Blade,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Swift Blade,"
                ' Savage Blade needs a cap of at least 240, and the list includes Red Mage and
                ' Corsair, which the earlier gated Sword entries do not.
                If levelCap > 239 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Savage Blade,"
            ' For Great Sword, Warrior, Paladin and Dark Knight form both the main-or-sub list and
            ' the final-entry list. Warrior is left out of the 200 and 225 tiers.
            Case "Great Sword"
                slashWS = lblStatisticsSkillCapsGreatSword.Text
                whiteMageJobs = "Warrior,Paladin,Dark Knight"
                warriorJobs = "Paladin,Dark Knight"
                monkJobs = "Warrior,Paladin,Dark Knight"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' The pattern is unchanged: this value only replaces a main-job "--".
                subJobSkill = lblStatisticsSkillCapsGreatSword.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The ungated Great Sword tiers sit at 10, 30, 70, 150 and 175, so a cap of 175
                ' with no listed job yields five names.
                If levelCap > 9 Then DetermineWeaponSkills &= "Hard Slash,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Power Slash,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Frostbite,"
                ' Freezebite is the only Great Sword entry that a sub job can unlock.
                If levelCap > 99 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Freezebite,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Shockwave,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Crescent Moon,"
                ' Worked example: a Dark Knight with a cap of 225 gets Sickle Moon and Spinning
                ' Slash, but not Ground Strike, which needs more than 249.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Sickle Moon,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Spinning Slash,"
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Ground Strike,"
            ' For Axe, Beastmaster appears in all three lists. Ranger appears only in the list for
            ' the final entry.
            Case "Axe"
                slashWS = lblStatisticsSkillCapsAxe.Text
                whiteMageJobs = "Warrior,Dark Knight,Beastmaster"
                warriorJobs = "Warrior,Beastmaster"
                monkJobs = "Warrior,Dark Knight,Beastmaster,Ranger"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' As in the other cases, this read is used only when the main-job label text is
                ' exactly "--".
                subJobSkill = lblStatisticsSkillCapsAxe.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Axe has four ungated tiers in a row (10, 40, 70 and 100), so even a job in none
                ' of the lists gets four names at a cap of 100.
                If levelCap > 9 Then DetermineWeaponSkills &= "Raging Axe,"
                If levelCap > 39 Then DetermineWeaponSkills &= "Smash Axe,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Gale Axe,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Avalanche Axe,"
                ' Spinning Axe sits at the 150 tier and is the only Axe entry a sub job can
                ' unlock.
                If levelCap > 149 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Spinning Axe,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Rampage,"
                ' Calamity and Mistral Axe require the main job to be Warrior or Beastmaster.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Calamity,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Mistral Axe,"
                ' Worked example: a Ranger main job with a cap of 240 passes only the ungated
                ' tiers plus this one, because Ranger is in monkJobs alone.
                If levelCap > 239 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Decimation,"
            ' Great Axe lists only Warrior and Dark Knight, with Warrior alone unlocking the 200
            ' and 225 tiers.
            Case "Great Axe"
                slashWS = lblStatisticsSkillCapsGreatAxe.Text
                whiteMageJobs = "Warrior,Dark Knight"
                warriorJobs = "Warrior"
                monkJobs = "Warrior,Dark Knight"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' This follows the same fallback rule as every weapon: the sub-job reading is used
                ' only if the main-job reading is "--".
                subJobSkill = lblStatisticsSkillCapsGreatAxe.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The ungated Great Axe tiers are 10, 40, 100, 150 and 175.
                If levelCap > 9 Then DetermineWeaponSkills &= "Shield Break,"
                If levelCap > 39 Then DetermineWeaponSkills &= "Iron Tempest,"
                ' Sturmwind at the 70 tier accepts Warrior or Dark Knight as either the main job
                ' or the sub job.
                If levelCap > 69 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Sturmwind,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Armor Break,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Keen Edge,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Weapon Break,"
                ' Worked example: a Dark Knight with a cap of 230 misses Raging Rush and Full
                ' Break because it is not in warriorJobs, but would reach Steel Cyclone once the
                ' cap exceeds 239.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Raging Rush,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Full Break,"
                If levelCap > 239 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Steel Cyclone,"
            ' For Scythe, Dark Knight alone unlocks the 200 and 225 tiers. Beastmaster is added
            ' only for the last entry.
            Case "Scythe"
                slashWS = lblStatisticsSkillCapsScythe.Text
                whiteMageJobs = "Warrior,Dark Knight"
                warriorJobs = "Dark Knight"
                monkJobs = "Warrior,Dark Knight,Beastmaster"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' This is the same single-label re-read used by each case, taken with the sub-job
                ' settings applied.
                subJobSkill = lblStatisticsSkillCapsScythe.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Scythe has more ungated tiers than most weapons: 10, 30, 100, 125 and 150.
                If levelCap > 9 Then DetermineWeaponSkills &= "Slice,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Dark Harvest,"
                ' Shadow of Death at the 70 tier is the only Scythe entry that Warrior can unlock
                ' through a sub job.
                If levelCap > 69 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Shadow of Death,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Nightmare Scythe,"
                If levelCap > 124 Then DetermineWeaponSkills &= "Spinning Scythe,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Vorpal Scythe,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Guillotine,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Cross Reaper,"
                ' Worked example: a Beastmaster with a cap of 240 gets Slice, Dark Harvest,
                ' Nightmare Scythe, Spinning Scythe, Vorpal Scythe and Spiral Hell, which is six
                ' names.
                If levelCap > 239 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Spiral Hell,"
            ' For Polearm, Dragoon is the only job in warriorJobs. Samurai appears only in the
            ' list for the final entry.
            Case "Polearm"
                slashWS = lblStatisticsSkillCapsPolearm.Text
                whiteMageJobs = "Warrior,Paladin,Dragoon"
                warriorJobs = "Dragoon"
                monkJobs = "Warrior,Samurai,Dragoon"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' The sub-job reading only takes effect here when the main-job Polearm label shows
                ' "--".
                subJobSkill = lblStatisticsSkillCapsPolearm.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The Polearm ladder uses the same thresholds as Great Axe for its ungated tiers:
                ' 10, 30, 100, 150 and 175.
                If levelCap > 9 Then DetermineWeaponSkills &= "Double Thrust,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Thunder Thrust,"
                ' Raiden Thrust at the 70 tier can be unlocked by a Warrior, Paladin or Dragoon
                ' sub job.
                If levelCap > 69 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Raiden Thrust,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Leg Sweep,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Penta Thrust,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Vorpal Thrust,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Skewer,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Wheeling Thrust,"
                ' Worked example: a Samurai with a cap of 240 gets the five ungated names plus
                ' Impulse Drive, but not Skewer or Wheeling Thrust.
                If levelCap > 239 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Impulse Drive,"
            ' For Katana, all three lists are just Ninja, and the main-or-sub list is never
            ' consulted in this case.
            Case "Katana"
                slashWS = lblStatisticsSkillCapsKatana.Text
                whiteMageJobs = "Ninja"
                warriorJobs = "Ninja"
                monkJobs = "Ninja"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' As in the other cases, a value other than "--" from the earlier read makes this
                ' one irrelevant.
                subJobSkill = lblStatisticsSkillCapsKatana.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Katana has six ungated tiers, ending at Blade: Ei above 169, so any job with a
                ' cap of 170 gets six names.
                If levelCap > 9 Then DetermineWeaponSkills &= "Blade: Rin,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Blade: Retsu,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Blade: Teki,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Blade: To,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Blade: Chi,"
                If levelCap > 169 Then DetermineWeaponSkills &= "Blade: Ei,"
                ' Blade: Jin and Blade: Ten require the main job to be Ninja.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Blade: Jin,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Blade: Ten,"
                ' Worked example: a Ninja with a cap of 250 gets all nine Katana names.
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Blade: Ku,"
            ' For Great Katana, all three lists are just Samurai, and like Katana this case never
            ' tests the sub job against a list.
            Case "Great Katana"
                slashWS = lblStatisticsSkillCapsGreatKatana.Text
                whiteMageJobs = "Samurai"
                warriorJobs = "Samurai"
                monkJobs = "Samurai"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' This re-read only matters when the main-job Great Katana label reads "--".
                subJobSkill = lblStatisticsSkillCapsGreatKatana.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The six ungated Great Katana tiers are 10, 30, 70, 100, 150 and 175.
                If levelCap > 9 Then DetermineWeaponSkills &= "Tachi: Enpi,"
                If levelCap > 29 Then DetermineWeaponSkills &= "Tachi: Hobaku,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Tachi: Goten,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Tachi: Kagero,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Tachi: Jinpu,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Tachi: Koki,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Tachi: Yukikaze,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Tachi: Gekko,"
                ' Worked example: a Samurai with a cap of 250 gets all nine names, while any other
                ' job at the same cap gets six.
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Tachi: Kasha,"
            ' For Club, the list for the final entry is the broadest, including Monk, Black Mage,
            ' Summoner and Blue Mage. Only White Mage unlocks the 200 and 220 tiers.
            Case "Club"
                slashWS = lblStatisticsSkillCapsClub.Text
                whiteMageJobs = "Warrior,White Mage,Paladin,Dark Knight,Samurai"
                warriorJobs = "White Mage"
                monkJobs = "Warrior,Monk,White Mage,Black Mage,Paladin,Summoner,Blue Mage"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' The usual fallback to the sub-job reading applies only when the first read is
                ' "--".
                subJobSkill = lblStatisticsSkillCapsClub.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' A Club cap of 10 gives just Shining Strike, because the next test at 40 is gated
                ' by a job list.
                If levelCap > 9 Then DetermineWeaponSkills &= "Shining Strike,"
                ' Seraph Strike at the 40 tier can come from a sub job. A Warrior main job or sub
                ' job qualifies here.
                If levelCap > 39 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Seraph Strike,"
                If levelCap > 69 Then DetermineWeaponSkills &= "Brainshaker,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Starlight,"
                If levelCap > 124 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Moonlight,"
                If levelCap > 149 Then DetermineWeaponSkills &= "Skullbreaker,"
                If levelCap > 174 Then DetermineWeaponSkills &= "True Strike,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Judgment,"
                ' Hexa Strike sits at the 220 tier rather than the 225 tier used for the second
                ' main-only entry of most weapons.
                If levelCap > 219 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Hexa Strike,"
                ' Worked example: a White Mage with a cap of 230 is in all three Club lists and
                ' gets all ten names.
                If levelCap > 229 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Black Halo,"
            ' For Staff, the tiers at 200 and 215 have no job gate, so any job with a high enough
            ' cap reaches them.
            Case "Staff"
                slashWS = lblStatisticsSkillCapsStaff.Text
                ' Because the test is a substring check, "Paladin" still matches this list even
                ' though its entry follows a comma and a space.
                whiteMageJobs = "Warrior,Monk,White Mage, Paladin"
                warriorJobs = "None"
                monkJobs = "Warrior,Monk,White Mage,Black Mage,Paladin,Bard,Dragoon,Summoner"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                subJobSkill = lblStatisticsSkillCapsStaff.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The ungated Staff tiers are 10, 40, 100, 175, 200 and 215.
                If levelCap > 9 Then DetermineWeaponSkills &= "Heavy Swing,"
                If levelCap > 39 Then DetermineWeaponSkills &= "Rock Crusher,"
                ' Earth Crusher and Sunburst are the only Staff entries a sub job can unlock.
                If levelCap > 69 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Earth Crusher,"
                If levelCap > 99 Then DetermineWeaponSkills &= "Starburst,"
                If levelCap > 149 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Sunburst,"
                If levelCap > 174 Then DetermineWeaponSkills &= "Shell Crusher,"
                If levelCap > 199 Then DetermineWeaponSkills &= "Full Swing,"
                If levelCap > 214 Then DetermineWeaponSkills &= "Spirit Taker,"
                ' Worked example: a Bard with a cap of 230 gets the six ungated names plus
                ' Retribution, because Bard is in monkJobs.
                If levelCap > 229 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Retribution,"
            ' For Archery, every entry is gated by a job list, so a job outside those lists gets
            ' nothing regardless of its cap.
            Case "Archery"
                slashWS = lblStatisticsSkillCapsArchery.Text
                whiteMageJobs = "Ranger"
                warriorJobs = "Ranger"
                monkJobs = "Ranger"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' As with the other weapons, this reading replaces the main-job value only when
                ' that value is "--".
                subJobSkill = lblStatisticsSkillCapsArchery.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' The first four Archery entries test Ranger against either the main job or the
                ' sub job, so a character with a Ranger sub job can gain them.
                If levelCap > 9 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Flaming Arrow,"
                If levelCap > 39 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Piercing Arrow,"
                If levelCap > 79 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Dulling Arrow,"
                If levelCap > 174 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Sidewinder,"
                ' Blast Arrow and Arching Arrow require Ranger as the main job.
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Blast Arrow,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Arching Arrow,"
                ' Worked example: a Warrior/Ranger with a cap of 180 gets Flaming Arrow, Piercing
                ' Arrow, Dulling Arrow and Sidewinder through the sub job, and nothing after that.
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Empyreal Arrow,"
            ' For Marksmanship, every entry is gated. Corsair shares the main-or-sub entries and
            ' the final entry with Ranger, but not the 200 and 225 tiers.
            Case "Marksmanship"
                slashWS = lblStatisticsSkillCapsMarksmanship.Text
                whiteMageJobs = "Ranger,Corsair"
                warriorJobs = "Ranger"
                monkJobs = "Ranger,Corsair"
                If playerSubJob <> "No Sub Job" Then
                    Me.txtStatisticsSkillCapsLevel.Text = Math.Floor(playerLevel / 2).ToString
                    Select Case playerSubJob
                        Case "Warrior" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 0
                        Case "Monk" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 1
                        Case "White Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 2
                        Case "Black Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 3
                        Case "Red Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 4
                        Case "Thief" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 5
                        Case "Paladin" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 6
                        Case "Dark Knight" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 7
                        Case "Beastmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 8
                        Case "Bard" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 9
                        Case "Ranger" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 10
                        Case "Samurai" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 11
                        Case "Ninja" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 12
                        Case "Dragoon" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 13
                        Case "Summoner" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 14
                        Case "Blue Mage" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 15
                        Case "Corsair" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 16
                        Case "Puppetmaster" : Me.cmbStatisticsSkillCapsJob.SelectedIndex = 17
                    End Select
                End If
                ' This reading is used only when the main-job Marksmanship label is "--".
                subJobSkill = lblStatisticsSkillCapsMarksmanship.Text
                If slashWS <> "--" Then
                    levelCap = Val(slashWS)
                ElseIf subJobSkill <> "--" Then
                    levelCap = Val(subJobSkill)
                Else
                    levelCap = 0
                End If
                ' Hot Shot, Split Shot, Sniper Shot and Slug Shot follow the same 10/40/80/175
                ' ladder as the first four Archery entries.
                If levelCap > 9 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Hot Shot,"
                If levelCap > 39 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Split Shot,"
                If levelCap > 79 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Sniper Shot,"
                If levelCap > 174 AndAlso (whiteMageJobs.Contains(playerJob) Or whiteMageJobs.Contains(playerSubJob)) Then DetermineWeaponSkills &= "Slug Shot,"
                If levelCap > 199 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Blast Shot,"
                If levelCap > 224 AndAlso warriorJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Heavy Shot,"
                ' Worked example: a Corsair with a cap of 250 gets the four main-or-sub names and
                ' Detonator, but not Blast Shot or Heavy Shot.
                If levelCap > 249 AndAlso monkJobs.Contains(playerJob) Then DetermineWeaponSkills &= "Detonator,"
        End Select
        ' Restoring the saved text and index returns the skill-cap controls to how the user left
        ' them, after all the temporary values written above.
        Me.txtStatisticsSkillCapsLevel.Text = currentSkillCapsLevel
        Me.cmbStatisticsSkillCapsJob.SelectedIndex = currentSkillCapsJob
        ' The accumulated text ends in a comma whenever at least one skill was added, so callers
        ' splitting on commas get an empty last element.
        Return DetermineWeaponSkills
    End Function
#End Region

End Class
