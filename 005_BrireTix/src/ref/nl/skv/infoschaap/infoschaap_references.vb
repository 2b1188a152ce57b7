' Provides a SOAP client for the infoschaap service and the message types it exchanges.
' infoschaapWebservice sends arrays of VKIFormulier or SlachtkeurgegevensDetail, and queries data
' with arrays of Levensnummer. Each operation runs through a synchronous Invoke call or a
' Begin/End pair, and every call carries AuthHeaderValue as a SOAP header. Result types derive
' from ResponseClass, whose XmlInclude list lets the serializer recognize them; its ErrorItems and
' HasErrors carry reported errors. A caller creates the client, assigns AuthHeaderValue,
' optionally changes Url, then calls the operations.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.infoschaap

''' <summary>
''' WebServiceBinding names the binding and namespace that the method attributes below rely on.
''' SoapHttpClientProtocol supplies Invoke, BeginInvoke, EndInvoke and the Url, timeout and
''' credential settings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="infoschaapWebserviceSoap", [Namespace]:="service.infoschaap.nl")> _
Public Class infoschaapWebservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The header belongs to this client instance, so every call made through one instance, from
    ''' any thread, sends the same header object.
    ''' </summary>
    Private authHeaderValueField As AuthHeader

    ''' <summary>
    ''' Sets the default endpoint. Assigning Url afterwards sends all later calls on this instance
    ''' to the new address without changing any method.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.Url = "https://infoschaap.co-more.nl/service/algemeen/V1/Service.asmx"
    End Sub

    ''' <summary>
    ''' The SoapHeader attributes below refer to this member by its name string, so renaming it
    ''' breaks header sending. The value is read at each call, and a Nothing value adds no header.
    ''' </summary>
    Public Property AuthHeaderValue() As AuthHeader
        Get
            Return Me.authHeaderValueField
        End Get
        Set(value As AuthHeader)
            Me.authHeaderValueField = value
        End Set
    End Property

    ''' <summary>
    ''' Literal use with Wrapped style puts the array inside an element named after the operation,
    ''' in the service namespace, and the first part of the reply becomes the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infoschaap.nl/AddVKIFormulieren", RequestNamespace:="service.infoschaap.nl", ResponseNamespace:="service.infoschaap.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddVKIFormulieren(ByVal VKIformulieren() As VKIFormulier) As ResponseClass
        ' Invoke finds this method's SOAP metadata through the name string, which must match the
        ' method carrying the attribute. A SOAP fault surfaces as a SoapException and no result is
        ' returned.
        Dim results() As Object = Me.Invoke("AddVKIFormulieren", New Object() {VKIformulieren})
        ' results(0) is the deserialized return value. CType throws InvalidCastException if it is
        ' not a ResponseClass, but any type in ResponseClass's XmlInclude list casts fine.
        Return CType(results(0), ResponseClass)
    End Function

    ''' <summary>
    ''' Starts the same operation without blocking. The callback runs when the reply arrives, and
    ''' asyncState comes back through the IAsyncResult.
    ''' </summary>
    Public Function BeginAddVKIFormulieren(ByVal VKIformulieren() As VKIFormulier, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AddVKIFormulieren", New Object() {VKIformulieren}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be given the IAsyncResult from the matching Begin call; it blocks until the call
    ''' finishes and rethrows any fault raised by it.
    ''' </summary>
    Public Function EndAddVKIFormulieren(ByVal asyncResult As System.IAsyncResult) As ResponseClass
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), ResponseClass)
    End Function

    ''' <summary>
    ''' XmlArrayItem with IsNullable False makes the serializer skip Nothing entries in
    ''' Levensnummers rather than send them as nil items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infoschaap.nl/GetVKIDieren", RequestNamespace:="service.infoschaap.nl", ResponseNamespace:="service.infoschaap.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetVKIDieren(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ByVal Levensnummers() As Levensnummer) As VKIDier()
        Dim results() As Object = Me.Invoke("GetVKIDieren", New Object() {Levensnummers})
        ' Each returned VKIDier inherits ErrorItems and HasErrors, so problems can be reported per
        ' entry as well as through a fault.
        Return CType(results(0), VKIDier())
    End Function

    Public Function BeginGetVKIDieren(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetVKIDieren", New Object() {Levensnummers}, callback, asyncState)
    End Function

    Public Function EndGetVKIDieren(ByVal asyncResult As System.IAsyncResult) As VKIDier()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), VKIDier())
    End Function

    ''' <summary>
    ''' Same pattern as AddVKIFormulieren: the array is wrapped in an operation element and the
    ''' reply is read as a ResponseClass.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infoschaap.nl/AddSlachtkeurGegevens", RequestNamespace:="service.infoschaap.nl", ResponseNamespace:="service.infoschaap.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddSlachtkeurGegevens(ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail) As ResponseClass
        Dim results() As Object = Me.Invoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails})
        Return CType(results(0), ResponseClass)
    End Function

    Public Function BeginAddSlachtkeurGegevens(ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails}, callback, asyncState)
    End Function

    Public Function EndAddSlachtkeurGegevens(ByVal asyncResult As System.IAsyncResult) As ResponseClass
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), ResponseClass)
    End Function

    ''' <summary>
    ''' Takes the same identifier array as GetVKIDieren but returns SlachtkeurgegevensDetail
    ''' entries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infoschaap.nl/GetSlachtkeurgegevens", RequestNamespace:="service.infoschaap.nl", ResponseNamespace:="service.infoschaap.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetSlachtkeurgegevens(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ByVal Levensnummers() As Levensnummer) As SlachtkeurgegevensDetail()
        Dim results() As Object = Me.Invoke("GetSlachtkeurgegevens", New Object() {Levensnummers})
        Return CType(results(0), SlachtkeurgegevensDetail())
    End Function

    Public Function BeginGetSlachtkeurgegevens(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSlachtkeurgegevens", New Object() {Levensnummers}, callback, asyncState)
    End Function

    Public Function EndGetSlachtkeurgegevens(ByVal asyncResult As System.IAsyncResult) As SlachtkeurgegevensDetail()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), SlachtkeurgegevensDetail())
    End Function

    ''' <summary>
    ''' Returns VKI entries, each of which carries its own Levensnummer alongside the result values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infoschaap.nl/GetVKI", RequestNamespace:="service.infoschaap.nl", ResponseNamespace:="service.infoschaap.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetVKI(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ByVal Levensnummers() As Levensnummer) As VKI()
        Dim results() As Object = Me.Invoke("GetVKI", New Object() {Levensnummers})
        Return CType(results(0), VKI())
    End Function

    Public Function BeginGetVKI(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetVKI", New Object() {Levensnummers}, callback, asyncState)
    End Function

    Public Function EndGetVKI(ByVal asyncResult As System.IAsyncResult) As VKI()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), VKI())
    End Function
End Class

''' <summary>
''' XmlRoot gives the header element its namespace. Deriving from SoapHeader lets the framework
''' place the object in the SOAP header section and handle header attributes such as MustUnderstand.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="service.infoschaap.nl", IsNullable:=False)> _
Public Class AuthHeader
    Inherits System.Web.Services.Protocols.SoapHeader

    ''' <summary>
    ''' Username and Password are plain strings written as child elements of the header.
    ''' </summary>
    Private usernameField As String

    Private passwordField As String

    ''' <summary>
    ''' XmlAnyAttribute collects attributes on the header element that map to no other member when
    ''' reading, and writes them back out when serializing.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    Public Property Username() As String
        Get
            Return Me.usernameField
        End Get
        Set(value As String)
            Me.usernameField = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set(value As String)
            Me.passwordField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two separate strings, Dierlandcode and Dierlevensnummer, which nothing here joins or
''' validates. It does not derive from ResponseClass, so it carries no error fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")> _
Public Class Levensnummer

    Private dierlandcodeField As String

    Private dierlevensnummerField As String

    Public Property Dierlandcode() As String
        Get
            Return Me.dierlandcodeField
        End Get
        Set(value As String)
            Me.dierlandcodeField = value
        End Set
    End Property

    Public Property Dierlevensnummer() As String
        Get
            Return Me.dierlevensnummerField
        End Get
        Set(value As String)
            Me.dierlevensnummerField = value
        End Set
    End Property
End Class

''' <summary>
''' One reported error: an ErrorCode value plus free Itemdata text.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")> _
Public Class ErrorItem

    Private errorcodeField As ErrorCode

    Private itemdataField As String

    Public Property Errorcode() As ErrorCode
        Get
            Return Me.errorcodeField
        End Get
        Set(value As ErrorCode)
            Me.errorcodeField = value
        End Set
    End Property

    Public Property Itemdata() As String
        Get
            Return Me.itemdataField
        End Get
        Set(value As String)
            Me.itemdataField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlInclude registers each derived type, so a reply declared as ResponseClass can arrive with
''' xsi:type naming one of them. A new derived type must be added here, or deserializing it fails.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl"), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(VKI)), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(SlachtkeurgegevensDetail)), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIDier)), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(Geneesmiddel)), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(Dier)), _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIFormulier))> _
Public Class ResponseClass

    ''' <summary>
    ''' XmlArrayItem with IsNullable False makes Nothing entries in the array be skipped when
    ''' written.
    ''' </summary>
    Private errorItemsField() As ErrorItem

    ''' <summary>
    ''' A plain Boolean, so it is always written and defaults to False. It is stored separately from
    ''' ErrorItems, and this class does not keep the two in step.
    ''' </summary>
    Private hasErrorsField As Boolean

    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> _
    Public Property ErrorItems() As ErrorItem()
        Get
            Return Me.errorItemsField
        End Get
        Set(value As ErrorItem())
            Me.errorItemsField = value
        End Set
    End Property

    Public Property HasErrors() As Boolean
        Get
            Return Me.hasErrorsField
        End Get
        Set(value As Boolean)
            Me.hasErrorsField = value
        End Set
    End Property
End Class

''' <summary>
''' Result type for GetVKI. Value and StringValue form a pair, and so do Wachttijd and
''' WachttijdString, each combining a Boolean with a text form. Exportwaardigheid and both Booleans
''' are non-nullable, so they are always written, with default values when unset.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")> _
Public Class VKI
    Inherits ResponseClass

    Private valueField As Boolean

    Private stringValueField As String

    Private wachttijdField As Boolean

    Private wachttijdStringField As String

    Private exportwaardigheidField As ExportwaardigheidType

    Private levensnummerField As Levensnummer

    ''' <summary>
    ''' The only nullable member of VKI; Nothing is sent and received as a nil element.
    ''' </summary>
    Private datumOndertekeningField As System.Nullable(Of Date)

    Public Property Value() As Boolean
        Get
            Return Me.valueField
        End Get
        Set(value As Boolean)
            Me.valueField = value
        End Set
    End Property

    Public Property StringValue() As String
        Get
            Return Me.stringValueField
        End Get
        Set(value As String)
            Me.stringValueField = value
        End Set
    End Property

    Public Property Wachttijd() As Boolean
        Get
            Return Me.wachttijdField
        End Get
        Set(value As Boolean)
            Me.wachttijdField = value
        End Set
    End Property

    Public Property WachttijdString() As String
        Get
            Return Me.wachttijdStringField
        End Get
        Set(value As String)
            Me.wachttijdStringField = value
        End Set
    End Property

    Public Property Exportwaardigheid() As ExportwaardigheidType
        Get
            Return Me.exportwaardigheidField
        End Get
        Set(value As ExportwaardigheidType)
            Me.exportwaardigheidField = value
        End Set
    End Property

    Public Property Levensnummer() As Levensnummer
        Get
            Return Me.levensnummerField
        End Get
        Set(value As Levensnummer)
            Me.levensnummerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property DatumOndertekening() As System.Nullable(Of Date)
        Get
            Return Me.datumOndertekeningField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.datumOndertekeningField = value
        End Set
    End Property
End Class

End Namespace
