' Stand-in for the Fidin VetMessage product service (bct), one handler per version: bare SOAP 1.1
' bodies with an empty SOAPAction, request elements in http://www.fidin.nl/bct/<op>Request, replies
' in http://www.fidin.nl/bct/<op>Response with types in http://www.fidin.nl/bct/Types. It holds a
' catalogue of products (filled by mAdd) and answers getAllProductEANVersions and getProductInfo from
' it after checking the credentials in the body; a wrong login or an unknown EAN gets a SOAP fault.
' V6 answers getProductInfo as a list of product/producer pairs, the others as one pair. A request
' whose body element has no namespace (Mono's WCF client writes it so) is answered the same way.
Imports System.Collections.Concurrent
Imports System.Net
Imports System.Xml.Linq

Public Class FidinProduct
    Public pEanCode As String
    Public pInternalCode As Long
    Public pId As Integer
    Public pName As String
    Public pRegistrationNumber As String
    Public pBrandName As String
    Public pProducer As String
    Public pParts As String()
End Class

Public MustInherit Class FidinHandler
    Inherits Handler

    Private Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly _types As XNamespace = "http://www.fidin.nl/bct/Types"
    Private ReadOnly _products As New ConcurrentDictionary(Of String, FidinProduct)
    Private _active, _maxActive As Integer

    Public pUsername As String = "fidin"
    Public pPassword As String = "fidin"

    ''' <summary>The most getProductInfo requests that were in progress at once.</summary>
    Public ReadOnly Property pMaxParallel As Integer
        Get
            Return _maxActive
        End Get
    End Property

    Public Sub mAdd(iProduct As FidinProduct)
        _products(iProduct.pEanCode) = iProduct
    End Sub

    Public Sub mClear()
        _products.Clear()
        _maxActive = 0
    End Sub

    Protected Overridable ReadOnly Property pProductList As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vRequest = XDocument.Parse(mReadBody(iContext)).Descendants(_soap + "Body").Elements().First()
        Dim vOperation = vRequest.Name.LocalName.Replace("Request", "")
        Dim vCredentials = vRequest.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "Credentials")
        If vCredentials Is Nothing OrElse mValue(vCredentials, "username") <> pUsername OrElse mValue(vCredentials, "password") <> pPassword Then
            mFault(iContext, "Invalid credentials")
            Return
        End If
        ' Mono's WCF writes (and reads) the bare body element without its namespace: answer in kind.
        Dim vReply As XNamespace = If(vRequest.Name.NamespaceName = "", "", "http://www.fidin.nl/bct/" & vOperation & "Response")
        Select Case vOperation
            Case "getAllProductEANVersions"
                mReply(iContext, New XElement(vReply + "getAllProductEANVersionsResponse",
                    From p In _products.Values Order By p.pEanCode
                    Select New XElement(_types + "product", New XElement(_types + "EANcode", p.pEanCode),
                        New XElement(_types + "internalcode", p.pInternalCode), New XElement(_types + "versienummer", 1), New XElement(_types + "status", 1))))
            Case "getProductInfo"
                Dim vProduct As FidinProduct = Nothing
                Dim vActive = Threading.Interlocked.Increment(_active)
                SyncLock _products
                    _maxActive = Math.Max(_maxActive, vActive)
                End SyncLock
                Threading.Thread.Sleep(20)
                Threading.Interlocked.Decrement(_active)
                If Not _products.TryGetValue(mValue(vRequest, "eancode"), vProduct) Then
                    mFault(iContext, "Unknown EAN " & mValue(vRequest, "eancode"))
                    Return
                End If
                Dim vPair = {mCompleteProduct(vProduct), New XElement(_types + "producent",
                    New XElement(_types + "id", 100 + vProduct.pId), New XElement(_types + "adres", "Dorpsstraat " & vProduct.pId),
                    New XElement(_types + "bedrijfsnaam", vProduct.pProducer), New XElement(_types + "plaats", "Utrecht"))}
                mReply(iContext, New XElement(vReply + "getProductInfoResponse",
                    If(pProductList, CObj(New XElement(_types + "product", vPair)), vPair)))
            Case Else
                mFault(iContext, "Unknown operation " & vOperation)
        End Select
    End Sub

    Private Shared Function mCompleteProduct(iProduct As FidinProduct) As XElement
        Return New XElement(_types + "completeProduct",
            New XAttribute("id", iProduct.pId), New XAttribute("status", 1), New XAttribute("versienummer", 1),
            New XElement(_types + "internalcode", iProduct.pInternalCode),
            New XElement(_types + "eancode", iProduct.pEanCode),
            New XElement(_types + "productnaam", iProduct.pName),
            New XElement(_types + "registratienummer", iProduct.pRegistrationNumber),
            New XElement(_types + "merknaam", New XElement(_types + "naam", iProduct.pBrandName)),
            New XElement(_types + "Repertorium", New XElement(_types + "Onderdelen",
                iProduct.pParts.Select(Function(p, i) New XElement(_types + "Onderdeel", New XAttribute("id", i + 1), New XAttribute("idx", i),
                    New XElement(_types + "naam", p.Split("="c)(0)), New XElement(_types + "value", p.Split("="c)(1)))))))
    End Function

    Private Shared Function mValue(iParent As XElement, iName As String) As String
        Return CStr(iParent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = iName))
    End Function

    Private Overloads Shared Sub mReply(iContext As HttpListenerContext, iBody As XElement)
        mReply(iContext, 200, "text/xml; charset=utf-8", mEnvelope(iBody))
    End Sub

    Private Shared Sub mFault(iContext As HttpListenerContext, iMessage As String)
        mReply(iContext, 500, "text/xml; charset=utf-8", mEnvelope(New XElement(_soap + "Fault",
            New XElement("faultcode", "soap:Client"), New XElement("faultstring", iMessage))))
    End Sub

    Private Shared Function mEnvelope(iContent As XElement) As String
        Return New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", _soap), New XElement(_soap + "Body", iContent)).ToString()
    End Function
End Class

Public Class FidinVetMessage
    Inherits FidinHandler
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/fidin-bct-webservices-3/"
        End Get
    End Property
End Class

Public Class FidinVetMessageV4
    Inherits FidinHandler
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/fidin-bct-webservices-4/"
        End Get
    End Property
End Class

Public Class FidinVetMessageV5
    Inherits FidinHandler
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/fidin-bct-webservices-5/"
        End Get
    End Property
End Class

Public Class FidinVetMessageV6
    Inherits FidinHandler
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/fidin-bct-webservices-6/"
        End Get
    End Property

    Protected Overrides ReadOnly Property pProductList As Boolean
        Get
            Return True
        End Get
    End Property
End Class
