' Wraps a WCF ClientBase channel for the InfoverstrekkingService contract and offers each
' operation in two layers. The prefixed members implement the contract with message wrapper
' objects and pass them straight to the channel. The plain-named members take only the inner body,
' put it into a new wrapper, and call the prefixed member through the interface. The synchronous
' ones then take the body back out of the reply wrapper, while the asynchronous ones return the
' task of the whole wrapper, so callers unwrap it themselves. The only shared state is the channel
' held by ClientBase, so every call on one instance goes over the endpoint, binding and address
' chosen by its constructor.
Option Strict Off
Option Explicit On

Namespace ref.nl.minlnv.infoverstrekking.v3
    
    ''' <summary>
    ''' Inheriting ClientBase of the contract supplies channel creation, opening and closing, and
    ''' implementing the same contract lets an instance stand wherever the interface is expected.
    ''' DebuggerStepThrough makes the debugger step over these forwarding members when stepping in
    ''' from calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InfoverstrekkingServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService)
        Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService
        
        ''' <summary>
        ''' Takes binding, address and behaviours from application configuration, using the endpoint
        ''' configured for this contract; ClientBase throws if it finds no such endpoint or more
        ''' than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is needed when several
        ''' endpoints serve this contract; the name must match a configured endpoint or construction
        ''' fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint for binding and behaviours but replaces its address
        ''' with this URI string, which is turned into an endpoint address and must therefore be a
        ''' valid URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code without reading configuration, so both binding and
        ''' address must be given here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's vastleggenAanvraagInformatieproduct under a different name, so
        ''' that this member and the body-only overload below can share one class without clashing.
        ''' EditorBrowsable Advanced keeps it out of IntelliSense under the usual settings. It hands
        ''' the wrapper to the channel unchanged, and the channel serializes it, sends it and blocks
        ''' until the reply wrapper arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_vastleggenAanvraagInformatieproduct(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.vastleggenAanvraagInformatieproduct
            ' Channel is the proxy ClientBase created for this instance. If the client was not
            ' opened yet, the first call opens it. Once the channel has faulted, further calls
            ' fail until a new client is built.
            Return MyBase.Channel.vastleggenAanvraagInformatieproduct(request)
        End Function
        
        ''' <summary>
        ''' Body-only form: a vastlAanvInfoProdRequestType goes in and a
        ''' vastlAanvInfoProdResponseType comes back, so callers never handle the wrapper message.
        ''' </summary>
        Public Function vastleggenAanvraagInformatieproduct(ByVal vastleggenAanvraagInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastlAanvInfoProdRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastlAanvInfoProdResponseType
            ' A new wrapper is built on each call, so concurrent calls never share one.
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest()
            ' The argument is not checked, and Nothing is placed into the wrapper as is.
            inValue.vastleggenAanvraagInformatieproductRequest1 = vastleggenAanvraagInformatieproductRequest1
            ' Casting Me to the contract routes the call to the prefixed implementing method.
            ' Written without the cast, the name would resolve only to this class's own overload,
            ' which takes the body type instead of the wrapper.
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).vastleggenAanvraagInformatieproduct(inValue)
            ' Reading the body assumes the call returned a wrapper object. Exceptions from the
            ' call above, including service faults, pass through to the caller unchanged.
            Return retVal.vastleggenAanvraagInformatieproductResponse1
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the prefixed method above: it returns at once with a task that
        ''' completes with the reply wrapper or faults with the call's exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_vastleggenAanvraagInformatieproductAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.vastleggenAanvraagInformatieproductAsync
            Return MyBase.Channel.vastleggenAanvraagInformatieproductAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body just as the synchronous overload does, but the task yields the wrapper
        ''' rather than the body, so an awaiting caller reads
        ''' vastleggenAanvraagInformatieproductResponse1 from the result itself.
        ''' </summary>
        Public Function vastleggenAanvraagInformatieproductAsync(ByVal vastleggenAanvraagInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastlAanvInfoProdRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.vastleggenAanvraagInformatieproductRequest()
            inValue.vastleggenAanvraagInformatieproductRequest1 = vastleggenAanvraagInformatieproductRequest1
            ' There is no await, so the interface call's task is returned directly, and any
            ' exception raised while starting the call surfaces from this method instead of inside
            ' the task.
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).vastleggenAanvraagInformatieproductAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenInformatieproduct: passes the
        ''' raadplegenInformatieproductRequest wrapper to the channel and returns the reply wrapper
        ''' without looking inside either.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenInformatieproduct(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenInformatieproduct
            Return MyBase.Channel.raadplegenInformatieproduct(request)
        End Function
        
        ''' <summary>
        ''' Accepts a raadpInfoProdRequestType and returns the raadpInfoProdResponseType found in
        ''' raadplegenInformatieproductResponse1, using the same wrap, cast and unwrap steps as
        ''' vastleggenAanvraagInformatieproduct.
        ''' </summary>
        Public Function raadplegenInformatieproduct(ByVal raadplegenInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest()
            inValue.raadplegenInformatieproductRequest1 = raadplegenInformatieproductRequest1
            ' Only the cast to the contract reaches the prefixed method; the call blocks until the
            ' service replies or the channel throws.
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenInformatieproduct(inValue)
            Return retVal.raadplegenInformatieproductResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation; the returned task yields the whole
        ''' raadplegenInformatieproductResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenInformatieproductAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenInformatieproductAsync
            Return MyBase.Channel.raadplegenInformatieproductAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike its synchronous twin, this leaves the result wrapped: the awaited value is a
        ''' raadplegenInformatieproductResponse whose raadplegenInformatieproductResponse1 holds the
        ''' body.
        ''' </summary>
        Public Function raadplegenInformatieproductAsync(ByVal raadplegenInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInformatieproductRequest()
            inValue.raadplegenInformatieproductRequest1 = raadplegenInformatieproductRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenInformatieproductAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenOntvangstadressen, forwarding the
        ''' raadplegenOntvangstadressenRequest wrapper straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOntvangstadressen(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOntvangstadressen
            Return MyBase.Channel.raadplegenOntvangstadressen(request)
        End Function
        
        ''' <summary>
        ''' Body-only form taking a raadpOntvangstAdressenRequestType and returning a
        ''' raadpOntvangstAdressenResponseType.
        ''' </summary>
        Public Function raadplegenOntvangstadressen(ByVal raadplegenOntvangstadressenRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest()
            inValue.raadplegenOntvangstadressenRequest1 = raadplegenOntvangstadressenRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOntvangstadressen(inValue)
            ' Unwraps raadplegenOntvangstadressenResponse1, so the response wrapper object never
            ' reaches the caller.
            Return retVal.raadplegenOntvangstadressenResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation whose task completes with the
        ''' raadplegenOntvangstadressenResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOntvangstadressenAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOntvangstadressenAsync
            Return MyBase.Channel.raadplegenOntvangstadressenAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the wrapper, not of the raadpOntvangstAdressenResponseType body, so
        ''' the caller unwraps it after awaiting.
        ''' </summary>
        Public Function raadplegenOntvangstadressenAsync(ByVal raadplegenOntvangstadressenRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOntvangstadressenRequest()
            inValue.raadplegenOntvangstadressenRequest1 = raadplegenOntvangstadressenRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOntvangstadressenAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenAanvraagInformatieproduct; the wrapper goes to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenAanvraagInformatieproduct(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenAanvraagInformatieproduct
            Return MyBase.Channel.raadplegenAanvraagInformatieproduct(request)
        End Function
        
        ''' <summary>
        ''' Accepts a raadpAanvInfoProdRequestType, sends it inside a
        ''' raadplegenAanvraagInformatieproductRequest, and returns the
        ''' raadpAanvInfoProdResponseType from the reply.
        ''' </summary>
        Public Function raadplegenAanvraagInformatieproduct(ByVal raadplegenAanvraagInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest()
            inValue.raadplegenAanvraagInformatieproductRequest1 = raadplegenAanvraagInformatieproductRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenAanvraagInformatieproduct(inValue)
            ' The body is read from raadplegenAanvraagInformatieproductResponse1 only after the
            ' blocking call has returned.
            Return retVal.raadplegenAanvraagInformatieproductResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation; the task yields the
        ''' raadplegenAanvraagInformatieproductResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenAanvraagInformatieproductAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenAanvraagInformatieproductAsync
            Return MyBase.Channel.raadplegenAanvraagInformatieproductAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body but leaves the awaited result wrapped, in line with the other async
        ''' overloads.
        ''' </summary>
        Public Function raadplegenAanvraagInformatieproductAsync(ByVal raadplegenAanvraagInformatieproductRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvraagInformatieproductRequest()
            inValue.raadplegenAanvraagInformatieproductRequest1 = raadplegenAanvraagInformatieproductRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenAanvraagInformatieproductAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenOrders, passing the raadplegenOrdersRequest
        ''' wrapper straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOrders(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOrders
            Return MyBase.Channel.raadplegenOrders(request)
        End Function
        
        ''' <summary>
        ''' Takes a raadpOrdersRequestType and returns the raadpOrdersResponseType held in
        ''' raadplegenOrdersResponse1.
        ''' </summary>
        Public Function raadplegenOrders(ByVal raadplegenOrdersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrdersRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrdersResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest()
            inValue.raadplegenOrdersRequest1 = raadplegenOrdersRequest1
            ' Dispatches through the contract to the prefixed method, which in turn uses the
            ' channel.
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOrders(inValue)
            Return retVal.raadplegenOrdersResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation for raadplegenOrders, returning the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOrdersAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOrdersAsync
            Return MyBase.Channel.raadplegenOrdersAsync(request)
        End Function
        
        ''' <summary>
        ''' The caller gets a task of raadplegenOrdersResponse and reads raadplegenOrdersResponse1
        ''' after awaiting it.
        ''' </summary>
        Public Function raadplegenOrdersAsync(ByVal raadplegenOrdersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrdersRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrdersRequest()
            inValue.raadplegenOrdersRequest1 = raadplegenOrdersRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOrdersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenOrderParameters; the request wrapper reaches the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOrderParameters(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOrderParameters
            Return MyBase.Channel.raadplegenOrderParameters(request)
        End Function
        
        ''' <summary>
        ''' The body type raadpOrderParsRequestType goes in and raadpOrderParsResponseType comes
        ''' out, taken from raadplegenOrderParametersResponse1.
        ''' </summary>
        Public Function raadplegenOrderParameters(ByVal raadplegenOrderParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrderParsRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrderParsResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest()
            inValue.raadplegenOrderParametersRequest1 = raadplegenOrderParametersRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOrderParameters(inValue)
            Return retVal.raadplegenOrderParametersResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation; its task completes with the
        ''' raadplegenOrderParametersResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenOrderParametersAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenOrderParametersAsync
            Return MyBase.Channel.raadplegenOrderParametersAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps a raadpOrderParsRequestType and returns the task of the wrapper, leaving the
        ''' caller to unwrap it.
        ''' </summary>
        Public Function raadplegenOrderParametersAsync(ByVal raadplegenOrderParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpOrderParsRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenOrderParametersRequest()
            inValue.raadplegenOrderParametersRequest1 = raadplegenOrderParametersRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenOrderParametersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenAanvInfoProdParameters, forwarding its wrapper to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenAanvInfoProdParameters(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenAanvInfoProdParameters
            Return MyBase.Channel.raadplegenAanvInfoProdParameters(request)
        End Function
        
        ''' <summary>
        ''' Takes a raadpAanvInfoProdParsRequestType and returns the
        ''' raadpAanvInfoProdParsResponseType from raadplegenAanvInfoProdParametersResponse1.
        ''' </summary>
        Public Function raadplegenAanvInfoProdParameters(ByVal raadplegenAanvInfoProdParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdParsRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdParsResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest()
            inValue.raadplegenAanvInfoProdParametersRequest1 = raadplegenAanvInfoProdParametersRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenAanvInfoProdParameters(inValue)
            Return retVal.raadplegenAanvInfoProdParametersResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation returning the channel's task of the
        ''' raadplegenAanvInfoProdParametersResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenAanvInfoProdParametersAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenAanvInfoProdParametersAsync
            Return MyBase.Channel.raadplegenAanvInfoProdParametersAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body and hands back the task as is; awaiting it gives the wrapper, not the
        ''' body.
        ''' </summary>
        Public Function raadplegenAanvInfoProdParametersAsync(ByVal raadplegenAanvInfoProdParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdParsRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenAanvInfoProdParametersRequest()
            inValue.raadplegenAanvInfoProdParametersRequest1 = raadplegenAanvInfoProdParametersRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenAanvInfoProdParametersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for raadplegenInfoProdParameters, passing the wrapper to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenInfoProdParameters(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenInfoProdParameters
            Return MyBase.Channel.raadplegenInfoProdParameters(request)
        End Function
        
        ''' <summary>
        ''' Takes a raadpInfoProdParsRequestType and returns the raadpInfoProdParsResponseType held
        ''' in raadplegenInfoProdParametersResponse1.
        ''' </summary>
        Public Function raadplegenInfoProdParameters(ByVal raadplegenInfoProdParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdParsRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdParsResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest()
            inValue.raadplegenInfoProdParametersRequest1 = raadplegenInfoProdParametersRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenInfoProdParameters(inValue)
            Return retVal.raadplegenInfoProdParametersResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation whose task yields the raadplegenInfoProdParametersResponse
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_raadplegenInfoProdParametersAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.raadplegenInfoProdParametersAsync
            Return MyBase.Channel.raadplegenInfoProdParametersAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body and returns the task of the wrapper unchanged, without awaiting it.
        ''' </summary>
        Public Function raadplegenInfoProdParametersAsync(ByVal raadplegenInfoProdParametersRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdParsRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.raadplegenInfoProdParametersRequest()
            inValue.raadplegenInfoProdParametersRequest1 = raadplegenInfoProdParametersRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).raadplegenInfoProdParametersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for wijzigenStatusAanvraagInfoprod, the one operation here named
        ''' with wijzigen rather than vastleggen or raadplegen; it forwards the wrapper to the
        ''' channel like the rest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_wijzigenStatusAanvraagInfoprod(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodResponse Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.wijzigenStatusAanvraagInfoprod
            Return MyBase.Channel.wijzigenStatusAanvraagInfoprod(request)
        End Function
        
        ''' <summary>
        ''' Takes a wijzigenStatusAanvraagInfoprodRequestType and returns the
        ''' wijzigenStatusAanvraagInfoprodResponseType from the reply wrapper.
        ''' </summary>
        Public Function wijzigenStatusAanvraagInfoprod(ByVal wijzigenStatusAanvraagInfoprodRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequestType) As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest()
            inValue.wijzigenStatusAanvraagInfoprodRequest1 = wijzigenStatusAanvraagInfoprodRequest1
            ' Blocks until the reply arrives; a service fault surfaces here as an exception rather
            ' than as a response.
            Dim retVal As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodResponse = CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).wijzigenStatusAanvraagInfoprod(inValue)
            Return retVal.wijzigenStatusAanvraagInfoprodResponse1
        End Function
        
        ''' <summary>
        ''' Async contract implementation; the task completes with the
        ''' wijzigenStatusAanvraagInfoprodResponse wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_nl_minlnv_infoverstrekking_v3_InfoverstrekkingService_wijzigenStatusAanvraagInfoprodAsync(ByVal request As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodResponse) Implements BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService.wijzigenStatusAanvraagInfoprodAsync
            Return MyBase.Channel.wijzigenStatusAanvraagInfoprodAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body in a new wijzigenStatusAanvraagInfoprodRequest and returns the task of
        ''' the response wrapper.
        ''' </summary>
        Public Function wijzigenStatusAanvraagInfoprodAsync(ByVal wijzigenStatusAanvraagInfoprodRequest1 As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest = New BrireTix.ref.nl.minlnv.infoverstrekking.v3.wijzigenStatusAanvraagInfoprodRequest()
            inValue.wijzigenStatusAanvraagInfoprodRequest1 = wijzigenStatusAanvraagInfoprodRequest1
            ' Dispatches through the contract so that the prefixed async method, and through it
            ' the channel, does the work.
            Return CType(Me,BrireTix.ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingService).wijzigenStatusAanvraagInfoprodAsync(inValue)
        End Function
    End Class
    
End Namespace
