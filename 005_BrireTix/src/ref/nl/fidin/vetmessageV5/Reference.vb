' Sends SOAP requests over HTTP and turns the replies into typed objects. Each of the six
' operations on fidinBctServiceService serializes one request object as the bare body element and
' reads back either a single response object or an array of Types items. The remaining classes are
' XmlSerializer mappings. The request messages carry a CredentialsType and a leverancierId.
' repertoriumType is the top of a nested tree: its lists hold indicatie, wachttijd and
' werkzameStof entries, which lead down through doelDier, diersoort, doseringen and
' doseringWerkzamestof to doseringsVorm. No state is shared between classes apart from the
' connection settings on the client instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.fidin.vetmessageV5
    
    ''' <summary>
    ''' Each operation comes in three forms: a blocking call, and a Begin/End pair. End must receive
    ''' the IAsyncResult from the matching Begin to obtain the result or the exception the call
    ''' raised. Url, credentials and timeout live on the inherited SoapHttpClientProtocol instance,
    ''' so every call made through one instance uses the same settings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="fidinBctServiceSoap11", [Namespace]:="http://www.fidin.nl/bct/wsdl/definitions")>  _
    Public Class fidinBctServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The constructor sets the default endpoint. A caller can assign Url afterwards to point
        ''' the same client at another server, and each later call uses whatever Url holds at that
        ''' moment.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "https://adapter.vetmessage.nl:8443/fidin-bct-webservices/"
        End Sub
        
        ''' <summary>
        ''' Literal use with the Bare parameter style makes the request object itself the single
        ''' SOAP body element, named and namespaced by the attribute on the parameter. The reply's
        ''' body element is matched by the name and namespace on the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAfzet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAfzetRequest")> ByVal getAfzetRequest As getAfzetRequest) As <System.Xml.Serialization.XmlElementAttribute("getAfzetResponse", [Namespace]:="http://www.fidin.nl/bct/getAfzetResponse")> getAfzetResponse
            ' Invoke looks this method up by the name passed in, so the string must stay equal to
            ' the method name. It serializes the argument array, posts it to Url, and throws a
            ' SoapException when the server answers with a fault.
            Dim results() As Object = Me.Invoke("getAfzet", New Object() {getAfzetRequest})
            ' The reply arrives as an object array whose first element is the deserialized return
            ' value, hence the cast of element 0.
            Return CType(results(0),getAfzetResponse)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the call completes, and
        ''' asyncState is handed back through the returned IAsyncResult.
        ''' </summary>
        Public Function BegingetAfzet(ByVal getAfzetRequest As getAfzetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAfzet", New Object() {getAfzetRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BegingetAfzet if it has not finished yet, then unpacks
        ''' element 0 as getAfzet does. A fault or transport error surfaces here, not in the Begin
        ''' call.
        ''' </summary>
        Public Function EndgetAfzet(ByVal asyncResult As System.IAsyncResult) As getAfzetResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),getAfzetResponse)
        End Function
        
        ''' <summary>
        ''' This operation follows the same pattern as getAfzet; only the message element names and
        ''' namespaces differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLeveranciers(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getLeveranciersRequest")> ByVal getLeveranciersRequest As getLeveranciersRequest) As <System.Xml.Serialization.XmlElementAttribute("getLeveranciersResponse", [Namespace]:="http://www.fidin.nl/bct/getLeveranciersResponse")> getLeveranciersResponse
            Dim results() As Object = Me.Invoke("getLeveranciers", New Object() {getLeveranciersRequest})
            Return CType(results(0),getLeveranciersResponse)
        End Function
        
        Public Function BegingetLeveranciers(ByVal getLeveranciersRequest As getLeveranciersRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLeveranciers", New Object() {getLeveranciersRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BegingetLeveranciers; the cast assumes a
        ''' getLeveranciersResponse reply.
        ''' </summary>
        Public Function EndgetLeveranciers(ByVal asyncResult As System.IAsyncResult) As getLeveranciersResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),getLeveranciersResponse)
        End Function
        
        ''' <summary>
        ''' This response element is an array wrapper rather than a single object. Each child named
        ''' leveranciers in the Types namespace becomes one leveranciersType entry, in document
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAllActualPrijsInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoRequest")> ByVal getAllActualPrijsInfoRequest As getAllActualPrijsInfoRequest) As <System.Xml.Serialization.XmlArrayAttribute("getAllActualPrijsInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoResponse"), System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)> leveranciersType()
            Dim results() As Object = Me.Invoke("getAllActualPrijsInfo", New Object() {getAllActualPrijsInfoRequest})
            ' Element 0 is already a leveranciersType array built from the XmlArray mapping, so
            ' the cast is to the array type.
            Return CType(results(0),leveranciersType())
        End Function
        
        Public Function BegingetAllActualPrijsInfo(ByVal getAllActualPrijsInfoRequest As getAllActualPrijsInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAllActualPrijsInfo", New Object() {getAllActualPrijsInfoRequest}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the array exactly as the blocking form does.
        ''' </summary>
        Public Function EndgetAllActualPrijsInfo(ByVal asyncResult As System.IAsyncResult) As leveranciersType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),leveranciersType())
        End Function
        
        ''' <summary>
        ''' This operation returns a single object again, matched by the getProductInfoResponse
        ''' element name in its own namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getProductInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest")> ByVal getProductInfoRequest As getProductInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("getProductInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getProductInfoResponse")> getProductInfoResponse
            Dim results() As Object = Me.Invoke("getProductInfo", New Object() {getProductInfoRequest})
            Return CType(results(0),getProductInfoResponse)
        End Function
        
        Public Function BegingetProductInfo(ByVal getProductInfoRequest As getProductInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getProductInfo", New Object() {getProductInfoRequest}, callback, asyncState)
        End Function
        
        Public Function EndgetProductInfo(ByVal asyncResult As System.IAsyncResult) As getProductInfoResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),getProductInfoResponse)
        End Function
        
        ''' <summary>
        ''' The reply has the same leveranciersType array shape as getAllActualPrijsInfo, only under
        ''' the getUpdatePrijsStaffelsResponse wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUpdatePrijsStaffels(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsRequest")> ByVal getUpdatePrijsStaffelsRequest As getUpdatePrijsStaffelsRequest) As <System.Xml.Serialization.XmlArrayAttribute("getUpdatePrijsStaffelsResponse", [Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsResponse"), System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)> leveranciersType()
            Dim results() As Object = Me.Invoke("getUpdatePrijsStaffels", New Object() {getUpdatePrijsStaffelsRequest})
            Return CType(results(0),leveranciersType())
        End Function
        
        Public Function BegingetUpdatePrijsStaffels(ByVal getUpdatePrijsStaffelsRequest As getUpdatePrijsStaffelsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getUpdatePrijsStaffels", New Object() {getUpdatePrijsStaffelsRequest}, callback, asyncState)
        End Function
        
        Public Function EndgetUpdatePrijsStaffels(ByVal asyncResult As System.IAsyncResult) As leveranciersType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),leveranciersType())
        End Function
        
        ''' <summary>
        ''' Here the array items are elements named product in the Types namespace, each read into
        ''' one productEanVersionType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAllProductEANVersions(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsRequest")> ByVal getAllProductEANVersionsRequest As getAllProductEANVersionsRequest) As <System.Xml.Serialization.XmlArrayAttribute("getAllProductEANVersionsResponse", [Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsResponse"), System.Xml.Serialization.XmlArrayItemAttribute("product", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)> productEanVersionType()
            Dim results() As Object = Me.Invoke("getAllProductEANVersions", New Object() {getAllProductEANVersionsRequest})
            Return CType(results(0),productEanVersionType())
        End Function
        
        Public Function BegingetAllProductEANVersions(ByVal getAllProductEANVersionsRequest As getAllProductEANVersionsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAllProductEANVersions", New Object() {getAllProductEANVersionsRequest}, callback, asyncState)
        End Function
        
        Public Function EndgetAllProductEANVersions(ByVal asyncResult As System.IAsyncResult) As productEanVersionType()
            ' Like the other End methods, this rethrows any error from the call before the cast
            ' runs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),productEanVersionType())
        End Function
    End Class
    
    ''' <summary>
    ''' This class is the inline type of the getAfzetRequest body element. Properties without their
    ''' own namespace, Credentials included, are written in the getAfzetRequest namespace rather
    ''' than in the Types namespace where CredentialsType is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getAfzetRequest")>  _
    Public Class getAfzetRequest
        
        Private credentialsField As CredentialsType
        
        Private leverancierIdField As String
        
        Private periodeStartField As String
        
        Private periodeEindField As String
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The integer value is held as text, so a whole number of any size is kept. Because this
        ''' property is not nullable, a null value leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property leverancierId() As String
            Get
                Return Me.leverancierIdField
            End Get
            Set
                Me.leverancierIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No date or number format is applied to periodeStart or periodeEind; the text is sent as
        ''' set. A null value is written as an element with xsi:nil instead of being omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property periodeStart() As String
            Get
                Return Me.periodeStartField
            End Get
            Set
                Me.periodeStartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' An instance is placed inside each request message. Its username and password are serialized
    ''' as child elements in the Types namespace, each holding the property's text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class CredentialsType
        
        Private usernameField As String
        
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
    ''' This is one item of the getAllProductEANVersions reply. internalcode is a Long, so a
    ''' non-numeric or out-of-range value makes deserialization fail, and a missing element leaves
    ''' 0. versienummer and status are integers carried as text and accept any size.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class productEanVersionType
        
        Private eANcodeField As String
        
        Private internalcodeField As Long
        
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
        
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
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
    ''' id is integer-typed text, while adres, bedrijfsnaam and plaats are free text. Any of them
    ''' that is null is omitted when written, because none is nullable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class leverancierInfoType
        
        Private idField As String
        
        Private adresField As String
        
        Private bedrijfsnaamField As String
        
        Private plaatsField As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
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
    ''' id is written as an attribute on the element, while name is a child element. The same shape
    ''' of child elements plus an integer id attribute recurs through the other Types classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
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
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' Links a doelDier and a wachttijdSoort. dagen and complex are plain text with no numeric
    ''' parsing, so any value in the XML is kept exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class wachttijd
        
        Private doeldierField As doelDier
        
        Private wachttijdSoortField As wachttijdSoort
        
        Private dagenField As String
        
        Private complexField As String
        
        Public Property doeldier() As doelDier
            Get
                Return Me.doeldierField
            End Get
            Set
                Me.doeldierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property, so the XML uses WachttijdSoort with a capital
        ''' W, not the class name. Renaming the property changes which element is mapped.
        ''' </summary>
        Public Property WachttijdSoort() As wachttijdSoort
            Get
                Return Me.wachttijdSoortField
            End Get
            Set
                Me.wachttijdSoortField = value
            End Set
        End Property
        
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
    ''' Nests a diersoort and a doseringen block under an element that carries an integer id
    ''' attribute. The same type appears inside wachttijd and in the Doeldieren list of indicatie.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class doelDier
        
        Private diersoortField As diersoort
        
        Private naamField As String
        
        Private doseringenField As doseringen
        
        Private idField As String
        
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
        ''' A single element whose content mixes text with repeated DoseringWerkzamestof children.
        ''' </summary>
        Public Property Doseringen() As doseringen
            Get
                Return Me.doseringenField
            End Get
            Set
                Me.doseringenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' The name is carried as the element's own text rather than as a child element, with id as an
    ''' attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class diersoort
        
        Private idField As String
        
        Private textField() As String
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText on a string array puts each text node of the element into one entry, so joining
        ''' the array gives the full text. A null array writes no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    ''' Mixed content: DoseringWerkzamestof elements appear directly as repeated children with no
    ''' wrapper, and any text around them goes into Text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class doseringen
        
        Private doseringWerkzamestofField() As doseringWerkzamestof
        
        Private textField() As String
        
        ''' <summary>
        ''' XmlElement on an array drops the wrapper element, so each item becomes its own
        ''' DoseringWerkzamestof sibling; a null array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DoseringWerkzamestof")>  _
        Public Property DoseringWerkzamestof() As doseringWerkzamestof()
            Get
                Return Me.doseringWerkzamestofField
            End Get
            Set
                Me.doseringWerkzamestofField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    ''' The dose values differ in type. dosering, therapieduur and therapieduurgvp are Decimal and
    ''' must parse as numbers, while minimumDosering, maximumDosering, correctiedagdosering and
    ''' dagDoseringsFactor are text kept exactly as received.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class doseringWerkzamestof
        
        Private werkzameStofField As werkzameStof
        
        ''' <summary>
        ''' These Decimal fields have no Specified flag, so they are always written and 0 goes out
        ''' when they are unset. A reply that omits the element leaves 0, so a missing value and
        ''' zero look the same.
        ''' </summary>
        Private doseringField As Decimal = 0
        
        Private minimumDoseringField As String
        
        Private maximumDoseringField As String
        
        Private eenheidField As String
        
        Private correctiedagdoseringField As String
        
        Private therapieduurField As Decimal = 0
        
        Private therapieduurgvpField As Decimal = 0
        
        Private dagDoseringsFactorField As String
        
        Private idField As String
        
        ''' <summary>
        ''' This nested element uses the same werkzameStof type as the WerkzameStoffen list in
        ''' repertoriumType.
        ''' </summary>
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
        ''' An integer attribute held as text, like the other id attributes in these classes.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' Carries two integer attributes, id and koppelid, plus a nested doseringsVorm. hoeveelheid
    ''' and correctiefactordosering are Decimal and behave like the Decimal fields of
    ''' doseringWerkzamestof: they are always written, and 0 remains when they are absent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class werkzameStof
        
        Private naamField As String
        
        Private eenheidField As String
        
        Private doseringsvormField As doseringsVorm
        
        Private hoeveelheidField As Decimal = 0
        
        Private correctiefactordoseringField As Decimal = 0
        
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
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' Same shape as diersoort: an integer id attribute, with the element's text collected into
    ''' Text. It is referenced from werkzameStof and verpakkingseenheid.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class doseringsVorm
        
        Private idField As String
        
        Private textField() As String
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    ''' Carries four integer attributes, id, koppelid, parentid and status, all held as text. code,
    ''' naam and tekst are child elements, and a Doeldieren list holds doelDier entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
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
        ''' XmlArrayItem keeps a wrapper element named Doeldieren with one Doeldier child per entry.
        ''' Because IsNullable is False, null entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Doeldier", IsNullable:=false)>  _
        Public Property Doeldieren() As doelDier()
            Get
                Return Me.doeldierenField
            End Get
            Set
                Me.doeldierenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property koppelid() As String
            Get
                Return Me.koppelidField
            End Get
            Set
                Me.koppelidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property parentid() As String
            Get
                Return Me.parentidField
            End Get
            Set
                Me.parentidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' Both dates use the Specified pattern. createdate and update are written only when their
    ''' Specified flag is True, and on reading the serializer sets the flag when the element was
    ''' present.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class onderdeel
        
        Private naamField As String
        
        Private valueField As String
        
        Private createdateField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with createdate through the property names. A date set
        ''' without also setting createdateSpecified to True is left out of the XML without any
        ''' error.
        ''' </summary>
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
        ''' Inside the Set block, value is the incoming argument and shadows this property of the
        ''' same name.
        ''' </summary>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        Public Property createdate() As Date
            Get
                Return Me.createdateField
            End Get
            Set
                Me.createdateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML itself; it only tells the serializer whether createdate exists.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdateSpecified() As Boolean
            Get
                Return Me.createdateFieldSpecified
            End Get
            Set
                Me.createdateFieldSpecified = value
            End Set
        End Property
        
        Public Property update() As Date
            Get
                Return Me.updateField
            End Get
            Set
                Me.updateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True along with update, or the update element is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property updateSpecified() As Boolean
            Get
                Return Me.updateFieldSpecified
            End Get
            Set
                Me.updateFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property idx() As String
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' naam is a child element and id an integer attribute. Entries of this type are listed under
    ''' FarmaceutischeVormen in repertoriumType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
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
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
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
    ''' Top of the nested data tree, made of five lists. Each list is written as a wrapper element
    ''' named after the property, with item elements named by XmlArrayItem; for example,
    ''' FarmaceutischeVormen holds FarmaceutischeVorm children. A null list omits its wrapper
    ''' entirely, while an empty array writes an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class repertoriumType
        
        Private farmaceutischeVormenField() As farmaceutischeVorm
        
        Private werkzameStoffenField() As werkzameStof
        
        Private onderdelenField() As onderdeel
        
        Private indicatiesField() As indicatie
        
        Private wachttijdenField() As wachttijd
        
        <System.Xml.Serialization.XmlArrayItemAttribute("FarmaceutischeVorm", IsNullable:=false)>  _
        Public Property FarmaceutischeVormen() As farmaceutischeVorm()
            Get
                Return Me.farmaceutischeVormenField
            End Get
            Set
                Me.farmaceutischeVormenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("WerkzameStof", IsNullable:=false)>  _
        Public Property WerkzameStoffen() As werkzameStof()
            Get
                Return Me.werkzameStoffenField
            End Get
            Set
                Me.werkzameStoffenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Onderdeel", IsNullable:=false)>  _
        Public Property Onderdelen() As onderdeel()
            Get
                Return Me.onderdelenField
            End Get
            Set
                Me.onderdelenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Indicatie", IsNullable:=false)>  _
        Public Property Indicaties() As indicatie()
            Get
                Return Me.indicatiesField
            End Get
            Set
                Me.indicatiesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Wachttijd", IsNullable:=false)>  _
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
    ''' Wraps only a doseringsVorm, so its XML is a single doseringsvorm child that carries the id
    ''' attribute and text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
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
    ''' Holds one naam child element, which is omitted when null.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class merknaamType
        
        Private naamField As String
        
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
    End Class
    
End Namespace
