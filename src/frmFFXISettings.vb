''' <summary>
''' Edits the game's graphics, sound and startup options, which are stored as numbered values under
''' one HKEY_LOCAL_MACHINE registry key, and keeps the resolution lines of a launcher.ini in step
''' with them. ApplySettings copies the controls into the registry and LoadSettings copies them back
''' out, using mirrored value mappings. SettingsSave and SettingsOpen move the same controls to and
''' from a text file whose first line names its format. Presets, ClearSettings and the check-box
''' handlers only change controls, and nothing is written until ApplySettings or an INI save runs.
''' The selected launcher.ini path is held in lblSettingsWindowerINI.Text, where "No launcher.ini
''' Selected" means no file, so ReadWindowerINI must pick a file before ApplySettings or
''' SaveWindowerINI will write one.
''' </summary>
Public Class frmFFXISettings

    ''' <summary>
    ''' Runs every time the form becomes active, not only when it is first shown, so
    ''' frmFFXI.MarkDisplayedForm receives "FFXI Settings" again each time the user switches back to
    ''' this window.
    ''' </summary>
    Private Sub frmFFXISettings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        frmFFXI.MarkDisplayedForm("FFXI Settings")
    End Sub

    ''' <summary>
    ''' Trims the form before it is shown. The tab in tabFFXISettingsSettingsGuide is removed unless
    ''' ffcGeneral.IsFFCBetaVersion returns True, and the registry controls are locked when the
    ''' process lacks Administrator rights.
    ''' </summary>
    Private Sub frmFFXISettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Check a boolean value to see if Beta settings are active.
        If Not ffcGeneral.IsFFCBetaVersion() Then

            'Remove the Beta settings tab
            tabCFFXISettings.Controls.Remove(tabFFXISettingsSettingsGuide)

        End If

        ' Major version 6 and above are the Windows releases with User Account Control. On those,
        ' a normally started process runs with a filtered token, so the Administrator check below
        ' is False unless the user chose Run As Administrator. Older versions skip the check and
        ' leave every control enabled.
        If (Environment.OSVersion.Version.Major >= 6) Then
            'Check to see if the application has Administrator privledges
            Dim identity As Security.Principal.WindowsIdentity
            identity = Security.Principal.WindowsIdentity.GetCurrent()

            Dim identityContext As Security.Principal.WindowsPrincipal
            identityContext = New Security.Principal.WindowsPrincipal(identity)

            ' IsInRole tests the current Windows token for membership in the built-in
            ' Administrators group.
            Dim adminCheck As Boolean = identityContext.IsInRole(Security.Principal.WindowsBuiltInRole.Administrator)

            ' Without elevation the form does not offer registry editing. The settings group and
            ' the Clear, Load and Apply buttons are disabled, and the warning label is shown with
            ' its text set here.
            If adminCheck = False Then
                grpSettingsFFXI.Enabled = False
                butSettingsClear.Enabled = False
                butSettingsRegistryLoad.Enabled = False
                butSettingsRegistryApply.Enabled = False
                lblSettingsAdmin.Visible = True
                lblSettingsAdmin.Text = "You must 'Run As Administrator' for FFXI Settings!"
            End If
        End If

    End Sub


#Region "FFXI Settings Functions"

    ''' <summary>
    ''' Writes every control on the settings tab into the game's registry key as numbered values. It
    ''' then rewrites the selected launcher.ini if one was picked, and finally confirms with a
    ''' message box. Text boxes pass through Val, so an empty box is stored as 0. Combo boxes with
    ''' no selection (index -1, as left by ClearSettings) write nothing, so the value already in the
    ''' registry stays. No exceptions are caught here, so a failed registry write leaves this method
    ''' and skips the steps that follow.
    ''' </summary>
    Friend Sub ApplySettings()
        Dim regLocation As String = "HKEY_LOCAL_MACHINE\SOFTWARE\PlayOnlineUS\SquareEnix\FinalFantasyXI"
        Dim regLocationAlternate As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\PlayOnlineUS\SquareEnix\FinalFantasyXI"
        Dim regLocationChosen As String = regLocation
        ' Chooses the Wow6432Node path when this process is 64-bit (IntPtr.Size = 8) or when that
        ' path already holds a value named "0001"; otherwise the plain SOFTWARE path is used.
        ' LoadSettings applies the identical test, so both methods address the same key. Or does
        ' not short-circuit, so the registry lookup runs even on 64-bit.
        If Not My.Computer.Registry.GetValue(regLocationAlternate, "0001", Nothing) = Nothing Or IntPtr.Size = 8 Then
            regLocationChosen = regLocationAlternate
        End If
        Dim regValue As Integer

        '0000 - MIP Mapping - Forcing Number
        regValue = CInt(numSettingsMIPLevel.Value)
        ' When MIP is unchecked, the level is discarded and 0 is stored. LoadSettings reads 0 back
        ' as unchecked with level 1, so the two methods round-trip.
        If chkSettingsMIP.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0000", regValue)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0000", 0)
        End If

        '0001 - Display Width
        regValue = 0
        ' Val reads the leading number and returns a Double, which is rounded into the Integer.
        ' For example, "1920" stores 1920 and an empty box stores 0.
        regValue = Val(txtSettingsDisplayWidth.Text)
        My.Computer.Registry.SetValue(regLocationChosen, "0001", regValue)

        '0002 - Display Height
        regValue = 0
        regValue = Val(txtSettingsDisplayHeight.Text)
        My.Computer.Registry.SetValue(regLocationChosen, "0002", regValue)

        '0003 - Background Width
        regValue = 0
        regValue = Val(txtSettingsBackgroundWidth.Text)
        My.Computer.Registry.SetValue(regLocationChosen, "0003", regValue)

        '0004 - Background Height
        regValue = 0
        regValue = Val(txtSettingsBackgroundHeight.Text)
        My.Computer.Registry.SetValue(regLocationChosen, "0004", regValue)

        '0037 - Menu Width
        regValue = 0
        regValue = Val(txtSettingsMenuWidth.Text)
        ' An empty menu-size box stores 0. LoadSettings and SettingsOpen turn 0 back into an empty
        ' box rather than showing "0".
        My.Computer.Registry.SetValue(regLocationChosen, "0037", regValue)

        '0038 - Menu Height
        regValue = 0
        regValue = Val(txtSettingsMenuHeight.Text)
        My.Computer.Registry.SetValue(regLocationChosen, "0038", regValue)

        '0007 - Sound
        regValue = 0
        If chkSettingsSound.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0007", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0007", 0)
        End If

        '0035 - Sound Always On
        If chkSettingsSoundAlwaysOn.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0035", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0035", 0)
        End If

        '0029 - Sound Effects
        regValue = CInt(numSettingsSound.Value)
        ' CInt rounds the control's Decimal value, with halves going to the even integer, so a
        ' value of 12.5 would store 12.
        My.Computer.Registry.SetValue(regLocationChosen, "0029", regValue)

        '0011 - Animation
        regValue = 0
        ' The combo lists its options in the reverse order of the stored numbers: index 0 stores
        ' 2, index 1 stores 1 and index 2 stores 0. LoadSettings applies the inverse mapping, so
        ' keep the two in step if items are added or reordered. Any other index, including -1,
        ' writes nothing.
        Select Case cmbSettingsAnimation.SelectedIndex
            Case 2
                My.Computer.Registry.SetValue(regLocationChosen, "0011", 0)
            Case 1
                My.Computer.Registry.SetValue(regLocationChosen, "0011", 1)
            Case 0
                My.Computer.Registry.SetValue(regLocationChosen, "0011", 2)
        End Select

        '0017 - Bump
        If chkSettingsBump.Checked Then
            ' Each check box is stored as 1 when checked and 0 otherwise. LoadSettings treats only
            ' an exact 1 as checked.
            My.Computer.Registry.SetValue(regLocationChosen, "0017", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0017", 0)
        End If

        '0018 - Texture
        Select Case cmbSettingsTexture.SelectedIndex
            Case 2
                My.Computer.Registry.SetValue(regLocationChosen, "0018", 0)
            Case 1
                My.Computer.Registry.SetValue(regLocationChosen, "0018", 1)
            Case 0
                My.Computer.Registry.SetValue(regLocationChosen, "0018", 2)
        End Select

        '0019 - Map
        Select Case cmbSettingsMap.SelectedIndex
            ' The map combo has two choices, also reversed: index 0 stores 1 and index 1 stores 0.
            Case 1
                My.Computer.Registry.SetValue(regLocationChosen, "0019", 0)
            Case 0
                My.Computer.Registry.SetValue(regLocationChosen, "0019", 1)
        End Select

        '0036 - Font Compression
        Select Case cmbSettingsFonts.SelectedIndex
            ' Font compression uses the same reversed three-way mapping as animation and texture.
            Case 2
                My.Computer.Registry.SetValue(regLocationChosen, "0036", 0)
            Case 1
                My.Computer.Registry.SetValue(regLocationChosen, "0036", 1)
            Case 0
                My.Computer.Registry.SetValue(regLocationChosen, "0036", 2)
        End Select

        '0021 - Mouse
        If chkSettingsMouse.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0021", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0021", 0)
        End If

        '0022 - Intro
        If chkSettingsIntro.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0022", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0022", 0)
        End If

        '0023 - Character Creation
        If chkSettingsCreation.Checked Then
            My.Computer.Registry.SetValue(regLocationChosen, "0023", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0023", 0)
        End If

        '0034 - Windowed
        If chkSettingsWindowed.Checked Then
            ' Windowed is the last registry value. After it, the launcher.ini is rewritten only
            ' when the label holds a path rather than the no-selection text set by
            ' ClearWindowerINI.
            My.Computer.Registry.SetValue(regLocationChosen, "0034", 1)
        Else
            My.Computer.Registry.SetValue(regLocationChosen, "0034", 0)
        End If

        'Check to see if windower.ini can be set.
        If Not lblSettingsWindowerINI.Text = "No launcher.ini Selected" Then
            'If it can set the windower.ini
            SaveWindowerINI()
        End If

        'Inform the user of the status of the settings change.
        MessageBox.Show("FFXI Settings have been applied.", "FFXI Calculator", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Fills the controls from the key ApplySettings writes, chosen by the same Wow6432Node test.
    ''' Values arrive as Object and are held in a String, so a missing value becomes Nothing. For
    ''' most settings that skips the control and leaves it as it was, while the four display and
    ''' background boxes are assigned directly and end up empty. Numbers outside the handled cases
    ''' also leave the control unchanged.
    ''' </summary>
    Friend Sub LoadSettings()
        Dim regLocation As String = "HKEY_LOCAL_MACHINE\SOFTWARE\PlayOnlineUS\SquareEnix\FinalFantasyXI"
        Dim regLocationAlternate As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\PlayOnlineUS\SquareEnix\FinalFantasyXI"
        Dim regLocationChosen As String = regLocation
        If Not My.Computer.Registry.GetValue(regLocationAlternate, "0001", Nothing) = Nothing Or IntPtr.Size = 8 Then
            regLocationChosen = regLocationAlternate
        End If
        Dim myRegValue As String
        Dim regValue As Integer

        '0000 - MIP Mapping - Forcing Number
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0000", Nothing)
        ' In VB, string comparison treats Nothing and "" as equal, so both a missing value and an
        ' empty value skip this block.
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            ' For example, a stored 0 unchecks MIP and resets the level to 1, while a stored 3
            ' checks MIP and shows level 3. Negative numbers match neither case and change
            ' nothing. Setting Checked raises chkSettingsMIP_CheckedChanged, which enables or
            ' disables the level control to match.
            Select Case regValue
                Case 0
                    numSettingsMIPLevel.Value = 1
                    chkSettingsMIP.Checked = False
                Case Is > 0
                    chkSettingsMIP.Checked = True
                    numSettingsMIPLevel.Value = regValue
            End Select
        End If


        '0001 - Display Width
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0001", Nothing)
        ' Assigned without the Nothing test, so a missing value leaves the box empty, which
        ' ApplySettings would later write as 0.
        txtSettingsDisplayWidth.Text = myRegValue


        '0002 - Display Height
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0002", Nothing)
        txtSettingsDisplayHeight.Text = myRegValue


        '0003 - Background Width
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0003", Nothing)
        txtSettingsBackgroundWidth.Text = myRegValue


        '0004 - Background Height
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0004", Nothing)
        txtSettingsBackgroundHeight.Text = myRegValue


        '0037 - Menu Width
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0037", Nothing)
        ' A stored 0 is what ApplySettings writes for an empty menu-size box, so it is shown as an
        ' empty box again.
        If myRegValue = "0" Then
            txtSettingsMenuWidth.Text = ""
        Else
            txtSettingsMenuWidth.Text = myRegValue
        End If

        '0038 - Menu Height
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0038", Nothing)
        If myRegValue = "0" Then
            txtSettingsMenuHeight.Text = ""
        Else
            txtSettingsMenuHeight.Text = myRegValue
        End If

        '0007 - Sound
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0007", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            ' Only exactly 1 checks the box; 0 or any other number unchecks it.
            If regValue = 1 Then
                chkSettingsSound.Checked = True
            Else
                chkSettingsSound.Checked = False
            End If
        End If

        '0035 - Sound Always On
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0035", Nothing)
        ' Read after 0007, so the sound check box, whose handler enables this box or clears and
        ' disables it, has already been set.
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsSoundAlwaysOn.Checked = True
            Else
                chkSettingsSoundAlwaysOn.Checked = False
            End If
        End If

        '0029 - Sound Effects
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0029", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            numSettingsSound.Value = regValue
        End If

        '0011 - Animation
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0011", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            ' Inverse of the ApplySettings mapping: stored 0 selects index 2, 1 selects index 1
            ' and 2 selects index 0.
            Select Case regValue
                Case 0
                    cmbSettingsAnimation.SelectedIndex = 2
                Case 1
                    cmbSettingsAnimation.SelectedIndex = 1
                Case 2
                    cmbSettingsAnimation.SelectedIndex = 0
            End Select
        End If

        '0017 - Bump
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0017", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsBump.Checked = True
            Else
                chkSettingsBump.Checked = False
            End If
        End If

        '0018 - Texture
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0018", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            Select Case regValue
                Case 0
                    cmbSettingsTexture.SelectedIndex = 2
                Case 1
                    cmbSettingsTexture.SelectedIndex = 1
                Case 2
                    cmbSettingsTexture.SelectedIndex = 0
            End Select
        End If

        '0019 - Map
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0019", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            ' For the map, stored 0 selects index 1 and stored 1 selects index 0.
            Select Case regValue
                Case 0
                    cmbSettingsMap.SelectedIndex = 1
                Case 1
                    cmbSettingsMap.SelectedIndex = 0
            End Select
        End If

        '0036 - Font Compression
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0036", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            Select Case regValue
                Case 0
                    cmbSettingsFonts.SelectedIndex = 2
                Case 1
                    cmbSettingsFonts.SelectedIndex = 1
                Case 2
                    cmbSettingsFonts.SelectedIndex = 0
            End Select
        End If

        '0021 - Mouse
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0021", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsMouse.Checked = True
            Else
                chkSettingsMouse.Checked = False
            End If
        End If

        '0022 - Intro
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0022", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsIntro.Checked = True
            Else
                chkSettingsIntro.Checked = False
            End If
        End If

        '0023 - Character Creation
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0023", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsCreation.Checked = True
            Else
                chkSettingsCreation.Checked = False
            End If
        End If

        '0034 - Windowed
        myRegValue = My.Computer.Registry.GetValue(regLocationChosen, "0034", Nothing)
        If Not myRegValue = Nothing Then
            regValue = Val(myRegValue)
            If regValue = 1 Then
                chkSettingsWindowed.Checked = True
            Else
                chkSettingsWindowed.Checked = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' backgroundRatio is the scale times ten, so 10, 15 and 20 mean 1x, 1.5x and 2x the display
    ''' size. Each product is a Double rounded into an Integer, with halves going to the even
    ''' number. For example, 1280x720 at 15 gives 1920x1080, and a width of 1365 at 15 gives 2047.5,
    ''' stored as 2048. Any other ratio leaves both sizes at 0, and empty display boxes also give 0.
    ''' </summary>
    Private Sub AdjustBackgroundResolution(ByVal backgroundRatio As Integer)
        Dim backgroundWidth As Integer = 0
        Dim backgroundHeight As Integer = 0

        Select Case backgroundRatio
            Case 10
                backgroundWidth = 1 * Val(txtSettingsDisplayWidth.Text)
                backgroundHeight = 1 * Val(txtSettingsDisplayHeight.Text)

            Case 15
                backgroundWidth = 1.5 * Val(txtSettingsDisplayWidth.Text)
                backgroundHeight = 1.5 * Val(txtSettingsDisplayHeight.Text)

            Case 20
                backgroundWidth = 2 * Val(txtSettingsDisplayWidth.Text)
                backgroundHeight = 2 * Val(txtSettingsDisplayHeight.Text)

        End Select

        txtSettingsBackgroundWidth.Text = backgroundWidth.ToString()
        txtSettingsBackgroundHeight.Text = backgroundHeight.ToString()

    End Sub

    ''' <summary>
    ''' The three background buttons differ only in the ratio they pass to
    ''' AdjustBackgroundResolution.
    ''' </summary>
    Private Sub butSettingsBackground10x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsBackground10x.Click
        AdjustBackgroundResolution(10)
    End Sub

    Private Sub butSettingsBackground15x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsBackground15x.Click
        AdjustBackgroundResolution(15)
    End Sub

    Private Sub butSettingsBackground20x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsBackground20x.Click
        AdjustBackgroundResolution(20)
    End Sub


    ''' <summary>
    ''' Keeps the level control usable only while MIP is checked. It also runs whenever
    ''' LoadSettings, SettingsOpen, ClearSettings or a preset changes Checked from code.
    ''' </summary>
    Private Sub chkSettingsMIP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSettingsMIP.CheckedChanged

        If chkSettingsMIP.Checked Then
            numSettingsMIPLevel.Enabled = True
        Else
            numSettingsMIPLevel.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Unchecking sound also unchecks and disables the always-on box, so ApplySettings then writes
    ''' 0035 as 0. Checking sound re-enables both controls but does not restore the earlier
    ''' always-on state.
    ''' </summary>
    Private Sub chkSettingsSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSettingsSound.CheckedChanged

        If chkSettingsSound.Checked Then
            numSettingsSound.Enabled = True
            chkSettingsSoundAlwaysOn.Enabled = True
        Else
            numSettingsSound.Enabled = False
            chkSettingsSoundAlwaysOn.Checked = False
            chkSettingsSoundAlwaysOn.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' The Load handler disables this button when the process lacks Administrator rights on Windows
    ''' 6 and later.
    ''' </summary>
    Private Sub butSettingsRegistryApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsRegistryApply.Click

        'Apply settings to registry.
        Call ApplySettings()

    End Sub


    Private Sub butSettingsRegistryLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsRegistryLoad.Click

        'Load settings from registry.
        Call LoadSettings()

    End Sub

    ''' <summary>
    ''' IsNumeric on a single character accepts only digits. Backspace is let through so the user
    ''' can delete, and any other key is swallowed by setting Handled. Text that is pasted or
    ''' assigned from code does not pass through this handler; Val in the readers takes only its
    ''' leading number.
    ''' </summary>
    Private Sub txtSettingsDisplayWidth_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsDisplayWidth.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsDisplayWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsDisplayWidth.TextChanged
    End Sub

    Private Sub txtSettingsDisplayHeight_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsDisplayHeight.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsDisplayHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsDisplayHeight.TextChanged
    End Sub

    Private Sub txtSettingsBackgroundWidth_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsBackgroundWidth.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsBackgroundWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsBackgroundWidth.TextChanged
    End Sub

    Private Sub txtSettingsBackgroundHeight_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsBackgroundHeight.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsBackgroundHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsBackgroundHeight.TextChanged
    End Sub

    Private Sub txtSettingsMenuWidth_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsMenuWidth.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsMenuWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsMenuWidth.TextChanged
    End Sub

    Private Sub txtSettingsMenuHeight_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSettingsMenuHeight.KeyPress
        'Only allow numeric characters.
        If ((Not (IsNumeric(e.KeyChar)) And (e.KeyChar <> vbBack))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSettingsMenuHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSettingsMenuHeight.TextChanged
    End Sub

    ''' <summary>
    ''' Asks for a file through the shared ffcGeneral.SaveFile dialog and writes the current form
    ''' state in the "4.10Settings" format: a header line, then one NAME=value line per control.
    ''' Cancelling leaves the name empty, so nothing is written, and an existing file is
    ''' overwritten, not appended. Sizes go through Val, so an empty box is saved as 0. Booleans are
    ''' saved as True or False, and combo boxes as their index, which is -1 when nothing is
    ''' selected. SettingsOpen reads each of these keys back.
    ''' </summary>
    Friend Sub SettingsSave()
        Dim SaveFileNameChosen As String = ""

        'Update the Save File Name in the Save File dialog box.
        ffcGeneral.SaveFile.FileName = ""

        'Setup the Save dialog box.
        ffcGeneral.SaveFile.Filter = "FFXI Calculator FFXI Settings files (*.ffc)|*.ffc|All files (*.*)|*.*" 'This allows you to specify a file type filter. 
        ffcGeneral.SaveFile.FilterIndex = 1 'Shows the specified filter first.
        ffcGeneral.SaveFile.Title = "Save FFXI Calculator FFXI Settings File..."

        'Check to see if you have clicked cancel.
        If ffcGeneral.SaveFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            SaveFileNameChosen = ffcGeneral.SaveFile.FileName 'Returns the path of the file.
        End If

        'If a file was chosen.
        If Not SaveFileNameChosen = "" Then
            'Create the file.
            Dim wFile As New System.IO.StreamWriter(SaveFileNameChosen, False)
            ' The header must stay the first line, because SettingsOpen selects its parser from it
            ' and shows an error for any header it does not know.
            wFile.WriteLine("4.10Settings")
            wFile.WriteLine("FFXISettingsDWidth=" + Val(txtSettingsDisplayWidth.Text).ToString())
            wFile.WriteLine("FFXISettingsDHeight=" + Val(txtSettingsDisplayHeight.Text).ToString())
            wFile.WriteLine("FFXISettingsBGWidth=" + Val(txtSettingsBackgroundWidth.Text).ToString())
            wFile.WriteLine("FFXISettingsBGHeight=" + Val(txtSettingsBackgroundHeight.Text).ToString())
            wFile.WriteLine("FFXISettingsMenuWidth=" + Val(txtSettingsMenuWidth.Text).ToString())
            wFile.WriteLine("FFXISettingsMenuHeight=" + Val(txtSettingsMenuHeight.Text).ToString())
            ' Boolean.ToString gives "True" or "False". SettingsOpen upper-cases the value, and
            ' CBool accepts either case.
            wFile.WriteLine("FFXISettingsMIP=" + chkSettingsMIP.Checked.ToString())
            wFile.WriteLine("FFXISettingsMIPLevel=" + numSettingsMIPLevel.Value.ToString)
            wFile.WriteLine("FFXISettingsSound=" + chkSettingsSound.Checked.ToString())
            wFile.WriteLine("FFXISettingsSoundAlwaysOn=" + chkSettingsSoundAlwaysOn.Checked.ToString())
            wFile.WriteLine("FFXISettingsSoundValue=" + numSettingsSound.Value.ToString)
            wFile.WriteLine("FFXISettingsTexture=" + cmbSettingsTexture.SelectedIndex.ToString())
            wFile.WriteLine("FFXISettingsMap=" + cmbSettingsMap.SelectedIndex.ToString())
            wFile.WriteLine("FFXISettingsFonts=" + cmbSettingsFonts.SelectedIndex.ToString())
            wFile.WriteLine("FFXISettingsAnimation=" + cmbSettingsAnimation.SelectedIndex.ToString())
            wFile.WriteLine("FFXISettingsBump=" + chkSettingsBump.Checked.ToString())
            wFile.WriteLine("FFXISettingsMouse=" + chkSettingsMouse.Checked.ToString())
            wFile.WriteLine("FFXISettingsIntro=" + chkSettingsIntro.Checked.ToString())
            wFile.WriteLine("FFXISettingsCreation=" + chkSettingsCreation.Checked.ToString())
            wFile.WriteLine("FFXISettingsWindowed=" + chkSettingsWindowed.Checked.ToString())
            wFile.Close()
        End If
    End Sub

    ''' <summary>
    ''' Loads a settings file chosen through ffcGeneral.OpenFile. The first line picks one of three
    ''' formats: "4.10Settings" holds NAME=value pairs in any order, while "2.92Settings" and
    ''' "2.00Settings" hold bare values in a fixed order. Each known format first calls
    ''' ClearSettings, so anything the file omits ends at its default and any selected launcher.ini
    ''' is dropped. A value that cannot be converted raises an exception that leaves this method.
    ''' The Finally block still closes the reader, but controls set before the bad line keep their
    ''' new values.
    ''' </summary>
    Friend Sub SettingsOpen()
        Dim lineReadArray(1) As String
        Dim OpenFileNameChosen As String = ""
        Dim lineReadHeader As String

        'Update the Open File Name in the Open File dialog box.
        ffcGeneral.OpenFile.FileName = ""

        'Setup the Open dialog box.
        ffcGeneral.OpenFile.Filter = "FFXI Calculator FFXI Settings files (*.ffc)|*.ffc|All files (*.*)|*.*" 'This allows you to specify a file type filter. 
        ffcGeneral.OpenFile.FilterIndex = 1 'Shows the specified filter first.
        ffcGeneral.OpenFile.Title = "Open FFXI Calculator FFXI Settings File..."


        If ffcGeneral.OpenFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            OpenFileNameChosen = ffcGeneral.OpenFile.FileName 'Returns the path of the file.
        End If

        'Check to see if the file exists.
        If System.IO.File.Exists(OpenFileNameChosen) Then
            Dim rFile As New System.IO.StreamReader(OpenFileNameChosen)
            Try
            ' ReadLine returns Nothing for an empty file, which matches none of the headers and
            ' leads to the error message.
            lineReadHeader = rFile.ReadLine()

            Select Case lineReadHeader
                Case "4.10Settings"

                    'Clear information before a file is loaded to insure the displayed data is accurate.
                    Call ClearSettings()

                    Do While rFile.Peek <> -1
                        ' The line is split on every '=' and only the first two pieces are used.
                        ' So "FFXISettingsMIP=True" gives a key and a value, a line without '=' is
                        ' skipped by the length test, and any text after a second '=' is dropped.
                        lineReadArray = rFile.ReadLine().Split("=")
                        If lineReadArray.Length < 2 Then Continue Do
                        ' Key and value are upper-cased so the key match ignores case, and each
                        ' Case label is upper-cased the same way. Numbers are unchanged, and
                        ' "TRUE" or "FALSE" still convert with CBool.
                        lineReadArray(0) = lineReadArray(0).ToUpper()
                        lineReadArray(1) = lineReadArray(1).ToUpper()

                        'If the line begins with "FFXISETTINGS then we will then read the rest of the line.
                        If lineReadArray(0).StartsWith("FFXISETTINGS") Then
                            'Line Varibles used while reading a file.
                            Select Case lineReadArray(0)
                                ' Keys that match no Case fall through with no effect, so a file
                                ' with extra keys still loads.
                                Case "FFXISettingsDWidth".ToUpper()
                                    txtSettingsDisplayWidth.Text = lineReadArray(1)
                                Case "FFXISettingsDHeight".ToUpper()
                                    txtSettingsDisplayHeight.Text = lineReadArray(1)
                                Case "FFXISettingsBGWidth".ToUpper()
                                    txtSettingsBackgroundWidth.Text = lineReadArray(1)
                                Case "FFXISettingsBGHeight".ToUpper()
                                    txtSettingsBackgroundHeight.Text = lineReadArray(1)
                                Case "FFXISettingsMenuWidth".ToUpper()
                                    ' Mirrors LoadSettings: a 0 saved from an empty menu-size box
                                    ' is shown as an empty box again.
                                    If lineReadArray(1) = "0" Then
                                        txtSettingsMenuWidth.Text = ""
                                    Else
                                        txtSettingsMenuWidth.Text = lineReadArray(1)
                                    End If
                                Case "FFXISettingsMenuHeight".ToUpper()
                                    If lineReadArray(1) = "0" Then
                                        txtSettingsMenuHeight.Text = ""
                                    Else
                                        txtSettingsMenuHeight.Text = lineReadArray(1)
                                    End If
                                Case "FFXISettingsMIP".ToUpper()
                                    chkSettingsMIP.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsMIPLevel".ToUpper()
                                    ' CDec parses the decimal text SettingsSave wrote; text that
                                    ' is not a number raises an exception.
                                    numSettingsMIPLevel.Value = CDec(lineReadArray(1))
                                Case "FFXISettingsSound".ToUpper()
                                    chkSettingsSound.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsSoundAlwaysOn".ToUpper()
                                    chkSettingsSoundAlwaysOn.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsSoundValue".ToUpper()
                                    numSettingsSound.Value = CDec(lineReadArray(1))
                                Case "FFXISettingsTexture".ToUpper()
                                    ' An index of -1 clears the selection, matching what
                                    ' SettingsSave writes for an empty combo. An index past the
                                    ' item count raises an exception.
                                    cmbSettingsTexture.SelectedIndex = CInt(lineReadArray(1))
                                Case "FFXISettingsMap".ToUpper()
                                    cmbSettingsMap.SelectedIndex = CInt(lineReadArray(1))
                                Case "FFXISettingsFonts".ToUpper()
                                    cmbSettingsFonts.SelectedIndex = CInt(lineReadArray(1))
                                Case "FFXISettingsAnimation".ToUpper()
                                    cmbSettingsAnimation.SelectedIndex = CInt(lineReadArray(1))
                                Case "FFXISettingsBump".ToUpper()
                                    chkSettingsBump.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsMouse".ToUpper()
                                    chkSettingsMouse.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsIntro".ToUpper()
                                    chkSettingsIntro.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsCreation".ToUpper()
                                    chkSettingsCreation.Checked = CBool(lineReadArray(1))
                                Case "FFXISettingsWindowed".ToUpper()
                                    chkSettingsWindowed.Checked = CBool(lineReadArray(1))

                            End Select
                        End If
                    Loop

                ' The 2.92 format is positional, with sixteen lines per block in the order read
                ' below. It has no menu size, font or always-on entries, so those keep the values
                ' ClearSettings set. The loop repeats while lines remain, so each further block
                ' overwrites the controls again.
                Case "2.92Settings"

                    'Clear information before a file is loaded to insure the displayed data is accurate.
                    Call ClearSettings()

                    Do While rFile.Peek <> -1
                        txtSettingsDisplayWidth.Text = rFile.ReadLine()
                        txtSettingsDisplayHeight.Text = rFile.ReadLine()
                        txtSettingsBackgroundWidth.Text = rFile.ReadLine()
                        txtSettingsBackgroundHeight.Text = rFile.ReadLine()
                        ' Convert.ToBoolean parses "True" or "False" text regardless of case. In
                        ' this positional layout, a missing or extra line shifts every later field
                        ' onto the wrong control.
                        chkSettingsMIP.Checked = Convert.ToBoolean(rFile.ReadLine())
                        numSettingsMIPLevel.Value = CDec(rFile.ReadLine())
                        chkSettingsSound.Checked = Convert.ToBoolean(rFile.ReadLine())
                        numSettingsSound.Value = CDec(rFile.ReadLine())
                        cmbSettingsTexture.SelectedIndex = CInt(rFile.ReadLine())
                        cmbSettingsMap.SelectedIndex = CInt(rFile.ReadLine())
                        cmbSettingsAnimation.SelectedIndex = CInt(rFile.ReadLine())
                        chkSettingsBump.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsMouse.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsIntro.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsCreation.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsWindowed.Checked = Convert.ToBoolean(rFile.ReadLine())
                    Loop

                ' Same layout as 2.92 without the final windowed line, so each block is fifteen
                ' lines and windowed stays unchecked from ClearSettings.
                Case "2.00Settings"

                    'Clear information before a file is loaded to insure the displayed data is accurate.
                    Call ClearSettings()

                    Do While rFile.Peek <> -1
                        txtSettingsDisplayWidth.Text = rFile.ReadLine()
                        txtSettingsDisplayHeight.Text = rFile.ReadLine()
                        txtSettingsBackgroundWidth.Text = rFile.ReadLine()
                        txtSettingsBackgroundHeight.Text = rFile.ReadLine()
                        chkSettingsMIP.Checked = Convert.ToBoolean(rFile.ReadLine())
                        numSettingsMIPLevel.Value = CDec(rFile.ReadLine())
                        chkSettingsSound.Checked = Convert.ToBoolean(rFile.ReadLine())
                        numSettingsSound.Value = CDec(rFile.ReadLine())
                        cmbSettingsTexture.SelectedIndex = CInt(rFile.ReadLine())
                        cmbSettingsMap.SelectedIndex = CInt(rFile.ReadLine())
                        cmbSettingsAnimation.SelectedIndex = CInt(rFile.ReadLine())
                        chkSettingsBump.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsMouse.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsIntro.Checked = Convert.ToBoolean(rFile.ReadLine())
                        chkSettingsCreation.Checked = Convert.ToBoolean(rFile.ReadLine())
                    Loop

                Case Else
                    ' For an unknown header nothing is cleared or loaded, and the Finally block
                    ' still closes the file.
                    MsgBox("This is not a proper FFXI Calculator FFXI Settings file!", MsgBoxStyle.Critical, "FFXI Calculator")
            End Select

            Finally
                'Close the file.
                rFile.Close()
            End Try

        End If
    End Sub

    Private Sub butSettingsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsSave.Click

        'Save template
        Call SettingsSave()

    End Sub


    Private Sub butSettingsOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsOpen.Click

        'Open template
        Call SettingsOpen()

    End Sub


    Private Sub butSettingsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsClear.Click

        'Clear Settings Data
        Call ClearSettings()

    End Sub

    ''' <summary>
    ''' Returns the form to its empty defaults: size boxes blank, MIP off at level 1, sound off at
    ''' 12, and no combo selection, which makes ApplySettings skip those four registry values. It
    ''' also calls ClearWindowerINI, so the launcher.ini selection is dropped and ApplySettings
    ''' leaves the INI alone until one is picked again. SettingsOpen relies on this so that each
    ''' load starts from a known state.
    ''' </summary>
    Friend Sub ClearSettings()

        txtSettingsDisplayWidth.Text = ""
        txtSettingsDisplayHeight.Text = ""
        txtSettingsBackgroundWidth.Text = ""
        txtSettingsBackgroundHeight.Text = ""
        txtSettingsMenuWidth.Text = ""
        txtSettingsMenuHeight.Text = ""
        chkSettingsMIP.Checked = False
        numSettingsMIPLevel.Value = 1
        chkSettingsSound.Checked = False
        numSettingsSound.Value = 12
        cmbSettingsTexture.SelectedIndex = -1
        cmbSettingsMap.SelectedIndex = -1
        cmbSettingsFonts.SelectedIndex = -1
        cmbSettingsAnimation.SelectedIndex = -1
        chkSettingsBump.Checked = False
        chkSettingsMouse.Checked = False
        chkSettingsIntro.Checked = False
        chkSettingsCreation.Checked = False
        chkSettingsWindowed.Checked = False
        ClearWindowerINI()

    End Sub

    Private Sub butSettingsHQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsHQ.Click
        'Highest Quality
        Call SetSettingsTemplate(1)
    End Sub

    Private Sub butSettingsLQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsLQ.Click
        'Lowest Quality
        Call SetSettingsTemplate(2)
    End Sub

    Private Sub butSettingsDisableSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsDisableSound.Click
        'Disable Sound
        Call SetSettingsTemplate(3)
    End Sub

    ''' <summary>
    ''' Preset 1 fills the highest-quality settings from the primary screen, preset 2 fills fixed
    ''' lowest-quality settings, and preset 3 only turns sound off; other numbers change nothing.
    ''' Presets 1 and 2 also copy the display size into the new launcher.ini boxes, so a later
    ''' SaveWindowerINI writes the same resolution. Only controls change here; nothing reaches the
    ''' registry until ApplySettings runs.
    ''' </summary>
    Private Sub SetSettingsTemplate(ByVal templateSelected As Integer)

        Select Case templateSelected
            Case 1
                txtSettingsDisplayWidth.Text = Screen.PrimaryScreen.Bounds.Width.ToString
                txtSettingsDisplayHeight.Text = Screen.PrimaryScreen.Bounds.Height.ToString
                txtSettingsNewINIDisplayWidth.Text = txtSettingsDisplayWidth.Text
                txtSettingsNewINIDisplayHeight.Text = txtSettingsDisplayHeight.Text
                ' The background is twice the screen size, capped at 4096 on each axis. For
                ' example, a 2560x1440 screen gives a width of 5120, which is capped to 4096, and
                ' a height of 2880.
                If 2 * Screen.PrimaryScreen.Bounds.Width > 4096 Then
                    txtSettingsBackgroundWidth.Text = "4096"
                Else
                    txtSettingsBackgroundWidth.Text = (2 * Screen.PrimaryScreen.Bounds.Width).ToString
                End If
                If 2 * Screen.PrimaryScreen.Bounds.Height > 4096 Then
                    txtSettingsBackgroundHeight.Text = "4096"
                Else
                    txtSettingsBackgroundHeight.Text = (2 * Screen.PrimaryScreen.Bounds.Height).ToString
                End If
                txtSettingsMenuWidth.Text = ""
                txtSettingsMenuHeight.Text = ""
                chkSettingsMIP.Checked = True
                numSettingsMIPLevel.Value = 1
                chkSettingsSound.Checked = True
                numSettingsSound.Value = 20
                ' Index 0 on each combo is the choice that ApplySettings stores as the highest
                ' number: 2, or 1 for the map.
                cmbSettingsTexture.SelectedIndex = 0
                cmbSettingsMap.SelectedIndex = 0
                cmbSettingsFonts.SelectedIndex = 0
                cmbSettingsAnimation.SelectedIndex = 0
                chkSettingsBump.Checked = True
                chkSettingsMouse.Checked = True
                chkSettingsIntro.Checked = False
                chkSettingsCreation.Checked = False
                chkSettingsWindowed.Checked = False

            Case 2
                txtSettingsDisplayWidth.Text = "640"
                txtSettingsDisplayHeight.Text = "480"
                txtSettingsNewINIDisplayWidth.Text = txtSettingsDisplayWidth.Text
                txtSettingsNewINIDisplayHeight.Text = txtSettingsDisplayHeight.Text
                txtSettingsBackgroundWidth.Text = "512"
                txtSettingsBackgroundHeight.Text = "512"
                txtSettingsMenuWidth.Text = ""
                txtSettingsMenuHeight.Text = ""
                chkSettingsMIP.Checked = False
                numSettingsMIPLevel.Value = 1
                chkSettingsSound.Checked = False
                numSettingsSound.Value = 12
                cmbSettingsTexture.SelectedIndex = 2
                cmbSettingsMap.SelectedIndex = 1
                cmbSettingsFonts.SelectedIndex = 2
                cmbSettingsAnimation.SelectedIndex = 2
                chkSettingsBump.Checked = False
                chkSettingsMouse.Checked = True
                chkSettingsIntro.Checked = False
                chkSettingsCreation.Checked = False
                chkSettingsWindowed.Checked = False

            Case 3
                ' Unchecking sound also clears and disables the always-on box through
                ' chkSettingsSound_CheckedChanged.
                chkSettingsSound.Checked = False
                numSettingsSound.Value = 12

        End Select

    End Sub

#End Region

#Region "INI File Handling"

    ''' <summary>
    ''' Lets the user pick a launcher.ini and stores its full path in lblSettingsWindowerINI, the
    ''' only record of the selection. SaveWindowerINI writes to that path, and ApplySettings checks
    ''' it against the "No launcher.ini Selected" text. Cancelling the dialog keeps the earlier
    ''' selection, and the file is only read here.
    ''' </summary>
    Private Sub ReadWindowerINI()

        Dim WindowerININame As String = ""
        Dim lineRead As String = ""

        ffcGeneral.OpenFile.FileName = ""

        ffcGeneral.OpenFile.Filter = "launcher.ini files (*.ini)|*.ini|All files (*.*)|*.*" 'This allows you to specify a file type filter. 
        ffcGeneral.OpenFile.FilterIndex = 1 'Shows the specified filter first.
        ffcGeneral.OpenFile.Title = "Open launcher.ini File..."


        If ffcGeneral.OpenFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            WindowerININame = ffcGeneral.OpenFile.FileName
        End If

        If System.IO.File.Exists(WindowerININame) Then

            'Pass windower.ini name to the settings form.
            lblSettingsWindowerINI.Text = WindowerININame

            'Read the old windower.ini into a string.
            Dim rStringFile As New System.IO.StreamReader(WindowerININame)

            Do While rStringFile.Peek <> -1
                lineRead = rStringFile.ReadLine()
                ' The match is case-insensitive on the start of the line. For example,
                ' "x-resolution = 1920" becomes " 1920" once the name and '=' are removed, and Val
                ' skips the leading space to give 1920.
                If lineRead.ToUpper.StartsWith("X-RESOLUTION") Then
                    txtSettingsINIDisplayWidth.Text = CStr(Val(lineRead.ToUpper.Replace("X-RESOLUTION", "").Replace("=", "")))
                    ' The new width takes the form's display width when it is above 0, so the INI
                    ' follows the registry setting; otherwise the file's current width is kept.
                    ' Height is handled the same way below.
                    If Val(txtSettingsDisplayWidth.Text) > 0 Then
                        txtSettingsNewINIDisplayWidth.Text = txtSettingsDisplayWidth.Text
                    Else
                        txtSettingsNewINIDisplayWidth.Text = txtSettingsINIDisplayWidth.Text
                    End If
                ElseIf lineRead.ToUpper.StartsWith("Y-RESOLUTION") Then
                    txtSettingsINIDisplayHeight.Text = CStr(Val(lineRead.ToUpper.Replace("Y-RESOLUTION", "").Replace("=", "")))
                    If Val(txtSettingsDisplayHeight.Text) > 0 Then
                        txtSettingsNewINIDisplayHeight.Text = txtSettingsDisplayHeight.Text
                    Else
                        txtSettingsNewINIDisplayHeight.Text = txtSettingsINIDisplayHeight.Text
                    End If
                End If
            Loop
            rStringFile.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the launcher.ini named in lblSettingsWindowerINI, after copying it to the same path
    ''' plus ".bak" and replacing any earlier backup. Lines starting with x-resolution or
    ''' y-resolution are replaced by lower-case "x-resolution = N" lines that use the new INI boxes,
    ''' and every other line is copied unchanged. The text is built in memory with a vbNewLine after
    ''' each line, then written over the original.
    ''' </summary>
    Private Sub SaveWindowerINI()

        Dim oldWindowerINI As String = ""       'Original Windower.ini
        Dim newWindowerINI As String = ""       'New windower.ini
        Dim backupWindowerINI As String = ""    'Backup of Windower.ini
        Dim updatedWindowerINI As String = ""   'Updated windower.ini as a string
        Dim lineRead As String = ""             'Line read from orig. windower.ini

        'Populate the file names
        oldWindowerINI = lblSettingsWindowerINI.Text
        ' For example, launcher.ini is backed up as launcher.ini.bak in the same folder.
        backupWindowerINI = lblSettingsWindowerINI.Text + ".bak"
        newWindowerINI = lblSettingsWindowerINI.Text

        'Check to see if the file exists.
        If System.IO.File.Exists(oldWindowerINI) Then

            'Backup orig. windower.ini
            System.IO.File.Copy(oldWindowerINI, backupWindowerINI, True)

            'Pass windower.ini name to the settings form.
            lblSettingsWindowerINI.Text = oldWindowerINI

            'Read the old windower.ini into a string.
            Dim rStringFile As New System.IO.StreamReader(oldWindowerINI)

            Do While rStringFile.Peek <> -1
                lineRead = rStringFile.ReadLine()
                If lineRead.ToUpper.StartsWith("X-RESOLUTION") Then
                    ' The original spacing, case and any trailing text on the line are not kept.
                    ' For example, "X-Resolution=1024" is written back as "x-resolution = 1280"
                    ' when the new width box holds 1280.
                    updatedWindowerINI = updatedWindowerINI + "x-resolution = " + txtSettingsNewINIDisplayWidth.Text + vbNewLine
                ElseIf lineRead.ToUpper.StartsWith("Y-RESOLUTION") Then
                    updatedWindowerINI = updatedWindowerINI + "y-resolution = " + txtSettingsNewINIDisplayHeight.Text + vbNewLine
                Else
                    updatedWindowerINI = updatedWindowerINI + lineRead + vbNewLine
                End If
            Loop
            rStringFile.Close()
        End If

        ' Writing is skipped when the label is empty or still shows the no-selection text set by
        ' ClearWindowerINI.
        If Not newWindowerINI = "" And Not newWindowerINI = "No launcher.ini Selected" Then
            ' False opens the file for overwrite, so the built text replaces the old contents
            ' entirely. When the file existed, the .bak copy made above holds the previous
            ' contents.
            Dim wStringFile As New System.IO.StreamWriter(newWindowerINI, False)
            wStringFile.Write(updatedWindowerINI)
            wStringFile.Close()

            ' After a write, the current-INI boxes show what the file now holds.
            txtSettingsINIDisplayWidth.Text = txtSettingsNewINIDisplayWidth.Text
            txtSettingsINIDisplayHeight.Text = txtSettingsNewINIDisplayHeight.Text
        End If


    End Sub

    ''' <summary>
    ''' Resets the selection marker that ApplySettings and SaveWindowerINI test; the new INI boxes
    ''' keep their text.
    ''' </summary>
    Private Sub ClearWindowerINI()
        txtSettingsINIDisplayWidth.Text = ""
        txtSettingsINIDisplayHeight.Text = ""
        lblSettingsWindowerINI.Text = "No launcher.ini Selected"
    End Sub

    Private Sub butSettingsINISave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsINISave.Click

        ' Writes only the INI and leaves the registry untouched.
        Call SaveWindowerINI()

        'Inform the user of the status of the settings change.
        MessageBox.Show("Windower INI Settings have been applied.", "FFXI Calculator", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub butSettingsINISelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsINISelect.Click

        Call ReadWindowerINI()

    End Sub

    Private Sub butSettingsINIClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSettingsINIClear.Click
        Call ClearWindowerINI()
    End Sub


#End Region

End Class
