' Shows a chosen chain of up to six weapons, their weapon skill labels and any checked elements as
' plain text in a rich text box. Activation reports the form to frmFFXI under "Skillchains", and
' Load resets weapons three to six and shows a prompt. PrepareSkillchainText rebuilds the whole
' text from the current control values. It writes nothing while either of two updating flags is
' set.
Partial Public Class frmSkillchains
    Inherits System.Windows.Forms.Form


    Private Sub frmSkillchains_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, not just the first, so frmFFXI hears about this form each time
        ' it regains focus.
        frmFFXI.MarkDisplayedForm("Skillchains")
    End Sub


    Private Sub frmSkillchains_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the optional weapon slots three to six are reset to their first item; the first two
        ' combos keep whatever they already hold.
        cmbWeapon3.SelectedIndex = 0
        cmbWeapon4.SelectedIndex = 0
        cmbWeapon5.SelectedIndex = 0
        cmbWeapon6.SelectedIndex = 0

        rtbDisplaySkillchains.Text = "Choose the desired weapons to display their Skillchains."

    End Sub


    ''' <summary>
    ''' Builds a weapon line, a matching weapon skill line and an optional element block into one
    ''' string, then writes it to the box in one assignment.
    ''' </summary>
    Private Sub PrepareSkillchainText()

        Dim strSkillchainInterface = ""
        ' The box is cleared before the flag check, so a call made while an update is in progress
        ' leaves it empty rather than stale.
        rtbDisplaySkillchains.Text = ""

        If UpdatingSkillchainsInterface = False And UpdatingSkillchainsInterfaceSwap = False Then


            '#### Display Selected Weapons ####

            strSkillchainInterface += cmbWeapon1.Text + " > " + cmbWeapon2.Text


            ' Each optional slot is shown only when every earlier optional slot is neither "None"
            ' nor blank. For example, weapon 3 "None" and weapon 4 set gives just "A > B". Every
            ' branch ends the line with a newline.
            If cmbWeapon3.Text <> "None" And cmbWeapon3.Text <> "" Then
                strSkillchainInterface += " > " + cmbWeapon3.Text

                If cmbWeapon4.Text <> "None" And cmbWeapon4.Text <> "" Then
                    strSkillchainInterface += " > " + cmbWeapon4.Text

                    If cmbWeapon5.Text <> "None" And cmbWeapon5.Text <> "" Then
                        strSkillchainInterface += " > " + cmbWeapon5.Text

                        If cmbWeapon6.Text <> "None" And cmbWeapon6.Text <> "" Then
                            strSkillchainInterface += " > " + cmbWeapon6.Text + vbNewLine
                        Else
                            strSkillchainInterface += vbNewLine
                        End If

                    Else
                        strSkillchainInterface += vbNewLine
                    End If

                Else
                    strSkillchainInterface += vbNewLine
                End If

            Else
                strSkillchainInterface += vbNewLine
            End If


            '#### Display Selected Weapon Skills ####

            strSkillchainInterface += lblWeaponSkill1.Text + " > " + lblWeaponSkill2.Text

            ' These checks test the weapon combos, not the skill labels, so the skill line always
            ' has the same number of entries as the weapon line above it.
            If cmbWeapon3.Text <> "None" And cmbWeapon3.Text <> "" Then
                strSkillchainInterface += " > " + lblWeaponSkill3.Text
                If cmbWeapon4.Text <> "None" And cmbWeapon4.Text <> "" Then
                    strSkillchainInterface += " > " + lblWeaponSkill4.Text
                    If cmbWeapon5.Text <> "None" And cmbWeapon5.Text <> "" Then
                        strSkillchainInterface += " > " + lblWeaponSkill5.Text
                        If cmbWeapon6.Text <> "None" And cmbWeapon6.Text <> "" Then
                            strSkillchainInterface += " > " + lblWeaponSkill6.Text + vbNewLine
                        Else
                            strSkillchainInterface += vbNewLine
                        End If
                    Else
                        strSkillchainInterface += vbNewLine
                    End If
                Else
                    strSkillchainInterface += vbNewLine
                End If
            Else
                strSkillchainInterface += vbNewLine
            End If


            '#### Display Selected Weaknesses ####

            If (chkWeaknessFire.Checked = True Or chkWeaknessWind.Checked = True Or chkWeaknessLightning.Checked = True Or _
            chkWeaknessEarth.Checked = True Or chkWeaknessIce.Checked = True Or chkWeaknessWater.Checked = True Or _
            chkWeaknessLight.Checked = True Or chkWeaknessDark.Checked = True) Then
                ' The header is preceded by a blank line and the names are indented four spaces.
                ' They always appear in this fixed order, each followed by a space, so Fire and
                ' Ice checked gives "    Fire Ice ".
                strSkillchainInterface += vbNewLine + "Monster Weakness: " + vbNewLine + Space(4)
                If chkWeaknessFire.Checked = True Then
                    strSkillchainInterface += "Fire "
                End If
                If chkWeaknessWind.Checked = True Then
                    strSkillchainInterface += "Wind "
                End If
                If chkWeaknessLightning.Checked = True Then
                    strSkillchainInterface += "Lightning "
                End If
                If chkWeaknessEarth.Checked = True Then
                    strSkillchainInterface += "Earth "
                End If
                If chkWeaknessIce.Checked = True Then
                    strSkillchainInterface += "Ice "
                End If
                If chkWeaknessWater.Checked = True Then
                    strSkillchainInterface += "Water "
                End If
                If chkWeaknessLight.Checked = True Then
                    strSkillchainInterface += "Light "
                End If
                If chkWeaknessDark.Checked = True Then
                    strSkillchainInterface += "Dark "
                End If
                strSkillchainInterface += vbNewLine

            End If

            ' A trailing newline is added whether or not the element block was written.
            strSkillchainInterface += vbNewLine

            ' Assigning Text replaces the box contents entirely and applies no formatting.
            rtbDisplaySkillchains.Text = strSkillchainInterface

        End If

    End Sub


End Class
