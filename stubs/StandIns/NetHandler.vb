' Stand-in for the agent service (WCF basicHttp, DataContract bodies). A session open carries the
' client's licence fields; no licence is granted here, so it always answers FAILED and opens no
' session. A database action runs only within a session opened here, so every one is refused
' (FAILED, naming the session GUID sent), and a close finds no session.
Imports System.Net
Imports System.Xml.Linq

Public Class NetHandler
    Inherits Handler

    Private Const _dc As String = "http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library."
    Private Shared ReadOnly _xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private Shared ReadOnly _general As XNamespace = _dc & "NGeneral.NModels"

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/net"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vHeader As XElement = Nothing
        Dim vBody = PortalSoap.mReadSoap(iContext, vHeader)
        Dim vOp = vBody.Name.LocalName
        Dim vState = "OK", vMessage As String = Nothing
        Select Case vOp
            Case "mIsAvailable"
            Case "mSessionOpen"
                vState = "FAILED"
                vMessage = String.Format("No licence is granted for licence {0}, dealer {1}.", PortalSoap.mValue(vBody, "pClientLicense"), PortalSoap.mValue(vBody, "pClientDealer"))
            Case "mSessionClose"
                vState = "FAILED" : vMessage = "No session " & PortalSoap.mValue(vBody, "pSessionGUID")
            Case "mDatabaseExecute"
                Dim vSession = PortalSoap.mValue(vBody, "pSessionGUID")
                vState = "FAILED"
                vMessage = "No open session " & If(String.IsNullOrEmpty(vSession), "(no session GUID sent)", vSession) & ": no database action runs."
            Case Else
                PortalSoap.mReplyFault(iContext, "Unknown operation " & vOp)
                Return
        End Select
        Dim vResult As New XElement(vBody.Name.Namespace + (vOp & "Result"), New XAttribute(XNamespace.Xmlns + "i", _xsi),
            If(vMessage Is Nothing, Nothing, New XElement(_general + "pMessage", vMessage)), New XElement(_general + "pState", vState))
        PortalSoap.mReplySoap(iContext, New XElement(vBody.Name.Namespace + (vOp & "Response"), vResult))
    End Sub
End Class
