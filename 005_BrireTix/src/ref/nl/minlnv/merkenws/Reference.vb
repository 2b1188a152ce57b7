' SOAP client for a marks web service, together with the XML data types it exchanges.
' MerkenServiceService offers three operations. Each has a blocking form that calls Invoke and
' casts the first returned object. Each also has a Begin/End pair that starts the same call and
' later collects that result through the IAsyncResult. Each operation sends one request object and
' receives a response class inheriting that request, so the echoed request fields return along
' with a verwerkingsresultaatType and the operation's own data: a work number, a list of mark
' types, or a list of marks.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.merkenws
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MerkenWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/merkenWS_v2_0")>  _
    Partial Public Class MerkenServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The constructor only sets the default endpoint. Every operation posts to the current
        ''' Url, so a caller targeting another server must assign Url before the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://HOST/bms_v2_0/services/MerkenWS"
        End Sub
        
        ''' <summary>
        ''' RPC-style binding with literal encoding, an empty SOAPAction and empty request and
        ''' response namespaces. The attribute on the return type names the response element the
        ''' deserializer looks for, here controleerLevensnummerResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function controleerLevensnummer(ByVal request As controleerLevensnummerRequestType) As <System.Xml.Serialization.XmlElementAttribute("controleerLevensnummerResponse")> controleerLevensnummerResponseType
            ' Invoke serializes the request, posts it, and blocks until the reply arrives. It
            ' returns an array whose first item is the return value. The operation name string
            ' must match the method so the serializer finds the right mapping. A SOAP fault
            ' surfaces as a SoapException and a transport failure as a WebException, both thrown
            ' from this line.
            Dim results() As Object = Me.Invoke("controleerLevensnummer", New Object() {request})
            ' The single return value is cast to the response type. Besides its own data, the
            ' response also carries the echoed request fields.
            Return CType(results(0),controleerLevensnummerResponseType)
        End Function
        
        ''' <summary>
        ''' Begin starts the same call without blocking. The callback runs once the reply is in, and
        ''' asyncState is passed through untouched for the caller's use.
        ''' </summary>
        Public Function BegincontroleerLevensnummer(ByVal request As controleerLevensnummerRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("controleerLevensnummer", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. If the call has not
        ''' finished yet, EndInvoke blocks until it does.
        ''' </summary>
        Public Function EndcontroleerLevensnummer(ByVal asyncResult As System.IAsyncResult) As controleerLevensnummerResponseType
            ' Any fault from the asynchronous call is thrown here instead of from Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),controleerLevensnummerResponseType)
        End Function
        
        ''' <summary>
        ''' Uses the same binding settings as controleerLevensnummer. The expected response element
        ''' for this operation is merktypenResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMerktypen(ByVal request As merktypenRequestType) As <System.Xml.Serialization.XmlElementAttribute("merktypenResponse")> merktypenResponseType
            ' Posts a merktypenRequestType and blocks until the reply comes back. Faults surface
            ' exactly as in the other synchronous operations.
            Dim results() As Object = Me.Invoke("raadplegenMerktypen", New Object() {request})
            Return CType(results(0),merktypenResponseType)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of raadplegenMerktypen. Its result must be collected with
        ''' EndraadplegenMerktypen.
        ''' </summary>
        Public Function BeginraadplegenMerktypen(ByVal request As merktypenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenMerktypen", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginraadplegenMerktypen and casts its first result,
        ''' rethrowing any fault from the service.
        ''' </summary>
        Public Function EndraadplegenMerktypen(ByVal asyncResult As System.IAsyncResult) As merktypenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),merktypenResponseType)
        End Function
        
        ''' <summary>
        ''' Here the expected response element is named merkenResponseType, not …Response as in the
        ''' other two operations. Parsing the reply depends on this name matching the element the
        ''' service sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMerken(ByVal request As merkenRequestType) As <System.Xml.Serialization.XmlElementAttribute("merkenResponseType")> merkenResponseType
            ' Blocks until the list of marks is returned. The marks appear in the merk array of
            ' the result.
            Dim results() As Object = Me.Invoke("raadplegenMerken", New Object() {request})
            Return CType(results(0),merkenResponseType)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of raadplegenMerken. Pair it with EndraadplegenMerken.
        ''' </summary>
        Public Function BeginraadplegenMerken(ByVal request As merkenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenMerken", New Object() {request}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the result of BeginraadplegenMerken, blocking if it is not finished yet.
        ''' </summary>
        Public Function EndraadplegenMerken(ByVal asyncResult As System.IAsyncResult) As merkenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),merkenResponseType)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(controleerLevensnummerResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class controleerLevensnummerRequestType
        
        ''' <summary>
        ''' Request carrying two country-code and number pairs plus a species number. The XmlInclude
        ''' lets a controleerLevensnummerResponseType pass wherever this request type is declared.
        ''' </summary>
        Private requestIDField As String
        
        Private dierLandcode1Field As String
        
        Private dierLandcode2Field As String
        
        Private dierLevensnummer1Field As String
        
        Private dierLevensnummer2Field As String
        
        ''' <summary>
        ''' dierSoort is a plain Integer, not a Nullable. It is therefore always written; a request
        ''' that never sets it sends 0, and a reply without the element leaves it at 0.
        ''' </summary>
        Private dierSoortField As Integer
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property dierLandcode1() As String
            Get
                Return Me.dierLandcode1Field
            End Get
            Set
                Me.dierLandcode1Field = value
            End Set
        End Property
        
        Public Property dierLandcode2() As String
            Get
                Return Me.dierLandcode2Field
            End Get
            Set
                Me.dierLandcode2Field = value
            End Set
        End Property
        
        Public Property dierLevensnummer1() As String
            Get
                Return Me.dierLevensnummer1Field
            End Get
            Set
                Me.dierLevensnummer1Field = value
            End Set
        End Property
        
        Public Property dierLevensnummer2() As String
            Get
                Return Me.dierLevensnummer2Field
            End Get
            Set
                Me.dierLevensnummer2Field = value
            End Set
        End Property
        
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class merkType
        
        ''' <summary>
        ''' One mark record in the raadplegenMerken result. Every property here is nil-able, so
        ''' absent data arrives as Nothing instead of an empty string or zero.
        ''' </summary>
        Private codeFabrikantField As String
        
        Private codeSoortMerkField As String
        
        Private codeLeverancierField As String
        
        Private naamLeverancierField As String
        
        Private codeMerktypeField As String
        
        Private codeVormOormerkField As String
        
        Private omschrijvingMerktypeField As String
        
        ''' <summary>
        ''' The order date stays a string, so its format is whatever the service sends.
        ''' </summary>
        Private datumBestellingField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' The two numeric mark fields are Nullable(Of Integer). A nil element reads as an empty
        ''' Nullable, so callers must check HasValue before using the number.
        ''' </summary>
        Private merkVersienummerField As System.Nullable(Of Integer)
        
        Private ubnOpMerkField As String
        
        Private groepsmerkAantalField As System.Nullable(Of Integer)
        
        Private relatienummerHouderField As String
        
        Private ubnGeboortemeldingOntbrField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeFabrikant() As String
            Get
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeLeverancier() As String
            Get
                Return Me.codeLeverancierField
            End Get
            Set
                Me.codeLeverancierField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamLeverancier() As String
            Get
                Return Me.naamLeverancierField
            End Get
            Set
                Me.naamLeverancierField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeMerktype() As String
            Get
                Return Me.codeMerktypeField
            End Get
            Set
                Me.codeMerktypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeVormOormerk() As String
            Get
                Return Me.codeVormOormerkField
            End Get
            Set
                Me.codeVormOormerkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property omschrijvingMerktype() As String
            Get
                Return Me.omschrijvingMerktypeField
            End Get
            Set
                Me.omschrijvingMerktypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumBestelling() As String
            Get
                Return Me.datumBestellingField
            End Get
            Set
                Me.datumBestellingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property merkVersienummer() As System.Nullable(Of Integer)
            Get
                Return Me.merkVersienummerField
            End Get
            Set
                Me.merkVersienummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ubnOpMerk() As String
            Get
                Return Me.ubnOpMerkField
            End Get
            Set
                Me.ubnOpMerkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property groepsmerkAantal() As System.Nullable(Of Integer)
            Get
                Return Me.groepsmerkAantalField
            End Get
            Set
                Me.groepsmerkAantalField = value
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
        Public Property ubnGeboortemeldingOntbr() As String
            Get
                Return Me.ubnGeboortemeldingOntbrField
            End Get
            Set
                Me.ubnGeboortemeldingOntbrField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class merkenResponseType
        Inherits merkenRequestType
        
        ''' <summary>
        ''' Adds the processing result and the marks list to the fields inherited from
        ''' merkenRequestType.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private merkField() As merkType
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Marks are read from repeated merk elements with no wrapper element. Two marks in the
        ''' reply give a two-element array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("merk")>  _
        Public Property merk() As merkType()
            Get
                Return Me.merkField
            End Get
            Set
                Me.merkField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>  _
    Partial Public Class verwerkingsresultaatType
        
        ''' <summary>
        ''' Processing result shared by the three response types in this namespace. Its schema
        ''' namespace is algemeen rather than merken, so its child elements are matched in that
        ''' namespace.
        ''' </summary>
        Private foutcodeField As String
        
        Private foutmeldingField As String
        
        Private soortFoutIndicatorField As String
        
        ''' <summary>
        ''' All four outcome fields are nil-able strings. Callers compare their text directly, since
        ''' none of them is a Boolean or numeric value.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(merktypenResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class merktypenRequestType
        
        ''' <summary>
        ''' requestID and selTypeBestelling are not nil-able, so they are left out when Nothing.
        ''' selDierSoort, by contrast, is written as xsi:nil when empty.
        ''' </summary>
        Private requestIDField As String
        
        Private selTypeBestellingField As String
        
        Private selDierSoortField As String
        
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property selTypeBestelling() As String
            Get
                Return Me.selTypeBestellingField
            End Get
            Set
                Me.selTypeBestellingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierSoort() As String
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class merktypenResponseType
        Inherits merktypenRequestType
        
        ''' <summary>
        ''' Adds the processing result and the mark-type list to the echoed request fields.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private merkentypeField() As merkentypeType
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mark types arrive as repeated merkentype elements. An empty reply leaves no entries to
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("merkentype")>  _
        Public Property merkentype() As merkentypeType()
            Get
                Return Me.merkentypeField
            End Get
            Set
                Me.merkentypeField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Partial Public Class controleerLevensnummerResponseType
        Inherits controleerLevensnummerRequestType
        
        ''' <summary>
        ''' Adds the processing result and a work number to the inherited fields. It also inherits
        ''' the non-nullable dierSoort, which defaults to 0 if the reply omits it.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private dierWerknummerField As String
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The work number is nil-able. A nil element reads back as Nothing, so callers should
        ''' check for Nothing before using it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
    End Class
    
End Namespace
