' Main window of the calculator. At start-up it reads the settings and builds the lookup tables,
' reporting progress to the splash screen, and may open an Experience Points file. Toolbar buttons
' show each screen as a child pane through ShowScreen. Save, Open and the closing prompt act on
' whichever screen last reported itself through MarkDisplayedForm, looking it up by name in
' ScreenSaves or in tsbOpen's cases, while the Clear items reset sections directly. Two timers run
' after loading: one keeps the status-bar game clock current, and the other makes a single update
' check.
Partial Class frmFFXI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind these toolbar items' Click events without
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents tsbCrafting As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbMacros As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbFFXISettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiHelpCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiCheckForUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiAboutFFXICalculator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiClearMerits As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearExperiencePoints As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearAssault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearAbyssea As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearMacros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearFFXISettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearHealing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbTools As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiToolsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbEquipment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiClearPorterMoogle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearDelay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearBlueMagicChecklist As System.Windows.Forms.ToolStripMenuItem

    Public Delegate Sub SetProgressCallback(ByVal text As String)

    ''' <summary>
    ''' The screen that MarkDisplayedForm last named; Save, Open and Clear act on it.
    ''' </summary>
    Private DisplayedForm As String = ""

    ''' <summary>
    ''' The Abyssea checklist that tsmiClearAbyssea clears.
    ''' </summary>
    Friend AbyssiteAtmaChecklist As New AbyssiteAtmaChecklist

    ''' <summary>
    ''' Called from each screen's Activated handler with the screen's name.
    ''' </summary>
    Friend Sub MarkDisplayedForm(ByVal formName As String)
        ' Any string is accepted. Save and the closing prompt react only when it matches a
        ' ScreenSaves key, and Open only when it matches one of tsbOpen's cases, so a screen
        ' passing another name leaves those buttons doing nothing.
        DisplayedForm = formName
    End Sub

    Private Sub frmFFXI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title comes first, so the window is labelled even if a later step shows a message
        ' box.
        Me.Text = ffcGeneral.ReturnTitleVersion()

        SetLaunchStatus("Reading settings...", 10)
        ' A settings error is reported, but loading goes on, so the tables below are still built
        ' and the window opens.
        ffcGeneral.ReadFFCSettings()
        If ffcGeneral.FFCSettingsError <> "" Then
            MsgBox(ffcGeneral.FFCSettingsError, MsgBoxStyle.Critical, "FFXI Calculator")
        End If

        ' The percentages passed to the splash rise with each step, ending at 100 once loading is
        ' done.
        SetLaunchStatus("Building accuracy food...", 20)
        ffcAccuracy.BuildAccuracyFood()

        SetLaunchStatus("Building experience table...", 40)
        ffcExperience.BuildTNLTable()

        SetLaunchStatus("Building equipment list...", 50)
        ffcEquipment.BuildEquipmentList()

        ' A file named on the command line, else the default file, opens at start when it is an
        ' Experience Points file.
        Dim startFile As String = ffcGeneral.FFCDefaultFile
        ' Only the first command-line argument is used, and it replaces the default file rather
        ' than adding to it.
        If My.Application.CommandLineArgs.Count > 0 Then startFile = My.Application.CommandLineArgs(0)
        ' AndAlso keeps a missing file from being read. The file is opened only when its first
        ' line ends in "Exp"; an empty file yields Nothing from FirstOrDefault, which fails the
        ' match. The file is read again from the start by OpenExpFile.
        If System.IO.File.Exists(startFile) AndAlso System.IO.File.ReadLines(startFile).FirstOrDefault() Like "*Exp" Then
            OpenExpFile(startFile)
            ShowScreen(frmExperiencePoints)
        End If

        SetLaunchStatus("Ready", 100)
        ' Both timers start only after loading, so the clock and the update check never run
        ' against unbuilt tables or unread settings.
        timerVanaTime.Start()
        timerUpdateCheckLaunch.Start()
    End Sub

    ''' <summary>
    ''' Start-up progress on the splash screen, when one is showing.
    ''' </summary>
    Private Sub SetLaunchStatus(ByVal text As String, ByVal percent As Integer)
        ' TryCast yields Nothing when there is no splash screen or it is another form type. The
        ' IsHandleCreated check skips updates to a splash whose window does not exist yet.
        Dim splash As frmSplash2 = TryCast(My.Application.SplashScreen, frmSplash2)
        If splash IsNot Nothing AndAlso splash.IsHandleCreated Then
            splash.SetLaunchStatus(text)
            splash.SetPercentStatus(percent)
        End If
    End Sub

    ''' <summary>
    ''' Shows a screen as a borderless pane filling the main window's client area.
    ''' </summary>
    Private Sub ShowScreen(ByVal screen As Form)
        ' Setting MdiParent makes the screen a child pane of this window. Each button passes the
        ' same default instance, so a second click reuses the screen instead of creating another.
        screen.MdiParent = Me
        ' Manual placement makes the Location below take effect instead of a default position.
        screen.StartPosition = FormStartPosition.Manual
        screen.Location = New Point(0, 0)
        screen.Show()
        ' Activate brings an already-open screen to the front and raises its Activated event,
        ' which is where the screen marks itself as displayed.
        screen.Activate()
    End Sub

    Private Sub tsbMerits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbMerits.Click
        ShowScreen(frmMerits)
    End Sub

    Private Sub tsbExperiencePoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbExperiencePoints.Click
        ShowScreen(frmExperiencePoints)
    End Sub

    Private Sub tsbCrafting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCrafting.Click
        ShowScreen(frmCrafting)
    End Sub

    ''' <summary>
    ''' Shows the Vana'diel weekday and time in the status bar, from the computation the Crafting
    ''' screen's guild status uses.
    ''' </summary>
    Private Sub timerVanaTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerVanaTime.Tick
        Dim weekdayText As String = ""
        Dim hour, minute, second As Integer
        ' The hour, minute and second are filled in through ByRef arguments from the current UTC
        ' time. The seconds are not shown.
        frmCrafting.ReturnVanaTime(DateTime.UtcNow, weekdayText, hour, minute, second)
        ' Format pads each part to two digits, so hour 7 and minute 5 read as weekdayText followed
        ' by " 07:05".
        toolStripVanaTime.Text = weekdayText & " " & Format(hour, "00") & ":" & Format(minute, "00")
    End Sub

    Private Sub tsbMacros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbMacros.Click
        ShowScreen(frmMacros)
    End Sub

    Private Sub tsbFFXISettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFFXISettings.Click
        ShowScreen(frmFFXISettings)
    End Sub

    Private Sub tsbStatistics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbStatistics.Click
        ShowScreen(frmStatistics)
    End Sub

    Private Sub tsbEquipment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEquipment.Click
        ShowScreen(frmEquipment)
    End Sub

    Private Sub tsbBattleEvents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbBattleEvents.Click
        ShowScreen(frmNotes)
    End Sub

    Private Sub tsbSkillchains_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSkillchains.Click
        ShowScreen(frmSkillchains)
    End Sub

    Private Sub tsmiAboutFFXICalculator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiAboutFFXICalculator.Click
        frmAbout.ShowDialog(Me)
    End Sub

    Private Sub tsmiToolsOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiToolsOptions.Click
        frmPreferences.ShowDialog(Me)
    End Sub

    Private Sub tsmiHelpCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiHelpCenter.Click
        System.Diagnostics.Process.Start("http://www.calcsite.example")
    End Sub

    ''' <summary>
    ''' Not modal, so that a finished download can close the program from the main message loop.
    ''' </summary>
    Private Sub tsmiCheckForUpdates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiCheckForUpdates.Click
        frmUpdate.Show(Me)
    End Sub

    ''' <summary>
    ''' One update check after start-up when the Options ask for it; with automatic updates on, a
    ''' newer version is downloaded and installed. The status bar tells the outcome.
    ''' </summary>
    Private Sub timerUpdateCheckLaunch_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerUpdateCheckLaunch.Tick
        ' The timer is stopped before anything else, so the check runs at most once, even when the
        ' option is off.
        timerUpdateCheckLaunch.Stop()
        If Not ffcGeneral.FFCCheckAtStartup Then Exit Sub

        ' A separate, hidden frmUpdate instance does the check, leaving the default update window
        ' the menu shows untouched. Using disposes it when the check ends.
        Using check As New frmUpdate
            check.GetFFCVersion()
            check.CheckForUpdateNew(ffcGeneral.FFCUACheckAtStartup)
            ' The label stays "--" when no version came back, and that is taken as a failed check.
            If check.lblUpdateVersionSite.Text = "--" Then
                ' The server gave no version.
                toolStripUpdateStatus.Text = ffcGeneral.FFCAutoUpdateFailed
                Exit Sub
            End If
            toolStripUpdateStatus.Text = check.lblUpdateNewVersion.Text
            ' The enabled download button is the sign that a newer version was found.
            If ffcGeneral.FFCUpdateAtStartup AndAlso check.butUpdateDownloadInstall.Enabled Then
                ' UpdateVersion closes the program once it starts the installer; otherwise it failed.
                ffcGeneral.FFCCancelDownload = False
                check.UpdateVersion()
                toolStripUpdateStatus.Text = ffcGeneral.FFCAutoUpdateFailed
            End If
        End Using
    End Sub

    Private Sub toolStripUpdateStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolStripUpdateStatus.Click
        System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
    End Sub

    ''' <summary>
    ''' The Save of each screen that has one, by the name it marks itself with.
    ''' </summary>
    Private ReadOnly ScreenSaves As New Dictionary(Of String, Action) From {
        {"Macros", Sub() frmMacros.MacrosSave()},
        {"FFXI Settings", Sub() frmFFXISettings.SettingsSave()},
        {"Experience Points", Sub() frmExperiencePoints.SaveExp()},
        {"Skillchains", Sub() frmSkillchains.LESave()}}

    Private Sub tsbSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        ' The guard makes Save a no-op for unknown names or before any screen has been shown.
        If ScreenSaves.ContainsKey(DisplayedForm) Then ScreenSaves(DisplayedForm)()
    End Sub

    Private Sub tsbOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbOpen.Click
        ' These cases repeat the ScreenSaves names, so a screen added to one list needs the same
        ' name in the other.
        Select Case DisplayedForm
            Case "Macros"
                frmMacros.MacrosOpen()
            Case "FFXI Settings"
                frmFFXISettings.SettingsOpen()
            Case "Experience Points"
                ' Clearing FileName stops the dialog from preselecting the last file chosen.
                ' FilterIndex 1 selects the *.ffc filter.
                ffcGeneral.OpenFile.FileName = ""
                ffcGeneral.OpenFile.Filter = "Experience Points files (*.ffc)|*.ffc|All files (*.*)|*.*"
                ffcGeneral.OpenFile.FilterIndex = 1
                ffcGeneral.OpenFile.Title = "Open FFXI Calculator Experience Points File..."
                ' Unlike the start-up path, the first line is not checked for "Exp" here; it is
                ' handed to OpenExp as read.
                If ffcGeneral.OpenFile.ShowDialog() <> DialogResult.Cancel AndAlso System.IO.File.Exists(ffcGeneral.OpenFile.FileName) Then
                    OpenExpFile(ffcGeneral.OpenFile.FileName)
                End If
            Case "Skillchains"
                frmSkillchains.LEOpen()
        End Select
    End Sub

    ''' <summary>
    ''' Opens an Experience Points file: its first line names the format, and OpenExp reads the rest
    ''' from the same reader, which is closed here.
    ''' </summary>
    Private Sub OpenExpFile(ByVal fileName As String)
        Dim reader As New System.IO.StreamReader(fileName)
        Try
            ' ReadLine consumes the header line, so OpenExp receives it separately and continues
            ' from the second line with the same reader.
            frmExperiencePoints.OpenExp(reader.ReadLine(), reader)
        Finally
            ' Finally closes the file even if OpenExp throws, but the exception still reaches the
            ' caller.
            reader.Close()
        End Try
    End Sub

    Private Sub tsmiClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearAll.Click
        ' Makes the same calls as the individual Clear items, one after another.
        frmMacros.MacrosClear()
        frmFFXISettings.ClearSettings()
        AbyssiteAtmaChecklist.Clear()
        frmMerits.ClearMerits()
        frmExperiencePoints.ClearExp()
        frmStatistics.ClearDelay()
        frmStatistics.ClearHealing()
        frmStatistics.ClearBlueMagicChecklist()
        frmSkillchains.ClearLatentEffect()
    End Sub

    Private Sub tsmiClearMerits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearMerits.Click
        frmMerits.ClearMerits()
    End Sub

    Private Sub tsmiClearExperiencePoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearExperiencePoints.Click
        frmExperiencePoints.ClearExp()
    End Sub

    Private Sub tsmiClearMacros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearMacros.Click
        frmMacros.MacrosClear()
    End Sub

    Private Sub tsmiClearFFXISettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearFFXISettings.Click
        frmFFXISettings.ClearSettings()
    End Sub

    Private Sub tsmiClearAbyssea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearAbyssea.Click
        AbyssiteAtmaChecklist.Clear()
    End Sub

    Private Sub tsmiClearDelay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearDelay.Click
        frmStatistics.ClearDelay()
    End Sub

    Private Sub tsmiClearHealing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearHealing.Click
        frmStatistics.ClearHealing()
    End Sub

    Private Sub tsmiClearBlueMagicChecklist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiClearBlueMagicChecklist.Click
        frmStatistics.ClearBlueMagicChecklist()
    End Sub

    ''' <summary>
    ''' With the save prompt option on, offers the displayed screen's Save, where it has one, before
    ''' closing.
    ''' </summary>
    Private Sub frmFFXI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when the option is on and the displayed screen has a Save. For
        ' example, with "Macros" displayed, the question reads "Save Macros before closing?".
        If ffcGeneral.FFCSavePrompt AndAlso ScreenSaves.ContainsKey(DisplayedForm) Then
            Select Case MsgBox("Save " & DisplayedForm & " before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "FFXI Calculator")
                Case MsgBoxResult.Yes
                    ' Yes saves and then lets closing continue. No closes without saving.
                    ScreenSaves(DisplayedForm)()
                Case MsgBoxResult.Cancel
                    ' Cancel keeps the window open.
                    e.Cancel = True
            End Select
        End If
    End Sub
End Class
