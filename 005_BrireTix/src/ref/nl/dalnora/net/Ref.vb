Option Strict On
Option Explicit On


Namespace ref.nl.Dalnora.net
''' <summary>
''' The DataContract Name and Namespace are what the serializer writes and expects on the wire, so
''' changing either breaks exchange with the other side. The KnownType list lets
''' DataContractSerializer handle any listed type, including arrays such as String() and TableRow(),
''' where a member is declared as Object, as pValue is. A type that pValue may carry but that is
''' missing here makes serialization throw a SerializationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_ActionStoredProcedureArgument", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute.NModels.NRequest"),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response_Client())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response_Client)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableRow())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableRow)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableCell())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableCell)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response_Request())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response_PrintTemplate())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response_PrintTemplate)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EPrintDevice)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ERequestAction)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EWeighDevice)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EPrintJobArgument)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response_PrintDevice())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response_PrintDevice)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EResponseState)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EFileDirection)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(IsAvailable_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(IsAvailable_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(OdbcType)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedure)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToServer)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToClient)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response_WeighDevice())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response_WeighDevice)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request_PrintJobArgument())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request_PrintJobArgument)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(String())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Request)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EActionType)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EStoredProcedureArgumentDirection)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(EWhereConditionCompareType)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedure)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToServer)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToClient)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition())),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition))>  _
Public Class DatabaseExecute_Request_ActionStoredProcedureArgument
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized keeps the extension data out of binary serialization through the Serializable
    ''' attribute; only the data-contract serializer fills and writes it.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets binary deserialization accept data without this field; the enum then
    ''' holds its zero value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pDirectionField As EStoredProcedureArgumentDirection
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pNameField As String
    
    ''' <summary>
    ''' When the size is absent from incoming data it stays 0, with no distinction from an explicit
    ''' 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pSizeField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pTypeField As OdbcType
    
    ''' <summary>
    ''' Declared as Object, so its concrete type on the wire is resolved through the KnownType list
    ''' above.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pValueField As Object
    
    ''' <summary>
    ''' Hidden from designers and property grids; unlike the data properties, its setter stores
    ''' unconditionally and raises no PropertyChanged.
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
    ''' DataMember on the property makes the serialized element name follow the property name, so
    ''' renaming pDirection changes the wire format.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pDirection() As EStoredProcedureArgumentDirection
        Get
            Return Me.pDirectionField
        End Get
        Set
            ' Equals on the enum compares values, so assigning the same direction again stores
            ' nothing and raises no event.
            If (Me.pDirectionField.Equals(value) <> true) Then
                Me.pDirectionField = value
                Me.RaisePropertyChanged("pDirection")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pName() As String
        Get
            Return Me.pNameField
        End Get
        Set
            ' ReferenceEquals compares string identity, not text: a newly built "abc" assigned
            ' over a different "abc" instance still raises pName, while assigning Nothing over
            ' Nothing raises nothing.
            If (Object.ReferenceEquals(Me.pNameField, value) <> true) Then
                Me.pNameField = value
                Me.RaisePropertyChanged("pName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pSize() As Integer
        Get
            Return Me.pSizeField
        End Get
        Set
            ' Integer Equals compares by value; setting 10 when 10 is stored is a no-op.
            If (Me.pSizeField.Equals(value) <> true) Then
                Me.pSizeField = value
                Me.RaisePropertyChanged("pSize")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pType() As OdbcType
        Get
            Return Me.pTypeField
        End Get
        Set
            ' The ODBC type enum is compared by value, like pDirection.
            If (Me.pTypeField.Equals(value) <> true) Then
                Me.pTypeField = value
                Me.RaisePropertyChanged("pType")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pValue() As Object
        Get
            Return Me.pValueField
        End Get
        Set
            ' ReferenceEquals on Object means a boxed value type is boxed anew on each assignment,
            ' so setting 5 twice raises pValue both times; only the very same reference, or
            ' Nothing over Nothing, is skipped.
            If (Object.ReferenceEquals(Me.pValueField, value) <> true) Then
                Me.pValueField = value
                Me.RaisePropertyChanged("pValue")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event gives VB a hidden backing field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local first means a handler removed on another thread
        ' between the check and the call cannot turn the invocation into a null call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance and the argument carries the property name passed by the
            ' setter, so the names given in the setters must match the property names for bindings
            ' to refresh.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


''' <summary>
''' Adds no members of its own; all its data and notification come from Response, and its contract
''' name alone lets the receiver tell it apart from other responses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="PrintJob_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NPrintJob.NModels")>  _
Public Class PrintJob_Response
    Inherits Response
    
End Class


''' <summary>
''' The contract namespace is built by joining two string pieces with &amp;; the joined text, not
''' either piece, is what must match the other side.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetClients_Response_Client", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentGetC"& _
    "lients.NModels.NResponse")>  _
Public Class AgentGetClients_Response_Client
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Excluded from binary serialization; filled only with members the data-contract serializer
    ''' did not recognise.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pDealerField As String
    
    ''' <summary>
    ''' The id is held as a plain String with no format check.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pGuidField As String
    
    ''' <summary>
    ''' A Date field; when absent from incoming data it keeps the default Date value rather than
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pLastRequestField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pLicenseField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pProductField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pVersionField As String
    
    ''' <summary>
    ''' Hidden from designers; assigning it raises no PropertyChanged.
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
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pDealer() As String
        Get
            Return Me.pDealerField
        End Get
        Set
            ' Strings are compared by reference here as well, so an equal but distinct string
            ' instance still counts as a change.
            If (Object.ReferenceEquals(Me.pDealerField, value) <> true) Then
                Me.pDealerField = value
                Me.RaisePropertyChanged("pDealer")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pGuid() As String
        Get
            Return Me.pGuidField
        End Get
        Set
            If (Object.ReferenceEquals(Me.pGuidField, value) <> true) Then
                Me.pGuidField = value
                Me.RaisePropertyChanged("pGuid")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pLastRequest() As Date
        Get
            Return Me.pLastRequestField
        End Get
        Set
            ' Date Equals compares ticks only, so a value that differs only in its Kind counts as
            ' equal and raises nothing.
            If (Me.pLastRequestField.Equals(value) <> true) Then
                Me.pLastRequestField = value
                Me.RaisePropertyChanged("pLastRequest")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pLicense() As String
        Get
            Return Me.pLicenseField
        End Get
        Set
            ' Same reference-based comparison as the other string setters.
            If (Object.ReferenceEquals(Me.pLicenseField, value) <> true) Then
                Me.pLicenseField = value
                Me.RaisePropertyChanged("pLicense")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pProduct() As String
        Get
            Return Me.pProductField
        End Get
        Set
            ' Same reference-based comparison; Nothing assigned over a stored string does raise
            ' pProduct.
            If (Object.ReferenceEquals(Me.pProductField, value) <> true) Then
                Me.pProductField = value
                Me.RaisePropertyChanged("pProduct")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pVersion() As String
        Get
            Return Me.pVersionField
        End Get
        Set
            ' Same reference-based comparison as the other string setters.
            If (Object.ReferenceEquals(Me.pVersionField, value) <> true) Then
                Me.pVersionField = value
                Me.RaisePropertyChanged("pVersion")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same snapshot-then-invoke pattern as in the argument class, guarding against handlers being
    ''' removed mid-call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


''' <summary>
''' Unlike the classes that inherit Object, this class declares no ExtensionData, event or
''' RaisePropertyChanged of its own; the calls in its setters go to the inherited Response members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SessionOpen_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NSessionOpen.NMo"& _
    "dels")>  _
Public Class SessionOpen_Response
    Inherits Response
    
    ''' <summary>
    ''' Both ids are stored as Strings with no format check; either is Nothing when absent from the
    ''' response.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pClientGUIDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pSessionGUIDField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pClientGUID() As String
        Get
            Return Me.pClientGUIDField
        End Get
        Set
            ' Reference comparison: a distinct string with the same text as the stored client id
            ' still raises pClientGUID.
            If (Object.ReferenceEquals(Me.pClientGUIDField, value) <> true) Then
                Me.pClientGUIDField = value
                Me.RaisePropertyChanged("pClientGUID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pSessionGUID() As String
        Get
            Return Me.pSessionGUIDField
        End Get
        Set
            ' Reference comparison: a distinct string with the same text as the stored session id
            ' still raises pSessionGUID.
            If (Object.ReferenceEquals(Me.pSessionGUIDField, value) <> true) Then
                Me.pSessionGUIDField = value
                Me.RaisePropertyChanged("pSessionGUID")
            End If
        End Set
    End Property
End Class


''' <summary>
''' A row holds only an array of cells; column information is not part of this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="TableRow", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute.NModels")>  _
Public Class TableRow
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept out of binary serialization; holds only members unknown to this contract.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Nothing when absent from incoming data, which is distinct from an empty array of cells.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private pTableCellsField() As TableCell
    
    ''' <summary>
    ''' Hidden from designers; stored without a change check or event.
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
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property pTableCells() As TableCell()
        Get
            Return Me.pTableCellsField
        End Get
        Set
            ' The array is compared by reference: changing cells inside the stored array and
            ' assigning that same array again raises nothing, while assigning a new array with
            ' identical cells raises pTableCells.
            If (Object.ReferenceEquals(Me.pTableCellsField, value) <> true) Then
                Me.pTableCellsField = value
                Me.RaisePropertyChanged("pTableCells")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as the other classes: reads the hidden event field, copies it, and invokes it
    ''' only when at least one handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
