' Wraps a WCF channel to the MutatiesService contract so each of its six operations can be called
' synchronously or as a Task. Each operation has four members: a public pair taking the bare
' request type and an interface-implementing pair taking a wrapper message. A public method puts
' its argument in a new wrapper and calls the matching interface member through a cast of Me,
' which passes the wrapper to the ClientBase channel. The synchronous form unwraps the reply and
' the Task form returns the wrapper reply. All calls share the one channel ClientBase opens on
' first use, so a faulted instance must be aborted and replaced.
Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.mutaties.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class MutatiesServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService)
        Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService
        
        ''' <summary>
        ''' Takes binding and address from the client endpoint in the application configuration
        ''' whose contract is MutatiesService; ClientBase throws if it finds none or more than one
        ''' such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint by its name, which is the way to choose when the
        ''' configuration holds several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address with this URI
        ''' string, which ClientBase turns into an EndpointAddress, so a malformed string fails at
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that the EndpointAddress object can also carry an
        ''' identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint from code alone with no configuration lookup, so timeouts, security
        ''' and message sizes must already be set on the binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member on the wrapper message; the attribute hides it from
        ''' IntelliSense, and the public method below reaches it through a MutatiesService
        ''' reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_raadplegenMutatieOrders(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.raadplegenMutatieOrders
            ' Channel is the typed proxy ClientBase creates on first access; this call blocks, and
            ' service faults or transport errors are thrown from here.
            Return MyBase.Channel.raadplegenMutatieOrders(request)
        End Function
        
        ''' <summary>
        ''' Nothing here checks the argument, so a Nothing request is wrapped and sent unchanged.
        ''' </summary>
        Public Function raadplegenMutatieOrders(ByVal raadplegenMutatieOrdersRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest()
            inValue.raadplegenMutatieOrdersRequest1 = raadplegenMutatieOrdersRequest1
            ' The cast is needed because the public overload of the same name takes the bare type;
            ' calling through the interface selects the implementing member above instead of this
            ' method.
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).raadplegenMutatieOrders(inValue)
            ' Strips the wrapper so callers see only the inner response type.
            Return retVal.raadplegenMutatieOrdersResponse1
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_raadplegenMutatieOrdersAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.raadplegenMutatieOrdersAsync
            ' Hands back the channel's Task without awaiting it, so no continuation runs in this
            ' class.
            Return MyBase.Channel.raadplegenMutatieOrdersAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps like the synchronous form but does not unwrap: callers get the Task of the wrapper
        ''' reply and must read raadplegenMutatieOrdersResponse1 from its result themselves.
        ''' </summary>
        Public Function raadplegenMutatieOrdersAsync(ByVal raadplegenMutatieOrdersRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.raadplegenMutatieOrdersRequest()
            inValue.raadplegenMutatieOrdersRequest1 = raadplegenMutatieOrdersRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).raadplegenMutatieOrdersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for the wrapper message of this operation, hidden from IntelliSense
        ''' like its siblings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenMeldingStatusMutaties(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenMeldingStatusMutaties
            ' Same shared channel as the other operations, so a fault here leaves every later call
            ' on this instance failing too.
            Return MyBase.Channel.verstrekkenMeldingStatusMutaties(request)
        End Function
        
        ''' <summary>
        ''' Trace: a call with body b creates wrapper w, sets
        ''' w.verstrekkenMeldingStatusMutatiesRequest1 to b, sends w through the interface member,
        ''' and returns only the Response1 body of the reply.
        ''' </summary>
        Public Function verstrekkenMeldingStatusMutaties(ByVal verstrekkenMeldingStatusMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest()
            inValue.verstrekkenMeldingStatusMutatiesRequest1 = verstrekkenMeldingStatusMutatiesRequest1
            ' Through the interface cast, because the overload visible on Me takes the bare
            ' request type.
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenMeldingStatusMutaties(inValue)
            Return retVal.verstrekkenMeldingStatusMutatiesResponse1
        End Function
        
        ''' <summary>
        ''' Returns the channel's asynchronous operation as-is; any exception it carries appears
        ''' when the Task is awaited or waited on.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenMeldingStatusMutatiesAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenMeldingStatusMutatiesAsync
            Return MyBase.Channel.verstrekkenMeldingStatusMutatiesAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, the result stays the wrapper response; callers unwrap
        ''' verstrekkenMeldingStatusMutatiesResponse1 after awaiting.
        ''' </summary>
        Public Function verstrekkenMeldingStatusMutatiesAsync(ByVal verstrekkenMeldingStatusMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMeldingStatusMutatiesRequest()
            inValue.verstrekkenMeldingStatusMutatiesRequest1 = verstrekkenMeldingStatusMutatiesRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenMeldingStatusMutatiesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member taking the wrapper message; the public method below supplies it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenDierMutaties(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenDierMutaties
            ' Passes the wrapper straight to the channel; nothing is logged, retried or
            ' transformed in between.
            Return MyBase.Channel.verstrekkenDierMutaties(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, dispatch and unwrap path as the other synchronous operations,
        ''' with the verstrekkenDierMutaties message pair.
        ''' </summary>
        Public Function verstrekkenDierMutaties(ByVal verstrekkenDierMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest()
            inValue.verstrekkenDierMutatiesRequest1 = verstrekkenDierMutatiesRequest1
            ' Dispatches through the interface so the wrapper overload above is chosen instead of
            ' this method.
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenDierMutaties(inValue)
            Return retVal.verstrekkenDierMutatiesResponse1
        End Function
        
        ''' <summary>
        ''' Asynchronous interface member for this operation; it just returns the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenDierMutatiesAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenDierMutatiesAsync
            Return MyBase.Channel.verstrekkenDierMutatiesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the wrapper; awaiting it yields verstrekkenDierMutatiesResponse,
        ''' whose Response1 member holds the body that the synchronous form would return.
        ''' </summary>
        Public Function verstrekkenDierMutatiesAsync(ByVal verstrekkenDierMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenDierMutatiesRequest()
            inValue.verstrekkenDierMutatiesRequest1 = verstrekkenDierMutatiesRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenDierMutatiesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for the wrapper message, reached from the public methods through the
        ''' cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenNawMutaties(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenNawMutaties
            ' Sends on the shared channel, which ClientBase opens automatically if this is the
            ' first call on the instance.
            Return MyBase.Channel.verstrekkenNawMutaties(request)
        End Function
        
        ''' <summary>
        ''' The single argument becomes the only body this method sets on a fresh wrapper; each call
        ''' builds its own wrapper, so nothing carries over between calls.
        ''' </summary>
        Public Function verstrekkenNawMutaties(ByVal verstrekkenNawMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest()
            inValue.verstrekkenNawMutatiesRequest1 = verstrekkenNawMutatiesRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenNawMutaties(inValue)
            ' Returns the inner body, discarding the wrapper.
            Return retVal.verstrekkenNawMutatiesResponse1
        End Function
        
        ''' <summary>
        ''' Asynchronous interface member; errors from the channel travel with the returned Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenNawMutatiesAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenNawMutatiesAsync
            Return MyBase.Channel.verstrekkenNawMutatiesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task unchanged, so the caller reads verstrekkenNawMutatiesResponse1
        ''' after awaiting.
        ''' </summary>
        Public Function verstrekkenNawMutatiesAsync(ByVal verstrekkenNawMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenNawMutatiesRequest()
            inValue.verstrekkenNawMutatiesRequest1 = verstrekkenNawMutatiesRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenNawMutatiesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for the wrapper message of this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenPeriodeVanVerantwoordelijkheidMutaties
            ' Forwards the wrapper to the channel, which sends the request and blocks until the
            ' reply arrives or the call fails.
            Return MyBase.Channel.verstrekkenPeriodeVanVerantwoordelijkheidMutaties(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other synchronous methods: wrap the body, dispatch through the
        ''' interface, return the Response1 member of the reply.
        ''' </summary>
        Public Function verstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest()
            inValue.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 = verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1
            ' The interface cast picks the wrapper overload; a direct call on Me would find only
            ' this method's bare-type signature.
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenPeriodeVanVerantwoordelijkheidMutaties(inValue)
            Return retVal.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse1
        End Function
        
        ''' <summary>
        ''' Hands back the channel's Task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync
            Return MyBase.Channel.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync(request)
        End Function
        
        ''' <summary>
        ''' Yields the wrapper response, not the inner type the synchronous version returns, so
        ''' callers switching between the two must add the unwrap step.
        ''' </summary>
        Public Function verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync(ByVal verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest()
            inValue.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 = verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member taking the wrapper message for this last operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenMerkBestellingen(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenResponse Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenMerkBestellingen
            ' Uses the same shared channel as every other operation on this instance.
            Return MyBase.Channel.verstrekkenMerkBestellingen(request)
        End Function
        
        ''' <summary>
        ''' Trace: body m goes into a new wrapper as verstrekkenMerkBestellingenRequest1, the
        ''' interface member sends it, and the reply's verstrekkenMerkBestellingenResponse1 is
        ''' returned.
        ''' </summary>
        Public Function verstrekkenMerkBestellingen(ByVal verstrekkenMerkBestellingenRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequestType) As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenResponseType
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest()
            inValue.verstrekkenMerkBestellingenRequest1 = verstrekkenMerkBestellingenRequest1
            Dim retVal As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenResponse = CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenMerkBestellingen(inValue)
            Return retVal.verstrekkenMerkBestellingenResponse1
        End Function
        
        ''' <summary>
        ''' Asynchronous interface member; its Task completes when the channel finishes the
        ''' exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_mutaties_v3_MutatiesService_verstrekkenMerkBestellingenAsync(ByVal request As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenResponse) Implements BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService.verstrekkenMerkBestellingenAsync
            Return MyBase.Channel.verstrekkenMerkBestellingenAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the wrapper response, so the caller unwraps
        ''' verstrekkenMerkBestellingenResponse1 after awaiting.
        ''' </summary>
        Public Function verstrekkenMerkBestellingenAsync(ByVal verstrekkenMerkBestellingenRequest1 As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequestType) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenResponse)
            Dim inValue As BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest = New BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenMerkBestellingenRequest()
            inValue.verstrekkenMerkBestellingenRequest1 = verstrekkenMerkBestellingenRequest1
            Return CType(Me,BrireTix.ref.nl.minlnv.mutaties.v3.MutatiesService).verstrekkenMerkBestellingenAsync(inValue)
        End Function
    End Class
End Namespace
