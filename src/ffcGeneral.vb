''' <summary>
''' Holds program-wide state and helpers: version and user-agent strings built from the assembly
''' version, settings kept in settings.dat beside the executable, GZip unpacking of downloaded
''' updates, and integer and string constants that index jobs, skills, merit categories and
''' weapon-skill groups. ReadFFCSettings overwrites the Friend settings fields from the file, and
''' SaveFFCSettings writes those fields back in the line format the reader parses, so the two must
''' change together. A read failure is only recorded in FFCSettingsError for the caller to show,
''' while a save failure raises a message box itself. FFCUserAgent is fixed at module initialization
''' from ReturnFullVersion and ReturnCPUArchitecture, and each skillchain element field is one
''' instance shared by every caller.
''' </summary>
Module ffcGeneral

    'Open and Save Files
    Friend OpenFile As New OpenFileDialog()
    ''' <summary>
    ''' One dialog instance of each kind for the whole program, so a filter, folder or file name set
    ''' by one caller is still there when the next caller shows the dialog.
    ''' </summary>
    Friend SaveFile As New SaveFileDialog()

    'Version and Copyright
    Friend FFCCopyright As String = "Copyright © 2006-2021 ELNERO"
    ''' <summary>
    ''' Private, so other code reads it only through IsFFCBetaVersion; ReturnTitleVersion uses it to
    ''' decide whether the build suffix is appended.
    ''' </summary>
    Private FFCBetaVersion As Boolean = False

    'Loading Enable
    Friend FFCCalculatorLoading As Boolean = False

    'Processor Threads
    Friend ProcessorThreads As Integer = System.Environment.ProcessorCount

    'Downloads: timeout in milliseconds of update downloads and requests
    Friend Const DownloadTimeout As Integer = 5000
    'Downloads: User Agent for FFC servers
    ''' <summary>
    ''' Built once when the module initializes, e.g. "FFXICalculator/1.02.0003.0004/x64". Module
    ''' fields initialize in declaration order, so fields declared after this line still hold their
    ''' defaults while it runs.
    ''' </summary>
    Friend FFCUserAgent As String = "FFXICalculator/" & ReturnFullVersion(True) & "/" & ReturnCPUArchitecture()
    Friend FFCUAManual As String = "/M" 'Used when a manual update or update check is performed.
    Friend FFCUACheckAtStartup As String = "/S" 'Used when updates are checked at startup (no updated detected).
    Friend FFCUAUpdateAtStartup As String = "/A" 'Used when updates are checked at startup (updated detected).
    Friend FFCAutoUpdateFailed As String = "Automatic update failed.  Click here to manually download the update from the website."
    ''' <summary>
    ''' The update server and website, with no trailing "/"; the update files lie under "/rtm/".
    ''' settings.dat's UpdateServer line sets it, e.g. to the stand-in server in stubs/.
    ''' </summary>
    Friend FFCUpdateServer As String = "http://www.updateserver.example"

    'Downloads: Flag to stop auto-updating
    Friend FFCCancelDownload As Boolean = False

    'File Opens
    Friend FFCFileArgument As Boolean = False

    'Settings Handling
    Friend FFCSettingsError As String = ""
    ''' <summary>
    ''' These defaults stand when settings.dat is missing, unreadable or lacks a line, because
    ''' ReadFFCSettings only assigns a field whose key line it actually finds.
    ''' </summary>
    Friend FFCCheckAtStartup As Boolean = False
    Friend FFCUpdateAtStartup As Boolean = False
    Friend FFCDefaultFile As String = ""
    Friend FFCSavePrompt As Boolean = False
    Friend FFCAutoSave As Boolean = False
    Friend FFCAutoSaveFile As String = ""

    'Calculator Global Trash Bin
    Friend GlobalTrash As String = ""

    Friend Function ReturnTitleVersion() As String

        ' Major is not padded, so version 10 shows as "10" and version 1 as "1".
        Dim MajorVer As String = My.Application.Info.Version.Major.ToString
        Dim MinorVer As String = Format(My.Application.Info.Version.Minor, "00").ToString
        ' "#000" pads to at least three digits, so 3 gives "003" and 1234 stays "1234";
        ' ReturnFullVersion pads the same part to four.
        Dim BuildVer As String = Format(My.Application.Info.Version.Build, "#000").ToString
        Dim RevisionVer As String = Format(My.Application.Info.Version.Revision, "0000").ToString
        Dim BetaVersion As String
        If FFCBetaVersion Then
            ' Build and revision are joined with no separator, so build 3 and revision 4 give
            ' "0030004".
            BetaVersion = "b (Build " & BuildVer & RevisionVer & ")"
        Else
            BetaVersion = ""
        End If
        Return "FFXI Calculator " & MajorVer & "." & MinorVer & BetaVersion

    End Function

    Friend Function ReturnFullVersion(Optional ByVal removeText As Boolean = False) As String

        Dim MajorVer As String = My.Application.Info.Version.Major.ToString
        Dim MinorVer As String = Format(My.Application.Info.Version.Minor, "00").ToString
        ' "0000" here, unlike "#000" in ReturnTitleVersion, so build 3 reads "0003" in this string
        ' and "003" in the title.
        Dim BuildVer As String = Format(My.Application.Info.Version.Build, "0000").ToString
        Dim RevisionVer As String = Format(My.Application.Info.Version.Revision, "0000").ToString
        ' Computed on both paths, though only the text form puts it into the result.
        Dim Architecture As String = ReturnCPUArchitecture()
        Dim returnString As String
        If (Not removeText) Then
            returnString = "Version " & MajorVer & "." & MinorVer & "." & BuildVer & "." & RevisionVer & " (" & Architecture & ")"
        Else
            ' The bare form drops both the "Version " prefix and the architecture, since the user
            ' agent appends the architecture itself after a "/".
            returnString = MajorVer & "." & MinorVer & "." & BuildVer & "." & RevisionVer
        End If
        Return returnString

    End Function

    Friend Function ReturnCopyright() As String

        ' FFCCopyright is a Friend field, so a value assigned to it elsewhere is what this
        ' returns.
        Return FFCCopyright

    End Function

    ''' <summary>
    ''' Picks the architecture label from the pointer size of the running process plus the
    ''' PROCESSOR_ARCHITECTURE environment variable, so it describes how the process runs rather
    ''' than everything the machine could run.
    ''' </summary>
    Private Function ReturnCPUArchitecture() As String

        Dim Architecture As String = ""

        ' IntPtr.Size is 8 in a 64-bit process and 4 in a 32-bit one.
        If IntPtr.Size = 8 Then ' 64-bit builds

            ' Exact, case-sensitive match; when the variable is unset, Visual Basic compares
            ' Nothing as an empty string, so the result falls to "x64".
            If System.Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE") = "IA64" Then
                Architecture = "IA64"
            Else
                Architecture = "x64"
            End If

        Else

            ' I do not expect to see this until I recompile on ARM chips, but let's be prepared
            If System.Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE").ToUpper.Contains("ARM") Then
                ' The test above uppercases first and checks containment, so values such as "arm"
                ' or "ARM64" both land here.
                Architecture = "ARM"
            Else
                ' Any other 32-bit value, for example "x86", ends here.
                Architecture = "x86"
            End If

        End If

        Return Architecture

    End Function

    ''' <summary>
    ''' Read-only access to the private beta flag, which nothing in this module changes after
    ''' initialization.
    ''' </summary>
    Friend Function IsFFCBetaVersion() As Boolean

        Return FFCBetaVersion

    End Function

    ''' <summary>
    ''' Loads settings from settings.dat in the startup folder. The first line must be exactly
    ''' "FFCSettings"; each later line is matched case-insensitively by key prefix and unknown lines
    ''' are skipped. A missing file or a wrong header returns silently with defaults kept, while any
    ''' exception stores a message in FFCSettingsError and keeps the values already assigned before
    ''' the failure.
    ''' </summary>
    Friend Sub ReadFFCSettings()

        ' Only a holder; each Split below replaces it with a new array sized by the number of
        ' separators found.
        Dim strArray(1) As String
        Dim strFileName As String = "settings.dat"
        ' The same path SaveFFCSettings writes, so both always refer to the file next to the
        ' executable.
        Dim strFile As String = Application.StartupPath & "\" & strFileName
        Dim FFCSettingsStreamReader As System.IO.StreamReader = Nothing
        Dim strLine As String = ""

        If System.IO.File.Exists(strFile) Then

            Try

                FFCSettingsStreamReader = New System.IO.StreamReader(strFile)
                ' ReadLine gives Nothing for an empty file, which then fails the header test and
                ' leaves everything at its defaults.
                strLine = FFCSettingsStreamReader.ReadLine

                ' Case-sensitive, matching the header SaveFFCSettings writes; a file with another
                ' first line is ignored without setting FFCSettingsError.
                If strLine = "FFCSettings" Then

                    ' Continue reading the file as long as we can...
                    While FFCSettingsStreamReader.Peek <> -1

                        ' Peek returns -1 at end of file, so the loop reads every line after the
                        ' header once.
                        strLine = FFCSettingsStreamReader.ReadLine()

                        ' The key prefixes do not overlap ("UPDATEATSTARTUP" and "UPDATESERVER"
                        ' part after "UPDATE"), so the order of these tests does not change which
                        ' branch a line takes.
                        If strLine.ToUpper.StartsWith("CHECKATSTARTUP") Then
                            'CheckAtStartup/FALSE
                            strLine = strLine.Replace(" ", "")
                            ' Spaces are stripped first, so "Check At Startup / True" becomes
                            ' "CheckAtStartup/True" and splits into "CheckAtStartup" and "True". A
                            ' line with no "/" yields one element, and reading strArray(1) then
                            ' throws into the Catch below.
                            strArray = strLine.Split("/"c)
                            strArray(0) = strArray(0).ToUpper
                            strArray(1) = strArray(1).ToUpper
                            ' SaveFFCSettings writes Boolean.ToString, "True" or "False", which
                            ' the ToUpper above turns into "TRUE" or "FALSE"; any value other than
                            ' "TRUE" gives False.
                            If strArray(1) = "TRUE" Then FFCCheckAtStartup = True Else FFCCheckAtStartup = False

                        ElseIf strLine.ToUpper.StartsWith("UPDATEATSTARTUP") Then
                            'UpdateAtStartup/FALSE
                            strLine = strLine.Replace(" ", "")
                            strArray = strLine.Split("/"c)
                            strArray(0) = strArray(0).ToUpper
                            strArray(1) = strArray(1).ToUpper
                            If strArray(1) = "TRUE" Then FFCUpdateAtStartup = True Else FFCUpdateAtStartup = False

                        ElseIf strLine.ToUpper.StartsWith("DEFAULTFILE") Then
                            'Default File=C:\SomeFile.ffx
                            strArray = strLine.Split("="c)
                            ' Spaces are kept here so paths survive, but only the text between the
                            ' first and second "=" is taken: "DefaultFile=C:\a=b.ffx" gives
                            ' "C:\a".
                            FFCDefaultFile = strArray(1)

                        ElseIf strLine.ToUpper.StartsWith("SAVEPROMPT") Then
                            'SavePrompt/FALSE
                            strLine = strLine.Replace(" ", "")
                            strArray = strLine.Split("/"c)
                            strArray(0) = strArray(0).ToUpper
                            strArray(1) = strArray(1).ToUpper
                            ' Same rule as the other Boolean keys: only "TRUE", after spaces are
                            ' removed and case is ignored, enables it.
                            If strArray(1) = "TRUE" Then FFCSavePrompt = True Else FFCSavePrompt = False

                        ElseIf strLine.ToUpper.StartsWith("AUTOSAVEFILE") Then
                            'AutoSaveFile=C:\SomeFile.ffx
                            strArray = strLine.Split("="c)
                            ' Same split as DefaultFile, so an "=" inside the path cuts the value
                            ' there.
                            FFCAutoSaveFile = strArray(1)

                        ElseIf strLine.ToUpper.StartsWith("UPDATESERVER") Then
                            'UpdateServer=http://www.updateserver.example
                            strArray = strLine.Split("="c)
                            ' A server address holding "=", such as a query string, is cut at that
                            ' "=" as well.
                            FFCUpdateServer = strArray(1)

                        End If

                    End While

                End If

            Catch ex As Exception

                ' Only stored, never shown here; the caller has to test the field. This method
                ' does not clear it, so a message from an earlier failed read stays after a later
                ' successful one.
                FFCSettingsError = "Unable to read Settings file." & vbCrLf & vbCrLf & "Check file permissions or run FFXI Calculator as Administrator."

            Finally

                ' Runs on both paths; the reader is still Nothing when opening the file threw.
                If FFCSettingsStreamReader IsNot Nothing Then FFCSettingsStreamReader.Close()

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Rewrites settings.dat completely with the header line and one line per setting, in the
    ''' formats ReadFFCSettings parses, so a key added in one method needs the matching change in
    ''' the other. Failures are shown at once in a critical message box rather than recorded.
    ''' </summary>
    Friend Sub SaveFFCSettings()

        Dim strFileName As String = "settings.dat"
        Dim strFile As String = Application.StartupPath & "\" & strFileName
        Dim FFCSettingsStreamWriter As System.IO.StreamWriter

        Try

            ' False means overwrite, so lines the reader would skip are not preserved.
            FFCSettingsStreamWriter = New System.IO.StreamWriter(strFile, False)
            ' Must stay exactly "FFCSettings", since ReadFFCSettings ignores the whole file
            ' otherwise.
            FFCSettingsStreamWriter.WriteLine("FFCSettings")
            ' Writes for example "CheckAtStartup/True"; the reader strips spaces and compares
            ' "TRUE" case-insensitively.
            FFCSettingsStreamWriter.WriteLine("CheckAtStartup/" & FFCCheckAtStartup.ToString)
            FFCSettingsStreamWriter.WriteLine("UpdateAtStartup/" & FFCUpdateAtStartup.ToString)
            ' Written as-is after "="; the reader keeps only the text up to the next "=".
            FFCSettingsStreamWriter.WriteLine("DefaultFile=" & FFCDefaultFile)
            FFCSettingsStreamWriter.WriteLine("SavePrompt/" & FFCSavePrompt.ToString)
            FFCSettingsStreamWriter.WriteLine("AutoSaveFile=" & FFCAutoSaveFile)
            FFCSettingsStreamWriter.WriteLine("UpdateServer=" & FFCUpdateServer)

            FFCSettingsStreamWriter.Close()

        Catch ex As Exception

            MsgBox("Unable to save Settings file." & vbCrLf & vbCrLf & "Check file permissions or run FFXI Calculator as Administrator.", MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' byteArray must hold a whole GZip stream. The target file is created, replacing any existing
    ''' file, before decompression starts; when unpacking fails it is deleted again, so the caller
    ''' finds no file to install.
    ''' </summary>
    Friend Sub DecompressUpdate(ByVal byteArray() As Byte, ByVal fileLocation As String)

        ' Not in its own Using block; disposing the GZipStream below also closes this stream,
        ' because no leaveOpen argument is passed.
        Dim byt As New IO.MemoryStream(byteArray)
        Try
            Using fs As System.IO.FileStream = System.IO.File.Create(fileLocation)
                ' Decompress mode expects GZip framing; data that is not GZip throws while CopyTo
                ' reads, which lands in the Catch.
                Using gz As New System.IO.Compression.GZipStream(byt, System.IO.Compression.CompressionMode.Decompress)
                    ' Copies every decompressed byte into the file in one pass, so a partial file
                    ' may exist on disk until the Catch removes it.
                    gz.CopyTo(fs)
                End Using
            End Using
        Catch e As Exception
            ' Errors from the delete are swallowed as well, so no exception ever leaves this
            ' method whatever fails.
            Try
                System.IO.File.Delete(fileLocation)
            Catch ex As Exception
            End Try
        End Try

    End Sub

    'Jobs
    Friend Const FFCWAR As Integer = 0
    Friend Const FFCMNK As Integer = 1
    Friend Const FFCWHM As Integer = 2
    Friend Const FFCBLM As Integer = 3
    Friend Const FFCRDM As Integer = 4
    Friend Const FFCTHF As Integer = 5
    Friend Const FFCPLD As Integer = 6
    Friend Const FFCDRK As Integer = 7
    Friend Const FFCBST As Integer = 8
    Friend Const FFCBRD As Integer = 9
    Friend Const FFCRNG As Integer = 10
    Friend Const FFCSAM As Integer = 11
    Friend Const FFCNIN As Integer = 12
    Friend Const FFCDRG As Integer = 13
    Friend Const FFCSMN As Integer = 14
    Friend Const FFCBLU As Integer = 15
    Friend Const FFCCOR As Integer = 16
    Friend Const FFCPUP As Integer = 17
    Friend Const FFCDNC As Integer = 18
    Friend Const FFCSCH As Integer = 19
    Friend Const FFCGEO As Integer = 20
    Friend Const FFCRUN As Integer = 21
    ''' <summary>
    ''' Equals the number of job constants above (0 through 21), so it fits as an array length or an
    ''' exclusive loop bound.
    ''' </summary>
    Friend Const FFCTotalJobs As Integer = 22
    ''' <summary>
    ''' Skill indices restart at 0 and share values with the job constants, so nothing but the name
    ''' tells a skill index from a job index.
    ''' </summary>
    Friend Const FFCHandToHand As Integer = 0
    Friend Const FFCDagger As Integer = 1
    Friend Const FFCSword As Integer = 2
    Friend Const FFCGreatSword As Integer = 3
    Friend Const FFCAxe As Integer = 4
    Friend Const FFCGreatAxe As Integer = 5
    Friend Const FFCScythe As Integer = 6
    Friend Const FFCPolearm As Integer = 7
    Friend Const FFCKatana As Integer = 8
    Friend Const FFCGreatKatana As Integer = 9
    Friend Const FFCClub As Integer = 10
    Friend Const FFCStaff As Integer = 11
    Friend Const FFCArchery As Integer = 12
    Friend Const FFCMarksmanship As Integer = 13
    Friend Const FFCThrowing As Integer = 14
    Friend Const FFCGuard As Integer = 15
    Friend Const FFCEvasion As Integer = 16
    Friend Const FFCShield As Integer = 17
    Friend Const FFCParrying As Integer = 18
    Friend Const FFCDivine As Integer = 19
    Friend Const FFCHealing As Integer = 20
    Friend Const FFCEnhancing As Integer = 21
    Friend Const FFCEnfeebling As Integer = 22
    Friend Const FFCElemental As Integer = 23
    Friend Const FFCDark As Integer = 24
    Friend Const FFCSinging As Integer = 25
    Friend Const FFCString As Integer = 26
    Friend Const FFCWind As Integer = 27
    Friend Const FFCNinjutsu As Integer = 28
    Friend Const FFCSummoning As Integer = 29
    Friend Const FFCBlueMagic As Integer = 30
    Friend Const FFCGeomancy As Integer = 31
    Friend Const FFCHandbell As Integer = 32
    ''' <summary>
    ''' Another list restarting at 0, so these values overlap both the job and the skill constants.
    ''' </summary>
    Friend Const PRHunterRoll As Integer = 0
    Friend Const PRSamuraiRoll As Integer = 1
    Friend Const PRBlitzersRoll As Integer = 2

    'Merit Abilities/Traits
    ' Master Categories
    Friend Const mCategoryHPMP As Integer = 1
    Friend Const mCategoryAttributes As Integer = 2
    Friend Const mCategoryCombatSkills As Integer = 3
    Friend Const mCategoryMagicSkills As Integer = 4
    Friend Const mCategoryOthers As Integer = 5
    Friend Const mCategoryJobSpecificGroup1 As Integer = 6
    Friend Const mCategoryJobSpecificGroup2 As Integer = 7
    Friend Const mCategoryWeaponSkills As Integer = 8
    ''' <summary>
    ''' Lies outside 1 to 8 and outside both job group ranges, so it cannot be mistaken for any
    ''' other category value here.
    ''' </summary>
    Friend Const mCategoryMaximumMeritPoints As Integer = 80
    ' Job Group 1 (20-41)
    Friend Const mCategoryWARGroup1 As Integer = 20
    ''' <summary>
    ''' Each Group 1 value is 20 plus the job's index above: FFCBLM is 3, so mCategoryBLMGroup1 is
    ''' 23, and FFCRUN 21 gives 41.
    ''' </summary>
    Friend Const mCategoryMNKGroup1 As Integer = 21
    Friend Const mCategoryWHMGroup1 As Integer = 22
    Friend Const mCategoryBLMGroup1 As Integer = 23
    Friend Const mCategoryRDMGroup1 As Integer = 24
    Friend Const mCategoryTHFGroup1 As Integer = 25
    Friend Const mCategoryPLDGroup1 As Integer = 26
    Friend Const mCategoryDRKGroup1 As Integer = 27
    Friend Const mCategoryBSTGroup1 As Integer = 28
    Friend Const mCategoryBRDGroup1 As Integer = 29
    Friend Const mCategoryRNGGroup1 As Integer = 30
    Friend Const mCategorySAMGroup1 As Integer = 31
    Friend Const mCategoryNINGroup1 As Integer = 32
    Friend Const mCategoryDRGGroup1 As Integer = 33
    Friend Const mCategorySMNGroup1 As Integer = 34
    Friend Const mCategoryBLUGroup1 As Integer = 35
    Friend Const mCategoryCORGroup1 As Integer = 36
    Friend Const mCategoryPUPGroup1 As Integer = 37
    Friend Const mCategoryDNCGroup1 As Integer = 38
    Friend Const mCategorySCHGroup1 As Integer = 39
    Friend Const mCategoryGEOGroup1 As Integer = 40
    Friend Const mCategoryRUNGroup1 As Integer = 41
    ' Job Group 2 (50-71)
    Friend Const mCategoryWARGroup2 As Integer = 50
    ''' <summary>
    ''' Each Group 2 value is 50 plus the job's index: FFCMNK is 1, so this is 51, and FFCRUN 21
    ''' gives 71.
    ''' </summary>
    Friend Const mCategoryMNKGroup2 As Integer = 51
    Friend Const mCategoryWHMGroup2 As Integer = 52
    Friend Const mCategoryBLMGroup2 As Integer = 53
    Friend Const mCategoryRDMGroup2 As Integer = 54
    Friend Const mCategoryTHFGroup2 As Integer = 55
    Friend Const mCategoryPLDGroup2 As Integer = 56
    Friend Const mCategoryDRKGroup2 As Integer = 57
    Friend Const mCategoryBSTGroup2 As Integer = 58
    Friend Const mCategoryBRDGroup2 As Integer = 59
    Friend Const mCategoryRNGGroup2 As Integer = 60
    Friend Const mCategorySAMGroup2 As Integer = 61
    Friend Const mCategoryNINGroup2 As Integer = 62
    Friend Const mCategoryDRGGroup2 As Integer = 63
    Friend Const mCategorySMNGroup2 As Integer = 64
    Friend Const mCategoryBLUGroup2 As Integer = 65
    Friend Const mCategoryCORGroup2 As Integer = 66
    Friend Const mCategoryPUPGroup2 As Integer = 67
    Friend Const mCategoryDNCGroup2 As Integer = 68
    Friend Const mCategorySCHGroup2 As Integer = 69
    Friend Const mCategoryGEOGroup2 As Integer = 70
    Friend Const mCategoryRUNGroup2 As Integer = 71

    'HP/MP Merits
    Friend Const mHP As Integer = 0
    ''' <summary>
    ''' Indices within mCategoryHPMP; like the other merit lists they restart at 0, so the category
    ''' decides their meaning.
    ''' </summary>
    Friend Const mMP As Integer = 1
    Friend Const mMMP As Integer = 2

    'AttributeMerits
    Friend Const mSTR As Integer = 0
    Friend Const mDEX As Integer = 1
    Friend Const mVIT As Integer = 2
    Friend Const mAGI As Integer = 3
    Friend Const mINT As Integer = 4
    Friend Const mMND As Integer = 5
    Friend Const mCHR As Integer = 6

    'Combat Skill Merits
    Friend Const mHand As Integer = 0
    ''' <summary>
    ''' These match the combat skill constants one for one, mHand 0 through mParrying 18 against
    ''' FFCHandToHand 0 through FFCParrying 18, so either set can index the same array.
    ''' </summary>
    Friend Const mDagger As Integer = 1
    Friend Const mSword As Integer = 2
    Friend Const mGreatSword As Integer = 3
    Friend Const mAxe As Integer = 4
    Friend Const mGreatAxe As Integer = 5
    Friend Const mScythe As Integer = 6
    Friend Const mPolearm As Integer = 7
    Friend Const mKatana As Integer = 8
    Friend Const mGreatKatana As Integer = 9
    Friend Const mClub As Integer = 10
    Friend Const mStaff As Integer = 11
    Friend Const mArchery As Integer = 12
    Friend Const mMark As Integer = 13
    Friend Const mThrowing As Integer = 14
    Friend Const mGuarding As Integer = 15
    Friend Const mEvasion As Integer = 16
    Friend Const mShield As Integer = 17
    Friend Const mParrying As Integer = 18

    'Magic Skill Merits
    Friend Const mDivine As Integer = 0
    ''' <summary>
    ''' These use their own order instead of an offset from FFCDivine (19): mSummoning is 6 and
    ''' mNinjutsu 7, while FFCNinjutsu is 28 and FFCSummoning 29, so converting between the two sets
    ''' needs an explicit mapping.
    ''' </summary>
    Friend Const mHealing As Integer = 1
    Friend Const mEnhancing As Integer = 2
    Friend Const mEnfeebling As Integer = 3
    Friend Const mElemental As Integer = 4
    Friend Const mDark As Integer = 5
    Friend Const mSummoning As Integer = 6
    Friend Const mNinjutsu As Integer = 7
    Friend Const mSinging As Integer = 8
    Friend Const mString As Integer = 9
    Friend Const mWind As Integer = 10
    Friend Const mBlue As Integer = 11
    Friend Const mGeomancy As Integer = 12
    Friend Const mHandbell As Integer = 13

    'Other Skill Merits
    Friend Const mEnmityUp As Integer = 0
    Friend Const mEnmityDown As Integer = 1
    Friend Const mCritical As Integer = 2
    Friend Const mEnemyCritical As Integer = 3
    Friend Const mSpellDown As Integer = 4

    'Weapon Skill Categories
    Friend Const mWSH2H As Integer = 0
    ''' <summary>
    ''' Same values as FFCHandToHand through FFCMarksmanship (0 to 13); FFCThrowing 14 has no weapon
    ''' skill category here.
    ''' </summary>
    Friend Const mWSDagger As Integer = 1
    Friend Const mWSSword As Integer = 2
    Friend Const mWSGreatSword As Integer = 3
    Friend Const mWSAxe As Integer = 4
    Friend Const mWSGreatAxe As Integer = 5
    Friend Const mWSScythe As Integer = 6
    Friend Const mWSPolearm As Integer = 7
    Friend Const mWSKatana As Integer = 8
    Friend Const mWSGreatKatana As Integer = 9
    Friend Const mWSClub As Integer = 10
    Friend Const mWSStaff As Integer = 11
    Friend Const mWSArchery As Integer = 12
    Friend Const mWSMarksmanship As Integer = 13

    'Weapon Skills
    Friend Const mHandToHandWS As String = "Hand-to-Hand"
    ''' <summary>
    ''' The first fourteen strings follow the order of the categories above; the rest name sources
    ''' that have no numeric category.
    ''' </summary>
    Friend Const mDaggerWS As String = "Dagger"
    Friend Const mSwordWS As String = "Sword"
    Friend Const mGreatSwordWS As String = "Great Sword"
    Friend Const mAxeWS As String = "Axe"
    Friend Const mGreatAxeWS As String = "Great Axe"
    Friend Const mScytheWS As String = "Scythe"
    Friend Const mPolearmWS As String = "Polearm"
    Friend Const mKatanaWS As String = "Katana"
    Friend Const mGreatKatanaWS As String = "Great Katana"
    Friend Const mClubWS As String = "Club"
    Friend Const mStaffWS As String = "Staff"
    Friend Const mArcheryWS As String = "Archery"
    Friend Const mMarksmanshipWS As String = "Marksmanship"
    Friend Const mAvatarWS As String = "Avatar"
    Friend Const mBlueMagicWS As String = "Blue Magic"
    Friend Const mPuppetHSWS As String = "Harlequin/Stormwaker"
    Friend Const mPuppetSSWS As String = "Sharpshot"
    Friend Const mPuppetVEWS As String = "Valoredge"
    Friend Const mImmanenceWS As String = "Immanence"
    Friend Const mKonzenIttaiWS As String = "Konzen-ittai"
    Friend Const mWildFlourishWS As String = "Wild Flourish"
    Friend Const mBSTPetWS As String = "BST Jug Pet"

    'Skillchain Element Variables
    Friend Liquefaction As SkillchainElement = New SkillchainElement(SkillchainElement.Liquefaction)
    ''' <summary>
    ''' Each field is one object created at module initialization, so every caller that reads, for
    ''' example, Fusion receives the same instance.
    ''' </summary>
    Friend Detonation As SkillchainElement = New SkillchainElement(SkillchainElement.Detonation)
    Friend Impaction As SkillchainElement = New SkillchainElement(SkillchainElement.Impaction)
    Friend Scission As SkillchainElement = New SkillchainElement(SkillchainElement.Scission)
    Friend Induration As SkillchainElement = New SkillchainElement(SkillchainElement.Induration)
    Friend Reverberation As SkillchainElement = New SkillchainElement(SkillchainElement.Reverberation)
    Friend Transfixion As SkillchainElement = New SkillchainElement(SkillchainElement.Transfixion)
    Friend Compression As SkillchainElement = New SkillchainElement(SkillchainElement.Compression)
    Friend Fusion As SkillchainElement = New SkillchainElement(SkillchainElement.Fusion)
    Friend Distortion As SkillchainElement = New SkillchainElement(SkillchainElement.Distortion)
    Friend Fragmentation As SkillchainElement = New SkillchainElement(SkillchainElement.Fragmentation)
    Friend Gravitation As SkillchainElement = New SkillchainElement(SkillchainElement.Gravitation)
    Friend Darkness As SkillchainElement = New SkillchainElement(SkillchainElement.Darkness)
    Friend Light As SkillchainElement = New SkillchainElement(SkillchainElement.Light)
    ''' <summary>
    ''' Built from the same element value as Darkness but with True as the second argument, and kept
    ''' as a separate instance from Darkness.
    ''' </summary>
    Friend DarknessAM As SkillchainElement = New SkillchainElement(SkillchainElement.Darkness, True)
    Friend LightAM As SkillchainElement = New SkillchainElement(SkillchainElement.Light, True)
    Friend DoubleDarkness As SkillchainElement = New SkillchainElement(SkillchainElement.DoubleDarkness)
    Friend DoubleLight As SkillchainElement = New SkillchainElement(SkillchainElement.DoubleLight)
    Friend Umbra As SkillchainElement = New SkillchainElement(SkillchainElement.Umbra)
    Friend Radiance As SkillchainElement = New SkillchainElement(SkillchainElement.Radiance)

#Region "Helper Functions"

    Private Const NONE As String = "NONE"

#End Region

End Module
