' Holds the client side of a SOAP service: two request base classes, one derived request for each,
' and ServiceClient, which forwards every operation to a channel. A caller builds a request object
' and passes it to the matching ServiceClient method. That method hands it unchanged to
' ClientBase.Channel, which serializes it with the DataContractSerializer using the contract names
' and namespaces given in the attributes. Each base class keeps XML members it does not declare in
' ExtensionData, so they survive a read-modify-write round trip. Each base class also exposes
' RaisePropertyChanged so that derived setters can notify bound views. The two derived requests
' declare no members of their own, so their serialized body carries only what ExtensionData holds.
Option Strict On
Option Explicit On

Namespace ref.nl.skv.kvs.v2
    
    ''' <summary>
    ''' Base for OpvragenAfkeurGezondheidRequest. The KnownType attribute lets the serializer accept
    ''' that derived type wherever this base type is declared. The contract Name and Namespace must
    ''' match the service's type exactly, or the serializer will not bind the XML to this class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenAfkeurGezondheidResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGezondheidRequest))>  _
    Public Class BaseRequestOfOpvragenAfkeurGezondheidResponse_PrsUAVrr
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized because the class is also Serializable, which keeps this field out
        ''' of the binary and SOAP formatters. The data contract serializer reaches this data only
        ''' through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' On read, the DataContractSerializer fills this with members the contract does not
        ''' declare, and it writes them back on send. An object reused as input therefore keeps
        ''' those members. EditorBrowsable Advanced hides the property from default IntelliSense
        ''' lists.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged. This base declares no data members, so only
        ''' setters in derived classes can trigger it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived property setters can notify listeners. VB's RaiseEvent does
        ''' nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request sent by OpvragenAfkeurGezondheid. The namespace literal is split over two lines with
    ''' &amp; _ and joins into one string ending in .V2.Request. This differs from the base class
    ''' namespace, which ends in .V2.General. Both must stay exactly as written for the XML element
    ''' names to match.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGezondheidRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Re"& _ 
        "quest")>  _
    Public Class OpvragenAfkeurGezondheidRequest
        Inherits BaseRequestOfOpvragenAfkeurGezondheidResponse_PrsUAVrr
    End Class
    
    ''' <summary>
    ''' Same structure as the base above, paired with AanmakenDummyRitRequest. A separate base per
    ''' request gives each one a distinct data contract name on the wire, so the two cannot be mixed
    ''' up.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfAanmakenDummyRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenDummyRitRequest))>  _
    Public Class BaseRequestOfAanmakenDummyRitResponse_PrsUAVrr
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter serialization for the same reason as the other extension field.
        ''' Each instance holds its own value; nothing is shared between objects.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification hook as in the other base; a derived class must call it after storing
        ''' the new value so that listeners read the updated state.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for AanmakenDummyRit. Like the other derived request here it declares no members, so
    ''' any fields it sends come from ExtensionData.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenDummyRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Re"& _ 
        "quest")>  _
    Public Class AanmakenDummyRitRequest
        Inherits BaseRequestOfAanmakenDummyRitResponse_PrsUAVrr
    End Class
    
    ''' <summary>
    ''' Proxy that implements IService by delegating each method to ClientBase.Channel. It adds no
    ''' validation, retries or state of its own, so faults and timeouts reach the caller straight
    ''' from the channel. The caller owns the instance and must Close it when done, or Abort it
    ''' after a fault, because a faulted client rejects further calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceClient
        Inherits System.ServiceModel.ClientBase(Of Global.BrireTix.ref.nl.skv.kvs.v2.IService)
        Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService
        
        ''' <summary>
        ''' Uses the one endpoint for IService found in the application configuration. ClientBase
        ''' throws if there is none, or if there are several and none is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration. This is how a caller chooses
        ''' between several configured endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration endpoint but replaces its
        ''' address with this URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is needed. The binding
        ''' must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Synchronous call that blocks until the reply arrives or the binding's timeout expires.
        ''' On first use, ClientBase opens the client automatically if it is still in the Created
        ''' state.
        ''' </summary>
        Public Function Authenticatie(ByVal authenticatieRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.Authenticatie
            Return MyBase.Channel.Authenticatie(authenticatieRequest)
        End Function
        
        ''' <summary>
        ''' Task-based twin of Authenticatie. The reply, or the fault, arrives through the returned
        ''' Task rather than by blocking this thread.
        ''' </summary>
        Public Function AuthenticatieAsync(ByVal authenticatieRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.AuthenticatieAsync
            Return MyBase.Channel.AuthenticatieAsync(authenticatieRequest)
        End Function
        
        ''' <summary>
        ''' Every remaining pair follows this pattern. The request object is passed on unchanged and
        ''' the channel's result is returned as is, so the service, not this proxy, decides whether
        ''' a null request or an empty field is valid.
        ''' </summary>
        Public Function AanmakenRit(ByVal aanmakenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.AanmakenRit
            Return MyBase.Channel.AanmakenRit(aanmakenRitRequest)
        End Function
        
        Public Function AanmakenRitAsync(ByVal aanmakenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.AanmakenRitAsync
            Return MyBase.Channel.AanmakenRitAsync(aanmakenRitRequest)
        End Function
        
        ''' <summary>
        ''' Synchronous form; it holds the calling thread for the full round trip. From a UI thread,
        ''' the Async twin below avoids freezing the view.
        ''' </summary>
        Public Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenActiveRit
            Return MyBase.Channel.OpvragenActiveRit(opvragenActiveRitRequest)
        End Function
        
        Public Function OpvragenActiveRitAsync(ByVal opvragenActiveRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenActiveRitAsync
            Return MyBase.Channel.OpvragenActiveRitAsync(opvragenActiveRitRequest)
        End Function
        
        ''' <summary>
        ''' Forwards the request untouched. Whatever the service sends back, including a fault, is
        ''' passed to the caller without translation.
        ''' </summary>
        Public Function VerwijderenRit(ByVal verwijderenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.VerwijderenRit
            Return MyBase.Channel.VerwijderenRit(verwijderenRitRequest)
        End Function
        
        Public Function VerwijderenRitAsync(ByVal verwijderenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.VerwijderenRitAsync
            Return MyBase.Channel.VerwijderenRitAsync(verwijderenRitRequest)
        End Function
        
        ''' <summary>
        ''' Forwarder like the others; the response type comes from IService, so a change in that
        ''' contract must be mirrored here.
        ''' </summary>
        Public Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OphalenRitKlaar
            Return MyBase.Channel.OphalenRitKlaar(ophalenRitKlaarRequest)
        End Function
        
        Public Function OphalenRitKlaarAsync(ByVal ophalenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OphalenRitKlaarAsync
            Return MyBase.Channel.OphalenRitKlaarAsync(ophalenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' Forwards to the channel; the instance is not tied to one request, and the same client
        ''' can send many requests in turn while it stays open.
        ''' </summary>
        Public Function RegistrerenKalf(ByVal registrerenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.RegistrerenKalf
            Return MyBase.Channel.RegistrerenKalf(registrerenKalfRequest)
        End Function
        
        Public Function RegistrerenKalfAsync(ByVal registrerenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.RegistrerenKalfAsync
            Return MyBase.Channel.RegistrerenKalfAsync(registrerenKalfRequest)
        End Function
        
        ''' <summary>
        ''' Same delegation; no state is kept between this call and any earlier one on the client.
        ''' </summary>
        Public Function VerwijderenKalf(ByVal verwijderenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.VerwijderenKalf
            Return MyBase.Channel.VerwijderenKalf(verwijderenKalfRequest)
        End Function
        
        Public Function VerwijderenKalfAsync(ByVal verwijderenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.VerwijderenKalfAsync
            Return MyBase.Channel.VerwijderenKalfAsync(verwijderenKalfRequest)
        End Function
        
        ''' <summary>
        ''' Passes the request straight to the channel; what the service does with it is not visible
        ''' from this proxy.
        ''' </summary>
        Public Function LossenRittenMetLoscode(ByVal lossenRittenMetLoscodeRequest As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.LossenRittenMetLoscode
            Return MyBase.Channel.LossenRittenMetLoscode(lossenRittenMetLoscodeRequest)
        End Function
        
        Public Function LossenRittenMetLoscodeAsync(ByVal lossenRittenMetLoscodeRequest As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.LossenRittenMetLoscodeAsync
            Return MyBase.Channel.LossenRittenMetLoscodeAsync(lossenRittenMetLoscodeRequest)
        End Function
        
        ''' <summary>
        ''' Forwarder; like every method here it runs over the one channel this client holds.
        ''' </summary>
        Public Function OpvragenTeLossenRitten(ByVal opvragenTeLossenRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenTeLossenRitten
            Return MyBase.Channel.OpvragenTeLossenRitten(opvragenTeLossenRittenRequest)
        End Function
        
        Public Function OpvragenTeLossenRittenAsync(ByVal opvragenTeLossenRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenTeLossenRittenAsync
            Return MyBase.Channel.OpvragenTeLossenRittenAsync(opvragenTeLossenRittenRequest)
        End Function
        
        ''' <summary>
        ''' Forwarder; the returned object is whatever the channel deserialized, with no copy or
        ''' post-processing.
        ''' </summary>
        Public Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenBeschikbareRitten
            Return MyBase.Channel.OpvragenBeschikbareRitten(opvragenBeschikbareRittenRequest)
        End Function
        
        Public Function OpvragenBeschikbareRittenAsync(ByVal opvragenBeschikbareRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenBeschikbareRittenAsync
            Return MyBase.Channel.OpvragenBeschikbareRittenAsync(opvragenBeschikbareRittenRequest)
        End Function
        
        ''' <summary>
        ''' The parameter is named opvragenRit1 here and opvragenRit in the async twin.
        ''' Implementation parameter names do not affect the message; only the declared type does.
        ''' </summary>
        Public Function OpvragenRit(ByVal opvragenRit1 As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenRit
            Return MyBase.Channel.OpvragenRit(opvragenRit1)
        End Function
        
        Public Function OpvragenRitAsync(ByVal opvragenRit As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenRitAsync
            Return MyBase.Channel.OpvragenRitAsync(opvragenRit)
        End Function
        
        ''' <summary>
        ''' Forwarder; the sync and async forms of each operation share the same request and
        ''' response types.
        ''' </summary>
        Public Function OntvangenRit(ByVal ontvangenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OntvangenRit
            Return MyBase.Channel.OntvangenRit(ontvangenRitRequest)
        End Function
        
        Public Function OntvangenRitAsync(ByVal ontvangenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OntvangenRitAsync
            Return MyBase.Channel.OntvangenRitAsync(ontvangenRitRequest)
        End Function
        
        ''' <summary>
        ''' Delegates like the others; any timeout here follows the binding settings chosen in the
        ''' constructor.
        ''' </summary>
        Public Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OntvangenRitKlaar
            Return MyBase.Channel.OntvangenRitKlaar(ontvangenRitKlaarRequest)
        End Function
        
        Public Function OntvangenRitKlaarAsync(ByVal ontvangenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OntvangenRitKlaarAsync
            Return MyBase.Channel.OntvangenRitKlaarAsync(ontvangenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' Straight delegation; the proxy adds nothing around the call.
        ''' </summary>
        Public Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenAfkeurGewichtsklasse
            Return MyBase.Channel.OpvragenAfkeurGewichtsklasse(opvragenAfkeurGewichtsklasseRequest)
        End Function
        
        Public Function OpvragenAfkeurGewichtsklasseAsync(ByVal opvragenAfkeurGewichtsklasseRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenAfkeurGewichtsklasseAsync
            Return MyBase.Channel.OpvragenAfkeurGewichtsklasseAsync(opvragenAfkeurGewichtsklasseRequest)
        End Function
        
        ''' <summary>
        ''' Sends the OpvragenAfkeurGezondheidRequest defined above. That type has no data members,
        ''' so the service receives only its ExtensionData content.
        ''' </summary>
        Public Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenAfkeurGezondheid
            Return MyBase.Channel.OpvragenAfkeurGezondheid(opvragenAfkeurGezondheidRequest)
        End Function
        
        Public Function OpvragenAfkeurGezondheidAsync(ByVal opvragenAfkeurGezondheidRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.OpvragenAfkeurGezondheidAsync
            Return MyBase.Channel.OpvragenAfkeurGezondheidAsync(opvragenAfkeurGezondheidRequest)
        End Function
        
        ''' <summary>
        ''' Sends the AanmakenDummyRitRequest defined above, which likewise carries only its
        ''' ExtensionData.
        ''' </summary>
        Public Function AanmakenDummyRit(ByVal aanmakenDummyRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitResponse Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.AanmakenDummyRit
            Return MyBase.Channel.AanmakenDummyRit(aanmakenDummyRitRequest)
        End Function
        
        ''' <summary>
        ''' Last forwarder of the proxy. Because the class Implements IService, adding an operation
        ''' to that interface means adding both its sync and async forwarders here, or the class no
        ''' longer compiles.
        ''' </summary>
        Public Function AanmakenDummyRitAsync(ByVal aanmakenDummyRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitResponse) Implements Global.BrireTix.ref.nl.skv.kvs.v2.IService.AanmakenDummyRitAsync
            Return MyBase.Channel.AanmakenDummyRitAsync(aanmakenDummyRitRequest)
        End Function
    End Class
End Namespace
