' Defines the request messages sent to the web server as data contracts. A common Request base
' carries the credentials and a session identifier, and each derived class adds the parameters of
' one action. A caller builds the derived request, sets its properties and passes it wherever a
' Request is accepted; the base's known-type list lets the serializer write and read the concrete
' subclass in that slot. Each data setter stores a value only when the equality check says it
' differs, then raises PropertyChanged through the base's shared RaisePropertyChanged. Incoming
' members with no matching property are held in ExtensionData, so they survive a read-and-write
' round trip.
Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' DataContract fixes the wire name and namespace, and both must match the receiving side
    ''' exactly for a message to be recognised. Each KnownType entry lets a member declared as
    ''' Request carry that subclass, so a new subclass left out of this list fails to serialize when
    ''' sent as a Request. Serializable also allows field-based formatters, and DebuggerStepThrough
    ''' makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NGeneral.NModels"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(IsAvailable_Request))> _
    Public Class Request
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members read from the wire that match no property here, and writes them back out
        ''' unchanged when this object is serialized again. NonSerialized keeps this field out of
        ''' field-based formatters, so that kind of copy loses the extra data.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read a stream that lacks this field without
        ''' failing, leaving it Nothing. The data contract serializer ignores this attribute and
        ''' goes by the DataMember on the property instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private pCredentialsPasswordField As String
        
        ''' <summary>
        ''' Declared on the base rather than per action, so every request type carries the same
        ''' credential pair; when left Nothing it is still written, as an explicit null member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private pCredentialsUsernameField As String
        
        ''' <summary>
        ''' Kept as a String rather than a Guid, so no format check happens on this side and
        ''' whatever text is assigned goes over the wire as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private pSessionGUIDField As String
        
        ''' <summary>
        ''' Unlike the data properties, this setter assigns with no equality check and raises no
        ''' PropertyChanged, so bound views are not told when deserialization fills it.
        ''' Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without a Name makes the property name the wire member name, so renaming
        ''' pCredentialsPassword changes the contract. Without IsRequired, a message that lacks the
        ''' member leaves the field Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property pCredentialsPassword() As String
            Get
                Return Me.pCredentialsPasswordField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. If the field holds "abc" and a
                ' separately built string "abc" is assigned, the check fails and the event fires
                ' although the text is the same. Assigning Nothing over Nothing raises nothing.
                If (object.ReferenceEquals(Me.pCredentialsPasswordField, value) <> true) Then
                    Me.pCredentialsPasswordField = value
                    ' Raised after the assignment, so a handler that reads the property back
                    ' already sees the new value.
                    Me.RaisePropertyChanged("pCredentialsPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property pCredentialsUsername() As String
            Get
                Return Me.pCredentialsUsernameField
            End Get
            Set
                ' Same instance-based check as the password: only a different string object, or a
                ' switch between Nothing and a string, counts as a change.
                If (object.ReferenceEquals(Me.pCredentialsUsernameField, value) <> true) Then
                    Me.pCredentialsUsernameField = value
                    Me.RaisePropertyChanged("pCredentialsUsername")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Without an explicit Order, the serializer writes base members before any subclass member
        ''' and sorts each level alphabetically. So pCredentialsPassword, pCredentialsUsername and
        ''' pSessionGUID lead every request on the wire, whatever the subclass.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property pSessionGUID() As String
            Get
                Return Me.pSessionGUIDField
            End Get
            Set
                If (object.ReferenceEquals(Me.pSessionGUIDField, value) <> true) Then
                    Me.pSessionGUIDField = value
                    Me.RaisePropertyChanged("pSessionGUID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised synchronously inside the setter on the calling thread, so a handler that throws
        ''' makes the property assignment itself throw.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that every derived request shares this one notification path. Subclasses
        ''' pass their property name as a literal string, which must match the property exactly or
        ''' listeners filtering on that name miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' No Name is given, so the contract name is the class name; the per-action namespace is what
    ''' sets it apart from the other request types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentDeletePrintTemplate.NModels")>  _
    Public Class AgentDeletePrintTemplate_Request
        Inherits Request
        
        ''' <summary>
        ''' The template to delete, identified as text. It is the only member this action adds to
        ''' the base credentials and session.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintTemplateGuidField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintTemplateGuid() As String
            Get
                Return Me.pPrintTemplateGuidField
            End Get
            Set(ByVal value As String)
                ' Compared by instance like the base strings, so an equal but separately built
                ' identifier string still raises the event.
                If (Object.ReferenceEquals(Me.pPrintTemplateGuidField, value) <> true) Then
                    Me.pPrintTemplateGuidField = value
                    Me.RaisePropertyChanged("pPrintTemplateGuid")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bundles an ODBC name, a user name and password, and an array of actions into one message.
    ''' These sit alongside the base's pCredentials pair, and both sets are written independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NDatabaseExecute.NModels")>  _
    Public Class DatabaseExecute_Request
        Inherits Request
        
        ''' <summary>
        ''' The element type is DatabaseExecute_Request_BaseAction, so an element of a derived
        ''' action type can be written only if the serializer knows that derived type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionsField() As DatabaseExecute_Request_BaseAction
        
        ''' <summary>
        ''' Plain text with no validation here; an unset name is written as a null member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pOdbcNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pUserNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pUserPasswordField As String
        
        ''' <summary>
        ''' Replacing the array raises the change event, but writing into an element of the current
        ''' array does not, because this setter is never called. The serializer reads the array when
        ''' the message is sent, so such element edits still go out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActions() As DatabaseExecute_Request_BaseAction()
            Get
                Return Me.pActionsField
            End Get
            Set(ByVal value As DatabaseExecute_Request_BaseAction())
                ' Arrays are compared by instance, so assigning a copy with identical elements
                ' still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.pActionsField, value) <> true) Then
                    Me.pActionsField = value
                    Me.RaisePropertyChanged("pActions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pOdbcName() As String
            Get
                Return Me.pOdbcNameField
            End Get
            Set(ByVal value As String)
                ' An empty string and Nothing are different instances, so switching between them
                ' raises the event and they are written differently: an empty member versus a null
                ' one.
                If (Object.ReferenceEquals(Me.pOdbcNameField, value) <> true) Then
                    Me.pOdbcNameField = value
                    Me.RaisePropertyChanged("pOdbcName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pUserName() As String
            Get
                Return Me.pUserNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pUserNameField, value) <> true) Then
                    Me.pUserNameField = value
                    Me.RaisePropertyChanged("pUserName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pUserPassword() As String
            Get
                Return Me.pUserPasswordField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pUserPasswordField, value) <> true) Then
                    Me.pUserPasswordField = value
                    Me.RaisePropertyChanged("pUserPassword")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only the weigh device identifier on top of the base members; an unset identifier is
    ''' written as a null member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NWeighMeasurement.NModels")>  _
    Public Class WeighMeasurement_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeighDeviceGuidField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeighDeviceGuid() As String
            Get
                Return Me.pWeighDeviceGuidField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pWeighDeviceGuidField, value) <> true) Then
                    Me.pWeighDeviceGuidField = value
                    Me.RaisePropertyChanged("pWeighDeviceGuid")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends only a file direction. As an enum it cannot be absent, so an unset request sends the
    ''' enum's zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _
        "ary.NActions.NFileList.NModels")>  _
    Public Class FileList_Request
        Inherits Request
        
        ''' <summary>
        ''' For field-based formatters, a stream lacking this field leaves the enum at its default
        ''' zero value instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileDirectionField As EFileDirection
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileDirection() As EFileDirection
            Get
                Return Me.pFileDirectionField
            End Get
            Set(ByVal value As EFileDirection)
                ' Value types use Equals instead of ReferenceEquals, because ReferenceEquals would
                ' compare two boxed copies and always return False. With Equals, setting the
                ' current value again raises nothing.
                If (Me.pFileDirectionField.Equals(value) <> true) Then
                    Me.pFileDirectionField = value
                    Me.RaisePropertyChanged("pFileDirection")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a direction with a file name. Both members are written on every send, the name as null
    ''' when unset and the direction as its zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NFileInfo.NModels")>  _
    Public Class FileInfo_Request
        Inherits Request
        
        ''' <summary>
        ''' Declared the same way as in FileList_Request, but the two classes share nothing beyond
        ''' Request, so a change to one leaves the other as it is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileDirectionField As EFileDirection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileDirection() As EFileDirection
            Get
                Return Me.pFileDirectionField
            End Get
            Set(ByVal value As EFileDirection)
                If (Me.pFileDirectionField.Equals(value) <> true) Then
                    Me.pFileDirectionField = value
                    Me.RaisePropertyChanged("pFileDirection")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members: the concrete type and its contract namespace select the action, and only
    ''' the base credentials and session travel with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentGetDatabases.NModels")>  _
    Public Class AgentGetDatabases_Request
        Inherits Request
    End Class
    
    ''' <summary>
    ''' Describes one weigh device for saving. pGuid identifies it, and the address, port,
    ''' description and device code give its settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentSaveWeighDevice.NModels")>  _
    Public Class AgentSaveWeighDevice_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pAddressField As String
        
        ''' <summary>
        ''' An enum, so an unset request sends the zero value rather than leaving the member out,
        ''' and the receiver cannot tell that apart from a deliberate choice of that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pBrightCodeField As EWeighDevice
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Integer port with no range check here, so 0, negative or out-of-range numbers are sent
        ''' exactly as assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPortField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pAddressField, value) <> true) Then
                    Me.pAddressField = value
                    Me.RaisePropertyChanged("pAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pBrightCode() As EWeighDevice
            Get
                Return Me.pBrightCodeField
            End Get
            Set(ByVal value As EWeighDevice)
                ' Enum Equals compares the underlying value and type, so only assigning a
                ' different device code raises the event.
                If (Me.pBrightCodeField.Equals(value) <> true) Then
                    Me.pBrightCodeField = value
                    Me.RaisePropertyChanged("pBrightCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pDescriptionField, value) <> true) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pGuidField, value) <> true) Then
                    Me.pGuidField = value
                    Me.RaisePropertyChanged("pGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPort() As Integer
            Get
                Return Me.pPortField
            End Get
            Set(ByVal value As Integer)
                ' A fresh object already holds 0, so assigning 0 raises no event; the first
                ' notification comes with the first nonzero port.
                If (Me.pPortField.Equals(value) <> true) Then
                    Me.pPortField = value
                    Me.RaisePropertyChanged("pPort")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the agent settings in one message: two directory paths, a hosting port and two
    ''' on-off switches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentSaveSettings.NModels")>  _
    Public Class AgentSaveSettings_Request
        Inherits Request
        
        ''' <summary>
        ''' Plain path text. Nothing here checks that it exists or is well formed before it is sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToClientField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToServerField As String
        
        ''' <summary>
        ''' Typed as String, unlike the Integer device ports, so no number parsing happens on this
        ''' side and any text is sent as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingPortField As String
        
        ''' <summary>
        ''' Booleans default to False, so a request that never sets pHostingSsl or pLogEnabled sends
        ''' False for both rather than leaving them out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingSslField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pLogEnabledField As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDirectoryToClient() As String
            Get
                Return Me.pDirectoryToClientField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pDirectoryToClientField, value) <> true) Then
                    Me.pDirectoryToClientField = value
                    Me.RaisePropertyChanged("pDirectoryToClient")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDirectoryToServer() As String
            Get
                Return Me.pDirectoryToServerField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pDirectoryToServerField, value) <> true) Then
                    Me.pDirectoryToServerField = value
                    Me.RaisePropertyChanged("pDirectoryToServer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pHostingPort() As String
            Get
                Return Me.pHostingPortField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pHostingPortField, value) <> true) Then
                    Me.pHostingPortField = value
                    Me.RaisePropertyChanged("pHostingPort")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pHostingSsl() As Boolean
            Get
                Return Me.pHostingSslField
            End Get
            Set(ByVal value As Boolean)
                ' Boolean Equals compares values, so only a real switch between True and False
                ' raises the event.
                If (Me.pHostingSslField.Equals(value) <> true) Then
                    Me.pHostingSslField = value
                    Me.RaisePropertyChanged("pHostingSsl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pLogEnabled() As Boolean
            Get
                Return Me.pLogEnabledField
            End Get
            Set(ByVal value As Boolean)
                If (Me.pLogEnabledField.Equals(value) <> true) Then
                    Me.pLogEnabledField = value
                    Me.RaisePropertyChanged("pLogEnabled")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends a print template's content as raw bytes together with its identifier and description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _
        "ary.NActions.NAgentSavePrintTemplate.NModels")>  _
    Public Class AgentSavePrintTemplate_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' The data contract serializer writes a byte array as base64 text, which grows it by about
        ''' a third. A 300-byte template becomes 400 characters in the message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTemplateField() As Byte
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pDescriptionField, value) <> true) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pGuidField, value) <> true) Then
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
            Set(ByVal value As Byte())
                ' Compared by instance: editing bytes inside the array already assigned raises no
                ' event, yet those edits are still sent, because the array is read at send time.
                If (Object.ReferenceEquals(Me.pTemplateField, value) <> true) Then
                    Me.pTemplateField = value
                    Me.RaisePropertyChanged("pTemplate")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as AgentSaveWeighDevice_Request, but pBrightCode is an EPrintDevice. The two
    ''' classes share no base beyond Request, so a change to one is not carried into the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentSavePrintDevice.NModels")>  _
    Public Class AgentSavePrintDevice_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pAddressField As String
        
        ''' <summary>
        ''' As with the weigh device, an unset code sends the enum's zero value instead of being
        ''' left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pBrightCodeField As EPrintDevice
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Unset it is 0, and assigning 0 to a fresh object raises no event, because Equals finds
        ''' no difference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPortField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pAddressField, value) <> true) Then
                    Me.pAddressField = value
                    Me.RaisePropertyChanged("pAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pBrightCode() As EPrintDevice
            Get
                Return Me.pBrightCodeField
            End Get
            Set(ByVal value As EPrintDevice)
                If (Me.pBrightCodeField.Equals(value) <> true) Then
                    Me.pBrightCodeField = value
                    Me.RaisePropertyChanged("pBrightCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pDescriptionField, value) <> true) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pGuidField, value) <> true) Then
                    Me.pGuidField = value
                    Me.RaisePropertyChanged("pGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPort() As Integer
            Get
                Return Me.pPortField
            End Get
            Set(ByVal value As Integer)
                If (Me.pPortField.Equals(value) <> true) Then
                    Me.pPortField = value
                    Me.RaisePropertyChanged("pPort")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Names the file to fetch; no content travels in this direction, only the name and the base
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NFileToClient.NModels")>  _
    Public Class FileToClient_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' No members of its own; the session to close is identified only through the base's
    ''' pSessionGUID and credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NSessionClose.NModels")>  _
    Public Class SessionClose_Request
        Inherits Request
    End Class
    
    ''' <summary>
    ''' Ties a print device, a template and an argument list into one job. All three are independent
    ''' members, and none is checked against the others here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NPrintJob.NModels")>  _
    Public Class PrintJob_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintDeviceGuidField As String
        
        ''' <summary>
        ''' Each element is a PrintJob_Request_PrintJobArgument. An empty array and Nothing differ
        ''' on the wire: the first is written as an empty list, the second as a null member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintJobArgumentsField() As PrintJob_Request_PrintJobArgument
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintTemplateGuidField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintDeviceGuid() As String
            Get
                Return Me.pPrintDeviceGuidField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pPrintDeviceGuidField, value) <> true) Then
                    Me.pPrintDeviceGuidField = value
                    Me.RaisePropertyChanged("pPrintDeviceGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintJobArguments() As PrintJob_Request_PrintJobArgument()
            Get
                Return Me.pPrintJobArgumentsField
            End Get
            Set(ByVal value As PrintJob_Request_PrintJobArgument())
                ' Replacing the whole array raises the event; adding to or changing elements of
                ' the current array does not, since arrays are compared by instance.
                If (Object.ReferenceEquals(Me.pPrintJobArgumentsField, value) <> true) Then
                    Me.pPrintJobArgumentsField = value
                    Me.RaisePropertyChanged("pPrintJobArguments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintTemplateGuid() As String
            Get
                Return Me.pPrintTemplateGuidField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pPrintTemplateGuidField, value) <> true) Then
                    Me.pPrintTemplateGuidField = value
                    Me.RaisePropertyChanged("pPrintTemplateGuid")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Uploads one file in a single message, with the whole content in a byte array, so the message
    ''' size grows with the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NFileToServer.NModels")>  _
    Public Class FileToServer_Request
        Inherits Request
        
        ''' <summary>
        ''' With alphabetical ordering, pFileContent is written before pFileName within this class,
        ''' and both follow the base members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileContent() As Byte()
            Get
                Return Me.pFileContentField
            End Get
            Set(ByVal value As Byte())
                ' A new array with the same bytes still counts as a change, because only the
                ' instance is compared.
                If (Object.ReferenceEquals(Me.pFileContentField, value) <> true) Then
                    Me.pFileContentField = value
                    Me.RaisePropertyChanged("pFileContent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty beyond the base; the concrete type alone selects the action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentGetSettings.NModels")>  _
    Public Class AgentGetSettings_Request
        Inherits Request
    End Class
    
    ''' <summary>
    ''' Asks for requests starting from an optional serial number, carried as a nullable Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentGetRequests.NModels")>  _
    Public Class AgentGetRequests_Request
        Inherits Request
        
        ''' <summary>
        ''' Nullable, so "no starting number" is sent as null and stays distinct from 0. An unset
        ''' request holds Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFromSerialnoField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFromSerialno() As System.Nullable(Of Integer)
            Get
                Return Me.pFromSerialnoField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals treats two Nothing values as equal and otherwise compares
                ' values. So Nothing to Nothing raises nothing, Nothing to 0 raises the event, and
                ' 5 to 5 raises nothing.
                If (Me.pFromSerialnoField.Equals(value) <> true) Then
                    Me.pFromSerialnoField = value
                    Me.RaisePropertyChanged("pFromSerialno")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' No members of its own; only the base credentials and session travel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentGetPrintDevices.NModels")>  _
    Public Class AgentGetPrintDevices_Request
        Inherits Request
    End Class
    
    ''' <summary>
    ''' Removes a print device by its identifier. This pPrintDeviceGuid and the one in
    ''' PrintJob_Request are separate members, each in its own contract namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NAgentDeletePrintDevice.NModels")>  _
    Public Class AgentDeletePrintDevice_Request
        Inherits Request
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintDeviceGuidField As String
        
        ''' <summary>
        ''' Text identifier with no format check; an unset value is written as a null member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintDeviceGuid() As String
            Get
                Return Me.pPrintDeviceGuidField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.pPrintDeviceGuidField, value) <> true) Then
                    Me.pPrintDeviceGuidField = value
                    Me.RaisePropertyChanged("pPrintDeviceGuid")
                End If
            End Set
        End Property
    End Class
    
End Namespace
