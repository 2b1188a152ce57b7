' Stand-in for the EU VIES checkVat service (SOAP 1.1, namespace
' urn:ec.europa.eu:taxud:vies:services:checkVat:types). It holds a register of VAT numbers with names
' and addresses, filled from data/checkvat.xml and by mRegister, and answers valid, name and address
' from it; a number not in the register is answered valid=false.
Imports System.Net
Imports System.Xml.Linq

Public Class CheckVat
    Inherits Handler

    Private Shared ReadOnly _ns As XNamespace = "urn:ec.europa.eu:taxud:vies:services:checkVat:types"
    Private Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly _register As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _requests As New List(Of String)

    Public Sub New()
        Dim vFile = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(CheckVat).Assembly.CodeBase).LocalPath), "data", "checkvat.xml")
        If IO.File.Exists(vFile) Then
            For Each vVat In XDocument.Load(vFile).Root.Elements("vat")
                mRegister(vVat.@countryCode, vVat.@vatNumber, vVat.@name, vVat.@address)
            Next
        End If
    End Sub

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/taxation_customs/vies/services/checkVatService"
        End Get
    End Property

    ''' <summary>Country code and number of every request, in order ("NL123").</summary>
    Public ReadOnly Property pRequests As List(Of String)
        Get
            Return _requests
        End Get
    End Property

    Public Sub mRegister(iCountryCode As String, iVatNumber As String, iName As String, iAddress As String)
        SyncLock _register
            _register(iCountryCode & iVatNumber) = {iName, iAddress}
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vRequest = XDocument.Parse(mReadBody(iContext)).Descendants(_ns + "checkVat").FirstOrDefault()
        ' Only a missing checkVat element gets the INVALID_INPUT fault here; the real VIES service
        ' also gives it for an unknown country code or an empty VAT number, which this stub
        ' answers with valid=false.
        If vRequest Is Nothing Then
            Dim vFault = New XElement(_soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", "INVALID_INPUT"))
            mReply(iContext, 500, "text/xml; charset=utf-8", mEnvelope(vFault))
            Return
        End If
        Dim vCountry = CStr(vRequest.Element(_ns + "countryCode")), vNumber = CStr(vRequest.Element(_ns + "vatNumber"))
        Dim vEntry As String() = Nothing
        SyncLock _register
            _requests.Add(vCountry & vNumber)
            _register.TryGetValue(vCountry & vNumber, vEntry)
        End SyncLock
        Dim vResponse = New XElement(_ns + "checkVatResponse",
            New XElement(_ns + "countryCode", vCountry),
            New XElement(_ns + "vatNumber", vNumber),
            New XElement(_ns + "requestDate", Date.Today.ToString("yyyy-MM-dd")),
            New XElement(_ns + "valid", If(vEntry IsNot Nothing, "true", "false")))
        If vEntry IsNot Nothing Then
            vResponse.Add(New XElement(_ns + "name", vEntry(0)), New XElement(_ns + "address", vEntry(1)))
        End If
        ' This stub never answers with the real service's availability faults, such as
        ' MS_UNAVAILABLE or SERVICE_UNAVAILABLE.
        mReply(iContext, 200, "text/xml; charset=utf-8", mEnvelope(vResponse))
    End Sub

    Private Shared Function mEnvelope(iContent As XElement) As String
        Return New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", _soap), New XElement(_soap + "Body", iContent)).ToString()
    End Function
End Class
