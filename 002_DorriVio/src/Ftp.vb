' Wraps FtpWebRequest to list, size, download and upload files and to create folders on one FTP
' server whose base URL and credentials are fixed at construction. Every list, download and upload
' runs through the Stream overload of mExecute. It builds a request with mGetFtpRequest, writes
' any body in blocks, reads the whole reply into memory and raises progress events with a recent
' average speed. Failures are logged and stored in _lastException, and most public methods report
' them as Nothing or False. The first failure in active mode sets _passiveYN to True for good and
' retries once, and the constructor's LIST probe can make that switch before any other call.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports DorriVio.NModels
Imports DorriVio.NEnums
Imports BRIGHT_Framework_Lib_Log

Public Class Ftp
    ''' <summary>
    ''' Upload chunk size in bytes; the download buffer is also declared with this as its upper
    ''' bound.
    ''' </summary>
    Private Const BLOCK_SIZE As Integer = 4096

    ''' <summary>
    ''' Mode for new requests; mInitMethod and the retry paths in mExecute and mCreateDirectory set
    ''' it to True after a failure, and nothing in this class sets it back.
    ''' </summary>
    Private _passiveYN As Boolean = False

    Private _url As String
    Private _username As String
    Private _password As String

    Private _useSslYN As Boolean
    Private _keepAliveYN As Boolean
    ''' <summary>
    ''' Set by mException and by mCreateDirectory, and cleared at the start of each mExecute call;
    ''' mUpload(String, Stream) reads it to decide success.
    ''' </summary>
    Private _lastException As Exception

    ''' <summary>
    ''' Arguments are the percentage from 0 to 100, the average bytes per second over recent
    ''' seconds, the full request URL, and a flag that is True only on the final 100% event.
    ''' </summary>
    Public Event eDownloadStateChange(iPercentage As Integer, iSpeed As Integer, iFile As String, iReady As Boolean)
    Public Event eUploadStateChange(iPercentage As Integer, iSpeed As Integer, iFile As String, iReady As Boolean)

    Public Sub New(iUrl As String, iUsername As String, iPassword As String,
                   Optional iPassiveYN As Boolean = False,
                   Optional iUseSslYN As Boolean = False, Optional iKeepAliveYN As Boolean = False)
        _url = iUrl
        _username = iUsername
        _password = iPassword
        _passiveYN = iPassiveYN
        _useSslYN = iUseSslYN
        _keepAliveYN = iKeepAliveYN

        mInitSsl()
        mInitMethod()
    End Sub

    ''' <summary>
    ''' Takes the size from fixed columns 31-39 of the LIST reply for the file, using implicit
    ''' conversion to Integer; returns 0 when the LIST fails. mExecute calls this before every
    ''' download to compute percentages.
    ''' </summary>
    Public Function mGetSize(iFtpFile As String) As Integer
        Dim vResponse As Byte()
        Dim vSize As Integer = 0

        vResponse = mExecute(EMethod.LIST, iFtpFile)
        If vResponse IsNot Nothing Then
            Dim vText As String = System.Text.Encoding.UTF8.GetString(vResponse)
            vSize = vText.Substring(31, 9)
        End If

        Return vSize
    End Function

    ''' <summary>
    ''' Parses a fixed-column listing: MM-DD-YYYY at 0, HH:MM with AM/PM at 12-18, "&lt;DIR&gt;" at
    ''' 26, size at 31-39 and the name from 41. With iIncludeSub, each folder's contents are fetched
    ''' by a recursive LIST and appended right after that folder, giving a depth-first list.
    ''' </summary>
    Public Function mGetFiles(Optional iFolder As String = "/", Optional iIncludeSub As Boolean = False) As IList(Of ListItem)
        Dim vResponse As Byte()
        Dim vList As New List(Of ListItem)

        vResponse = mExecute(EMethod.LIST, iFolder)
        If vResponse IsNot Nothing Then
            Dim vLines As String()
            Dim vText As String = System.Text.Encoding.UTF8.GetString(vResponse)

            ' Split on LF only; the CR left at the end of each line is stripped below.
            vLines = vText.Split(vbLf)
            For Each vLine As String In vLines
                Dim vItem As ListItem
                Dim vMonth As Integer
                Dim vDay As Integer
                Dim vYear As Integer
                Dim vHour As Integer
                Dim vMinute As Integer
                Dim vSecond As Integer

                vLine = vLine.Replace(vbLf, "")
                vLine = vLine.Replace(vbCr, "")
                vLine = vLine.Trim

                ' Skips blank lines, such as the one after a trailing LF.
                If String.IsNullOrEmpty(vLine) Then Continue For

                vItem = New ListItem()
                ' The name runs to the end of the line, so names containing spaces stay whole.
                vItem.pName = vLine.Substring(41)
                vItem.pFolder = iFolder
                vItem.pType = If(vLine.Substring(26, 5) = "<DIR>", EListItemType.FOLDER, EListItemType.FILE)
                ' Folders have no number in this column, so pSize is not set for them.
                If IsNumeric(vLine.Substring(31, 9)) Then vItem.pSize = CType(vLine.Substring(31, 9), ULong)

                ' The item is added before its date is parsed; a date that fails to parse throws
                ' out of the whole call.
                vList.Add(vItem)

                vYear = vLine.Substring(6, 4)
                vMonth = vLine.Substring(0, 2)
                vDay = vLine.Substring(3, 2)
                ' The listing gives 12-hour times with AM or PM at 17: 12:05AM is 0:05, 10:42PM is 22:42.
                vHour = vLine.Substring(12, 2) Mod 12
                If vLine.Substring(17, 2) = "PM" Then vHour += 12
                vMinute = vLine.Substring(15, 2)
                vSecond = 0

                ' The listing has no seconds, so every timestamp lands on :00.
                vItem.pDateTime = New DateTime(vYear, vMonth, vDay, vHour, vMinute, vSecond)

                If iIncludeSub AndAlso vItem.pType = EListItemType.FOLDER Then
                    vList.AddRange(mGetFiles(vItem.pPath, iIncludeSub))
                End If
            Next
        End If

        Return vList
    End Function

    Public Sub mDownload(iFtpFile As String, iLocalFile As String)
        Dim vResponse As Byte() = mExecute(EMethod.DOWNLOAD, iFtpFile)
        ' Unlike the byte overload, this one throws, with the stored cause as InnerException.
        If vResponse Is Nothing Then Throw New Exception("Download of '" & iFtpFile & "' failed.", _lastException)

        ' Deleted first because FileMode.OpenOrCreate does not truncate, so an older and longer
        ' file would keep its tail bytes.
        If File.Exists(iLocalFile) Then File.Delete(iLocalFile)

        Using vMemoryStream As New FileStream(iLocalFile, FileMode.OpenOrCreate)
            vMemoryStream.Write(vResponse, 0, vResponse.Length)
        End Using
    End Sub

    Public Function mDownload(iFtpFile As String) As Byte()
        Return mExecute(EMethod.DOWNLOAD, iFtpFile)
    End Function

    ''' <summary>
    ''' Unlike the Stream overload, this one does not create folders first. Success means mExecute
    ''' returned an array, which is empty for uploads.
    ''' </summary>
    Public Function mUpload(iFtpFile As String, iLocalFile As Byte()) As Boolean
        Dim vResponse As Byte()
        Dim vResult As Boolean = False

        vResponse = mExecute(EMethod.UPLOAD, iFtpFile, iLocalFile)
        If vResponse IsNot Nothing Then vResult = True

        Return vResult
    End Function

    Public Function mUpload(iFtpFile As String, iLocalFile As String) As Boolean
        Dim vResult As Boolean = False
        ' Opened outside any Try, so a missing or locked local file throws to the caller instead
        ' of returning False.
        Dim vMemoryStream As New FileStream(iLocalFile, FileMode.Open, FileAccess.Read)

        Using vMemoryStream
            vResult = mUpload(iFtpFile, vMemoryStream)
        End Using

        Return vResult
    End Function

    Public Function mUpload(iPath As String, iStream As Stream) As Boolean
        Dim vResult As Boolean = False

        Try
            Dim vTest As String = iPath.Replace("\", "/")
            Dim vHasFolderYN As Boolean = vTest.Contains("/")
            ' For example, "in\sub\a.txt" becomes "in/sub/a.txt" with the folder part "in/sub".
            If vHasFolderYN Then vTest = vTest.Substring(0, vTest.LastIndexOf("/"))

            ' The result is ignored, so the upload is attempted even when folder creation reports
            ' False.
            If vHasFolderYN Then mCreateDirectory(vTest, True)

            ' The stream is rewound because the caller's stream may already be at its end, and the
            ' upload loop reads from the current position.
            iStream.Position = 0
            mExecute(EMethod.UPLOAD, iPath, iStream)
            ' mExecute catches its own errors, so success is judged from _lastException, which
            ' mExecute clears on entry.
            If _lastException IsNot Nothing Then Throw New Exception("Stream upload to '" & iPath & "' failed.", _lastException)

            vResult = True
        Catch vException As Exception
            mException(vException)
        End Try


        Return vResult
    End Function

    ''' <summary>
    ''' Counts CommandOK or PathnameCreated as success. On an FTP 550 with iRecursiveYN set, it
    ''' first creates the parent, then reissues the original MKD without recursion. For "a/b/c", it
    ''' tries "a/b", which tries "a".
    ''' </summary>
    Public Function mCreateDirectory(iPath As String, Optional iRecursiveYN As Boolean = True) As Boolean
        Dim vResult As Boolean = False
        Dim vPath As String = iPath.Replace("\", "/")

        If vPath.StartsWith("/") Then
            vPath = vPath.Substring(1)
        End If

        Try
            Dim vUrl As String = mGetUrl(vPath)
            Dim vRequest As FtpWebRequest = mGetFtpRequest(EMethod.CREATEDIRECTORY, vUrl)
            Dim vResponse As FtpWebResponse = vRequest.GetResponse

            If vResponse.StatusCode = FtpStatusCode.CommandOK Then
                vResult = True
            End If

            If vResponse.StatusCode = FtpStatusCode.PathnameCreated Then
                vResult = True
            End If

            If vResult = False Then
                ' A non-success reply is only recorded and not thrown, so the caller sees False.
                _lastException = New Exception(String.Format("Failed to createDirectory: {0} {1}", vResponse.StatusCode, vResponse.StatusDescription))
            End If

            vResponse.Close()
        Catch vException As WebException
            mException(vException)

            Dim vResponse As FtpWebResponse = vException.Response

            If vResponse IsNot Nothing AndAlso vResponse.StatusCode = FtpStatusCode.ActionNotTakenFileUnavailable Then
                If iRecursiveYN = True Then
                    Dim vFullname As String = vPath

                    ' Removes the last segment and its slash: for "a/b/c", 5 - 1 - 1 = 3 gives
                    ' "a/b". For "a", the result is negative, so there is no parent and vResult
                    ' stays False.
                    If vPath.Length - Path.GetFileName(vPath).Length - 1 > 0 Then
                        vPath = vPath.Substring(0, vPath.Length - Path.GetFileName(vPath).Length - 1)
                    Else
                        vPath = String.Empty
                    End If

                    If vPath.Length > 0 Then
                        vResult = mCreateDirectory(vPath, True)
                    End If

                    ' Recursion is off on this repeat, so a second 550 ends the chain.
                    If vResult = True Then
                        vResult = mCreateDirectory(vFullname, False)
                    End If
                End If
            End If
        Catch vException As Exception
            ' Only failures other than WebException reach here, because WebException is caught
            ' above.
            mException(vException)

            'nieuwe poging met passive
            If _passiveYN = False Then
                _passiveYN = True
                ' Retries once with the unmodified iPath; _passiveYN is now True, so this branch
                ' cannot repeat.
                vResult = mCreateDirectory(iPath, True)
            End If
        End Try

        Return vResult
    End Function

#Region "private"
    Private Sub mInitSsl()
        If _useSslYN = True Then
            ' Sets the callback on ServicePointManager, so it covers every request in the process,
            ' including this constructor's probe.
            ServicePointManager.ServerCertificateValidationCallback = AddressOf mCertificateValidation
        End If
    End Sub

    ''' <summary>
    ''' Any failure of the probe switches the instance to passive mode, not only failures caused by
    ''' the transfer mode.
    ''' </summary>
    Private Sub mInitMethod()
        Try
            Dim vFtpRequest As FtpWebRequest = mGetFtpRequest(EMethod.LIST, _url)

            Using vFtpResponse = vFtpRequest.GetResponse
                'ok
            End Using
        Catch vException As Exception
            mException(vException)
            _passiveYN = True
        End Try
    End Sub

    ''' <summary>
    ''' Joins the base URL and a path with exactly one slash: base "x/root" with "/in/a.txt" gives
    ''' "x/root/in/a.txt". Nothing returns the base URL unchanged.
    ''' </summary>
    Private Function mGetUrl(iPath As String) As String
        Dim vUrl As String = _url.Replace("\", "/")

        If iPath IsNot Nothing Then
            If vUrl.EndsWith("/") = False Then vUrl += "/"

            Dim vPath As String = iPath.Replace("\", "/")
            If vPath.StartsWith("/") Then
                vUrl += vPath.Substring(1)
            Else
                vUrl += vPath
            End If
        End If

        Return vUrl
    End Function

    ''' <summary>
    ''' Builds a new request for each operation; reading _passiveYN here is what lets the retry
    ''' paths change the mode of the next attempt.
    ''' </summary>
    Private Function mGetFtpRequest(iMethod As EMethod, iUrl As String) As FtpWebRequest
        Dim vRequest As FtpWebRequest = CType(WebRequest.Create(iUrl), FtpWebRequest)

        vRequest.Credentials = New NetworkCredential(_username, _password)
        vRequest.KeepAlive = _keepAliveYN
        vRequest.Timeout = 60 * 1000
        vRequest.UsePassive = _passiveYN
        ' Binary mode, so file bytes are transferred unchanged.
        vRequest.UseBinary = True
        vRequest.EnableSsl = _useSslYN

        Select Case iMethod
            Case EMethod.SIZE
                vRequest.Method = "SIZE"

            Case EMethod.LIST
                vRequest.Method = WebRequestMethods.Ftp.ListDirectoryDetails

            Case EMethod.DOWNLOAD
                vRequest.Method = WebRequestMethods.Ftp.DownloadFile

            Case EMethod.UPLOAD
                vRequest.Method = WebRequestMethods.Ftp.UploadFile

            Case EMethod.CREATEDIRECTORY
                vRequest.Method = WebRequestMethods.Ftp.MakeDirectory
        End Select

        Return vRequest
    End Function

    ''' <summary>
    ''' For uploads, writes iStream in BLOCK_SIZE chunks, then for every method reads the whole
    ''' reply into memory. Returns the reply bytes, empty for uploads, or Nothing when both attempts
    ''' fail.
    ''' </summary>
    Private Function mExecute(iMethod As EMethod, iPath As String, iStream As Stream) As Byte()
        Dim vResponse As Byte() = Nothing

        Try
            _lastException = Nothing

            Dim vUrl As String = mGetUrl(iPath)
            Dim vSize As Integer = 0

            ' The extra LIST round trip lets download progress be a percentage.
            If iMethod = EMethod.DOWNLOAD Then
                vSize = mGetSize(iPath)
            End If

            Dim vRequest As FtpWebRequest = mGetFtpRequest(iMethod, vUrl)

            If iMethod = EMethod.UPLOAD Then
                vRequest.ContentLength = iStream.Length
            End If

            ' The byte overload always passes a stream, which is empty for LIST and DOWNLOAD, so
            ' only a non-empty upload opens a request stream.
            If iStream IsNot Nothing AndAlso iStream.Length > 0 Then
                Using vRequestStream As Stream = vRequest.GetRequestStream

                    If iMethod = EMethod.UPLOAD Then
                        RaiseEvent eUploadStateChange(0, 0, vUrl, False)
                    End If

                    Dim vUploadState As cTickState
                    Dim vStateAverage As Decimal
                    Dim vTickStates As New Dictionary(Of ULong, Decimal)()

                    vStateAverage = Nothing

                    Dim vBytesWritten As ULong = 0
                    ' The loop counts bytes actually read, since Read may return fewer than
                    ' requested.
                    While vBytesWritten < iStream.Length
                        Dim vCount As Integer = CInt(iStream.Length - vBytesWritten)
                        Dim vBytes As Byte()

                        If vCount > BLOCK_SIZE Then vCount = BLOCK_SIZE

                        ReDim vBytes(vCount - 1)
                        vCount = iStream.Read(vBytes, 0, vBytes.Length)
                        vRequestStream.Write(vBytes, 0, vCount)
                        vBytesWritten += vCount

                        If iMethod = EMethod.UPLOAD Then
                            ' Ticks divided by TicksPerSecond is a Double, which is rounded to a
                            ' whole-second ULong on assignment.
                            vUploadState = New cTickState() With {.fTick = System.DateTime.Now.Ticks / TimeSpan.TicksPerSecond}

                            ' Bytes are summed per second, so each entry holds that second's
                            ' throughput.
                            If Not vTickStates.ContainsKey(vUploadState.fTick) Then
                                vTickStates.Add(vUploadState.fTick, vCount)
                            Else
                                vTickStates(vUploadState.fTick) += vCount
                            End If

                            ' Averages seconds newer than fTick - 5. With {100: 4096, 101: 8192,
                            ' 105: 2048} at second 105, it keeps 101 and 105 and gives 5120.
                            ' Seconds with no data have no entry and do not lower the average.
                            vStateAverage = vTickStates.Where(AddressOf vUploadState.mIsValid).Select(Function(q) q.Value).Average()

                            ' The Double result is rounded to Integer: 4096 of 10000 bytes is
                            ' 40.96 and is reported as 41.
                            Dim vPercentage As Integer = (vBytesWritten / iStream.Length) * 100

                            RaiseEvent eUploadStateChange(vPercentage, vStateAverage, vUrl, False)
                        End If
                    End While

                    If iMethod = EMethod.UPLOAD Then RaiseEvent eUploadStateChange(100, vStateAverage, vUrl, True)
                End Using
            End If

            Using vFtpResponse As FtpWebResponse = vRequest.GetResponse()
                ' A CommandOK status is thrown, so it takes the catch path below, including the
                ' passive retry.
                If vFtpResponse.StatusCode = FtpStatusCode.CommandOK Then
                    Throw New Exception("FTP status is " & vFtpResponse.StatusCode.ToString & ".")
                End If

                Using vResponseStream As Stream = vFtpResponse.GetResponseStream
                    If iMethod = EMethod.DOWNLOAD Then RaiseEvent eDownloadStateChange(0, 0, vUrl, False)

                    Dim vDownloadState As cTickState
                    Dim vStateAverage As Decimal
                    Dim vTickStates As New Dictionary(Of ULong, Decimal)()

                    vStateAverage = Nothing

                    Dim vBytesWritten As ULong = 0
                    Dim vBytesBuilder As New List(Of Byte)
                    ' VB array bounds are inclusive, so the buffer holds BLOCK_SIZE + 1 bytes.
                    Dim vBuffer(BLOCK_SIZE) As Byte


                    While True
                        Dim vCount As Integer = vResponseStream.Read(vBuffer, 0, vBuffer.Length)

                        If vCount = 0 Then Exit While

                        ' Copies only the bytes read this time; the rest of the buffer still holds
                        ' earlier data.
                        vBytesBuilder.AddRange(vBuffer.Take(vCount).ToArray)
                        vBytesWritten += vCount

                        If iMethod = EMethod.DOWNLOAD Then
                            vDownloadState = New cTickState() With {.fTick = DateTime.Now.Ticks / TimeSpan.TicksPerSecond}

                            If Not vTickStates.ContainsKey(vDownloadState.fTick) Then
                                vTickStates.Add(vDownloadState.fTick, vCount)
                            Else
                                vTickStates(vDownloadState.fTick) += vCount
                            End If

                            vStateAverage = vTickStates.Where(AddressOf vDownloadState.mIsValid).Select(Function(d) d.Value).Average()

                            ' The vSize check covers a failed LIST or a listing without a size;
                            ' such downloads report 0 until the final event.
                            Dim vPercentage As Integer = If(vSize > 0, (vBytesWritten / vSize) * 100, 0)

                            RaiseEvent eDownloadStateChange(vPercentage, vStateAverage, vUrl, False)
                        End If
                    End While

                    ' Raised only on success; a failure skips the ready event.
                    If iMethod = EMethod.DOWNLOAD Then RaiseEvent eDownloadStateChange(100, vStateAverage, vUrl, True)

                    vResponse = vBytesBuilder.ToArray
                End Using
            End Using
        Catch vException As Exception
            mException(vException)

            'nieuwe poging met passive
            If _passiveYN = False Then
                _passiveYN = True
                If iStream IsNot Nothing Then iStream.Position = 0
                vResponse = mExecute(iMethod, iPath, iStream)
            End If
        End Try

        Return vResponse
    End Function

    ''' <summary>
    ''' Copies the bytes into a rewound MemoryStream; Nothing or an empty array gives an empty
    ''' stream, so no request body is sent.
    ''' </summary>
    Private Function mExecute(iMethod As EMethod, Optional iPath As String = Nothing, Optional iBytes As Byte() = Nothing) As Byte()
        Dim vByteResponse As Byte() = Nothing

        Using vMemoryStream As New System.IO.MemoryStream()
            If iBytes IsNot Nothing AndAlso iBytes.Length > 0 Then
                vMemoryStream.Write(iBytes, 0, iBytes.Length)
                vMemoryStream.Position = 0
            End If

            vByteResponse = mExecute(iMethod, iPath, vMemoryStream)
        End Using

        Return vByteResponse
    End Function

    Private Function mCertificateValidation(iSender As Object, iCert As X509Certificate, iChain As X509Chain, iErrors As SslPolicyErrors) As Boolean
        ' Accepts a server certificate only when chain and name validation report no errors.
        Return iErrors = SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Logs a warning, adds the FTP status code and text when the exception carries an FTP reply,
    ''' and keeps the exception for pLastException.
    ''' </summary>
    Private Sub mException(iException As Exception)
        Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.WARNING, iException)

        If TypeOf iException Is WebException Then
            Dim vWebException As WebException = iException

            If TypeOf vWebException.Response Is FtpWebResponse Then
                Dim vFtpWebResponse As FtpWebResponse = vWebException.Response

                Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.WARNING, CInt(vFtpWebResponse.StatusCode) & " - " & vFtpWebResponse.StatusDescription)
            End If
        End If

        _lastException = iException
    End Sub
#End Region

#Region "get/set"
    ''' <summary>
    ''' Callers may force a mode, but the retry paths set it back to True on the next failure in
    ''' active mode.
    ''' </summary>
    Public Property pPassiveYN() As Boolean
        Get
            Return _passiveYN
        End Get
        Set(ByVal value As Boolean)
            _passiveYN = value
        End Set
    End Property

    Public ReadOnly Property pLastException() As Exception
        Get
            Return _lastException
        End Get
    End Property

    ''' <summary>
    ''' Each instance is one progress sample: fTick is the current second, and mIsValid selects the
    ''' window of the per-second dictionary used for the average.
    ''' </summary>
    Private Class cTickState
        Public fTick As ULong

        Public Function mIsValid(q As KeyValuePair(Of ULong, Decimal)) As Boolean
            ' Keeps the key for fTick and the keys of the four seconds before it.
            Return q.Key > (fTick - 5)
        End Function
    End Class

#End Region

End Class
