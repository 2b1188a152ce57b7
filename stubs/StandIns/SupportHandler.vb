' Stand-in for the support service (SOAP, Basic authentication required). It serves the files it
' holds (mAddFile) in chunks: a request whose MD5 matches the held file gets OK without content,
' otherwise the part from pFileContentOffset of at most pFileContentSize bytes with the total size.
' The IP address is the caller's; the port state comes from trying the port; the licence the
' request carries is named in pMessage.
Imports System.Net
Imports System.Net.Sockets
Imports System.Xml.Linq

Public Class SupportHandler
    Inherits Handler

    Private Shared ReadOnly _ns As XNamespace = "http://support.portal-vendor.example/webservice"
    Private Const _models As String = "http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice."
    Private Shared ReadOnly _general As XNamespace = _models & "NGeneral.NModels"
    Private ReadOnly _files As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/support"
        End Get
    End Property

    Public Sub mAddFile(iPath As String, iContent As Byte())
        SyncLock _files
            _files(iPath) = iContent
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        If Not (If(iContext.Request.Headers("Authorization"), "")).StartsWith("Basic ") Then
            iContext.Response.AddHeader("WWW-Authenticate", "Basic realm=""support""")
            mReply(iContext, 401, "text/plain", "Basic authentication required")
            Return
        End If
        Dim vHeader As XElement = Nothing
        Dim vRequest = PortalSoap.mReadSoap(iContext, vHeader)
        Dim vOp = vRequest.Name.LocalName
        Dim vState = "OK"
        Dim vMessage As String = Nothing
        Dim vLicence = PortalSoap.mValue(vRequest, "pLicenseDealer")
        If vLicence IsNot Nothing Then vMessage = "Licence " & vLicence & "-" & PortalSoap.mValue(vRequest, "pLicenseNumber")
        Dim vMore As XElement = Nothing
        Select Case vOp
            Case "mIsAvailable"
            Case "mGetIPAddress"
                vMore = New XElement(XNamespace.Get(_models & "NActions.NGetIPAddress.NModels") + "pIPAddress", iContext.Request.RemoteEndPoint.Address.ToString())
            Case "mGetPortInfo"
                Try
                    Using vClient As New TcpClient()
                        vState = If(vClient.ConnectAsync(PortalSoap.mValue(vRequest, "pIPAddress"), CInt(PortalSoap.mValue(vRequest, "pPortNumber"))).Wait(2000), "OK", "FAILED")
                    End Using
                Catch
                    vState = "FAILED"
                End Try
            Case "mGetFile"
                Dim vFileNs = XNamespace.Get(_models & "NActions.NGetFile.NModels")
                Dim vContent As Byte() = Nothing
                SyncLock _files
                    _files.TryGetValue(PortalSoap.mValue(vRequest, "pFilePath"), vContent)
                End SyncLock
                If vContent Is Nothing Then
                    vState = "FAILED" : vMessage = "File not found"
                Else
                    Dim vPart As XElement = Nothing
                    Dim vMd5 = String.Concat(System.Security.Cryptography.MD5.Create().ComputeHash(vContent).Select(Function(b) b.ToString("x2")))
                    If Not String.Equals(vMd5, PortalSoap.mValue(vRequest, "pFileMd5"), StringComparison.OrdinalIgnoreCase) Then
                        Dim vOffset = CInt(If(PortalSoap.mValue(vRequest, "pFileContentOffset"), "0"))
                        Dim vSize = Math.Min(CInt(If(PortalSoap.mValue(vRequest, "pFileContentSize"), vContent.Length.ToString())), vContent.Length - vOffset)
                        vPart = New XElement(vFileNs + "pContent", Convert.ToBase64String(vContent, vOffset, Math.Max(vSize, 0)))
                    End If
                    vMore = New XElement(vFileNs + "pFile", vPart, New XElement(vFileNs + "pSize", vContent.Length))
                End If
            Case Else
                PortalSoap.mReplyFault(iContext, "Unknown operation " & vOp)
                Return
        End Select
        PortalSoap.mReplySoap(iContext, New XElement(_ns + (vOp & "Response"), New XElement(_ns + (vOp & "Result"),
            If(vMessage Is Nothing, Nothing, New XElement(_general + "pMessage", vMessage)), New XElement(_general + "pState", vState), vMore)))
    End Sub
End Class
