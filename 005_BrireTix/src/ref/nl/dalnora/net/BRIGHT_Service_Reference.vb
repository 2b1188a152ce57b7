Namespace ref.nl.Dalnora.net
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TableCell", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabase"& _ 
        "Execute.NModels"),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition))>  _
    Partial Public Structure TableCell
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because TableCell is a structure, assigning or passing a cell copies this field, Name,
        ''' Value and the handler list together, so later changes to one copy never show in another.
        ''' DataContractSerializer fills this field with XML members the contract does not name, so
        ''' a cell can be written back without losing them. NonSerialized leaves it out of binary
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField only matters to binary serialization, where a stream without this field
        ''' leaves Name as Nothing instead of failing; DataContractSerializer ignores it and goes by
        ''' the DataMember on the Name property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Declared as Object, so the serializer writes the run-time type beside the value and, on
        ''' both reading and writing, accepts only primitive types or the types in the KnownType
        ''' list on this structure; a value of any other type makes serialization throw. Array types
        ''' such as String() and TableRow() are listed apart from their element types because each
        ''' array type is a separate contract.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Object
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. Unlike Name and Value, setting it
        ''' raises no PropertyChanged and does no comparison.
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
        ''' DataMember is on the property, not the field, so the serializer goes through this getter
        ''' and setter and each value read from XML raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Compares references, not text: a different String instance with the same
                ' characters still replaces the field and raises the event, while the very same
                ' instance, or Nothing over Nothing, does neither.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    ' Raised only after the field holds the new value, so a handler that reads
                    ' Name back sees the update.
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As Object
            Get
                Return Me.ValueField
            End Get
            Set
                ' A value type is boxed into a new object on each assignment, so setting Value to
                ' 5 twice fails ReferenceEquals both times and raises PropertyChanged twice; only
                ' the same reference, or Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with the hidden field PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public here, unlike the Protected helper in the classes below, so outside code can raise
        ''' a notification for any property name; the name is passed on as given.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed by another thread
            ' between the test and the call cannot leave Nothing to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Me is passed as sender; in a structure that boxes a copy of the cell, so a
                ' handler that unboxes sender and changes it leaves the original cell as it was.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabase"& _ 
        "Execute.NModels")>  _
    Partial Public Class DatabaseExecute_Response
        Inherits Response
        
        ''' <summary>
        ''' The actions of a database execute reply, typed by the base action contract; Nothing when
        ''' the reply has no pActions element and an empty array when the element is empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionsField() As DatabaseExecute_Response_BaseAction
        
        ''' <summary>
        ''' Since the class inherits Response, the serializer writes any members of the Response
        ''' contract first and then this type's members, in that order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActions() As DatabaseExecute_Response_BaseAction()
            Get
                Return Me.pActionsField
            End Get
            Set
                ' Assigning a new array raises PropertyChanged even if its items are the same,
                ' while changing items inside the current array raises nothing, so listeners only
                ' learn of a new list when a fresh array is assigned.
                If (Object.ReferenceEquals(Me.pActionsField, value) <> true) Then
                    Me.pActionsField = value
                    ' This class declares no RaisePropertyChanged, so the call goes to the one it
                    ' inherits from Response.
                    Me.RaisePropertyChanged("pActions")
                End If
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetAbout_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentG"& _ 
        "etAbout.NModels")>  _
    Partial Public Class AgentGetAbout_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing until a reply that contains pVersion is read; the text is kept exactly as sent,
        ''' with no parsing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pVersionField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pVersion() As String
            Get
                Return Me.pVersionField
            End Get
            Set
                ' Reference comparison as in TableCell.Name: an equal string held in another
                ' instance still counts as a change.
                If (Object.ReferenceEquals(Me.pVersionField, value) <> true) Then
                    Me.pVersionField = value
                    Me.RaisePropertyChanged("pVersion")
                End If
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WeighMeasurement_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NWeig"& _ 
        "hMeasurement.NModels")>  _
    Partial Public Class WeighMeasurement_Response
        Inherits Response
        
        ''' <summary>
        ''' Every reading field here is Nullable, so a reply that omits an element, or sends it as
        ''' nil, leaves that field Nothing rather than 0 or the default Date, and callers can tell a
        ''' missing reading from a zero one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Three states: True, False, or Nothing when the reply gives no stability flag.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pStableField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Gross, net and tare are separate members; nothing in this class derives one from the
        ''' others, so each holds exactly what the reply sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightGrossField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightNetField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightTareField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDateTime() As System.Nullable(Of Date)
            Get
                Return Me.pDateTimeField
            End Get
            Set
                ' Nullable.Equals returns True for Nothing against Nothing and otherwise compares
                ' the held Date, which looks only at ticks, so assigning the same instant with a
                ' different Kind raises no event and keeps the old Kind.
                If (Me.pDateTimeField.Equals(value) <> true) Then
                    Me.pDateTimeField = value
                    Me.RaisePropertyChanged("pDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pStable() As System.Nullable(Of Boolean)
            Get
                Return Me.pStableField
            End Get
            Set
                ' Going from Nothing to False counts as a change and raises the event; False over
                ' False does not.
                If (Me.pStableField.Equals(value) <> true) Then
                    Me.pStableField = value
                    Me.RaisePropertyChanged("pStable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightGrossField
            End Get
            Set
                ' Decimal equality is by value, not scale, so assigning 12.50 over 12.5 raises no
                ' event and the field keeps the scale of 12.5.
                If (Me.pWeightGrossField.Equals(value) <> true) Then
                    Me.pWeightGrossField = value
                    Me.RaisePropertyChanged("pWeightGross")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightNetField
            End Get
            Set
                ' Nothing to 0 is a change: a Nullable with no value never equals one that holds
                ' 0, so the field becomes 0 and listeners are told.
                If (Me.pWeightNetField.Equals(value) <> true) Then
                    Me.pWeightNetField = value
                    Me.RaisePropertyChanged("pWeightNet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeightTare() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightTareField
            End Get
            Set
                ' Same rule for tare: 0.000 over 0 is equal and ignored, while Nothing over 0 is
                ' stored and raised, because a held 0 compared against Nothing gives False.
                If (Me.pWeightTareField.Equals(value) <> true) Then
                    Me.pWeightTareField = value
                    Me.RaisePropertyChanged("pWeightTare")
                End If
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeletePrintDevice_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _ 
        "DeletePrintDevice.NModels")>  _
    Partial Public Class AgentDeletePrintDevice_Response
        Inherits Response
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetClients_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentG"& _ 
        "etClients.NModels")>  _
    Partial Public Class AgentGetClients_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the reply has no pClients element; the setter uses the same reference rule
        ''' as the other array properties, so only a new array raises the event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientsField() As AgentGetClients_Response_Client
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClients() As AgentGetClients_Response_Client()
            Get
                Return Me.pClientsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pClientsField, value) <> true) Then
                    Me.pClientsField = value
                    Me.RaisePropertyChanged("pClients")
                End If
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetRequests_Response_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActio"& _ 
        "ns.NAgentGetRequests.NModels.NResponse")>  _
    Partial Public Class AgentGetRequests_Response_Request
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One item of the requests list; it inherits straight from Object rather than Response, so
        ''' it carries its own ExtensionData, event and RaisePropertyChanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An enum field left unset holds 0, whether or not ERequestAction names that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionField As ERequestAction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCommentField As String
        
        ''' <summary>
        ''' A plain Date, not Nullable: an absent element leaves the default Date value, so a
        ''' missing time cannot be told apart from that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDateTimeField As Date
        
        ''' <summary>
        ''' Kept as a String, so the identifier is compared and sent as text and its format is not
        ''' checked here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGUIDField As String
        
        ''' <summary>
        ''' Integer, so an omitted element leaves 0 rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pSerialnoField As Integer
        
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
        Public Property pAction() As ERequestAction
            Get
                Return Me.pActionField
            End Get
            Set
                ' Enum Equals compares the underlying numbers, so assigning the same member again
                ' raises nothing.
                If (Me.pActionField.Equals(value) <> true) Then
                    Me.pActionField = value
                    Me.RaisePropertyChanged("pAction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pComment() As String
            Get
                Return Me.pCommentField
            End Get
            Set
                ' Reference comparison, so an equal comment held in a new String instance still
                ' raises pComment.
                If (Object.ReferenceEquals(Me.pCommentField, value) <> true) Then
                    Me.pCommentField = value
                    Me.RaisePropertyChanged("pComment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDateTime() As Date
            Get
                Return Me.pDateTimeField
            End Get
            Set
                ' Date comparison uses ticks only, as in WeighMeasurement_Response, but with a
                ' non-Nullable field there is no Nothing case.
                If (Me.pDateTimeField.Equals(value) <> true) Then
                    Me.pDateTimeField = value
                    Me.RaisePropertyChanged("pDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pGUID() As String
            Get
                Return Me.pGUIDField
            End Get
            Set
                ' Same reference rule as pComment: the same text in a new instance counts as a
                ' change.
                If (Object.ReferenceEquals(Me.pGUIDField, value) <> true) Then
                    Me.pGUIDField = value
                    Me.RaisePropertyChanged("pGUID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set
                ' Value comparison: 7 over 7 is skipped, 8 over 7 stores 8 and raises pSerialno.
                If (Me.pSerialnoField.Equals(value) <> true) Then
                    Me.pSerialnoField = value
                    Me.RaisePropertyChanged("pSerialno")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are held in the hidden field PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and classes derived from it raise notifications; it uses
        ''' the same local-copy step as TableCell.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetRequests_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentG"& _ 
        "etRequests.NModels")>  _
    Partial Public Class AgentGetRequests_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the reply has no pRequests element; each item is a full
        ''' AgentGetRequests_Response_Request with its own ExtensionData.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pRequestsField() As AgentGetRequests_Response_Request
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pRequests() As AgentGetRequests_Response_Request()
            Get
                Return Me.pRequestsField
            End Get
            Set
                ' Only a new array reference raises the event; editing items in place does not.
                If (Object.ReferenceEquals(Me.pRequestsField, value) <> true) Then
                    Me.pRequestsField = value
                    Me.RaisePropertyChanged("pRequests")
                End If
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintTemplates_Response_PrintTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libra"& _ 
        "ry.NActions.NAgentGetPrintTemplates.NModels.NResponseItems")>  _
    Partial Public Class AgentGetPrintTemplates_Response_PrintTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML members the contract does not name, so a template item read and written back
        ''' keeps them; NonSerialized keeps it out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Raw bytes, written to XML as base64 text; this class does not look inside them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTemplateField() As Byte
        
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
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                ' Reference comparison: the same description text in another String instance still
                ' raises pDescription.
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
            Set
                ' The identifier is a String compared by reference, not parsed as a GUID.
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
            Set
                ' Arrays are compared by reference too: changing bytes in place raises nothing,
                ' while a new array with the same bytes raises pTemplate.
                If (Object.ReferenceEquals(Me.pTemplateField, value) <> true) Then
                    Me.pTemplateField = value
                    Me.RaisePropertyChanged("pTemplate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, with the same local-copy step as TableCell, so a handler removed meanwhile on
        ''' another thread leaves no Nothing to call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintTemplates_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _ 
        "GetPrintTemplates.NModels")>  _
    Partial Public Class AgentGetPrintTemplates_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the reply has no pPrintTemplates element, an empty array when the element
        ''' is empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintTemplatesField() As AgentGetPrintTemplates_Response_PrintTemplate
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintTemplates() As AgentGetPrintTemplates_Response_PrintTemplate()
            Get
                Return Me.pPrintTemplatesField
            End Get
            Set
                ' Only assigning a different array raises pPrintTemplates; items added or replaced
                ' inside the existing array go unreported.
                If (Object.ReferenceEquals(Me.pPrintTemplatesField, value) <> true) Then
                    Me.pPrintTemplatesField = value
                    Me.RaisePropertyChanged("pPrintTemplates")
                End If
            End Set
        End Property
    End Class
End Namespace
