' Defines the message shapes and the client proxy for the remote service contract IIndex. Response
' is a shared base that carries a code, exception text, a message and a state, and the
' print-template and about replies build on it. The enumerations here are used by requests and
' responses. IndexClient is the entry point: each of its methods hands a request object to the
' channel that ClientBase supplies and returns the deserialized reply, whose common outcome fields
' come from Response. Setters raise PropertyChanged whenever they store a new reference or value,
' so listeners see each change as the serializer or the caller fills a reply in. Enum members
' travel by name, so their names are part of the agreement with the server.
Imports System.Runtime.Serialization

Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' The KnownType list lets the data contract serializer build any of the listed subclasses when
    ''' a reply declared as Response arrives carrying a derived type name. A new subclass that must
    ''' travel under the base type has to be added here, or deserialization throws. Serializable
    ''' also lets the object pass through formatter-based serialization, which writes the fields
    ''' rather than the properties.
    ''' </summary>
    <System.Serializable(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Response)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Response)),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NGeneral.NMo"& _ 
        "dels", Name:="Response")>  _
    Public Class Response
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members that the server sends but this contract does not declare, so a reply that
        ''' is read and then written again keeps them. Formatter-based serialization skips this
        ''' field, so that path drops those members.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept data that lacks this field and
        ''' leave it Nothing instead of failing. The other fields of this class carry the same
        ''' attribute for the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pMessageField As String
        
        ''' <summary>
        ''' Stays at zero, which is EResponseState.NOTSET, when a reply carries no state, so calling
        ''' code can tell an unset state apart from OK.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pStateField As EResponseState
        
        ''' <summary>
        ''' The serializer reads and writes this property through IExtensibleDataObject. It raises
        ''' no change notification, unlike the data members below.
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
        ''' The data contract serializer calls this setter while reading a reply, so a deserialized
        ''' reply raises the same PropertyChanged events as one filled in by code.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning a different string
                ' instance with equal content still raises PropertyChanged, while assigning the
                ' instance already held raises nothing, and neither does setting Nothing over
                ' Nothing.
                If (Object.ReferenceEquals(Me.pCodeField, value) <> True) Then
                    Me.pCodeField = value
                    Me.RaisePropertyChanged("pCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pException() As String
            Get
                Return Me.pExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pExceptionField, value) <> True) Then
                    Me.pExceptionField = value
                    Me.RaisePropertyChanged("pException")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pMessageField, value) <> True) Then
                    Me.pMessageField = value
                    Me.RaisePropertyChanged("pMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pState() As EResponseState
            Get
                Return Me.pStateField
            End Get
            Set
                ' Enum values compare by number, unlike the string properties. Assigning OK when
                ' the state is already OK raises nothing, while going from NOTSET (0) to FAILED
                ' (3) raises once with the name "pState".
                If (Me.pStateField.Equals(value) <> True) Then
                    Me.pStateField = value
                    Me.RaisePropertyChanged("pState")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Derived responses share this one event through RaisePropertyChanged rather than
        ''' declaring their own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived responses can report their own property names through the same
        ''' event. RaiseEvent does nothing when no handler is attached. The name passed must match
        ''' the property name exactly, or listeners that filter by name will not react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One print template as listed inside a template-list reply. It does not derive from Response,
    ''' so it has no state or message of its own and keeps its own extension data and change event.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAge"& _ 
        "ntGetPrintTemplates.NModels.NResponseItems", Name:="AgentGetPrintTemplates_Resp"& _ 
        "onse_PrintTemplate"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentGetPrintTemplates_Response_PrintTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each template keeps its own extension data, so unknown members on each item survive a
        ''' read-and-write round trip independently of the surrounding reply.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        ''' <summary>
        ''' Carried as a string rather than a Guid, so no format check happens on either side in
        ''' this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Template content travels as a byte array, which the data contract serializer writes as
        ''' base64 text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTemplateField As Byte()
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                ' Uses the same reference check as the Response properties, so equal text held in
                ' a new string instance still raises the event.
                If (Object.ReferenceEquals(Me.pDescriptionField, value) <> True) Then
                    Me.pDescriptionField = value
                    Me.RaisePropertyChanged("pDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pGuid() As String
            Get
                Return Me.pGuidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pGuidField, value) <> True) Then
                    Me.pGuidField = value
                    Me.RaisePropertyChanged("pGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pTemplate() As Byte()
            Get
                Return Me.pTemplateField
            End Get
            Set
                ' Because the check is by reference, changing bytes inside the current array
                ' raises no event. Only assigning a different array object does.
                If (Object.ReferenceEquals(Me.pTemplateField, value) <> True) Then
                    Me.pTemplateField = value
                    Me.RaisePropertyChanged("pTemplate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is a separate event from the one on Response, so handlers attached to the
        ''' containing reply are not told about changes inside individual templates.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to mAgentGetPrintTemplates. It inherits pCode, pException, pMessage and pState from
    ''' Response, so the outcome can be checked before the list is read.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAge"& _ 
        "ntGetPrintTemplates.NModels", Name:="AgentGetPrintTemplates_Response"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentGetPrintTemplates_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        ''' <summary>
        ''' Is Nothing when the reply carries no list element. That differs from an empty array,
        ''' which means the element was present but held no items, so code reading this must handle
        ''' both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintTemplatesField As AgentGetPrintTemplates_Response_PrintTemplate()
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintTemplates() As AgentGetPrintTemplates_Response_PrintTemplate()
            Get
                Return Me.pPrintTemplatesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pPrintTemplatesField, value) <> True) Then
                    Me.pPrintTemplatesField = value
                    ' Raises through the base class's protected method, so handlers attached to
                    ' the Response event also receive this property name.
                    Me.RaisePropertyChanged("pPrintTemplates")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to mAgentGetAbout. It adds one version string to the shared outcome fields.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAge"& _ 
        "ntGetAbout.NModels", Name:="AgentGetAbout_Response"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentGetAbout_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        ''' <summary>
        ''' Holds whatever text the server sends; this class does not parse or validate it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pVersionField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pVersion() As String
            Get
                Return Me.pVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pVersionField, value) <> True) Then
                    Me.pVersionField = value
                    Me.RaisePropertyChanged("pVersion")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed proxy for IIndex. Each method forwards its request unchanged over the channel that
    ''' ClientBase manages and blocks until the reply arrives. ClientBase opens the channel on first
    ''' use. After a communication failure the channel is faulted and the instance can make no
    ''' further calls, so a new IndexClient is needed. Close the client when finished, or Abort it
    ''' once it has faulted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class IndexClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.dalnora.net.IIndex)
        Implements BrireTix.ref.nl.dalnora.net.IIndex
        
        ''' <summary>
        ''' Uses the single endpoint configured for IIndex in the application configuration.
        ''' ClientBase throws if there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name, which is needed when several endpoints for IIndex
        ''' are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but takes a prepared EndpointAddress, which can carry an
        ''' identity and headers alongside the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The only operation declared to return the base Response. Because of the KnownType list
        ''' on Response, the returned object may still be one of its subclasses, so type checks on
        ''' the result are meaningful.
        ''' </summary>
        Public Function mIsAvailable(ByVal iRequest As BrireTix.ref.nl.dalnora.net.Request) As BrireTix.ref.nl.dalnora.net.Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mIsAvailable
            Return MyBase.Channel.mIsAvailable(iRequest)
        End Function
        
        ''' <summary>
        ''' Every method from here on follows the same pattern: the request passes straight to the
        ''' channel and the typed reply comes back as is. Transport failures surface as exceptions
        ''' rather than in pState. Outcomes the server places in the reply are read from pState,
        ''' pMessage and pException.
        ''' </summary>
        Public Function mAgentDeletePrintDevice(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentDeletePrintDevice_Request) As BrireTix.ref.nl.dalnora.net.AgentDeletePrintDevice_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentDeletePrintDevice
            Return MyBase.Channel.mAgentDeletePrintDevice(iRequest)
        End Function
        
        Public Function mAgentDeletePrintTemplate(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentDeletePrintTemplate_Request) As BrireTix.ref.nl.dalnora.net.AgentDeletePrintTemplate_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentDeletePrintTemplate
            Return MyBase.Channel.mAgentDeletePrintTemplate(iRequest)
        End Function
        
        Public Function mAgentDeleteWeighDevice(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentDeleteWeighDevice_Request) As BrireTix.ref.nl.dalnora.net.AgentDeleteWeighDevice_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentDeleteWeighDevice
            Return MyBase.Channel.mAgentDeleteWeighDevice(iRequest)
        End Function
        
        ''' <summary>
        ''' The reply's pVersion is filled from the server's answer, or stays Nothing if that
        ''' element is absent.
        ''' </summary>
        Public Function mAgentGetAbout(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetAbout_Request) As BrireTix.ref.nl.dalnora.net.AgentGetAbout_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetAbout
            Return MyBase.Channel.mAgentGetAbout(iRequest)
        End Function
        
        Public Function mAgentGetClients(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetClients_Request) As BrireTix.ref.nl.dalnora.net.AgentGetClients_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetClients
            Return MyBase.Channel.mAgentGetClients(iRequest)
        End Function
        
        Public Function mAgentGetPrintDevices(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Request) As BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetPrintDevices
            Return MyBase.Channel.mAgentGetPrintDevices(iRequest)
        End Function
        
        ''' <summary>
        ''' The returned pPrintTemplates may be Nothing, so check it before iterating.
        ''' </summary>
        Public Function mAgentGetPrintTemplates(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Request) As BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetPrintTemplates
            Return MyBase.Channel.mAgentGetPrintTemplates(iRequest)
        End Function
        
        Public Function mAgentGetRequests(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetRequests_Request) As BrireTix.ref.nl.dalnora.net.AgentGetRequests_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetRequests
            Return MyBase.Channel.mAgentGetRequests(iRequest)
        End Function
        
        Public Function mAgentGetSettings(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetSettings_Request) As BrireTix.ref.nl.dalnora.net.AgentGetSettings_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetSettings
            Return MyBase.Channel.mAgentGetSettings(iRequest)
        End Function
        
        Public Function mAgentGetWeighDevices(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Request) As BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetWeighDevices
            Return MyBase.Channel.mAgentGetWeighDevices(iRequest)
        End Function
        
        Public Function mAgentSavePrintDevice(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentSavePrintDevice_Request) As BrireTix.ref.nl.dalnora.net.AgentSavePrintDevice_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentSavePrintDevice
            Return MyBase.Channel.mAgentSavePrintDevice(iRequest)
        End Function
        
        Public Function mAgentSavePrintTemplate(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentSavePrintTemplate_Request) As BrireTix.ref.nl.dalnora.net.AgentSavePrintTemplate_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentSavePrintTemplate
            Return MyBase.Channel.mAgentSavePrintTemplate(iRequest)
        End Function
        
        Public Function mAgentSaveSettings(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentSaveSettings_Request) As BrireTix.ref.nl.dalnora.net.AgentSaveSettings_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentSaveSettings
            Return MyBase.Channel.mAgentSaveSettings(iRequest)
        End Function
        
        Public Function mAgentSaveWeighDevice(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentSaveWeighDevice_Request) As BrireTix.ref.nl.dalnora.net.AgentSaveWeighDevice_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentSaveWeighDevice
            Return MyBase.Channel.mAgentSaveWeighDevice(iRequest)
        End Function
        
        Public Function mAgentGetDatabases(ByVal iRequest As BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Request) As BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mAgentGetDatabases
            Return MyBase.Channel.mAgentGetDatabases(iRequest)
        End Function
        
        Public Function mFileInfo(ByVal iRequest As BrireTix.ref.nl.dalnora.net.FileInfo_Request) As BrireTix.ref.nl.dalnora.net.FileInfo_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mFileInfo
            Return MyBase.Channel.mFileInfo(iRequest)
        End Function
        
        Public Function mFileList(ByVal iRequest As BrireTix.ref.nl.dalnora.net.FileList_Request) As BrireTix.ref.nl.dalnora.net.FileList_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mFileList
            Return MyBase.Channel.mFileList(iRequest)
        End Function
        
        ''' <summary>
        ''' Synchronous like the other methods, so a large transfer holds the calling thread until
        ''' the reply is complete or the binding's timeout expires.
        ''' </summary>
        Public Function mFileToClient(ByVal iRequest As BrireTix.ref.nl.dalnora.net.FileToClient_Request) As BrireTix.ref.nl.dalnora.net.FileToClient_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mFileToClient
            Return MyBase.Channel.mFileToClient(iRequest)
        End Function
        
        Public Function mFileToServer(ByVal iRequest As BrireTix.ref.nl.dalnora.net.FileToServer_Request) As BrireTix.ref.nl.dalnora.net.FileToServer_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mFileToServer
            Return MyBase.Channel.mFileToServer(iRequest)
        End Function
        
        Public Function mPrintJob(ByVal iRequest As BrireTix.ref.nl.dalnora.net.PrintJob_Request) As BrireTix.ref.nl.dalnora.net.PrintJob_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mPrintJob
            Return MyBase.Channel.mPrintJob(iRequest)
        End Function
        
        Public Function mSessionClose(ByVal iRequest As BrireTix.ref.nl.dalnora.net.SessionClose_Request) As BrireTix.ref.nl.dalnora.net.SessionClose_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mSessionClose
            Return MyBase.Channel.mSessionClose(iRequest)
        End Function
        
        ''' <summary>
        ''' The proxy keeps no state of its own between calls, so pairing mSessionOpen with
        ''' mSessionClose is left to calling code.
        ''' </summary>
        Public Function mSessionOpen(ByVal iRequest As BrireTix.ref.nl.dalnora.net.SessionOpen_Request) As BrireTix.ref.nl.dalnora.net.SessionOpen_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mSessionOpen
            Return MyBase.Channel.mSessionOpen(iRequest)
        End Function
        
        Public Function mWeighMeasurement(ByVal iRequest As BrireTix.ref.nl.dalnora.net.WeighMeasurement_Request) As BrireTix.ref.nl.dalnora.net.WeighMeasurement_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mWeighMeasurement
            Return MyBase.Channel.mWeighMeasurement(iRequest)
        End Function
        
        ''' <summary>
        ''' EActionType, EStoredProcedureArgumentDirection and EWhereConditionCompareType below
        ''' share a data contract namespace with this operation's database-execute contract.
        ''' </summary>
        Public Function mDatabaseExecute(ByVal iRequest As BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request) As BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response Implements BrireTix.ref.nl.dalnora.net.IIndex.mDatabaseExecute
            Return MyBase.Channel.mDatabaseExecute(iRequest)
        End Function
    End Class
    
    ''' <summary>
    ''' Members travel by name through the data contract serializer, not by number. Renaming a
    ''' member therefore breaks agreement with the server, while renumbering changes only local
    ''' values. There is no zero member, so an unassigned field of this type holds 0, which the
    ''' serializer refuses to write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDat"& _ 
        "abaseExecute.NEnums", Name:="EActionType")>  _
    Public Enum EActionType As Integer
        
        ''' <summary>
        ''' Values step by ten: STORED_PROCEDURE is 10, TABLE_TO_SERVER 20 and TABLE_TO_CLIENT 30.
        ''' For example, CType(20, EActionType) gives TABLE_TO_SERVER.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        STORED_PROCEDURE = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TABLE_TO_SERVER = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TABLE_TO_CLIENT = 30
    End Enum
    
    ''' <summary>
    ''' Zero is NOTSET, so a direction that was never assigned still serializes, as "NOTSET", and
    ''' can be detected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NGeneral.NEnu"& _ 
        "ms", Name:="EFileDirection")>  _
    Public Enum EFileDirection As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NOTSET = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TOSERVER = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TOCLIENT = 2
    End Enum
    
    ''' <summary>
    ''' As with the other enums that lack a zero member, a default value cannot be serialized, and
    ''' the members travel by name.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NData.NEnum"& _ 
        "s", Name:="EPrintDevice"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Enum EPrintDevice As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ZEBRA = 1
        
        ''' <summary>
        ''' FILE and UNKNOWN sit at 9998 and 9999, so any comparison by number places them after
        ''' every value up to 9997, including the member valued 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FILE = 9998
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UNKNOWN = 9999
    End Enum
    
    ''' <summary>
    ''' Two kinds, valued 10 and 20. There is no zero member, so an unassigned argument kind cannot
    ''' be serialized.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NData.NEnum"& _ 
        "s", Name:="EPrintJobArgument"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Enum EPrintJobArgument As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TEXT = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BARCODE = 20
    End Enum
    
    ''' <summary>
    ''' Backed by Short rather than Integer, so converting an Integer above 32767 with CType
    ''' overflows. Declaration order does not follow value order: [Enum].GetValues returns the
    ''' members sorted by value, starting with SESSION_OPEN, not in the order written here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NData.NEnum"& _ 
        "s", Name:="ERequestAction")>  _
    Public Enum ERequestAction As Short
        
        ''' <summary>
        ''' Zero is NOTSET, so a default-initialized action serializes without error and reads back
        ''' as NOTSET.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NOTSET = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_DELETEPRINTDEVICE = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_DELETEPRINTTEMPLATE = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_DELETEWEIGHDEVICE = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETABOUT = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETCLIENTS = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETPRINTDEVICES = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETPRINTTEMPLATES = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETREQUESTS = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETSETTINGS = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_GETWEIGHDEVICES = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_SAVEPRINTDEVICE = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_SAVEPRINTTEMPLATE = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_SAVESETTINGS = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AGENT_SAVEWEIGHDEVICE = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FILE_INFO = 26
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FILE_LIST = 27
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FILE_TOCLIENT = 28
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FILE_TOSERVER = 29
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PRINT_JOB = 24
        
        ''' <summary>
        ''' The session actions hold the lowest values after NOTSET: SESSION_OPEN is 1 and
        ''' SESSION_CLOSE is 2. Every other action fills the range 10 through 29 with no gaps.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SESSION_CLOSE = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SESSION_OPEN = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WEIGH_MEASUREMENT = 25
    End Enum
    
    ''' <summary>
    ''' Read from Response.pState. Values rise in declared order, so a check such as pState &gt;=
    ''' EResponseState.WARNING matches WARNING (2) and FAILED (3) but not OK (1) or NOTSET (0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NGeneral.NEnu"& _ 
        "ms", Name:="EResponseState")>  _
    Public Enum EResponseState As Integer
        
        ''' <summary>
        ''' A reply that lacks a state element deserializes to this value, because the backing field
        ''' defaults to zero.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NOTSET = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OK = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WARNING = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FAILED = 3
    End Enum
    
    ''' <summary>
    ''' There is no zero member, so every argument direction must be assigned before a request is
    ''' serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDat"& _ 
        "abaseExecute.NEnums", Name:="EStoredProcedureArgumentDirection")>  _
    Public Enum EStoredProcedureArgumentDirection As Integer
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword In; the name sent over the wire is still
        ''' IN.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [IN] = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OUT = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IN_OUT = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RESULT = 4
    End Enum
    
    ''' <summary>
    ''' There is no zero member. RANDOM and UNKNOWN sit at 9998 and 9999, apart from the member
    ''' valued 1, with the same layout as EPrintDevice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NData.NEnum"& _ 
        "s", Name:="EWeighDevice")>  _
    Public Enum EWeighDevice As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NAWI = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RANDOM = 9998
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UNKNOWN = 9999
    End Enum
    
    ''' <summary>
    ''' Only two comparisons exist, valued 1 and 2. There is no zero member, so an unassigned
    ''' compare type cannot be serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDat"& _ 
        "abaseExecute.NEnums", Name:="EWhereConditionCompareType")>  _
    Public Enum EWhereConditionCompareType As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IS_EQUAL = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NOT_EQUAL = 2
    End Enum
End Namespace
