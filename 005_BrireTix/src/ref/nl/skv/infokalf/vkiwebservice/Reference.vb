' Calls one remote SOAP endpoint and maps the XML it exchanges to .NET types. VKIwebservice builds
' on SoapHttpClientProtocol: each operation packs its arguments into an object array in signature
' order, and Invoke serializes them into one wrapped request. Element 0 of the returned array is
' then cast to the operation's result type. Each operation also has a Begin/End pair, and End must
' receive the IAsyncResult that its own Begin returned. The other classes are property bags for
' XmlSerializer; each value-type member has a Specified flag that decides whether its element is
' written and records whether it was read.
Option Strict On
Option Explicit On


Namespace ref.nl.skv.infokalf.vkiwebservice
    
    ''' <summary>
    ''' Proxy for the binding named in WebServiceBindingAttribute, and each SOAP action below starts
    ''' with the same namespace. Invoke finds the request and response shapes from the attributes on
    ''' the method whose name it is given. The string passed to Invoke must therefore equal the name
    ''' of the method that carries those attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IVKIwebservice", [Namespace]:="http://tempuri.org/")>  _
    Public Class VKIwebservice
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The constructor only sets the default endpoint. Url can be reassigned before any
            ' call to reach another host, because SoapHttpClientProtocol builds each web request
            ' from the current Url value.
            Me.Url = "https://infokalf.skv.info/service/VKIService/V2/VKIwebservice.svc"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IVKIwebservice/Info", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Info() As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> String
            ' New Object(-1) {} has upper bound -1 and so zero elements, which matches Info's
            ' empty parameter list; the request body is just an empty wrapper element. Invoke
            ' blocks until the reply is parsed and raises a SoapException when the service returns
            ' a fault, so the cast below only runs on a normal reply.
            Dim results() As Object = Me.Invoke("Info", New Object(-1) {})
            ' The return element is nullable, so a nil reply leaves results(0) as Nothing and
            ' CType passes it through. Callers must accept Nothing as well as a string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The callback runs when the call completes,
            ' and asyncState is handed back unchanged through the IAsyncResult's AsyncState, so
            ' the callback can find its context.
            Return Me.BeginInvoke("Info", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInfo(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits for completion if the call is still running. Any fault or transport
            ' error is rethrown here rather than in BeginInfo.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IVKIwebservice/GetVKIdieren", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVKIdieren(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V2")> ByVal request() As RequestVKIDier) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseVKIDier
            ' The array order username, password, request must match this method's parameter
            ' order, because Invoke writes array position i as the i-th parameter element inside
            ' the wrapped request. The credentials travel as the first two body elements of every
            ' call, next to the data. A request of Nothing is sent as a nil element because of
            ' IsNullable on XmlArray, and an empty array is sent as an element with no items. Each
            ' item is written in the namespace from XmlArrayItem, which matches the namespace in
            ' RequestVKIDier's own XmlType.
            Dim results() As Object = Me.Invoke("GetVKIdieren", New Object() {username, password, request})
            ' Under Option Strict the Object in results(0) needs this explicit cast. A nil reply
            ' comes back as Nothing, so callers must test the result before reading its members.
            Return CType(results(0),ResponseVKIDier)
        End Function
        
        '''<remarks/>
        Public Function BeginGetVKIdieren(ByVal username As String, ByVal password As String, ByVal request() As RequestVKIDier, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as GetVKIdieren, and its result is only available
            ' through EndGetVKIdieren.
            Return Me.BeginInvoke("GetVKIdieren", New Object() {username, password, request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVKIdieren(ByVal asyncResult As System.IAsyncResult) As ResponseVKIDier
            ' Blocks until the matching BeginGetVKIdieren call finishes, then casts element 0 just
            ' as the synchronous method does; faults from the call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseVKIDier)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IVKIwebservice/AddVKIComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVKIComment(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/")> ByVal vkiopmerkingenmodel() As VKIOpmerkingmodel) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ResponseVKIComment
            ' Uses the same packing as GetVKIdieren, with vkiopmerkingenmodel as the third
            ' element. Its items are written in the namespace from XmlArrayItem, which here is the
            ' bare namespace that VKIOpmerkingmodel declares in its XmlType, not the one used for
            ' RequestVKIDier items. The two namespaces have to stay equal.
            Dim results() As Object = Me.Invoke("AddVKIComment", New Object() {username, password, vkiopmerkingenmodel})
            ' There is only one top-level result, so element 0 is the whole ResponseVKIComment;
            ' the outcome for each item is inside its ResponseItems array.
            Return CType(results(0),ResponseVKIComment)
        End Function
        
        '''<remarks/>
        Public Function BeginAddVKIComment(ByVal username As String, ByVal password As String, ByVal vkiopmerkingenmodel() As VKIOpmerkingmodel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of AddVKIComment with the same argument order; its result is only
            ' available through EndAddVKIComment.
            Return Me.BeginInvoke("AddVKIComment", New Object() {username, password, vkiopmerkingenmodel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddVKIComment(ByVal asyncResult As System.IAsyncResult) As ResponseVKIComment
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for the call started by BeginAddVKIComment, surfaces any fault, and casts the
            ' single result element. A nil reply yields Nothing.
            Return CType(results(0),ResponseVKIComment)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V"& _ 
        "2")>  _
    Public Class RequestVKIDier
        
        ''' <summary>
        ''' One lookup entry for GetVKIdieren, holding koppelnummer and levensnummer. Both are
        ''' nullable elements, so a member left at Nothing is still written, as an element marked
        ''' nil, rather than left out of the XML.
        ''' </summary>
        Private koppelnummerField As RequestVKIDierKoppelnummer
        
        Private levensnummerField As RequestVKIDierLevensnummer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property koppelnummer() As RequestVKIDierKoppelnummer
            Get
                Return Me.koppelnummerField
            End Get
            Set
                Me.koppelnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property levensnummer() As RequestVKIDierLevensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="RequestVKIDier.Koppelnummer", [Namespace]:="http://schemas.datacontract.org/2004/"& _ 
        "07/SKVPortaal.infoKalf.Webservice.VKIget.V2")>  _
    Public Class RequestVKIDierKoppelnummer
        
        ''' <summary>
        ''' TypeName in XmlType makes the XML type name differ from the class name. The class can
        ''' therefore be renamed without changing the XML, while changing TypeName or the namespace
        ''' would change it. VKIOpmerkingmodelKoppelnummer has the same two members but another XML
        ''' namespace, so the serializer treats them as different types, and values must be copied
        ''' member by member between them.
        ''' </summary>
        Private aM91Field As String
        
        Private houderUBNField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AM91() As String
            Get
                Return Me.aM91Field
            End Get
            Set
                Me.aM91Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HouderUBN() As String
            Get
                Return Me.houderUBNField
            End Get
            Set
                Me.houderUBNField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V"& _ 
        "2")>  _
    Public Class ResponseItem
        
        ''' <summary>
        ''' One entry of ResponseVKIComment.ResponseItems. It carries its own ErrorItems and
        ''' HasErrors next to a VKIOpmerkingmodel, so errors can be read per entry as well as on the
        ''' outer response.
        ''' </summary>
        Private errorItemsField() As ErrorItem
        
        Private hasErrorsField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes HasErrors only while this flag is True, and sets it True when it
        ''' reads a HasErrors element. Example: a reply without that element leaves both HasErrors
        ''' and this flag False, which a caller must not read as a confirmed absence of errors.
        ''' </summary>
        Private hasErrorsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable element: a nil or missing VKIOpmerkingmodel in the reply leaves this field as
        ''' Nothing.
        ''' </summary>
        Private vKIOpmerkingmodelField As VKIOpmerkingmodel
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ErrorItems() As ErrorItem()
            Get
                Return Me.errorItemsField
            End Get
            Set
                Me.errorItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasErrors() As Boolean
            Get
                Return Me.hasErrorsField
            End Get
            Set
                Me.hasErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasErrorsSpecified() As Boolean
            Get
                Return Me.hasErrorsFieldSpecified
            End Get
            Set
                Me.hasErrorsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIOpmerkingmodel() As VKIOpmerkingmodel
            Get
                Return Me.vKIOpmerkingmodelField
            End Get
            Set
                Me.vKIOpmerkingmodelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V"& _ 
        "2")>  _
    Public Class ErrorItem
        
        ''' <summary>
        ''' One error reported by the service, used in the ErrorItems arrays of ResponseItem and
        ''' ResponseVKIComment. ErrorText and ItemData are nullable strings, so either may read back
        ''' as Nothing.
        ''' </summary>
        Private errorCodeField As ErrorCode
        
        ''' <summary>
        ''' True only when an ErrorCode element was present in the reply. When False, errorCodeField
        ''' holds the default value of its type, which is not a code the service sent. Set it True
        ''' before serializing an ErrorItem, or ErrorCode is left out.
        ''' </summary>
        Private errorCodeFieldSpecified As Boolean
        
        Private errorTextField As String
        
        Private itemDataField As String
        
        '''<remarks/>
        Public Property ErrorCode() As ErrorCode
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ErrorCodeSpecified() As Boolean
            Get
                Return Me.errorCodeFieldSpecified
            End Get
            Set
                Me.errorCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ErrorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/")>  _
    Public Class VKIOpmerkingmodel
        
        ''' <summary>
        ''' The item sent in AddVKIComment and returned inside ResponseItem. Properties are declared
        ''' in ordinal name order, with the uppercase names before the lowercase koppelnummer and
        ''' levensnummer. XmlSerializer writes elements in declaration order, so reordering the
        ''' properties changes the XML that is sent.
        ''' </summary>
        Private geaccepteerdField As Boolean
        
        ''' <summary>
        ''' Geaccepteerd is written only while this flag is True. Example: setting Geaccepteerd =
        ''' True but leaving GeaccepteerdSpecified False sends no Geaccepteerd element at all, so
        ''' both must be set together.
        ''' </summary>
        Private geaccepteerdFieldSpecified As Boolean
        
        Private naamField As String
        
        Private opmerkingField As String
        
        ''' <summary>
        ''' No ElementName is given, so element names come from the property names exactly as
        ''' written, lowercase here. Renaming koppelnummer or levensnummer changes the XML element
        ''' name.
        ''' </summary>
        Private koppelnummerField As VKIOpmerkingmodelKoppelnummer
        
        Private levensnummerField As VKIOpmerkingmodelLevensnummer
        
        '''<remarks/>
        Public Property Geaccepteerd() As Boolean
            Get
                Return Me.geaccepteerdField
            End Get
            Set
                Me.geaccepteerdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GeaccepteerdSpecified() As Boolean
            Get
                Return Me.geaccepteerdFieldSpecified
            End Get
            Set
                Me.geaccepteerdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Opmerking() As String
            Get
                Return Me.opmerkingField
            End Get
            Set
                Me.opmerkingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property koppelnummer() As VKIOpmerkingmodelKoppelnummer
            Get
                Return Me.koppelnummerField
            End Get
            Set
                Me.koppelnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property levensnummer() As VKIOpmerkingmodelLevensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIOpmerkingmodel.Koppelnummer", [Namespace]:="http://schemas.datacontract.org/200"& _ 
        "4/07/")>  _
    Public Class VKIOpmerkingmodelKoppelnummer
        
        ''' <summary>
        ''' Same shape as RequestVKIDierKoppelnummer, but its XmlType places it in the bare
        ''' namespace that VKIOpmerkingmodel also uses. Its two strings are nullable and read back
        ''' as Nothing when nil.
        ''' </summary>
        Private aM91Field As String
        
        Private houderUBNField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AM91() As String
            Get
                Return Me.aM91Field
            End Get
            Set
                Me.aM91Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HouderUBN() As String
            Get
                Return Me.houderUBNField
            End Get
            Set
                Me.houderUBNField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIOpmerkingmodel.Levensnummer", [Namespace]:="http://schemas.datacontract.org/200"& _ 
        "4/07/")>  _
    Public Class VKIOpmerkingmodelLevensnummer
        
        ''' <summary>
        ''' Nested under VKIOpmerkingmodel.levensnummer, with the XML type name set by TypeName.
        ''' Both members are nullable strings, so nil elements read back as Nothing, not as empty
        ''' strings.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V"& _ 
        "2")>  _
    Public Class ResponseVKIComment
        
        ''' <summary>
        ''' Result of AddVKIComment, with errors at two levels: ErrorItems and HasErrors for the
        ''' whole call, and a ResponseItems array whose entries carry their own errors. Both arrays
        ''' are nullable, so either can arrive as Nothing as well as empty, and loops over them need
        ''' a Nothing check first.
        ''' </summary>
        Private errorItemsField() As ErrorItem
        
        Private hasErrorsField As Boolean
        
        ''' <summary>
        ''' Same rule as in ResponseItem: HasErrors means nothing unless this flag is True.
        ''' </summary>
        Private hasErrorsFieldSpecified As Boolean
        
        Private responseItemsField() As ResponseItem
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ErrorItems() As ErrorItem()
            Get
                Return Me.errorItemsField
            End Get
            Set
                Me.errorItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasErrors() As Boolean
            Get
                Return Me.hasErrorsField
            End Get
            Set
                Me.hasErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasErrorsSpecified() As Boolean
            Get
                Return Me.hasErrorsFieldSpecified
            End Get
            Set
                Me.hasErrorsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ResponseItems() As ResponseItem()
            Get
                Return Me.responseItemsField
            End Get
            Set
                Me.responseItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIZendModel", [Namespace]:="http://schemas.datacontract.org/2004/07/"& _ 
        "")>  _
    Public Class VKIFormulierVKIZendModel
        
        ''' <summary>
        ''' Serializes as the XML type VKIFormulier.VKIZendModel. Adres is a nullable string, while
        ''' the Boolean IsEmail is governed by IsEmailSpecified.
        ''' </summary>
        Private adresField As String
        
        Private isEmailField As Boolean
        
        ''' <summary>
        ''' Example: IsEmail = False with IsEmailSpecified False writes no IsEmail element, whereas
        ''' setting the flag True writes it as false. Only the flag tells the two cases apart.
        ''' </summary>
        Private isEmailFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsEmail() As Boolean
            Get
                Return Me.isEmailField
            End Get
            Set
                Me.isEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEmailSpecified() As Boolean
            Get
                Return Me.isEmailFieldSpecified
            End Get
            Set
                Me.isEmailFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIDierModel", [Namespace]:="http://schemas.datacontract.org/2004/07/"& _ 
        "")>  _
    Public Class VKIFormulierVKIDierModel
        
        ''' <summary>
        ''' Serializes as VKIFormulier.VKIDierModel. Its three strings are nullable elements, and
        ''' VKIDierID is its only value-type member.
        ''' </summary>
        Private aM91NummerField As String
        
        Private landField As String
        
        Private levensnummerField As String
        
        Private vKIDierIDField As Integer
        
        ''' <summary>
        ''' Example: VKIDierID = 42 with this flag left False leaves the VKIDierID element out of
        ''' the XML. On read, False means the element was absent, and the 0 in VKIDierID is only the
        ''' Integer default.
        ''' </summary>
        Private vKIDierIDFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AM91Nummer() As String
            Get
                Return Me.aM91NummerField
            End Get
            Set
                Me.aM91NummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Land() As String
            Get
                Return Me.landField
            End Get
            Set
                Me.landField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Levensnummer() As String
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VKIDierID() As Integer
            Get
                Return Me.vKIDierIDField
            End Get
            Set
                Me.vKIDierIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIDierIDSpecified() As Boolean
            Get
                Return Me.vKIDierIDFieldSpecified
            End Get
            Set
                Me.vKIDierIDFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIAspectModel.VKIDierMiddelModel", [Namespace]:="http://schemas.data"& _ 
        "contract.org/2004/07/")>  _
    Public Class VKIFormulierVKIAspectModelVKIDierMiddelModel
        
        ''' <summary>
        ''' Each date here is a Nullable(Of Date) that is both nillable and paired with a Specified
        ''' flag, which gives three write states. Flag False omits the element, flag True with
        ''' Nothing writes it as nil, and flag True with a value writes the date. On read, an absent
        ''' element leaves the value Nothing and the flag False. Example: Begindatum set but
        ''' BegindatumSpecified left False sends no Begindatum element.
        ''' </summary>
        Private begindatumField As System.Nullable(Of Date)
        
        Private begindatumFieldSpecified As Boolean
        
        Private einddatumField As System.Nullable(Of Date)
        
        Private einddatumFieldSpecified As Boolean
        
        Private eindeWachttermijnField As System.Nullable(Of Date)
        
        Private eindeWachttermijnFieldSpecified As Boolean
        
        Private naamField As String
        
        Private rEGNLField As String
        
        Private vKIDierLandField As String
        
        ''' <summary>
        ''' VKIDierLand and VKIDierLevensnummer appear together in this model and also in the
        ''' informatie and diagnose models. Each kind of child of VKIFormulierVKIAspectModel
        ''' therefore carries the same pair of strings.
        ''' </summary>
        Private vKIDierLevensnummerField As String
        
        ''' <summary>
        ''' Integer with its own Specified flag. A value is written only when
        ''' VKIDiermiddelIDSpecified is True, and a 0 read back with the flag False means the
        ''' element was missing.
        ''' </summary>
        Private vKIDiermiddelIDField As Integer
        
        Private vKIDiermiddelIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Wachttermijn follows the same three write states as the dates above, here for a
        ''' Nullable(Of Integer).
        ''' </summary>
        Private wachttermijnField As System.Nullable(Of Integer)
        
        Private wachttermijnFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Begindatum() As System.Nullable(Of Date)
            Get
                Return Me.begindatumField
            End Get
            Set
                Me.begindatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BegindatumSpecified() As Boolean
            Get
                Return Me.begindatumFieldSpecified
            End Get
            Set
                Me.begindatumFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Einddatum() As System.Nullable(Of Date)
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EinddatumSpecified() As Boolean
            Get
                Return Me.einddatumFieldSpecified
            End Get
            Set
                Me.einddatumFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EindeWachttermijn() As System.Nullable(Of Date)
            Get
                Return Me.eindeWachttermijnField
            End Get
            Set
                Me.eindeWachttermijnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EindeWachttermijnSpecified() As Boolean
            Get
                Return Me.eindeWachttermijnFieldSpecified
            End Get
            Set
                Me.eindeWachttermijnFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property REGNL() As String
            Get
                Return Me.rEGNLField
            End Get
            Set
                Me.rEGNLField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLand() As String
            Get
                Return Me.vKIDierLandField
            End Get
            Set
                Me.vKIDierLandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLevensnummer() As String
            Get
                Return Me.vKIDierLevensnummerField
            End Get
            Set
                Me.vKIDierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VKIDiermiddelID() As Integer
            Get
                Return Me.vKIDiermiddelIDField
            End Get
            Set
                Me.vKIDiermiddelIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIDiermiddelIDSpecified() As Boolean
            Get
                Return Me.vKIDiermiddelIDFieldSpecified
            End Get
            Set
                Me.vKIDiermiddelIDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Wachttermijn() As System.Nullable(Of Integer)
            Get
                Return Me.wachttermijnField
            End Get
            Set
                Me.wachttermijnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WachttermijnSpecified() As Boolean
            Get
                Return Me.wachttermijnFieldSpecified
            End Get
            Set
                Me.wachttermijnFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIAspectModel.VKIInformatieModel", [Namespace]:="http://schemas.data"& _ 
        "contract.org/2004/07/")>  _
    Public Class VKIFormulierVKIAspectModelVKIInformatieModel
        
        ''' <summary>
        ''' Serializes as VKIFormulier.VKIAspectModel.VKIInformatieModel and is the item type of
        ''' VKIFormulierVKIAspectModel.VKIDierInformaties. Informatie is a nullable string, and
        ''' VKIDierInformatieID is an Integer with a Specified flag.
        ''' </summary>
        Private informatieField As String
        
        Private vKIDierInformatieIDField As Integer
        
        ''' <summary>
        ''' While this flag is False, VKIDierInformatieID is not written; on read, False means its 0
        ''' is only the default.
        ''' </summary>
        Private vKIDierInformatieIDFieldSpecified As Boolean
        
        Private vKIDierLandField As String
        
        Private vKIDierLevensnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Informatie() As String
            Get
                Return Me.informatieField
            End Get
            Set
                Me.informatieField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VKIDierInformatieID() As Integer
            Get
                Return Me.vKIDierInformatieIDField
            End Get
            Set
                Me.vKIDierInformatieIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIDierInformatieIDSpecified() As Boolean
            Get
                Return Me.vKIDierInformatieIDFieldSpecified
            End Get
            Set
                Me.vKIDierInformatieIDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLand() As String
            Get
                Return Me.vKIDierLandField
            End Get
            Set
                Me.vKIDierLandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLevensnummer() As String
            Get
                Return Me.vKIDierLevensnummerField
            End Get
            Set
                Me.vKIDierLevensnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIAspectModel.VKIDiagnoseModel", [Namespace]:="http://schemas.datacon"& _ 
        "tract.org/2004/07/")>  _
    Public Class VKIFormulierVKIAspectModelVKIDiagnoseModel
        
        ''' <summary>
        ''' Item type of VKIFormulierVKIAspectModel.VKIDierDiagnoses, laid out like the informatie
        ''' model: Diagnose is its nullable text, and VKIDierDiagnoseID is an Integer with a
        ''' Specified flag.
        ''' </summary>
        Private diagnoseField As String
        
        Private vKIDierDiagnoseIDField As Integer
        
        ''' <summary>
        ''' While this flag is False, VKIDierDiagnoseID is not written; on read, False means its 0
        ''' is only the default.
        ''' </summary>
        Private vKIDierDiagnoseIDFieldSpecified As Boolean
        
        Private vKIDierLandField As String
        
        Private vKIDierLevensnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Diagnose() As String
            Get
                Return Me.diagnoseField
            End Get
            Set
                Me.diagnoseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VKIDierDiagnoseID() As Integer
            Get
                Return Me.vKIDierDiagnoseIDField
            End Get
            Set
                Me.vKIDierDiagnoseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIDierDiagnoseIDSpecified() As Boolean
            Get
                Return Me.vKIDierDiagnoseIDFieldSpecified
            End Get
            Set
                Me.vKIDierDiagnoseIDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLand() As String
            Get
                Return Me.vKIDierLandField
            End Get
            Set
                Me.vKIDierLandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierLevensnummer() As String
            Get
                Return Me.vKIDierLevensnummerField
            End Get
            Set
                Me.vKIDierLevensnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="VKIFormulier.VKIAspectModel", [Namespace]:="http://schemas.datacontract.org/2004/0"& _ 
        "7/")>  _
    Public Class VKIFormulierVKIAspectModel
        
        ''' <summary>
        ''' Serializes as VKIFormulier.VKIAspectModel and holds the three child arrays. Each of its
        ''' five Integer members has a Specified flag, so an instance built in code sends none of
        ''' them until the matching flags are set True. Properties are declared in ordinal name
        ''' order, and XmlSerializer writes them in that order.
        ''' </summary>
        Private antwoordField As Integer
        
        ''' <summary>
        ''' Example: Antwoord = 2 with AntwoordSpecified False is not serialized. A reply without an
        ''' Antwoord element reads back as 0 with the flag False, which a caller must not take as an
        ''' answer of 0.
        ''' </summary>
        Private antwoordFieldSpecified As Boolean
        
        Private aspectAspectIDField As Integer
        
        Private aspectAspectIDFieldSpecified As Boolean
        
        Private aspectCodeField As String
        
        Private aspectOmschrijvingField As String
        
        Private aspectToelichtingField As String
        
        ''' <summary>
        ''' AspectVolgnummer follows the same rule: its value counts only while
        ''' AspectVolgnummerSpecified is True.
        ''' </summary>
        Private aspectVolgnummerField As Integer
        
        Private aspectVolgnummerFieldSpecified As Boolean
        
        Private opmerkingField As String
        
        Private vKIAspectIDField As Integer
        
        Private vKIAspectIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three arrays are nillable: Nothing is written as a nil element, and an empty array
        ''' as an element with no children. Either form may arrive on read, so each array needs a
        ''' Nothing check before it is enumerated.
        ''' </summary>
        Private vKIDierDiagnosesField() As VKIFormulierVKIAspectModelVKIDiagnoseModel
        
        Private vKIDierInformatiesField() As VKIFormulierVKIAspectModelVKIInformatieModel
        
        Private vKIDierMiddelenField() As VKIFormulierVKIAspectModelVKIDierMiddelModel
        
        '''<remarks/>
        Public Property Antwoord() As Integer
            Get
                Return Me.antwoordField
            End Get
            Set
                Me.antwoordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AntwoordSpecified() As Boolean
            Get
                Return Me.antwoordFieldSpecified
            End Get
            Set
                Me.antwoordFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AspectAspectID() As Integer
            Get
                Return Me.aspectAspectIDField
            End Get
            Set
                Me.aspectAspectIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AspectAspectIDSpecified() As Boolean
            Get
                Return Me.aspectAspectIDFieldSpecified
            End Get
            Set
                Me.aspectAspectIDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AspectCode() As String
            Get
                Return Me.aspectCodeField
            End Get
            Set
                Me.aspectCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AspectOmschrijving() As String
            Get
                Return Me.aspectOmschrijvingField
            End Get
            Set
                Me.aspectOmschrijvingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AspectToelichting() As String
            Get
                Return Me.aspectToelichtingField
            End Get
            Set
                Me.aspectToelichtingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AspectVolgnummer() As Integer
            Get
                Return Me.aspectVolgnummerField
            End Get
            Set
                Me.aspectVolgnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AspectVolgnummerSpecified() As Boolean
            Get
                Return Me.aspectVolgnummerFieldSpecified
            End Get
            Set
                Me.aspectVolgnummerFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Opmerking() As String
            Get
                Return Me.opmerkingField
            End Get
            Set
                Me.opmerkingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VKIAspectID() As Integer
            Get
                Return Me.vKIAspectIDField
            End Get
            Set
                Me.vKIAspectIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIAspectIDSpecified() As Boolean
            Get
                Return Me.vKIAspectIDFieldSpecified
            End Get
            Set
                Me.vKIAspectIDFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIDierDiagnoses() As VKIFormulierVKIAspectModelVKIDiagnoseModel()
            Get
                Return Me.vKIDierDiagnosesField
            End Get
            Set
                Me.vKIDierDiagnosesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIDierInformaties() As VKIFormulierVKIAspectModelVKIInformatieModel()
            Get
                Return Me.vKIDierInformatiesField
            End Get
            Set
                Me.vKIDierInformatiesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIDierMiddelen() As VKIFormulierVKIAspectModelVKIDierMiddelModel()
            Get
                Return Me.vKIDierMiddelenField
            End Get
            Set
                ' The setter stores the array reference it is given, so later changes to that
                ' array's items are seen when this object is serialized.
                Me.vKIDierMiddelenField = value
            End Set
        End Property
    End Class
    
End Namespace
