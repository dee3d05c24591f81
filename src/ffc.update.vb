Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms


Public Class frmUpdate

    ''' <summary>
    ''' Holds the worker thread that runs UpdateVersion, so the download does not block the form. It
    ''' is started by the Download and Install button.
    ''' </summary>
    Private DownloadThread As Thread
    ''' <summary>
    ''' Guard flag. While it is True, the two CheckedChanged handlers do nothing. This lets code set
    ''' the checkboxes without the handlers writing settings back and calling SaveFFCSettings.
    ''' </summary>
    Private UpdatingCheckboxes As Boolean = False

    ''' <summary>
    ''' These delegates let SetProgress, SetUpdateStatus and EnableButtons re-post themselves
    ''' through Me.Invoke when a worker thread calls them. Each signature matches the method it
    ''' wraps.
    ''' </summary>
    Delegate Sub EnableButtonsCallback(ByVal [text] As String)
    Delegate Sub SetUpdateStatusCallback(ByVal [text] As String)
    Delegate Sub SetProgressCallback(ByVal [progress] As Integer)

    ''' <summary>
    ''' Sets the progress bar from any thread. When called off the UI thread, it re-enters itself
    ''' through Invoke, which blocks the caller until the UI thread has applied the value. Callers
    ''' pass percentages from 0 to 100.
    ''' </summary>
    Private Sub SetProgress(ByVal progress As Integer)

        If Me.prgUpdateDownload.InvokeRequired Then
            Dim d As New SetProgressCallback(AddressOf SetProgress)
            Me.Invoke(d, New Object() {progress})
        Else
            ' Stepping one past the target and back means the bar reaches its value by a decrease.
            ' A themed progress bar animates increases but draws decreases at once, so this keeps
            ' the visible fill in step with the value. For example, 42 is set as 43 and then 42.
            If progress < 100 Then
                prgUpdateDownload.Value = progress + 1
                prgUpdateDownload.Value = progress
            Else
                ' Nothing lies above 100, so the value dips to 99 and comes back to 100 instead.
                prgUpdateDownload.Value = 100
                prgUpdateDownload.Value = 99
                prgUpdateDownload.Value = 100
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes status text such as "ffcnew.exe.gz 54%" into the status label. Like SetProgress, it
    ''' marshals through Invoke when called from the download thread.
    ''' </summary>
    Private Sub SetUpdateStatus(ByVal text As String)

        If Me.lblUpdateNewVersion.InvokeRequired Then
            Dim d As New SetUpdateStatusCallback(AddressOf SetUpdateStatus)
            Me.Invoke(d, New Object() {text})
        Else
            lblUpdateNewVersion.Text = text
        End If

    End Sub

    ''' <summary>
    ''' Puts the buttons back in their idle state: Check and Download enabled, Cancel disabled and
    ''' hidden. The download paths call it on every exit, whether success, error or cancel, so the
    ''' user can act again. The text argument only exists to match the delegate.
    ''' </summary>
    Private Sub EnableButtons(ByVal [text] As String)

        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.butUpdateCheck.InvokeRequired Then
            Dim d As New EnableButtonsCallback(AddressOf EnableButtons)
            Me.Invoke(d, New Object() {[text]})
        Else
            butUpdateCheck.Enabled = True
            butUpdateDownloadInstall.Enabled = True
            butCancelDownload.Enabled = False
            butCancelDownload.Visible = False
        End If

    End Sub

    Private Sub frmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting Checked below fires the CheckedChanged handlers. Raising the guard first makes
        ' them return at once, so loading the form does not save settings.
        UpdatingCheckboxes = True

        ' Automatic update only makes sense when the startup check is on. Without the startup
        ' check, the automatic box is disabled and its checked state is left alone.
        If ffcGeneral.FFCCheckAtStartup Then
            chkUpdateStartup.Checked = True
            chkUpdateAutomatic.Enabled = True
            If ffcGeneral.FFCUpdateAtStartup Then
                chkUpdateAutomatic.Checked = True
            Else
                chkUpdateAutomatic.Checked = False
            End If
        Else
            chkUpdateStartup.Checked = False
            chkUpdateAutomatic.Enabled = False
        End If

        UpdatingCheckboxes = False

        ' This must run before any update check. CheckForUpdate and CheckForUpdateNew parse
        ' lblUpdateVersionCurrent.Text as a Version to compare against the server's version.
        GetFFCVersion()

    End Sub

    ''' <summary>
    ''' Puts the full running version, from ffcGeneral.ReturnFullVersion, into the current-version
    ''' label. It is Friend so code outside the form can refresh it.
    ''' </summary>
    Friend Sub GetFFCVersion()

        lblUpdateVersionCurrent.Text = ffcGeneral.ReturnFullVersion(True)

    End Sub

    ''' <summary>
    ''' File-based update check. It downloads ver.dat and history.dat into the startup folder, reads
    ''' them into the labels and the history box, then deletes both local copies. Any failed
    ''' download shows a message and stops before anything is parsed.
    ''' </summary>
    Private Sub CheckForUpdate()

        Dim sRemoteFile As String = ffcGeneral.FFCUpdateServer & "/rtm/ver.dat"
        Dim sLocalFile As String = Application.StartupPath & "\newver.dat"
        Dim rHistoryFile As String = ffcGeneral.FFCUpdateServer & "/rtm/history.dat"
        Dim lHistoryFile As String = Application.StartupPath & "\history.dat"
        Dim strLine As String = ""
        Dim versionSite As String = ""

        ' Delete old file.
        If File.Exists(sLocalFile) Then
            Try
                File.Delete(sLocalFile)
            Catch ex As Exception
                MessageBox.Show("Unable to delete temporary file." & vbNewLine & vbNewLine & "Check file permissions or run as Administrator.")
            End Try
        End If

        ' Download the file to the local file location.
        Try
            ' The arguments give empty credentials, no download dialog, the DownloadTimeout
            ' connection timeout, and overwrite enabled. Overwrite lets the call proceed even if
            ' the earlier delete failed.
            My.Computer.Network.DownloadFile(sRemoteFile, sLocalFile, "", "", False, DownloadTimeout, True)
        Catch ex As Exception
            MessageBox.Show("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.")
            Exit Sub
        End Try

        ' Download the history file.
        Try
            ' The history download is separate. If it fails, the method exits before ver.dat is
            ' parsed, so the version labels are not updated either.
            My.Computer.Network.DownloadFile(rHistoryFile, lHistoryFile, "", "", False, DownloadTimeout, True)
        Catch ex As Exception
            MessageBox.Show("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.")
            Exit Sub
        End Try

        If File.Exists(sLocalFile) Then

            Dim objReader As New StreamReader(sLocalFile)

            ' Check to see if the file is FFC version dat.
            strLine = objReader.ReadLine()

            ' The first line works as a marker. Any other first line means no version lines are
            ' read, but the file is still closed and deleted.
            If strLine = "FFCVersion" Then
                Do While objReader.Peek <> -1
                    strLine = objReader.ReadLine
                    ' A line such as "ffcver5.2.1" becomes versionSite "5.2.1". Version compares
                    ' each part numerically, so 5.10.0 ranks above 5.9.0, unlike a string
                    ' comparison.
                    If strLine.StartsWith("ffcver") Then
                        versionSite = strLine.Replace("ffcver", "")
                        lblUpdateVersionSite.Text = versionSite
                        If New Version(versionSite) > New Version(lblUpdateVersionCurrent.Text) Then
                            lblUpdateNewVersion.Text = "New version available!"
                            butUpdateDownloadInstall.Enabled = True
                        Else
                            lblUpdateNewVersion.Text = "No updates available."
                        End If
                    ElseIf strLine.StartsWith("manual") Then
                        versionSite = strLine.Replace("manual", "")
                        lblUpdateVersionSite.Text = versionSite
                        lblUpdateNewVersion.Text = "Manual update available."
                        Exit Do
                    End If
                Loop
            End If
            objReader.Close()

            ' Delete old file.
            Try
                File.Delete(sLocalFile)
            Catch ex As Exception
                MessageBox.Show("Unable to delete temporary file." & vbNewLine & vbNewLine & "Check file permissions or run as Administrator.")
            End Try

        End If

        ' strLine is reused here to build the whole history text. Each line is re-joined with
        ' vbNewLine so the text box shows the server's line breaks.
        strLine = ""
        If File.Exists(lHistoryFile) Then

            Dim objReader As New StreamReader(lHistoryFile)

            Do While objReader.Peek <> -1
                strLine = strLine & objReader.ReadLine() & vbNewLine
            Loop

            txtUpdateHistory.Text = strLine
            objReader.Close()

            ' Delete history file.
            Try
                File.Delete(lHistoryFile)
            Catch ex As Exception
                MessageBox.Show("Unable to delete temporary file." & vbNewLine & vbNewLine & "Check file permissions or run as Administrator.")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' userAgentSuffix marks where the check comes from, e.g. FFCUACheckAtStartup for the one at
    ''' start-up.
    ''' </summary>
    Friend Sub CheckForUpdateNew(Optional ByVal userAgentSuffix As String = "")

        ' Update check used by the Check button and by other code. Both ver5.dat and history5.dat
        ' are read straight into memory with HttpWebRequest, so no temporary files are written.
        ' The user agent carries the optional suffix so the server can tell where the request came
        ' from. This runs on the UI thread, touching the controls directly and pumping messages
        ' with DoEvents.
        Dim ver5 As String = ffcGeneral.FFCUpdateServer & "/rtm/ver5.dat"
        Dim history5 As String = ffcGeneral.FFCUpdateServer & "/rtm/history5.dat"
        Dim versionSite As String = ""

        Dim objResponseVer As HttpWebResponse
        Dim objResponseHistory As HttpWebResponse

        Dim objUTF8Encoding As New UTF8Encoding()
        Dim versionList As String = "", rawHistoryText As String = ""
        Dim lengthOfFile As Long = 0

        ' Try and make the web request and download the Version Information
        Try
            ' The DownloadTimeout limit applies to getting the response. If the request fails, the
            ' method exits before any label changes.
            Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(ver5), HttpWebRequest)
            objHttpRequest.Timeout = DownloadTimeout
            objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent & userAgentSuffix
            objResponseVer = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
        Catch exErr As System.Exception
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        lengthOfFile = objResponseVer.ContentLength
        ' The buffer is sized exactly to the ContentLength the server declared, since New Byte(n -
        ' 1) has n elements. Each block read is copied into it at its running offset.
        Dim rawData As Byte() = New Byte(CInt(lengthOfFile) - 1) {}

        Dim progCount As Integer = 0
        Dim percentage As Double = 0

        ' My.Application.DoEvents keeps the form repainting and responsive while this synchronous
        ' read loop runs on the UI thread. It is also why the caller disables the Check button, so
        ' a second click cannot start another check.
        Do
            My.Application.DoEvents()

            Dim buffer As Byte() = New Byte(4095) {}
            ' Read the next block from the response stream
            Dim read As Int32 = objResponseVer.GetResponseStream().Read(buffer, 0, 4096)

            ' Add the bytes read to the running total
            progCount = (progCount + read)

            ' This creates the Percentage
            percentage = ((progCount * 100) / lengthOfFile)
            ' The version file fills the first half of the bar. For example, 1024 of 2048 bytes is
            ' 50 percent, shown as 25.
            percentage = (percentage / 2)
            prgUpdateDownload.Value = Math.Floor(percentage)

            lblUpdateNewVersion.Text = "Version Information " & Math.Floor(percentage).ToString & "%"

            My.Application.DoEvents()

            ' A read of zero bytes means the download is complete
            If (read = 0) Then
                Exit Do
            Else
                ' The block starts where the previous total ended. With two full 4096-byte reads,
                ' progCount is 8192 and read is 4096, so the second block fills indexes 4096
                ' through 8191.
                For i As Integer = 1 To read
                    ' loads rawData with the file in bytes
                    rawData((progCount - read) + (i - 1)) = buffer((i - 1))
                Next
            End If
        Loop

        objResponseVer.GetResponseStream().Close()
        versionList = objUTF8Encoding.GetString(rawData)
        ' ver5.dat holds its fields on one line separated by "/". For example,
        ' "FFCVersion/ffcver5.2.1" splits into the marker and "ffcver5.2.1".
        Dim spltVer As String() = versionList.Split("/"c)

        ' Try and make the web request and download the Version History
        Try
            Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(history5), HttpWebRequest)
            objHttpRequest.Timeout = DownloadTimeout
            objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent & userAgentSuffix
            objResponseHistory = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
        Catch exErr As System.Exception
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' The history download repeats the version pattern with its own buffer and counter. The
        ' earlier response stream has already been closed.
        lengthOfFile = objResponseHistory.ContentLength
        Dim rawDataHistory As Byte() = New Byte(CInt(lengthOfFile) - 1) {}

        Dim progCountHistory As Integer = 0
        percentage = 0

        Do
            My.Application.DoEvents()

            Dim buffer As Byte() = New Byte(4095) {}
            ' Read the next block from the response stream
            Dim read As Int32 = objResponseHistory.GetResponseStream().Read(buffer, 0, 4096)

            ' Add the bytes read to the running total
            progCountHistory = (progCountHistory + read)

            ' This creates the Percentage
            percentage = ((progCountHistory * 100) / lengthOfFile)
            ' The history fills the second half of the bar. 1024 of 2048 bytes gives 50, halved to
            ' 25, then offset to 75. The clamp keeps the value within the bar's 0 to 100 range.
            percentage = ((percentage / 2) + 50)
            If percentage > 100 Then percentage = 100
            prgUpdateDownload.Value = Math.Floor(percentage)
            lblUpdateNewVersion.Text = "Version History " & Math.Floor(percentage).ToString & "%"

            My.Application.DoEvents()

            ' A read of zero bytes means the download is complete
            If (read = 0) Then
                Exit Do
            Else
                For i As Integer = 1 To read
                    ' loads rawDataHistory with the file in bytes
                    rawDataHistory((progCountHistory - read) + (i - 1)) = buffer((i - 1))
                Next
            End If
        Loop

        objResponseHistory.GetResponseStream().Close()
        rawHistoryText = objUTF8Encoding.GetString(rawDataHistory)

        ' The bar is cleared once both downloads are done, before the result is shown.
        prgUpdateDownload.Value = 0

        ' Only the first two fields are looked at: the marker and a single "ffcver" or "manual"
        ' entry. If neither prefix matches, the labels keep the download-progress text.
        If spltVer(0) = "FFCVersion" Then
            If spltVer(1).StartsWith("ffcver") Then
                versionSite = spltVer(1).Replace("ffcver", "")
                lblUpdateVersionSite.Text = versionSite
                ' The comparison is numeric per part, as in CheckForUpdate. Download and Install
                ' is enabled only when the server's version is higher than the running one.
                If New Version(versionSite) > New Version(lblUpdateVersionCurrent.Text) Then
                    lblUpdateNewVersion.Text = "New version available!"
                    butUpdateDownloadInstall.Enabled = True
                Else
                    lblUpdateNewVersion.Text = "No updates available."
                End If
            ElseIf spltVer(1).StartsWith("manual") Then
                versionSite = spltVer(1).Replace("manual", "")
                lblUpdateVersionSite.Text = versionSite
                lblUpdateNewVersion.Text = "Manual update available."
            End If
        End If

        ' The history text is shown even when the version file's marker does not match.
        txtUpdateHistory.Text = rawHistoryText

    End Sub

    ''' <summary>
    ''' Older install path. It first fetches the installer, then streams ffcnew.exe to disk in 4 KB
    ''' blocks while reporting through the Invoke helpers. It starts the installer if it exists and
    ''' then exits the application.
    ''' </summary>
    Private Sub UpdateVersionOld()

        Dim ffcLocal As String = System.Windows.Forms.Application.StartupPath & "\" & "FFXICalculator" & ".exe"
        Dim ffcLocalNew As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcnew" & ".exe"
        Dim ffcRemoteNew As String = ffcGeneral.FFCUpdateServer & "/rtm/" & "ffcnew" & ".exe"
        Dim ffcLocalInst As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcinst" & ".exe"

        ' DownloadInstaller returns a value above zero on failure, after it has already shown a
        ' message.
        If DownloadInstaller() > 0 Then
            EnableButtons("")
            Exit Sub
        End If

        Dim objResponse As HttpWebResponse
        Dim lengthOfFile As Long
        If File.Exists(ffcLocalInst) Then

            Try
                Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(ffcRemoteNew), HttpWebRequest)
                objHttpRequest.Timeout = DownloadTimeout
                objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent
                objResponse = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
            Catch exErr As System.Exception
                MessageBox.Show("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.")
                EnableButtons("")
                Exit Sub
            End Try

            lengthOfFile = objResponse.ContentLength

            Dim outputStream As FileStream

            ' Create the File, destroying any older one of the same name
            Try
                ' FileMode.Create replaces any existing ffcnew.exe. If the file cannot be opened,
                ' the progress, status and buttons are reset and the installer is removed, so a
                ' later attempt starts clean.
                outputStream = New FileStream(ffcLocalNew, FileMode.Create)
            Catch exErr As Exception
                'handles error event
                MsgBox("Unable to create temporary file: ffcnew.exe" & vbNewLine & vbNewLine & "Close ffcnew.exe and/or run FFXI Calculator as Administrator.", MsgBoxStyle.Critical)
                SetProgress(0)
                SetUpdateStatus("")
                EnableButtons("")
                Try
                    File.Delete(ffcLocalInst)
                Catch ex As Exception
                End Try
                Exit Sub
            End Try

            Dim progCount As Integer = 0
            Dim percentage As Double = 0

            Do
                Dim buffer As Byte() = New Byte(4095) {}
                ' Read the next block from the response stream
                Dim read As Int32 = objResponse.GetResponseStream().Read(buffer, 0, 4096)

                ' Add the bytes read to the running total
                progCount = (progCount + read)

                ' This creates the Percentage
                percentage = ((progCount * 100) / lengthOfFile)
                ' Progress from 0 to 3 belongs to the installer download, so this file fills 3 to
                ' 100. Half the file gives 50 * 0.97 + 3 = 51.5, shown as 51.
                percentage = ((percentage * 0.97) + 3)
                If percentage > 100 Then percentage = 100
                SetProgress(Math.Floor(percentage))
                SetUpdateStatus("ffcnew.exe " & Math.Floor(percentage).ToString & "%")
                ' The cancel flag is polled once per block. A click takes effect after the current
                ' read returns, and both downloaded files are then deleted.
                If ffcGeneral.FFCCancelDownload Then
                    objResponse.GetResponseStream().Close()
                    outputStream.Close()
                    SetProgress(0)
                    SetUpdateStatus("")
                    EnableButtons("")
                    Try
                        File.Delete(ffcLocalNew)
                        File.Delete(ffcLocalInst)
                    Catch ex As Exception
                    End Try
                    Exit Sub
                End If

                ' A read of zero bytes means the download is complete
                If (read = 0) Then
                    Exit Do
                End If

                ' Only the bytes actually read are written. The last block is usually shorter than
                ' 4096 bytes.
                outputStream.Write(buffer, 0, read)
            Loop

            SetProgress(100)
            objResponse.GetResponseStream().Close()
            outputStream.Close()
            ' The installer is started only if it is still on disk. Otherwise the user is sent to
            ' the update server to download manually.
            If File.Exists(ffcLocalInst) Then
                System.Diagnostics.Process.Start(ffcLocalInst)
            Else
                MsgBox("Unable to locate updater." & vbNewLine & vbNewLine & "Please download the update manually from the website.", MsgBoxStyle.Exclamation)
                System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
            End If

        Else
            MsgBox("Unable to locate updater." & vbNewLine & vbNewLine & "Please download the update manually from the website.", MsgBoxStyle.Exclamation)
            System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
        End If

        ' The application exits after handing off to the installer or to the browser, whether or
        ' not the installer was found.
        EnableButtons("")
        System.Windows.Forms.Application.Exit()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Multi-file install path. ffcnew.dat lists entries separated by "|", each written as
    ''' "address+localname". Every entry is downloaded into the startup folder before the installer
    ''' is fetched and launched.
    ''' </summary>
    Private Sub UpdateVersionNew()

        Dim rawVersions As String = ""
        Dim spltVer As String()
        Dim updateName As String()
        Dim ffcRemoteNewDat As String = ffcGeneral.FFCUpdateServer & "/rtm/" & "ffcnew" & ".dat"
        Dim ffcLocal As String = System.Windows.Forms.Application.StartupPath & "\" & "FFXICalculator" & ".exe"
        Dim ffcLocalNew As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcnew" & ".exe"
        Dim ffcLocalInst As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcinst" & ".exe"

        ' DownloadFileToMemory returns an empty string after any request failure, and that skips
        ' the whole update.
        rawVersions = DownloadFileToMemory(ffcRemoteNewDat, "Update Information")

        If rawVersions <> "" Then

            spltVer = rawVersions.Split("|"c)

            Dim x As Integer = 0

            For x = 0 To spltVer.GetUpperBound(0)

                updateName = spltVer(x).Split("+"c)
                DownloadFileToDrive(updateName(0), System.Windows.Forms.Application.StartupPath, updateName(1))

            Next

            ' The installer is fetched only after all listed files. The application exits only if
            ' that download reported success.
            If DownloadInstaller() <= 0 Then

                If File.Exists(ffcLocalInst) Then
                    System.Diagnostics.Process.Start(ffcLocalInst)
                Else
                    MsgBox("Unable to locate updater." & vbNewLine & vbNewLine & "Please download the update manually from the website.", MsgBoxStyle.Exclamation)
                    System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
                End If

                System.Windows.Forms.Application.Exit()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Current install path, run on DownloadThread. It fetches ffcinst4.exe, then downloads
    ''' ffcnew.exe.gz fully into memory. It passes those bytes to ffcGeneral.DecompressUpdate to
    ''' write ffcnew.exe, then starts the installer and exits the application. All UI access goes
    ''' through the Invoke helpers because this is not the UI thread.
    ''' </summary>
    Friend Sub UpdateVersion()

        Dim newFile As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcnew" & ".exe"
        Dim gzFile As String = ffcGeneral.FFCUpdateServer & "/rtm/" & "ffcnew" & ".exe.gz"
        Dim ffcLocalInst As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcinst4" & ".exe"

        ' A failed installer download has already shown a message. Restoring the buttons here lets
        ' the user try again.
        If DownloadInstaller() > 0 Then
            EnableButtons("")
            Exit Sub
        End If

        If File.Exists(ffcLocalInst) Then

            Dim objResponse As HttpWebResponse
            Dim totalSize As Long
            Dim bytesReceived As Integer = 0
            Dim outputBuffer As Byte()

            Try
                Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(gzFile), HttpWebRequest)
                objHttpRequest.Timeout = DownloadTimeout
                ' The user agent gets the update-at-startup suffix on this request.
                objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent & ffcGeneral.FFCUAUpdateAtStartup
                objResponse = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
            Catch exErr As System.Exception
                EnableButtons("")
                Exit Sub
            End Try

            ' The whole compressed file is held in memory, sized from the server's ContentLength.
            ' Nothing is written to disk until decompression.
            totalSize = objResponse.ContentLength
            ReDim outputBuffer(totalSize)

            ' Any exception while reading, such as a dropped connection, closes the response and
            ' deletes the installer. The buttons are then restored and the method returns without
            ' decompressing.
            Try
            While (True)
                Dim writeBuffer As Byte() = New Byte(4095) {}

                Dim writeSize As Int32 = objResponse.GetResponseStream().Read(writeBuffer, 0, 4096)

                bytesReceived = (bytesReceived + writeSize)

                Dim percentage As Double =
                ((bytesReceived * 100) / totalSize)
                ' Progress from 0 to 3 comes from the installer download, so this file is mapped
                ' to 9 to 100. Half the file gives 50 * 0.91 + 9 = 54.5, shown as 54.
                percentage = ((percentage * 0.91) + 9)
                If percentage > 100 Then percentage = 100
                ' A failure while updating the form is swallowed, so the download itself
                ' continues.
                Try
                    SetProgress(Math.Floor(percentage))
                    SetUpdateStatus("ffcnew.exe.gz " & Math.Floor(percentage).ToString & "%")
                Catch ex As Exception
                End Try
                ' The cancel flag is set by butCancelDownload_Click on the UI thread and read here
                ' after each block. Cancelling removes ffcnew.exe and the installer.
                If ffcGeneral.FFCCancelDownload Then
                    objResponse.GetResponseStream().Close()
                    Try
                        File.Delete(newFile)
                        File.Delete(ffcLocalInst)
                    Catch ex As Exception
                    End Try
                    EnableButtons("")
                    Exit Sub
                End If

                ' Checking for zero before the copy ensures an empty final read writes nothing.
                If (writeSize = 0) Then
                    Exit While
                End If

                ' Same offset scheme as the other in-memory loops: the block lands starting at the
                ' total received before this read.
                For intCntr As Integer = 1 To writeSize
                    outputBuffer((bytesReceived - writeSize) + (intCntr - 1)) = writeBuffer((intCntr - 1))
                Next

            End While
            Catch exErr As Exception
                objResponse.Close()
                Try
                    File.Delete(ffcLocalInst)
                Catch ex As Exception
                End Try
                EnableButtons("")
                Exit Sub
            End Try

            objResponse.GetResponseStream().Close()

            ' Decompression writes ffcnew.exe, which the existence check below requires before the
            ' installer is started.
            ffcGeneral.DecompressUpdate(outputBuffer, newFile)

            ' The installer runs only when both it and the new executable are on disk. If either
            ' is missing, the user is sent to the update server instead.
            If File.Exists(ffcLocalInst) AndAlso File.Exists(newFile) Then
                System.Diagnostics.Process.Start(ffcLocalInst)
                ' The program closes on the thread that owns its windows.
                If Me.InvokeRequired Then
                    Me.Invoke(New MethodInvoker(AddressOf System.Windows.Forms.Application.Exit))
                Else
                    System.Windows.Forms.Application.Exit()
                End If
            Else
                MsgBox("Unable to locate updater." & vbNewLine & vbNewLine & "Please download the update manually from the website.", MsgBoxStyle.Exclamation)
                System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
            End If


        Else
            MsgBox("Unable to locate updater." & vbNewLine & vbNewLine & "Please download the update manually from the website.", MsgBoxStyle.Exclamation)
            System.Diagnostics.Process.Start(ffcGeneral.FFCUpdateServer)
        End If

    End Sub

    ''' <summary>
    ''' Streams one remote file to localLocation\localFilename in 4 KB blocks. It returns 0 on
    ''' success and 1 on failure, after showing a message. It sets the bar and label directly and
    ''' calls DoEvents, so it must run on the UI thread.
    ''' </summary>
    Private Function DownloadFileToDrive(ByVal remoteLocationFilename As String, ByVal localLocation As String, ByVal localFilename As String) As Integer

        Dim errorStatus As Integer = 0

        Dim completeLocalNewFile As String = localLocation & "\" & localFilename
        Dim remoteFile As String = remoteLocationFilename

        Dim objResponse As HttpWebResponse
        Dim lengthOfFile As Long

        Try
            ' No Timeout is set here, so the request uses HttpWebRequest's default rather than
            ' DownloadTimeout.
            Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(remoteFile), HttpWebRequest)
            objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent
            objResponse = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
        Catch exErr As Exception
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Information)
            errorStatus = 1
            Return errorStatus
        End Try

        lengthOfFile = objResponse.ContentLength

        Dim outputStream As FileStream

        ' Create the File, destroying any older one of the same name
        Try
            ' FileMode.Create truncates an existing file of the same name.
            outputStream = New FileStream(completeLocalNewFile, FileMode.Create)
        Catch exErr As Exception
            'handles error event
            MsgBox("Unable to create file: " & vbNewLine & vbNewLine & localFilename, MsgBoxStyle.Critical)
            errorStatus = 1
            Return errorStatus
        End Try

        Dim progCount As Integer = 0
        Dim percentage As Double = 0

        Do
            My.Application.DoEvents()

            Dim buffer As Byte() = New Byte(4095) {}
            ' Read the next block from the response stream
            Dim read As Int32 = objResponse.GetResponseStream().Read(buffer, 0, 4096)

            ' Add the bytes read to the running total
            progCount = (progCount + read)

            ' This creates the Percentage
            percentage = ((progCount * 100) / lengthOfFile)
            ' This file uses the full 0 to 100 range of the bar. 3 of 4 blocks is shown as 75.
            prgUpdateDownload.Value = Math.Floor(percentage)

            My.Application.DoEvents()
            lblUpdateNewVersion.Text = localFilename & " " & Math.Floor(percentage).ToString & "%"
            My.Application.DoEvents()

            ' A read of zero bytes means the download is complete
            If (read = 0) Then
                ' On the zero-length read, the bar is pinned to 100 and both streams are closed
                ' before leaving the loop.
                prgUpdateDownload.Value = 100
                objResponse.GetResponseStream().Close()
                outputStream.Close()
                Exit Do
            End If

            outputStream.Write(buffer, 0, read)

        Loop

        DownloadFileToDrive = errorStatus

    End Function

    ''' <summary>
    ''' Downloads a text file into memory and returns it decoded as UTF-8, with localDisplayText
    ''' shown in the status label beside the percentage. An empty return means the request failed,
    ''' which UpdateVersionNew checks for.
    ''' </summary>
    Private Function DownloadFileToMemory(ByVal remoteLocationFilename As String, ByVal localDisplayText As String) As String

        Dim versionList As String = ""
        Dim remoteFile As String = remoteLocationFilename
        Dim objResponse As HttpWebResponse
        Dim objUTF8Encoding As New UTF8Encoding()

        Dim lengthOfFile As Long

        Try
            Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(remoteFile), HttpWebRequest)
            objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent
            objResponse = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
        Catch exErr As Exception
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Exclamation)
            ' Assigning to the function name sets its return value. versionList is still empty at
            ' this point.
            DownloadFileToMemory = versionList
            Exit Function
        End Try

        lengthOfFile = objResponse.ContentLength

        Dim rawData As Byte() = New Byte(CInt(lengthOfFile)) {}

        Dim progCount As Integer = 0
        Dim percentage As Double = 0

        Do
            My.Application.DoEvents()

            Dim buffer As Byte() = New Byte(4095) {}
            ' Read the next block from the response stream
            Dim read As Int32 = objResponse.GetResponseStream().Read(buffer, 0, 4096)

            ' Add the bytes read to the running total
            progCount = (progCount + read)

            ' This creates the Percentage
            percentage = ((progCount * 100) / lengthOfFile)
            prgUpdateDownload.Value = Math.Floor(percentage)

            lblUpdateNewVersion.Text = localDisplayText & " " & Math.Floor(percentage).ToString & "%"

            My.Application.DoEvents()

            ' A read of zero bytes means the download is complete
            If (read = 0) Then
                Exit Do
            Else
                For i As Integer = 1 To read
                    ' loads rawData with the file in bytes
                    rawData((progCount - read) + (i - 1)) = buffer((i - 1))
                Next
            End If

        Loop

        objResponse.GetResponseStream().Close()

        ' The buffer is decoded as UTF-8.
        versionList = objUTF8Encoding.GetString(rawData)

        DownloadFileToMemory = versionList

    End Function

    ''' <summary>
    ''' Downloads the installer ffcinst4.exe into the startup folder. It reports through the Invoke
    ''' helpers, so it can run on the worker thread. It returns 0 on success and 1 on failure, and
    ''' restores the buttons itself before returning 1, so callers only need to stop.
    ''' </summary>
    Private Function DownloadInstaller() As Integer

        Dim errorStatus As Integer = 0

        Dim ffcLocalInst As String = System.Windows.Forms.Application.StartupPath & "\" & "ffcinst4" & ".exe"
        Dim instFile As String = ffcGeneral.FFCUpdateServer & "/rtm/" & "ffcinst4" & ".exe"

        Dim objResponse As HttpWebResponse
        Dim lengthOfFile As Long

        Try
            Dim objHttpRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(instFile), HttpWebRequest)
            objHttpRequest.Timeout = DownloadTimeout
            objHttpRequest.UserAgent = ffcGeneral.FFCUserAgent
            objResponse = DirectCast(objHttpRequest.GetResponse(), HttpWebResponse)
        Catch exErr As Exception
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Information)
            EnableButtons("")
            errorStatus = 1
            Return errorStatus
        End Try

        lengthOfFile = objResponse.ContentLength

        Dim outputStream As FileStream

        ' Create the File, destroying any older one of the same name
        Try
            ' If the file is in use and cannot be opened, the already-open response is closed
            ' first, so the connection is not left open.
            outputStream = New FileStream(ffcLocalInst, FileMode.Create)
        Catch exErr As Exception
            'handles error event
            objResponse.Close()
            MsgBox("Unable to create temporary file: ffcinst4.exe" & vbNewLine & vbNewLine & "Close ffcinst.exe and/or run FFXI Calculator as Administrator.", MsgBoxStyle.Critical)
            EnableButtons("")
            errorStatus = 1
            Return errorStatus
        End Try

        Dim progCount As Integer = 0
        Dim percentage As Double = 0

        Try
        Do
            Dim buffer As Byte() = New Byte(4095) {}
            ' Read the next block from the response stream
            Dim read As Int32 = objResponse.GetResponseStream().Read(buffer, 0, 4096)

            ' Add the bytes read to the running total
            progCount = (progCount + read)

            ' This creates the Percentage
            percentage = ((progCount * 100) / lengthOfFile)
            ' The installer gets only the first 3 percent of the bar. A complete download gives
            ' 100 * 0.03 = 3, and halfway gives 1.5, shown as 1.
            percentage = (percentage * 0.03)
            SetProgress(Math.Floor(percentage))

            SetUpdateStatus("ffcinst4.exe " & Math.Floor(percentage).ToString & "%")

            ' A read of zero bytes means the download is complete
            If (read = 0) Then
                ' Both streams are closed before returning success. The installer file must be
                ' complete and closed before the callers start it.
                objResponse.GetResponseStream().Close()
                outputStream.Close()
                Exit Do
            Else
                outputStream.Write(buffer, 0, read)
            End If

        Loop
        Catch exErr As Exception
            ' A failure mid-download removes the partial installer, so the existence checks in the
            ' callers cannot find a truncated file.
            objResponse.Close()
            outputStream.Close()
            File.Delete(ffcLocalInst)
            MsgBox("An error occurred while accessing the website." & vbNewLine & vbNewLine & "Check your internet connection and try again.", MsgBoxStyle.Information)
            EnableButtons("")
            errorStatus = 1
            Return errorStatus
        End Try

        DownloadInstaller = errorStatus

    End Function

    ''' <summary>
    ''' CheckForUpdateNew pumps messages with DoEvents. Disabling the button for the duration stops
    ''' a second click from starting a nested check.
    ''' </summary>
    Private Sub butUpdateCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUpdateCheck.Click

        butUpdateCheck.Enabled = False

        CheckForUpdateNew()

        butUpdateCheck.Enabled = True

    End Sub

    ''' <summary>
    ''' Starts the install on a worker thread. Only Cancel stays usable; EnableButtons restores the
    ''' rest when the download ends.
    ''' </summary>
    Private Sub butUpdateDownloadInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUpdateDownloadInstall.Click

        butUpdateCheck.Enabled = False
        butUpdateDownloadInstall.Enabled = False
        butCancelDownload.Visible = True
        butCancelDownload.Enabled = True

        ' The flag is shared with the download loops and is not reset anywhere else shown. It must
        ' be cleared before each run, or a previous cancel would stop the new download at its
        ' first block.
        ffcGeneral.FFCCancelDownload = False

        ' As a background thread, it does not keep the process alive if the application exits
        ' while the download is running.
        DownloadThread = New Thread(AddressOf UpdateVersion)
        DownloadThread.IsBackground = True
        DownloadThread.Name = "FFXI Calculator Version Update"
        DownloadThread.Start()

    End Sub

    ''' <summary>
    ''' Saves the check-at-startup setting. The guard stops chkUpdateAutomatic_CheckedChanged from
    ''' also saving when its box is changed here.
    ''' </summary>
    Private Sub chkUpdateStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpdateStartup.CheckedChanged

        If UpdatingCheckboxes = False Then

            UpdatingCheckboxes = True

            If chkUpdateStartup.Checked Then
                ffcGeneral.FFCCheckAtStartup = True
                chkUpdateAutomatic.Enabled = True
            Else
                ffcGeneral.FFCCheckAtStartup = False
                ' Turning off the startup check also turns off update at startup, which depends on
                ' it. Clearing the automatic box keeps the form matching the settings.
                ffcGeneral.FFCUpdateAtStartup = False
                chkUpdateAutomatic.Checked = False
                chkUpdateAutomatic.Enabled = False
            End If

            ' Settings are saved once per change, after both values are set.
            ffcGeneral.SaveFFCSettings()

            UpdatingCheckboxes = False

        End If

    End Sub

    ''' <summary>
    ''' Saves the update-at-startup setting. The box can only be changed by the user while the
    ''' startup check is on, because otherwise it is disabled.
    ''' </summary>
    Private Sub chkUpdateAutomatic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpdateAutomatic.CheckedChanged

        If UpdatingCheckboxes = False Then

            UpdatingCheckboxes = True

            If chkUpdateAutomatic.Checked Then
                ffcGeneral.FFCUpdateAtStartup = True
            Else
                ffcGeneral.FFCUpdateAtStartup = False
            End If

            ffcGeneral.SaveFFCSettings()

            UpdatingCheckboxes = False

        End If

    End Sub

    ''' <summary>
    ''' Only raises the shared flag. The worker notices it after its current block read, and then
    ''' cleans up and restores the buttons itself.
    ''' </summary>
    Private Sub butCancelDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancelDownload.Click

        ffcGeneral.FFCCancelDownload = True

    End Sub

End Class
