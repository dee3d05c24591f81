' Downloads one file over HTTP on a background thread into a local folder, and exposes the
' progress percentage and a busy flag for the caller to poll. The caller sets
' remoteLocationFilename and localLocation, then calls BeginDownload, which runs
' DownloadFileToDrive. That method takes the local name from the URL, opens the response, creates
' the file and copies the body in 4096-byte chunks. Each failure shows a message box, sets
' DownloadCode to 1 and clears the busy flag. The fields are written by the worker and read by the
' caller without locking.
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class ffcDownload
    Public remoteLocationFilename As String
    Public localLocation As String
    Private localFilename As String
    ''' <summary>
    ''' Stays 0 after success and becomes 1 after any failure.
    ''' </summary>
    Private DownloadCode As Integer
    Private DownloadInProgress As Boolean = False
    Private DownloadProgressPercent As Double
    Private DownloadProgressSpeed As Double
    Private DownloadThread As Thread

    Public ReadOnly Property DownloadProgress As Double
        Get
            Return DownloadProgressPercent
        End Get
    End Property
    Public ReadOnly Property DownloadSpeed As Double
        Get
            Return DownloadProgressSpeed
        End Get
    End Property
    Public ReadOnly Property DownloadStatus As Boolean
        Get
            Return DownloadInProgress
        End Get
    End Property
    Public Sub BeginDownload()
        ' Set before the thread starts, so a caller polling DownloadStatus right after this call
        ' already sees True.
        DownloadInProgress = True
        DownloadThread = New Thread(AddressOf DownloadFileToDrive)
        ' A background thread does not keep the process alive when the application exits.
        DownloadThread.IsBackground = True
        DownloadThread.Name = "File Download"
        DownloadThread.Start()
    End Sub

    Private Sub DownloadFileToDrive()
        Dim responseCode As Integer = 0
        Dim locationReceive As FileStream
        Dim localLocationFilename As String

        localLocationFilename = remoteLocationFilename
        ' Keeps the text after the last "/" and decodes only "%20".
        ' For example, ".../my%20file.zip" gives "my file.zip".
        localFilename = localLocationFilename.Substring(localLocationFilename.LastIndexOf("/") + 1).ToString.Replace("%20", " ")
        ' For example, "C:\dl" with "my file.zip" gives "C:\dl\my file.zip".
        Dim localLocationFull As String = localLocation & "\" & localFilename

        DownloadInProgress = True
        Dim response As HttpWebResponse
        Dim fileSize, totalBytesRead As Long
        Dim request As HttpWebRequest

        Try
            request = CType(WebRequest.Create(localLocationFilename), HttpWebRequest)
            request.UserAgent = ffcGeneral.FFCUserAgent
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As Exception
            MsgBox("An error occurred while accessing the website." & vbCrLf & vbCrLf & "Check your internet connection and try again.", MsgBoxStyle.Information)
            responseCode = 1
            DownloadCode = responseCode
            DownloadInProgress = False
            Exit Sub
        End Try

        ' ContentLength is -1 when the server sends no length, which is why the progress update
        ' below is guarded by fileSize > 0.
        fileSize = response.ContentLength

        ' Creates a file at the location specified.
        Try
            ' FileMode.Create overwrites any existing file with the same name.
            locationReceive = New FileStream(localLocationFull, FileMode.Create)
        Catch
            response.Close()
            MsgBox("Unable to create file: " & vbCrLf & vbCrLf & localFilename, MsgBoxStyle.Critical)
            responseCode = 1
            DownloadCode = responseCode
            DownloadInProgress = False
            Exit Sub
        End Try

        ' Think of it like a garden hose. This part "fills the bucket".
        Try
        Do
            Dim binBuffer(4095) As Byte
            ' A read may return fewer than 4096 bytes, and returns 0 only at the end of the
            ' stream.
            Dim bytesRead As Long = response.GetResponseStream.Read(binBuffer, 0, 4096)
            totalBytesRead = totalBytesRead + bytesRead
            ' For example, 6000 of 24000 bytes gives 25.
            Dim tmp1 As Double = CDbl(totalBytesRead * 100) / CDbl(fileSize)
            If fileSize > 0 Then DownloadProgressPercent = Math.Floor(tmp1)
            ' This runs after the progress update and before the write, so the final empty read is
            ' never written.
            If bytesRead = 0 Then Exit Do
            locationReceive.Write(binBuffer, 0, CInt(bytesRead))
        Loop
        Catch
            response.Close()
            locationReceive.Close()
            ' The partial file is removed so that no truncated file is left behind.
            File.Delete(localLocationFull)
            MsgBox("An error occurred while downloading the file." & vbCrLf & vbCrLf & "Check your internet connection and try again.", MsgBoxStyle.Information)
            responseCode = 1
            DownloadCode = responseCode
            DownloadInProgress = False
            Exit Sub
        End Try

        ' Forced to 100 because progress never advances when the length is unknown.
        DownloadProgressPercent = 100

        ' Responsible as the "empty" function, allowing the total buffer's volume to decrease.
        response.GetResponseStream.Close()
        locationReceive.Close()

        ' Return "OK" response code to indicate success.
        DownloadCode = responseCode
        DownloadInProgress = False
    End Sub

End Class
