' Data contracts for the replies of a remote service: one weighing reading, a file name list, one
' file's details, one file's content, a list of databases, the per-action results of a database
' execution, and four replies that add no members. The serializer maps each class to XML by the
' Name and Namespace in its DataContract attribute, and maps each property by its name. Each
' property setter stores the new value and then raises PropertyChanged, but only when the value
' differs. Value-typed members are compared with Equals and reference-typed members by identity.
' The KnownType attributes list the concrete types the serializer may meet where a member is
' declared as a base class or as Object.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' A reply holding one scale reading: a timestamp, a stability flag and gross, net and tare
    ''' weights. The namespace is two literals joined with "&amp;", so a change to either half
    ''' changes the contract namespace, and the server's XML would then no longer bind. Nothing here
    ''' relates the three weights: gross 12.5, tare 2.5 and net 9 are all stored exactly as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WeighMeasurement_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NWeighMe"& _ 
        "asurement.NModels")>  _
    Public Class WeighMeasurement_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        ''' <summary>
        ''' Nothing means no timestamp arrived or was set. OptionalField lets a stream from the
        ''' Serializable formatter that lacks this field still load, leaving the field as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' There are three states: True, False and Nothing. Check HasValue before reading Value,
        ''' because reading Value when it is Nothing throws InvalidOperationException.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pStableField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The weights are Decimal, so decimal fractions such as 0.1 are held exactly. This code
        ''' fixes no unit.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightGrossField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightNetField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeightTareField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' DataMember sits on the property, so the serializer reads and writes through this getter
        ''' and setter, under the XML member name "pDateTime".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDateTime() As System.Nullable(Of Date)
            Get
                Return Me.pDateTimeField
            End Get
            Set
                ' Nullable Equals treats two empty values as equal, so assigning Nothing to an
                ' already empty property raises no event. An empty value against a date is
                ' unequal, and so are two different dates. The first assignment of a date
                ' therefore raises the event, and assigning the same date again does not.
                If (Me.pDateTimeField.Equals(value) <> true) Then
                    Me.pDateTimeField = value
                    ' RaisePropertyChanged comes from the base class Response. The string must
                    ' match the property name exactly for listeners keyed on it, so a rename of
                    ' the property needs this literal changed too.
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
                ' For example, a field of Nothing set to True raises the event. Setting True again
                ' raises nothing. Setting False raises it again.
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
                ' Decimal Equals compares the numeric value and ignores scale. If the field holds
                ' 12.50 and 12.5 is assigned, the two count as equal, so no assignment happens and
                ' the field keeps 12.50 with its two decimal places.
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
                ' The same equality rule applies. Net weight is stored as sent and is never
                ' recomputed from gross and tare.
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
                ' This follows the same pattern. A change to tare has no effect on pWeightNet or
                ' pWeightGross.
                If (Me.pWeightTareField.Equals(value) <> true) Then
                    Me.pWeightTareField = value
                    Me.RaisePropertyChanged("pWeightTare")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply listing file names. A pFileNames of Nothing and an empty array are different values,
    ''' so callers must handle both before looping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileList_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileList.NMo"& _ 
        "dels")>  _
    Public Class FileList_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        ''' <summary>
        ''' Callers receive this array itself from the getter, not a copy.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNamesField() As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileNames() As String()
            Get
                Return Me.pFileNamesField
            End Get
            Set
                ' The check is identity, not content. Changing an element of the current array and
                ' assigning the same array back raises no event, while a new array with identical
                ' contents does raise one.
                If (Object.ReferenceEquals(Me.pFileNamesField, value) <> true) Then
                    Me.pFileNamesField = value
                    Me.RaisePropertyChanged("pFileNames")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply describing one file. Its members are plain value types, so when a reply omits them
    ''' they read as False and 0, which cannot be told apart from a file that was reported missing
    ''' and empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileInfo_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileInfo.NM"& _ 
        "odels")>  _
    Public Class FileInfo_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileExistsField As Boolean
        
        ''' <summary>
        ''' An Integer holds lengths up to 2,147,483,647, so a longer file's length cannot be
        ''' represented in this member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileLengthField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileExists() As Boolean
            Get
                Return Me.pFileExistsField
            End Get
            Set
                ' Boolean Equals applies here, so setting False on a new instance raises nothing,
                ' because the field already defaults to False.
                If (Me.pFileExistsField.Equals(value) <> true) Then
                    Me.pFileExistsField = value
                    Me.RaisePropertyChanged("pFileExists")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileLength() As Integer
            Get
                Return Me.pFileLengthField
            End Get
            Set
                If (Me.pFileLengthField.Equals(value) <> true) Then
                    Me.pFileLengthField = value
                    Me.RaisePropertyChanged("pFileLength")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set
                ' Strings are compared by reference, not by text. Two uses of the same literal
                ' share one interned instance and raise no second event, but equal text built at
                ' runtime, such as text read from input, is a new instance and raises the event
                ' again.
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in the list of databases. It inherits Object rather than Response, so it carries
    ''' its own change event and extension data instead of any inherited from Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetDatabases_Response_Database", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NA"& _ 
        "gentGetDatabases.NModels.NResponseItems")>  _
    Public Class AgentGetDatabases_Response_Database
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of the Serializable formatter. Under the data contract
        ''' serializer, XML members this contract does not define are stored here through
        ''' ExtensionData and written out again on re-serialization, so a round trip keeps them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNameField As String
        
        ''' <summary>
        ''' Browsable(false) hides this member from designer property grids. The setter raises no
        ''' PropertyChanged, unlike the data members.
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
        Public Property pName() As String
            Get
                Return Me.pNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pNameField, value) <> true) Then
                    Me.pNameField = value
                    Me.RaisePropertyChanged("pName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing, so setters work on instances nobody
        ''' observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously on the setter's thread. The setter assigns the field before
        ''' calling this, so if a handler throws, the new value is already stored and the exception
        ''' reaches whoever set the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A reply carrying the database entries as an array of AgentGetDatabases_Response_Database.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetDatabases_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentGetD"& _ 
        "atabases.NModels"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentGetDatabases_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDatabasesField() As BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response_Database
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDatabases() As BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response_Database()
            Get
                Return Me.pDatabasesField
            End Get
            Set
                ' Only replacing the array raises an event here. Renaming one entry through its
                ' pName raises the event on that entry, not on this reply.
                If (Object.ReferenceEquals(Me.pDatabasesField, value) <> true) Then
                    Me.pDatabasesField = value
                    Me.RaisePropertyChanged("pDatabases")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class adds no members and carries only what Response defines. Its own Name and
    ''' Namespace let the serializer bind this particular reply's XML, so the four member-less reply
    ''' classes cannot be merged without changing contract names.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentSaveWeighDevice_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _ 
        "SaveWeighDevice.NModels"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentSaveWeighDevice_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
    End Class
    
    ''' <summary>
    ''' This reply also carries only the members of Response. It differs from the others only by its
    ''' contract name and namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentSaveSettings_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentSave"& _ 
        "Settings.NModels"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentSaveSettings_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
    End Class
    
    ''' <summary>
    ''' This reply likewise has no members of its own beyond those of Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentSavePrintTemplate_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAge"& _ 
        "ntSavePrintTemplate.NModels")>  _
    Public Class AgentSavePrintTemplate_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
    End Class
    
    ''' <summary>
    ''' This reply also relies wholly on Response for its members. Only its contract name and
    ''' namespace set it apart.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentSavePrintDevice_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgent"& _ 
        "SavePrintDevice.NModels"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class AgentSavePrintDevice_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
    End Class
    
    ''' <summary>
    ''' The base of the three per-action result types. The KnownType attributes let a member
    ''' declared as this base class, or as an array of it, receive any of the three subclasses
    ''' through an xsi:type marker in the XML. A further subclass must also be added here, or the
    ''' serializer refuses it on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_BaseAction", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions"& _ 
        ".NDatabaseExecute.NModels.NResponse"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionStoredProcedure))>  _
    Public Class DatabaseExecute_Response_BaseAction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Guid value type, so it reads as Guid.Empty when a reply leaves it out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionIdField As System.Guid
        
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
        Public Property pActionId() As System.Guid
            Get
                Return Me.pActionIdField
            End Get
            Set
                ' Guid Equals compares the full value, so assigning an identical Guid raises no
                ' event, even from a different source.
                If (Me.pActionIdField.Equals(value) <> true) Then
                    Me.pActionIdField = value
                    Me.RaisePropertyChanged("pActionId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected because the subclass setters below, for arguments, rows and record
        ''' counts, call it to raise their own change events.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The result of a stored procedure action: the procedure's argument list, plus the pActionId
    ''' inherited from the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_ActionStoredProcedure", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions"& _ 
        ".NDatabaseExecute.NModels.NResponse")>  _
    Public Class DatabaseExecute_Response_ActionStoredProcedure
        Inherits BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_BaseAction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pArgumentsField() As BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionStoredProcedureArgument
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pArguments() As BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionStoredProcedureArgument()
            Get
                Return Me.pArgumentsField
            End Get
            Set
                ' Replacing the argument array raises the event. Changing one argument's pValue
                ' raises it on that argument only.
                If (Object.ReferenceEquals(Me.pArgumentsField, value) <> true) Then
                    Me.pArgumentsField = value
                    Me.RaisePropertyChanged("pArguments")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The KnownType list is this long because pValue is declared as Object. The serializer writes
    ''' the runtime type of such a value into the XML and, on reading, accepts only primitives and
    ''' listed types. A value of an unlisted class therefore fails to serialize or deserialize, so
    ''' any new type that may appear as a value must be added to this list.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EStoredProcedureArgumentDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_WhereCondition)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionStoredProcedureArgument())),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetAbout_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetAbout_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Response_PrintTemplate)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintTemplates_Response_PrintTemplate())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetClients_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetClients_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeleteWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeleteWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Response_WeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetWeighDevices_Response_WeighDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.SessionOpen_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.SessionOpen_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeletePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Response_PrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetPrintDevices_Response_PrintDevice())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EPrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EWeighDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.ERequestAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EPrintDevice)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EFileDirection)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EResponseState)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetClients_Response_Client)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetClients_Response_Client())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetRequests_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetRequests_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetRequests_Response_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetRequests_Response_Request())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileToServer_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileToServer_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.PrintJob_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.PrintJob_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.PrintJob_Request_PrintJobArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.PrintJob_Request_PrintJobArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.SessionClose_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.SessionClose_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(String())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileToClient_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileToClient_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EWhereConditionCompareType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.EActionType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.OdbcType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSavePrintDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSavePrintTemplate_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSaveSettings_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentSaveWeighDevice_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response_Database)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentGetDatabases_Response_Database())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileInfo_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileList_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.FileList_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.WeighMeasurement_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.WeighMeasurement_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableCell)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableCell())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableRow)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableRow())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_WhereCondition())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableColumn)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.TableColumn())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_ActionTableToClient)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_BaseAction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.DatabaseExecute_Request_BaseAction())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.dalnora.net.AgentDeletePrintTemplate_Request)),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_ActionStoredProcedureArgument", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions"& _ 
        ".NDatabaseExecute.NModels.NResponse"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class DatabaseExecute_Response_ActionStoredProcedureArgument
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The argument's name as the server sent it. This code does not check it against the
        ''' procedure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNameField As String
        
        ''' <summary>
        ''' This can hold any primitive or listed type, or Nothing. Callers must test the runtime
        ''' type before casting it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pValueField As Object
        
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
        Public Property pName() As String
            Get
                Return Me.pNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pNameField, value) <> true) Then
                    Me.pNameField = value
                    Me.RaisePropertyChanged("pName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pValue() As Object
            Get
                Return Me.pValueField
            End Get
            Set
                ' Identity comparison on Object means boxed values never match. Assigning the
                ' Integer 5 twice boxes it twice into two separate objects, so the event is raised
                ' both times even though the number did not change.
                If (Object.ReferenceEquals(Me.pValueField, value) <> true) Then
                    Me.pValueField = value
                    Me.RaisePropertyChanged("pValue")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The result of reading a table: an array of rows and two counts. This code keeps no rule
    ''' between them, so pNumberOfRecords is not forced to equal pRows.Length.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_ActionTableToClient", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions"& _ 
        ".NDatabaseExecute.NModels.NResponse"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class DatabaseExecute_Response_ActionTableToClient
        Inherits BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_BaseAction
        
        ''' <summary>
        ''' An Integer, so it reads as 0 when a reply leaves it out, the same as an explicit zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNumberOfRecordsField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pRowsField() As BrireTix.ref.nl.dalnora.net.TableRow
        
        ''' <summary>
        ''' This count is stored separately from pNumberOfRecords. This code neither compares nor
        ''' limits the two against each other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTotalNumberOfRecordsField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pNumberOfRecords() As Integer
            Get
                Return Me.pNumberOfRecordsField
            End Get
            Set
                If (Me.pNumberOfRecordsField.Equals(value) <> true) Then
                    Me.pNumberOfRecordsField = value
                    Me.RaisePropertyChanged("pNumberOfRecords")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pRows() As BrireTix.ref.nl.dalnora.net.TableRow()
            Get
                Return Me.pRowsField
            End Get
            Set
                ' Only replacing the row array raises the event. Editing rows inside the current
                ' array goes unnoticed here.
                If (Object.ReferenceEquals(Me.pRowsField, value) <> true) Then
                    Me.pRowsField = value
                    Me.RaisePropertyChanged("pRows")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pTotalNumberOfRecords() As Integer
            Get
                Return Me.pTotalNumberOfRecordsField
            End Get
            Set
                If (Me.pTotalNumberOfRecordsField.Equals(value) <> true) Then
                    Me.pTotalNumberOfRecordsField = value
                    Me.RaisePropertyChanged("pTotalNumberOfRecords")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The result of writing a table: counts of records added and changed. Both are Integers and
    ''' read as 0 when a reply omits them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_ActionTableToServer", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions"& _ 
        ".NDatabaseExecute.NModels.NResponse")>  _
    Public Class DatabaseExecute_Response_ActionTableToServer
        Inherits BrireTix.ref.nl.dalnora.net.DatabaseExecute_Response_BaseAction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNumberOfRecordsAddedField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pNumberOfRecordsChangedField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pNumberOfRecordsAdded() As Integer
            Get
                Return Me.pNumberOfRecordsAddedField
            End Get
            Set
                ' Integer Equals applies here: changing 3 to 4 raises the event, and assigning 4
                ' again does not.
                If (Me.pNumberOfRecordsAddedField.Equals(value) <> true) Then
                    Me.pNumberOfRecordsAddedField = value
                    Me.RaisePropertyChanged("pNumberOfRecordsAdded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pNumberOfRecordsChanged() As Integer
            Get
                Return Me.pNumberOfRecordsChangedField
            End Get
            Set
                If (Me.pNumberOfRecordsChangedField.Equals(value) <> true) Then
                    Me.pNumberOfRecordsChangedField = value
                    Me.RaisePropertyChanged("pNumberOfRecordsChanged")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply carrying one file's name and its raw bytes. The serializer writes a Byte array as
    ''' base64 text, so the XML is about four thirds of the content's size: 3 bytes become 4
    ''' characters and 300 bytes become 400.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileToClient_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileToCl"& _ 
        "ient.NModels")>  _
    Public Class FileToClient_Response
        Inherits BrireTix.ref.nl.dalnora.net.Response
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pFileContent() As Byte()
            Get
                Return Me.pFileContentField
            End Get
            Set
                ' The check is array identity. Changing bytes inside the current array raises
                ' nothing, while assigning a new array does, even with identical contents.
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
            Set
                ' Strings are compared by reference here too, so equal text held in a different
                ' instance raises the event again.
                If (Object.ReferenceEquals(Me.pFileNameField, value) <> true) Then
                    Me.pFileNameField = value
                    Me.RaisePropertyChanged("pFileName")
                End If
            End Set
        End Property
    End Class
End Namespace
