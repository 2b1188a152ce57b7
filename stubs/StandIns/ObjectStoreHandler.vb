' Stand-in for a Swift-like object store, kept in memory: the account (HEAD answers 204 with its
' X-Account-Meta-* headers, POST stores them), containers (HEAD 204/404, PUT 201) and objects (PUT 201,
' GET 200, DELETE 204). A GET with temp_url_sig/temp_url_expires is checked against the account's
' temp-URL key: HMAC-SHA1 of "GET\n{expires}\n{path}", refused with 401 when wrong or expired.
Imports System.Net
Imports System.Security.Cryptography

''' <summary>
''' X-Auth-Token is never checked in this stub, while Swift refuses a request without a valid token
''' with 401.
''' </summary>
Public Class ObjectStoreHandler
    Inherits Handler

    Private ReadOnly _meta As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _containers As New HashSet(Of String)
    Private ReadOnly _objects As New Dictionary(Of String, Byte())

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/objectstore/v1/AUTH_test"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vRequest = iContext.Request
        Dim vPath = vRequest.Url.AbsolutePath
        Dim vParts = vPath.Substring(pPath.Length).Trim("/"c).Split(New Char() {"/"c}, 2)
        Dim vContainer = vParts(0)
        SyncLock _objects
            If vContainer = "" Then
                If vRequest.HttpMethod = "POST" Then
                    For Each vName As String In vRequest.Headers.AllKeys.Where(Function(k) k.StartsWith("X-Account-Meta-", StringComparison.OrdinalIgnoreCase))
                        _meta(vName) = vRequest.Headers(vName)
                    Next
                Else
                    For Each vPair In _meta
                        iContext.Response.AddHeader(vPair.Key, vPair.Value)
                    Next
                End If
                mReply(iContext, 204, "text/plain", "")
            ElseIf vParts.Length = 1 Then
                If vRequest.HttpMethod = "PUT" Then
                    mReply(iContext, If(_containers.Add(vContainer), 201, 202), "text/plain", "")
                Else
                    ' A DELETE on a container lands here and only reports whether it exists,
                    ' whereas Swift deletes the container.
                    mReply(iContext, If(_containers.Contains(vContainer), 204, 404), "text/plain", "")
                End If
            ElseIf Not _containers.Contains(vContainer) Then
                mReply(iContext, 404, "text/plain", "no container " & vContainer)
            ElseIf vRequest.HttpMethod = "PUT" Then
                Using vStream As New IO.MemoryStream
                    vRequest.InputStream.CopyTo(vStream)
                    _objects(vPath) = vStream.ToArray()
                End Using
                mReply(iContext, 201, "text/plain", "")
            ElseIf Not _objects.ContainsKey(vPath) Then
                mReply(iContext, 404, "text/plain", "no object " & vPath)
            ElseIf vRequest.HttpMethod = "DELETE" Then
                _objects.Remove(vPath)
                mReply(iContext, 204, "text/plain", "")
            ElseIf vRequest.QueryString("temp_url_sig") IsNot Nothing AndAlso Not mTempUrlValid(vPath, vRequest.QueryString("temp_url_sig"), vRequest.QueryString("temp_url_expires")) Then
                mReply(iContext, 401, "text/plain", "temp url invalid or expired")
            Else
                mReply(iContext, 200, "application/octet-stream", _objects(vPath))
            End If
        End SyncLock
    End Sub

    Private Function mTempUrlValid(iPath As String, iSignature As String, iExpires As String) As Boolean
        Dim vKey As String = Nothing
        ' Only the first account key is tried, while Swift also accepts a signature made with
        ' X-Account-Meta-Temp-Url-Key-2.
        If Not _meta.TryGetValue("X-Account-Meta-Temp-Url-Key", vKey) Then Return False
        If Long.Parse(iExpires) < DateTimeOffset.UtcNow.ToUnixTimeSeconds() Then Return False
        Using vHmac As New HMACSHA1(Text.Encoding.ASCII.GetBytes(vKey))
            Dim vHash = vHmac.ComputeHash(Text.Encoding.ASCII.GetBytes("GET" & vbLf & iExpires & vbLf & iPath))
            Return String.Concat(vHash.Select(Function(b) b.ToString("x2"))) = iSignature
        End Using
    End Function
End Class
