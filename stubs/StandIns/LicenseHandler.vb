' Stand-in for the licence server (SOAP, namespace BRIGHT_Internal_v1_0_0). It grants nothing: every
' operation answers State Failed, lookups with code ExLicenseNotAvailable and no modules.
Imports System.Net
Imports System.Xml.Linq

Public Class LicenseHandler
    Inherits Handler

    Private Shared ReadOnly _ns As XNamespace = "BRIGHT_Internal_v1_0_0"

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/license"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vHeader As XElement = Nothing
        Dim vRequest = PortalSoap.mReadSoap(iContext, vHeader)
        Dim vOperation = vRequest.Name.LocalName
        Dim vCode = If(vOperation.StartsWith("GetLicense"), "ExLicenseNotAvailable", "ExNotAllowed")
        Dim vMessage = String.Format("No licence is granted for application {0}.", PortalSoap.mValue(vRequest, "iApplicationNumber"))
        PortalSoap.mReplySoap(iContext, New XElement(_ns + (vOperation & "Response"),
            New XElement(_ns + (vOperation & "Result"),
                New XElement(_ns + "State", "Failed"), New XElement(_ns + "Code", vCode), New XElement(_ns + "Message", vMessage))))
    End Sub
End Class
