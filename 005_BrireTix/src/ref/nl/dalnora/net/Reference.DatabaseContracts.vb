' Defines the data contracts used in database-execution messages. TableColumn describes a column
' by name, size and OdbcType. DatabaseExecute_Request_WhereCondition pairs a TableColumn with an
' EWhereConditionCompareType and a value. A TableRow holds an array of TableCell name/value pairs,
' and DatabaseExecute_Response carries an array of DatabaseExecute_Response_BaseAction items. The
' serializer reads and writes each type through its DataMember properties, while ExtensionData
' keeps members this contract does not declare so they survive a round trip. Every setter compares
' the old and new value and calls RaisePropertyChanged only when they differ, so PropertyChanged
' subscribers get one notification per real change.
Option Strict On
Option Explicit On


Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' The contract Name and Namespace set here are what the DataContractSerializer matches on the
    ''' wire. If either is renamed, incoming elements no longer bind to this class. Its three
    ''' DataMember properties have no explicit Order or IsRequired, so they are written in
    ''' alphabetical order, and an absent element leaves the field at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TableColumn", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatab"& _
        "aseExecute.NModels.NRequest"),  _
     System.SerializableAttribute()>  _
    Public Class TableColumn
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the elements of an incoming message that match no DataMember here, so they are
        ''' written back out when the object is serialized again. NonSerialized keeps it out of
        ''' formatters that honour the Serializable attribute, since those write fields rather than
        ''' data members.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatters that use Serializable accept a stream that lacks this
        ''' field, leaving it Nothing instead of failing. The same rule applies to pSizeField and
        ''' pTypeField below, whose defaults are 0 and the enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pSizeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTypeField As OdbcType
        
        ''' <summary>
        ''' Browsable(false) hides this property from property grids and designers. The serializer
        ''' still uses it through IExtensibleDataObject.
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
        ''' Exposes the column name on the wire as element "pName". The getter returns the field as
        ''' is, so it is Nothing until something sets it or deserialization fills it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pName() As String
            Get
                Return Me.pNameField
            End Get
            Set
                ' Strings are compared by reference here, not by content. Assigning the very same
                ' instance does nothing, but a different instance with equal text still stores it
                ' and raises "pName".
                If (Object.ReferenceEquals(Me.pNameField, value) <> true) Then
                    Me.pNameField = value
                    Me.RaisePropertyChanged("pName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Column size as a plain Integer with no range check, so 0 or a negative number passes
        ''' through unchanged and 0 is also what an absent element yields.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pSize() As Integer
            Get
                Return Me.pSizeField
            End Get
            Set
                ' Integer.Equals compares by value, so setting 10 when the field is already 10
                ' raises nothing, while changing 10 to 20 stores 20 and raises "pSize".
                If (Me.pSizeField.Equals(value) <> true) Then
                    Me.pSizeField = value
                    Me.RaisePropertyChanged("pSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The column's OdbcType. Because the enum is also listed as a known type on the other
        ''' contracts, it can appear where they declare Object.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pType() As OdbcType
            Get
                Return Me.pTypeField
            End Get
            Set
                ' Enum Equals compares the underlying values, so re-assigning the current member
                ' is a no-op and only a different member triggers the "pType" notification.
                If (Me.pTypeField.Equals(value) <> true) Then
                    Me.pTypeField = value
                    Me.RaisePropertyChanged("pType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent delegate field for this event, and
        ''' RaisePropertyChanged reads that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all three setters; the string passed must match the property name exactly so
        ''' bindings that listen by name pick it up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so the null test and the call use the same
            ' delegate even if handlers are added or removed between them.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped, so
            ' setters work with no listeners attached.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A single filter condition in a database-execute request. The long KnownType list tells the
    ''' DataContractSerializer which concrete types may appear where a member is declared loosely.
    ''' In particular, pValue is declared As Object, so it can only be deserialized into one of the
    ''' listed types, arrays included, or into a primitive the serializer already knows. A type used
    ''' for pValue that is not listed fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Request_WhereCondition", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatab"& _
        "aseExecute.NModels.NRequest"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EStoredProcedureArgumentDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EWhereConditionCompareType)),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EActionType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OdbcType)),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_WhereCondition())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(TableColumn())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Request))>  _
    Public Class DatabaseExecute_Request_WhereCondition
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same round-trip store as in TableColumn: it keeps unrecognised elements of a
        ''' where-condition and is itself excluded from formatters that honour Serializable.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The column the condition applies to, held by reference. The same TableColumn instance
        ''' can be shared between conditions, and changes made to it show through each of them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pColumnField As TableColumn
        
        ''' <summary>
        ''' Defaults to the zero value of EWhereConditionCompareType when the element is absent from
        ''' the message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCompareTypeField As EWhereConditionCompareType
        
        ''' <summary>
        ''' Declared As Object so one contract can carry strings, numbers or other listed types as
        ''' the comparison operand. The serializer writes the runtime type alongside the value so
        ''' the receiver can rebuild it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pValueField As Object
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids and designers; the serializer uses it
        ''' through IExtensibleDataObject.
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
        ''' Exposes the condition's column as element "pColumn" using TableColumn's own contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pColumn() As TableColumn
            Get
                Return Me.pColumnField
            End Get
            Set
                ' Compared by reference. Replacing the column with an equal but distinct
                ' TableColumn still raises "pColumn", while editing the held column's properties
                ' raises events on that TableColumn only, not here.
                If (Object.ReferenceEquals(Me.pColumnField, value) <> true) Then
                    Me.pColumnField = value
                    Me.RaisePropertyChanged("pColumn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The comparison kind, stored as EWhereConditionCompareType and sent under the element
        ''' name "pCompareType".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pCompareType() As EWhereConditionCompareType
            Get
                Return Me.pCompareTypeField
            End Get
            Set
                ' The enum is compared by value, so only a different member is stored and
                ' notified.
                If (Me.pCompareTypeField.Equals(value) <> true) Then
                    Me.pCompareTypeField = value
                    Me.RaisePropertyChanged("pCompareType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The operand read and written as "pValue". Its runtime type decides how it is encoded, so
        ''' the value must be of a known-type-listed or primitive type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pValue() As Object
            Get
                Return Me.pValueField
            End Get
            Set
                ' Value types arrive boxed in an Object, and ReferenceEquals compares the boxes.
                ' Setting 5 twice with separately boxed values therefore stores and raises
                ' "pValue" both times; only passing the same boxed object again is skipped.
                If (Object.ReferenceEquals(Me.pValueField, value) <> true) Then
                    Me.pValueField = value
                    Me.RaisePropertyChanged("pValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by each setter with the exact property name after the new value has been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the null check and the call on the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A row of a table result. It wraps an array of TableCell values and has no row index or
    ''' column list of its own. Its contract namespace lacks the ".NRequest" suffix used by
    ''' TableColumn and the where-condition, and receivers must use this exact namespace to match
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TableRow", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatab"& _
        "aseExecute.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class TableRow
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unrecognised row elements for the round trip, and formatters that honour
        ''' Serializable leave it out.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The row's cells in order; Nothing and an empty array are both possible and distinct.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTableCellsField() As TableCell
        
        ''' <summary>
        ''' Browsable(false) hides this from designers; the serializer reaches it through
        ''' IExtensibleDataObject.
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
        ''' The getter hands out the stored array itself, so writing into an element of the returned
        ''' array changes this row's cells without raising any notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pTableCells() As TableCell()
            Get
                Return Me.pTableCellsField
            End Get
            Set
                ' Only assigning a different array reference raises "pTableCells". An array with
                ' the same contents but a new instance still counts as a change.
                If (Object.ReferenceEquals(Me.pTableCellsField, value) <> true) Then
                    Me.pTableCellsField = value
                    Me.RaisePropertyChanged("pTableCells")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Reads the delegate once into a local, then invokes it only when at least one handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A single cell as a name/value pair. It is a Structure, so assigning a TableCell to a
    ''' variable or array slot copies its fields, including the reference to any attached
    ''' PropertyChanged handlers. Value is declared As Object, so the KnownType list sets which
    ''' runtime types a cell value can be deserialized into.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TableCell", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatab"& _
        "aseExecute.NModels"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Response)),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Response)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EWhereConditionCompareType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EStoredProcedureArgumentDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EActionType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OdbcType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response_Database())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response)),  _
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
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Request_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Request))>  _
    Public Structure TableCell
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Round-trip store for unknown cell elements; as a structure field it is copied along with
        ''' the rest of the cell.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatters that honour Serializable accept data without this field,
        ''' leaving Name as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Holds the cell's content as Object so one cell type can carry any listed value type. The
        ''' default cell has Nothing here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Object
        
        ''' <summary>
        ''' Browsable(false) hides this from designers; the serializer uses it through
        ''' IExtensibleDataObject.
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
        ''' The cell's name, written as element "Name". These members have no "p" prefix, unlike the
        ''' class contracts, so the wire element names differ too.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Reference comparison: the same string instance is a no-op, and any other
                ' instance, even with equal text, stores it and raises "Name".
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The cell's content as "Value". Its runtime type is written with it so the receiver can
        ''' rebuild the same type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As Object
            Get
                Return Me.ValueField
            End Get
            Set
                ' Boxed numbers, dates and other value types are compared by box identity, so
                ' re-setting an equal value in a new box still stores it and raises "Value".
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field, which is part of the structure and
        ''' copied with it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public here rather than Protected because VB structures cannot declare Protected
        ''' members; it works the same way otherwise.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the delegate from this copy of the structure, so only handlers attached to
            ' this copy are called.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    ''' <summary>
    ''' The result of a database execution: a list of per-action results added on top of everything
    ''' Response carries. It has no KnownType list of its own, so the concrete action types it can
    ''' hold are the ones listed on the other contracts in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatab"& _
        "aseExecute.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class DatabaseExecute_Response
        Inherits Response
        
        ''' <summary>
        ''' OptionalField lets data without this field leave it as Nothing rather than failing under
        ''' formatters that honour Serializable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionsField() As DatabaseExecute_Response_BaseAction
        
        ''' <summary>
        ''' The per-action results, typed as the base action so each element can be any
        ''' DatabaseExecute_Response_BaseAction subtype listed as a known type. The serializer
        ''' records each element's actual type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActions() As DatabaseExecute_Response_BaseAction()
            Get
                Return Me.pActionsField
            End Get
            Set
                ' Only a new array reference counts as a change. The notification goes through the
                ' RaisePropertyChanged this class inherits from Response, because it declares no
                ' event or raise method of its own.
                If (Object.ReferenceEquals(Me.pActionsField, value) <> true) Then
                    Me.pActionsField = value
                    Me.RaisePropertyChanged("pActions")
                End If
            End Set
        End Property
    End Class
End Namespace
