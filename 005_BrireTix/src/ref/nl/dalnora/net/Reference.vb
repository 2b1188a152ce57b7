' Holds the data contract classes for replies read from and written to a remote service through
' the data contract serializer. Response is the base reply with a code, exception text, message
' and state; the reply classes shown, including IsAvailable_Response with no members of its own,
' inherit it, and the KnownType list on Response lets the serializer turn a payload declared as
' Response into one of those subclasses. Print devices, weigh devices, settings and
' stored-procedure action results travel as nested members or arrays of other contract classes.
' Each root class stores members the contract does not define in ExtensionData so they survive a
' read and write round trip. Every property setter shown raises PropertyChanged only when the
' stored value differs from the new one, and subclasses report through the base class's
' RaisePropertyChanged.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ref.nl.Dalnora.net
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintDevices_Response_PrintDevice", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NA"& _ 
        "gentGetPrintDevices.NModels.NResponseItems"),  _
     System.SerializableAttribute()>  _
    Public Class AgentGetPrintDevices_Response_PrintDevice
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Through IExtensibleDataObject, the data contract serializer puts elements it cannot map
        ''' to a member here on read and writes them back out on write. NonSerialized keeps the
        ''' field out of the SerializableAttribute formatters, so that path drops any unknown
        ''' members.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a SerializableAttribute stream that lacks this field still
        ''' deserialize, leaving the string Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pAddressField As String
        
        ''' <summary>
        ''' As an enum field, it holds the enum's zero value when the payload omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pBrightCodeField As EPrintDevice
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Left at 0 when the payload has no port, so a caller cannot tell a missing port from an
        ''' explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPortField As Integer
        
        ''' <summary>
        ''' Only the serializer is expected to assign this, and the setter raises no
        ''' PropertyChanged, unlike the data members below.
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
        ''' DataMember without a Name uses the property name as the element name, so renaming
        ''' pAddress changes the wire contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set
                ' Strings are compared by reference, not content, so assigning an equal string
                ' held in a different instance still counts as a change and raises the event;
                ' assigning Nothing over Nothing raises nothing.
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
            Set
                ' Enum values are compared by value, so assigning the current code again raises no
                ' event.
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
            Set
                ' Same reference test as pAddress: an equal but separate description string still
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
                ' pGuid is plain text, not a System.Guid, so no format check happens here and case
                ' or spacing differences are kept as sent.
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
            Set
                ' Value comparison on Integer: setting 9100 twice in a row raises pPort once.
                If (Me.pPortField.Equals(value) <> true) Then
                    Me.pPortField = value
                    Me.RaisePropertyChanged("pPort")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' If no handler is attached, RaiseEvent does nothing, so setters work on instances nobody
        ''' observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the property name as a string, so it must match the property's name exactly for
        ''' bound listeners to refresh the right value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintDevices_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NA"& _ 
        "gentGetPrintDevices.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class AgentGetPrintDevices_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the reply has no device list element, which differs from an empty array;
        ''' callers need to check for both before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintDevicesField() As AgentGetPrintDevices_Response_PrintDevice
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintDevices() As AgentGetPrintDevices_Response_PrintDevice()
            Get
                Return Me.pPrintDevicesField
            End Get
            Set
                ' The reference test only sees a new array; changing elements inside the current
                ' array raises no pPrintDevices notification. Raised through the inherited
                ' Response.RaisePropertyChanged, so listeners on the base event see it.
                If (Object.ReferenceEquals(Me.pPrintDevicesField, value) <> true) Then
                    Me.pPrintDevicesField = value
                    Me.RaisePropertyChanged("pPrintDevices")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NGe"& _ 
        "neral.NModels"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionOpen_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetAbout_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(WeighMeasurement_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetClients_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetRequests_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintTemplates_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetPrintDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetWeighDevices_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(IsAvailable_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeleteWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileInfo_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentGetDatabases_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveWeighDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSaveSettings_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentSavePrintDevice_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SessionClose_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToServer_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileToClient_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FileList_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AgentDeletePrintTemplate_Response)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintJob_Response)),  _
     System.SerializableAttribute()>  _
    Public Class Response
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The KnownType attributes on this class are what let a reply declared as Response arrive
        ''' as a concrete subclass; a new reply type missing from that list fails to deserialize
        ''' where Response is expected.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' pCode is kept as text and is not interpreted anywhere in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCodeField As String
        
        ''' <summary>
        ''' pException carries exception text only as a string; no exception object is rebuilt on
        ''' the receiving side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pMessageField As String
        
        ''' <summary>
        ''' EResponseState defaults to its zero member when the payload omits the state, so an
        ''' absent state reads the same as that member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pStateField As EResponseState
        
        ''' <summary>
        ''' Subclasses inherit this single ExtensionData, so unknown members from any reply type are
        ''' kept in the same place.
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
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                ' Reference comparison: a fresh string equal to the current code still raises
                ' pCode.
                If (Object.ReferenceEquals(Me.pCodeField, value) <> true) Then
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
                ' Same reference rule as pCode; Nothing replacing Nothing raises nothing.
                If (Object.ReferenceEquals(Me.pExceptionField, value) <> true) Then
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
                ' pMessage follows the same reference rule; a new string instance with the same
                ' text still raises pMessage.
                If (Object.ReferenceEquals(Me.pMessageField, value) <> true) Then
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
                ' Value comparison on the enum: assigning the current state again is silent.
                If (Me.pStateField.Equals(value) <> true) Then
                    Me.pStateField = value
                    Me.RaisePropertyChanged("pState")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' One event per instance serves both the base members and every subclass member, since
        ''' subclasses raise through the method below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the subclasses here can raise their own property names; for example,
        ''' AgentGetWeighDevices_Response reports pWeighDevices through this same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetWeighDevices_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NA"& _ 
        "gentGetWeighDevices.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class AgentGetWeighDevices_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the reply carries no weigh device element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeighDevicesField() As AgentGetWeighDevices_Response_WeighDevice
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeighDevices() As AgentGetWeighDevices_Response_WeighDevice()
            Get
                Return Me.pWeighDevicesField
            End Get
            Set
                ' Replacing the array raises pWeighDevices even if the new array has the same
                ' contents; editing the array in place raises nothing.
                If (Object.ReferenceEquals(Me.pWeighDevicesField, value) <> true) Then
                    Me.pWeighDevicesField = value
                    Me.RaisePropertyChanged("pWeighDevices")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetSettings_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NA"& _ 
        "gentGetSettings.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class AgentGetSettings_Response
        Inherits Response
        
        ''' <summary>
        ''' The settings reply carries its directory paths as raw strings; nothing here checks them
        ''' for validity or existence.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToClientField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToServerField As String
        
        ''' <summary>
        ''' The hosting port travels as text, so "8080" and " 8080" are different values and nothing
        ''' here parses or range-checks them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingPortField As String
        
        ''' <summary>
        ''' SSL setting is also text rather than Boolean; its interpretation is up to the reader.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingSSLField As String
        
        ''' <summary>
        ''' Defaults to False when absent, which reads the same as logging switched off.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pLogEnabledField As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDirectoryToClient() As String
            Get
                Return Me.pDirectoryToClientField
            End Get
            Set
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
            Set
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
            Set
                ' The reference comparison applies to the port string too, so a new "8080"
                ' instance replacing an existing "8080" raises pHostingPort.
                If (Object.ReferenceEquals(Me.pHostingPortField, value) <> true) Then
                    Me.pHostingPortField = value
                    Me.RaisePropertyChanged("pHostingPort")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pHostingSSL() As String
            Get
                Return Me.pHostingSSLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pHostingSSLField, value) <> true) Then
                    Me.pHostingSSLField = value
                    Me.RaisePropertyChanged("pHostingSSL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pLogEnabled() As Boolean
            Get
                Return Me.pLogEnabledField
            End Get
            Set
                ' Boolean value comparison: setting True over True raises no event.
                If (Me.pLogEnabledField.Equals(value) <> true) Then
                    Me.pLogEnabledField = value
                    Me.RaisePropertyChanged("pLogEnabled")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsAvailable_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NI"& _ 
        "sAvailable.NModels"),  _
     System.SerializableAttribute()>  _
    Public Class IsAvailable_Response
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_BaseAction", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NA"& _ 
        "ctions.NDatabaseExecute.NModels.NResponse"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionStoredProcedure)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToServer)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DatabaseExecute_Response_ActionTableToClient)),  _
     System.SerializableAttribute()>  _
    Public Class DatabaseExecute_Response_BaseAction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This action hierarchy keeps its own extension data, separate from Response's, because it
        ''' is a separate root class.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField: a stream without the id leaves the default Guid value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionIdField As System.Guid
        
        ''' <summary>
        ''' As in the other root classes, assignment here raises no property notification.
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
        ''' Shared by the three action subclasses listed in this class's KnownType attributes, so
        ''' every action reply carries this id.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pActionId() As System.Guid
            Get
                Return Me.pActionIdField
            End Get
            Set
                ' Guid.Equals compares value, so reassigning the same id is silent, unlike the
                ' reference test used for strings.
                If (Me.pActionIdField.Equals(value) <> true) Then
                    Me.pActionIdField = value
                    Me.RaisePropertyChanged("pActionId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses such as DatabaseExecute_Response_ActionStoredProcedure raise their changes
        ''' through this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Subclass setters call this with their own names, for example "pArguments".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseExecute_Response_ActionStoredProcedure", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NA"& _ 
        "ctions.NDatabaseExecute.NModels.NResponse"),  _
     System.SerializableAttribute()>  _
    Public Class DatabaseExecute_Response_ActionStoredProcedure
        Inherits DatabaseExecute_Response_BaseAction
        
        ''' <summary>
        ''' Nothing when the action reply has no argument list; an empty array means a list that was
        ''' sent with no items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pArgumentsField() As DatabaseExecute_Response_ActionStoredProcedureArgument
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pArguments() As DatabaseExecute_Response_ActionStoredProcedureArgument()
            Get
                Return Me.pArgumentsField
            End Get
            Set
                ' Reference test: a new array raises pArguments even when its elements match;
                ' changing an argument's own properties raises only that argument's events, if it
                ' raises any.
                If (Object.ReferenceEquals(Me.pArgumentsField, value) <> true) Then
                    Me.pArgumentsField = value
                    Me.RaisePropertyChanged("pArguments")
                End If
            End Set
        End Property
    End Class
End Namespace
