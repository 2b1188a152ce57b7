Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.infoverstrekking.v3

    ''' <summary>
    ''' Client-side WCF contract for eight request/reply operations, each offered both as a blocking
    ''' method and as a Task-returning method. The contract namespace differs from the types
    ''' namespace used by the message classes below, and both must match what the service expects.
    ''' ConfigurationName is the string an endpoint's contract setting in the application
    ''' configuration must carry, so that a ChannelFactory or ClientBase proxy built on this
    ''' interface can find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/infoverstrekkingWS_v3_0", ConfigurationName:="ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService")>  _
    Public Interface InfoverstrekkingService
        
        ''' <summary>
        ''' Sends a vastleggenAanvraagInformatieproductRequest and blocks until the matching
        ''' vastleggenAanvraagInformatieproductResponse arrives. Action "" puts an empty SOAP action
        ''' on the outgoing request, so nothing in the action header names the operation, and
        ''' ReplyAction "*" leaves the reply's action unchecked. XmlSerializerFormat routes both
        ''' message bodies and declared faults through XmlSerializer, which is why the message
        ''' classes use XmlElement attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenAanvraagInformatieproduct(ByVal request As vastleggenAanvraagInformatieproductRequest) As vastleggenAanvraagInformatieproductResponse
        
        ''' <summary>
        ''' WCF pairs a method whose name ends in Async and that returns Task(Of T) with the
        ''' synchronous method of the same base name, so this and
        ''' vastleggenAanvraagInformatieproduct map to one operation. Both must therefore keep the
        ''' same attributes and message types. Awaiting the task yields the same response type the
        ''' blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenAanvraagInformatieproductAsync(ByVal request As vastleggenAanvraagInformatieproductRequest) As System.Threading.Tasks.Task(Of vastleggenAanvraagInformatieproductResponse)
        
        ''' <summary>
        ''' Takes a raadplegenInformatieproductRequest, whose body is a raadpInfoProdRequestType,
        ''' and returns the body raadpInfoProdResponseType wrapped in
        ''' raadplegenInformatieproductResponse. The action and serializer settings are the same as
        ''' on every other operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenInformatieproduct(ByVal request As raadplegenInformatieproductRequest) As raadplegenInformatieproductResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenInformatieproduct; it shares that method's single operation
        ''' and its message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenInformatieproductAsync(ByVal request As raadplegenInformatieproductRequest) As System.Threading.Tasks.Task(Of raadplegenInformatieproductResponse)
        
        ''' <summary>
        ''' Request and reply carry raadpOntvangstAdressenRequestType and
        ''' raadpOntvangstAdressenResponseType. Note the capital A in the inner type names, which
        ''' differs from the lowercase a in the message class names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOntvangstadressen(ByVal request As raadplegenOntvangstadressenRequest) As raadplegenOntvangstadressenResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenOntvangstadressen. Changing only one of the pair would
        ''' leave the two methods describing one operation in conflicting ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOntvangstadressenAsync(ByVal request As raadplegenOntvangstadressenRequest) As System.Threading.Tasks.Task(Of raadplegenOntvangstadressenResponse)
        
        ''' <summary>
        ''' Uses raadpAanvInfoProdRequestType and raadpAanvInfoProdResponseType. These are distinct
        ''' from the raadpInfoProd types used by raadplegenInformatieproduct, even though the
        ''' operation names look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenAanvraagInformatieproduct(ByVal request As raadplegenAanvraagInformatieproductRequest) As raadplegenAanvraagInformatieproductResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenAanvraagInformatieproduct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenAanvraagInformatieproductAsync(ByVal request As raadplegenAanvraagInformatieproductRequest) As System.Threading.Tasks.Task(Of raadplegenAanvraagInformatieproductResponse)
        
        ''' <summary>
        ''' Request body is raadpOrdersRequestType and reply body is raadpOrdersResponseType, each
        ''' carried in the matching unwrapped message class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOrders(ByVal request As raadplegenOrdersRequest) As raadplegenOrdersResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenOrders.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOrdersAsync(ByVal request As raadplegenOrdersRequest) As System.Threading.Tasks.Task(Of raadplegenOrdersResponse)
        
        ''' <summary>
        ''' Carries raadpOrderParsRequestType out and raadpOrderParsResponseType back. The short
        ''' Pars form in the inner type names is paired with the longer Parameters form in the
        ''' message class names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOrderParameters(ByVal request As raadplegenOrderParametersRequest) As raadplegenOrderParametersResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenOrderParameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenOrderParametersAsync(ByVal request As raadplegenOrderParametersRequest) As System.Threading.Tasks.Task(Of raadplegenOrderParametersResponse)
        
        ''' <summary>
        ''' Uses raadpAanvInfoProdParsRequestType and raadpAanvInfoProdParsResponseType. These are
        ''' separate from the raadpInfoProdPars types of raadplegenInfoProdParameters, so one
        ''' operation's body cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenAanvInfoProdParameters(ByVal request As raadplegenAanvInfoProdParametersRequest) As raadplegenAanvInfoProdParametersResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenAanvInfoProdParameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenAanvInfoProdParametersAsync(ByVal request As raadplegenAanvInfoProdParametersRequest) As System.Threading.Tasks.Task(Of raadplegenAanvInfoProdParametersResponse)
        
        ''' <summary>
        ''' Uses raadpInfoProdParsRequestType and raadpInfoProdParsResponseType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenInfoProdParameters(ByVal request As raadplegenInfoProdParametersRequest) As raadplegenInfoProdParametersResponse
        
        ''' <summary>
        ''' Task-based form of raadplegenInfoProdParameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenInfoProdParametersAsync(ByVal request As raadplegenInfoProdParametersRequest) As System.Threading.Tasks.Task(Of raadplegenInfoProdParametersResponse)
        
        ''' <summary>
        ''' The only operation whose inner types keep the full operation name:
        ''' wijzigenStatusAanvraagInfoprodRequestType out and
        ''' wijzigenStatusAanvraagInfoprodResponseType back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function wijzigenStatusAanvraagInfoprod(ByVal request As wijzigenStatusAanvraagInfoprodRequest) As wijzigenStatusAanvraagInfoprodResponse
        
        ''' <summary>
        ''' Task-based form of wijzigenStatusAanvraagInfoprod and the last member of the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function wijzigenStatusAanvraagInfoprodAsync(ByVal request As wijzigenStatusAanvraagInfoprodRequest) As System.Threading.Tasks.Task(Of wijzigenStatusAanvraagInfoprodResponse)
    End Interface

    ''' <summary>
    ''' Request message for vastleggenAanvraagInformatieproduct. With IsWrapped False, WCF writes no
    ''' wrapper element around the body, so the single body member below becomes the direct child of
    ''' the SOAP Body. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced can hide the class from IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class vastleggenAanvraagInformatieproductRequest
        
        ''' <summary>
        ''' The only body part, at Order 0. Its element name and namespace on the wire come from the
        ''' Name and ElementName values, not from the field identifier, so renaming the field leaves
        ''' the XML unchanged. Editing either attribute value changes what the service receives. The
        ''' namespace here is the types namespace, not the contract's service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAanvraagInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAanvraagInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public vastleggenAanvraagInformatieproductRequest1 As vastlAanvInfoProdRequestType
        
        ''' <summary>
        ''' Lets the serializer create an empty instance and then fill the field from XML. Without a
        ''' public parameterless constructor, XmlSerializer cannot handle the class.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument unchanged, with no check, so passing Nothing leaves the body field
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal vastleggenAanvraagInformatieproductRequest1 As vastlAanvInfoProdRequestType)
            MyBase.New
            Me.vastleggenAanvraagInformatieproductRequest1 = vastleggenAanvraagInformatieproductRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for vastleggenAanvraagInformatieproduct, with the same unwrapped layout as the
    ''' request class. The proxy hands this object back from both the blocking and the Task-based
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class vastleggenAanvraagInformatieproductResponse
        
        ''' <summary>
        ''' Filled from the reply body. If the reply lacks an element with this name and namespace,
        ''' the field keeps its default Nothing, so callers should test it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAanvraagInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAanvraagInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public vastleggenAanvraagInformatieproductResponse1 As vastlAanvInfoProdResponseType
        
        ''' <summary>
        ''' Used when a reply is read: the serializer creates the instance here and then sets the
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply object around an existing vastlAanvInfoProdResponseType, for example when
        ''' code implements the interface itself rather than calling the service.
        ''' </summary>
        Public Sub New(ByVal vastleggenAanvraagInformatieproductResponse1 As vastlAanvInfoProdResponseType)
            MyBase.New
            Me.vastleggenAanvraagInformatieproductResponse1 = vastleggenAanvraagInformatieproductResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenInformatieproduct, with the same unwrapped single-body layout
    ''' as vastleggenAanvraagInformatieproductRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenInformatieproductRequest
        
        ''' <summary>
        ''' The element name matches the class name, while the field adds a trailing 1. Code must
        ''' always use the field name, and the XML always uses the element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenInformatieproductRequest1 As raadpInfoProdRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for building the request in one expression before passing it to
        ''' raadplegenInformatieproduct or its Async form.
        ''' </summary>
        Public Sub New(ByVal raadplegenInformatieproductRequest1 As raadpInfoProdRequestType)
            MyBase.New
            Me.raadplegenInformatieproductRequest1 = raadplegenInformatieproductRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenInformatieproduct.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenInformatieproductResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no element with this name in the types namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenInformatieproductResponse1 As raadpInfoProdResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenInformatieproductResponse1 As raadpInfoProdResponseType)
            MyBase.New
            Me.raadplegenInformatieproductResponse1 = raadplegenInformatieproductResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenOntvangstadressen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOntvangstadressenRequest
        
        ''' <summary>
        ''' The body element is named raadplegenOntvangstadressenRequest on the wire, while the
        ''' field type uses the capitalised raadpOntvangstAdressenRequestType name. Only the
        ''' attribute values affect the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOntvangstadressenRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOntvangstadressenRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOntvangstadressenRequest1 As raadpOntvangstAdressenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOntvangstadressenRequest1 As raadpOntvangstAdressenRequestType)
            MyBase.New
            Me.raadplegenOntvangstadressenRequest1 = raadplegenOntvangstadressenRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenOntvangstadressen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOntvangstadressenResponse
        
        ''' <summary>
        ''' Read this field after the call returns. It is Nothing if the expected element was absent
        ''' from the reply body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOntvangstadressenResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOntvangstadressenResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOntvangstadressenResponse1 As raadpOntvangstAdressenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOntvangstadressenResponse1 As raadpOntvangstAdressenResponseType)
            MyBase.New
            Me.raadplegenOntvangstadressenResponse1 = raadplegenOntvangstadressenResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenAanvraagInformatieproduct.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenAanvraagInformatieproductRequest
        
        ''' <summary>
        ''' Holds a raadpAanvInfoProdRequestType, which is not interchangeable with the
        ''' raadpInfoProdRequestType used by raadplegenInformatieproductRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenAanvraagInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenAanvraagInformatieproductRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenAanvraagInformatieproductRequest1 As raadpAanvInfoProdRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenAanvraagInformatieproductRequest1 As raadpAanvInfoProdRequestType)
            MyBase.New
            Me.raadplegenAanvraagInformatieproductRequest1 = raadplegenAanvraagInformatieproductRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenAanvraagInformatieproduct.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenAanvraagInformatieproductResponse
        
        ''' <summary>
        ''' Contains the raadpAanvInfoProdResponseType body, or Nothing when the reply has no
        ''' matching element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenAanvraagInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenAanvraagInformatieproductResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenAanvraagInformatieproductResponse1 As raadpAanvInfoProdResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenAanvraagInformatieproductResponse1 As raadpAanvInfoProdResponseType)
            MyBase.New
            Me.raadplegenAanvraagInformatieproductResponse1 = raadplegenAanvraagInformatieproductResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenOrders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOrdersRequest
        
        ''' <summary>
        ''' The sole body part, written as the raadplegenOrdersRequest element directly under the
        ''' SOAP Body because the message is unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOrdersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOrdersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOrdersRequest1 As raadpOrdersRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOrdersRequest1 As raadpOrdersRequestType)
            MyBase.New
            Me.raadplegenOrdersRequest1 = raadplegenOrdersRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenOrders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOrdersResponse
        
        ''' <summary>
        ''' Set from the raadplegenOrdersResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOrdersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOrdersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOrdersResponse1 As raadpOrdersResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOrdersResponse1 As raadpOrdersResponseType)
            MyBase.New
            Me.raadplegenOrdersResponse1 = raadplegenOrdersResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenOrderParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOrderParametersRequest
        
        ''' <summary>
        ''' Carries a raadpOrderParsRequestType under the element name
        ''' raadplegenOrderParametersRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOrderParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOrderParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOrderParametersRequest1 As raadpOrderParsRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOrderParametersRequest1 As raadpOrderParsRequestType)
            MyBase.New
            Me.raadplegenOrderParametersRequest1 = raadplegenOrderParametersRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenOrderParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenOrderParametersResponse
        
        ''' <summary>
        ''' Receives the raadpOrderParsResponseType body from the reply, or stays Nothing if that
        ''' element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenOrderParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenOrderParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenOrderParametersResponse1 As raadpOrderParsResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenOrderParametersResponse1 As raadpOrderParsResponseType)
            MyBase.New
            Me.raadplegenOrderParametersResponse1 = raadplegenOrderParametersResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenAanvInfoProdParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenAanvInfoProdParametersRequest
        
        ''' <summary>
        ''' Holds a raadpAanvInfoProdParsRequestType. Swapping in the similarly named
        ''' raadpInfoProdParsRequestType will not compile, which keeps the two parameter operations
        ''' apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenAanvInfoProdParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenAanvInfoProdParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenAanvInfoProdParametersRequest1 As raadpAanvInfoProdParsRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenAanvInfoProdParametersRequest1 As raadpAanvInfoProdParsRequestType)
            MyBase.New
            Me.raadplegenAanvInfoProdParametersRequest1 = raadplegenAanvInfoProdParametersRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenAanvInfoProdParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenAanvInfoProdParametersResponse
        
        ''' <summary>
        ''' Filled from the raadplegenAanvInfoProdParametersResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenAanvInfoProdParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenAanvInfoProdParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenAanvInfoProdParametersResponse1 As raadpAanvInfoProdParsResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenAanvInfoProdParametersResponse1 As raadpAanvInfoProdParsResponseType)
            MyBase.New
            Me.raadplegenAanvInfoProdParametersResponse1 = raadplegenAanvInfoProdParametersResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for raadplegenInfoProdParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenInfoProdParametersRequest
        
        ''' <summary>
        ''' Single body part, with Order 0 and no sibling members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenInfoProdParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenInfoProdParametersRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenInfoProdParametersRequest1 As raadpInfoProdParsRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenInfoProdParametersRequest1 As raadpInfoProdParsRequestType)
            MyBase.New
            Me.raadplegenInfoProdParametersRequest1 = raadplegenInfoProdParametersRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for raadplegenInfoProdParameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenInfoProdParametersResponse
        
        ''' <summary>
        ''' Receives the raadpInfoProdParsResponseType body when the reply contains the matching
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenInfoProdParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenInfoProdParametersResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public raadplegenInfoProdParametersResponse1 As raadpInfoProdParsResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenInfoProdParametersResponse1 As raadpInfoProdParsResponseType)
            MyBase.New
            Me.raadplegenInfoProdParametersResponse1 = raadplegenInfoProdParametersResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for wijzigenStatusAanvraagInfoprod, the last of the eight request classes,
    ''' with the same unwrapped single-body layout as the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class wijzigenStatusAanvraagInfoprodRequest
        
        ''' <summary>
        ''' Carries a wijzigenStatusAanvraagInfoprodRequestType under an element of the same base
        ''' name in the types namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="wijzigenStatusAanvraagInfoprodRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="wijzigenStatusAanvraagInfoprodRequest", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public wijzigenStatusAanvraagInfoprodRequest1 As wijzigenStatusAanvraagInfoprodRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal wijzigenStatusAanvraagInfoprodRequest1 As wijzigenStatusAanvraagInfoprodRequestType)
            MyBase.New
            Me.wijzigenStatusAanvraagInfoprodRequest1 = wijzigenStatusAanvraagInfoprodRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for wijzigenStatusAanvraagInfoprod, returned by both the blocking and the
    ''' Task-based methods of that operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class wijzigenStatusAanvraagInfoprodResponse
        
        ''' <summary>
        ''' Set from the wijzigenStatusAanvraagInfoprodResponse element, and Nothing if the reply
        ''' omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="wijzigenStatusAanvraagInfoprodResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="wijzigenStatusAanvraagInfoprodResponse", [Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
        Public wijzigenStatusAanvraagInfoprodResponse1 As wijzigenStatusAanvraagInfoprodResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given wijzigenStatusAanvraagInfoprodResponseType as-is, without checking it
        ''' for Nothing.
        ''' </summary>
        Public Sub New(ByVal wijzigenStatusAanvraagInfoprodResponse1 As wijzigenStatusAanvraagInfoprodResponseType)
            MyBase.New
            Me.wijzigenStatusAanvraagInfoprodResponse1 = wijzigenStatusAanvraagInfoprodResponse1
        End Sub
    End Class
End Namespace
