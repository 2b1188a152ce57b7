' Defines the messages a client exchanges with a remote WCF service, and IndexClient, the proxy
' that sends them. Each message class keeps its values in private fields and exposes them as
' DataMember properties. The DataContractSerializer reads and writes those properties by name, and
' the setters raise PropertyChanged only when the stored value changes. A caller fills a request
' object and passes it to one of IndexClient's methods, which sends it through the ClientBase
' channel and returns the reply deserialized into the matching response type.
' DatabaseExecute_Request_WhereCondition pairs a TableColumn with an untyped value, and its
' KnownType list tells the serializer which concrete types may travel in that value.
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.CodeDom.Compiler

Namespace ref.nl.Dalnora.net
    
    ''' <summary>
    ''' The serializer matches the Name and Namespace strings against the XML element names coming
    ''' from the service, so editing either one stops replies from mapping onto this class.
    ''' Serializable also lets field-based formatters copy the object, which is why the backing
    ''' fields carry OptionalField.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="FileToClient_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Se"& _ 
        "rver_Library.NActions.NFileToClient.NModels"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class FileToClient_Response
        Inherits BrireTix.ref.nl.Dalnora.net.Response
        
        ''' <summary>
        ''' Backing store for pFileContent, held by reference. Anyone holding the array returned by
        ''' the getter can change its bytes without any PropertyChanged being raised.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileContentField() As Byte
        
        ''' <summary>
        ''' The data member is not marked required, so this stays Nothing when the reply has no
        ''' pFileName element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        ''' <summary>
        ''' The element name on the wire is the property name. With no explicit Order, the
        ''' serializer writes the base Response members first and then this class's members
        ''' alphabetically, so pFileContent comes before pFileName.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileContent() As Byte()
            Get
                Return Me.pFileContentField
            End Get
            Set
                ' Change detection is by reference. Setting a new array with the same bytes still
                ' raises PropertyChanged, while setting the same array instance again does
                ' nothing. RaisePropertyChanged is inherited from Response, since this class does
                ' not declare it.
                If (Object.ReferenceEquals(Me.pFileContentField, value) <> true) Then
                    Me.pFileContentField = value
                    Me.RaisePropertyChanged("pFileContent")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the name that goes with the bytes in pFileContent. The two properties are set
        ''' independently, and nothing here checks that they agree.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set
                ' ReferenceEquals on strings treats two String instances with the same characters
                ' as different, so they raise the event. Only the same instance, or Nothing over
                ' Nothing, is skipped.
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply that carries a list of file names. Its contract namespace differs from the one on
    ''' FileToClient_Response, so the serializer matches each response type separately.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="FileList_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Se"& _ 
        "rver_Library.NActions.NFileList.NModels"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class FileList_Response
        Inherits BrireTix.ref.nl.Dalnora.net.Response
        
        ''' <summary>
        ''' Nothing when the reply omits the element. An empty array is a different state, and
        ''' callers have to handle both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNamesField() As String
        
        ''' <summary>
        ''' Exposes the stored array directly rather than a copy, so the caller and this object
        ''' share one array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileNames() As String()
            Get
                Return Me.pFileNamesField
            End Get
            Set
                ' Replacing elements inside the current array bypasses this setter and raises
                ' nothing. To notify listeners, assign a new array.
                If (Object.ReferenceEquals(Me.pFileNamesField, value) <> true) Then
                    Me.pFileNamesField = value
                    Me.RaisePropertyChanged("pFileNames")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Declares no members of its own. Everything this reply carries comes from the Response base,
    ''' so a deserialized instance differs from its base only by its contract name and namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeletePrintTemplate_Response", [Namespace]:="http://schemas.datacontract.org/2004/07"& _ 
        "/BRIGHT_Net_Server_Library.NActions.NAgentDeletePrintTemplate.NModels"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class AgentDeletePrintTemplate_Response
        Inherits BrireTix.ref.nl.Dalnora.net.Response
        
    End Class
    
    ''' <summary>
    ''' Describes one column by name, size and OdbcType. It implements INotifyPropertyChanged itself
    ''' instead of inheriting from Response. It also implements IExtensibleDataObject, so elements
    ''' the service sends that have no matching member here are kept rather than dropped.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TableColumn", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Librar"& _ 
        "y.NActions.NDatabaseExecute.NModels.NRequest"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TableColumn
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown XML from the last deserialization so the next serialization writes it back
        ''' out. NonSerialized keeps field-based formatters from copying it, so copies made that way
        ''' lose the extra data.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays Nothing if the element is absent from the incoming XML.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNameField As String
        
        ''' <summary>
        ''' Defaults to 0 when no pSize element arrives, so 0 cannot be told apart from a missing
        ''' size.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pSizeField As Integer
        
        ''' <summary>
        ''' An unset value holds underlying value 0, whether or not OdbcType names a member with
        ''' that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTypeField As OdbcType
        
        ''' <summary>
        ''' The serializer fills this during deserialization and reads it back when serializing. It
        ''' is not a DataMember, and setting it raises no PropertyChanged.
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
        ''' With no Order on any member, the wire order is alphabetical: pName, pSize, pType.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pName() As String
            Get
                Return Me.pNameField
            End Get
            Set
                ' String comparison is by instance here too, so an equal name held in a new String
                ' object still raises pName.
                If (Object.ReferenceEquals(Me.pNameField, value) <> true) Then
                    Me.pNameField = value
                    Me.RaisePropertyChanged("pName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Integer with no range check; negative values are stored and sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pSize() As Integer
            Get
                Return Me.pSizeField
            End Get
            Set
                ' Integer Equals compares values. Assigning 10 over 10 raises nothing, while
                ' assigning 10 over 0 stores it and raises pSize.
                If (Me.pSizeField.Equals(value) <> true) Then
                    Me.pSizeField = value
                    Me.RaisePropertyChanged("pSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The enum travels as its member name in the XML. A value with no matching member cannot
        ''' be written and makes serialization fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pType() As OdbcType
            Get
                Return Me.pTypeField
            End Get
            Set
                ' Equals on the boxed enum compares values, so reassigning the type already stored
                ' does nothing.
                If (Me.pTypeField.Equals(value) <> true) Then
                    Me.pTypeField = value
                    Me.RaisePropertyChanged("pType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls a setter. Deserialization also goes
        ''' through the setters, but a freshly created object normally has no handlers attached yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' unconditionally. It is Protected so derived classes can report their own properties
        ''' through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The argument is the property's name as a string and must match the property exactly
            ' for bound listeners to react.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single comparison in a database request: a column, a comparison kind and a value. The
    ''' KnownType list lets the Object-typed pValue hold an instance of any listed type, including
    ''' arrays such as String() and TableRow(). Primitives are always accepted, but a value of any
    ''' other unlisted type makes serialization throw, so any new type that may travel in pValue has
    ''' to be added to this list.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_Where"& _ 
        "Condition", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NA"& _ 
        "ctions.NDatabaseExecute.NModels.NRequest"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.PrintJob_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.PrintJob_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetClients_Response_Client())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetClients_Response_Client)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.SessionOpen_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.SessionOpen_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableRow())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableRow)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableCell())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableCell)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetAbout_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetAbout_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.WeighMeasurement_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.WeighMeasurement_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeletePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetClients_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetClients_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Response_Request())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Response_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Response_PrintTemplate())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Response_PrintTemplate)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EPrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.ERequestAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EWeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EPrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Response_PrintDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Response_PrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EResponseState)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EFileDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.IsAvailable_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.IsAvailable_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.OdbcType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeleteWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeleteWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileInfo_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Response_Database())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Response_Database)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSaveWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSaveSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSavePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSavePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Response_WeighDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Response_WeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.SessionClose_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.SessionClose_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.PrintJob_Request_PrintJobArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.PrintJob_Request_PrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileToServer_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileToServer_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileToClient_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileToClient_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(String())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileList_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.FileList_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeletePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EActionType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EStoredProcedureArgumentDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.EWhereConditionCompareType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableColumn())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.TableColumn)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_WhereCondition())),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class DatabaseExecute_Request_WhereCondition
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in TableColumn: it round-trips elements the service adds that this class
        ''' does not know.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stores the TableColumn by reference, not as a copy. Changing that column's properties
        ''' later also changes this condition, and that raises pColumn on nothing here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pColumnField As BrireTix.ref.nl.Dalnora.net.TableColumn
        
        ''' <summary>
        ''' When unset, this holds underlying value 0 of the enum, and that value is sent unless the
        ''' caller assigns another.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCompareTypeField As BrireTix.ref.nl.Dalnora.net.EWhereConditionCompareType
        
        ''' <summary>
        ''' Typed as Object so the value can be a string, a number, an array or any known type. The
        ''' serializer records the actual type in the XML so the receiver can rebuild it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pValueField As Object
        
        ''' <summary>
        ''' Filled only by the serializer in practice, and carries no DataMember, so it never
        ''' appears as an element of its own.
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
        ''' Serialized as a nested TableColumn element. Nothing, the default, is sent as a nil
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pColumn() As BrireTix.ref.nl.Dalnora.net.TableColumn
            Get
                Return Me.pColumnField
            End Get
            Set
                ' A different TableColumn instance with an identical name, size and type still
                ' counts as a change and raises pColumn.
                If (Object.ReferenceEquals(Me.pColumnField, value) <> true) Then
                    Me.pColumnField = value
                    Me.RaisePropertyChanged("pColumn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The comparison kind applied between the column and pValue. The enum's members are the
        ''' only values the wire format accepts.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pCompareType() As BrireTix.ref.nl.Dalnora.net.EWhereConditionCompareType
            Get
                Return Me.pCompareTypeField
            End Get
            Set
                ' Equals on the enum compares values, so reassigning the current comparison kind
                ' raises nothing.
                If (Me.pCompareTypeField.Equals(value) <> true) Then
                    Me.pCompareTypeField = value
                    Me.RaisePropertyChanged("pCompareType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever object is assigned is serialized with its runtime type. The declared Object
        ''' type gives no compile-time check on what the service will accept.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pValue() As Object
            Get
                Return Me.pValueField
            End Get
            Set
                ' Reference comparison on Object means boxed value types almost always count as
                ' changed. Assigning the Integer 5 twice boxes it twice into two different
                ' objects, so each assignment raises pValue.
                If (Object.ReferenceEquals(Me.pValueField, value) <> true) Then
                    Me.pValueField = value
                    Me.RaisePropertyChanged("pValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as TableColumn's. Listeners attach here per condition object, not
        ''' per column.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each message class keeps its own copy of this helper because it does not inherit from
        ''' Response. With no listeners attached, calling it has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the IIndex service contract. Each method hands its request to the channel
    ''' that ClientBase creates, blocks until the reply arrives and returns it. The channel opens on
    ''' first use. Once it faults, every call through this instance fails and a new IndexClient is
    ''' needed. Close or dispose the proxy when done so the connection is released.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IndexClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.Dalnora.net.IIndex)
        Implements BrireTix.ref.nl.Dalnora.net.IIndex
        
        ''' <summary>
        ''' Reads the IIndex endpoint from the application configuration. This fails when the
        ''' configuration has no endpoint for the contract or has more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint with this name, which is needed when several endpoints
        ''' are configured for IIndex.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration but sends to the given
        ''' address instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request unchanged. Faults and communication errors from the service surface as
        ''' exceptions such as FaultException, CommunicationException or TimeoutException rather
        ''' than as a response object.
        ''' </summary>
        Public Function mIsAvailable(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.IsAvailable_Request) As BrireTix.ref.nl.Dalnora.net.IsAvailable_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mIsAvailable
            Return MyBase.Channel.mIsAvailable(iRequest)
        End Function
        
        ''' <summary>
        ''' Like every method in this class, this one neither inspects nor alters iRequest before
        ''' handing it to the channel.
        ''' </summary>
        Public Function mAgentDeletePrintDevice(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentDeletePrintDevice_Request) As BrireTix.ref.nl.Dalnora.net.AgentDeletePrintDevice_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentDeletePrintDevice
            Return MyBase.Channel.mAgentDeletePrintDevice(iRequest)
        End Function
        
        ''' <summary>
        ''' The reply type adds nothing to Response, so the base members are all a caller can read
        ''' from the result.
        ''' </summary>
        Public Function mAgentDeletePrintTemplate(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentDeletePrintTemplate_Request) As BrireTix.ref.nl.Dalnora.net.AgentDeletePrintTemplate_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentDeletePrintTemplate
            Return MyBase.Channel.mAgentDeletePrintTemplate(iRequest)
        End Function
        
        ''' <summary>
        ''' Forwarded straight to the service. The proxy holds no list of devices, so a caller that
        ''' keeps one has to refresh it itself.
        ''' </summary>
        Public Function mAgentDeleteWeighDevice(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentDeleteWeighDevice_Request) As BrireTix.ref.nl.Dalnora.net.AgentDeleteWeighDevice_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentDeleteWeighDevice
            Return MyBase.Channel.mAgentDeleteWeighDevice(iRequest)
        End Function
        
        ''' <summary>
        ''' A synchronous call: the calling thread waits for the reply or for the binding's send
        ''' timeout, whichever comes first.
        ''' </summary>
        Public Function mAgentGetAbout(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetAbout_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetAbout_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetAbout
            Return MyBase.Channel.mAgentGetAbout(iRequest)
        End Function
        
        ''' <summary>
        ''' Returns a response whose client entries are deserialized as
        ''' AgentGetClients_Response_Client objects.
        ''' </summary>
        Public Function mAgentGetClients(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetClients_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetClients_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetClients
            Return MyBase.Channel.mAgentGetClients(iRequest)
        End Function
        
        Public Function mAgentGetPrintDevices(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetPrintDevices_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetPrintDevices
            Return MyBase.Channel.mAgentGetPrintDevices(iRequest)
        End Function
        
        Public Function mAgentGetPrintTemplates(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetPrintTemplates_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetPrintTemplates
            Return MyBase.Channel.mAgentGetPrintTemplates(iRequest)
        End Function
        
        ''' <summary>
        ''' Each call is independent. The proxy caches nothing between this and the other Agent
        ''' calls.
        ''' </summary>
        Public Function mAgentGetRequests(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetRequests_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetRequests
            Return MyBase.Channel.mAgentGetRequests(iRequest)
        End Function
        
        Public Function mAgentGetSettings(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetSettings_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetSettings_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetSettings
            Return MyBase.Channel.mAgentGetSettings(iRequest)
        End Function
        
        Public Function mAgentGetWeighDevices(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetWeighDevices_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetWeighDevices
            Return MyBase.Channel.mAgentGetWeighDevices(iRequest)
        End Function
        
        ''' <summary>
        ''' Save and delete calls go through the same channel as the reads, so a faulted channel
        ''' blocks all of them alike.
        ''' </summary>
        Public Function mAgentSavePrintDevice(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentSavePrintDevice_Request) As BrireTix.ref.nl.Dalnora.net.AgentSavePrintDevice_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentSavePrintDevice
            Return MyBase.Channel.mAgentSavePrintDevice(iRequest)
        End Function
        
        Public Function mAgentSavePrintTemplate(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentSavePrintTemplate_Request) As BrireTix.ref.nl.Dalnora.net.AgentSavePrintTemplate_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentSavePrintTemplate
            Return MyBase.Channel.mAgentSavePrintTemplate(iRequest)
        End Function
        
        Public Function mAgentSaveSettings(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentSaveSettings_Request) As BrireTix.ref.nl.Dalnora.net.AgentSaveSettings_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentSaveSettings
            Return MyBase.Channel.mAgentSaveSettings(iRequest)
        End Function
        
        Public Function mAgentSaveWeighDevice(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentSaveWeighDevice_Request) As BrireTix.ref.nl.Dalnora.net.AgentSaveWeighDevice_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentSaveWeighDevice
            Return MyBase.Channel.mAgentSaveWeighDevice(iRequest)
        End Function
        
        ''' <summary>
        ''' The result arrives as one message, so the full list is deserialized before this method
        ''' returns.
        ''' </summary>
        Public Function mAgentGetDatabases(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Request) As BrireTix.ref.nl.Dalnora.net.AgentGetDatabases_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mAgentGetDatabases
            Return MyBase.Channel.mAgentGetDatabases(iRequest)
        End Function
        
        ''' <summary>
        ''' The reply type is deserialized into FileInfo_Response. The proxy adds no checks of its
        ''' own on the result.
        ''' </summary>
        Public Function mFileInfo(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.FileInfo_Request) As BrireTix.ref.nl.Dalnora.net.FileInfo_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mFileInfo
            Return MyBase.Channel.mFileInfo(iRequest)
        End Function
        
        ''' <summary>
        ''' The names come back in FileList_Response.pFileNames, which is Nothing when the reply has
        ''' no element for them.
        ''' </summary>
        Public Function mFileList(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.FileList_Request) As BrireTix.ref.nl.Dalnora.net.FileList_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mFileList
            Return MyBase.Channel.mFileList(iRequest)
        End Function
        
        ''' <summary>
        ''' The whole file arrives as one byte array in one message and is held in memory. The
        ''' binding's maximum received message size limits how large it can be.
        ''' </summary>
        Public Function mFileToClient(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.FileToClient_Request) As BrireTix.ref.nl.Dalnora.net.FileToClient_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mFileToClient
            Return MyBase.Channel.mFileToClient(iRequest)
        End Function
        
        ''' <summary>
        ''' The request body is sent in one message as well, so the binding's size limits apply on
        ''' the way out too.
        ''' </summary>
        Public Function mFileToServer(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.FileToServer_Request) As BrireTix.ref.nl.Dalnora.net.FileToServer_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mFileToServer
            Return MyBase.Channel.mFileToServer(iRequest)
        End Function
        
        ''' <summary>
        ''' Print jobs travel with their arguments as PrintJob_Request_PrintJobArgument entries,
        ''' which are among the known types declared on DatabaseExecute_Request_WhereCondition.
        ''' </summary>
        Public Function mPrintJob(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.PrintJob_Request) As BrireTix.ref.nl.Dalnora.net.PrintJob_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mPrintJob
            Return MyBase.Channel.mPrintJob(iRequest)
        End Function
        
        ''' <summary>
        ''' This proxy keeps no session state of its own, so any identifier needed here has to come
        ''' from the caller in iRequest.
        ''' </summary>
        Public Function mSessionClose(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.SessionClose_Request) As BrireTix.ref.nl.Dalnora.net.SessionClose_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mSessionClose
            Return MyBase.Channel.mSessionClose(iRequest)
        End Function
        
        ''' <summary>
        ''' Nothing from the reply is stored on this object. Whatever the service returns is up to
        ''' the caller to keep for later requests.
        ''' </summary>
        Public Function mSessionOpen(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.SessionOpen_Request) As BrireTix.ref.nl.Dalnora.net.SessionOpen_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mSessionOpen
            Return MyBase.Channel.mSessionOpen(iRequest)
        End Function
        
        ''' <summary>
        ''' A plain forwarding call like the others. The measurement comes back only in the returned
        ''' response.
        ''' </summary>
        Public Function mWeighMeasurement(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.WeighMeasurement_Request) As BrireTix.ref.nl.Dalnora.net.WeighMeasurement_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mWeighMeasurement
            Return MyBase.Channel.mWeighMeasurement(iRequest)
        End Function
        
        ''' <summary>
        ''' Conditions in the request may carry an arbitrary object in pValue. It is serialized
        ''' using the known types declared on DatabaseExecute_Request_WhereCondition, so a type
        ''' missing from that list fails here before anything reaches the service.
        ''' </summary>
        Public Function mDatabaseExecute(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request) As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Response Implements BrireTix.ref.nl.Dalnora.net.IIndex.mDatabaseExecute
            Return MyBase.Channel.mDatabaseExecute(iRequest)
        End Function
    End Class
End Namespace
