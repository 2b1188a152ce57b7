' Client-side SOAP proxy for a license web service, plus the XML-serialized classes that travel in
' its requests and replies. Service passes each call to its SoapHttpClientProtocol base, which
' wraps the arguments in a document/literal envelope, posts it to Url and turns the reply back
' into an SResponseMessage, SGetLicense or SGetChangedProducts. Each remote operation comes three
' ways: a blocking method, and a Begin/End pair that passes the same operation name, so both paths
' use the blocking method's SOAP metadata. V3 operations repeat an older operation and add a
' nullable relation number, which is sent as an explicit nil element when it has no value. The
' only state kept between calls is the base class's settings, such as Url.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.license

    ''' <summary>
    ''' The binding attribute ties every operation below to the ServiceSoap binding in the service
    ''' namespace. DebuggerStepThrough makes the debugger step over these members, so a breakpoint
    ''' must be placed inside one to stop here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Presets the endpoint. Callers can assign Url after construction to reach another server,
        ''' because the base class reads it when each request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://servicedev.example/Service.asmx"
        End Sub

        ''' <summary>
        ''' The action, request and response namespaces, Literal use and Wrapped style fix the
        ''' envelope. The arguments become child elements of one element named after the operation,
        ''' so the server must expect exactly that shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/AddLicense", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddLicense(ByVal iProduct As SProduct) As SResponseMessage
            ' Invoke looks up this operation's metadata by the name string and matches the array
            ' to the parameters by position. It then posts the request and blocks until the reply
            ' arrives. A SOAP fault is raised as SoapException and a transport failure as
            ' WebException.
            Dim results() As Object = Me.Invoke("AddLicense", New Object() {iProduct})
            ' Element 0 of the results holds the return value; any further elements would be out
            ' parameters, and this operation has none.
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginAddLicense(ByVal iProduct As SProduct, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the reply. The request is built from the
            ' AddLicense metadata of the blocking method, so renaming that method or its name
            ' string breaks both paths.
            Return Me.BeginInvoke("AddLicense", New Object() {iProduct}, callback, asyncState)
        End Function

        Public Function EndAddLicense(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            ' EndInvoke blocks until the call started by BeginAddLicense finishes and rethrows any
            ' fault that call hit. It accepts only the IAsyncResult that the matching Begin call
            ' returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' Wrapped style: the integer and the activation code go out as two child elements of a
        ''' GetLicenseByActivationCode element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/GetLicenseByActivationCode", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenseByActivationCode(ByVal iApplicationNumber As Integer, ByVal iActivationCode As String) As SGetLicense
            ' The array order must follow the signature, since Invoke binds values by position and
            ' not by name.
            Dim results() As Object = Me.Invoke("GetLicenseByActivationCode", New Object() {iApplicationNumber, iActivationCode})
            Return CType(results(0),SGetLicense)
        End Function

        Public Function BeginGetLicenseByActivationCode(ByVal iApplicationNumber As Integer, ByVal iActivationCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking call; the reply is collected with
            ' EndGetLicenseByActivationCode.
            Return Me.BeginInvoke("GetLicenseByActivationCode", New Object() {iApplicationNumber, iActivationCode}, callback, asyncState)
        End Function

        Public Function EndGetLicenseByActivationCode(ByVal asyncResult As System.IAsyncResult) As SGetLicense
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SGetLicense)
        End Function

        ''' <summary>
        ''' Looks up a license by application, holder and dealer numbers together with a system key;
        ''' the key is sent as a string element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/GetLicenseByLicenseHolder", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenseByLicenseHolder(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iSystemKey As String) As SGetLicense
            ' Four values bound by position: application number, license holder, dealer number,
            ' then system key.
            Dim results() As Object = Me.Invoke("GetLicenseByLicenseHolder", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iSystemKey})
            Return CType(results(0),SGetLicense)
        End Function

        Public Function BeginGetLicenseByLicenseHolder(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iSystemKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must keep the same order as the blocking method, because both are serialized against
            ' its parameter list.
            Return Me.BeginInvoke("GetLicenseByLicenseHolder", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iSystemKey}, callback, asyncState)
        End Function

        Public Function EndGetLicenseByLicenseHolder(ByVal asyncResult As System.IAsyncResult) As SGetLicense
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SGetLicense)
        End Function

        ''' <summary>
        ''' IsNullable on iRelationNumber makes a Nothing value go out as an element marked xsi:nil
        ''' instead of being dropped, so the server receives the element in every call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/GetLicenseByLicenseHolderV3", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenseByLicenseHolderV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String) As SGetLicense
            ' iRelationNumber sits between the dealer number and the system key. Swapping
            ' positions in the array would send the values under the wrong element names.
            Dim results() As Object = Me.Invoke("GetLicenseByLicenseHolderV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey})
            Return CType(results(0),SGetLicense)
        End Function

        Public Function BeginGetLicenseByLicenseHolderV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This parameter has no IsNullable attribute, but the request is serialized from the
            ' GetLicenseByLicenseHolderV3 metadata, so nil handling matches the blocking call.
            Return Me.BeginInvoke("GetLicenseByLicenseHolderV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey}, callback, asyncState)
        End Function

        Public Function EndGetLicenseByLicenseHolderV3(ByVal asyncResult As System.IAsyncResult) As SGetLicense
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SGetLicense)
        End Function

        ''' <summary>
        ''' Unlike the lookup operations, this one takes no system key; only the three numbers
        ''' identify the license.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/DelLicense", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DelLicense(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer) As SResponseMessage
            ' Three values in signature order; the reply carries only State, Code and Message.
            Dim results() As Object = Me.Invoke("DelLicense", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginDelLicense(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelLicense", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber}, callback, asyncState)
        End Function

        Public Function EndDelLicense(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' V3 form of DelLicense: the relation number follows the dealer number and is sent as nil
        ''' when it has no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/DelLicenseV3", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DelLicenseV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal iRelationNumber As System.Nullable(Of Integer)) As SResponseMessage
            ' The position of each value in the array must match the signature order shown above.
            Dim results() As Object = Me.Invoke("DelLicenseV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginDelLicenseV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelLicenseV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber}, callback, asyncState)
        End Function

        Public Function EndDelLicenseV3(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' Same four inputs as GetLicenseByLicenseHolder, but it replies with only a status message
        ''' and no modules.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/SetLicenseActivated", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLicenseActivated(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iSystemKey As String) As SResponseMessage
            ' Values bound by position: application number, license holder, dealer number, then
            ' system key.
            Dim results() As Object = Me.Invoke("SetLicenseActivated", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iSystemKey})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginSetLicenseActivated(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iSystemKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetLicenseActivated", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iSystemKey}, callback, asyncState)
        End Function

        Public Function EndSetLicenseActivated(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' V3 form of SetLicenseActivated: the nullable relation number is inserted before the
        ''' system key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/SetLicenseActivatedV3", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLicenseActivatedV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String) As SResponseMessage
            ' Five positional values; keep this array in step with the signature when parameters
            ' change.
            Dim results() As Object = Me.Invoke("SetLicenseActivatedV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginSetLicenseActivatedV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetLicenseActivatedV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey}, callback, asyncState)
        End Function

        Public Function EndSetLicenseActivatedV3(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' Sends an info version string for the license identified by the three numbers; the reply
        ''' carries only the status fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/SetInfo", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetInfo(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iInfoVersion As String) As SResponseMessage
            ' iInfoVersion goes last, after the three identifying numbers.
            Dim results() As Object = Me.Invoke("SetInfo", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iInfoVersion})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginSetInfo(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iInfoVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetInfo", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iInfoVersion}, callback, asyncState)
        End Function

        Public Function EndSetInfo(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' V3 form of SetInfo: the relation number comes before the info version and is sent as nil
        ''' when it has no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/SetInfoV3", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetInfoV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iInfoVersion As String) As SResponseMessage
            ' Five positional values ending with the info version.
            Dim results() As Object = Me.Invoke("SetInfoV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iInfoVersion})
            Return CType(results(0),SResponseMessage)
        End Function

        Public Function BeginSetInfoV3(ByVal iApplicationNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iDealerNumber As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iInfoVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetInfoV3", New Object() {iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iInfoVersion}, callback, asyncState)
        End Function

        Public Function EndSetInfoV3(ByVal asyncResult As System.IAsyncResult) As SResponseMessage
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SResponseMessage)
        End Function

        ''' <summary>
        ''' Takes no arguments, so the wrapped request element is sent with no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("BRIGHT_Internal_v1_0_0/GetChangedProducts", RequestNamespace:="BRIGHT_Internal_v1_0_0", ResponseNamespace:="BRIGHT_Internal_v1_0_0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChangedProducts() As SGetChangedProducts
            ' New Object(-1) {} declares an upper bound of -1, which gives a zero-length array to
            ' match the empty parameter list.
            Dim results() As Object = Me.Invoke("GetChangedProducts", New Object(-1) {})
            Return CType(results(0),SGetChangedProducts)
        End Function

        Public Function BeginGetChangedProducts(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty argument array as the blocking call; the reply is collected with
            ' EndGetChangedProducts.
            Return Me.BeginInvoke("GetChangedProducts", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetChangedProducts(ByVal asyncResult As System.IAsyncResult) As SGetChangedProducts
            ' The cast yields SGetChangedProducts, whose Products array may be Nothing when the
            ' reply lists no products.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SGetChangedProducts)
        End Function
    End Class

    ''' <summary>
    ''' AddLicense sends this type as its request, and SGetChangedProducts.Products holds it in
    ''' replies. Each public property is serialized as a child element in the service namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SProduct

        ''' <summary>
        ''' Integer fields start at 0 and are always serialized, so an unset ProductId is sent as 0
        ''' and not left out.
        ''' </summary>
        Private productIdField As Integer

        Private applicationNumberField As Integer

        Private licenseHolderField As Integer

        Private dealerNumberField As Integer

        ''' <summary>
        ''' Nothing here is written as a nil element, because of the attribute on RelationNumber.
        ''' </summary>
        Private relationNumberField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The string fields start as Nothing, and the serializer leaves out a string element whose
        ''' value is Nothing.
        ''' </summary>
        Private systemKeyField As String

        Private licenseActivationCodeField As String

        ''' <summary>
        ''' Holds the enum's zero value until it is set, and that value is serialized like any
        ''' other.
        ''' </summary>
        Private licenseStateField As ELicenseState

        Private infoVersionField As String

        ''' <summary>
        ''' Nothing or an empty array writes no Modules elements at all.
        ''' </summary>
        Private modulesField() As SProductModule

        Private logItemsField() As SProductLog

        Public Property ProductId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property

        Public Property ApplicationNumber() As Integer
            Get
                Return Me.applicationNumberField
            End Get
            Set
                Me.applicationNumberField = value
            End Set
        End Property

        Public Property LicenseHolder() As Integer
            Get
                Return Me.licenseHolderField
            End Get
            Set
                Me.licenseHolderField = value
            End Set
        End Property

        Public Property DealerNumber() As Integer
            Get
                Return Me.dealerNumberField
            End Get
            Set
                Me.dealerNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Without IsNullable, a Nothing value would simply drop the element; with it, the element
        ''' is sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationNumber() As System.Nullable(Of Integer)
            Get
                Return Me.relationNumberField
            End Get
            Set
                Me.relationNumberField = value
            End Set
        End Property

        Public Property SystemKey() As String
            Get
                Return Me.systemKeyField
            End Get
            Set
                Me.systemKeyField = value
            End Set
        End Property

        Public Property LicenseActivationCode() As String
            Get
                Return Me.licenseActivationCodeField
            End Get
            Set
                Me.licenseActivationCodeField = value
            End Set
        End Property

        Public Property LicenseState() As ELicenseState
            Get
                Return Me.licenseStateField
            End Get
            Set
                Me.licenseStateField = value
            End Set
        End Property

        Public Property InfoVersion() As String
            Get
                Return Me.infoVersionField
            End Get
            Set
                Me.infoVersionField = value
            End Set
        End Property

        ''' <summary>
        ''' Giving an element name without an array wrapper writes each module as its own Modules
        ''' element directly under the product. The server must expect that flat layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Modules")>  _
        Public Property Modules() As SProductModule()
            Get
                Return Me.modulesField
            End Get
            Set
                Me.modulesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat like Modules: each log entry becomes a separate LogItems element with no enclosing
        ''' container.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LogItems")>  _
        Public Property LogItems() As SProductLog()
            Get
                Return Me.logItemsField
            End Get
            Set
                Me.logItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One module entry. It appears both in SProduct.Modules and in SGetLicense.Modules, and
    ''' carries its own ProductId next to the owning product's.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SProductModule

        Private productModuleIdField As Integer

        Private productIdField As Integer

        ''' <summary>
        ''' Integer and always serialized, so a module left unset is sent with Number 0 and Value 0.
        ''' </summary>
        Private numberField As Integer

        Private nameField As String

        Private valueField As Integer

        ''' <summary>
        ''' Defaults to False and is always written, so a module created without setting Enabled is
        ''' sent as disabled.
        ''' </summary>
        Private enabledField As Boolean

        ''' <summary>
        ''' Optional start bound; when it has no value it is written as nil, not left out.
        ''' </summary>
        Private dateTimeFromField As System.Nullable(Of Date)

        Private dateTimeUntilField As System.Nullable(Of Date)

        Public Property ProductModuleId() As Integer
            Get
                Return Me.productModuleIdField
            End Get
            Set
                Me.productModuleIdField = value
            End Set
        End Property

        Public Property ProductId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is sent as a nil DateTimeFrom element, so the element appears in every
        ''' serialized module.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateTimeFrom() As System.Nullable(Of Date)
            Get
                Return Me.dateTimeFromField
            End Get
            Set
                Me.dateTimeFromField = value
            End Set
        End Property

        ''' <summary>
        ''' Optional end bound; handled like DateTimeFrom, nil when it has no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateTimeUntil() As System.Nullable(Of Date)
            Get
                Return Me.dateTimeUntilField
            End Get
            Set
                Me.dateTimeUntilField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlInclude registers both subclasses so the serializer can read and write them, tagged with
    ''' xsi:type, wherever SResponseMessage is the declared type. Removing an entry stops that
    ''' subclass from being handled through a base-typed slot.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(SGetChangedProducts)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SGetLicense)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SResponseMessage

        ''' <summary>
        ''' Holds the enum's zero value until it is set; its members are not described here.
        ''' </summary>
        Private stateField As EResponseTypes

        Private codeField As String

        Private messageField As String

        Public Property State() As EResponseTypes
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property

        ''' <summary>
        ''' A string that is left out of the XML when it is Nothing.
        ''' </summary>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply of GetChangedProducts. The inherited State, Code and Message are serialized before
    ''' Products, because base members come first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SGetChangedProducts
        Inherits SResponseMessage

        ''' <summary>
        ''' Nothing when the reply has no Products elements, so callers must check for Nothing
        ''' before iterating.
        ''' </summary>
        Private productsField() As SProduct

        ''' <summary>
        ''' Flat array: each product is its own Products element, with no wrapper element around
        ''' them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Products")>  _
        Public Property Products() As SProduct()
            Get
                Return Me.productsField
            End Get
            Set
                Me.productsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply of both license lookups. It carries the inherited status fields plus the product's
    ''' modules.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SGetLicense
        Inherits SResponseMessage

        Private modulesField() As SProductModule

        ''' <summary>
        ''' Uses the same flat Modules layout as SProduct.Modules, so one module shape serves both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Modules")>  _
        Public Property Modules() As SProductModule()
            Get
                Return Me.modulesField
            End Get
            Set
                Me.modulesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One log entry attached to a product through SProduct.LogItems.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Class SProductLog

        Private modulesProductLogIdField As Integer

        ''' <summary>
        ''' A String here, whereas SProduct and SProductModule hold ProductId as Integer, so
        ''' matching a log entry to a product needs a conversion.
        ''' </summary>
        Private productIdField As String

        Private actionField As String

        ''' <summary>
        ''' Not nullable, so it is always written; an unset value is sent as Date.MinValue.
        ''' </summary>
        Private dateTimeField As Date

        ''' <summary>
        ''' Holds the enum's zero value until it is set, and is always serialized.
        ''' </summary>
        Private stateField As ELogStates

        Public Property ModulesProductLogId() As Integer
            Get
                Return Me.modulesProductLogIdField
            End Get
            Set
                Me.modulesProductLogIdField = value
            End Set
        End Property

        Public Property ProductId() As String
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property

        Public Property Action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property

        ''' <summary>
        ''' Inside this class the name DateTime refers to this property and hides the
        ''' System.DateTime type, so code placed here must write Date or System.DateTime to use the
        ''' type.
        ''' </summary>
        Public Property DateTime() As Date
            Get
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property

        Public Property State() As ELogStates
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
    End Class

End Namespace
