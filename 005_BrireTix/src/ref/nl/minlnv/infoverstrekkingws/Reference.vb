' Declares a SOAP client proxy built on SoapHttpClientProtocol, together with the XmlSerializer
' data classes its calls exchange. Each remote operation appears as a blocking method plus a
' Begin/End pair. All three pass the single request object to the base Invoke or BeginInvoke under
' the operation name, then cast element 0 of the returned array to the matching response class.
' Each response class declared here inherits its request class and adds a
' verwerkingsresultaatType, and two of them also add a repeated record array. As a result, a
' response object also exposes all request properties. The data classes hold no logic, and
' attributes alone decide their XML shape.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.infoverstrekkingws
    
    ''' <summary>
    ''' The XmlInclude attribute registers vastlAanvInfoProdType, the base of
    ''' vastlAanvInfoProdRequestType, with the serializer so it can be recognised through xsi:type.
    ''' WebServiceBinding names the binding whose operations this class calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="InfoverstrekkingWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/infoverstrekkingWS_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastlAanvInfoProdType))>  _
    Public Class InfoverstrekkingServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The endpoint is only a default set at construction. Every call reads Url when it runs,
        ''' so assigning Url after New and before the first call redirects all operations.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://hobos-uat.minlnv.nl:7004/bms_v2_0/services/InfoverstrekkingWS"
        End Sub
        
        ''' <summary>
        ''' SoapRpcMethod sends an RPC-style body whose wrapper element is named after the
        ''' operation. The empty action gives an empty SOAPAction header, the empty namespaces leave
        ''' the wrapper elements unqualified, and Literal writes parameters by their XML types
        ''' instead of SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenAanvraagInformatieproduct(ByVal request As vastlAanvInfoProdRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenAanvraagInformatieproductResponse")> vastlAanvInfoProdResponseType
            ' The string given to Invoke must equal this method's own name. The base class uses
            ' that name to find the method and its attributes by reflection, so renaming one
            ' without the other fails at run time.
            Dim results() As Object = Me.Invoke("vastleggenAanvraagInformatieproduct", New Object() {request})
            ' Invoke returns the return value first, followed by any out values. CType throws
            ' InvalidCastException if the deserialized object has another type, and passes Nothing
            ' through unchanged.
            Return CType(results(0),vastlAanvInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' This starts the same call without blocking and returns an IAsyncResult. The callback
        ''' runs when the call completes, and asyncState comes back on that result untouched for the
        ''' caller's own use.
        ''' </summary>
        Public Function BeginvastleggenAanvraagInformatieproduct(ByVal request As vastlAanvInfoProdRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("vastleggenAanvraagInformatieproduct", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass in the IAsyncResult from BeginvastleggenAanvraagInformatieproduct. EndInvoke blocks
        ''' until the call finishes and rethrows any SOAP fault or transport error, and only then is
        ''' element 0 cast.
        ''' </summary>
        Public Function EndvastleggenAanvraagInformatieproduct(ByVal asyncResult As System.IAsyncResult) As vastlAanvInfoProdResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),vastlAanvInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' This follows the same blocking/Begin/End pattern as the operation above; only the
        ''' operation name and the request and response classes differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenInformatieproduct(ByVal request As raadpInfoProdRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenInformatieproductResponse")> raadpInfoProdResponseType
            ' The name string must again match this method's name exactly, because Invoke locates
            ' the method metadata by it.
            Dim results() As Object = Me.Invoke("raadplegenInformatieproduct", New Object() {request})
            Return CType(results(0),raadpInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' Any error surfaces only when EndraadplegenInformatieproduct is called, not here.
        ''' </summary>
        Public Function BeginraadplegenInformatieproduct(ByVal request As raadpInfoProdRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenInformatieproduct", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this twice for one IAsyncResult, or with a result from a different Begin method,
        ''' is not a supported use of the base EndInvoke.
        ''' </summary>
        Public Function EndraadplegenInformatieproduct(ByVal asyncResult As System.IAsyncResult) As raadpInfoProdResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' Same RPC literal settings as the other operations. The request is the only parameter, so
        ''' the results array holds just the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenOntvangstadressen(ByVal request As raadpOntvangstAdressenRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenOntvangstadressenResponse")> raadpOntvangstAdressenResponseType
            ' Invoke serializes the request, posts it to Url, and blocks until the response has
            ' been read and deserialized.
            Dim results() As Object = Me.Invoke("raadplegenOntvangstadressen", New Object() {request})
            Return CType(results(0),raadpOntvangstAdressenResponseType)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for raadplegenOntvangstadressen. The callback and state are
        ''' handed straight to BeginInvoke.
        ''' </summary>
        Public Function BeginraadplegenOntvangstadressen(ByVal request As raadpOntvangstAdressenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenOntvangstadressen", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginraadplegenOntvangstadressen, because the cast below
        ''' expects raadpOntvangstAdressenResponseType.
        ''' </summary>
        Public Function EndraadplegenOntvangstadressen(ByVal asyncResult As System.IAsyncResult) As raadpOntvangstAdressenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpOntvangstAdressenResponseType)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other operations. Here the request is raadpAanvInfoProdRequestType
        ''' and the response is raadpAanvInfoProdResponseType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenAanvraagInformatieproduct(ByVal request As raadpAanvInfoProdRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenAanvraagInformatieproductResponse")> raadpAanvInfoProdResponseType
            ' The operation name passed here must keep matching the method name, or the base class
            ' cannot find its metadata.
            Dim results() As Object = Me.Invoke("raadplegenAanvraagInformatieproduct", New Object() {request})
            Return CType(results(0),raadpAanvInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' Returns immediately. Completion is signalled through the callback or by waiting on the
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginraadplegenAanvraagInformatieproduct(ByVal request As raadpAanvInfoProdRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenAanvraagInformatieproduct", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginraadplegenAanvraagInformatieproduct and rethrows any failure from that
        ''' call.
        ''' </summary>
        Public Function EndraadplegenAanvraagInformatieproduct(ByVal asyncResult As System.IAsyncResult) As raadpAanvInfoProdResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpAanvInfoProdResponseType)
        End Function
        
        ''' <summary>
        ''' Same three-method pattern, here for raadpOrdersRequestType and raadpOrdersResponseType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenOrders(ByVal request As raadpOrdersRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenOrdersResponse")> raadpOrdersResponseType
            ' Element 0 of the returned array is the deserialized return value, because the method
            ' has no ByRef parameters.
            Dim results() As Object = Me.Invoke("raadplegenOrders", New Object() {request})
            Return CType(results(0),raadpOrdersResponseType)
        End Function
        
        ''' <summary>
        ''' The asynchronous form of raadplegenOrders. It follows the same rules for callback and
        ''' state as the other Begin methods.
        ''' </summary>
        Public Function BeginraadplegenOrders(ByVal request As raadpOrdersRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenOrders", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginraadplegenOrders, then casts as in the blocking method.
        ''' </summary>
        Public Function EndraadplegenOrders(ByVal asyncResult As System.IAsyncResult) As raadpOrdersResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpOrdersResponseType)
        End Function
        
        ''' <summary>
        ''' Same pattern, here for raadpOrderParsRequestType and raadpOrderParsResponseType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenOrderParameters(ByVal request As raadpOrderParsRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenOrderParametersResponse")> raadpOrderParsResponseType
            ' The operation name must stay identical to the method name for the reflective lookup
            ' to succeed.
            Dim results() As Object = Me.Invoke("raadplegenOrderParameters", New Object() {request})
            Return CType(results(0),raadpOrderParsResponseType)
        End Function
        
        ''' <summary>
        ''' Returns immediately. Errors are reported only when the matching End method runs.
        ''' </summary>
        Public Function BeginraadplegenOrderParameters(ByVal request As raadpOrderParsRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenOrderParameters", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginraadplegenOrderParameters.
        ''' </summary>
        Public Function EndraadplegenOrderParameters(ByVal asyncResult As System.IAsyncResult) As raadpOrderParsResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpOrderParsResponseType)
        End Function
        
        ''' <summary>
        ''' Same pattern. The request is raadpAanvInfoProdParsRequestType, whose three string fields
        ''' are omitted when Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenAanvInfoProdParameters(ByVal request As raadpAanvInfoProdParsRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenAanvInfoProdParametersResponse")> raadpAanvInfoProdParsResponseType
            ' The response is raadpAanvInfoProdParsResponseType, which carries the request fields,
            ' a raadpAanvInfoProdPars array and a verwerkingsresultaat.
            Dim results() As Object = Me.Invoke("raadplegenAanvInfoProdParameters", New Object() {request})
            Return CType(results(0),raadpAanvInfoProdParsResponseType)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for raadplegenAanvInfoProdParameters.
        ''' </summary>
        Public Function BeginraadplegenAanvInfoProdParameters(ByVal request As raadpAanvInfoProdParsRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenAanvInfoProdParameters", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginraadplegenAanvInfoProdParameters.
        ''' </summary>
        Public Function EndraadplegenAanvInfoProdParameters(ByVal asyncResult As System.IAsyncResult) As raadpAanvInfoProdParsResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpAanvInfoProdParsResponseType)
        End Function
        
        ''' <summary>
        ''' Same pattern. The request is raadpInfoProdParsRequestType and the response adds a
        ''' raadpInfoProdPars array plus a verwerkingsresultaat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenInfoProdParameters(ByVal request As raadpInfoProdParsRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenInfoProdParametersResponse")> raadpInfoProdParsResponseType
            ' The name string and the method name must stay in step with each other.
            Dim results() As Object = Me.Invoke("raadplegenInfoProdParameters", New Object() {request})
            Return CType(results(0),raadpInfoProdParsResponseType)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for raadplegenInfoProdParameters.
        ''' </summary>
        Public Function BeginraadplegenInfoProdParameters(ByVal request As raadpInfoProdParsRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenInfoProdParameters", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginraadplegenInfoProdParameters.
        ''' </summary>
        Public Function EndraadplegenInfoProdParameters(ByVal asyncResult As System.IAsyncResult) As raadpInfoProdParsResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadpInfoProdParsResponseType)
        End Function
        
        ''' <summary>
        ''' Same RPC literal settings. Its request class marks none of its properties IsNullable, so
        ''' any field left Nothing is dropped from the message entirely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function wijzigenStatusAanvraagInfoprod(ByVal request As wijzigenStatusAanvraagInfoprodRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenInfoProdParametersResponse")> wijzigenStatusAanvraagInfoprodResponseType
            ' The name passed to Invoke must equal wijzigenStatusAanvraagInfoprod for the base
            ' class to resolve it.
            Dim results() As Object = Me.Invoke("wijzigenStatusAanvraagInfoprod", New Object() {request})
            Return CType(results(0),wijzigenStatusAanvraagInfoprodResponseType)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for wijzigenStatusAanvraagInfoprod.
        ''' </summary>
        Public Function BeginwijzigenStatusAanvraagInfoprod(ByVal request As wijzigenStatusAanvraagInfoprodRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("wijzigenStatusAanvraagInfoprod", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginwijzigenStatusAanvraagInfoprod. The cast below expects
        ''' wijzigenStatusAanvraagInfoprodResponseType.
        ''' </summary>
        Public Function EndwijzigenStatusAanvraagInfoprod(ByVal asyncResult As System.IAsyncResult) As wijzigenStatusAanvraagInfoprodResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),wijzigenStatusAanvraagInfoprodResponseType)
        End Function
        
    End Class
    
    ''' <summary>
    ''' The class inherits vastlAanvInfoProdType, so those base members are serialized first,
    ''' followed by the infoProdParametersRequest items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class vastlAanvInfoProdRequestType
        Inherits vastlAanvInfoProdType
        
        Private infoProdParametersRequestField() As infoProdParametersRequestType
        
        ''' <summary>
        ''' Each array entry becomes a separate infoProdParametersRequest element, in array order. A
        ''' Nothing array sends no parameter elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoProdParametersRequest")>  _
        Public Property infoProdParametersRequest() As infoProdParametersRequestType()
            Get
                Return Me.infoProdParametersRequestField
            End Get
            Set
                Me.infoProdParametersRequestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude attribute registers infoProdParametersResponseType with the serializer, so it
    ''' can be recognised through xsi:type wherever this type is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(infoProdParametersResponseType))>  _
    Public Class infoProdParametersRequestType
        
        Private parameterCodeField As String
        
        Private parameterWaardeField As String
        
        ''' <summary>
        ''' Both properties of this pair are nillable. A pair whose value is Nothing still writes
        ''' both elements, with the value element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterCode() As String
            Get
                Return Me.parameterCodeField
            End Get
            Set
                Me.parameterCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterWaarde() As String
            Get
                Return Me.parameterWaardeField
            End Get
            Set
                Me.parameterWaardeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude attribute lets a wijzigenStatusAanvraagInfoprodResponseType object, which
    ''' derives from this class, be written where this type is declared, tagged with xsi:type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(wijzigenStatusAanvraagInfoprodResponseType))>  _
    Public Class wijzigenStatusAanvraagInfoprodRequestType
        
        ''' <summary>
        ''' None of the six string properties in this class carries IsNullable, so any that are
        ''' Nothing are omitted from the XML rather than sent as nil.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private actieField As String
        
        Private selAanvraagnummerField As String
        
        Private selInformatieproductCodeField As String
        
        Private codeStatusField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set
                Me.actieField = value
            End Set
        End Property
        
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property
        
        Public Property selInformatieproductCode() As String
            Get
                Return Me.selInformatieproductCodeField
            End Get
            Set
                Me.selInformatieproductCodeField = value
            End Set
        End Property
        
        Public Property codeStatus() As String
            Get
                Return Me.codeStatusField
            End Get
            Set
                Me.codeStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds only verwerkingsresultaat to the six inherited request properties. Those inherited
    ''' properties are serialized before it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class wijzigenStatusAanvraagInfoprodResponseType
        Inherits wijzigenStatusAanvraagInfoprodRequestType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This type is placed in its own schema namespace, different from the one used by the other
    ''' classes in this file, so its elements are qualified by that namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>  _
    Public Class verwerkingsresultaatType
        
        ''' <summary>
        ''' All four members are strings that no code here interprets. Callers must inspect the text
        ''' themselves to judge the outcome.
        ''' </summary>
        Private foutcodeField As String
        
        Private foutmeldingField As String
        
        Private soortFoutIndicatorField As String
        
        Private succesIndicatorField As String
        
        ''' <summary>
        ''' Nillable, like the other three members, so a Nothing value round-trips as xsi:nil
        ''' instead of disappearing.
        ''' </summary>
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
    ''' One record of the array carried by raadpInfoProdParsResponseType. Every member is a nillable
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class raadpInfoProdParsType
        
        Private infoproductCodeField As String
        
        Private parameterCodeField As String
        
        Private parameterOmschrijvingField As String
        
        Private parameterTypeGegevenField As String
        
        ''' <summary>
        ''' Indicator and number values are held as text. Ordering by parameterVolgordenummer needs
        ''' parsing first, since text comparison puts "10" before "9".
        ''' </summary>
        Private parameterVerplichtIndicatorField As String
        
        Private parameterMuteerbaarIndicatorField As String
        
        Private parameterDefaultWaardeField As String
        
        Private parameterVolgordenummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property infoproductCode() As String
            Get
                Return Me.infoproductCodeField
            End Get
            Set
                Me.infoproductCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterCode() As String
            Get
                Return Me.parameterCodeField
            End Get
            Set
                Me.parameterCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterOmschrijving() As String
            Get
                Return Me.parameterOmschrijvingField
            End Get
            Set
                Me.parameterOmschrijvingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterTypeGegeven() As String
            Get
                Return Me.parameterTypeGegevenField
            End Get
            Set
                Me.parameterTypeGegevenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterVerplichtIndicator() As String
            Get
                Return Me.parameterVerplichtIndicatorField
            End Get
            Set
                Me.parameterVerplichtIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterMuteerbaarIndicator() As String
            Get
                Return Me.parameterMuteerbaarIndicatorField
            End Get
            Set
                Me.parameterMuteerbaarIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterDefaultWaarde() As String
            Get
                Return Me.parameterDefaultWaardeField
            End Get
            Set
                Me.parameterDefaultWaardeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterVolgordenummer() As String
            Get
                Return Me.parameterVolgordenummerField
            End Get
            Set
                Me.parameterVolgordenummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude attribute admits raadpInfoProdParsResponseType, which derives from this
    ''' class, where this type is declared. None of the three properties is nillable, so a property
    ''' left Nothing is omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpInfoProdParsResponseType))>  _
    Public Class raadpInfoProdParsRequestType
        
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private informatieproductCodeField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        Public Property informatieproductCode() As String
            Get
                Return Me.informatieproductCodeField
            End Get
            Set
                Me.informatieproductCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its inherited request properties come first in the XML, followed by the raadpInfoProdPars
    ''' records and then verwerkingsresultaat.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class raadpInfoProdParsResponseType
        Inherits raadpInfoProdParsRequestType
        
        Private raadpInfoProdParsField() As raadpInfoProdParsType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Each record becomes a sibling raadpInfoProdPars element with no wrapper, and the array
        ''' preserves document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpInfoProdPars")>  _
        Public Property raadpInfoProdPars() As raadpInfoProdParsType()
            Get
                Return Me.raadpInfoProdParsField
            End Get
            Set
                Me.raadpInfoProdParsField = value
            End Set
        End Property
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as raadpInfoProdParsType, but with orderParameter-prefixed names, an extra
    ''' orderParameterWaarde member, and no infoproductCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class raadpAanvInfoProdParsType
        
        Private orderParameterCodeField As String
        
        Private orderParameterOmschrijvingField As String
        
        Private orderParameterWaardeField As String
        
        Private orderParameterTypeGegevenField As String
        
        Private orderParameterVerplichtIndicatorField As String
        
        Private orderParameterMuteerbaarIndicatorField As String
        
        Private orderParameterDefaultWaardeField As String
        
        ''' <summary>
        ''' Like every member of this class, this is a string, so numeric use of
        ''' orderParameterVolgordenummer requires parsing by the caller.
        ''' </summary>
        Private orderParameterVolgordenummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set
                Me.orderParameterCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set
                Me.orderParameterOmschrijvingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set
                Me.orderParameterWaardeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterTypeGegeven() As String
            Get
                Return Me.orderParameterTypeGegevenField
            End Get
            Set
                Me.orderParameterTypeGegevenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterVerplichtIndicator() As String
            Get
                Return Me.orderParameterVerplichtIndicatorField
            End Get
            Set
                Me.orderParameterVerplichtIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterMuteerbaarIndicator() As String
            Get
                Return Me.orderParameterMuteerbaarIndicatorField
            End Get
            Set
                Me.orderParameterMuteerbaarIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterDefaultWaarde() As String
            Get
                Return Me.orderParameterDefaultWaardeField
            End Get
            Set
                Me.orderParameterDefaultWaardeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterVolgordenummer() As String
            Get
                Return Me.orderParameterVolgordenummerField
            End Get
            Set
                Me.orderParameterVolgordenummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude attribute admits the derived raadpAanvInfoProdParsResponseType. Because
    ''' nothing here is marked IsNullable, properties left Nothing are omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpAanvInfoProdParsResponseType))>  _
    Public Class raadpAanvInfoProdParsRequestType
        
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private aanvraagnummerField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The response keeps the inherited requestID, relatienummerHouder and aanvraagnummer, then
    ''' adds the record array and the verwerkingsresultaat.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class raadpAanvInfoProdParsResponseType
        Inherits raadpAanvInfoProdParsRequestType
        
        Private raadpAanvInfoProdParsField() As raadpAanvInfoProdParsType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Flat repetition: each raadpAanvInfoProdParsType is written as its own
        ''' raadpAanvInfoProdPars element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpAanvInfoProdPars")>  _
        Public Property raadpAanvInfoProdPars() As raadpAanvInfoProdParsType()
            Get
                Return Me.raadpAanvInfoProdParsField
            End Get
            Set
                Me.raadpAanvInfoProdParsField = value
            End Set
        End Property
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three nillable strings, with no base class and no XmlInclude, returned as repeated records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>  _
    Public Class raadpOrderParsType
        
        Private orderParameterCodeField As String
        
        Private orderParameterOmschrijvingField As String
        
        Private orderParameterWaardeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set
                Me.orderParameterCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set
                Me.orderParameterOmschrijvingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nillable like the two members above, so a Nothing value is written as xsi:nil rather
        ''' than dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set
                Me.orderParameterWaardeField = value
            End Set
        End Property
    End Class
    
End Namespace
