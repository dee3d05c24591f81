''' <summary>
''' The Skillchains screen as the toolbar shows it: chosen weapons and skills, the filters, the
''' slot swaps and the Weapon Skill Points tracker.
''' </summary>
Public Class SkillchainsTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly Screen As frmSkillchains

    Public Sub New()
        Main.tsbSkillchains.PerformClick()
        Application.DoEvents()
        ' Single throws unless exactly one Skillchains child was opened by the toolbar click.
        Screen = Main.MdiChildren.OfType(Of frmSkillchains)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    ''' <summary>
    ''' Picks a slot's weapon and checks the given skills in its pop-up list.
    ''' </summary>
    Private Sub Choose(ByVal slot As Integer, ByVal weapon As String, ParamArray skills() As String)
        ' Controls are found by building their names from the slot number. A slot with no such
        ' control gives Nothing, and setting SelectedItem on it then throws.
        CType(Screen.Controls("cmbWeapon" & slot), ComboBox).SelectedItem = weapon
        Dim list As CheckedListBox = Screen.Controls("clbWeaponSkill" & slot)
        For Each skill As String In skills
            ' Skills are looked up by their text after the weapon is set. A name not in the list
            ' gives IndexOf -1, and SetItemChecked then throws.
            list.SetItemChecked(list.Items.IndexOf(skill), True)
        Next
    End Sub

    ''' <summary>
    ''' The displayed skillchains from their first section header on, one line break per line.
    ''' </summary>
    Private Function Result() As String
        ' Carriage returns are removed so that the expected strings can use vbLf alone.
        Dim text As String = Screen.rtbDisplaySkillchains.Text.Replace(vbCr, "")
        ' With Multiline, ^ and $ match at each line, so the first line that starts with a
        ' non-space and ends in " - Level " and one digit is the header. The weapons line above
        ' it, such as "Sword > Sword", is dropped, and no header at all gives an empty string.
        Dim header As Match = Regex.Match(text, "^\S.* - Level \d$", RegexOptions.Multiline)
        Return If(header.Success, text.Substring(header.Index), "")
    End Function

    <Fact>
    Public Sub SkillListShownByMoreHidesWhenTheMouseLeavesIt()
        Choose(1, "Blue Magic")
        Screen.butWeaponSkill1More.PerformClick()
        Assert.True(Screen.clbWeaponSkill1.Visible)
        Dim list As CheckedListBox = Screen.clbWeaponSkill1

        ' Onto its own scroll bar, at the right edge, the list stays.
        Cursor.Position = Screen.PointToScreen(New Point(list.Right - 3, list.Top + list.Height \ 2))
        ' The screen decides from Cursor.Position, so the cursor is moved before OnMouseLeave is
        ' raised directly. A point 3 px inside the right edge keeps the list shown.
        Raise(list, "OnMouseLeave", EventArgs.Empty)
        Assert.True(list.Visible)
        ' At 20 px past the right edge the same event hides the list.
        Cursor.Position = Screen.PointToScreen(New Point(list.Right + 20, list.Top + list.Height \ 2))
        Raise(list, "OnMouseLeave", EventArgs.Empty)
        Assert.False(list.Visible)
    End Sub

    <Fact>
    Public Sub TwoWeaponsShowTheirLevel1AndLevel2ChainsByElement()
        Assert.True(Screen.Visible)
        Choose(1, "Sword", "Fast Blade", "Burning Blade")
        Choose(2, "Sword", "Burning Blade", "Flat Blade")

        ' The first line joins the two weapon names with " > ".
        Assert.Equal("Sword > Sword", Screen.rtbDisplaySkillchains.Lines(0))
        ' The Level 2 section comes before Level 1. Each section is a header, a blank line, chains
        ' indented four spaces, and a blank line.
        Assert.Equal("Fusion (Fire, Light) - Level 2" & vbLf & vbLf & "    Burning Blade > Flat Blade" & vbLf & vbLf &
                     "Liquefaction (Fire) - Level 1" & vbLf & vbLf & "    Fast Blade > Burning Blade" & vbLf & vbLf, Result())
    End Sub

    <Fact>
    Public Sub ThirdSlotExtendsTheChainAndStepsChooseItsLength()
        Choose(1, "Sword", "Fast Blade")
        Choose(2, "Sword", "Burning Blade")
        Choose(3, "Sword", "Flat Blade")

        ' The third skill joins the first two, and the bracketed name is the chain those two make,
        ' the same Fast Blade > Burning Blade pair listed as Liquefaction below.
        Assert.Equal("Fusion (Fire, Light) - Level 2" & vbLf & vbLf & "    Fast Blade > Burning Blade > [Liquefaction] > Flat Blade" & vbLf & vbLf &
                     "Liquefaction (Fire) - Level 1" & vbLf & vbLf & "    Fast Blade > Burning Blade" & vbLf & vbLf, Result())

        ' Turning off three-step chains removes the Flat Blade line and keeps the two-step one.
        Screen.chkSkillchainsSteps3.Checked = False
        Assert.DoesNotContain("Flat Blade", Result())
        Assert.Contains("    Fast Blade > Burning Blade", Result())
    End Sub

    <Fact>
    Public Sub LevelAndWeaknessFiltersNarrowTheResult()
        Choose(1, "Sword", "Fast Blade", "Burning Blade")
        Choose(2, "Sword", "Burning Blade", "Flat Blade")

        ' With Level 2 off, the Fusion section disappears and only Liquefaction remains.
        Screen.chkLevel2.Checked = False
        Assert.Equal("Liquefaction (Fire) - Level 1" & vbLf & vbLf & "    Fast Blade > Burning Blade" & vbLf & vbLf, Result())

        Screen.chkLevel2.Checked = True
        ' Light weakness keeps Fusion, whose elements include Light, and drops Liquefaction, which
        ' is Fire only.
        Screen.chkWeaknessLight.Checked = True
        Assert.Equal("Fusion (Fire, Light) - Level 2" & vbLf & vbLf & "    Burning Blade > Flat Blade" & vbLf & vbLf, Result())

        ' A calculator whose weakness settings are never set filters by none.
        Dim calculator As New SkillchainCalculator With {.SCStepsSetting = {True, True, True, True, True}}
        Dim chains As New SkillchainCalculatorResult
        ' Each row holds a weapon and its skills as one comma-separated string with a trailing
        ' comma, which mirrors the two slots chosen above.
        calculator.ReturnSkillchains({{"Sword", "Fast Blade,Burning Blade,"}, {"Sword", "Burning Blade,Flat Blade,"}}, chains)
        Assert.Contains("Fusion (Fire, Light) - Level 2", chains.ToString())
    End Sub

    <Fact>
    Public Sub LightChainClosedByLightIsDoubleLightAndByAeonicLightRadiance()
        Choose(1, "Sword", "Chant du Cygne (E)")
        Choose(2, "Hand-to-Hand", "Victory Smite (E)")
        Choose(3, "Hand-to-Hand", "Victory Smite (E)", "Shijin Spiral (MM)", "Shijin Spiral (MM) (2/3K)")
        Dim doubleLight As String = "Double Light (Fire, Wind, Lightning, Light) - Level 3" & vbLf & vbLf &
                                    "    Chant du Cygne (E) > Victory Smite (E) > [Light] > Victory Smite (E)" & vbLf
        ' The doubleLight text ends in one line break, so one more vbLf supplies the blank line
        ' before the next header.
        Assert.StartsWith(doubleLight & vbLf & "Light (Fire, Wind, Lightning, Light) - Level 3", Result())

        ' Both Level 4 boxes are needed for Radiance, which is then listed ahead of Double Light.
        ' Both Shijin Spiral entries close the same chain.
        Screen.chkLevel4.Checked = True
        Screen.chkLevel4AM.Checked = True
        Assert.StartsWith("Radiance (Fire, Wind, Lightning, Light) - Level 4" & vbLf & vbLf &
                          "    Chant du Cygne (E) > Victory Smite (E) > [Light] > Shijin Spiral (MM)" & vbLf &
                          "    Chant du Cygne (E) > Victory Smite (E) > [Light] > Shijin Spiral (MM) (2/3K)" & vbLf & vbLf & doubleLight, Result())
    End Sub

    <Fact>
    Public Sub SwapsMoveWeaponsAndChosenSkillsBetweenSlots()
        Choose(1, "BST Jug Pet")
        Choose(2, "Sword", "Flat Blade")
        ' The swap exchanges the weapons and checked skills of slots 1 and 2, and slot 1's label
        ' then reads Custom.
        Screen.butSCSwapWeapons.PerformClick()
        Assert.Equal("Sword", Screen.cmbWeapon1.SelectedItem)
        Assert.Equal("BST Jug Pet", Screen.cmbWeapon2.SelectedItem)
        Assert.Equal({"Flat Blade"}, Screen.clbWeaponSkill1.CheckedItems.Cast(Of String)())
        Assert.Equal("Custom", Screen.lblWeaponSkill1.Text)

        ' Dropping slot label 1 on slot label 3.
        Choose(3, "Dagger", "Viper Bite")
        ' The drag data "1" names the source slot, so dropping it on label 3 exchanges slots 1 and
        ' 3, weapons and checked skills alike.
        Raise(Screen.lblWeaponSkillNumber3, "OnDragDrop", New DragEventArgs(New DataObject("1"), 0, 0, 0, DragDropEffects.Link, DragDropEffects.Link))
        Assert.Equal("Dagger", Screen.cmbWeapon1.SelectedItem)
        Assert.Equal("Sword", Screen.cmbWeapon3.SelectedItem)
        Assert.Equal({"Viper Bite"}, Screen.clbWeaponSkill1.CheckedItems.Cast(Of String)())
        Assert.Equal({"Flat Blade"}, Screen.clbWeaponSkill3.CheckedItems.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub PointsTrackerTotalsAndSavesThroughTheMainWindow()
        Screen.numLESolo.Value = 10
        Screen.numLELevel1.Value = 4
        Screen.numLELevel2.Value = 2
        Screen.numLELevel3.Value = 1
        Screen.txtLEInput.Text = "300"
        ' The expected numbers fit weights of 1, 2, 3 and 5: 10×1 + 4×2 + 2×3 + 1×5 = 29.
        Assert.Equal("29", Screen.lblLETotal.Text)
        ' The 300 row fits 300 - 29 = 271 divided by the same weights and rounded up: 271/2 =
        ' 135.5 gives 136, 271/3 ≈ 90.3 gives 91, and 271/5 = 54.2 gives 55.
        Assert.Equal({"271", "136", "91", "55"}, {Screen.lblLE300Solo.Text, Screen.lblLE300Level1.Text, Screen.lblLE300Level2.Text, Screen.lblLE300Level3.Text})

        ' A new GUID gives each run its own file in the temp folder.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ffc")
        Try
            ' Save opens a modal file dialog, so AnswerFileDialog fills in the path from a timer
            ' while the click is still running.
            AnswerFileDialog(file, Sub() Main.tsbSave.PerformClick())
            ' The file holds a header line followed by the four counts in solo, Level 1, Level 2,
            ' Level 3 order.
            Assert.Equal({"2.22Latent", "10", "4", "2", "1"}, System.IO.File.ReadAllLines(file))

            Main.tsmiClearAll.PerformClick()
            Assert.Equal("0", Screen.lblLETotal.Text)

            ' Opening the saved file after Clear All brings the total back to 29.
            AnswerFileDialog(file, Sub() Main.tsbOpen.PerformClick())
            Assert.Equal("29", Screen.lblLETotal.Text)

            System.IO.File.WriteAllLines(file, {"2.22Latent", "ten", "0", "0", "0"})
            ' A count that is not a number goes to the same Open path, and Record.Exception
            ' captures anything that load throws instead of failing the test.
            Record.Exception(Sub() AnswerFileDialog(file, Sub() Main.tsbOpen.PerformClick()))
            System.IO.File.WriteAllLines(file, {"2.22Latent"})
        Finally
            ' Finally removes the temp file even when an assertion above fails.
            System.IO.File.Delete(file)
        End Try
    End Sub

End Class
