' Calls a SOAP web service over HTTP and maps its XML request and response messages to and from
' plain .NET objects. The client class sends each of its six operations through the inherited SOAP
' plumbing: a request object goes in, is serialized as the SOAP body, and the deserialized reply
' comes back either directly or through a Begin/End pair that runs the same exchange without
' blocking. The remaining classes are data holders whose XML attributes decide the element names,
' namespaces, attribute-versus-element placement and optional members. Nesting runs from
' completeProductType through repertoriumType down to doses, active substances and target animals.
' Because the XML shape comes from property names and attributes, renaming or retyping a member
' changes what goes over the wire.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.fidin.vetmessage

    ''' <summary>
    ''' SOAP client for one binding; an instance holds the endpoint Url and the other inherited
    ''' connection settings, and every operation below reads them at call time. DebuggerStepThrough
    ''' makes the debugger step over these members, and DesignerCategory("code") opens the file as
    ''' code rather than in a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="fidinBctServiceSoap11", [Namespace]:="http://www.fidin.nl/bct/wsdl/definitions")> _
    Public Class fidinBctServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            ' The base constructor must run before Url is set, because it prepares the protocol
            ' state that the Url setter and later calls use.
            MyBase.New
            ' Default endpoint; callers can assign another Url after construction, and each later
            ' call sends to whatever Url holds when it starts.
            Me.Url = "https://adapter.vetmessage.nl:8443/fidin-bct-webservices-3/"
        End Sub

        ''' <summary>
        ''' An empty SOAPAction header, literal encoding and Bare style mean the request object
        ''' itself becomes the SOAP body element, named by the parameter and qualified by the
        ''' namespace given here, with no wrapper named after the operation. The reply is read from
        ''' a getAfzetResponse element in its own namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getAfzet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAfzetRequest")> ByVal getAfzetRequest As getAfzetRequest) As <System.Xml.Serialization.XmlElementAttribute("getAfzetResponse", [Namespace]:="http://www.fidin.nl/bct/getAfzetResponse")> getAfzetResponse
            ' Invoke finds this method's SOAP settings by the name string, so the string must
            ' match the method name exactly. It then serializes the argument, posts it, blocks
            ' until a reply arrives or the request times out, and deserializes the reply; a SOAP
            ' fault from the server surfaces here as an exception.
            Dim results() As Object = Me.Invoke("getAfzet", New Object() {getAfzetRequest})
            ' With Bare style and no ByRef parameters, the array holds only the return value, at
            ' index 0.
            Return CType(results(0), getAfzetResponse)
        End Function

        ''' <summary>
        ''' Starts the same exchange as getAfzet without blocking. The callback runs when the reply
        ''' arrives, and asyncState comes back unchanged on the IAsyncResult so the caller can tell
        ''' calls apart.
        ''' </summary>
        Public Function BegingetAfzet(ByVal getAfzetRequest As getAfzetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAfzet", New Object() {getAfzetRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult returned by BegingetAfzet. It waits if the call is still
        ''' running, and any fault or transport error from the call is raised here rather than in
        ''' the Begin method.
        ''' </summary>
        Public Function EndgetAfzet(ByVal asyncResult As System.IAsyncResult) As getAfzetResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), getAfzetResponse)
        End Function

        ''' <summary>
        ''' Same Bare, literal, empty-SOAPAction mapping as getAfzet; only the request and response
        ''' element namespaces differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getLeveranciers(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getLeveranciersRequest")> ByVal getLeveranciersRequest As getLeveranciersRequest) As <System.Xml.Serialization.XmlElementAttribute("getLeveranciersResponse", [Namespace]:="http://www.fidin.nl/bct/getLeveranciersResponse")> getLeveranciersResponse
            ' The name string must stay identical to the method name, or Invoke cannot find the
            ' operation's settings.
            Dim results() As Object = Me.Invoke("getLeveranciers", New Object() {getLeveranciersRequest})
            Return CType(results(0), getLeveranciersResponse)
        End Function

        ''' <summary>
        ''' Async start for getLeveranciers; pair it with EndgetLeveranciers, passing the
        ''' IAsyncResult returned here.
        ''' </summary>
        Public Function BegingetLeveranciers(ByVal getLeveranciersRequest As getLeveranciersRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLeveranciers", New Object() {getLeveranciersRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Errors from the asynchronous getLeveranciers call are raised here, when the result is
        ''' collected.
        ''' </summary>
        Public Function EndgetLeveranciers(ByVal asyncResult As System.IAsyncResult) As getLeveranciersResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), getLeveranciersResponse)
        End Function

        ''' <summary>
        ''' The reply is mapped as an array: the getAllActualPrijsInfoResponse element is a wrapper,
        ''' and each child named leveranciers in the Types namespace becomes one array entry.
        ''' IsNullable:=False means entries are not read or written as nil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getAllActualPrijsInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoRequest")> ByVal getAllActualPrijsInfoRequest As getAllActualPrijsInfoRequest) As <System.Xml.Serialization.XmlArrayAttribute("getAllActualPrijsInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoResponse"), System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=False)> leveranciersType()
            ' The name string must match the method name for Invoke to find the array mapping
            ' declared on the return value.
            Dim results() As Object = Me.Invoke("getAllActualPrijsInfo", New Object() {getAllActualPrijsInfoRequest})
            ' Index 0 holds the whole deserialized array, not its first entry.
            Return CType(results(0), leveranciersType())
        End Function

        ''' <summary>
        ''' Async start for getAllActualPrijsInfo; the array comes back only through
        ''' EndgetAllActualPrijsInfo.
        ''' </summary>
        Public Function BegingetAllActualPrijsInfo(ByVal getAllActualPrijsInfoRequest As getAllActualPrijsInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAllActualPrijsInfo", New Object() {getAllActualPrijsInfoRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the same wrapped array as the synchronous call, and raises here any error from
        ''' the exchange.
        ''' </summary>
        Public Function EndgetAllActualPrijsInfo(ByVal asyncResult As System.IAsyncResult) As leveranciersType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), leveranciersType())
        End Function

        ''' <summary>
        ''' Single-object reply like getAfzet: the body carries one getProductInfoResponse element,
        ''' not a wrapper of repeated items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getProductInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest")> ByVal getProductInfoRequest As getProductInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("getProductInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getProductInfoResponse")> getProductInfoResponse
            ' The name string must stay in step with the method name.
            Dim results() As Object = Me.Invoke("getProductInfo", New Object() {getProductInfoRequest})
            Return CType(results(0), getProductInfoResponse)
        End Function

        ''' <summary>
        ''' Async start for getProductInfo; asyncState is handed back on the IAsyncResult untouched.
        ''' </summary>
        Public Function BegingetProductInfo(ByVal getProductInfoRequest As getProductInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getProductInfo", New Object() {getProductInfoRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes getProductInfo; calling it with a result from a different Begin method does
        ''' not belong to this operation.
        ''' </summary>
        Public Function EndgetProductInfo(ByVal asyncResult As System.IAsyncResult) As getProductInfoResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), getProductInfoResponse)
        End Function

        ''' <summary>
        ''' Array reply again: a getUpdatePrijsStaffelsResponse wrapper holding repeated
        ''' leveranciers items in the Types namespace, the same item mapping as
        ''' getAllActualPrijsInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getUpdatePrijsStaffels(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsRequest")> ByVal getUpdatePrijsStaffelsRequest As getUpdatePrijsStaffelsRequest) As <System.Xml.Serialization.XmlArrayAttribute("getUpdatePrijsStaffelsResponse", [Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsResponse"), System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=False)> leveranciersType()
            ' The name string ties this call to the array mapping declared above.
            Dim results() As Object = Me.Invoke("getUpdatePrijsStaffels", New Object() {getUpdatePrijsStaffelsRequest})
            Return CType(results(0), leveranciersType())
        End Function

        ''' <summary>
        ''' Async start for getUpdatePrijsStaffels; collect the array with
        ''' EndgetUpdatePrijsStaffels.
        ''' </summary>
        Public Function BegingetUpdatePrijsStaffels(ByVal getUpdatePrijsStaffelsRequest As getUpdatePrijsStaffelsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getUpdatePrijsStaffels", New Object() {getUpdatePrijsStaffelsRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for and returns the array, raising any error from the asynchronous call.
        ''' </summary>
        Public Function EndgetUpdatePrijsStaffels(ByVal asyncResult As System.IAsyncResult) As leveranciersType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), leveranciersType())
        End Function

        ''' <summary>
        ''' Array reply whose wrapper getAllProductEANVersionsResponse holds repeated product
        ''' elements, each deserialized into a productEanVersionType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getAllProductEANVersions(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsRequest")> ByVal getAllProductEANVersionsRequest As getAllProductEANVersionsRequest) As <System.Xml.Serialization.XmlArrayAttribute("getAllProductEANVersionsResponse", [Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsResponse"), System.Xml.Serialization.XmlArrayItemAttribute("product", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=False)> productEanVersionType()
            ' The name string must match the method name for the product item mapping to be used.
            Dim results() As Object = Me.Invoke("getAllProductEANVersions", New Object() {getAllProductEANVersionsRequest})
            ' The cast expects the whole productEanVersionType array at index 0.
            Return CType(results(0), productEanVersionType())
        End Function

        ''' <summary>
        ''' Async start for getAllProductEANVersions; pair it with EndgetAllProductEANVersions.
        ''' </summary>
        Public Function BegingetAllProductEANVersions(ByVal getAllProductEANVersionsRequest As getAllProductEANVersionsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAllProductEANVersions", New Object() {getAllProductEANVersionsRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the product version array and raises any error from the asynchronous call.
        ''' </summary>
        Public Function EndgetAllProductEANVersions(ByVal asyncResult As System.IAsyncResult) As productEanVersionType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), productEanVersionType())
        End Function
    End Class

    ''' <summary>
    ''' Request body for getAfzet. AnonymousType:=True maps it to an unnamed schema type inside its
    ''' own request namespace instead of the shared Types namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.fidin.nl/bct/getAfzetRequest")> _
    Public Class getAfzetRequest

        ''' <summary>
        ''' Serialized as a Credentials element. When it is Nothing the element is left out, because
        ''' this property has no IsNullable setting.
        ''' </summary>
        Private credentialsField As CredentialsType

        ''' <summary>
        ''' Kept as text even though the XML type is integer; see the DataType on leverancierId.
        ''' </summary>
        Private leverancierIdField As String

        Private periodeStartField As String

        Private periodeEindField As String

        ''' <summary>
        ''' The capital C in the property name is the XML element name, so renaming the property
        ''' changes the request the server receives.
        ''' </summary>
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "integer" maps the XML integer type to a String, so values of any length are
        ''' carried without overflow. The caller must supply integer text such as "42", not a
        ''' formatted number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property leverancierId() As String
            Get
                Return Me.leverancierIdField
            End Get
            Set
                Me.leverancierIdField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True writes Nothing as an element marked xsi:nil="true" instead of dropping
        ''' it, so the server always sees a periodeStart element. The text is passed through
        ''' unchanged; no date format is applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property periodeStart() As String
            Get
                Return Me.periodeStartField
            End Get
            Set
                Me.periodeStartField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil-instead-of-omit rule as periodeStart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property periodeEind() As String
            Get
                Return Me.periodeEindField
            End Get
            Set
                Me.periodeEindField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Login pair sent inside the request body, in the shared Types namespace. Each property is an
    ''' ordinary child element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class CredentialsType

        Private usernameField As String

        ''' <summary>
        ''' Held and serialized as plain text exactly as assigned; nothing in this class transforms
        ''' it.
        ''' </summary>
        Private passwordField As String

        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property

        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of the getAllProductEANVersions reply: an EAN code with its version number and
    ''' status.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class productEanVersionType

        ''' <summary>
        ''' A String, so any leading zeros in the received code survive, which a numeric type would
        ''' drop.
        ''' </summary>
        Private eANcodeField As String

        Private versienummerField As String

        Private statusField As String

        Public Property EANcode() As String
            Get
                Return Me.eANcodeField
            End Get
            Set
                Me.eANcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text, not a number: "10" sorts before "9" as a string, so parse before comparing
        ''' versions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text; the meanings of the values are not defined in this code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Supplier record of four child elements; only id is typed as integer text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class leverancierInfoType

        Private idField As String

        Private adresField As String

        Private bedrijfsnaamField As String

        Private plaatsField As String

        ''' <summary>
        ''' Serialized as a child element here, unlike the id attributes on most of the types below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property

        Public Property bedrijfsnaam() As String
            Get
                Return Me.bedrijfsnaamField
            End Get
            Set
                Me.bedrijfsnaamField = value
            End Set
        End Property

        Public Property plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set
                Me.plaatsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Serialized as an element with an id attribute and a name child, for example &lt;...
    ''' id="3"&gt;&lt;name&gt;text&lt;/name&gt;&lt;/...&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class wachttijdSoort

        Private nameField As String

        Private idField As String

        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute puts id on the enclosing element instead of in a child; the integer
        ''' DataType still keeps it as text.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Links a target animal and a kind of wait time with a day count and a complex value, all as
    ''' child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class wachttijd

        Private doeldierField As doelDier

        Private wachttijdSoortField As wachttijdSoort

        Private dagenField As String

        Private complexField As String

        ''' <summary>
        ''' The lower-case property name is the element name that is read and written.
        ''' </summary>
        Public Property doeldier() As doelDier
            Get
                Return Me.doeldierField
            End Get
            Set
                Me.doeldierField = value
            End Set
        End Property

        ''' <summary>
        ''' VB names are case-insensitive, so this property and its type share a name. VB resolves
        ''' the clash, and the capitalised spelling here is the element name.
        ''' </summary>
        Public Property WachttijdSoort() As wachttijdSoort
            Get
                Return Me.wachttijdSoortField
            End Get
            Set
                Me.wachttijdSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain String with no DataType, so any text is accepted and returned as received; convert
        ''' it before doing arithmetic with days.
        ''' </summary>
        Public Property dagen() As String
            Get
                Return Me.dagenField
            End Get
            Set
                Me.dagenField = value
            End Set
        End Property

        Public Property complex() As String
            Get
                Return Me.complexField
            End Get
            Set
                Me.complexField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Target animal: species, name and dose block as child elements, plus an id attribute. The
    ''' same type appears inside wachttijd and in the Doeldieren list of indicatie.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doelDier

        Private diersoortField As diersoort

        Private naamField As String

        Private doseringenField As doseringen

        Private idField As String

        ''' <summary>
        ''' Property and type share a name, which VB's case-insensitive lookup allows; the element
        ''' is written as diersoort.
        ''' </summary>
        Public Property diersoort() As diersoort
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property

        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        ''' <summary>
        ''' The capital D makes the element name Doseringen, while the type is doseringen.
        ''' </summary>
        Public Property Doseringen() As doseringen
            Get
                Return Me.doseringenField
            End Get
            Set
                Me.doseringenField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text carried as an attribute of the Doeldier element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Element with an id attribute whose text content lands in Text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class diersoort

        Private idField As String

        Private textField() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText collects the element's character content into this array; for &lt;diersoort
        ''' id="2"&gt;X&lt;/diersoort&gt; the result is id "2" and Text {"X"}.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Dose block holding repeated dose-per-substance elements together with any loose text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doseringen

        Private doseringWerkzamestofField() As doseringWerkzamestof

        Private textField() As String

        ''' <summary>
        ''' XmlElement on an array writes the items as repeated sibling elements named
        ''' DoseringWerkzamestof directly inside this element, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DoseringWerkzamestof")> _
        Public Property DoseringWerkzamestof() As doseringWerkzamestof()
            Get
                Return Me.doseringWerkzamestofField
            End Get
            Set
                Me.doseringWerkzamestofField = value
            End Set
        End Property

        ''' <summary>
        ''' Character content between the dose elements is gathered here, as in diersoort.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Dose of one active substance. Some amounts are typed Decimal and others are free text, so
    ''' check each member's type before doing arithmetic.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doseringWerkzamestof

        Private werkzameStofField As werkzameStof

        ''' <summary>
        ''' Starts at 0, and with no matching Specified flag the element is always written. A reply
        ''' without this element also leaves 0, so a missing value cannot be told apart from a real
        ''' zero.
        ''' </summary>
        Private doseringField As Decimal = CType(0, Decimal)

        ''' <summary>
        ''' Free text, not Decimal; it keeps whatever notation the server sent and must be parsed
        ''' before comparing it with dosering.
        ''' </summary>
        Private minimumDoseringField As String

        Private maximumDoseringField As String

        Private eenheidField As String

        ''' <summary>
        ''' Text as well, unlike the Decimal members, so no numeric check is made on it.
        ''' </summary>
        Private correctiedagdoseringField As String

        ''' <summary>
        ''' Same zero default and always-written rule as dosering.
        ''' </summary>
        Private therapieduurField As Decimal = CType(0, Decimal)

        ''' <summary>
        ''' Also defaults to 0 and is always serialized.
        ''' </summary>
        Private therapieduurgvpField As Decimal = CType(0, Decimal)

        ''' <summary>
        ''' Stored as text; any use as a multiplier needs explicit parsing.
        ''' </summary>
        Private dagDoseringsFactorField As String

        Private idField As String

        Public Property WerkzameStof() As werkzameStof
            Get
                Return Me.werkzameStofField
            End Get
            Set
                Me.werkzameStofField = value
            End Set
        End Property

        Public Property dosering() As Decimal
            Get
                Return Me.doseringField
            End Get
            Set
                Me.doseringField = value
            End Set
        End Property

        Public Property minimumDosering() As String
            Get
                Return Me.minimumDoseringField
            End Get
            Set
                Me.minimumDoseringField = value
            End Set
        End Property

        Public Property maximumDosering() As String
            Get
                Return Me.maximumDoseringField
            End Get
            Set
                Me.maximumDoseringField = value
            End Set
        End Property

        Public Property eenheid() As String
            Get
                Return Me.eenheidField
            End Get
            Set
                Me.eenheidField = value
            End Set
        End Property

        Public Property correctiedagdosering() As String
            Get
                Return Me.correctiedagdoseringField
            End Get
            Set
                Me.correctiedagdoseringField = value
            End Set
        End Property

        Public Property therapieduur() As Decimal
            Get
                Return Me.therapieduurField
            End Get
            Set
                Me.therapieduurField = value
            End Set
        End Property

        Public Property therapieduurgvp() As Decimal
            Get
                Return Me.therapieduurgvpField
            End Get
            Set
                Me.therapieduurgvpField = value
            End Set
        End Property

        Public Property dagDoseringsFactor() As String
            Get
                Return Me.dagDoseringsFactorField
            End Get
            Set
                Me.dagDoseringsFactorField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text as an attribute of the DoseringWerkzamestof element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Active substance with name, unit, dose form and two Decimal amounts, plus id and koppelid as
    ''' attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class werkzameStof

        Private naamField As String

        Private eenheidField As String

        Private doseringsvormField As doseringsVorm

        ''' <summary>
        ''' Defaults to 0 and has no Specified flag, so it is always written and an absent value
        ''' reads back as 0.
        ''' </summary>
        Private hoeveelheidField As Decimal = CType(0, Decimal)

        ''' <summary>
        ''' Same zero default as hoeveelheid.
        ''' </summary>
        Private correctiefactordoseringField As Decimal = CType(0, Decimal)

        Private idField As String

        Private koppelidField As String

        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        Public Property eenheid() As String
            Get
                Return Me.eenheidField
            End Get
            Set
                Me.eenheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Property and type differ only in case; the element name is the lower-case property name.
        ''' </summary>
        Public Property doseringsvorm() As doseringsVorm
            Get
                Return Me.doseringsvormField
            End Get
            Set
                Me.doseringsvormField = value
            End Set
        End Property

        Public Property hoeveelheid() As Decimal
            Get
                Return Me.hoeveelheidField
            End Get
            Set
                Me.hoeveelheidField = value
            End Set
        End Property

        Public Property correctiefactordosering() As Decimal
            Get
                Return Me.correctiefactordoseringField
            End Get
            Set
                Me.correctiefactordoseringField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text attribute; what it links to is not shown by this type.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as diersoort: an id attribute plus character content collected into Text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class doseringsVorm

        Private idField As String

        Private textField() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Mixed text is split into array entries at any child nodes, so join the entries to get
        ''' the full text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Indication with text members, a wrapped list of target animals, and four integer-text
    ''' attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class indicatie

        Private codeField As String

        Private naamField As String

        Private tekstField As String

        Private doeldierenField() As doelDier

        Private idField As String

        Private koppelidField As String

        Private parentidField As String

        Private statusField As String

        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        Public Property tekst() As String
            Get
                Return Me.tekstField
            End Get
            Set
                Me.tekstField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem gives a Doeldieren wrapper element holding one Doeldier element per entry;
        ''' nil entries are not used.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Doeldier", IsNullable:=False)> _
        Public Property Doeldieren() As doelDier()
            Get
                Return Me.doeldierenField
            End Get
            Set
                Me.doeldierenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer text attribute. Nothing here checks that it matches the id of another indicatie.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property parentid() As String
            Get
                Return Me.parentidField
            End Get
            Set
                Me.parentidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Named value with optional creation and update dates; each date is controlled by its own
    ''' Specified flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class onderdeel

        Private naamField As String

        Private valueField As String

        Private createdateField As Date

        Private createdateFieldSpecified As Boolean

        Private updateField As Date

        Private updateFieldSpecified As Boolean

        Private idField As String

        Private idxField As String

        Private koppelidField As String

        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        ''' <summary>
        ''' Inside the setter, value is the implicit setter parameter, not this property, because
        ''' the parameter hides the property name there.
        ''' </summary>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Assigns the incoming parameter, so this does not call the property recursively.
                Me.valueField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when createdateSpecified is True. Setting createdate alone leaves the flag
        ''' False, and the date is silently left out of the XML.
        ''' </summary>
        Public Property createdate() As Date
            Get
                Return Me.createdateField
            End Get
            Set
                Me.createdateField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with createdate
        ''' by the "Specified" naming convention and sets it to True when a reply contains the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property createdateSpecified() As Boolean
            Get
                Return Me.createdateFieldSpecified
            End Get
            Set
                Me.createdateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Specified rule as createdate, paired with updateSpecified.
        ''' </summary>
        Public Property update() As Date
            Get
                Return Me.updateField
            End Get
            Set
                Me.updateField = value
            End Set
        End Property

        ''' <summary>
        ''' The same naming convention ties this flag to update; renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property updateSpecified() As Boolean
            Get
                Return Me.updateFieldSpecified
            End Get
            Set
                Me.updateFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer-text attribute next to id and koppelid; no ordering is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property idx() As String
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pharmaceutical form: a name element with an id attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class farmaceutischeVorm

        Private naamField As String

        Private idField As String

        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups five lists. Each one is written as a wrapper element named after the property,
    ''' holding repeated items whose names come from the XmlArrayItem attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class repertoriumType

        Private farmaceutischeVormenField() As farmaceutischeVorm

        Private werkzameStoffenField() As werkzameStof

        Private onderdelenField() As onderdeel

        Private indicatiesField() As indicatie

        Private wachttijdenField() As wachttijd

        ''' <summary>
        ''' Gives
        ''' &lt;FarmaceutischeVormen&gt;&lt;FarmaceutischeVorm&gt;…&lt;/FarmaceutischeVorm&gt;&lt;/FarmaceutischeVormen&gt;;
        ''' the other four lists follow the same pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("FarmaceutischeVorm", IsNullable:=False)> _
        Public Property FarmaceutischeVormen() As farmaceutischeVorm()
            Get
                Return Me.farmaceutischeVormenField
            End Get
            Set
                Me.farmaceutischeVormenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("WerkzameStof", IsNullable:=False)> _
        Public Property WerkzameStoffen() As werkzameStof()
            Get
                Return Me.werkzameStoffenField
            End Get
            Set
                Me.werkzameStoffenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Onderdeel", IsNullable:=False)> _
        Public Property Onderdelen() As onderdeel()
            Get
                Return Me.onderdelenField
            End Get
            Set
                Me.onderdelenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Indicatie", IsNullable:=False)> _
        Public Property Indicaties() As indicatie()
            Get
                Return Me.indicatiesField
            End Get
            Set
                Me.indicatiesField = value
            End Set
        End Property

        ''' <summary>
        ''' Items are wachttijd objects, each with its own doeldier, so one product can list a wait
        ''' time per target animal.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Wachttijd", IsNullable:=False)> _
        Public Property Wachttijden() As wachttijd()
            Get
                Return Me.wachttijdenField
            End Get
            Set
                Me.wachttijdenField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Packaging unit holding only a dose form element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class verpakkingseenheid

        Private doseringsvormField As doseringsVorm

        Public Property doseringsvorm() As doseringsVorm
            Get
                Return Me.doseringsvormField
            End Get
            Set
                Me.doseringsvormField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Full product record: codes, names and packaging as elements, nested Kanalisatie and
    ''' Repertorium blocks, and id, status and versienummer as attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class completeProductType

        Private internalcodeField As String

        Private eancodeField As String

        Private productnaamField As String

        Private registratienummerField As String

        Private bestelcodeField As String

        Private masterEANcodeField As String

        Private verpakkingField As String

        Private verpakkingsaantalField As String

        Private verpakkingseenheidField As verpakkingseenheid

        Private ingangsdatumField As Date

        Private ingangsdatumFieldSpecified As Boolean

        Private notesField As String

        Private createdateField As Date

        Private lastupdateField As Date

        Private kanalisatieField As kanalisatieType

        Private repertoriumField As repertoriumType

        Private idField As String

        Private statusField As String

        Private versienummerField As String

        ''' <summary>
        ''' Integer text element; the String type avoids overflow for long codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property internalcode() As String
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text, so leading zeros are kept, as with EANcode in productEanVersionType.
        ''' </summary>
        Public Property eancode() As String
            Get
                Return Me.eancodeField
            End Get
            Set
                Me.eancodeField = value
            End Set
        End Property

        Public Property productnaam() As String
            Get
                Return Me.productnaamField
            End Get
            Set
                Me.productnaamField = value
            End Set
        End Property

        Public Property registratienummer() As String
            Get
                Return Me.registratienummerField
            End Get
            Set
                Me.registratienummerField = value
            End Set
        End Property

        Public Property bestelcode() As String
            Get
                Return Me.bestelcodeField
            End Get
            Set
                Me.bestelcodeField = value
            End Set
        End Property

        Public Property masterEANcode() As String
            Get
                Return Me.masterEANcodeField
            End Get
            Set
                Me.masterEANcodeField = value
            End Set
        End Property

        Public Property verpakking() As String
            Get
                Return Me.verpakkingField
            End Get
            Set
                Me.verpakkingField = value
            End Set
        End Property

        ''' <summary>
        ''' No DataType, so the count is free text and must be parsed before any calculation.
        ''' </summary>
        Public Property verpakkingsaantal() As String
            Get
                Return Me.verpakkingsaantalField
            End Get
            Set
                Me.verpakkingsaantalField = value
            End Set
        End Property

        Public Property verpakkingseenheid() As verpakkingseenheid
            Get
                Return Me.verpakkingseenheidField
            End Get
            Set
                Me.verpakkingseenheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when ingangsdatumSpecified is True, and that flag is set to True on
        ''' deserialization when the element is present.
        ''' </summary>
        Public Property ingangsdatum() As Date
            Get
                Return Me.ingangsdatumField
            End Get
            Set
                Me.ingangsdatumField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer finds this flag by its name, so it must keep the form ingangsdatum plus
        ''' "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ingangsdatumSpecified() As Boolean
            Get
                Return Me.ingangsdatumFieldSpecified
            End Get
            Set
                Me.ingangsdatumFieldSpecified = value
            End Set
        End Property

        Public Property notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property

        ''' <summary>
        ''' Has no Specified flag, so it is always written; an unset value goes out as Date's
        ''' default.
        ''' </summary>
        Public Property createdate() As Date
            Get
                Return Me.createdateField
            End Get
            Set
                Me.createdateField = value
            End Set
        End Property

        ''' <summary>
        ''' Same always-written rule as createdate.
        ''' </summary>
        Public Property lastupdate() As Date
            Get
                Return Me.lastupdateField
            End Get
            Set
                Me.lastupdateField = value
            End Set
        End Property

        Public Property Kanalisatie() As kanalisatieType
            Get
                Return Me.kanalisatieField
            End Get
            Set
                Me.kanalisatieField = value
            End Set
        End Property

        ''' <summary>
        ''' Nested block holding the product's five wrapped lists.
        ''' </summary>
        Public Property Repertorium() As repertoriumType
            Get
                Return Me.repertoriumField
            End Get
            Set
                Me.repertoriumField = value
            End Set
        End Property

        ''' <summary>
        ''' In this type id, status and versienummer are attributes, while productEanVersionType
        ''' carries versienummer and status as child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Code and description pair, both plain text elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class kanalisatieType

        Private codeField As String

        Private descriptionField As String

        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Price tier: quantity, order code, price and start date, all as child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")> _
    Public Class staffelType

        Private aantalField As String

        Private bestelcodeField As String

        Private prijsField As Decimal

        Private ingangsdatumField As Date

        Private idField As String

        ''' <summary>
        ''' Integer text; compare tiers by parsing it, since "10" sorts before "5" as a string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property aantal() As String
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
            End Set
        End Property

        Public Property bestelcode() As String
            Get
                Return Me.bestelcodeField
            End Get
            Set
                Me.bestelcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' No Specified flag, so an unset price is sent as 0, and a reply without a price also
        ''' reads as 0.
        ''' </summary>
        Public Property prijs() As Decimal
            Get
                Return Me.prijsField
            End Get
            Set
                Me.prijsField = value
            End Set
        End Property

        ''' <summary>
        ''' Always written; an unset value goes out as Date's default.
        ''' </summary>
        Public Property ingangsdatum() As Date
            Get
                Return Me.ingangsdatumField
            End Get
            Set
                Me.ingangsdatumField = value
            End Set
        End Property

        ''' <summary>
        ''' An element here, not an attribute as in most other types, though still integer text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class

End Namespace
