' Defines the data contracts a client sends to and receives from the service. Each class is a
' serializable shape with no logic of its own beyond change notification. Every setter stores the
' new value only when it differs and then raises PropertyChanged, so a bound view refreshes once
' per real change. Request classes derive from Request and reuse its notification helper. The
' DatabaseExecute action types form a small hierarchy: a base action carries the identity and
' type, and each subclass adds the payload for one kind of database operation. The serializer
' needs KnownType lists to rebuild the correct subclass, or a value typed as Object, from the
' wire.
Imports System.Runtime.Serialization

Namespace ref.nl.dalnora.net

    ''' <summary>
    ''' The Name and Namespace in the DataContract attribute must match the server's contract
    ''' exactly. The string is joined with &amp; only to wrap a long literal, and changing either
    ''' part stops members from mapping, so they are read back as empty. DebuggerStepThrough makes
    ''' the debugger step over these accessors, and Serializable also allows the older formatters,
    ''' not only DataContractSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SessionOpen_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NSessio"& _
        "nOpen.NModels")>  _
    Public Class SessionOpen_Request
        Inherits Request

        ''' <summary>
        ''' OptionalField only matters for the Serializable formatters: a stream that lacks this
        ''' field still loads, and the field stays Nothing instead of failing.
        ''' DataContractSerializer ignores it and works through the DataMember properties below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientDealerField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientGUIDField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientLicenseField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientProductField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientVersionField As String

        ''' <summary>
        ''' DataMember sits on the property, not on the backing field, so the serializer reads and
        ''' writes through this getter and setter. On deserialization the value therefore passes
        ''' through the change check and the notification call.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientDealer() As String
            Get
                Return Me.pClientDealerField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different String
                ' instance with the same text still counts as a change and raises the event, while
                ' assigning the same instance, including Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.pClientDealerField, value) <> True) Then
                    Me.pClientDealerField = value
                    ' RaisePropertyChanged is inherited from Request. The name passed must match
                    ' the property name exactly, because listeners such as data binding match on
                    ' that string, and a typo silently stops updates.
                    Me.RaisePropertyChanged("pClientDealer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientGUID() As String
            Get
                Return Me.pClientGUIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pClientGUIDField, value) <> True) Then
                    Me.pClientGUIDField = value
                    Me.RaisePropertyChanged("pClientGUID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientLicense() As String
            Get
                Return Me.pClientLicenseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pClientLicenseField, value) <> True) Then
                    Me.pClientLicenseField = value
                    Me.RaisePropertyChanged("pClientLicense")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientProduct() As String
            Get
                Return Me.pClientProductField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pClientProductField, value) <> True) Then
                    Me.pClientProductField = value
                    Me.RaisePropertyChanged("pClientProduct")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientVersion() As String
            Get
                Return Me.pClientVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pClientVersionField, value) <> True) Then
                    Me.pClientVersionField = value
                    Me.RaisePropertyChanged("pClientVersion")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has no members of its own. Only its contract name sets it apart from other requests, and
    ''' that name is what the service dispatches on, so it must not be renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetWeighDevices_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _
        "GetWeighDevices.NModels")>  _
    Public Class AgentGetWeighDevices_Request
        Inherits Request
    End Class

    ''' <summary>
    ''' Carries one identifier of the device to delete. It is held as a String rather than a Guid,
    ''' so the value goes over the wire as text and nothing here checks its format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeleteWeighDevice_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _
        "DeleteWeighDevice.NModels")>  _
    Public Class AgentDeleteWeighDevice_Request
        Inherits Request

        ''' <summary>
        ''' Stays Nothing unless a caller sets it. An unset value is sent as a nil element, and
        ''' whether the server accepts that is decided on its side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeighDeviceGuidField As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeighDeviceGuid() As String
            Get
                Return Me.pWeighDeviceGuidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pWeighDeviceGuidField, value) <> True) Then
                    Me.pWeighDeviceGuidField = value
                    Me.RaisePropertyChanged("pWeighDeviceGuid")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An empty request in the same way as AgentGetWeighDevices_Request: the contract name alone
    ''' selects the action, and any shared fields come from Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetClients_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentGet"& _
        "Clients.NModels")>  _
    Public Class AgentGetClients_Request
        Inherits Request
    End Class

    ''' <summary>
    ''' Empty request for print templates. The matching response types appear in the known-type list
    ''' further down, where AgentGetPrintTemplates_Response_PrintTemplate and its array are
    ''' registered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintTemplates_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _
        "GetPrintTemplates.NModels")>  _
    Public Class AgentGetPrintTemplates_Request
        Inherits Request
    End Class

    ''' <summary>
    ''' Empty request whose contract name selects the about action. It adds no fields beyond those
    ''' of the base Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetAbout_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentGet"& _
        "About.NModels")>  _
    Public Class AgentGetAbout_Request
        Inherits Request
    End Class

    ''' <summary>
    ''' Abstract in role though not in declaration: the three KnownType entries let a field or array
    ''' typed as this base hold a TableToServer, TableToClient or StoredProcedure action. The
    ''' serializer writes the concrete type into the stream and rebuilds that subclass on read. A
    ''' new action subclass must be added here too, or serializing it through a base-typed slot
    ''' fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_BaseAction", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _
        "s.NDatabaseExecute.NModels.NRequest")>  _
    Public Class DatabaseExecute_Request_BaseAction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds members that came in the XML but are not known to this class, so a
        ''' read-modify-write round trip sends them back unchanged. NonSerialized keeps the binary
        ''' formatters from trying to persist this object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A Guid is a value type, so an action built without setting this sends the default Guid
        ''' rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionIdField As System.Guid

        ''' <summary>
        ''' Sits next to the runtime subclass as a separate discriminator. Nothing in this class
        ''' keeps it consistent with the actual subclass, so callers must set it to match the action
        ''' they build.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionTypeField As EActionType

        ''' <summary>
        ''' Implements IExtensibleDataObject. DataContractSerializer fills this on read and emits it
        ''' on write, and the accessors do no change check because this is not a bindable data
        ''' field.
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
        ''' DataMember on the property means the serializer reads and writes through the accessors.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActionId() As System.Guid
            Get
                Return Me.pActionIdField
            End Get
            Set
                ' Value types use Equals instead of ReferenceEquals, so setting the same Guid
                ' again does not raise an event.
                If (Me.pActionIdField.Equals(value) <> True) Then
                    Me.pActionIdField = value
                    Me.RaisePropertyChanged("pActionId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read and written by the serializer through this property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActionType() As EActionType
            Get
                Return Me.pActionTypeField
            End Get
            Set
                If (Me.pActionTypeField.Equals(value) <> True) Then
                    Me.pActionTypeField = value
                    Me.RaisePropertyChanged("pActionType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared here because this base inherits Object, not Request. It therefore carries its
        ''' own event and helper, separate from the ones the Request types use.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so the action subclasses can raise notifications from their own setters. They
        ''' hold no event of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field VB creates for the event. Copying
            ' it to a local first means a handler removed on another thread between the test and
            ' the call cannot turn the call into a null invocation.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the event is skipped rather than
            ' raised.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Describes a stored procedure call: the procedure's name plus an ordered set of arguments.
    ''' The name and namespace must match the server's data contract for the action to be recognised
    ''' when it arrives under the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_ActionStoredProcedure", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _
        "s.NDatabaseExecute.NModels.NRequest")>  _
    Public Class DatabaseExecute_Request_ActionStoredProcedure
        Inherits DatabaseExecute_Request_BaseAction

        ''' <summary>
        ''' A plain array field, so the order of arguments is kept exactly as the caller builds it
        ''' when serialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pArgumentsField() As DatabaseExecute_Request_ActionStoredProcedureArgument

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pStoredProcedureNameField As String

        ''' <summary>
        ''' Replacing the whole array raises PropertyChanged. Changing an element inside the
        ''' existing array does not, because the setter is never called.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pArguments() As DatabaseExecute_Request_ActionStoredProcedureArgument()
            Get
                Return Me.pArgumentsField
            End Get
            Set
                ' The reference check means assigning the same array instance again, even after
                ' editing its contents, does not notify.
                If (Object.ReferenceEquals(Me.pArgumentsField, value) <> True) Then
                    Me.pArgumentsField = value
                    Me.RaisePropertyChanged("pArguments")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Passed as text. Nothing in this class checks or quotes the name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pStoredProcedureName() As String
            Get
                Return Me.pStoredProcedureNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pStoredProcedureNameField, value) <> True) Then
                    Me.pStoredProcedureNameField = value
                    Me.RaisePropertyChanged("pStoredProcedureName")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a read of a table: the columns to return, optional where conditions and an
    ''' optional cap on the number of rows. All four fields are optional in the contract, so any of
    ''' them may arrive empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_ActionTableToClient", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _
        "s.NDatabaseExecute.NModels.NRequest")>  _
    Public Class DatabaseExecute_Request_ActionTableToClient
        Inherits DatabaseExecute_Request_BaseAction

        ''' <summary>
        ''' Shares the TableColumn type with TableToServer. Both register that type and its array in
        ''' the known-type list on DatabaseExecute_Request_ActionStoredProcedureArgument.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pColumnsField() As TableColumn

        ''' <summary>
        ''' Nullable so that "no cap given" (Nothing) can be told apart from a cap of 0. Any checks
        ''' or limits on the value are left to the server.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pMaxNumberOfRecordsField As System.Nullable(Of Integer)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTableNameField As String

        ''' <summary>
        ''' An array of condition objects. How several conditions are combined is not decided in
        ''' this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWhereConditionsField() As DatabaseExecute_Request_WhereCondition

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pColumns() As TableColumn()
            Get
                Return Me.pColumnsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pColumnsField, value) <> True) Then
                    Me.pColumnsField = value
                    Me.RaisePropertyChanged("pColumns")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable(Of Integer) is read and written through this property, with Nothing serialized
        ''' as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pMaxNumberOfRecords() As System.Nullable(Of Integer)
            Get
                Return Me.pMaxNumberOfRecordsField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and compares the numbers
                ' otherwise. For example, going from Nothing to 100 raises the event, while
                ' setting 100 again does not.
                If (Me.pMaxNumberOfRecordsField.Equals(value) <> True) Then
                    Me.pMaxNumberOfRecordsField = value
                    Me.RaisePropertyChanged("pMaxNumberOfRecords")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The name is carried as given, with no check on its case or format.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pTableName() As String
            Get
                Return Me.pTableNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pTableNameField, value) <> True) Then
                    Me.pTableNameField = value
                    Me.RaisePropertyChanged("pTableName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWhereConditions() As DatabaseExecute_Request_WhereCondition()
            Get
                Return Me.pWhereConditionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pWhereConditionsField, value) <> True) Then
                    Me.pWhereConditionsField = value
                    Me.RaisePropertyChanged("pWhereConditions")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a write into a table: column definitions, the rows to send, and flags that control
    ''' deletion. This is the only action in the file that carries row data towards the server.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_ActionTableToServer", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _
        "s.NDatabaseExecute.NModels.NRequest")>  _
    Public Class DatabaseExecute_Request_ActionTableToServer
        Inherits DatabaseExecute_Request_BaseAction

        ''' <summary>
        ''' Serialized independently of pRows. Nothing here checks that each row's cells line up
        ''' with these columns, so callers must keep the two consistent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pColumnsField() As TableColumn

        ''' <summary>
        ''' Booleans default to False, so unless a caller sets this flag it is sent as False. The
        ''' same is true when a Serializable stream leaves the field out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDeleteBeforeAddYNField As Boolean

        ''' <summary>
        ''' Defaults to False like pDeleteBeforeAddYN. Its effect, as with the other flag, is
        ''' decided by the server.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDeleteRowsYNField As Boolean

        ''' <summary>
        ''' Rows are built from TableRow, which is registered with TableCell in the known-type list
        ''' further down.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pRowsField() As TableRow

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTableNameField As String

        ''' <summary>
        ''' A separate column list from pColumns. It is serialized on its own, and nothing here
        ''' checks that its entries also appear in pColumns.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pUniqueColumnsField() As TableColumn

        ''' <summary>
        ''' Changing one column inside the array does not notify, since only a new array instance
        ''' goes through the setter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pColumns() As TableColumn()
            Get
                Return Me.pColumnsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pColumnsField, value) <> True) Then
                    Me.pColumnsField = value
                    Me.RaisePropertyChanged("pColumns")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDeleteBeforeAddYN() As Boolean
            Get
                Return Me.pDeleteBeforeAddYNField
            End Get
            Set
                ' Boolean.Equals means flipping False to True notifies, while setting True twice
                ' raises the event only the first time.
                If (Me.pDeleteBeforeAddYNField.Equals(value) <> True) Then
                    Me.pDeleteBeforeAddYNField = value
                    Me.RaisePropertyChanged("pDeleteBeforeAddYN")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDeleteRowsYN() As Boolean
            Get
                Return Me.pDeleteRowsYNField
            End Get
            Set
                If (Me.pDeleteRowsYNField.Equals(value) <> True) Then
                    Me.pDeleteRowsYNField = value
                    Me.RaisePropertyChanged("pDeleteRowsYN")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Replacing the array notifies. Adding cells to an existing row or editing one in place
        ''' does not, because the setter is never called.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pRows() As TableRow()
            Get
                Return Me.pRowsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pRowsField, value) <> True) Then
                    Me.pRowsField = value
                    Me.RaisePropertyChanged("pRows")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pTableName() As String
            Get
                Return Me.pTableNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pTableNameField, value) <> True) Then
                    Me.pTableNameField = value
                    Me.RaisePropertyChanged("pTableName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pUniqueColumns() As TableColumn()
            Get
                Return Me.pUniqueColumnsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pUniqueColumnsField, value) <> True) Then
                    Me.pUniqueColumnsField = value
                    Me.RaisePropertyChanged("pUniqueColumns")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' pValue below is typed Object, so the serializer can only write or rebuild values whose
    ''' runtime types it knows. This long KnownType list registers every contract type and array in
    ''' this namespace, plus String arrays, so any of them may sit inside an argument's value.
    ''' Primitive types need no entry. Storing a value of an unlisted custom type makes
    ''' serialization fail, so a new contract type that could appear in a value must be added here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OdbcType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EActionType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response_PrintTemplate)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response_PrintTemplate())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response_WeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response_WeighDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response_PrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response_PrintDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EPrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EWeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ERequestAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EPrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EFileDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EResponseState)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response_Client)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response_Client())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response_Request())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request_PrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Request_PrintJobArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(String())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EWhereConditionCompareType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EStoredProcedureArgumentDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableCell)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableCell())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableRow)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableRow())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Request)),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_ActionStoredProcedureArgument", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _
        "s.NDatabaseExecute.NModels.NRequest")>  _
    Public Class DatabaseExecute_Request_ActionStoredProcedureArgument
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Keeps unknown XML members so they survive a round trip. The binary formatters skip it
        ''' because of NonSerialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Compared with Equals in its setter, so setting the same value again does not notify.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectionField As EStoredProcedureArgumentDirection

        ''' <summary>
        ''' Compared by reference, so a new string with the same text still raises the event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNameField As String

        ''' <summary>
        ''' An Integer, so it is sent as 0 when left unset. What 0 means for a given pType is left
        ''' to the server.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pSizeField As Integer

        ''' <summary>
        ''' Resolves to the OdbcType member of this namespace's known-type list, not to a
        ''' System.Data type, because the file imports only System.Runtime.Serialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTypeField As OdbcType

        ''' <summary>
        ''' Declared as Object, so the serializer writes the runtime type next to the value, and
        ''' reading it back relies on the KnownType list above.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pValueField As Object

        ''' <summary>
        ''' Same extension-data hook as the base action, kept outside change notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDirection() As EStoredProcedureArgumentDirection
            Get
                Return Me.pDirectionField
            End Get
            Set
                If (Me.pDirectionField.Equals(value) <> True) Then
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
                If (Object.ReferenceEquals(Me.pNameField, value) <> True) Then
                    Me.pNameField = value
                    Me.RaisePropertyChanged("pName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read and written by the serializer through this property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pSize() As Integer
            Get
                Return Me.pSizeField
            End Get
            Set
                ' Integer.Equals compares values, so setting 50 twice raises PropertyChanged only
                ' the first time.
                If (Me.pSizeField.Equals(value) <> True) Then
                    Me.pSizeField = value
                    Me.RaisePropertyChanged("pSize")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read and written by the serializer through this property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pType() As OdbcType
            Get
                Return Me.pTypeField
            End Get
            Set
                If (Me.pTypeField.Equals(value) <> True) Then
                    Me.pTypeField = value
                    Me.RaisePropertyChanged("pType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds whatever the caller puts in. The type check happens only when the serializer
        ''' writes the object, not when the property is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pValue() As Object
            Get
                Return Me.pValueField
            End Get
            Set
                ' ReferenceEquals on Object also applies to boxed numbers. Setting the Integer 5
                ' again creates a new box, the references differ, and the event fires even though
                ' the number is the same.
                If (Object.ReferenceEquals(Me.pValueField, value) <> True) Then
                    Me.pValueField = value
                    Me.RaisePropertyChanged("pValue")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the base action, this class inherits Object, so it carries its own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Works the same as the helper on the base action. Because it is protected, only this
        ''' class and types derived from it can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the test keeps a concurrent unsubscribe from
            ' causing a null call.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' An empty response that inherits all of its fields from Response. Its contract name alone
    ''' marks which action is being answered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeletePrintTemplate_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgen"& _
        "tDeletePrintTemplate.NModels")>  _
    Public Class AgentDeletePrintTemplate_Response
        Inherits Response
    End Class
End Namespace
