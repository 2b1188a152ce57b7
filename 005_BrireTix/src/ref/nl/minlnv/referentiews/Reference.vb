' Calls a reference-data web service over SOAP and maps its replies back to typed objects. Each of
' the eight operations comes in three forms: a blocking call, plus a Begin/End pair for the
' asynchronous pattern, where End must receive the IAsyncResult returned by Begin. Every form
' hands the operation name and the single request object to the base class. The base class
' serializes the request, posts it to Url, and returns the deserialized reply, of which only the
' first result is used. The request and response classes follow the same layout as the change-feed
' classes, with each response inheriting requestID from its request.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.referentiews

    ''' <summary>
    ''' Client proxy class. The binding attribute names the service binding and namespace this
    ''' client follows, and DebuggerStepThrough makes the debugger step over its methods.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReferentieWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/referentieWS_v2_0")>  _
    Public Class ReferentieServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sets Url to the fixed address in the code. To reach a different endpoint, assign Url
        ''' after construction and before the first call, because every method posts to whatever Url
        ''' holds at that moment.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://HOST/bms_v2_0/services/ReferentieWS"
        End Sub
        
        ''' <summary>
        ''' RPC style with literal use, an empty SOAPAction and empty request and response
        ''' namespaces, so the wrapper elements are unqualified. The return value is read from the
        ''' element named diersoortenResponse, and changing that name breaks parsing of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenDiersoorten(ByVal request As diersoortenRequestType) As <System.Xml.Serialization.XmlElementAttribute("diersoortenResponse")> diersoortenResponseType
            ' Invoke finds this method's SOAP metadata by the string given, so the string must
            ' stay identical to the method name. results(0) holds the deserialized return value.
            ' CType turns a missing or nil reply into Nothing and throws InvalidCastException if
            ' the reply has another type.
            Dim results() As Object = Me.Invoke("raadplegenDiersoorten", New Object() {request})
            Return CType(results(0),diersoortenResponseType)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The callback runs when the call completes, and
        ''' asyncState is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginraadplegenDiersoorten(ByVal request As diersoortenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenDiersoorten", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginraadplegenDiersoorten finishes, then returns its
        ''' result. A SOAP fault or transport error from that call is thrown here, not in the Begin
        ''' method.
        ''' </summary>
        Public Function EndraadplegenDiersoorten(ByVal asyncResult As System.IAsyncResult) As diersoortenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),diersoortenResponseType)
        End Function
        
        ''' <summary>
        ''' Same shape as raadplegenDiersoorten: only the operation name, request type and response
        ''' element name differ, and all three must stay consistent with each other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenLanden(ByVal request As landenRequestType) As <System.Xml.Serialization.XmlElementAttribute("landenResponse")> landenResponseType
            Dim results() As Object = Me.Invoke("raadplegenLanden", New Object() {request})
            Return CType(results(0),landenResponseType)
        End Function
        
        Public Function BeginraadplegenLanden(ByVal request As landenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenLanden", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenLanden(ByVal asyncResult As System.IAsyncResult) As landenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),landenResponseType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenEULanden(ByVal request As EUlandenRequestType) As <System.Xml.Serialization.XmlElementAttribute("EUlandenResponse")> EUlandenResponseType
            Dim results() As Object = Me.Invoke("raadplegenEULanden", New Object() {request})
            Return CType(results(0),EUlandenResponseType)
        End Function
        
        Public Function BeginraadplegenEULanden(ByVal request As EUlandenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenEULanden", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenEULanden(ByVal asyncResult As System.IAsyncResult) As EUlandenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EUlandenResponseType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenHaarkleuren(ByVal request As haarkleurenRequestType) As <System.Xml.Serialization.XmlElementAttribute("haarkleurenResponse")> haarkleurenResponseType
            Dim results() As Object = Me.Invoke("raadplegenHaarkleuren", New Object() {request})
            Return CType(results(0),haarkleurenResponseType)
        End Function
        
        Public Function BeginraadplegenHaarkleuren(ByVal request As haarkleurenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenHaarkleuren", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenHaarkleuren(ByVal asyncResult As System.IAsyncResult) As haarkleurenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),haarkleurenResponseType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenDomeinen(ByVal request As domeinenRequestType) As <System.Xml.Serialization.XmlElementAttribute("domeinenResponse")> domeinenResponseType
            Dim results() As Object = Me.Invoke("raadplegenDomeinen", New Object() {request})
            Return CType(results(0),domeinenResponseType)
        End Function
        
        Public Function BeginraadplegenDomeinen(ByVal request As domeinenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenDomeinen", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenDomeinen(ByVal asyncResult As System.IAsyncResult) As domeinenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),domeinenResponseType)
        End Function
        
        ''' <summary>
        ''' The Begin and End methods pass the same operation string as the blocking call, so
        ''' renaming the operation means changing all three strings together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenDestructors(ByVal request As destructorsRequestType) As <System.Xml.Serialization.XmlElementAttribute("destructorsResponse")> destructorsResponseType
            Dim results() As Object = Me.Invoke("raadplegenDestructors", New Object() {request})
            Return CType(results(0),destructorsResponseType)
        End Function
        
        Public Function BeginraadplegenDestructors(ByVal request As destructorsRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenDestructors", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenDestructors(ByVal asyncResult As System.IAsyncResult) As destructorsResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),destructorsResponseType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenVlagsoorten(ByVal request As vlagsoortenRequestType) As <System.Xml.Serialization.XmlElementAttribute("vlagsoortenResponse")> vlagsoortenResponseType
            Dim results() As Object = Me.Invoke("raadplegenVlagsoorten", New Object() {request})
            Return CType(results(0),vlagsoortenResponseType)
        End Function
        
        Public Function BeginraadplegenVlagsoorten(ByVal request As vlagsoortenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenVlagsoorten", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenVlagsoorten(ByVal asyncResult As System.IAsyncResult) As vlagsoortenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),vlagsoortenResponseType)
        End Function
        
        ''' <summary>
        ''' Last operation, built on the same Invoke, cast and async pattern as the others; its
        ''' reply carries a list of productiedoelType entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenProductiedoelen(ByVal request As productiedoelenRequestType) As <System.Xml.Serialization.XmlElementAttribute("productiedoelenResponse")> productiedoelenResponseType
            Dim results() As Object = Me.Invoke("raadplegenProductiedoelen", New Object() {request})
            Return CType(results(0),productiedoelenResponseType)
        End Function
        
        Public Function BeginraadplegenProductiedoelen(ByVal request As productiedoelenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenProductiedoelen", New Object() {request}, callback, asyncState)
        End Function
        
        Public Function EndraadplegenProductiedoelen(ByVal asyncResult As System.IAsyncResult) As productiedoelenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),productiedoelenResponseType)
        End Function
    End Class
    
    ''' <summary>
    ''' Request carrying only requestID. XmlInclude registers the derived response type, so an
    ''' object of that type can stand where this one is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(diersoortenResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class diersoortenRequestType
        
        ''' <summary>
        ''' requestID has no XmlElement attribute, so a Nothing value is omitted rather than written
        ''' as nil.
        ''' </summary>
        Private requestIDField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One production purpose entry: a code, a description and related classification strings. All
    ''' are nil-able, so a Nothing value comes through as an xsi:nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class productiedoelType
        
        Private codeField As String
        
        Private omschrijvingField As String
        
        Private subdiersoortField As String
        
        Private productiedoelCategorieField As String
        
        Private productiedoelActiviteitField As String
        
        Private productiedoelTypeInrichtingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property subdiersoort() As String
            Get
                Return Me.subdiersoortField
            End Get
            Set
                Me.subdiersoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property productiedoelCategorie() As String
            Get
                Return Me.productiedoelCategorieField
            End Get
            Set
                Me.productiedoelCategorieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property productiedoelActiviteit() As String
            Get
                Return Me.productiedoelActiviteitField
            End Get
            Set
                Me.productiedoelActiviteitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property productiedoelTypeInrichting() As String
            Get
                Return Me.productiedoelTypeInrichtingField
            End Get
            Set
                Me.productiedoelTypeInrichtingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as diersoortenRequestType: requestID only, with XmlInclude for its response
    ''' subclass.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(productiedoelenResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class productiedoelenRequestType
        
        Private requestIDField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for the production purpose lookup. It inherits requestID, which is serialized
    ''' before the list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v2_0")>  _
    Public Class productiedoelenResponseType
        Inherits productiedoelenRequestType
        
        Private productiedoelField() As productiedoelType
        
        ''' <summary>
        ''' Flattened list without IsNullable: each entry becomes a sibling productiedoel element,
        ''' Nothing entries are skipped, and a Nothing array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("productiedoel")>  _
        Public Property productiedoel() As productiedoelType()
            Get
                Return Me.productiedoelField
            End Get
            Set
                Me.productiedoelField = value
            End Set
        End Property
    End Class
    
End Namespace
