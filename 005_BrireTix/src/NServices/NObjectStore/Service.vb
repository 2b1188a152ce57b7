' Talks to an object store over HTTP through a connection obtained from the base class. It covers
' availability, upload, download, delete, container setup and signed temporary download URLs. Each
' file operation treats one specific status code as success and routes everything else through
' mGetErrorResponse, which picks the most informative failure. The temporary URL key is held in
' the instance: it can be set directly, read from the account header X-Account-Meta-Temp-Url-Key,
' or pushed to the account by mInitializeContainer. mGetTempUrl needs that key and signs the
' object path with HMAC-SHA1.
Imports System.Net
Imports System.Security.Cryptography
Imports BrireTix.NServices.NObjectStore.NModels

Namespace NServices.NObjectStore
    Public Class Service
        Inherits NCommon.ServiceReference(Of NServices.Service)

        ''' <summary>
        ''' The signing key for temporary URLs. Nothing means it is not yet known, which makes
        ''' mInitTempUrlKey and mInitializeContainer read it from the account header.
        ''' </summary>
        Private _tempUrlKey As String

        Public Sub New()
        End Sub

        Public Overrides Function mIsAvailable() As Boolean
            Dim result As Boolean

            result = False
            Try
                ' A HEAD on the empty resource, the account root, counts as available only on 204.
                ' Any exception, including a connection failure, is swallowed and yields False.
                Dim rsp = Me.mGetConnection.mGetHeader("")
                If rsp.IsSuccessful AndAlso rsp.StatusCode = HttpStatusCode.NoContent Then
                    result = True
                End If
            Catch ex As Exception

            End Try

            Return result
        End Function

#Region "UPLOAD"
        Public Overridable Function mFileUpload(iFile As File) As Response
            Dim result As Response = Nothing
            Dim restResponse = Me.mGetConnection().mUploadFile(iFile)
            ' Only 201 Created counts as success. A 200 or any other success code still falls
            ' through to the error response.
            If restResponse.IsSuccessful AndAlso restResponse.StatusCode = HttpStatusCode.Created Then
                result = New Response(restResponse)
            End If

            If result Is Nothing Then
                result = Me.mGetErrorResponse(restResponse)
            End If

            Return result
        End Function
#End Region
#Region "DOWNLOAD"
        Public Overridable Function mGetFile(iFile As File) As ResponseFile
            Dim result As ResponseFile = Nothing
            Dim restResponse = Me.mGetConnection().mGetFile(iFile)
            ' Only 200 OK counts as a successful download.
            If restResponse.IsSuccessful AndAlso restResponse.StatusCode = HttpStatusCode.OK Then
                result = New ResponseFile(restResponse)
            End If

            If result Is Nothing Then
                ' Wrapped so the caller always gets a ResponseFile. GetBytes on it then returns
                ' the 404 body for NOTFOUND, and Nothing for the exception-based failures.
                result = New ResponseFile(Me.mGetErrorResponse(restResponse))
            End If

            Return result
        End Function
#End Region
#Region "DELETE"
        Public Overridable Function mDeleteFile(iFile As File) As Response
            Dim result As Response = Nothing
            Dim restResponse = Me.mGetConnection().mDeleteFile(iFile)
            ' Deletion succeeds only on 204 No Content.
            If restResponse.IsSuccessful AndAlso restResponse.StatusCode = HttpStatusCode.NoContent Then
                result = New Response(restResponse)
            End If

            If result Is Nothing Then
                result = Me.mGetErrorResponse(restResponse)
            End If

            Return result
        End Function
#End Region
        ''' <summary>
        ''' Builds the signed link from an expiry given in Unix seconds. It throws when no key is
        ''' known locally or on the account, and the container and file-name checks of mGetResource
        ''' apply.
        ''' </summary>
        Public Overridable Function mGetTempUrl(iFile As NModels.File, iExpiration As Long) As String
            Dim result As String = Nothing

            Me.mInitTempUrlKey()
            If String.IsNullOrEmpty(Me._tempUrlKey) Then Throw New Exception("No key set")
            Dim path As String = "/" & mGetResource(iFile)

            ' Signed body is method, expiry and the URL's whole path joined by line feeds. For
            ' pUrl ".../v1/acc", container "docs", folder "a" and file "b.pdf" it is "/v1/acc/docs/a/b.pdf".
            Dim hmacBody As String = "GET" & vbLf & iExpiration & vbLf & New Uri(Me.pUrl).AbsolutePath.TrimEnd("/"c) & path
            Dim sig As String = Me.mEncodeHMacSha1(hmacBody, Me._tempUrlKey)
            result = $"{Me.pUrl}{path}?temp_url_sig={sig}&temp_url_expires={iExpiration}"
            If Not String.IsNullOrEmpty(iFile.pOriginalFileName) Then
                ' The filename parameter is appended after signing, so it is not covered by the
                ' signature.
                result &= "&filename=" & Uri.EscapeDataString(iFile.pOriginalFileName)
            End If
            Return result
        End Function

        ''' <summary>
        ''' Converts the absolute expiry to Unix seconds, reading the value as UTC.
        ''' </summary>
        Public Overridable Function mGetTempUrl(iFile As NModels.File, iExpiration As DateTime) As String
            Return Me.mGetTempUrl(iFile, Me.mToUnixTime(iExpiration))
        End Function

        Public Overridable Function mGetTempUrl(iFile As NModels.File, Optional iExpiration As TimeSpan? = Nothing) As String
            ' With no lifetime given, the link expires five minutes after the current UTC time.
            If Not iExpiration.HasValue Then iExpiration = TimeSpan.FromMinutes(5)

            Return Me.mGetTempUrl(iFile, DateTime.UtcNow + iExpiration.Value)
        End Function

        ''' <summary>
        ''' Ensures the container exists and that this instance and the account agree on the
        ''' temporary URL key.
        ''' </summary>
        Public Overridable Function mInitializeContainer(iContainer As String) As Response
            Dim result As Response = Nothing

            Try
                Dim connection = Me.mGetConnection()
                Dim restResponse = connection.mGetHeader(iContainer)
                ' A 204 on HEAD means the container exists. A 404 leads to creating the container,
                ' and only a 201 from that call counts as success.
                If restResponse.IsSuccessful AndAlso restResponse.StatusCode = HttpStatusCode.NoContent Then
                    result = New Response(restResponse)
                End If
                If restResponse.StatusCode = HttpStatusCode.NotFound Then
                    restResponse = connection.mCreateResource(iContainer)
                    If restResponse.IsSuccessful AndAlso restResponse.StatusCode = HttpStatusCode.Created Then
                        result = New Response(restResponse)
                    End If
                End If

                ' restResponse now holds the HEAD result or, after a 404, the create result. Key
                ' syncing runs only if that last call succeeded.
                If restResponse.IsSuccessful Then
                    ' With no local key, the account's key is adopted. With a local key, the
                    ' account is updated when its key is missing or different, so the local key
                    ' wins.
                    If Me._tempUrlKey Is Nothing Then
                        'Need to get the key stored in the service
                        Dim headRes = connection.mGetHeader("")
                        If headRes.IsSuccessful AndAlso headRes.StatusCode = HttpStatusCode.NoContent Then
                            Dim tempUrlKeyParam = headRes.Headers.FirstOrDefault(Function(q) q.Name.Equals("X-Account-Meta-Temp-Url-Key", StringComparison.InvariantCultureIgnoreCase))
                            If tempUrlKeyParam IsNot Nothing Then
                                Me._tempUrlKey = tempUrlKeyParam.Value
                            End If
                        End If
                    Else
                        'Need to assure the service has the key stored in the service
                        Dim headRes = connection.mGetHeader("")
                        If headRes.IsSuccessful AndAlso headRes.StatusCode = HttpStatusCode.NoContent Then
                            Dim tempUrlKeyParam = headRes.Headers.FirstOrDefault(Function(q) q.Name.Equals("X-Account-Meta-Temp-Url-Key", StringComparison.InvariantCultureIgnoreCase))
                            If tempUrlKeyParam Is Nothing OrElse tempUrlKeyParam.Value <> Me._tempUrlKey Then
                                'Set it
                                connection.mPostResourceHeader("", "X-Account-Meta-Temp-Url-Key", Me._tempUrlKey)
                            End If
                        End If
                    End If
                End If

                ' Any path that set no success result ends as an error response, including a
                ' successful HEAD whose code is not 204.
                If result Is Nothing Then
                    result = Me.mGetErrorResponse(restResponse)
                End If
            Catch ex As Exception
                ' Exceptions from the connection become a FAILED response instead of propagating
                ' to the caller.
                result = New NModels.Response(ex)
            End Try
            Return result
        End Function

        Public Overridable Sub mSetTempUrlKey(iTempUrlKey As Object)
            Me._tempUrlKey = iTempUrlKey
        End Sub

        Public Overridable Function mGetTempUrlKey() As String
            Return Me._tempUrlKey
        End Function

        ''' <summary>
        ''' The checks run in priority order and only the first match applies. A 404 becomes
        ''' NOTFOUND with the raw response kept. Otherwise the choice falls on the transport
        ''' exception, then the response body as the message, then the status code and description,
        ''' and finally a generic message.
        ''' </summary>
        Private Function mGetErrorResponse(tResponse As RestSharp.IRestResponse) As Response
            Dim result As Response = Nothing

            If result Is Nothing AndAlso tResponse IsNot Nothing AndAlso tResponse.StatusCode = HttpStatusCode.NotFound Then
                result = New Response(tResponse, NCommon.NEnums.EResponseState.NOTFOUND)
            End If
            If result Is Nothing AndAlso tResponse.ErrorException IsNot Nothing Then
                result = New Response(tResponse.ErrorException)
            End If
            If result Is Nothing AndAlso tResponse.Content IsNot Nothing Then
                result = New Response(New Exception(tResponse.Content))
            End If
            If result Is Nothing AndAlso tResponse.StatusCode > 0 Then
                result = New Response(New Exception($"Status: {tResponse.StatusCode} - {tResponse.StatusDescription}"))
            End If
            If result Is Nothing Then result = New Response(New Exception("Unknown error"))

            Return result
        End Function

        ''' <summary>
        ''' Joins container, optional folder and file name with slashes. For example, "docs", "a"
        ''' and "b.pdf" give "docs/a/b.pdf", and with no folder the result is "docs/b.pdf".
        ''' </summary>
        Private Function mGetResource(iFile As File) As String
            Dim result = ""
            If String.IsNullOrEmpty(iFile.pContainer) Then
                Throw New ArgumentNullException("pContainer")
            End If
            If String.IsNullOrEmpty(iFile.pFileName) Then
                Throw New ArgumentNullException("pFileName")
            End If
            result = iFile.pContainer

            If Not String.IsNullOrEmpty(iFile.pFolder) Then
                result = $"{result}/{iFile.pFolder}/{iFile.pFileName}"
            Else
                result = $"{result}/{iFile.pFileName}"
            End If

            Return result
        End Function

        ''' <summary>
        ''' Fetches the key from the account only while it is Nothing. Failures are swallowed and
        ''' leave the key Nothing, so mGetTempUrl then throws.
        ''' </summary>
        Private Sub mInitTempUrlKey()
            If Me._tempUrlKey Is Nothing Then
                Try
                    'Need to get the key stored in the service
                    Dim headRes = Me.mGetConnection().mGetHeader("")
                    If headRes.IsSuccessful AndAlso headRes.StatusCode = HttpStatusCode.NoContent Then
                        Dim tempUrlKeyParam = headRes.Headers.FirstOrDefault(Function(q) q.Name.Equals("X-Account-Meta-Temp-Url-Key", StringComparison.InvariantCultureIgnoreCase))
                        If tempUrlKeyParam IsNot Nothing Then
                            Me._tempUrlKey = tempUrlKeyParam.Value
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
        End Sub

        ''' <summary>
        ''' DateTime subtraction ignores Kind, so a local time is read as if it were UTC. Fractional
        ''' seconds are rounded, so 90.6 s after the epoch gives 91.
        ''' </summary>
        Private Function mToUnixTime(iDateTime As DateTime) As Long
            Dim unixStartDate = New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
            Return Convert.ToInt64((iDateTime - unixStartDate).TotalSeconds)
        End Function

        ''' <summary>
        ''' Key and message are ASCII-encoded, so each non-ASCII character becomes '?' before
        ''' hashing.
        ''' </summary>
        Private Function mEncodeHMacSha1(iInput As String, iKey As String) As String
            Dim encoding As System.Text.ASCIIEncoding = New System.Text.ASCIIEncoding
            Dim keyByte() As Byte = encoding.GetBytes(iKey)
            Using hmac As HMACSHA1 = New HMACSHA1(keyByte)
                Dim messageBytes() As Byte = encoding.GetBytes(iInput)
                Dim hashmessage() As Byte = hmac.ComputeHash(messageBytes)
                Return mByteToString(hashmessage)
            End Using
        End Function

        ''' <summary>
        ''' Writes each byte as two lowercase hex digits, so 10 becomes "0a" and a 20-byte SHA-1
        ''' hash yields 40 characters.
        ''' </summary>
        Private Function mByteToString(iBuff() As Byte) As String
            Dim sbinary As Text.StringBuilder = New Text.StringBuilder(iBuff.Length * 2)
            For Each item As Byte In iBuff
                sbinary.AppendFormat("{0:x2}", item)
            Next
            Return sbinary.ToString
        End Function

        ''' <summary>
        ''' Each call stamps this instance onto the connection as pService before returning it.
        ''' </summary>
        Protected Overrides Function mGetConnection() As NServices.Service
            Dim result = MyBase.mGetConnection
            result.pService = Me
            Return result
        End Function
    End Class
End Namespace
