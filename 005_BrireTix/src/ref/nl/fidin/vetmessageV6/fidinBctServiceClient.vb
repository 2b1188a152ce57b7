' Wraps a WCF channel for the fidinBctService contract so callers can run six remote operations
' either synchronously or as tasks. For each operation, a public method takes the bare request
' body, puts it into a message wrapper object and calls through the contract interface. That call
' lands on a matching Implements method, which passes the wrapper unchanged to the ClientBase
' channel. The synchronous public methods then return the body taken out of the reply wrapper,
' while each async public method returns a task of the reply wrapper itself. All state lives in
' ClientBase: the endpoint chosen by the constructor and the channel built from it.
Namespace ref.nl.fidin.vetmessageV6
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. ClientBase supplies the
    ''' Channel property and the open, close and abort lifecycle, so callers should Close the client
    ''' when finished, or Abort it after a communication fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class fidinBctServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService)
        Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the single
        ''' client endpoint of this contract, and it throws InvalidOperationException if there is
        ''' none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named client endpoint element from configuration, so the name must match an
        ''' endpoint configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named configured endpoint but replaces its address with this
        ''' string, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, so identity or headers
        ''' can travel with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address come entirely from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from IntelliSense by EditorBrowsable Advanced;
        ''' it sends the wrapper over the channel and blocks until a reply or a fault arrives, and a
        ''' fault surfaces as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getLeveranciers(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1 Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getLeveranciers
            Return MyBase.Channel.getLeveranciers(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: for a body r, it builds a new wrapper whose getLeveranciersRequest is
        ''' r, sends it, and returns the getLeveranciersResponse member of the reply wrapper.
        ''' </summary>
        Public Function getLeveranciers(ByVal getLeveranciersRequest As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest) As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1()
            inValue.getLeveranciersRequest = getLeveranciersRequest
            ' Casting Me to the interface is what routes the call to the Implements method above;
            ' the class's own getLeveranciers takes the unwrapped type, so it cannot accept the
            ' wrapper.
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1 = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getLeveranciers(inValue)
            ' If the reply wrapper came back as Nothing, reading its member here would throw
            ' NullReferenceException.
            Return retVal.getLeveranciersResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task without awaiting it, so any fault only appears when the
        ''' caller awaits or reads the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getLeveranciersAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getLeveranciersAsync
            Return MyBase.Channel.getLeveranciersAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns a task of the getLeveranciersResponse1
        ''' wrapper, so after awaiting, the caller reads getLeveranciersResponse from it.
        ''' </summary>
        Public Function getLeveranciersAsync(ByVal getLeveranciersRequest As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersResponse1)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getLeveranciersRequest1()
            inValue.getLeveranciersRequest = getLeveranciersRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getLeveranciersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Wrapper names differ from getLeveranciers here: the reply wrapper is
        ''' getProductInfoResponse and the body sits in its member getProductInfoResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getProductInfo(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getProductInfo
            Return MyBase.Channel.getProductInfo(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body in getProductInfoRequest1, calls through the interface, and returns the
        ''' completeProductProducentType array from getProductInfoResponse1.
        ''' </summary>
        Public Function getProductInfo(ByVal getProductInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest) As BrireTix.ref.nl.fidin.vetmessageV6.completeProductProducentType()
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1()
            inValue.getProductInfoRequest = getProductInfoRequest
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getProductInfo(inValue)
            Return retVal.getProductInfoResponse1
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getProductInfoAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getProductInfoAsync
            Return MyBase.Channel.getProductInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the getProductInfoResponse wrapper, not the array; after awaiting, read
        ''' getProductInfoResponse1 for the products.
        ''' </summary>
        Public Function getProductInfoAsync(ByVal getProductInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoResponse)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getProductInfoRequest1()
            inValue.getProductInfoRequest = getProductInfoRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getProductInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the getUpdatePrijsStaffelsRequest1 wrapper to the channel; the reply wrapper is
        ''' getUpdatePrijsStaffelsResponse, the same naming as getProductInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getUpdatePrijsStaffels(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getUpdatePrijsStaffels
            Return MyBase.Channel.getUpdatePrijsStaffels(request)
        End Function
        
        ''' <summary>
        ''' Returns the leveranciersType array held in getUpdatePrijsStaffelsResponse1;
        ''' getAllActualPrijsInfo returns the same element type.
        ''' </summary>
        Public Function getUpdatePrijsStaffels(ByVal getUpdatePrijsStaffelsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest) As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType()
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1()
            inValue.getUpdatePrijsStaffelsRequest = getUpdatePrijsStaffelsRequest
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getUpdatePrijsStaffels(inValue)
            Return retVal.getUpdatePrijsStaffelsResponse1
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getUpdatePrijsStaffelsAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getUpdatePrijsStaffelsAsync
            Return MyBase.Channel.getUpdatePrijsStaffelsAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the getUpdatePrijsStaffelsResponse wrapper; the array is in its
        ''' getUpdatePrijsStaffelsResponse1 member.
        ''' </summary>
        Public Function getUpdatePrijsStaffelsAsync(ByVal getUpdatePrijsStaffelsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsResponse)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getUpdatePrijsStaffelsRequest1()
            inValue.getUpdatePrijsStaffelsRequest = getUpdatePrijsStaffelsRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getUpdatePrijsStaffelsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the getAllActualPrijsInfoRequest1 wrapper unchanged and returns the
        ''' getAllActualPrijsInfoResponse wrapper from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAllActualPrijsInfo(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAllActualPrijsInfo
            Return MyBase.Channel.getAllActualPrijsInfo(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body, calls through the interface and unwraps getAllActualPrijsInfoResponse1,
        ''' giving the same leveranciersType array type as getUpdatePrijsStaffels.
        ''' </summary>
        Public Function getAllActualPrijsInfo(ByVal getAllActualPrijsInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest) As BrireTix.ref.nl.fidin.vetmessageV6.leveranciersType()
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1()
            inValue.getAllActualPrijsInfoRequest = getAllActualPrijsInfoRequest
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAllActualPrijsInfo(inValue)
            Return retVal.getAllActualPrijsInfoResponse1
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAllActualPrijsInfoAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAllActualPrijsInfoAsync
            Return MyBase.Channel.getAllActualPrijsInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the wrapper; read getAllActualPrijsInfoResponse1 after awaiting to get
        ''' the array.
        ''' </summary>
        Public Function getAllActualPrijsInfoAsync(ByVal getAllActualPrijsInfoRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoResponse)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAllActualPrijsInfoRequest1()
            inValue.getAllActualPrijsInfoRequest = getAllActualPrijsInfoRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAllActualPrijsInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the getAllProductEANVersionsRequest1 wrapper to the channel and returns its
        ''' reply wrapper as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAllProductEANVersions(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAllProductEANVersions
            Return MyBase.Channel.getAllProductEANVersions(request)
        End Function
        
        ''' <summary>
        ''' Returns the productEanVersionType array from getAllProductEANVersionsResponse1 of the
        ''' reply wrapper.
        ''' </summary>
        Public Function getAllProductEANVersions(ByVal getAllProductEANVersionsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest) As BrireTix.ref.nl.fidin.vetmessageV6.productEanVersionType()
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1()
            inValue.getAllProductEANVersionsRequest = getAllProductEANVersionsRequest
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAllProductEANVersions(inValue)
            Return retVal.getAllProductEANVersionsResponse1
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAllProductEANVersionsAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAllProductEANVersionsAsync
            Return MyBase.Channel.getAllProductEANVersionsAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the getAllProductEANVersionsResponse wrapper, not the array.
        ''' </summary>
        Public Function getAllProductEANVersionsAsync(ByVal getAllProductEANVersionsRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsResponse)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAllProductEANVersionsRequest1()
            inValue.getAllProductEANVersionsRequest = getAllProductEANVersionsRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAllProductEANVersionsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' getAfzet uses the same naming as getLeveranciers: the wrappers are getAfzetRequest1 and
        ''' getAfzetResponse1, and the body member is getAfzetResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAfzet(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1) As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1 Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAfzet
            Return MyBase.Channel.getAfzet(request)
        End Function
        
        ''' <summary>
        ''' Builds getAfzetRequest1 around the body, calls through the interface, and returns the
        ''' getAfzetResponse member of the reply.
        ''' </summary>
        Public Function getAfzet(ByVal getAfzetRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest) As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1()
            inValue.getAfzetRequest = getAfzetRequest
            Dim retVal As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1 = CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAfzet(inValue)
            Return retVal.getAfzetResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_fidin_vetmessageV6_fidinBctService_getAfzetAsync(ByVal request As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1) Implements BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService.getAfzetAsync
            Return MyBase.Channel.getAfzetAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields getAfzetResponse1, so after awaiting, the caller reads getAfzetResponse
        ''' from it.
        ''' </summary>
        Public Function getAfzetAsync(ByVal getAfzetRequest As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.fidin.vetmessageV6.getAfzetResponse1)
            Dim inValue As BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1 = New BrireTix.ref.nl.fidin.vetmessageV6.getAfzetRequest1()
            inValue.getAfzetRequest = getAfzetRequest
            Return CType(Me,BrireTix.ref.nl.fidin.vetmessageV6.fidinBctService).getAfzetAsync(inValue)
        End Function
    End Class
End Namespace
