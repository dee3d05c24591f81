''' <summary>
''' Help > Check for Updates and the start-up check, against the stand-in update server
''' (stubs/UpdateServer) on this machine, serving a folder that each test fills.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder in the temp directory serves as the site root for this test only.
    ''' </summary>
    Private ReadOnly Site As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The server writes one line per request here, and the tests search it for the path, the
    ''' status and the user agent.
    ''' </summary>
    Private ReadOnly Log As New StringWriter()
    Private ReadOnly Server As Stubs.UpdateServer
    ''' <summary>
    ''' The program's own update address is kept here so that Dispose can put it back.
    ''' </summary>
    Private ReadOnly ProgramServer As String = ffcGeneral.FFCUpdateServer
    ''' <summary>
    ''' Where the installer stand-in puts the unpacked ffcnew.exe.
    ''' </summary>
    Private ReadOnly Installed As String = Path.Combine(Application.StartupPath, "FFXICalculator.exe")
    Private Main As frmFFXI
    Private Dialog As frmUpdate

    Public Sub New()
        ' The "rtm" subfolder matches the /rtm/ paths that the program requests.
        Directory.CreateDirectory(Path.Combine(Site, "rtm"))
        ' Port 0 lets the system pick an unused loopback port. The listener is stopped once the
        ' port is read, so the server can bind to it.
        Dim freePort As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        freePort.Start()
        ffcGeneral.FFCUpdateServer = "http://localhost:" & CType(freePort.LocalEndpoint, Net.IPEndPoint).Port
        freePort.Stop()
        ' The program's update address and the server's prefix are built from the same string, so
        ' both use that port.
        Server = New Stubs.UpdateServer(Site, ffcGeneral.FFCUpdateServer & "/", Log)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        ' Dialog and Main stay Nothing in tests that never open them, hence the null-conditional
        ' calls.
        Dialog?.Dispose()
        Main?.Dispose()
        ffcGeneral.FFCCheckAtStartup = False
        ffcGeneral.FFCUpdateAtStartup = False
        ffcGeneral.FFCUpdateServer = ProgramServer
        ' Saving the reset flags keeps the test's start-up options out of the settings the program
        ' reads next time.
        ffcGeneral.SaveFFCSettings()
        For Each download As String In {"ffcinst4.exe", "ffcnew.exe", "FFXICalculator.exe"}
            ' File.Delete does nothing for a file that is not there, so every test can use the
            ' same list.
            File.Delete(Path.Combine(Application.StartupPath, download))
        Next
        ' The recursive delete removes the served files along with the folder.
        Directory.Delete(Site, True)
    End Sub

    ''' <summary>
    ''' Starts the main window with these start-up options, given through settings.dat as the
    ''' program reads them, with the update server pointed at the stand-in.
    ''' </summary>
    Private Sub StartWith(ByVal checkAtStartup As Boolean, ByVal updateAtStartup As Boolean)
        ffcGeneral.FFCCheckAtStartup = checkAtStartup
        ffcGeneral.FFCUpdateAtStartup = updateAtStartup
        ' The settings are saved before the main window is created, because the start-up options
        ' are read from them.
        ffcGeneral.SaveFFCSettings()
        Main = StartMainWindow()
    End Sub

    Private Sub Serve(ByVal name As String, ByVal text As String)
        File.WriteAllText(Path.Combine(Site, "rtm", name), text)
    End Sub

    ''' <summary>
    ''' Help > Check for Updates.
    ''' </summary>
    Private Sub OpenUpdateDialog()
        Main.tsmiCheckForUpdates.PerformClick()
        ' The update dialog is an owned form of the main window, not an MDI child, and Single
        ' throws unless there is exactly one.
        Dialog = Main.OwnedForms.OfType(Of frmUpdate)().Single()
    End Sub

    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        ' The loop pumps messages every 20 ms until the condition holds or 20 s pass. It returns
        ' quietly on timeout and leaves the failure to the assertions that follow.
        Dim giveUp As Date = Now.AddSeconds(20)
        While Not done() AndAlso Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Serves version 9.99.9999.9999 with its history, the installer stand-in and the new version
    ''' gzipped; returns the new version's bytes.
    ''' </summary>
    Private Function ServeNewerVersion() As Byte()
        Serve("ver5.dat", "FFCVersion/ffcver9.99.9999.9999")
        Serve("history5.dat", "9.99: everything new")
        ' The installer is copied from the test's output folder into the served folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ffcinst4.exe"), Path.Combine(Site, "rtm", "ffcinst4.exe"))
        Dim newVersion As Byte() = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray()
        ' The Using block closes the gzip stream, which finishes the compressed data and closes
        ' the file before anything is served.
        Using gz As New IO.Compression.GZipStream(File.Create(Path.Combine(Site, "rtm", "ffcnew.exe.gz")), IO.Compression.CompressionMode.Compress)
            gz.Write(newVersion, 0, newVersion.Length)
        End Using
        Return newVersion
    End Function

    <Fact>
    Public Sub CheckFindsANewerVersionAndShowsItsHistory()
        ServeNewerVersion()
        StartWith(False, False)
        OpenUpdateDialog()
        Dialog.butUpdateCheck.PerformClick()

        ' The current-version label shows ReturnFullVersion(True).
        Assert.Equal(ffcGeneral.ReturnFullVersion(True), Dialog.lblUpdateVersionCurrent.Text)
        Assert.Equal("9.99.9999.9999", Dialog.lblUpdateVersionSite.Text)
        Assert.Equal("New version available!", Dialog.lblUpdateNewVersion.Text)
        Assert.True(Dialog.butUpdateDownloadInstall.Enabled)
        Assert.Equal("9.99: everything new", Dialog.txtUpdateHistory.Text)

        ' The next major version written with fewer digits is newer too.
        Serve("ver5.dat", "FFCVersion/ffcver" & (GetType(frmFFXI).Assembly.GetName().Version.Major + 1) & ".0")
        Dialog.butUpdateCheck.PerformClick()
        Assert.Equal("New version available!", Dialog.lblUpdateNewVersion.Text)
    End Sub

    <Fact>
    Public Sub CheckFindsTheSameVersionCurrentAndTellsOfAManualUpdate()
        Serve("ver5.dat", "FFCVersion/ffcver" & ffcGeneral.ReturnFullVersion(True))
        Serve("history5.dat", "history")
        StartWith(False, False)
        OpenUpdateDialog()
        Dialog.butUpdateCheck.PerformClick()
        Assert.Equal("No updates available.", Dialog.lblUpdateNewVersion.Text)
        ' With the same version on both sides, the download button stays disabled.
        Assert.False(Dialog.butUpdateDownloadInstall.Enabled)

        ' A "manual" prefix in place of "ffcver" leads to the manual message, with the version
        ' taken after the prefix.
        Serve("ver5.dat", "FFCVersion/manual2.00")
        Dialog.butUpdateCheck.PerformClick()
        Assert.Equal("2.00", Dialog.lblUpdateVersionSite.Text)
        Assert.Equal("Manual update available.", Dialog.lblUpdateNewVersion.Text)
    End Sub

    <Fact>
    Public Sub DownloadUnpacksTheNewVersionStartsTheInstallerAndCloses()
        Dim newVersion As Byte() = ServeNewerVersion()
        StartWith(False, False)
        OpenUpdateDialog()
        Dialog.butUpdateCheck.PerformClick()
        Dialog.butUpdateDownloadInstall.PerformClick()
        ' The download runs while messages are pumped, and the wait ends when the unpacked file
        ' exists and the main window has been hidden.
        PumpUntil(Function() File.Exists(Installed) AndAlso Not Main.Visible)

        ' Byte-for-byte equality shows that the gzip data came back unchanged.
        Assert.Equal(newVersion, File.ReadAllBytes(Installed))
        Assert.False(Main.Visible)
    End Sub

    <Fact>
    Public Sub DownloadThatIsNotGzipLeavesNoNewVersionToInstall()
        Dim newFile As String = Path.Combine(Application.StartupPath, "ffcnew.exe")
        ' Text that is not gzip data is passed in, and no file may be left behind.
        ffcGeneral.DecompressUpdate(Text.Encoding.ASCII.GetBytes("<html>Not Found</html>"), newFile)
        Assert.False(File.Exists(newFile))
    End Sub

    <Fact>
    Public Sub CancelledDownloadGivesTheButtonsBack()
        ServeNewerVersion()
        StartWith(False, False)
        OpenUpdateDialog()
        Dialog.butUpdateCheck.PerformClick()
        Dialog.butUpdateDownloadInstall.PerformClick()
        Dialog.butCancelDownload.PerformClick()
        ' Cancelling hands control back asynchronously, so the test waits for the check button
        ' before asserting.
        PumpUntil(Function() Dialog.butUpdateCheck.Enabled)

        Assert.True(Dialog.butUpdateCheck.Enabled)
        Assert.True(Dialog.butUpdateDownloadInstall.Enabled)
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub StartUpCheckTellsTheResultAndAutomaticUpdateInstalls()
        Dim newVersion As Byte() = ServeNewerVersion()
        StartWith(True, False)
        ' With only the check option on, the status bar moves from "Version Check" to the result.
        PumpUntil(Function() Main.toolStripUpdateStatus.Text <> "Version Check")
        Assert.Equal("New version available!", Main.toolStripUpdateStatus.Text)
        ' The start-up check's request carries the program's user agent followed by "/S".
        Assert.Contains("GET /rtm/ver5.dat 200 " & ffcGeneral.FFCUserAgent & "/S", Log.ToString())
        ' The first window is disposed before the second start opens a new one.
        Main.Dispose()

        StartWith(True, True)
        PumpUntil(Function() File.Exists(Installed) AndAlso Not Main.Visible)
        Assert.Equal(newVersion, File.ReadAllBytes(Installed))
        ' The automatic download is logged with the user agent followed by "/A".
        Assert.Contains("GET /rtm/ffcnew.exe.gz 200 " & ffcGeneral.FFCUserAgent & "/A", Log.ToString())
    End Sub

    <Fact>
    Public Sub ServerThatIsNotThereGivesAnErrorAndNoVersion()
        ' Once the server is stopped, nothing answers at that port.
        Server.Stop()
        StartWith(True, True)
        ' CloseModal closes the error window raised during the start-up check and returns its
        ' title, so a non-null title shows that one appeared.
        Dim startUpError As String = CloseModal(Sub() PumpUntil(Function() Main.toolStripUpdateStatus.Text <> "Version Check"))
        OpenUpdateDialog()
        Dim checkError As String = CloseModal(Sub() Dialog.butUpdateCheck.PerformClick())

        Assert.NotNull(startUpError)
        Assert.Equal(ffcGeneral.FFCAutoUpdateFailed, Main.toolStripUpdateStatus.Text)
        Assert.NotNull(checkError)
        ' A failed check leaves "--" as the site version and keeps the download button disabled.
        Assert.Equal("--", Dialog.lblUpdateVersionSite.Text)
        Assert.False(Dialog.butUpdateDownloadInstall.Enabled)
    End Sub

End Class
