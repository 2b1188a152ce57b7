' Provides typed SOAP client proxies for two remote services. The first service has operations for
' animal management, planned departures and arrivals, herd data, animal indications and food-chain
' information; the second has a single XML-in, XML-out operation. Each client class derives from
' WCF's ClientBase and implements its service contract interface, so one channel per client
' instance carries every call. Public methods put the caller's payload into a new request envelope
' and call the contract through a cast of Me. That call reaches the explicit implementation, which
' forwards to MyBase.Channel, and the payload is then taken back out of the response envelope. The
' asynchronous wrappers skip that last step and return the task of the envelope itself.
Option Strict On
Option Explicit On


Namespace ref.nl.all4crv
    
    ''' <summary>
    ''' Client for the rsAnimalPortType contract. Each operation appears as an explicit interface
    ''' implementation that takes and returns envelope types (the ...Request1/...Response1 classes),
    ''' a public synchronous wrapper over bare payloads, and the asynchronous counterparts of both.
    ''' All of them share the one channel that ClientBase holds for this instance. Once that channel
    ''' faults, later calls on the same instance fail until a new client is created.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class rsAnimalPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.all4crv.rsAnimalPortType)
        Implements BrireTix.ref.nl.all4crv.rsAnimalPortType

        ''' <summary>
        ''' Reads the binding and address from application configuration. ClientBase needs exactly
        ''' one client endpoint for this contract there, and throws InvalidOperationException when
        ''' there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the named client endpoint from configuration. This is needed when several
        ''' configured endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the named endpoint's configured binding and behaviours but replaces its address
        ''' with the given string, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry identity and
        ''' address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client wholly in code. No configuration entry is read, so both the binding
        ''' and the address must be supplied here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface method bound by the Implements clause. It takes the full request envelope and
        ''' relays it to the proxy channel, which serializes it into a SOAP message and blocks until
        ''' the reply envelope has been deserialized.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyAnimalManagement(ByVal request As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1) As BrireTix.ref.nl.all4crv.modifyAnimalManagementResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyAnimalManagement
            ' Channel creates the inner channel on first access, and ClientBase opens it on the
            ' first call if the caller has not opened it. Service faults surface here as
            ' FaultException; transport problems surface as CommunicationException or
            ' TimeoutException.
            Return MyBase.Channel.modifyAnimalManagement(request)
        End Function

        ''' <summary>
        ''' Convenience form that hides the envelope. The payload goes into a new
        ''' modifyAnimalManagementRequest1, the interface call below routes through the explicit
        ''' implementation above, and only the inner modifyAnimalManagementResponse member is
        ''' returned. The payload is not checked for Nothing before it is placed in the envelope.
        ''' </summary>
        Public Function modifyAnimalManagement(ByVal modifyAnimalManagementRequest As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest) As BrireTix.ref.nl.all4crv.modifyAnimalManagementResponse
            ' A fresh envelope is built on every call, so separate calls share no request object;
            ' only the channel is shared between them.
            Dim inValue As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1 = New BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1()
            inValue.modifyAnimalManagementRequest = modifyAnimalManagementRequest
            ' Calling through the interface dispatches, via the Implements clause, to
            ' ref_nl_all4crv_rsAnimalPortType_modifyAnimalManagement, which sends the envelope
            ' over the channel.
            Dim retVal As BrireTix.ref.nl.all4crv.modifyAnimalManagementResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyAnimalManagement(inValue)
            ' If the reply envelope were Nothing, this member access would raise
            ' NullReferenceException. Otherwise the caller receives the inner response object
            ' exactly as it was deserialized.
            Return retVal.modifyAnimalManagementResponse
        End Function

        ''' <summary>
        ''' Asynchronous twin of the contract method. The channel returns a Task that completes when
        ''' the reply arrives, or carries the communication exception if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyAnimalManagementAsync(ByVal request As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyAnimalManagementResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyAnimalManagementAsync
            Return MyBase.Channel.modifyAnimalManagementAsync(request)
        End Function

        ''' <summary>
        ''' Wraps the payload the same way as the synchronous form, but returns Task(Of
        ''' modifyAnimalManagementResponse1), which is the envelope. An awaiting caller therefore
        ''' has to read .modifyAnimalManagementResponse from the result itself.
        ''' </summary>
        Public Function modifyAnimalManagementAsync(ByVal modifyAnimalManagementRequest As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyAnimalManagementResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1 = New BrireTix.ref.nl.all4crv.modifyAnimalManagementRequest1()
            inValue.modifyAnimalManagementRequest = modifyAnimalManagementRequest
            ' Nothing is awaited here: the Task from the interface call is handed straight back,
            ' so this method returns without waiting for the reply.
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyAnimalManagementAsync(inValue)
        End Function

        ''' <summary>
        ''' Envelope-level contract method for addPlannedDeparture, relayed to the channel like the
        ''' other explicit implementations. DebuggerStepThrough on the class makes the debugger step
        ''' over it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_addPlannedDeparture(ByVal request As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1) As BrireTix.ref.nl.all4crv.addPlannedDepartureResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.addPlannedDeparture
            Return MyBase.Channel.addPlannedDeparture(request)
        End Function

        ''' <summary>
        ''' Unwraps to addPlannedDepartureResponse. In this class, each envelope field is named
        ''' after the payload parameter, here addPlannedDepartureRequest.
        ''' </summary>
        Public Function addPlannedDeparture(ByVal addPlannedDepartureRequest As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest) As BrireTix.ref.nl.all4crv.addPlannedDepartureResponse
            Dim inValue As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1()
            inValue.addPlannedDepartureRequest = addPlannedDepartureRequest
            Dim retVal As BrireTix.ref.nl.all4crv.addPlannedDepartureResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).addPlannedDeparture(inValue)
            Return retVal.addPlannedDepartureResponse
        End Function

        ''' <summary>
        ''' Task-returning contract member for addPlannedDeparture; the public async wrapper below
        ''' ends up calling it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_addPlannedDepartureAsync(ByVal request As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.addPlannedDepartureResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.addPlannedDepartureAsync
            Return MyBase.Channel.addPlannedDepartureAsync(request)
        End Function

        ''' <summary>
        ''' Returns the envelope task. Read addPlannedDepartureResponse from its result once it
        ''' completes.
        ''' </summary>
        Public Function addPlannedDepartureAsync(ByVal addPlannedDepartureRequest As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.addPlannedDepartureResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.addPlannedDepartureRequest1()
            inValue.addPlannedDepartureRequest = addPlannedDepartureRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).addPlannedDepartureAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for deletePlannedDeparture. The EditorBrowsable Advanced attribute keeps
        ''' this long name out of basic IntelliSense listings, while the short public wrapper stays
        ''' visible.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_deletePlannedDeparture(ByVal request As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1) As BrireTix.ref.nl.all4crv.deletePlannedDepartureResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.deletePlannedDeparture
            Return MyBase.Channel.deletePlannedDeparture(request)
        End Function

        ''' <summary>
        ''' Synchronous delete wrapper. It blocks the calling thread for the whole round trip, up to
        ''' the binding's send timeout, after which TimeoutException is thrown.
        ''' </summary>
        Public Function deletePlannedDeparture(ByVal deletePlannedDepartureRequest As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest) As BrireTix.ref.nl.all4crv.deletePlannedDepartureResponse
            Dim inValue As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1()
            inValue.deletePlannedDepartureRequest = deletePlannedDepartureRequest
            Dim retVal As BrireTix.ref.nl.all4crv.deletePlannedDepartureResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).deletePlannedDeparture(inValue)
            Return retVal.deletePlannedDepartureResponse
        End Function

        ''' <summary>
        ''' Async contract member for deletePlannedDeparture, relayed unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_deletePlannedDepartureAsync(ByVal request As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.deletePlannedDepartureResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.deletePlannedDepartureAsync
            Return MyBase.Channel.deletePlannedDepartureAsync(request)
        End Function

        ''' <summary>
        ''' Returns the envelope task. Calling it several times before awaiting sends several
        ''' requests over the same client channel.
        ''' </summary>
        Public Function deletePlannedDepartureAsync(ByVal deletePlannedDepartureRequest As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.deletePlannedDepartureResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.deletePlannedDepartureRequest1()
            inValue.deletePlannedDepartureRequest = deletePlannedDepartureRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).deletePlannedDepartureAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for listPlannedDeparture. The reply is deserialized completely before
        ''' this method returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listPlannedDeparture(ByVal request As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1) As BrireTix.ref.nl.all4crv.listPlannedDepartureResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listPlannedDeparture
            Return MyBase.Channel.listPlannedDeparture(request)
        End Function

        ''' <summary>
        ''' Unwraps listPlannedDepartureResponse. No result is paged or cached on the client side,
        ''' so each call is a fresh round trip to the service.
        ''' </summary>
        Public Function listPlannedDeparture(ByVal listPlannedDepartureRequest As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest) As BrireTix.ref.nl.all4crv.listPlannedDepartureResponse
            Dim inValue As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1()
            inValue.listPlannedDepartureRequest = listPlannedDepartureRequest
            Dim retVal As BrireTix.ref.nl.all4crv.listPlannedDepartureResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listPlannedDeparture(inValue)
            Return retVal.listPlannedDepartureResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listPlannedDepartureAsync(ByVal request As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listPlannedDepartureResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listPlannedDepartureAsync
            Return MyBase.Channel.listPlannedDepartureAsync(request)
        End Function

        ''' <summary>
        ''' Returns Task(Of listPlannedDepartureResponse1); the inner listPlannedDepartureResponse
        ''' has to be read from its result.
        ''' </summary>
        Public Function listPlannedDepartureAsync(ByVal listPlannedDepartureRequest As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listPlannedDepartureResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1 = New BrireTix.ref.nl.all4crv.listPlannedDepartureRequest1()
            inValue.listPlannedDepartureRequest = listPlannedDepartureRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listPlannedDepartureAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for listFoodChainInformation, relayed to the channel like the others in
        ''' this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listFoodChainInformation(ByVal request As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1) As BrireTix.ref.nl.all4crv.listFoodChainInformationResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listFoodChainInformation
            Return MyBase.Channel.listFoodChainInformation(request)
        End Function

        ''' <summary>
        ''' Wraps the payload, calls through the interface, and unwraps
        ''' listFoodChainInformationResponse. No wrapper in this class catches exceptions, so any
        ''' exception from the channel reaches the caller unchanged.
        ''' </summary>
        Public Function listFoodChainInformation(ByVal listFoodChainInformationRequest As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest) As BrireTix.ref.nl.all4crv.listFoodChainInformationResponse
            Dim inValue As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1 = New BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1()
            inValue.listFoodChainInformationRequest = listFoodChainInformationRequest
            Dim retVal As BrireTix.ref.nl.all4crv.listFoodChainInformationResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listFoodChainInformation(inValue)
            Return retVal.listFoodChainInformationResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listFoodChainInformationAsync(ByVal request As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listFoodChainInformationResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listFoodChainInformationAsync
            Return MyBase.Channel.listFoodChainInformationAsync(request)
        End Function

        ''' <summary>
        ''' Async form built on the same envelope; the caller still has to unwrap the returned
        ''' task's result.
        ''' </summary>
        Public Function listFoodChainInformationAsync(ByVal listFoodChainInformationRequest As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listFoodChainInformationResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1 = New BrireTix.ref.nl.all4crv.listFoodChainInformationRequest1()
            inValue.listFoodChainInformationRequest = listFoodChainInformationRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listFoodChainInformationAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for listPlannedArrival. Because every operation shares one channel, a
        ''' fault raised here also leaves modifyPlannedArrival and the other operations on this
        ''' instance unusable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listPlannedArrival(ByVal request As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1) As BrireTix.ref.nl.all4crv.listPlannedArrivalResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listPlannedArrival
            Return MyBase.Channel.listPlannedArrival(request)
        End Function

        ''' <summary>
        ''' Unwraps listPlannedArrivalResponse from the reply envelope.
        ''' </summary>
        Public Function listPlannedArrival(ByVal listPlannedArrivalRequest As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest) As BrireTix.ref.nl.all4crv.listPlannedArrivalResponse
            Dim inValue As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1 = New BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1()
            inValue.listPlannedArrivalRequest = listPlannedArrivalRequest
            Dim retVal As BrireTix.ref.nl.all4crv.listPlannedArrivalResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listPlannedArrival(inValue)
            Return retVal.listPlannedArrivalResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listPlannedArrivalAsync(ByVal request As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listPlannedArrivalResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listPlannedArrivalAsync
            Return MyBase.Channel.listPlannedArrivalAsync(request)
        End Function

        ''' <summary>
        ''' Async listPlannedArrival wrapper that returns the envelope task rather than the inner
        ''' response.
        ''' </summary>
        Public Function listPlannedArrivalAsync(ByVal listPlannedArrivalRequest As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listPlannedArrivalResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1 = New BrireTix.ref.nl.all4crv.listPlannedArrivalRequest1()
            inValue.listPlannedArrivalRequest = listPlannedArrivalRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listPlannedArrivalAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for modifyPlannedArrival, relayed to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyPlannedArrival(ByVal request As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1) As BrireTix.ref.nl.all4crv.modifyPlannedArrivalResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyPlannedArrival
            Return MyBase.Channel.modifyPlannedArrival(request)
        End Function

        ''' <summary>
        ''' Synchronous wrapper that returns only the inner modifyPlannedArrivalResponse; the
        ''' envelope object is dropped once its member has been read.
        ''' </summary>
        Public Function modifyPlannedArrival(ByVal modifyPlannedArrivalRequest As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest) As BrireTix.ref.nl.all4crv.modifyPlannedArrivalResponse
            Dim inValue As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1 = New BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1()
            inValue.modifyPlannedArrivalRequest = modifyPlannedArrivalRequest
            Dim retVal As BrireTix.ref.nl.all4crv.modifyPlannedArrivalResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyPlannedArrival(inValue)
            Return retVal.modifyPlannedArrivalResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyPlannedArrivalAsync(ByVal request As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyPlannedArrivalResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyPlannedArrivalAsync
            Return MyBase.Channel.modifyPlannedArrivalAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper; the caller unwraps modifyPlannedArrivalResponse from the task result.
        ''' </summary>
        Public Function modifyPlannedArrivalAsync(ByVal modifyPlannedArrivalRequest As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyPlannedArrivalResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1 = New BrireTix.ref.nl.all4crv.modifyPlannedArrivalRequest1()
            inValue.modifyPlannedArrivalRequest = modifyPlannedArrivalRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyPlannedArrivalAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for getAverageHerdWeight. Any figure in the reply is produced by the
        ''' service; this client computes nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_getAverageHerdWeight(ByVal request As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1) As BrireTix.ref.nl.all4crv.getAverageHerdWeightResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.getAverageHerdWeight
            Return MyBase.Channel.getAverageHerdWeight(request)
        End Function

        ''' <summary>
        ''' Unwraps getAverageHerdWeightResponse and returns it as deserialized.
        ''' </summary>
        Public Function getAverageHerdWeight(ByVal getAverageHerdWeightRequest As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest) As BrireTix.ref.nl.all4crv.getAverageHerdWeightResponse
            Dim inValue As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1 = New BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1()
            inValue.getAverageHerdWeightRequest = getAverageHerdWeightRequest
            Dim retVal As BrireTix.ref.nl.all4crv.getAverageHerdWeightResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).getAverageHerdWeight(inValue)
            Return retVal.getAverageHerdWeightResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_getAverageHerdWeightAsync(ByVal request As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.getAverageHerdWeightResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.getAverageHerdWeightAsync
            Return MyBase.Channel.getAverageHerdWeightAsync(request)
        End Function

        ''' <summary>
        ''' Task form of getAverageHerdWeight that returns the envelope rather than the inner
        ''' response.
        ''' </summary>
        Public Function getAverageHerdWeightAsync(ByVal getAverageHerdWeightRequest As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.getAverageHerdWeightResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1 = New BrireTix.ref.nl.all4crv.getAverageHerdWeightRequest1()
            inValue.getAverageHerdWeightRequest = getAverageHerdWeightRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).getAverageHerdWeightAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for listHerdPedigree, relayed to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listHerdPedigree(ByVal request As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1) As BrireTix.ref.nl.all4crv.listHerdPedigreeResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listHerdPedigree
            Return MyBase.Channel.listHerdPedigree(request)
        End Function

        ''' <summary>
        ''' Unwraps listHerdPedigreeResponse from the reply envelope.
        ''' </summary>
        Public Function listHerdPedigree(ByVal listHerdPedigreeRequest As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest) As BrireTix.ref.nl.all4crv.listHerdPedigreeResponse
            Dim inValue As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1 = New BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1()
            inValue.listHerdPedigreeRequest = listHerdPedigreeRequest
            Dim retVal As BrireTix.ref.nl.all4crv.listHerdPedigreeResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listHerdPedigree(inValue)
            Return retVal.listHerdPedigreeResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listHerdPedigreeAsync(ByVal request As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listHerdPedigreeResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listHerdPedigreeAsync
            Return MyBase.Channel.listHerdPedigreeAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper returning Task(Of listHerdPedigreeResponse1) for the caller to unwrap.
        ''' </summary>
        Public Function listHerdPedigreeAsync(ByVal listHerdPedigreeRequest As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listHerdPedigreeResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1 = New BrireTix.ref.nl.all4crv.listHerdPedigreeRequest1()
            inValue.listHerdPedigreeRequest = listHerdPedigreeRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listHerdPedigreeAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for addAnimalIndication, relayed to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_addAnimalIndication(ByVal request As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1) As BrireTix.ref.nl.all4crv.addAnimalIndicationResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.addAnimalIndication
            Return MyBase.Channel.addAnimalIndication(request)
        End Function

        ''' <summary>
        ''' Unwraps addAnimalIndicationResponse; a failed call throws before that member is ever
        ''' read.
        ''' </summary>
        Public Function addAnimalIndication(ByVal addAnimalIndicationRequest As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest) As BrireTix.ref.nl.all4crv.addAnimalIndicationResponse
            Dim inValue As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1()
            inValue.addAnimalIndicationRequest = addAnimalIndicationRequest
            Dim retVal As BrireTix.ref.nl.all4crv.addAnimalIndicationResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).addAnimalIndication(inValue)
            Return retVal.addAnimalIndicationResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_addAnimalIndicationAsync(ByVal request As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.addAnimalIndicationResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.addAnimalIndicationAsync
            Return MyBase.Channel.addAnimalIndicationAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper returning the addAnimalIndication envelope task.
        ''' </summary>
        Public Function addAnimalIndicationAsync(ByVal addAnimalIndicationRequest As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.addAnimalIndicationResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.addAnimalIndicationRequest1()
            inValue.addAnimalIndicationRequest = addAnimalIndicationRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).addAnimalIndicationAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for listAnimalIndication, relayed to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listAnimalIndication(ByVal request As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1) As BrireTix.ref.nl.all4crv.listAnimalIndicationResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listAnimalIndication
            Return MyBase.Channel.listAnimalIndication(request)
        End Function

        ''' <summary>
        ''' Unwraps listAnimalIndicationResponse from the reply envelope.
        ''' </summary>
        Public Function listAnimalIndication(ByVal listAnimalIndicationRequest As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest) As BrireTix.ref.nl.all4crv.listAnimalIndicationResponse
            Dim inValue As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1()
            inValue.listAnimalIndicationRequest = listAnimalIndicationRequest
            Dim retVal As BrireTix.ref.nl.all4crv.listAnimalIndicationResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listAnimalIndication(inValue)
            Return retVal.listAnimalIndicationResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_listAnimalIndicationAsync(ByVal request As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listAnimalIndicationResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.listAnimalIndicationAsync
            Return MyBase.Channel.listAnimalIndicationAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper returning the listAnimalIndication envelope task.
        ''' </summary>
        Public Function listAnimalIndicationAsync(ByVal listAnimalIndicationRequest As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.listAnimalIndicationResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.listAnimalIndicationRequest1()
            inValue.listAnimalIndicationRequest = listAnimalIndicationRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).listAnimalIndicationAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for modifyAnimalIndication, relayed to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyAnimalIndication(ByVal request As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1) As BrireTix.ref.nl.all4crv.modifyAnimalIndicationResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyAnimalIndication
            Return MyBase.Channel.modifyAnimalIndication(request)
        End Function

        ''' <summary>
        ''' Unwraps modifyAnimalIndicationResponse from the reply envelope.
        ''' </summary>
        Public Function modifyAnimalIndication(ByVal modifyAnimalIndicationRequest As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest) As BrireTix.ref.nl.all4crv.modifyAnimalIndicationResponse
            Dim inValue As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1()
            inValue.modifyAnimalIndicationRequest = modifyAnimalIndicationRequest
            Dim retVal As BrireTix.ref.nl.all4crv.modifyAnimalIndicationResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyAnimalIndication(inValue)
            Return retVal.modifyAnimalIndicationResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_modifyAnimalIndicationAsync(ByVal request As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyAnimalIndicationResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.modifyAnimalIndicationAsync
            Return MyBase.Channel.modifyAnimalIndicationAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper returning the modifyAnimalIndication envelope task.
        ''' </summary>
        Public Function modifyAnimalIndicationAsync(ByVal modifyAnimalIndicationRequest As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.modifyAnimalIndicationResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1 = New BrireTix.ref.nl.all4crv.modifyAnimalIndicationRequest1()
            inValue.modifyAnimalIndicationRequest = modifyAnimalIndicationRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).modifyAnimalIndicationAsync(inValue)
        End Function

        ''' <summary>
        ''' Contract member for getFoodChainInfoAvailable, the last operation of this contract,
        ''' relayed to the channel like the rest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_getFoodChainInfoAvailable(ByVal request As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1) As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableResponse1 Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.getFoodChainInfoAvailable
            Return MyBase.Channel.getFoodChainInfoAvailable(request)
        End Function

        ''' <summary>
        ''' Unwraps getFoodChainInfoAvailableResponse from the reply envelope.
        ''' </summary>
        Public Function getFoodChainInfoAvailable(ByVal getFoodChainInfoAvailableRequest As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest) As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableResponse
            Dim inValue As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1 = New BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1()
            inValue.getFoodChainInfoAvailableRequest = getFoodChainInfoAvailableRequest
            Dim retVal As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableResponse1 = CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).getFoodChainInfoAvailable(inValue)
            Return retVal.getFoodChainInfoAvailableResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_nl_all4crv_rsAnimalPortType_getFoodChainInfoAvailableAsync(ByVal request As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableResponse1) Implements BrireTix.ref.nl.all4crv.rsAnimalPortType.getFoodChainInfoAvailableAsync
            Return MyBase.Channel.getFoodChainInfoAvailableAsync(request)
        End Function

        ''' <summary>
        ''' Async wrapper that returns the getFoodChainInfoAvailable envelope task without
        ''' unwrapping it.
        ''' </summary>
        Public Function getFoodChainInfoAvailableAsync(ByVal getFoodChainInfoAvailableRequest As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableResponse1)
            Dim inValue As BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1 = New BrireTix.ref.nl.all4crv.getFoodChainInfoAvailableRequest1()
            inValue.getFoodChainInfoAvailableRequest = getFoodChainInfoAvailableRequest
            Return CType(Me,BrireTix.ref.nl.all4crv.rsAnimalPortType).getFoodChainInfoAvailableAsync(inValue)
        End Function
    End Class

End Namespace

Namespace ref.ie.gov.agriculture.iuat.aimws
    
    ''' <summary>
    ''' Request message contract for the second service. IsWrapped false means no operation-named
    ''' wrapper element is written, so the single body part goes straight into the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class serviceProcessorRequest
        
        ''' <summary>
        ''' The only body part, placed in the service namespace given on the attribute; Order 0 is
        ''' its position among body parts. Because it is an XElement, its XML shape is left entirely
        ''' to the caller and is not validated here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.aim.agriculture.gov.ie/", Order:=0)>  _
        Public serviceProcessorElement As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Parameterless constructor, used by the client wrapper below, which then fills the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body part in one step.
        ''' </summary>
        Public Sub New(ByVal serviceProcessorElement As System.Xml.Linq.XElement)
            MyBase.New
            Me.serviceProcessorElement = serviceProcessorElement
        End Sub
    End Class

    ''' <summary>
    ''' Response message contract with the same unwrapped layout; its single body part is read back
    ''' as an XElement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class serviceProcessorResponse
        
        ''' <summary>
        ''' Filled by deserialization from the reply body; serviceProcessor returns this element
        ''' directly to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.aim.agriculture.gov.ie/", Order:=0)>  _
        Public serviceProcessorResponseElement As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal serviceProcessorResponseElement As System.Xml.Linq.XElement)
            MyBase.New
            Me.serviceProcessorResponseElement = serviceProcessorResponseElement
        End Sub
    End Class

    ''' <summary>
    ''' Client for the single-operation AIMWebService contract. Its request and response classes
    ''' carry raw XML, so the public methods take and return XElement and the caller builds and
    ''' parses all message content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AIMWebServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService)
        Implements BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService

        ''' <summary>
        ''' Configuration-based construction, with the same endpoint rules as the first client but
        ''' applied to the AIMWebService contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Code-only construction; it suits an endpoint address chosen at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Envelope-level contract member that relays serviceProcessorRequest to the channel and
        ''' returns the reply message contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_ie_gov_agriculture_iuat_aimws_AIMWebService_serviceProcessor(ByVal request As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest) As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorResponse Implements BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService.serviceProcessor
            Return MyBase.Channel.serviceProcessor(request)
        End Function

        ''' <summary>
        ''' The caller's element goes into a new serviceProcessorRequest, the interface call reaches
        ''' the method above, and the reply's serviceProcessorResponseElement is returned. The
        ''' element is not checked for Nothing.
        ''' </summary>
        Public Function serviceProcessor(ByVal serviceProcessorElement As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest = New BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest()
            inValue.serviceProcessorElement = serviceProcessorElement
            ' Interface dispatch to the explicit implementation. It blocks until the reply arrives
            ' or the binding's timeout expires.
            Dim retVal As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorResponse = CType(Me,BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService).serviceProcessor(inValue)
            ' The caller gets the element itself and must inspect it for the service's result. A
            ' Nothing reply envelope would raise NullReferenceException here.
            Return retVal.serviceProcessorResponseElement
        End Function

        ''' <summary>
        ''' Task-based contract member, relayed unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function ref_ie_gov_agriculture_iuat_aimws_AIMWebService_serviceProcessorAsync(ByVal request As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorResponse) Implements BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService.serviceProcessorAsync
            Return MyBase.Channel.serviceProcessorAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous form, this returns the serviceProcessorResponse contract, so
        ''' await it and then read serviceProcessorResponseElement.
        ''' </summary>
        Public Function serviceProcessorAsync(ByVal serviceProcessorElement As System.Xml.Linq.XElement) As System.Threading.Tasks.Task(Of BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorResponse)
            Dim inValue As BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest = New BrireTix.ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest()
            inValue.serviceProcessorElement = serviceProcessorElement
            ' The Task is handed back without awaiting, so exceptions from the channel are
            ' observed by whoever awaits it.
            Return CType(Me,BrireTix.ref.ie.gov.agriculture.iuat.aimws.AIMWebService).serviceProcessorAsync(inValue)
        End Function
    End Class

End Namespace
