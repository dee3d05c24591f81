''' <summary>
''' FFXI Settings' registry jobs, on Mono's registry kept in a folder of the test run's own.
''' </summary>
Public Class FFXISettingsTests
    Implements IDisposable

    ''' <summary>
    ''' Mono reads MONO_REGISTRY_PATH once, when the registry is first touched, and writes changed
    ''' keys out a few seconds later; so one folder serves the whole run and stays behind in temp.
    ''' </summary>
    Private Shared ReadOnly RegistryFolder As String = UseRegistryFolder(Path.Combine(Path.GetTempPath(), "ffxi-registry-" & Guid.NewGuid().ToString("N")))
    ''' <summary>
    ''' Each test gets its own temp folder for ini and settings files, deleted with its contents in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ffxi-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Main As frmFFXI = StartMainWindow()

    ''' <summary>
    ''' Returns its argument so the variable is set from the shared field's initializer, which runs
    ''' before any instance and so before StartMainWindow can touch the registry.
    ''' </summary>
    Private Shared Function UseRegistryFolder(ByVal folder As String) As String
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", folder)
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub ApplyWritesRegistryAndChosenLauncherIniAndLoadReadsThemBack()
        Main.tsbFFXISettings.PerformClick()
        Application.DoEvents()
        Dim settings As frmFFXISettings = Main.MdiChildren.OfType(Of frmFFXISettings)().Single()
        Dim ini As String = Path.Combine(Folder, "launcher.ini")
        File.WriteAllLines(ini, {"[launcher]", "x-resolution = 800", "y-resolution = 600"})
        ' LQ fills the low-quality values that Apply later writes, 640 × 480 among them, over the
        ' ini's 800 × 600.
        settings.butSettingsLQ.PerformClick()
        settings.chkSettingsWindowed.Checked = True
        AnswerFileDialog(ini, Sub() settings.butSettingsINISelect.PerformClick())
        Assert.Equal("800", settings.txtSettingsINIDisplayWidth.Text)

        Assert.Equal("FFXI Calculator", CloseModal(Sub() settings.butSettingsRegistryApply.PerformClick()))
        ' Apply rewrites the chosen ini with the new resolution under its section; blank lines are
        ' left out of the comparison.
        Assert.Equal({"[launcher]", "x-resolution = 640", "y-resolution = 480"}, File.ReadAllLines(ini).Where(Function(l) l <> ""))

        ' Clear empties the boxes, so Load has to refill them from the registry.
        settings.butSettingsClear.PerformClick()
        settings.butSettingsRegistryLoad.PerformClick()
        Assert.Equal({"640", "480", "512", "512"}, {settings.txtSettingsDisplayWidth.Text, settings.txtSettingsDisplayHeight.Text, settings.txtSettingsBackgroundWidth.Text, settings.txtSettingsBackgroundHeight.Text})
        Assert.Equal({2, 1, 2, 2}, {settings.cmbSettingsTexture.SelectedIndex, settings.cmbSettingsMap.SelectedIndex, settings.cmbSettingsFonts.SelectedIndex, settings.cmbSettingsAnimation.SelectedIndex})
        Assert.True(settings.chkSettingsWindowed.Checked)
        Assert.False(settings.chkSettingsSound.Checked)

        Dim deadline As Date = Date.Now.AddSeconds(15)
        ' Polls up to 15 seconds for Mono's registry file, since Mono writes changed keys out only
        ' later.
        Do Until Directory.Exists(RegistryFolder) AndAlso Directory.GetFiles(RegistryFolder, "values.xml", SearchOption.AllDirectories).Any() OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Contains("640", File.ReadAllText(Directory.GetFiles(RegistryFolder, "values.xml", SearchOption.AllDirectories).Single()))
    End Sub

    <Fact>
    Public Sub OpenSkipsABlankLineAndLetsGoOfAFileThatFailsToRead()
        Main.tsbFFXISettings.PerformClick()
        Application.DoEvents()
        Dim settings As frmFFXISettings = Main.MdiChildren.OfType(Of frmFFXISettings)().Single()
        Dim saved As String = Path.Combine(Folder, "settings.ffc")
        ' The blank line between the two settings must be skipped without ending the read.
        File.WriteAllLines(saved, {"4.10Settings", "FFXISettingsDWidth=1920", "", "FFXISettingsWindowed=True"})
        AnswerFileDialog(saved, Sub() settings.butSettingsOpen.PerformClick())
        Assert.Equal("1920", settings.txtSettingsDisplayWidth.Text)
        Assert.True(settings.chkSettingsWindowed.Checked)

        File.WriteAllLines(saved, {"4.10Settings", "FFXISettingsWindowed=Maybe"})
        ' A value that cannot be read as a Boolean makes the read fail; whatever is thrown is
        ' caught here.
        Record.Exception(Sub() AnswerFileDialog(saved, Sub() settings.butSettingsOpen.PerformClick()))
        ' Writing the same file again throws if the failed read still holds it open, so this line
        ' checks that the file was let go.
        File.WriteAllLines(saved, {"4.10Settings"})
    End Sub

End Class
