' Client proxy and data types for a SOAP transport web service, with each type turned to and from
' XML by XmlSerializer. TransportWebservice sends each operation through the base class's Invoke,
' or through a BeginInvoke/EndInvoke pair, to its Url and casts the first returned object to the
' operation's response type. Transport, with its nested unit, veal-ID, stopover, country and
' destination types, is the request model for AddTransport. The lookup operations return
' ResponseBase subclasses whose arrays hold Transporter, Slaughterhouse, RegistrationPlace, driver
' or transport-unit records. Value-typed members use paired Specified flags, which must be set for
' their values to reach the wire.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.gtskv
    
    ''' <summary>
    ''' The binding name and namespace attribute set where the SOAP messages for this proxy are
    ''' bound. XmlInclude of ResponseBase registers that type with the serializer that the base
    ''' class builds for this proxy, so derived response types can be read when the wire names them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_ITransportWebservice", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseBase))>  _
    Public Class TransportWebservice
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The base constructor runs first and sets up the protocol; the endpoint address is then
        ''' assigned, so callers can point an instance elsewhere by setting Url again before the
        ''' first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Every Invoke and BeginInvoke in this class posts to whatever Url holds at call time,
            ' so changing it between calls redirects later calls only.
            Me.Url = "https://gtskv.skv.info/service/TransportService/V4/TransportWebservice.svc"
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the Literal/Wrapped settings fix how the request is framed: a
        ''' wrapper element named after the operation, with one child element per parameter. Under
        ''' Wrapped the parameter names become element names, so renaming a parameter here changes
        ''' what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/Info", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Info() As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> String
            ' New Object(-1) {} is an array with zero elements, since its upper bound is -1,
            ' matching an operation that takes no parameters. The string passed to Invoke must
            ' match this method's name, because the base class finds the SOAP metadata by that
            ' name.
            Dim results() As Object = Me.Invoke("Info", New Object(-1) {})
            ' Invoke returns the deserialized results with the return value at index 0; a nil
            ' element in the response comes back as Nothing, and CType of Nothing to String yields
            ' Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' BeginInvoke carries no attributes of its own and uses the metadata of the synchronous
        ''' method named "Info". The returned IAsyncResult must later be handed to EndInfo, and
        ''' callback runs when the call completes.
        ''' </summary>
        Public Function BeginInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Info", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginInfo. Errors raised during the call, including SOAP
        ''' faults, surface here rather than in BeginInfo.
        ''' </summary>
        Public Function EndInfo(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The same Literal/Wrapped framing applies: username, password, language and
        ''' transportmodel become child elements in this order. IsNullable on each parameter makes a
        ''' Nothing argument go out as a nil element instead of being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/AddTransport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTransport(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal transportmodel As Transport) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseTransport
            ' The array order must match the method's parameter order, because the serializer maps
            ' array positions to the parameters of the method named "AddTransport". Swapping two
            ' entries would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("AddTransport", New Object() {username, password, language, transportmodel})
            ' The response element is read as ResponseTransport. ResponseBase lists that type with
            ' XmlInclude, so a subtype the wire names can also be recognised.
            Return CType(results(0),ResponseTransport)
        End Function
        
        ''' <summary>
        ''' The asynchronous start uses the attributes of AddTransport for serialization, so the
        ''' argument order here has to stay the same as in the synchronous method.
        ''' </summary>
        Public Function BeginAddTransport(ByVal username As String, ByVal password As String, ByVal language As String, ByVal transportmodel As Transport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTransport", New Object() {username, password, language, transportmodel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only an IAsyncResult produced by BeginAddTransport on this instance; the result
        ''' is cast exactly as in the synchronous form.
        ''' </summary>
        Public Function EndAddTransport(ByVal asyncResult As System.IAsyncResult) As ResponseTransport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseTransport)
        End Function
        
        ''' <summary>
        ''' searchPattern is sent as text after the three common parameters; this client neither
        ''' checks nor interprets it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/GetTransporters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransporters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal searchPattern As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseTransporters
            ' The order username, password, language, searchPattern mirrors the parameter list
            ' and, under Wrapped, the child elements of the request.
            Dim results() As Object = Me.Invoke("GetTransporters", New Object() {username, password, language, searchPattern})
            ' The result is cast to ResponseTransporters. Check its HasErrors and ErrorItems
            ' members, inherited from ResponseBase, before using the returned data.
            Return CType(results(0),ResponseTransporters)
        End Function
        
        ''' <summary>
        ''' BeginInvoke resolves the metadata of GetTransporters by name, so renaming that method
        ''' without updating this string breaks both call forms.
        ''' </summary>
        Public Function BeginGetTransporters(ByVal username As String, ByVal password As String, ByVal language As String, ByVal searchPattern As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransporters", New Object() {username, password, language, searchPattern}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginGetTransporters; an exception from the request is
        ''' thrown at this point.
        ''' </summary>
        Public Function EndGetTransporters(ByVal asyncResult As System.IAsyncResult) As ResponseTransporters
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseTransporters)
        End Function
        
        ''' <summary>
        ''' This operation takes only the three parameters common to all operations except Info, so
        ''' the request wrapper holds three child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/GetSlaughterhouses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSlaughterhouses(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseSlaughterhouses
            ' Three-element argument array; with Option Strict On the strings are boxed into
            ' Object without conversion.
            Dim results() As Object = Me.Invoke("GetSlaughterhouses", New Object() {username, password, language})
            ' The cast succeeds for ResponseSlaughterhouses or a subclass, and yields Nothing if
            ' the service returns a nil element.
            Return CType(results(0),ResponseSlaughterhouses)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; pair the returned IAsyncResult with
        ''' EndGetSlaughterhouses.
        ''' </summary>
        Public Function BeginGetSlaughterhouses(ByVal username As String, ByVal password As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSlaughterhouses", New Object() {username, password, language}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The value at index 0 is the deserialized response body; further indices would only hold
        ''' out or ByRef parameters, which this operation lacks.
        ''' </summary>
        Public Function EndGetSlaughterhouses(ByVal asyncResult As System.IAsyncResult) As ResponseSlaughterhouses
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseSlaughterhouses)
        End Function
        
        ''' <summary>
        ''' Same three-parameter shape as GetSlaughterhouses, differing only in the SOAP action, the
        ''' operation name and the response type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/GetRegistrationplaces", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRegistrationplaces(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseRegistrationplaces
            ' The string "GetRegistrationplaces", with its lowercase p, has to match this method's
            ' name exactly for Invoke to find the metadata.
            Dim results() As Object = Me.Invoke("GetRegistrationplaces", New Object() {username, password, language})
            ' Returns ResponseRegistrationplaces, whose Registrationplaces array holds
            ' RegistrationPlace records.
            Return CType(results(0),ResponseRegistrationplaces)
        End Function
        
        ''' <summary>
        ''' The asynchronous form reuses the synchronous method's SOAP settings by name.
        ''' </summary>
        Public Function BeginGetRegistrationplaces(ByVal username As String, ByVal password As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRegistrationplaces", New Object() {username, password, language}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The cast from index 0 is the same as in the synchronous form, so both paths give the
        ''' caller the same type.
        ''' </summary>
        Public Function EndGetRegistrationplaces(ByVal asyncResult As System.IAsyncResult) As ResponseRegistrationplaces
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseRegistrationplaces)
        End Function
        
        ''' <summary>
        ''' transporterID is declared as a String here, while Transporter and Transport hold
        ''' transporter IDs as Integer. In code compiled with Option Strict On an Integer such as 42
        ''' has to be converted explicitly, for example with ToString, before it is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/GetTransporterTransportUnits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransporterTransportUnits(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal transporterID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal searchPattern As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseTransporterTransportUnits
            ' Five arguments, in the order the method declares them; the two operations that
            ' filter by transporter share this shape.
            Dim results() As Object = Me.Invoke("GetTransporterTransportUnits", New Object() {username, password, language, transporterID, searchPattern})
            ' Returns ResponseTransporterTransportUnits, whose array holds
            ' TransportTransporterTransportUnit records.
            Return CType(results(0),ResponseTransporterTransportUnits)
        End Function
        
        ''' <summary>
        ''' Same argument order as the synchronous method, followed by the callback and state that
        ''' BeginInvoke passes through to completion.
        ''' </summary>
        Public Function BeginGetTransporterTransportUnits(ByVal username As String, ByVal password As String, ByVal language As String, ByVal transporterID As String, ByVal searchPattern As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransporterTransportUnits", New Object() {username, password, language, transporterID, searchPattern}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginGetTransporterTransportUnits on this instance.
        ''' </summary>
        Public Function EndGetTransporterTransportUnits(ByVal asyncResult As System.IAsyncResult) As ResponseTransporterTransportUnits
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseTransporterTransportUnits)
        End Function
        
        ''' <summary>
        ''' The parameters are identical to GetTransporterTransportUnits; only the action, the
        ''' operation name and the result type differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITransportWebservice/GetTransporterDrivers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransporterDrivers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal transporterID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal searchPattern As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseTransporterDrivers
            ' The argument array mirrors the declared parameters one for one.
            Dim results() As Object = Me.Invoke("GetTransporterDrivers", New Object() {username, password, language, transporterID, searchPattern})
            ' The response's drivers arrive in TransportDrivers, of type
            ' TransportTransporterDriver.
            Return CType(results(0),ResponseTransporterDrivers)
        End Function
        
        ''' <summary>
        ''' The metadata is resolved by the name "GetTransporterDrivers", so this string has to
        ''' track the method name.
        ''' </summary>
        Public Function BeginGetTransporterDrivers(ByVal username As String, ByVal password As String, ByVal language As String, ByVal transporterID As String, ByVal searchPattern As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransporterDrivers", New Object() {username, password, language, transporterID, searchPattern}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the asynchronous request is rethrown here, so wrap this call, not the
        ''' Begin call, to handle service errors.
        ''' </summary>
        Public Function EndGetTransporterDrivers(ByVal asyncResult As System.IAsyncResult) As ResponseTransporterDrivers
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseTransporterDrivers)
        End Function
    End Class
    
    ''' <summary>
    ''' Request model for AddTransport. XmlSerializer writes its public read/write properties in
    ''' declaration order, so reordering properties changes the element order sent. Strings and
    ''' arrays go out as nil elements when Nothing, and value-typed members are sent only if their
    ''' Specified flag is True.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class Transport
        Inherits Object
        
        Private referenceField As String
        
        Private legalOwnerUBNField As String
        
        Private traderNameField As String
        
        Private traderApprovalNumberField As String
        
        ''' <summary>
        ''' Value-type fields cannot be Nothing, so this is paired with transporterIDFieldSpecified
        ''' to tell "not given" apart from a real 0.
        ''' </summary>
        Private transporterIDField As Integer
        
        Private transporterIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing and an empty array are written differently: Nothing as a nil element, an empty
        ''' array as an element with no items.
        ''' </summary>
        Private transportUnitsField() As TransportTransportUnit
        
        Private transporterDriverIDField As Integer
        
        Private transporterDriverIDFieldSpecified As Boolean
        
        Private loadingPlaceTypeField As TransportLPT
        
        Private loadingPlaceTypeFieldSpecified As Boolean
        
        Private loadingPlaceUBNField As String
        
        Private loadingPlaceDetailsField As TransportLoadingPlaceDetail
        
        Private loadingPlaceDepartureDateField As String
        
        ''' <summary>
        ''' Holds a Nullable and also a Specified flag. With the flag False the element is left out;
        ''' with the flag True and no value, the IsNullable setting on the property makes it go out
        ''' as a nil element.
        ''' </summary>
        Private loadingPlaceblockTimeField As System.Nullable(Of TransportBT)
        
        Private loadingPlaceblockTimeFieldSpecified As Boolean
        
        Private loadingPlaceDepartureTimeField As String
        
        Private stopoversField() As TransportStopover
        
        Private transitCountriesField() As TransportCountry
        
        Private finalDestinationsField() As TransportFinalDestination
        
        Private initialsField As String
        
        Private insertsField As String
        
        Private surnameField As String
        
        Private signatureDateField As String
        
        Private signaturePlaceField As String
        
        Private recipientEmailAddressesField() As String
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing reference is still written, as an element marked nil,
        ''' rather than dropped; the service therefore sees every string property of this class
        ''' whether set or not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LegalOwnerUBN() As String
            Get
                Return Me.legalOwnerUBNField
            End Get
            Set
                Me.legalOwnerUBNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TraderName() As String
            Get
                Return Me.traderNameField
            End Get
            Set
                Me.traderNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TraderApprovalNumber() As String
            Get
                Return Me.traderApprovalNumberField
            End Get
            Set
                Me.traderApprovalNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without an XmlElement attribute the element takes the property name. The value is
        ''' written only when TransporterIDSpecified is True: setting TransporterID = 42 alone sends
        ''' nothing for it.
        ''' </summary>
        Public Property TransporterID() As Integer
            Get
                Return Me.transporterIDField
            End Get
            Set
                Me.transporterIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire. XmlSerializer reads it before writing
        ''' TransporterID and sets it to True when reading XML that contains the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransporterIDSpecified() As Boolean
            Get
                Return Me.transporterIDFieldSpecified
            End Get
            Set
                Me.transporterIDFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray wraps the units in one container element named TransportUnits, with one child
        ''' per TransportTransportUnit; the elements come out in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property TransportUnits() As TransportTransportUnit()
            Get
                Return Me.transportUnitsField
            End Get
            Set
                Me.transportUnitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as TransporterID: a default of 0 goes out only if
        ''' TransporterDriverIDSpecified is set.
        ''' </summary>
        Public Property TransporterDriverID() As Integer
            Get
                Return Me.transporterDriverIDField
            End Get
            Set
                Me.transporterDriverIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leave this False to omit the driver element completely, or set it True to send
        ''' TransporterDriverID, including 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransporterDriverIDSpecified() As Boolean
            Get
                Return Me.transporterDriverIDFieldSpecified
            End Get
            Set
                Me.transporterDriverIDFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type TransportLPT is declared elsewhere; as with the other value members, its
        ''' Specified partner decides whether it is sent.
        ''' </summary>
        Public Property LoadingPlaceType() As TransportLPT
            Get
                Return Me.loadingPlaceTypeField
            End Get
            Set
                Me.loadingPlaceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unless this flag is set, LoadingPlaceType is never sent, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LoadingPlaceTypeSpecified() As Boolean
            Get
                Return Me.loadingPlaceTypeFieldSpecified
            End Get
            Set
                Me.loadingPlaceTypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceUBN() As String
            Get
                Return Me.loadingPlaceUBNField
            End Get
            Set
                Me.loadingPlaceUBNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nested object; Nothing is written as a nil element, and otherwise its own public
        ''' properties are written inside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceDetails() As TransportLoadingPlaceDetail
            Get
                Return Me.loadingPlaceDetailsField
            End Get
            Set
                Me.loadingPlaceDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The date is held as text, so the format sent is whatever string the caller supplies;
        ''' this class does no parsing or checking.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceDepartureDate() As String
            Get
                Return Me.loadingPlaceDepartureDateField
            End Get
            Set
                Me.loadingPlaceDepartureDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Nullable(Of TransportBT), so TransportBT is a value type; both Nothing and a
        ''' value are meaningful only once LoadingPlaceblockTimeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceblockTime() As System.Nullable(Of TransportBT)
            Get
                Return Me.loadingPlaceblockTimeField
            End Get
            Set
                Me.loadingPlaceblockTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a block time assigned without also setting this flag is silently
        ''' left out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LoadingPlaceblockTimeSpecified() As Boolean
            Get
                Return Me.loadingPlaceblockTimeFieldSpecified
            End Get
            Set
                Me.loadingPlaceblockTimeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the departure date, kept as free text, and sent as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceDepartureTime() As String
            Get
                Return Me.loadingPlaceDepartureTimeField
            End Get
            Set
                Me.loadingPlaceDepartureTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stopover items are written in array order inside a Stopovers container; the order of the
        ''' array is the order the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Stopovers() As TransportStopover()
            Get
                Return Me.stopoversField
            End Get
            Set
                Me.stopoversField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes one TransportCountry element inside the TransitCountries
        ''' container.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property TransitCountries() As TransportCountry()
            Get
                Return Me.transitCountriesField
            End Get
            Set
                Me.transitCountriesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is sent as a nil FinalDestinations element; an empty array sends the container
        ''' with no items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property FinalDestinations() As TransportFinalDestination()
            Get
                Return Me.finalDestinationsField
            End Get
            Set
                Me.finalDestinationsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Initials, Inserts and Surname are separate string elements, each sent as nil when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Initials() As String
            Get
                Return Me.initialsField
            End Get
            Set
                Me.initialsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Inserts() As String
            Get
                Return Me.insertsField
            End Get
            Set
                Me.insertsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string like the other dates in this class, with no parsing here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SignatureDate() As String
            Get
                Return Me.signatureDateField
            End Get
            Set
                Me.signatureDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text sent as-is, or as a nil element when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SignaturePlace() As String
            Get
                Return Me.signaturePlaceField
            End Get
            Set
                Me.signaturePlaceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem puts each string item in a separate array namespace instead of the type's
        ''' namespace; without it the service's deserializer would not match the item elements. A
        ''' Nothing array goes out as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.microsoft.com/2003/10/Serialization/Arrays")>  _
        Public Property RecipientEmailAddresses() As String()
            Get
                Return Me.recipientEmailAddressesField
            End Get
            Set
                Me.recipientEmailAddressesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TypeName gives the XML type a dotted name that differs from the class name, so renaming the
    ''' class leaves the wire name unchanged. Instances are the items of Transport.TransportUnits.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.TransportUnit", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportTransportUnit
        Inherits Object
        
        ''' <summary>
        ''' Paired with transportTransportUnitIDFieldSpecified, so an ID of 0 can be sent or omitted
        ''' on purpose.
        ''' </summary>
        Private transportTransportUnitIDField As Integer
        
        Private transportTransportUnitIDFieldSpecified As Boolean
        
        Private vealtypeField As TransportVT
        
        Private vealtypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested array of ID-code records, wrapped in a VealIDCodes container; Nothing is
        ''' written as nil.
        ''' </summary>
        Private vealIDCodesField() As TransportVealIDCodes
        
        Private certificateNumberField As String
        
        Private numberOfAnimalsField As Integer
        
        Private numberOfAnimalsFieldSpecified As Boolean
        
        Public Property TransportTransportUnitID() As Integer
            Get
                Return Me.transportTransportUnitIDField
            End Get
            Set
                Me.transportTransportUnitIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportTransportUnitIDSpecified() As Boolean
            Get
                Return Me.transportTransportUnitIDFieldSpecified
            End Get
            Set
                Me.transportTransportUnitIDFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransportVT is declared elsewhere; the value is sent only when VealtypeSpecified is
        ''' True.
        ''' </summary>
        Public Property Vealtype() As TransportVT
            Get
                Return Me.vealtypeField
            End Get
            Set
                Me.vealtypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VealtypeSpecified() As Boolean
            Get
                Return Me.vealtypeFieldSpecified
            End Get
            Set
                Me.vealtypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VealIDCodes() As TransportVealIDCodes()
            Get
                Return Me.vealIDCodesField
            End Get
            Set
                Me.vealIDCodesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CertificateNumber() As String
            Get
                Return Me.certificateNumberField
            End Get
            Set
                Me.certificateNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, setting NumberOfAnimals = 12 with NumberOfAnimalsSpecified left False sends
        ''' no count at all; both must be set for 12 to be sent.
        ''' </summary>
        Public Property NumberOfAnimals() As Integer
            Get
                Return Me.numberOfAnimalsField
            End Get
            Set
                Me.numberOfAnimalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also set to True by the serializer when this type is read from XML that carries the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberOfAnimalsSpecified() As Boolean
            Get
                Return Me.numberOfAnimalsFieldSpecified
            End Get
            Set
                Me.numberOfAnimalsFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three string members, each written as a nil element when Nothing; this type has no Specified
    ''' flags because it holds no value-typed members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.VealIDCodes", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportVealIDCodes
        Inherits Object
        
        Private countrycodeField As String
        
        Private iDCodeField As String
        
        Private iDBirthCompanyField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Countrycode() As String
            Get
                Return Me.countrycodeField
            End Get
            Set
                Me.countrycodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDCode() As String
            Get
                Return Me.iDCodeField
            End Get
            Set
                Me.iDCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDBirthCompany() As String
            Get
                Return Me.iDBirthCompanyField
            End Get
            Set
                Me.iDBirthCompanyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of ResponseTransporterDrivers.TransportDrivers, read from GetTransporterDrivers
    ''' responses; the dotted TypeName fixes its XML type name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.TransporterDriver", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportTransporterDriver
        Inherits Object
        
        Private transporterDriverIDField As Integer
        
        Private transporterDriverIDFieldSpecified As Boolean
        
        Private firstNameField As String
        
        Private insertionField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' When read from a response, check TransporterDriverIDSpecified: if the element was
        ''' absent, this stays 0.
        ''' </summary>
        Public Property TransporterDriverID() As Integer
            Get
                Return Me.transporterDriverIDField
            End Get
            Set
                Me.transporterDriverIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Filled in by the serializer on read; it is True only when the driver ID element was
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransporterDriverIDSpecified() As Boolean
            Get
                Return Me.transporterDriverIDFieldSpecified
            End Get
            Set
                Me.transporterDriverIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Insertion() As String
            Get
                Return Me.insertionField
            End Get
            Set
                Me.insertionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of ResponseTransporterTransportUnits.TransporterTransportUnits, read from
    ''' GetTransporterTransportUnits responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.TransporterTransportUnit", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportTransporterTransportUnit
        Inherits Object
        
        Private transporterTransportUnitIDField As Integer
        
        Private transporterTransportUnitIDFieldSpecified As Boolean
        
        Private transportUnitTypeField As TransportTUT
        
        Private transportUnitTypeFieldSpecified As Boolean
        
        Private licenceNumberField As String
        
        ''' <summary>
        ''' Reads as 0 when absent, so TransporterTransportUnitIDSpecified distinguishes a missing
        ''' ID from an ID of 0.
        ''' </summary>
        Public Property TransporterTransportUnitID() As Integer
            Get
                Return Me.transporterTransportUnitIDField
            End Get
            Set
                Me.transporterTransportUnitIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransporterTransportUnitIDSpecified() As Boolean
            Get
                Return Me.transporterTransportUnitIDFieldSpecified
            End Get
            Set
                Me.transporterTransportUnitIDFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransportTUT is declared elsewhere; whether it was present in a response is shown by
        ''' TransportUnitTypeSpecified.
        ''' </summary>
        Public Property TransportUnitType() As TransportTUT
            Get
                Return Me.transportUnitTypeField
            End Get
            Set
                Me.transportUnitTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportUnitTypeSpecified() As Boolean
            Get
                Return Me.transportUnitTypeFieldSpecified
            End Get
            Set
                Me.transportUnitTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, returned as Nothing when the response marks it nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LicenceNumber() As String
            Get
                Return Me.licenceNumberField
            End Get
            Set
                Me.licenceNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of ResponseRegistrationplaces.Registrationplaces; it has the same two string
    ''' members as Slaughterhouse but a distinct XML type name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class RegistrationPlace
        Inherits Object
        
        Private uBNField As String
        
        Private nameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UBN() As String
            Get
                Return Me.uBNField
            End Get
            Set
                Me.uBNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of ResponseSlaughterhouses.Slaughterhouses; the class name sets its XML type name,
    ''' so it is not interchangeable with RegistrationPlace on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class Slaughterhouse
        Inherits Object
        
        Private uBNField As String
        
        Private nameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UBN() As String
            Get
                Return Me.uBNField
            End Get
            Set
                Me.uBNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A transporter record with an Integer ID, a name and a town; the ID follows the same
    ''' Specified pattern as the other value members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class Transporter
        Inherits Object
        
        Private transporterIDField As Integer
        
        Private transporterIDFieldSpecified As Boolean
        
        Private nameField As String
        
        Private townField As String
        
        ''' <summary>
        ''' Integer here, whereas the lookup operations take transporterID as String, so convert
        ''' before passing it back.
        ''' </summary>
        Public Property TransporterID() As Integer
            Get
                Return Me.transporterIDField
            End Get
            Set
                Me.transporterIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransporterIDSpecified() As Boolean
            Get
                Return Me.transporterIDFieldSpecified
            End Get
            Set
                Me.transporterIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One error entry carried in ResponseBase.ErrorItems; the code, its text and ItemData arrive
    ''' as separate elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ErrorItem
        Inherits Object
        
        Private errorCodeField As ErrorCode
        
        Private errorCodeFieldSpecified As Boolean
        
        Private errorTextField As String
        
        Private itemDataField As String
        
        ''' <summary>
        ''' ErrorCode is a type declared elsewhere; its value is meaningful only when
        ''' ErrorCodeSpecified is True, otherwise it holds the type's default.
        ''' </summary>
        Public Property ErrorCode() As ErrorCode
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when a response carries an error code element; left False if the
        ''' service omitted it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ErrorCodeSpecified() As Boolean
            Get
                Return Me.errorCodeFieldSpecified
            End Get
            Set
                Me.errorCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ErrorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text returned alongside the error; this class does not interpret it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ItemData() As String
            Get
                Return Me.itemDataField
            End Get
            Set
                Me.itemDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlInclude list tells the serializer which derived types may appear where a ResponseBase
    ''' is expected; a new response subclass must be added here to be recognised when a message
    ''' names it with xsi:type.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseTransporterDrivers)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseTransporterTransportUnits)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseRegistrationplaces)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseSlaughterhouses)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseTransporters)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResponseTransport)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseBase
        Inherits Object
        
        ''' <summary>
        ''' Defaults to False, so a missing element and an explicit false both read as False;
        ''' HasErrorsSpecified is the only way to tell them apart.
        ''' </summary>
        Private hasErrorsField As Boolean
        
        Private hasErrorsFieldSpecified As Boolean
        
        Private errorItemsField() As ErrorItem
        
        Public Property HasErrors() As Boolean
            Get
                Return Me.hasErrorsField
            End Get
            Set
                Me.hasErrorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when the response actually contained a HasErrors element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasErrorsSpecified() As Boolean
            Get
                Return Me.hasErrorsFieldSpecified
            End Get
            Set
                Me.hasErrorsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' May be Nothing (nil or absent element) or empty even when HasErrors is True, so check
        ''' for Nothing before iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ErrorItems() As ErrorItem()
            Get
                Return Me.errorItemsField
            End Get
            Set
                Me.errorItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for GetTransporterDrivers: the ResponseBase error members plus the driver array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseTransporterDrivers
        Inherits ResponseBase
        
        ''' <summary>
        ''' The field and property are named TransportDrivers, not TransporterDrivers, and that name
        ''' is the XML element the serializer expects.
        ''' </summary>
        Private transportDriversField() As TransportTransporterDriver
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property TransportDrivers() As TransportTransporterDriver()
            Get
                Return Me.transportDriversField
            End Get
            Set
                Me.transportDriversField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for GetTransporterTransportUnits, adding the unit array to the inherited error
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseTransporterTransportUnits
        Inherits ResponseBase
        
        Private transporterTransportUnitsField() As TransportTransporterTransportUnit
        
        ''' <summary>
        ''' Nothing when the response marks the array nil or leaves it out; empty when the container
        ''' is present with no items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property TransporterTransportUnits() As TransportTransporterTransportUnit()
            Get
                Return Me.transporterTransportUnitsField
            End Get
            Set
                Me.transporterTransportUnitsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for GetRegistrationplaces; the error members are inherited from ResponseBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseRegistrationplaces
        Inherits ResponseBase
        
        Private registrationplacesField() As RegistrationPlace
        
        ''' <summary>
        ''' The element name Registrationplaces, with its lowercase p, comes from this property's
        ''' name and must match the response.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Registrationplaces() As RegistrationPlace()
            Get
                Return Me.registrationplacesField
            End Get
            Set
                Me.registrationplacesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for GetSlaughterhouses; it adds only the slaughterhouse array to the inherited
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseSlaughterhouses
        Inherits ResponseBase
        
        Private slaughterhousesField() As Slaughterhouse
        
        ''' <summary>
        ''' Nothing or empty are both possible when no slaughterhouses are returned, so callers
        ''' should handle both before reading the items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Slaughterhouses() As Slaughterhouse()
            Get
                Return Me.slaughterhousesField
            End Get
            Set
                Me.slaughterhousesField = value
            End Set
        End Property
    End Class
End Namespace
