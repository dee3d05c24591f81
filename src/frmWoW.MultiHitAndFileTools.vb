' Holds several unrelated button-driven tools: a multi-hit attacks-per-round calculator built from
' per-slot percentages, a ratio table between two values scaled to a third, a scan that lists
' backup-source folders with recent files, and tools that pull or filter lines from HTML and text
' files. Each routine reads its inputs straight from form controls and writes its results back to
' them. MDLoad and MDLoadDVD fill MDFile and MDFileDVD, which MDSearch2 later reads through
' SearchFile. A list must therefore be loaded before it can be searched.
Imports System.IO
Imports System.Linq

Partial Public Class frmWoW
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetProgressCallback(ByVal progress As Integer)
    Public Delegate Sub SetUpdateStatusCallback(ByVal text As String)

    ''' <summary>
    ''' Sums the quad, triple and double percentages over sixteen equipment slots. It turns them
    ''' into exclusive chances, rolled in the order quad, triple, double, then single, and takes the
    ''' weighted average as attacks per round. For example, QA 0, TA 10 and DA 20 give ProbTA 0.1,
    ''' ProbDA 0.9*0.2=0.18, ProbSA 0.72 and APR 0.3+0.36+0.72=1.38.
    ''' </summary>
    Private Sub CalculateMultiHit()
        Dim AvgWeaponDelay As Integer : AvgWeaponDelay = 0
        Dim ActualDelay As Double : ActualDelay = 0
        Dim TotalDelay As Double : TotalDelay = 0
        Dim Daken As Double : Daken = 0
        Dim TotalQA As Integer : TotalQA = 0
        Dim TotalTA As Integer : TotalTA = 0
        Dim TotalDA As Integer : TotalDA = 0
        Dim ProbQA As Double : ProbQA = 0
        Dim ProbTA As Double : ProbTA = 0
        Dim ProbDA As Double : ProbDA = 0
        Dim ProbSA As Double : ProbSA = 0

        ' Val returns a Double, and storing it in an Integer rounds it. The value is the sum of
        ' both weapon delays, and TotalDelay keeps a fifth of it, so 240 and 200 give 440 and then
        ' 88.
        AvgWeaponDelay = Val(txtAPRWeaponMain.Text) + Val(txtAPRWeaponSub.Text)
        TotalDelay = AvgWeaponDelay * 0.2
        ' The percentage is rounded to a whole number and then divided by 100. It is added later
        ' as a fraction of one extra attack, so 25 adds 0.25.
        Daken = CInt(Val(txtAPRDaken.Text)) / 100 'Daken value

        'Total QA
        TotalQA = TotalQA + Val(txtAPRQAMain.Text)
        ' Each step adds a Double to the Integer total and converts back, so a fractional entry is
        ' rounded as it is added.
        TotalQA = TotalQA + Val(txtAPRQASub.Text)
        TotalQA = TotalQA + Val(txtAPRQARanged.Text)
        TotalQA = TotalQA + Val(txtAPRQAAmmo.Text)
        TotalQA = TotalQA + Val(txtAPRQAHead.Text)
        TotalQA = TotalQA + Val(txtAPRQANeck.Text)
        TotalQA = TotalQA + Val(txtAPRQAEar1.Text)
        TotalQA = TotalQA + Val(txtAPRQAEar2.Text)
        TotalQA = TotalQA + Val(txtAPRQABody.Text)
        TotalQA = TotalQA + Val(txtAPRQAHands.Text)
        TotalQA = TotalQA + Val(txtAPRQARing1.Text)
        TotalQA = TotalQA + Val(txtAPRQARing2.Text)
        TotalQA = TotalQA + Val(txtAPRQABack.Text)
        TotalQA = TotalQA + Val(txtAPRQAWaist.Text)
        TotalQA = TotalQA + Val(txtAPRQALegs.Text)
        TotalQA = TotalQA + Val(txtAPRQAFeet.Text)
        'Total TA
        TotalTA = TotalTA + Val(txtAPRTAMain.Text)
        TotalTA = TotalTA + Val(txtAPRTASub.Text)
        TotalTA = TotalTA + Val(txtAPRTARanged.Text)
        TotalTA = TotalTA + Val(txtAPRTAAmmo.Text)
        TotalTA = TotalTA + Val(txtAPRTAHead.Text)
        TotalTA = TotalTA + Val(txtAPRTANeck.Text)
        TotalTA = TotalTA + Val(txtAPRTAEar1.Text)
        TotalTA = TotalTA + Val(txtAPRTAEar2.Text)
        TotalTA = TotalTA + Val(txtAPRTABody.Text)
        TotalTA = TotalTA + Val(txtAPRTAHands.Text)
        TotalTA = TotalTA + Val(txtAPRTARing1.Text)
        TotalTA = TotalTA + Val(txtAPRTARing2.Text)
        TotalTA = TotalTA + Val(txtAPRTABack.Text)
        TotalTA = TotalTA + Val(txtAPRTAWaist.Text)
        TotalTA = TotalTA + Val(txtAPRTALegs.Text)
        TotalTA = TotalTA + Val(txtAPRTAFeet.Text)
        'Total DA
        TotalDA = TotalDA + Val(txtAPRDAMain.Text)
        TotalDA = TotalDA + Val(txtAPRDASub.Text)
        TotalDA = TotalDA + Val(txtAPRDARanged.Text)
        TotalDA = TotalDA + Val(txtAPRDAAmmo.Text)
        TotalDA = TotalDA + Val(txtAPRDAHead.Text)
        TotalDA = TotalDA + Val(txtAPRDANeck.Text)
        TotalDA = TotalDA + Val(txtAPRDAEar1.Text)
        TotalDA = TotalDA + Val(txtAPRDAEar2.Text)
        TotalDA = TotalDA + Val(txtAPRDABody.Text)
        TotalDA = TotalDA + Val(txtAPRDAHands.Text)
        TotalDA = TotalDA + Val(txtAPRDARing1.Text)
        TotalDA = TotalDA + Val(txtAPRDARing2.Text)
        TotalDA = TotalDA + Val(txtAPRDABack.Text)
        TotalDA = TotalDA + Val(txtAPRDAWaist.Text)
        TotalDA = TotalDA + Val(txtAPRDALegs.Text)
        TotalDA = TotalDA + Val(txtAPRDAFeet.Text)

        'Warrior Sub
        If chkAPRWARSub.Checked = True Then
            ' A flat 10 percent is added to the double-attack total when the box is checked.
            TotalDA = TotalDA + 10
        End If

        'Calculate type of hit
        ProbQA = TotalQA / 100
        ' Triple attack is only rolled when quad fails, and double only when both fail, hence the
        ' remaining-chance factors. Nothing clamps the totals, so QA above 100 makes ProbQA exceed
        ' 1 and the other chances negative.
        ProbTA = (1 - ProbQA) * (TotalTA / 100)
        ProbDA = (1 - (ProbQA + ProbTA)) * (TotalDA / 100)
        ProbSA = (1 - (ProbQA + ProbTA + ProbDA))

        'Calculate APR
        Dim APR As Double
        ' Each outcome is weighted by the number of attacks it yields. The four chances always sum
        ' to 1, so with all totals at zero APR is exactly 1.
        APR = (ProbQA * 4) + (ProbTA * 3) + (ProbDA * 2) + ProbSA

        'Display Results
        txtAPRDWDelay.Text = AvgWeaponDelay * 0.2
        txtTotalQA.Text = ProbQA * 100
        txtTotalTA.Text = ProbTA * 100
        txtTotalDA.Text = ProbDA * 100
        txtTotalSA.Text = ProbSA * 100
        lblDelay.Text = TotalDelay
        ' The single-weapon figure adds Daken once. The next line doubles APR for main and sub
        ' weapons but still adds Daken only once.
        txtAPR.Text = APR + (Daken * 1)
        txtAPRDW.Text = (APR * 2) + (Daken * 1)
        ' This converts attacks per round to attacks per second by dividing by TotalDelay/60. With
        ' APR 1.38, Daken 0 and TotalDelay 88, it gives 2.76/1.4667, about 1.88. Blank weapon
        ' delays make TotalDelay 0, and the Double division then shows Infinity.
        txtAPS.Text = ((APR * 2) + (Daken * 1)) / (TotalDelay / 60)
        ' This inverts the formula above, deriving the delay that would produce the entered
        ' attacks per second. A blank or zero entry divides by zero and shows Infinity.
        ActualDelay = (60 * ((APR * 2) + (Daken))) / (Val(txtActualAPS.Text))
        txtActualDelay.Text = ActualDelay
    End Sub

    Private Sub butCalculateMultiHit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalculateMultiHit.Click
        CalculateMultiHit()
    End Sub

    ''' <summary>
    ''' Builds one row per integer from Start to End, giving its ratio to End and that ratio applied
    ''' to Other. For Start 1, End 4 and Other 100, the rows are 1: 0.25(25) through 4: 1(100).
    ''' Start and End both 0 give 0/0, shown as NaN.
    ''' </summary>
    Private Sub CalculateResolutionDifference()
        ' Val, as elsewhere in this form, reads a blank or non-numeric box as 0.
        Dim ResolutionStart As Int32 : ResolutionStart = CInt(Val(txtResolutionStart.Text))
        Dim ResolutionEnd As Int32 : ResolutionEnd = CInt(Val(txtResolutionEnd.Text))
        Dim ResolutionOther As Int32 : ResolutionOther = CInt(Val(txtResolutionOther.Text))
        Dim ResolutionRatio As Double : ResolutionRatio = 0
        Dim ResolutionCalc As Double : ResolutionCalc = 0
        Dim sResolution As String : sResolution = ""

        ' When End is below Start, txtResolutionTable keeps its previous text.
        If ResolutionEnd >= ResolutionStart Then
            txtResolutionTable.Text = ""
            For ctr As Integer = ResolutionStart To ResolutionEnd
                ResolutionRatio = ctr / ResolutionEnd
                ResolutionCalc = ResolutionOther * ResolutionRatio
                sResolution = sResolution & (ctr.ToString + ": " + ResolutionRatio.ToString + "(" + ResolutionCalc.ToString + ")" + vbCrLf)
            Next ctr
            txtResolutionTable.Text = sResolution
        End If

    End Sub

    Private Sub butResolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butResolution.Click
        CalculateResolutionDifference()
    End Sub

    ''' <summary>
    ''' Only the first level of subfolders is listed. GetNewestFile recurses below each one, so a
    ''' recent file deep inside still marks its top folder.
    ''' </summary>
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Dim NewestDir As FileInfo

        For Each d As String In My.Computer.FileSystem.GetDirectories(txtBackupSource.Text)
            '' Iterate through each subdirectory here
            NewestDir = GetNewestFile(New DirectoryInfo(d))
            ' A folder is listed only when its newest file was written on or after the picked day,
            ' and folders with no files anywhere beneath them are skipped. The list is appended to
            ' without clearing, so a second click lists the same folders again.
            If NewestDir IsNot Nothing AndAlso dtpBackup.Value.Date.CompareTo(NewestDir.LastWriteTime) < 0 Then
                'Then list the subs to move
                txtBackupList.Text += d + "," + NewestDir.LastWriteTime.ToShortDateString + vbCrLf
            End If
        Next

    End Sub

    ''' <summary>
    ''' Walks the tree depth-first and appends each folder before its own subfolders. A parent
    ''' therefore always precedes its descendants in the list.
    ''' </summary>
    Private Sub FindDirectories(ByRef foundDirectories As ArrayList, ByVal inputDirectory As String)
        '' Iterate through each subdirectory here
        For Each d As String In My.Computer.FileSystem.GetDirectories(inputDirectory)
            foundDirectories.Add(d)
            FindDirectories(foundDirectories, d)     '' Recall this method to look in subdirectories too
        Next d
    End Sub

    ''' <summary>
    ''' Combines this folder's files with the newest file found in each subfolder. A subtree with no
    ''' files contributes Nothing, which sorts as DateTime.MinValue and so falls behind any real
    ''' file. The result is Nothing only when no file exists anywhere beneath the folder.
    ''' </summary>
    Public Shared Function GetNewestFile(directory As DirectoryInfo) As FileInfo
        Return directory.GetFiles().Union(directory.GetDirectories().Select(Function(d) GetNewestFile(d))).OrderByDescending(Function(f) If(f Is Nothing, DateTime.MinValue, f.LastWriteTime)).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Scans an HTML page for lines with the icon class marker and takes the line after each one as
    ''' the item text. It skips that line when it is a closing header or div tag. Each kept line
    ''' gets txtMDFile's text as a prefix and has a tab-and-spaces indent stripped.
    ''' </summary>
    Private Sub OpenMDFile()

        Dim strMDFileName As String : strMDFileName = ""

        OpenFile.FileName = ""
        OpenFile.Filter = "HTML Pages (*.html)|*.html|All files (*.*)|*.*"
        OpenFile.FilterIndex = 1
        OpenFile.Title = "Open HTML Page..."


        ' On cancel the name stays blank, File.Exists is false, and nothing is read.
        If OpenFile.ShowDialog() <> DialogResult.Cancel Then
            strMDFileName = OpenFile.FileName
        End If

        If File.Exists(strMDFileName) Then
            Dim sr As New IO.StreamReader(strMDFileName)
            Dim work As String

            While sr.Peek <> -1
                work = sr.ReadLine()
                If work.Contains("mdui-icon material-icons") Then
                    ' The following line is consumed here, so it is never itself tested for the
                    ' marker.
                    work = sr.ReadLine()
                    If Not (work.Contains("header>") Or work.Contains("div>")) Then
                        ' Output is appended to rtbMDFile without clearing it, so repeated opens
                        ' accumulate.
                        rtbMDFile.Text += txtMDFile.Text + work.Replace(vbTab & "              ", "") + vbCrLf
                    End If
                End If
            End While
            sr.Close()
        End If

    End Sub


    Private Sub butMDFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMDFile.Click
        OpenMDFile()
    End Sub

    ''' <summary>
    ''' Streams a chosen text file and keeps lines containing the search text, ignoring case, or
    ''' every line when All is checked. Each checked region box then requires its bracketed tag, and
    ''' unchecked boxes impose nothing. With USA and MOVIE checked, "Title [USA] [MOVIE]" passes and
    ''' "Title [USA]" fails.
    ''' </summary>
    Private Sub MDSearch()
        'Get the combination of checked boxes to check
        Dim boolUSA As Boolean : boolUSA = chkMDUSA.Checked
        Dim boolUK As Boolean : boolUK = chkMDUK.Checked
        Dim boolITA As Boolean : boolITA = chkMDITA.Checked
        Dim boolAU As Boolean : boolAU = chkMDAU.Checked
        Dim boolMovie As Boolean : boolMovie = chkMDMOVIE.Checked
        Dim boolAll As Boolean : boolAll = chkMDALL.Checked
        Dim result As Integer : result = 0
        Dim strMDFileName As String : strMDFileName = ""
        Dim work As String

        OpenFile.FileName = ""
        OpenFile.Filter = "Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        OpenFile.FilterIndex = 1
        OpenFile.Title = "Open Text Files..."

        If OpenFile.ShowDialog() <> DialogResult.Cancel Then
            strMDFileName = OpenFile.FileName
        End If

        result = 0
        If File.Exists(strMDFileName) Then
            Dim sr As New IO.StreamReader(strMDFileName)

            ' With blank search text and All unchecked, no line is read and the count stays 0.
            If txtMDFile.Text <> "" Or boolAll = True Then
                While sr.Peek <> -1
                    work = sr.ReadLine()
                    If work.ToUpper.Contains(txtMDFile.Text.ToUpper) Or boolAll = True Then
                        If ((boolUSA And work.ToUpper.Contains("[USA]")) Or Not boolUSA) And ((boolUK And work.ToUpper.Contains("[UK]")) Or Not boolUK) And ((boolAU And work.ToUpper.Contains("[AU]")) Or Not boolAU) And ((boolITA And work.ToUpper.Contains("[ITA]")) Or Not boolITA) And ((boolMovie And work.ToUpper.Contains("[MOVIE]")) Or Not boolMovie) Then
                            rtbMDFile.Text += work + vbCrLf + vbCrLf
                            result = result + 1
                        End If
                    End If
                End While
            End If
            sr.Close()
        End If

        lblMDTotalResults.Text = result.ToString
    End Sub

    ''' <summary>
    ''' Loads the whole file into MDFile for MDSearch2. Cancelling the dialog leaves any previously
    ''' loaded list in place.
    ''' </summary>
    Private Sub MDLoad()
        'Get the combination of checked boxes to check
        Dim boolUSA As Boolean : boolUSA = chkMDUSA.Checked
        Dim boolUK As Boolean : boolUK = chkMDUK.Checked
        Dim boolITA As Boolean : boolITA = chkMDITA.Checked
        Dim boolAU As Boolean : boolAU = chkMDAU.Checked
        Dim boolMovie As Boolean : boolMovie = chkMDMOVIE.Checked
        Dim boolAll As Boolean : boolAll = chkMDALL.Checked
        Dim strMDFileName As String : strMDFileName = ""

        OpenFile.FileName = ""
        OpenFile.Filter = "Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        OpenFile.FilterIndex = 1
        OpenFile.Title = "Open Text Files..."

        If OpenFile.ShowDialog() <> DialogResult.Cancel Then
            strMDFileName = OpenFile.FileName
        End If
        If File.Exists(strMDFileName) Then
            MDFile = IO.File.ReadAllLines(strMDFileName)
        End If
    End Sub

    ''' <summary>
    ''' This does the same as MDLoad but fills MDFileDVD, which MDSearch2 uses when the DVD option
    ''' is selected.
    ''' </summary>
    Private Sub MDLoadDVD()
        'Get the combination of checked boxes to check
        Dim boolUSA As Boolean : boolUSA = chkMDUSA.Checked
        Dim boolUK As Boolean : boolUK = chkMDUK.Checked
        Dim boolITA As Boolean : boolITA = chkMDITA.Checked
        Dim boolAU As Boolean : boolAU = chkMDAU.Checked
        Dim boolMovie As Boolean : boolMovie = chkMDMOVIE.Checked
        Dim boolAll As Boolean : boolAll = chkMDALL.Checked
        Dim strMDFileName As String : strMDFileName = ""

        OpenFile.FileName = ""
        OpenFile.Filter = "Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        OpenFile.FilterIndex = 1
        OpenFile.Title = "Open Text Files..."

        If OpenFile.ShowDialog() <> DialogResult.Cancel Then
            strMDFileName = OpenFile.FileName
        End If

        If File.Exists(strMDFileName) Then
            MDFileDVD = IO.File.ReadAllLines(strMDFileName)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same text and tag filter as MDSearch, but to a list already in memory. The label
    ''' shows matches over total lines, so 3 hits in 250 lines reads 3/250.
    ''' </summary>
    Private Sub MDSearch2()
        'Get the combination of checked boxes to check
        Dim boolUSA As Boolean : boolUSA = chkMDUSA.Checked
        Dim boolUK As Boolean : boolUK = chkMDUK.Checked
        Dim boolITA As Boolean : boolITA = chkMDITA.Checked
        Dim boolAU As Boolean : boolAU = chkMDAU.Checked
        Dim boolMovie As Boolean : boolMovie = chkMDMOVIE.Checked
        Dim boolAll As Boolean : boolAll = chkMDALL.Checked
        Dim result As Integer : result = 0

        ' If neither option is checked, SearchFile keeps whichever list the previous search used.
        If radMDBD.Checked = True Then
            SearchFile = MDFile
        ElseIf radMDDVD.Checked = True Then
            SearchFile = MDFileDVD
        End If

        ' Exits before the count label is touched when the chosen list was never loaded.
        If SearchFile Is Nothing Then
            Exit Sub
        End If

        If txtMDFile.Text <> "" Or boolAll = True Then
            ' A file with no lines gives UBound -1, so the loop is skipped and the label reads
            ' 0/0.
            For ctr As Long = 0 To UBound(SearchFile)
                If SearchFile(ctr).ToUpper.Contains(txtMDFile.Text.ToUpper) Or boolAll = True Then
                    If ((boolUSA And SearchFile(ctr).ToUpper.Contains("[USA]")) Or Not boolUSA) And ((boolUK And SearchFile(ctr).ToUpper.Contains("[UK]")) Or Not boolUK) And ((boolAU And SearchFile(ctr).ToUpper.Contains("[AU]")) Or Not boolAU) And ((boolITA And SearchFile(ctr).ToUpper.Contains("[ITA]")) Or Not boolITA) And ((boolMovie And SearchFile(ctr).ToUpper.Contains("[MOVIE]")) Or Not boolMovie) Then
                        rtbMDFile.Text += SearchFile(ctr) + vbCrLf + vbCrLf
                        result = result + 1
                    End If
                End If
            Next
        End If

        lblMDTotalResults.Text = result.ToString + "/" + (UBound(SearchFile) + 1).ToString
    End Sub

    Private Sub butMDSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMDSearch.Click
        ' Clearing happens here rather than in MDSearch2, so each click replaces earlier results.
        rtbMDFile.Text = ""
        MDSearch2()
    End Sub

    Private Sub butMDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMDLoad.Click
        MDLoad()
    End Sub

    Private Sub butMDLoadDVD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMDLoadDVD.Click
        MDLoadDVD()
    End Sub
End Class
