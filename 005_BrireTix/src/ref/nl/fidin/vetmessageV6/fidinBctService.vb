Namespace ref.nl.fidin.vetmessageV6
    
    ''' <summary>
    ''' The service contract: bare document/literal messages with an empty SOAPAction, read and
    ''' written through XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.fidin.nl/bct/wsdl/definitions", ConfigurationName:="ref.nl.fidin.vetmessageV6.fidinBctService")>  _
    Public Interface fidinBctService
        
        ''' <summary>
        ''' Synchronous call: the request goes out as the single getLeveranciersRequest body
        ''' element, and the reply's getLeveranciersResponse element is read into a
        ''' getLeveranciersResponse1. ReplyAction "*" accepts the reply whatever its Action header
        ''' says, and SupportFaults:=true makes SOAP fault details go through XmlSerializer as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getLeveranciers(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1
        
        ''' <summary>
        ''' Task-returning form of getLeveranciers, with the same request and response wrappers. WCF
        ''' treats a method named like another plus Async as the same operation, so its Action and
        ''' ReplyAction have to stay equal to those of getLeveranciers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getLeveranciersAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1)
        
        ''' <summary>
        ''' Unlike getLeveranciers, the reply body here is an array rather than a single object, so
        ''' callers read the products from getProductInfoResponse1 on the returned wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getProductInfo(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse
        
        ''' <summary>
        ''' Task form of getProductInfo. The awaited result is the same array-holding wrapper, so
        ''' the products are read from getProductInfoResponse1 in the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getProductInfoAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse)
        
        ''' <summary>
        ''' Returns suppliers as an array of leveranciersType, held in
        ''' getUpdatePrijsStaffelsResponse1 of the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUpdatePrijsStaffels(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse
        
        ''' <summary>
        ''' Task form of getUpdatePrijsStaffels, sharing its request and response wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getUpdatePrijsStaffelsAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse)
        
        ''' <summary>
        ''' Returns the same item type as getUpdatePrijsStaffels, but inside a response element with
        ''' a different name and namespace, so the two replies are read by separate wrapper classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAllActualPrijsInfo(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse
        
        ''' <summary>
        ''' Task form of getAllActualPrijsInfo, sharing its wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getAllActualPrijsInfoAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse)
        
        ''' <summary>
        ''' Items come back as product elements, the same item name getProductInfo uses, but typed
        ''' productEanVersionType. The container element's name and namespace are what separate the
        ''' two replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAllProductEANVersions(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse
        
        ''' <summary>
        ''' Task form of getAllProductEANVersions, sharing its wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getAllProductEANVersionsAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse)
        
        ''' <summary>
        ''' Like getLeveranciers, both directions wrap one object. Each wrapper class therefore
        ''' carries a 1 suffix, which keeps it apart from the inner type of the same name in this
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAfzet(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1
        
        ''' <summary>
        ''' Task form of getAfzet, sharing its wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function getAfzetAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1)
        
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getLeveranciersRequest1
        
        ''' <summary>
        ''' With IsWrapped:=false, no operation element surrounds the body. This field is the body's
        ''' only child, named getLeveranciersRequest after the field and placed in the
        ''' getLeveranciersRequest namespace. Every operation sends the same empty Action, so this
        ''' element and its namespace are what set one request apart from another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getLeveranciersRequest", Order:=0)>  _
        Public getLeveranciersRequest As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest
        
        ''' <summary>
        ''' Leaves the request field Nothing, so the caller has to assign it before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given object as is, with no Nothing check. Later changes to that object
        ''' therefore show in this wrapper.
        ''' </summary>
        Public Sub New(ByVal getLeveranciersRequest As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest)
            MyBase.New
            Me.getLeveranciersRequest = getLeveranciersRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getLeveranciersResponse1
        
        ''' <summary>
        ''' The reply's body element is matched by the field name and the getLeveranciersResponse
        ''' namespace, so renaming this field changes which element is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getLeveranciersResponse", Order:=0)>  _
        Public getLeveranciersResponse As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse
        
        ''' <summary>
        ''' Leaves the response field Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the given response object by reference, unchecked.
        ''' </summary>
        Public Sub New(ByVal getLeveranciersResponse As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse)
            MyBase.New
            Me.getLeveranciersResponse = getLeveranciersResponse
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getProductInfoRequest1
        
        ''' <summary>
        ''' Body element named getProductInfoRequest in its own namespace. As with the other
        ''' unwrapped requests, it is the body's only child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest", Order:=0)>  _
        Public getProductInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked. Nothing is accepted here.
        ''' </summary>
        Public Sub New(ByVal getProductInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest)
            MyBase.New
            Me.getProductInfoRequest = getProductInfoRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getProductInfoResponse
        
        ''' <summary>
        ''' Name:= keeps the element called getProductInfoResponse even though the field is
        ''' getProductInfoResponse1. Without it, the element would take the field's name.
        ''' XmlArrayItem makes the array a container element whose children are product elements in
        ''' the Types namespace, one per item in array order, and declares the item element
        ''' non-nillable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getProductInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getProductInfoResponse", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("product", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)>  _
        Public getProductInfoResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.completeProductProducentType()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so items the caller changes afterwards also change
        ''' what this wrapper holds.
        ''' </summary>
        Public Sub New(ByVal getProductInfoResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.completeProductProducentType())
            MyBase.New
            Me.getProductInfoResponse1 = getProductInfoResponse1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getUpdatePrijsStaffelsRequest1
        
        ''' <summary>
        ''' Request body element for getUpdatePrijsStaffels. It is again the body's only child,
        ''' named after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsRequest", Order:=0)>  _
        Public getUpdatePrijsStaffelsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getUpdatePrijsStaffelsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest)
            MyBase.New
            Me.getUpdatePrijsStaffelsRequest = getUpdatePrijsStaffelsRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getUpdatePrijsStaffelsResponse
        
        ''' <summary>
        ''' Same pattern as getProductInfoResponse: Name fixes the container element, and each
        ''' leveranciersType item is written as a leveranciers element in the Types namespace. A
        ''' reply listing three suppliers therefore arrives as one container with three leveranciers
        ''' children and reads back as an array of length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getUpdatePrijsStaffelsResponse", [Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsResponse", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)>  _
        Public getUpdatePrijsStaffelsResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the array by reference, and Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal getUpdatePrijsStaffelsResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType())
            MyBase.New
            Me.getUpdatePrijsStaffelsResponse1 = getUpdatePrijsStaffelsResponse1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAllActualPrijsInfoRequest1
        
        ''' <summary>
        ''' Request body element for getAllActualPrijsInfo, named after the field and placed in that
        ''' operation's own namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoRequest", Order:=0)>  _
        Public getAllActualPrijsInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getAllActualPrijsInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest)
            MyBase.New
            Me.getAllActualPrijsInfoRequest = getAllActualPrijsInfoRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAllActualPrijsInfoResponse
        
        ''' <summary>
        ''' The item element name and type match getUpdatePrijsStaffelsResponse1. Only the
        ''' container's name and namespace differ, so a reply shaped for one of these operations
        ''' does not match the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getAllActualPrijsInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoResponse", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("leveranciers", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)>  _
        Public getAllActualPrijsInfoResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the array by reference, with no check for Nothing or an empty array.
        ''' </summary>
        Public Sub New(ByVal getAllActualPrijsInfoResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType())
            MyBase.New
            Me.getAllActualPrijsInfoResponse1 = getAllActualPrijsInfoResponse1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAllProductEANVersionsRequest1
        
        ''' <summary>
        ''' Request body element for getAllProductEANVersions, in that operation's own namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsRequest", Order:=0)>  _
        Public getAllProductEANVersionsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getAllProductEANVersionsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest)
            MyBase.New
            Me.getAllProductEANVersionsRequest = getAllProductEANVersionsRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAllProductEANVersionsResponse
        
        ''' <summary>
        ''' Each productEanVersionType is written as a product element in the Types namespace,
        ''' inside the getAllProductEANVersionsResponse container, in array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getAllProductEANVersionsResponse", [Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsResponse", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("product", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=false)>  _
        Public getAllProductEANVersionsResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.productEanVersionType()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getAllProductEANVersionsResponse1 As BrireTix.ref.nl.fidin.vetmessageV6.productEanVersionType())
            MyBase.New
            Me.getAllProductEANVersionsResponse1 = getAllProductEANVersionsResponse1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAfzetRequest1
        
        ''' <summary>
        ''' Request body element for getAfzet, named after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getAfzetRequest", Order:=0)>  _
        Public getAfzetRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getAfzetRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest)
            MyBase.New
            Me.getAfzetRequest = getAfzetRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAfzetResponse1
        
        ''' <summary>
        ''' Single-object reply like getLeveranciersResponse. No Name or XmlArrayItem is needed
        ''' here, because the field name already equals the element name and the value is not an
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.fidin.nl/bct/getAfzetResponse", Order:=0)>  _
        Public getAfzetResponse As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the response reference unchecked.
        ''' </summary>
        Public Sub New(ByVal getAfzetResponse As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse)
            MyBase.New
            Me.getAfzetResponse = getAfzetResponse
        End Sub
    End Class
    
End Namespace
