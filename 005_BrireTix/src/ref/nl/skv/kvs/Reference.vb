' Data contracts and a WCF client proxy for a remote SOAP service. The request classes hold values
' such as a Guid, a Date and a string, and ServiceClient sends typed request objects over a
' channel and returns typed responses. Each base class shown keeps unknown XML members in
' ExtensionData, so a message that is received and then sent again keeps data this side does not
' model. Each base also raises PropertyChanged when a setter stores a different value. The two
' namespaces contain separate classes with the same names, such as VerwijderenRitRequest, which
' are told apart by their data contract namespaces; the client methods take the v3 ones. A caller
' builds a request, sets its properties, then calls a client method, which hands that same object
' to the channel for serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace ref.nl.skv.kvs
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Requ"& _ 
        "est"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenActiveRitRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenRitRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OphalenRitKlaarRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(RegistrerenKalfRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenKalfRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenBeschikbareRittenRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenRitRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitKlaarRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGewichtsklasseRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGezondheidRequest)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenRitRequest))>  _
    Partial Public Class BaseRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the XML members that DataContractSerializer read but that no DataMember here
        ''' matches. NonSerialized keeps this field out of formatter serialization driven by
        ''' SerializableAttribute, so its contents only survive data contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' DataContractSerializer reads and writes this property itself. On deserialization it
        ''' stores unmatched elements here, and on serialization it writes them out again, so a
        ''' received request sent back unchanged keeps members this class does not declare. No code
        ''' in this class reads it.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field that holds the combined
        ''' delegate, and RaisePropertyChanged reads that field directly. The field is Nothing while
        ''' no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Derived setters call this only after they have detected a real change, so each
        ''' notification matches a newly stored value. propertyName has to equal the property's
        ''' name, because listeners use that string to decide what to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that a handler removed on another
            ' thread between the test and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When there are no subscribers the notification is skipped, so setting a property
            ' costs only the comparison and the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenActiveRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Requ"& _ 
        "est")>  _
    Partial Public Class OpvragenActiveRitRequest
        Inherits BaseRequest
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Requ"& _ 
        "est")>  _
    Partial Public Class VerwijderenRitRequest
        Inherits BaseRequest
        
        ''' <summary>
        ''' OptionalField lets formatter deserialization accept a stream that lacks this field. In
        ''' that case the field stays at Guid.Empty instead of the read failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        ''' <summary>
        ''' The property, not the field, is the data member, so DataContractSerializer calls this
        ''' setter during deserialization. IsRequired is not set, so a message without RitId leaves
        ''' Guid.Empty. EmitDefaultValue is not turned off, so Guid.Empty is still written when
        ''' sending.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Guid.Equals compares the full 128-bit value. Assigning an equal Guid, for
                ' example Guid.Empty on a fresh instance, stores nothing and raises no event.
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OphalenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Requ"& _ 
        "est")>  _
    Partial Public Class OphalenRitKlaarRequest
        Inherits BaseRequest
        
        ''' <summary>
        ''' Stays at Date.MinValue until set. Because the DataMember uses default settings, that
        ''' minimum value is serialized and sent like any other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AanmeldDatumTijdField As Date
        
        ''' <summary>
        ''' Nothing until set. With the default DataMember settings, a Nothing value is still
        ''' emitted, as a nil element rather than being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BestemmingsUBNField As String
        
        ''' <summary>
        ''' Same optional-field behaviour as RitId on VerwijderenRitRequest: it is left at
        ''' Guid.Empty when absent from a formatter stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        ''' <summary>
        ''' DataContractSerializer writes members that have no Order in alphabetical order, so
        ''' AanmeldDatumTijd, BestemmingsUBN and RitId appear in that sequence in the message,
        ''' whatever order they are declared in.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AanmeldDatumTijd() As Date
            Get
                Return Me.AanmeldDatumTijdField
            End Get
            Set
                ' Date.Equals compares only ticks, not Kind. A Utc value and a Local value with
                ' the same clock reading count as equal, so changing only the Kind neither stores
                ' the new value nor raises an event. The Kind that was set first is the one that
                ' gets serialized.
                If (Me.AanmeldDatumTijdField.Equals(value) <> true) Then
                    Me.AanmeldDatumTijdField = value
                    Me.RaisePropertyChanged("AanmeldDatumTijd")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts Nothing, an empty string or any other text; it checks neither format
        ''' nor length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BestemmingsUBN() As String
            Get
                Return Me.BestemmingsUBNField
            End Get
            Set
                ' ReferenceEquals tests identity, not content. Assigning a different string
                ' instance with the same characters, such as one built at run time, stores it and
                ' raises PropertyChanged. Assigning Nothing over Nothing does neither.
                If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> true) Then
                    Me.BestemmingsUBNField = value
                    Me.RaisePropertyChanged("BestemmingsUBN")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same change check and serialization rules as RitId on VerwijderenRitRequest.
        ''' The two classes share only BaseRequest, which has no RitId, so each declares the
        ''' property separately.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
End Namespace

Namespace ref.nl.skv.kvs.v3
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3"& _ 
        ".Request")>  _
    Partial Public Class OntvangenRitKlaarRequest
        Inherits BaseRequestOfOntvangenRitKlaarResponseg9eJZYVl
        
        ''' <summary>
        ''' This field is separate from the RitId fields of the same-named classes in the parent
        ''' namespace. This class sits in the V3 request data contract namespace and inherits a
        ''' different base, so it is not a BaseRequest and cannot stand in for one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        ''' <summary>
        ''' The setter calls RaisePropertyChanged, which comes from its base class. As with the
        ''' other Guid properties, only a different Guid causes the assignment and the event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenAfkeurGewichtsklasseResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Genera"& _ 
        "l"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGewichtsklasseRequest))>  _
    Partial Public Class BaseRequestOfOpvragenAfkeurGewichtsklasseResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plays the same role as extensionDataField in BaseRequest. This base lists only
        ''' OpvragenAfkeurGewichtsklasseRequest as a known type, so that is the only subclass the
        ''' serializer resolves where this base type is declared.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unmatched members of an incoming message are kept here and written back when the same
        ''' object is serialized again.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its backing delegate field is read by RaisePropertyChanged below and is Nothing until a
        ''' handler is added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclass setters can raise the event. The local copy and the Nothing
        ''' check work as described for BaseRequest.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3"& _ 
        ".Request")>  _
    Partial Public Class OpvragenAfkeurGewichtsklasseRequest
        Inherits BaseRequestOfOpvragenAfkeurGewichtsklasseResponseg9eJZYVl
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenAfkeurGezondheidResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Genera"& _ 
        "l"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGezondheidRequest))>  _
    Partial Public Class BaseRequestOfOpvragenAfkeurGezondheidResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The known-type list of this base names only OpvragenAfkeurGezondheidRequest. Apart from
        ''' that, it keeps unknown members in the same way as the other bases.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Filled by the serializer on read and written back on write. Assigning Nothing discards
        ''' any members kept from an earlier message.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers get notifications only from subclass setters that call RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies listeners only when at least one handler is attached, using a local copy taken
        ''' before the test.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGezondheidRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3"& _ 
        ".Request")>  _
    Partial Public Class OpvragenAfkeurGezondheidRequest
        Inherits BaseRequestOfOpvragenAfkeurGezondheidResponseg9eJZYVl
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfAanmakenDummyRitResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Genera"& _ 
        "l"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenDummyRitRequest))>  _
    Partial Public Class BaseRequestOfAanmakenDummyRitResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This base serves AanmakenDummyRitRequest alone, which is the single type in its
        ''' known-type list. It keeps unmatched XML members like the other bases.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Both the serializer and callers can replace this value. The serializer sets it during a
        ''' read, which overwrites anything assigned earlier.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers added here receive the sender and the property name from RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event on the calling thread, synchronously, after copying the delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenDummyRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3"& _ 
        ".Request")>  _
    Partial Public Class AanmakenDummyRitRequest
        Inherits BaseRequestOfAanmakenDummyRitResponseg9eJZYVl
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.skv.kvs.v3.IService)
        Implements BrireTix.ref.nl.skv.kvs.v3.IService
        
        ''' <summary>
        ''' Uses the endpoint in the application configuration whose contract matches IService.
        ''' ClientBase throws when there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration. Use this when several endpoints for
        ''' IService are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but replaces its address with
        ''' this string, which has to be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but takes an EndpointAddress object, which can also
        ''' carry identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the binding and the address come from code. The
        ''' binding must therefore match what the service exposes, for example its security mode and
        ''' message version.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each operation forwards to MyBase.Channel. The first access to Channel builds the
        ''' factory and opens the channel, after which the client's endpoint settings can no longer
        ''' be changed. The call blocks until the response arrives or the send timeout elapses.
        ''' Service faults, communication errors and timeouts surface here as exceptions.
        ''' </summary>
        Public Function Authenticatie(ByVal authenticatieRequest As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieRequest) As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.Authenticatie
            Return MyBase.Channel.Authenticatie(authenticatieRequest)
        End Function
        
        ''' <summary>
        ''' Task-based twin of Authenticatie. It returns a Task that completes with the response or
        ''' faults with the same exceptions, and the caller's thread is not blocked while waiting.
        ''' </summary>
        Public Function AuthenticatieAsync(ByVal authenticatieRequest As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AuthenticatieResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.AuthenticatieAsync
            Return MyBase.Channel.AuthenticatieAsync(authenticatieRequest)
        End Function
        
        ''' <summary>
        ''' Passes the request object itself to the channel, which serializes it during the call.
        ''' All properties therefore have to be set before calling, and later changes have no effect
        ''' on the message already sent.
        ''' </summary>
        Public Function AanmakenRit(ByVal aanmakenRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.AanmakenRit
            Return MyBase.Channel.AanmakenRit(aanmakenRitRequest)
        End Function
        
        ''' <summary>
        ''' Like every Async method here, it returns as soon as the send has started. The response
        ''' type is the same as in the blocking version.
        ''' </summary>
        Public Function AanmakenRitAsync(ByVal aanmakenRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AanmakenRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.AanmakenRitAsync
            Return MyBase.Channel.AanmakenRitAsync(aanmakenRitRequest)
        End Function
        
        ''' <summary>
        ''' Takes the v3 OpvragenActiveRitRequest, not the class of the same name in the parent
        ''' namespace. The two are unrelated types and cannot be passed in place of each other.
        ''' </summary>
        Public Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenActiveRit
            Return MyBase.Channel.OpvragenActiveRit(opvragenActiveRitRequest)
        End Function
        
        ''' <summary>
        ''' Awaiting this Task yields the same OpvragenActiveRitResponse that the blocking call
        ''' returns.
        ''' </summary>
        Public Function OpvragenActiveRitAsync(ByVal opvragenActiveRitRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenActiveRitAsync
            Return MyBase.Channel.OpvragenActiveRitAsync(opvragenActiveRitRequest)
        End Function
        
        ''' <summary>
        ''' Uses the v3 VerwijderenRitRequest. The class of the same name declared above, which has
        ''' RitId, belongs to the parent namespace and a different data contract namespace.
        ''' </summary>
        Public Function VerwijderenRit(ByVal verwijderenRitRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.VerwijderenRit
            Return MyBase.Channel.VerwijderenRit(verwijderenRitRequest)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of VerwijderenRit. An exception from the call is delivered through the
        ''' returned Task rather than thrown at the call site.
        ''' </summary>
        Public Function VerwijderenRitAsync(ByVal verwijderenRitRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.VerwijderenRitAsync
            Return MyBase.Channel.VerwijderenRitAsync(verwijderenRitRequest)
        End Function
        
        ''' <summary>
        ''' Likewise takes the v3 OphalenRitKlaarRequest, so the AanmeldDatumTijd, BestemmingsUBN
        ''' and RitId properties of the parent-namespace class do not apply to it.
        ''' </summary>
        Public Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarRequest) As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OphalenRitKlaar
            Return MyBase.Channel.OphalenRitKlaar(ophalenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning version of OphalenRitKlaar, with the same request and response types.
        ''' </summary>
        Public Function OphalenRitKlaarAsync(ByVal ophalenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OphalenRitKlaarAsync
            Return MyBase.Channel.OphalenRitKlaarAsync(ophalenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' No local validation or transformation takes place; the result is whatever response the
        ''' channel deserializes.
        ''' </summary>
        Public Function RegistrerenKalf(ByVal registrerenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfRequest) As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.RegistrerenKalf
            Return MyBase.Channel.RegistrerenKalf(registrerenKalfRequest)
        End Function
        
        ''' <summary>
        ''' Returns a Task for RegistrerenKalf. If several calls are started on one client, they
        ''' share the same channel.
        ''' </summary>
        Public Function RegistrerenKalfAsync(ByVal registrerenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.RegistrerenKalfAsync
            Return MyBase.Channel.RegistrerenKalfAsync(registrerenKalfRequest)
        End Function
        
        ''' <summary>
        ''' Forwards the request unchanged and returns the deserialized response.
        ''' </summary>
        Public Function VerwijderenKalf(ByVal verwijderenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfRequest) As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.VerwijderenKalf
            Return MyBase.Channel.VerwijderenKalf(verwijderenKalfRequest)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of VerwijderenKalf.
        ''' </summary>
        Public Function VerwijderenKalfAsync(ByVal verwijderenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.VerwijderenKalfAsync
            Return MyBase.Channel.VerwijderenKalfAsync(verwijderenKalfRequest)
        End Function
        
        ''' <summary>
        ''' A plain forwarding call, like the others; errors come back as exceptions from the
        ''' channel.
        ''' </summary>
        Public Function LossenRittenMetLoscode(ByVal lossenRittenMetLoscodeRequest As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeRequest) As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.LossenRittenMetLoscode
            Return MyBase.Channel.LossenRittenMetLoscode(lossenRittenMetLoscodeRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning form of LossenRittenMetLoscode.
        ''' </summary>
        Public Function LossenRittenMetLoscodeAsync(ByVal lossenRittenMetLoscodeRequest As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.LossenRittenMetLoscodeAsync
            Return MyBase.Channel.LossenRittenMetLoscodeAsync(lossenRittenMetLoscodeRequest)
        End Function
        
        ''' <summary>
        ''' Blocks for the full round trip, as every synchronous method here does.
        ''' </summary>
        Public Function OpvragenTeLossenRitten(ByVal opvragenTeLossenRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenTeLossenRitten
            Return MyBase.Channel.OpvragenTeLossenRitten(opvragenTeLossenRittenRequest)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OpvragenTeLossenRitten.
        ''' </summary>
        Public Function OpvragenTeLossenRittenAsync(ByVal opvragenTeLossenRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenTeLossenRittenAsync
            Return MyBase.Channel.OpvragenTeLossenRittenAsync(opvragenTeLossenRittenRequest)
        End Function
        
        ''' <summary>
        ''' Forwards the request and returns the channel's response unchanged.
        ''' </summary>
        Public Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenBeschikbareRitten
            Return MyBase.Channel.OpvragenBeschikbareRitten(opvragenBeschikbareRittenRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning form of OpvragenBeschikbareRitten.
        ''' </summary>
        Public Function OpvragenBeschikbareRittenAsync(ByVal opvragenBeschikbareRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenBeschikbareRittenAsync
            Return MyBase.Channel.OpvragenBeschikbareRittenAsync(opvragenBeschikbareRittenRequest)
        End Function
        
        ''' <summary>
        ''' Holds the calling thread for the whole exchange. From a UI thread, OpvragenRitAsync
        ''' avoids freezing the interface.
        ''' </summary>
        Public Function OpvragenRit(ByVal opvragenRit1 As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenRit
            Return MyBase.Channel.OpvragenRit(opvragenRit1)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OpvragenRit, taking the same v3 request type.
        ''' </summary>
        Public Function OpvragenRitAsync(ByVal opvragenRit As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenRitAsync
            Return MyBase.Channel.OpvragenRitAsync(opvragenRit)
        End Function
        
        ''' <summary>
        ''' Sends the v3 OntvangenRitRequest through the shared channel.
        ''' </summary>
        Public Function OntvangenRit(ByVal ontvangenRitRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OntvangenRit
            Return MyBase.Channel.OntvangenRit(ontvangenRitRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning form of OntvangenRit.
        ''' </summary>
        Public Function OntvangenRitAsync(ByVal ontvangenRitRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OntvangenRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OntvangenRitAsync
            Return MyBase.Channel.OntvangenRitAsync(ontvangenRitRequest)
        End Function
        
        ''' <summary>
        ''' The request's only declared member in this class is RitId, which stays Guid.Empty unless
        ''' the caller sets it. A communication error can leave the client Faulted; after that every
        ''' later call throws, so a new ServiceClient is needed rather than a retry on the same one.
        ''' </summary>
        Public Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarRequest) As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OntvangenRitKlaar
            Return MyBase.Channel.OntvangenRitKlaar(ontvangenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OntvangenRitKlaar.
        ''' </summary>
        Public Function OntvangenRitKlaarAsync(ByVal ontvangenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OntvangenRitKlaarAsync
            Return MyBase.Channel.OntvangenRitKlaarAsync(ontvangenRitKlaarRequest)
        End Function
        
        ''' <summary>
        ''' The request class declares no data members of its own, and its base declares only
        ''' ExtensionData. An instance therefore carries no member elements unless ExtensionData
        ''' holds some from an earlier received message.
        ''' </summary>
        Public Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenAfkeurGewichtsklasse
            Return MyBase.Channel.OpvragenAfkeurGewichtsklasse(opvragenAfkeurGewichtsklasseRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning form of OpvragenAfkeurGewichtsklasse.
        ''' </summary>
        Public Function OpvragenAfkeurGewichtsklasseAsync(ByVal opvragenAfkeurGewichtsklasseRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenAfkeurGewichtsklasseAsync
            Return MyBase.Channel.OpvragenAfkeurGewichtsklasseAsync(opvragenAfkeurGewichtsklasseRequest)
        End Function
        
        ''' <summary>
        ''' Like the previous operation, its request type adds no data members, so the message body
        ''' has no elements of its own.
        ''' </summary>
        Public Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenAfkeurGezondheid
            Return MyBase.Channel.OpvragenAfkeurGezondheid(opvragenAfkeurGezondheidRequest)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OpvragenAfkeurGezondheid.
        ''' </summary>
        Public Function OpvragenAfkeurGezondheidAsync(ByVal opvragenAfkeurGezondheidRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.OpvragenAfkeurGezondheidAsync
            Return MyBase.Channel.OpvragenAfkeurGezondheidAsync(opvragenAfkeurGezondheidRequest)
        End Function
        
        ''' <summary>
        ''' AanmakenDummyRitRequest is resolved through its base class
        ''' BaseRequestOfAanmakenDummyRitResponseg9eJZYVl, whose known-type list names it. It is
        ''' sent over the same channel as every other operation.
        ''' </summary>
        Public Function AanmakenDummyRit(ByVal aanmakenDummyRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitRequest) As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitResponse Implements BrireTix.ref.nl.skv.kvs.v3.IService.AanmakenDummyRit
            Return MyBase.Channel.AanmakenDummyRit(aanmakenDummyRitRequest)
        End Function
        
        ''' <summary>
        ''' Task-returning form of AanmakenDummyRit. Like every operation here, it shares the
        ''' client's channel, so that channel's state applies to it too.
        ''' </summary>
        Public Function AanmakenDummyRitAsync(ByVal aanmakenDummyRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitResponse) Implements BrireTix.ref.nl.skv.kvs.v3.IService.AanmakenDummyRitAsync
            Return MyBase.Channel.AanmakenDummyRitAsync(aanmakenDummyRitRequest)
        End Function
    End Class
    
End Namespace
