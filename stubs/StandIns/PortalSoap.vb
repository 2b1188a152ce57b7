' SOAP 1.1 reading and writing shared by the stand-ins of the portal, licence, support and report
' servers (not a real service).
Imports System.Net
Imports System.Xml.Linq

Public Module PortalSoap
    Public ReadOnly pSoapNs As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>The request's envelope: its Header (or Nothing) and the first element of its Body.</summary>
    Public Function mReadSoap(iContext As HttpListenerContext, ByRef oHeader As XElement) As XElement
        Dim vEnvelope = XDocument.Parse(Handler.mReadBody(iContext)).Root
        oHeader = vEnvelope.Element(pSoapNs + "Header")
        Return vEnvelope.Element(pSoapNs + "Body").Elements().First()
    End Function

    Public Sub mReplySoap(iContext As HttpListenerContext, iBody As XElement)
        Dim vEnvelope As New XElement(pSoapNs + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", pSoapNs), New XElement(pSoapNs + "Body", iBody))
        Handler.mReply(iContext, 200, "text/xml; charset=utf-8", "<?xml version=""1.0"" encoding=""utf-8""?>" & vEnvelope.ToString(SaveOptions.DisableFormatting))
    End Sub

    Public Sub mReplyFault(iContext As HttpListenerContext, iText As String)
        Dim vEnvelope As New XElement(pSoapNs + "Envelope", New XElement(pSoapNs + "Body", New XElement(pSoapNs + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", iText))))
        Handler.mReply(iContext, 500, "text/xml; charset=utf-8", vEnvelope.ToString(SaveOptions.DisableFormatting))
    End Sub

    ''' <summary>The value of the first descendant with this local name, in any namespace.</summary>
    Public Function mValue(iElement As XElement, iName As String) As String
        Dim vFound = iElement.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = iName)
        Return If(vFound Is Nothing, Nothing, vFound.Value)
    End Function
End Module
