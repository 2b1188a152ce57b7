' Calls a SOAP web service over HTTP for two lookups, raadplegenDieren and raadplegenDierDetails,
' and defines XML-serializable classes for their request and reply data. DierenServiceService
' relies on SoapHttpClientProtocol: each call names the operation, passes the request object as
' the only parameter, lets XmlSerializer turn it into the SOAP body, and casts the first returned
' object to the reply type. dierenRequestType carries the selection fields of a raadplegenDieren
' call, and overigeDierenType groups one dierDetails record with arrays of related records. The
' data classes hold no logic; their attributes decide element names, XML namespaces and how
' Nothing is written.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dierenws
    
    ''' <summary>
    ''' WebServiceBinding names the SOAP binding and its namespace, which the method attributes
    ''' below rely on. DesignerCategory "code" makes the class open in code view instead of a
    ''' designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DierenWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/dierenWS_v2_0")>  _
    Public Class DierenServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sets a fixed default Url. To reach another server, set Url on the instance before the
        ''' first call, together with any Timeout or Credentials.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://HOST/bms_v2_0/services/DierenWS"
        End Sub
        
        ''' <summary>
        ''' RPC style with Literal use, an empty SOAPAction and empty request and response
        ''' namespaces; the XmlElement on the return value names the reply element dierenResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenDieren(ByVal request As dierenRequestType) As <System.Xml.Serialization.XmlElementAttribute("dierenResponse")> dierenResponseType
            ' Invoke looks up this method by the given name on the class, so the string must stay
            ' equal to the method name. The call blocks until the reply arrives, and a SOAP fault
            ' is raised as SoapException.
            Dim results() As Object = Me.Invoke("raadplegenDieren", New Object() {request})
            ' results(0) holds the return value: Nothing passes through CType as Nothing, and any
            ' other type throws InvalidCastException.
            Return CType(results(0),dierenResponseType)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; callback runs when it completes, and
        ''' asyncState comes back through the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function BeginraadplegenDieren(ByVal request As dierenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenDieren", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginraadplegenDieren; it blocks if the call has not
        ''' finished yet and rethrows any error raised by it.
        ''' </summary>
        Public Function EndraadplegenDieren(ByVal asyncResult As System.IAsyncResult) As dierenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),dierenResponseType)
        End Function
        
        ''' <summary>
        ''' Same RPC literal settings as raadplegenDieren, with the reply element named
        ''' dierDetailsResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenDierDetails(ByVal request As dierDetailsRequestType) As <System.Xml.Serialization.XmlElementAttribute("dierDetailsResponse")> dierDetailsResponseType
            ' The operation name string must match this method name for Invoke to find it.
            Dim results() As Object = Me.Invoke("raadplegenDierDetails", New Object() {request})
            Return CType(results(0),dierDetailsResponseType)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of raadplegenDierDetails; pair it with EndraadplegenDierDetails.
        ''' </summary>
        Public Function BeginraadplegenDierDetails(ByVal request As dierDetailsRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenDierDetails", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until completion and casts results(0) exactly as the synchronous form does.
        ''' </summary>
        Public Function EndraadplegenDierDetails(ByVal asyncResult As System.IAsyncResult) As dierDetailsResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),dierDetailsResponseType)
        End Function
    End Class
    
    ''' <summary>
    ''' XmlInclude makes XmlSerializer aware of dierenResponseType whenever it handles this type, so
    ''' that type can appear where dierenRequestType is expected. XmlType places the class in the
    ''' types namespace given in the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(dierenResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v2_0")>  _
    Public Class dierenRequestType
        
        ''' <summary>
        ''' requestID has no IsNullable element attribute, so a Nothing value leaves the element out
        ''' of the request.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Nullable Integer: with IsNullable set on its property, Nothing is written as an element
        ''' marked xsi:nil rather than omitted.
        ''' </summary>
        Private selDierSoortField As System.Nullable(Of Integer)
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selRelatienummerHouderField As String
        
        Private selMeldingeenheidField As String
        
        Private selDierOorspronkelijkeIDField As String
        
        ''' <summary>
        ''' Dates are kept as plain strings; nothing here formats or checks them, so the caller must
        ''' supply the exact text the service accepts.
        ''' </summary>
        Private selPeilDatumField As String
        
        Private selPeilDatumHoogField As String
        
        Private selDierWerknummerField As String
        
        Private selDierWerknummerHoogField As String
        
        Private selMoederLandcodeField As String
        
        Private selMoederLevensnummerField As String
        
        Private selGeboorteDatumLaagField As String
        
        Private selGeboorteDatumHoogField As String
        
        Private selDierGeslachtField As String
        
        Private selVlagsoortCodeRedenField As String
        
        ''' <summary>
        ''' The ind fields are strings as well, and their allowed values are not checked here.
        ''' </summary>
        Private indDierMetVlagOverslaanField As String
        
        Private indExportwaardigheidField As String
        
        Private selCodeExportwaardigheidField As String
        
        ''' <summary>
        ''' aantal is also a nullable Integer, written as an xsi:nil element when it holds no value.
        ''' </summary>
        Private aantalField As System.Nullable(Of Integer)
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write a Nothing value as an empty element with
        ''' xsi:nil="true"; without it, as for requestID, selRelatienummerHouder and
        ''' selMeldingeenheid, the element is simply omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable attribute, so leaving this Nothing drops the element from the request.
        ''' </summary>
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also lacks IsNullable, so a Nothing value is omitted instead of being sent as nil.
        ''' </summary>
        Public Property selMeldingeenheid() As String
            Get
                Return Me.selMeldingeenheidField
            End Get
            Set
                Me.selMeldingeenheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierOorspronkelijkeID() As String
            Get
                Return Me.selDierOorspronkelijkeIDField
            End Get
            Set
                Me.selDierOorspronkelijkeIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPeilDatum() As String
            Get
                Return Me.selPeilDatumField
            End Get
            Set
                Me.selPeilDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPeilDatumHoog() As String
            Get
                Return Me.selPeilDatumHoogField
            End Get
            Set
                Me.selPeilDatumHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierWerknummerHoog() As String
            Get
                Return Me.selDierWerknummerHoogField
            End Get
            Set
                Me.selDierWerknummerHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMoederLandcode() As String
            Get
                Return Me.selMoederLandcodeField
            End Get
            Set
                Me.selMoederLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMoederLevensnummer() As String
            Get
                Return Me.selMoederLevensnummerField
            End Get
            Set
                Me.selMoederLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selGeboorteDatumLaag() As String
            Get
                Return Me.selGeboorteDatumLaagField
            End Get
            Set
                Me.selGeboorteDatumLaagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selGeboorteDatumHoog() As String
            Get
                Return Me.selGeboorteDatumHoogField
            End Get
            Set
                Me.selGeboorteDatumHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierGeslacht() As String
            Get
                Return Me.selDierGeslachtField
            End Get
            Set
                Me.selDierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selVlagsoortCodeReden() As String
            Get
                Return Me.selVlagsoortCodeRedenField
            End Get
            Set
                Me.selVlagsoortCodeRedenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indDierMetVlagOverslaan() As String
            Get
                Return Me.indDierMetVlagOverslaanField
            End Get
            Set
                Me.indDierMetVlagOverslaanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indExportwaardigheid() As String
            Get
                Return Me.indExportwaardigheidField
            End Get
            Set
                Me.indExportwaardigheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selCodeExportwaardigheid() As String
            Get
                Return Me.selCodeExportwaardigheidField
            End Get
            Set
                Me.selCodeExportwaardigheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantal() As System.Nullable(Of Integer)
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups a single dierDetails record with six arrays of related records, all serialized into
    ''' the same types namespace as dierenRequestType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v2_0")>  _
    Public Class overigeDierenType
        
        ''' <summary>
        ''' Without an element attribute, XmlSerializer uses the property name dierDetails as the
        ''' element name.
        ''' </summary>
        Private dierDetailsField As dierDetailsType
        
        Private dierDetailsVerblijfplaatsenField() As dierDetailsVerblijfplaatsenType
        
        Private dierBuitenlandseVerblijvenField() As dierBuitenlandseVerblijvenType
        
        Private dierVlaggenField() As dierDetailsVlaggenType
        
        Private dierNakomelingenField() As dierDetailsNakomelingenType
        
        Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType
        
        Private paspoortGegevensField() As paspoortGegevensType
        
        Public Property dierDetails() As dierDetailsType
            Get
                Return Me.dierDetailsField
            End Get
            Set
                Me.dierDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as a repeated sibling element with this
        ''' name and no wrapper element. A Nothing array writes nothing, and a reply without such
        ''' elements can leave the array Nothing, so check it before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierDetailsVerblijfplaatsen")>  _
        Public Property dierDetailsVerblijfplaatsen() As dierDetailsVerblijfplaatsenType()
            Get
                Return Me.dierDetailsVerblijfplaatsenField
            End Get
            Set
                Me.dierDetailsVerblijfplaatsenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat repeated-element layout as dierDetailsVerblijfplaatsen; the array may be
        ''' Nothing when no such elements are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierBuitenlandseVerblijven")>  _
        Public Property dierBuitenlandseVerblijven() As dierBuitenlandseVerblijvenType()
            Get
                Return Me.dierBuitenlandseVerblijvenField
            End Get
            Set
                Me.dierBuitenlandseVerblijvenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the attribute, dierVlaggen, not from the item type
        ''' dierDetailsVlaggenType, so renaming the property keeps the XML unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierVlaggen")>  _
        Public Property dierVlaggen() As dierDetailsVlaggenType()
            Get
                Return Me.dierVlaggenField
            End Get
            Set
                Me.dierVlaggenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items are read from repeated dierNakomelingen elements of type
        ''' dierDetailsNakomelingenType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierNakomelingen")>  _
        Public Property dierNakomelingen() As dierDetailsNakomelingenType()
            Get
                Return Me.dierNakomelingenField
            End Get
            Set
                Me.dierNakomelingenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated opmerkingenExportwaardigheid elements fill this array; it may be Nothing when
        ''' none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("opmerkingenExportwaardigheid")>  _
        Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
            Get
                Return Me.opmerkingenExportwaardigheidField
            End Get
            Set
                Me.opmerkingenExportwaardigheidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated paspoortGegevens elements fill this array, following the same Nothing rule as
        ''' the other arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paspoortGegevens")>  _
        Public Property paspoortGegevens() As paspoortGegevensType()
            Get
                Return Me.paspoortGegevensField
            End Get
            Set
                Me.paspoortGegevensField = value
            End Set
        End Property
    End Class
End Namespace
