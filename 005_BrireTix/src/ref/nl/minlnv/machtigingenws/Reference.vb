' Client proxy for a SOAP web service with five operations, plus the XML-serializable classes that
' carry its requests and results. A caller fills a request object, sets Url if needed, and calls
' one operation. The SoapHttpClientProtocol base serializes the object with XmlSerializer, posts
' it over HTTP and turns the reply back into the typed response. Each operation can be called
' blocking, or split into a Begin call and a matching End call. The data classes hold no logic and
' check nothing; XML element names, nil handling and element order come from their attributes and
' declaration order.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.machtigingenws
    
    ''' <summary>
    ''' The binding attribute ties this proxy to one named SOAP binding and its namespace. The
    ''' XmlInclude tells the serializer about vastleggenMachtigingenType, the base class of the
    ''' vastleggenMachtigingen request, so that type is known when messages are built.
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MachtigingenWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/machtigingenWS_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMachtigingenType))>  _
    Public Class MachtigingenServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only the service address is set up here; timeouts, credentials and proxy settings keep
        ''' the values from the base class unless the caller changes them before a call.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This is the default endpoint only. The base class reads Url on each call, so
            ' assigning a real address after construction and before the first Invoke or
            ' BeginInvoke is enough to redirect every operation on this instance.
            Me.Url = "http://HOST/bms_v2_0/services/MachtigingenWS"
        End Sub
        
        ''' <summary>
        ''' RPC-style binding with literal use. The empty action string sends an empty SOAPAction
        ''' header, and the empty request and response namespaces leave the wrapper elements
        ''' unqualified. The return value is read from the element named by the XmlElementAttribute
        ''' on the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenMachtigingen(ByVal request As vastleggenMachtigingenRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenMachtigingenResponse")> vastleggenMachtigingenResponseType
            ' Invoke looks up this class's method by the given name to find its SOAP metadata, so
            ' the string must match the method name exactly. It serializes the request, blocks
            ' until the reply arrives and raises SoapException for a SOAP fault or WebException
            ' for transport errors.
            Dim results() As Object = Me.Invoke("vastleggenMachtigingen", New Object() {request})
            ' Element 0 of the result array is the return value. Under Option Strict the CType
            ' throws InvalidCastException if the reply holds another type, and passes Nothing
            ' through when the response element was empty or nil.
            Return CType(results(0),vastleggenMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Starts the same call as vastleggenMachtigingen without blocking. The callback, if given,
        ''' runs when the reply is in, and asyncState comes back through IAsyncResult.AsyncState so
        ''' the caller can match replies to requests.
        ''' </summary>
        Public Function BeginvastleggenMachtigingen(ByVal request As vastleggenMachtigingenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name passed here must be that of the synchronous method, because its
            ' SoapRpcMethodAttribute supplies the message shape used for the async call too.
            Return Me.BeginInvoke("vastleggenMachtigingen", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must get the IAsyncResult returned by BeginvastleggenMachtigingen on this same proxy. It
        ''' blocks until the call ends, and any SOAP fault or transport error from the call is
        ''' raised here rather than in Begin.
        ''' </summary>
        Public Function EndvastleggenMachtigingen(ByVal asyncResult As System.IAsyncResult) As vastleggenMachtigingenResponseType
            ' EndInvoke yields the same object array as Invoke, so the unwrapping below mirrors
            ' the synchronous method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),vastleggenMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Same RPC/literal settings as the other operations; only the operation name, request type
        ''' and response element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function beeindigenMachtigingen(ByVal request As beeindigenMachtigingenRequestType) As <System.Xml.Serialization.XmlElementAttribute("beeindigenMachtigingenResponse")> beeindigenMachtigingenResponseType
            ' The operation name string is passed to Invoke, BeginInvoke and the matching methods,
            ' so renaming the method means changing the string in all three places.
            Dim results() As Object = Me.Invoke("beeindigenMachtigingen", New Object() {request})
            Return CType(results(0),beeindigenMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Async start of beeindigenMachtigingen; pair it with EndbeeindigenMachtigingen and the
        ''' IAsyncResult returned here.
        ''' </summary>
        Public Function BeginbeeindigenMachtigingen(ByVal request As beeindigenMachtigingenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("beeindigenMachtigingen", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginbeeindigenMachtigingen is done, then casts element
        ''' 0 just as the synchronous form does; faults surface here.
        ''' </summary>
        Public Function EndbeeindigenMachtigingen(ByVal asyncResult As System.IAsyncResult) As beeindigenMachtigingenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),beeindigenMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Same binding settings as the other operations; the reply element is expected under the
        ''' name rdplnMachtigingenResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function rdplnMachtigingen(ByVal request As rdplnMachtigingenRequestType) As <System.Xml.Serialization.XmlElementAttribute("rdplnMachtigingenResponse")> rdplnMachtigingenResponseType
            ' One request object is sent as the only RPC parameter; element 0 of the results is
            ' the typed reply.
            Dim results() As Object = Me.Invoke("rdplnMachtigingen", New Object() {request})
            Return CType(results(0),rdplnMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of rdplnMachtigingen; the IAsyncResult it returns is the only handle
        ''' EndrdplnMachtigingen accepts.
        ''' </summary>
        Public Function BeginrdplnMachtigingen(ByVal request As rdplnMachtigingenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("rdplnMachtigingen", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the async rdplnMachtigingen call; a fault raised by the service comes out as
        ''' an exception from this method, not from the Begin call.
        ''' </summary>
        Public Function EndrdplnMachtigingen(ByVal asyncResult As System.IAsyncResult) As rdplnMachtigingenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),rdplnMachtigingenResponseType)
        End Function
        
        ''' <summary>
        ''' Same binding settings; the reply is read from the element
        ''' rdplnHoudersWaarvoorGemachtigdResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function rdplnHoudersWaarvoorGemachtigd(ByVal request As rdplnHoudersWaarvoorGemachtigdRequestType) As <System.Xml.Serialization.XmlElementAttribute("rdplnHoudersWaarvoorGemachtigdResponse")> rdplnHoudersWaarvoorGemachtigdResponseType
            ' Blocking call; the name string must stay equal to the method name for the base class
            ' to find this method's attributes.
            Dim results() As Object = Me.Invoke("rdplnHoudersWaarvoorGemachtigd", New Object() {request})
            Return CType(results(0),rdplnHoudersWaarvoorGemachtigdResponseType)
        End Function
        
        ''' <summary>
        ''' Async start of rdplnHoudersWaarvoorGemachtigd; the callback runs when the reply is in
        ''' and gets the same IAsyncResult.
        ''' </summary>
        Public Function BeginrdplnHoudersWaarvoorGemachtigd(ByVal request As rdplnHoudersWaarvoorGemachtigdRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("rdplnHoudersWaarvoorGemachtigd", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the async rdplnHoudersWaarvoorGemachtigd call and returns its typed reply.
        ''' </summary>
        Public Function EndrdplnHoudersWaarvoorGemachtigd(ByVal asyncResult As System.IAsyncResult) As rdplnHoudersWaarvoorGemachtigdResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),rdplnHoudersWaarvoorGemachtigdResponseType)
        End Function
        
        ''' <summary>
        ''' The method is named rdplgnMEUBNWaarvoorGemachtigd while its request and response types
        ''' and the response element use rdplnMEUBN. The method name is what Invoke looks up, so it
        ''' must match the strings below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function rdplgnMEUBNWaarvoorGemachtigd(ByVal request As rdplnMEUBNWaarvoorGemachtigdRequestType) As <System.Xml.Serialization.XmlElementAttribute("rdplnMEUBNWaarvoorGemachtigdResponse")> rdplnMEUBNWaarvoorGemachtigdResponseType
            ' The string matches this method's own name, which is what lets Invoke find the
            ' SoapRpcMethodAttribute above. The response type inherits the request type, so the
            ' reply also carries every selection field of the request.
            Dim results() As Object = Me.Invoke("rdplgnMEUBNWaarvoorGemachtigd", New Object() {request})
            Return CType(results(0),rdplnMEUBNWaarvoorGemachtigdResponseType)
        End Function
        
        Public Function BeginrdplgnMEUBNWaarvoorGemachtigd(ByVal request As rdplnMEUBNWaarvoorGemachtigdRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async start; it uses the same operation name string as the synchronous call, so both
            ' forms produce the same message.
            Return Me.BeginInvoke("rdplgnMEUBNWaarvoorGemachtigd", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginrdplgnMEUBNWaarvoorGemachtigd; it blocks until done and returns the reply
        ''' with its processing result and any meldingeenheidgegevens entries.
        ''' </summary>
        Public Function EndrdplgnMEUBNWaarvoorGemachtigd(ByVal asyncResult As System.IAsyncResult) As rdplnMEUBNWaarvoorGemachtigdResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),rdplnMEUBNWaarvoorGemachtigdResponseType)
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for vastleggenMachtigingen. Members from the base vastleggenMachtigingenType
    ''' are serialized first, then the machtiging elements declared here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class vastleggenMachtigingenRequestType
        Inherits vastleggenMachtigingenType
        
        ''' <summary>
        ''' Array of entries to send; Nothing and an empty array both produce no machtiging elements
        ''' at all.
        ''' </summary>
        Private machtigingField() As machtigingVastleggenType
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each entry as a repeated machtiging element with
        ''' no wrapper element around them; order in the array is order in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("machtiging")>  _
        Public Property machtiging() As machtigingVastleggenType()
            Get
                Return Me.machtigingField
            End Get
            Set
                Me.machtigingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in a vastleggenMachtigingen request. The XmlInclude lets the serializer recognize
    ''' machtigingVastleggenResponseType objects where this type is expected. All values are plain
    ''' strings, so dates and numbers pass through unparsed in whatever form the caller puts in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(machtigingVastleggenResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class machtigingVastleggenType
        
        ''' <summary>
        ''' Backing fields are serialized through their public properties, in declaration order, so
        ''' reordering properties changes element order in the message.
        ''' </summary>
        Private relatienummerHouderField As String
        
        Private houderIdAlternatiefField As String
        
        Private houderIdAlternatiefTypeField As String
        
        Private relatienummerGemachtigdeField As String
        
        Private postcodeField As String
        
        Private huisnummerField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private typeMachtigingField As String
        
        Private codeOvereenkomstField As String
        
        Private verklaringIndicatorField As String
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value go out as an empty element marked xsi:nil="true"
        ''' instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property houderIdAlternatief() As String
            Get
                Return Me.houderIdAlternatiefField
            End Get
            Set
                Me.houderIdAlternatiefField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property houderIdAlternatiefType() As String
            Get
                Return Me.houderIdAlternatiefTypeField
            End Get
            Set
                Me.houderIdAlternatiefTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable here, so a Nothing value leaves this element out of the message entirely;
        ''' the same holds for datumIngang and typeMachtiging below.
        ''' </summary>
        Public Property relatienummerGemachtigde() As String
            Get
                Return Me.relatienummerGemachtigdeField
            End Get
            Set
                Me.relatienummerGemachtigdeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set
                Me.huisnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-form string; no date format is checked or applied before sending.
        ''' </summary>
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable element: Nothing is sent as nil, unlike datumIngang above, which is omitted
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML when Nothing, as it has no IsNullable setting.
        ''' </summary>
        Public Property typeMachtiging() As String
            Get
                Return Me.typeMachtigingField
            End Get
            Set
                Me.typeMachtigingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeOvereenkomst() As String
            Get
                Return Me.codeOvereenkomstField
            End Get
            Set
                Me.codeOvereenkomstField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property verklaringIndicator() As String
            Get
                Return Me.verklaringIndicatorField
            End Get
            Set
                Me.verklaringIndicatorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two-part postal code as used inside adresType; both parts are strings and both go out as nil
    ''' when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class postcodeType
        
        Private plaatsCodeField As String
        
        Private lettercodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property plaatsCode() As String
            Get
                Return Me.plaatsCodeField
            End Get
            Set
                Me.plaatsCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property lettercode() As String
            Get
                Return Me.lettercodeField
            End Get
            Set
                Me.lettercodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Address block used by beheerdergegevensType. It has both a foreign postcode string and a
    ''' structured postcode object; nothing here enforces that only one of them is filled.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class adresType
        
        Private straatnaamField As String
        
        Private huisnummerField As String
        
        Private huisnummerToevoegingField As String
        
        Private plaatsnaamField As String
        
        Private landcodeField As String
        
        Private postcodeBuitenlandsField As String
        
        ''' <summary>
        ''' Held as a nested object rather than a string, so it serializes as a child element with
        ''' its own plaatsCode and lettercode children.
        ''' </summary>
        Private postcodeField As postcodeType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property straatnaam() As String
            Get
                Return Me.straatnaamField
            End Get
            Set
                Me.straatnaamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set
                Me.huisnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property huisnummerToevoeging() As String
            Get
                Return Me.huisnummerToevoegingField
            End Get
            Set
                Me.huisnummerToevoegingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property plaatsnaam() As String
            Get
                Return Me.plaatsnaamField
            End Get
            Set
                Me.plaatsnaamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postcodeBuitenlands() As String
            Get
                Return Me.postcodeBuitenlandsField
            End Get
            Set
                Me.postcodeBuitenlandsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable, so when Nothing the postcode element is left out, while each string
        ''' property of this class is written as nil.
        ''' </summary>
        Public Property postcode() As postcodeType
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data about one beheerder, returned inside meldingeenheidgegevensType. Dates, including
    ''' geboortedatum, stay strings and are not parsed here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class beheerdergegevensType
        
        Private beheerderIdField As String
        
        Private relatienummerBeheerderField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' Nested address object; read code must check it for Nothing before reaching into it.
        ''' </summary>
        Private adresField As adresType
        
        Private geboortedatumField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property beheerderId() As String
            Get
                Return Me.beheerderIdField
            End Get
            Set
                Me.beheerderIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerBeheerder() As String
            Get
                Return Me.relatienummerBeheerderField
            End Get
            Set
                Me.relatienummerBeheerderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without IsNullable, a missing adres element in a reply leaves this property Nothing
        ''' rather than an empty adresType.
        ''' </summary>
        Public Property adres() As adresType
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data for one stal under a diersoortgegevens entry. Capacity, surfaces and construction year
    ''' are strings, so any numeric use needs the caller to parse them and handle empty or nil
    ''' values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class stalgegevensType
        
        Private stalkenmerkenIdField As String
        
        Private stalnummerField As String
        
        Private meldingeenheidProductiedoelIdField As String
        
        Private houderijvormField As String
        
        ''' <summary>
        ''' Kept as text: a value like "120" must be converted by the caller, and Nothing means the
        ''' element was nil or absent in the reply.
        ''' </summary>
        Private maximaleCapaciteitField As String
        
        Private oppervlakteOpgegevenField As String
        
        Private toelichtingOppervlakteOpgegevenField As String
        
        Private oppervlakteGeconstateerdField As String
        
        Private toelichtingOppervlakteGeconstateerdField As String
        
        Private datumVerbouwingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private stalIdField As String
        
        Private pandIdBAGField As String
        
        Private stalBouwjaarField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property stalkenmerkenId() As String
            Get
                Return Me.stalkenmerkenIdField
            End Get
            Set
                Me.stalkenmerkenIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property stalnummer() As String
            Get
                Return Me.stalnummerField
            End Get
            Set
                Me.stalnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The one property in this class without IsNullable; when Nothing it is omitted on output,
        ''' while the others are written as nil.
        ''' </summary>
        Public Property meldingeenheidProductiedoelId() As String
            Get
                Return Me.meldingeenheidProductiedoelIdField
            End Get
            Set
                Me.meldingeenheidProductiedoelIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property houderijvorm() As String
            Get
                Return Me.houderijvormField
            End Get
            Set
                Me.houderijvormField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maximaleCapaciteit() As String
            Get
                Return Me.maximaleCapaciteitField
            End Get
            Set
                Me.maximaleCapaciteitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property oppervlakteOpgegeven() As String
            Get
                Return Me.oppervlakteOpgegevenField
            End Get
            Set
                Me.oppervlakteOpgegevenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toelichtingOppervlakteOpgegeven() As String
            Get
                Return Me.toelichtingOppervlakteOpgegevenField
            End Get
            Set
                Me.toelichtingOppervlakteOpgegevenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property oppervlakteGeconstateerd() As String
            Get
                Return Me.oppervlakteGeconstateerdField
            End Get
            Set
                Me.oppervlakteGeconstateerdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toelichtingOppervlakteGeconstateerd() As String
            Get
                Return Me.toelichtingOppervlakteGeconstateerdField
            End Get
            Set
                Me.toelichtingOppervlakteGeconstateerdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumVerbouwing() As String
            Get
                Return Me.datumVerbouwingField
            End Get
            Set
                Me.datumVerbouwingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property stalId() As String
            Get
                Return Me.stalIdField
            End Get
            Set
                Me.stalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pandIdBAG() As String
            Get
                Return Me.pandIdBAGField
            End Get
            Set
                Me.pandIdBAGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property stalBouwjaar() As String
            Get
                Return Me.stalBouwjaarField
            End Get
            Set
                Me.stalBouwjaarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One diersoort block under a meldingeenheid, with its own nested stalgegevens list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class diersoortgegevensType
        
        Private meldingeenheidProductiedoelIdField As String
        
        ''' <summary>
        ''' Nullable(Of Integer): a nil or missing element reads back as no value, and HasValue must
        ''' be checked before use.
        ''' </summary>
        Private dierSoortField As System.Nullable(Of Integer)
        
        Private productiedoelField As String
        
        Private registratienummerInrichtingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Nested list of stal data; Nothing when the reply holds no stalgegevens elements.
        ''' </summary>
        Private stalgegevensField() As stalgegevensType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidProductiedoelId() As String
            Get
                Return Me.meldingeenheidProductiedoelIdField
            End Get
            Set
                Me.meldingeenheidProductiedoelIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productiedoel() As String
            Get
                Return Me.productiedoelField
            End Get
            Set
                Me.productiedoelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registratienummerInrichting() As String
            Get
                Return Me.registratienummerInrichtingField
            End Get
            Set
                Me.registratienummerInrichtingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated stalgegevens elements with no wrapper element are gathered into this array on
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("stalgegevens")>  _
        Public Property stalgegevens() As stalgegevensType()
            Get
                Return Me.stalgegevensField
            End Get
            Set
                Me.stalgegevensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One meldingeenheid in an rdplnMEUBNWaarvoorGemachtigd reply, with optional lists of
    ''' diersoort and beheerder data beneath it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class meldingeenheidgegevensType
        
        ''' <summary>
        ''' The field is named mEnummerField but the XML element takes the property name MEnummer,
        ''' so the property name must stay unchanged to keep the wire format.
        ''' </summary>
        Private mEnummerField As String
        
        Private adresOmsMEField As String
        
        Private postcodeMEField As String
        
        Private plaatsnaamMEField As String
        
        Private xCoordinaatField As String
        
        Private yCoordinaatField As String
        
        Private pandIdBagField As String
        
        Private typeBedrijfsvestigingField As String
        
        Private relatienummerHouderField As String
        
        Private naamHouderField As String
        
        Private diersoortgegevensField() As diersoortgegevensType
        
        Private beheerdergegevensField() As beheerdergegevensType
        
        ''' <summary>
        ''' Element name comes from the property name, MEnummer, matched case-sensitively against
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MEnummer() As String
            Get
                Return Me.mEnummerField
            End Get
            Set
                Me.mEnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property adresOmsME() As String
            Get
                Return Me.adresOmsMEField
            End Get
            Set
                Me.adresOmsMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postcodeME() As String
            Get
                Return Me.postcodeMEField
            End Get
            Set
                Me.postcodeMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property plaatsnaamME() As String
            Get
                Return Me.plaatsnaamMEField
            End Get
            Set
                Me.plaatsnaamMEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coordinates are kept as strings; any numeric use needs parsing by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property xCoordinaat() As String
            Get
                Return Me.xCoordinaatField
            End Get
            Set
                Me.xCoordinaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property yCoordinaat() As String
            Get
                Return Me.yCoordinaatField
            End Get
            Set
                Me.yCoordinaatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pandIdBag() As String
            Get
                Return Me.pandIdBagField
            End Get
            Set
                Me.pandIdBagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property typeBedrijfsvestiging() As String
            Get
                Return Me.typeBedrijfsvestigingField
            End Get
            Set
                Me.typeBedrijfsvestigingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamHouder() As String
            Get
                Return Me.naamHouderField
            End Get
            Set
                Me.naamHouderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated diersoortgegevens elements are read into this array, which is Nothing when the
        ''' reply has none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoortgegevens")>  _
        Public Property diersoortgegevens() As diersoortgegevensType()
            Get
                Return Me.diersoortgegevensField
            End Get
            Set
                Me.diersoortgegevensField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat list handling as diersoortgegevens; whether this list is filled is not decided
        ''' here and may depend on indBeheerderGegevens in the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("beheerdergegevens")>  _
        Public Property beheerdergegevens() As beheerdergegevensType()
            Get
                Return Me.beheerdergegevensField
            End Get
            Set
                Me.beheerdergegevensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Selection criteria for rdplgnMEUBNWaarvoorGemachtigd. The XmlInclude lets the serializer
    ''' handle the derived response type, which extends this class, wherever this type appears.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnMEUBNWaarvoorGemachtigdResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class rdplnMEUBNWaarvoorGemachtigdRequestType
        
        ''' <summary>
        ''' All but requestID are nullable elements, so unset criteria are still written out, as nil
        ''' elements.
        ''' </summary>
        Private requestIDField As String
        
        Private selRelatienummerHouderField As String
        
        Private selMeldingeenheidField As String
        
        Private selPostcodePlaatscodeMEField As String
        
        Private selPostcodeLettercodeMEField As String
        
        Private selHuisnummerMEField As String
        
        Private selTypeBedrijfsvestigingField As String
        
        ''' <summary>
        ''' Array of nullable integers, so several diersoort values can be selected at once. Each
        ''' entry becomes its own selDierSoort element, and an entry without a value is written as
        ''' nil.
        ''' </summary>
        Private selDierSoortField() As System.Nullable(Of Integer)
        
        Private selPeildatumField As String
        
        Private selPeildatumHoogField As String
        
        Private indStalGegevensField As String
        
        Private indBeheerderGegevensField As String
        
        Private indPubliekeTaakField As String
        
        ''' <summary>
        ''' Nullable count; when HasValue is False the element is sent as nil rather than as 0.
        ''' </summary>
        Private aantalField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The only selection field without IsNullable, so a Nothing requestID is left out of the
        ''' XML.
        ''' </summary>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMeldingeenheid() As String
            Get
                Return Me.selMeldingeenheidField
            End Get
            Set
                Me.selMeldingeenheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPostcodePlaatscodeME() As String
            Get
                Return Me.selPostcodePlaatscodeMEField
            End Get
            Set
                Me.selPostcodePlaatscodeMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPostcodeLettercodeME() As String
            Get
                Return Me.selPostcodeLettercodeMEField
            End Get
            Set
                Me.selPostcodeLettercodeMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selHuisnummerME() As String
            Get
                Return Me.selHuisnummerMEField
            End Get
            Set
                Me.selHuisnummerMEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selTypeBedrijfsvestiging() As String
            Get
                Return Me.selTypeBedrijfsvestigingField
            End Get
            Set
                Me.selTypeBedrijfsvestigingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is given explicitly, so each array entry is written as a selDierSoort
        ''' element with no wrapper element around the list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("selDierSoort", IsNullable:=true)>  _
        Public Property selDierSoort() As System.Nullable(Of Integer)()
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPeildatum() As String
            Get
                Return Me.selPeildatumField
            End Get
            Set
                Me.selPeildatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selPeildatumHoog() As String
            Get
                Return Me.selPeildatumHoogField
            End Get
            Set
                Me.selPeildatumHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indStalGegevens() As String
            Get
                Return Me.indStalGegevensField
            End Get
            Set
                Me.indStalGegevensField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indBeheerderGegevens() As String
            Get
                Return Me.indBeheerderGegevensField
            End Get
            Set
                Me.indBeheerderGegevensField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indPubliekeTaak() As String
            Get
                Return Me.indPubliekeTaakField
            End Get
            Set
                Me.indPubliekeTaakField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value such as 50 is sent as 50; Nothing goes out as nil and leaves any limit to the
        ''' service.
        ''' </summary>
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
    ''' Reply for rdplgnMEUBNWaarvoorGemachtigd. Because it inherits the request type, the inherited
    ''' selection fields are read first, followed by the processing result and the list of
    ''' meldingeenheidgegevens.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class rdplnMEUBNWaarvoorGemachtigdResponseType
        Inherits rdplnMEUBNWaarvoorGemachtigdRequestType
        
        ''' <summary>
        ''' Status block of the reply; it lives in a different XML type namespace from the other
        ''' classes here.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingeenheidgegevensField() As meldingeenheidgegevensType
        
        ''' <summary>
        ''' Omitted when Nothing, so a reply without this element leaves the property Nothing, and
        ''' callers must check it before reading success or error fields.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat list of meldingeenheidgegevens elements; Nothing when the reply contains no
        ''' matches.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidgegevens")>  _
        Public Property meldingeenheidgegevens() As meldingeenheidgegevensType()
            Get
                Return Me.meldingeenheidgegevensField
            End Get
            Set
                Me.meldingeenheidgegevensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Processing status shared by replies: an error code and message, a kind-of-error indicator
    ''' and a success indicator, all as strings. Its type namespace differs from the other classes
    ''' in this file, so it must stay as it is for replies to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>  _
    Public Class verwerkingsresultaatType
        
        Private foutcodeField As String
        
        Private foutmeldingField As String
        
        Private soortFoutIndicatorField As String
        
        Private succesIndicatorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set
                Me.foutcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text and not converted to Boolean, so callers compare it against the service's
        ''' own indicator values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Description of one machtiging with a type, begin and end date strings and a nested
    ''' overeenkomst object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class machtigingType
        
        Private typeMachtigingField As String
        
        Private beginDatumField As String
        
        Private eindDatumField As String
        
        Private overeenkomstField As overeenkomstType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property typeMachtiging() As String
            Get
                Return Me.typeMachtigingField
            End Get
            Set
                Me.typeMachtigingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property beginDatum() As String
            Get
                Return Me.beginDatumField
            End Get
            Set
                Me.beginDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eindDatum() As String
            Get
                Return Me.eindDatumField
            End Get
            Set
                Me.eindDatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable, so this nested object is omitted when Nothing and reads back as Nothing
        ''' when the element is absent.
        ''' </summary>
        Public Property overeenkomst() As overeenkomstType
            Get
                Return Me.overeenkomstField
            End Get
            Set
                Me.overeenkomstField = value
            End Set
        End Property
    End Class
End Namespace
