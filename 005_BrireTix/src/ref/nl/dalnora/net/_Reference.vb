' Defines the data-contract types that DataContractSerializer maps to and from XML: reply types
' derived from Response, and standalone item types that those replies carry in arrays. The
' SessionClose, PrintJob, FileToServer, AgentDeletePrintDevice and AgentDeleteWeighDevice replies
' add no members of their own. The settings and session-open replies add scalar values, and the
' requests, clients, print-devices and weigh-devices replies each add one array of item objects.
' Every property setter follows one pattern: it compares the old value with the new one, stores
' the new value only when they differ, and then raises PropertyChanged with the property's name.
' Deserialization fills objects through these setters, so any value that differs from a field's
' zero default fires the event once on a freshly read object.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' Because this reply declares no members, its XML body holds only what Response contributes.
    ''' The DataContract Name and Namespace must match the peer's contract text exactly, or
    ''' DataContractSerializer will not map the incoming element to this type. DebuggerStepThrough
    ''' makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SessionClose_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NSessionClose.NModels")>  _
    Public Class SessionClose_Response
        Inherits Response
        
    End Class
    
    ''' <summary>
    ''' A single key, type and value entry. It inherits Object rather than Response, so it declares
    ''' its own ExtensionData, PropertyChanged event and RaisePropertyChanged helper instead of
    ''' sharing the reply base class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrintJob_Request_PrintJobArgument", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NPrintJob.NModels.NRequestItems"),  _
     System.Serializable()>  _
    Public Class PrintJob_Request_PrintJobArgument
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps unknown XML content out of the [Serializable] formatter path.
        ''' Extension data therefore survives a DataContractSerializer round trip but is dropped
        ''' when the object is serialized as a binary graph.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field deserialize without error,
        ''' leaving the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pKeyField As String
        
        ''' <summary>
        ''' An unset enum field holds the enum's zero value, which may or may not be a named member
        ''' of EPrintJobArgument.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pTypeField As EPrintJobArgument
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pValueField As String
        
        ''' <summary>
        ''' On read, DataContractSerializer stores here any elements it does not recognise for this
        ''' contract, and it writes them back on the next write, so content the peer added is not
        ''' lost. This setter raises no PropertyChanged, unlike the data properties.
        ''' Browsable(false) hides the property from designer property grids.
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
        ''' With no Name given, the XML element is called pKey. With no Order given, the serializer
        ''' writes this type's members alphabetically: pKey, pType, pValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pKey() As String
            Get
                Return Me.pKeyField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a second String
                ' instance that also reads "A" over a stored "A" still stores it and raises the
                ' event. Assigning Nothing over Nothing does neither.
                If (Object.ReferenceEquals(Me.pKeyField, value) <> true) Then
                    Me.pKeyField = value
                    Me.RaisePropertyChanged("pKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pType() As EPrintJobArgument
            Get
                Return Me.pTypeField
            End Get
            Set
                ' Enum values are compared with Equals, which compares their numeric value, so
                ' reassigning the current member is a no-op with no event.
                If (Me.pTypeField.Equals(value) <> true) Then
                    Me.pTypeField = value
                    Me.RaisePropertyChanged("pType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pValue() As String
            Get
                Return Me.pValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pValueField, value) <> true) Then
                    Me.pValueField = value
                    Me.RaisePropertyChanged("pValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter, after the field is already updated. A
        ''' handler that reads the property therefore sees the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check.
        ''' Protected access lets derived classes raise the event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the other empty replies, this type carries only what Response defines. It exists so the
    ''' serializer can match this contract name and namespace to a distinct .NET type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrintJob_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NPrintJob.NModels"),  _
     System.Serializable()>  _
    Public Class PrintJob_Response
        Inherits Response
        
    End Class
    
    ''' <summary>
    ''' An empty reply whose body is whatever Response defines. Renaming the contract Name or
    ''' Namespace would stop this type from matching the peer's XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileToServer_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NFileToServer.NModels"),  _
     System.Serializable()>  _
    Public Class FileToServer_Response
        Inherits Response
        
    End Class
    
    ''' <summary>
    ''' Carries settings values. RaisePropertyChanged is not declared here, so its setters use the
    ''' member inherited from Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetSettings_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetSettings.NModels"),  _
     System.Serializable()>  _
    Public Class AgentGetSettings_Response
        Inherits Response
        
        ''' <summary>
        ''' Like every OptionalField here, this is tolerated when it is absent from a formatter
        ''' stream and then stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToClientField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDirectoryToServerField As String
        
        ''' <summary>
        ''' The port arrives as text and is stored unparsed. Callers must convert it, for example
        ''' with Integer.Parse("8080") giving 8080, and must handle text that is not numeric. This
        ''' differs from the device items, whose pPort is already an Integer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingPortField As String
        
        ''' <summary>
        ''' Stored as String rather than Boolean, so whatever text the peer sends is kept verbatim.
        ''' Interpreting it is left to the caller.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pHostingSSLField As String
        
        ''' <summary>
        ''' DataContractSerializer does not run constructors, so when the element is missing this
        ''' stays at False, the Boolean default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pLogEnabledField As Boolean
        
        ''' <summary>
        ''' The directory paths pass through unchanged. Nothing here checks that they exist or are
        ''' well formed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDirectoryToClient() As String
            Get
                Return Me.pDirectoryToClientField
            End Get
            Set
                ' This uses the same reference comparison as the other string setters, so a
                ' content-equal but distinct string still raises pDirectoryToClient.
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
                ' Comparing by reference means that reading "8080" twice from two messages into
                ' the same object raises the event both times, because each read yields a new
                ' String instance.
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
        
        ''' <summary>
        ''' Appears in XML as pLogEnabled. Alphabetical member ordering puts it last among this
        ''' type's members, after any members of Response.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pLogEnabled() As Boolean
            Get
                Return Me.pLogEnabledField
            End Get
            Set
                ' Boolean Equals example: on a freshly read object the field is False, so setting
                ' False raises nothing, setting True raises once, and setting True again raises
                ' nothing.
                If (Me.pLogEnabledField.Equals(value) <> true) Then
                    Me.pLogEnabledField = value
                    Me.RaisePropertyChanged("pLogEnabled")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of the AgentGetRequests reply. It stands alone like the other item types, with its
    ''' own extension data and change event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetRequests_Response_Request", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetRequests.NModels.NResponse"),  _
     System.Serializable()>  _
    Public Class AgentGetRequests_Response_Request
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds an ERequestAction value. An absent element leaves the enum's zero value, so
        ''' callers cannot tell "not sent" from a zero member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pActionField As ERequestAction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pCommentField As String
        
        ''' <summary>
        ''' An unset Date is Date.MinValue, which callers can test to detect a missing timestamp.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDateTimeField As Date
        
        ''' <summary>
        ''' The identifier is kept as a String, not a Guid, so no format check happens when it is
        ''' read or assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGUIDField As String
        
        ''' <summary>
        ''' Defaults to 0 when absent, so 0 cannot be told apart from "not sent".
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
        
        ''' <summary>
        ''' XML member order for this type is alphabetical: pAction, pComment, pDateTime, pGUID,
        ''' pSerialno. Reordering the properties in source does not change the wire order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pAction() As ERequestAction
            Get
                Return Me.pActionField
            End Get
            Set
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
                ' Date.Equals compares only ticks and ignores Kind. Assigning a Utc value with the
                ' same ticks as a stored Local value raises nothing and keeps the old Kind.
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
                ' Integer Equals example: a fresh object holds 0. Setting 0 raises nothing,
                ' setting 5 stores it and raises pSerialno, and setting 5 again is skipped.
                If (Me.pSerialnoField.Equals(value) <> true) Then
                    Me.pSerialnoField = value
                    Me.RaisePropertyChanged("pSerialno")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the list of requests. Each array element is an
    ''' AgentGetRequests_Response_Request, serialized in array order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetRequests_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetRequests.NModels"),  _
     System.Serializable()>  _
    Public Class AgentGetRequests_Response
        Inherits Response
        
        ''' <summary>
        ''' The field stays Nothing when the element is absent from the XML. Callers should handle
        ''' both Nothing and a zero-length array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pRequestsField() As AgentGetRequests_Response_Request
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pRequests() As AgentGetRequests_Response_Request()
            Get
                Return Me.pRequestsField
            End Get
            Set
                ' Arrays are compared by reference. Replacing or editing elements inside the
                ' current array raises no event; only assigning a different array instance does.
                If (Object.ReferenceEquals(Me.pRequestsField, value) <> true) Then
                    Me.pRequestsField = value
                    Me.RaisePropertyChanged("pRequests")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One client entry in the AgentGetClients reply. Its members are all strings apart from the
    ''' pLastRequest Date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetClients_Response_Client", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetClients.NModels.NResponse"),  _
     System.Serializable()>  _
    Public Class AgentGetClients_Response_Client
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDealerField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pLastRequestField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pLicenseField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pProductField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pVersionField As String
        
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
        ''' Serialized first under alphabetical ordering: pDealer, pLastRequest, pLicense, pProduct,
        ''' pVersion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pDealer() As String
            Get
                Return Me.pDealerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pDealerField, value) <> true) Then
                    Me.pDealerField = value
                    Me.RaisePropertyChanged("pDealer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pLastRequest() As Date
            Get
                Return Me.pLastRequestField
            End Get
            Set
                ' The same ticks-only Date comparison as pDateTime applies, so a Kind-only change
                ' is ignored.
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
                If (Object.ReferenceEquals(Me.pProductField, value) <> true) Then
                    Me.pProductField = value
                    Me.RaisePropertyChanged("pProduct")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' pVersion is kept as free text. No parsing or comparison of version parts happens here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pVersion() As String
            Get
                Return Me.pVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pVersionField, value) <> true) Then
                    Me.pVersionField = value
                    Me.RaisePropertyChanged("pVersion")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One print-device entry. It has the same five members as the weigh-device item, but
    ''' pBrightCode is typed EPrintDevice here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintDevices_Response_PrintDevice", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetPrintDevices.NModels.NResponseItems"),  _
     System.Serializable()>  _
    Public Class AgentGetPrintDevices_Response_PrintDevice
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pAddressField As String
        
        ''' <summary>
        ''' The enum's zero value is what an absent element leaves behind.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pBrightCodeField As EPrintDevice
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' Any Int32 is stored, including negative values or values above 65535. No port-range
        ''' check is made here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPortField As Integer
        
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
        ''' The address is kept as text, with no validation of its form.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set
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
                ' The enum value is compared numerically, so only a real change of device code
                ' raises pBrightCode.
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
                ' Port 0 is the default, so setting 0 on a fresh object raises nothing.
                If (Me.pPortField.Equals(value) <> true) Then
                    Me.pPortField = value
                    Me.RaisePropertyChanged("pPort")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply listing print devices. Array elements keep their order from the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetPrintDevices_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetPrintDevices.NModels"),  _
     System.Serializable()>  _
    Public Class AgentGetPrintDevices_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the element is absent; an empty array is possible when the element is
        ''' present but has no children.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPrintDevicesField() As AgentGetPrintDevices_Response_PrintDevice
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pPrintDevices() As AgentGetPrintDevices_Response_PrintDevice()
            Get
                Return Me.pPrintDevicesField
            End Get
            Set
                ' Changing an element's properties fires that element's own PropertyChanged, not
                ' this one. This event fires only when the array reference itself is replaced.
                If (Object.ReferenceEquals(Me.pPrintDevicesField, value) <> true) Then
                    Me.pPrintDevicesField = value
                    Me.RaisePropertyChanged("pPrintDevices")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply. Success or failure of the delete can only be carried by members of Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeletePrintDevice_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentDeletePrintDevice.NModels"),  _
     System.Serializable()>  _
    Public Class AgentDeletePrintDevice_Response
        Inherits Response
        
    End Class
    
    ''' <summary>
    ''' Carries two identifiers as strings. Nothing in this type checks their format or that both
    ''' are present.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SessionOpen_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NSessionOpen.NModels"),  _
     System.Serializable()>  _
    Public Class SessionOpen_Response
        Inherits Response
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientGUIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pSessionGUIDField As String
        
        ''' <summary>
        ''' Element name pClientGUID; under alphabetical ordering it comes before pSessionGUID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClientGUID() As String
            Get
                Return Me.pClientGUIDField
            End Get
            Set
                ' A null-to-null assignment is skipped, but any new String instance, even one with
                ' equal text, raises the event.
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
                If (Object.ReferenceEquals(Me.pSessionGUIDField, value) <> true) Then
                    Me.pSessionGUIDField = value
                    Me.RaisePropertyChanged("pSessionGUID")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One weigh-device entry. It mirrors the print-device item member for member, except that
    ''' pBrightCode is an EWeighDevice.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetWeighDevices_Response_WeighDevice", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetWeighDevices.NModels.NResponseItems"),  _
     System.Serializable()>  _
    Public Class AgentGetWeighDevices_Response_WeighDevice
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pAddressField As String
        
        ''' <summary>
        ''' An absent element leaves the enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pBrightCodeField As EWeighDevice
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pGuidField As String
        
        ''' <summary>
        ''' An unchecked Int32 that defaults to 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pPortField As Integer
        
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
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set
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
            Set
                ' Numeric enum comparison, so reassigning the current device code raises nothing.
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
                ' The Integer Equals check skips unchanged ports, the same as for print devices.
                If (Me.pPortField.Equals(value) <> true) Then
                    Me.pPortField = value
                    Me.RaisePropertyChanged("pPort")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply listing weigh devices in the order they arrive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetWeighDevices_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetWeighDevices.NModels"),  _
     System.Serializable()>  _
    Public Class AgentGetWeighDevices_Response
        Inherits Response
        
        ''' <summary>
        ''' Can be Nothing when the element is missing, so check before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pWeighDevicesField() As AgentGetWeighDevices_Response_WeighDevice
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pWeighDevices() As AgentGetWeighDevices_Response_WeighDevice()
            Get
                Return Me.pWeighDevicesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.pWeighDevicesField, value) <> true) Then
                    Me.pWeighDevicesField = value
                    Me.RaisePropertyChanged("pWeighDevices")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply for the weigh-device delete; its body is only what Response defines.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentDeleteWeighDevice_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentDeleteWeighDevice.NModels"),  _
     System.Serializable()>  _
    Public Class AgentDeleteWeighDevice_Response
        Inherits Response
        
    End Class
    
    ''' <summary>
    ''' Reply listing clients. Each element is an AgentGetClients_Response_Client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AgentGetClients_Response", [Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NAction"& _ 
        "s.NAgentGetClients.NModels"),  _
     System.Serializable()>  _
    Public Class AgentGetClients_Response
        Inherits Response
        
        ''' <summary>
        ''' Nothing when the element is absent from the XML.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private pClientsField() As AgentGetClients_Response_Client
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property pClients() As AgentGetClients_Response_Client()
            Get
                Return Me.pClientsField
            End Get
            Set
                ' The comparison is by reference, so an in-place edit of the array does not raise
                ' pClients.
                If (Object.ReferenceEquals(Me.pClientsField, value) <> true) Then
                    Me.pClientsField = value
                    Me.RaisePropertyChanged("pClients")
                End If
            End Set
        End Property
    End Class
    
End Namespace
