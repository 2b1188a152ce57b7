' Declares the request data contracts a client sends for device, settings, print template, file,
' session, availability and database actions. Each contract's Name and Namespace are what a
' data-contract serializer matches against the receiving side. The top-level requests inherit a
' shared Request base and call its RaisePropertyChanged, while the print job argument and the
' database action base implement INotifyPropertyChanged and IExtensibleDataObject themselves.
' Every data-member setter raises PropertyChanged only when its comparison finds a difference:
' strings and arrays are compared by reference identity, and value types, enums and nullables by
' Equals. The three database action kinds derive from one base registered through KnownType, and
' the session close and availability requests add no members to their base.
Namespace ref.nl.Dalnora.net


#Region "AgentSaveWeighDevice"
#Region "Request"
''' <summary>
'''Class holding the data to save a weigh device.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentSaveWeighDevice.NModels", Name:="AgentSaveWeighDevice_Request")> _
Partial Public Class AgentSaveWeighDevice_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' Backing store for pAddress. OptionalField lets a field-based formatter, which the
    ''' Serializable attribute allows, read a stream that lacks this field instead of failing. The
    ''' data-contract serializer reads and writes the DataMember properties below instead, so
    ''' renaming this field affects only the field-based path and not the XML contract.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pAddressField As String

    ''' <summary>
    ''' Holds the device kind as an enum. Until the setter runs it keeps the enum's zero value, and
    ''' the serializer still writes that value because the DataMember attribute does not suppress
    ''' default values.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pBrightCodeField As BrireTix.ref.nl.Dalnora.net.EWeighDevice

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDescriptionField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pGuidField As String

    ''' <summary>
    ''' The port is an Integer that defaults to 0 when never assigned. No range check is applied
    ''' here, so any Integer, including a negative number, is stored and sent exactly as given.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pPortField As Integer

    '''<summary>
    '''The ip address of the weigh device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pAddress() As String
        Get
            ' Returns the stored string itself, so reading the property never raises an event and
            ' never allocates.
            Return Me.pAddressField
        End Get
        Set(ByVal value As String)
            ' ReferenceEquals makes this an identity test. Assigning the same string instance
            ' again raises nothing, but a separately built string with the same characters, such
            ' as one rebuilt from user input, counts as a change and raises PropertyChanged.
            ' Nothing compared with Nothing is equal, so clearing an address that is already empty
            ' raises no event.
            If (Object.ReferenceEquals(Me.pAddressField, value) <> True) Then
                Me.pAddressField = value
                ' RaisePropertyChanged is inherited from the Request base. It runs only after the
                ' field has been updated, so a handler that reads pAddress during the event
                ' already sees the new value.
                Me.RaisePropertyChanged("pAddress")
            End If
        End Set
    End Property

    '''<summary>
    '''The type of weigh device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pBrightCode() As BrireTix.ref.nl.Dalnora.net.EWeighDevice
        Get
            Return Me.pBrightCodeField
        End Get
        Set(ByVal value As BrireTix.ref.nl.Dalnora.net.EWeighDevice)
            ' An enum is a value type, so Equals compares the underlying value. Setting the same
            ' member twice raises an event only the first time, and only if it differs from the
            ' current value.
            If (Me.pBrightCodeField.Equals(value) <> True) Then
                Me.pBrightCodeField = value
                Me.RaisePropertyChanged("pBrightCode")
            End If
        End Set
    End Property

    '''<summary>
    '''The description of the weigh device (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDescription() As String
        Get
            Return Me.pDescriptionField
        End Get
        Set(ByVal value As String)
            ' An empty string and Nothing are different references, so switching between them
            ' raises an event even though both leave the optional description blank.
            If (Object.ReferenceEquals(Me.pDescriptionField, value) <> True) Then
                Me.pDescriptionField = value
                Me.RaisePropertyChanged("pDescription")
            End If
        End Set
    End Property

    '''<summary>
    '''Unique guid to identify the weigh device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pGuid() As String
        Get
            Return Me.pGuidField
        End Get
        Set(ByVal value As String)
            ' The identifier is kept as text rather than System.Guid, so no format check happens
            ' here. The same identifier written with different letter case is a different string
            ' and raises an event.
            If (Object.ReferenceEquals(Me.pGuidField, value) <> True) Then
                Me.pGuidField = value
                Me.RaisePropertyChanged("pGuid")
            End If
        End Set
    End Property

    '''<summary>
    '''The port of the weigh device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pPort() As Integer
        Get
            Return Me.pPortField
        End Get
        Set(ByVal value As Integer)
            ' Integer.Equals compares by value. Setting 0 on a fresh instance raises nothing
            ' because the field already holds 0, while setting 9100 raises one event and setting
            ' 9100 again raises none.
            If (Me.pPortField.Equals(value) <> True) Then
                Me.pPortField = value
                Me.RaisePropertyChanged("pPort")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "AgentSaveSettings"
#Region "Request"
''' <summary>
'''Class holding the settings for the framework.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentSaveSettin" & _
                    "gs.NModels", Name:="AgentSaveSettings_Request")> _
Partial Public Class AgentSaveSettings_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' Fields of the settings request. All five carry OptionalField, so a field-based stream that
    ''' lacks any of them still deserializes, leaving Nothing or False in that field.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDirectoryToClientField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDirectoryToServerField As String

    ''' <summary>
    ''' The hosting port is stored as a String, unlike the Integer port of the device requests. A
    ''' value such as "8080" passes through unparsed, and empty or non-numeric text is not rejected
    ''' here.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pHostingPortField As String

    ''' <summary>
    ''' This flag and pLogEnabledField both default to False, so a request built without setting
    ''' them sends False for SSL and for logging.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pHostingSslField As Boolean

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pLogEnabledField As Boolean

    '''<summary>
    '''The directory on the client for uploading files to the server. Used as default in dialogs
    '''(optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDirectoryToClient() As String
        Get
            Return Me.pDirectoryToClientField
        End Get
        Set(ByVal value As String)
            ' Directory paths are compared by reference, not as paths. A trailing separator or a
            ' change of case produces a new string that raises an event even when it names the
            ' same directory.
            If (Object.ReferenceEquals(Me.pDirectoryToClientField, value) <> True) Then
                Me.pDirectoryToClientField = value
                Me.RaisePropertyChanged("pDirectoryToClient")
            End If
        End Set
    End Property

    '''<summary>
    '''The directory on the server that is available for download to the client.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDirectoryToServer() As String
        Get
            Return Me.pDirectoryToServerField
        End Get
        Set(ByVal value As String)
            ' Same identity test as the client directory. Assigning the identical instance is
            ' silent, while any newly built string raises PropertyChanged with the name
            ' pDirectoryToServer.
            If (Object.ReferenceEquals(Me.pDirectoryToServerField, value) <> True) Then
                Me.pDirectoryToServerField = value
                Me.RaisePropertyChanged("pDirectoryToServer")
            End If
        End Set
    End Property

    '''<summary>
    '''The port that is used by the framework for tcp connections.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pHostingPort() As String
        Get
            Return Me.pHostingPortField
        End Get
        Set(ByVal value As String)
            ' The port text follows the string rule: a different instance raises an event even
            ' when it holds the same digits as the current value.
            If (Object.ReferenceEquals(Me.pHostingPortField, value) <> True) Then
                Me.pHostingPortField = value
                Me.RaisePropertyChanged("pHostingPort")
            End If
        End Set
    End Property

    '''<summary>
    '''Indicates if the framework should use SSL for tcp connections.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pHostingSsl() As Boolean
        Get
            Return Me.pHostingSslField
        End Get
        Set(ByVal value As Boolean)
            ' Boolean.Equals compares values. Toggling to True and then back to False raises two
            ' events, and assigning the current value raises none.
            If (Me.pHostingSslField.Equals(value) <> True) Then
                Me.pHostingSslField = value
                Me.RaisePropertyChanged("pHostingSsl")
            End If
        End Set
    End Property

    '''<summary>
    '''Indicates if the framework can write to the log.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pLogEnabled() As Boolean
        Get
            Return Me.pLogEnabledField
        End Get
        Set(ByVal value As Boolean)
            ' The logging flag follows the same value comparison, so only a real True or False
            ' change reaches the PropertyChanged handlers.
            If (Me.pLogEnabledField.Equals(value) <> True) Then
                Me.pLogEnabledField = value
                Me.RaisePropertyChanged("pLogEnabled")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "AgentSavePrintTemplate"
#Region "Request"
''' <summary>
'''Class to save a template to the server.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentSavePrint" & _
                    "Template.NModels", Name:="AgentSavePrintTemplate_Request")> _
Partial Public Class AgentSavePrintTemplate_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDescriptionField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pGuidField As String

    ''' <summary>
    ''' The template is kept as raw bytes. The base64 form named in the summary is how the
    ''' data-contract serializer writes a Byte array in XML, so callers assign the decoded bytes and
    ''' never base64 text.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pTemplateField() As Byte

    '''<summary>
    '''The description of the template (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDescription() As String
        Get
            Return Me.pDescriptionField
        End Get
        Set(ByVal value As String)
            ' The description of a template follows the same reference rule as the device
            ' descriptions: Nothing and an empty string count as different values.
            If (Object.ReferenceEquals(Me.pDescriptionField, value) <> True) Then
                Me.pDescriptionField = value
                Me.RaisePropertyChanged("pDescription")
            End If
        End Set
    End Property

    '''<summary>
    '''Unique guid to identify the template.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pGuid() As String
        Get
            Return Me.pGuidField
        End Get
        Set(ByVal value As String)
            ' The template identifier is plain text. Nothing here checks that it is unique or well
            ' formed before the request is serialized.
            If (Object.ReferenceEquals(Me.pGuidField, value) <> True) Then
                Me.pGuidField = value
                Me.RaisePropertyChanged("pGuid")
            End If
        End Set
    End Property

    '''<summary>
    '''The template in base64 format.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pTemplate() As Byte()
        Get
            ' Returns the stored array itself, not a copy. A caller that edits the array's
            ' elements changes this request's content without any PropertyChanged event.
            Return Me.pTemplateField
        End Get
        Set(ByVal value() As Byte)
            ' Only a new array instance counts as a change. Replacing bytes inside the current
            ' array is invisible to this comparison, so assign a fresh array when observers must
            ' be told.
            If (Object.ReferenceEquals(Me.pTemplateField, value) <> True) Then
                Me.pTemplateField = value
                Me.RaisePropertyChanged("pTemplate")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "AgentSavePrintDevice"
#Region "Request"
''' <summary>
'''Class holding the data to save a print device.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentSavePrintD" & _
                    "evice.NModels", Name:="AgentSavePrintDevice_Request")> _
Partial Public Class AgentSavePrintDevice_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' Backing fields mirror those of the weigh device request one for one, except that the device
    ''' kind uses the print device enum.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pAddressField As String

    ''' <summary>
    ''' This field uses the print device enum, not the weigh device enum. The two request classes
    ''' therefore cannot share a device-kind value without converting it, even though their other
    ''' four members match in name and type.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pBrightCodeField As BrireTix.ref.nl.Dalnora.net.EPrintDevice

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDescriptionField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pGuidField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pPortField As Integer

    '''<summary>
    '''The ip address of the print device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pAddress() As String
        Get
            Return Me.pAddressField
        End Get
        Set(ByVal value As String)
            ' Reference comparison, as in the weigh device request: a rebuilt address string with
            ' equal text still raises PropertyChanged.
            If (Object.ReferenceEquals(Me.pAddressField, value) <> True) Then
                Me.pAddressField = value
                Me.RaisePropertyChanged("pAddress")
            End If
        End Set
    End Property

    '''<summary>
    '''The type of print device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pBrightCode() As BrireTix.ref.nl.Dalnora.net.EPrintDevice
        Get
            Return Me.pBrightCodeField
        End Get
        Set(ByVal value As BrireTix.ref.nl.Dalnora.net.EPrintDevice)
            ' The enum is compared by value, so reassigning the same print device kind raises
            ' nothing.
            If (Me.pBrightCodeField.Equals(value) <> True) Then
                Me.pBrightCodeField = value
                Me.RaisePropertyChanged("pBrightCode")
            End If
        End Set
    End Property

    '''<summary>
    '''The description of the print device (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDescription() As String
        Get
            Return Me.pDescriptionField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.pDescriptionField, value) <> True) Then
                Me.pDescriptionField = value
                Me.RaisePropertyChanged("pDescription")
            End If
        End Set
    End Property

    '''<summary>
    '''Unique guid to identify the print device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pGuid() As String
        Get
            Return Me.pGuidField
        End Get
        Set(ByVal value As String)
            ' As in the other requests, this identifier is stored unvalidated, and only a
            ' different string instance triggers the event.
            If (Object.ReferenceEquals(Me.pGuidField, value) <> True) Then
                Me.pGuidField = value
                Me.RaisePropertyChanged("pGuid")
            End If
        End Set
    End Property

    '''<summary>
    '''The port of the print device.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pPort() As Integer
        Get
            Return Me.pPortField
        End Get
        Set(ByVal value As Integer)
            ' Value comparison on the Integer port: setting 0 on a new instance is silent because
            ' 0 is already the default.
            If (Me.pPortField.Equals(value) <> True) Then
                Me.pPortField = value
                Me.RaisePropertyChanged("pPort")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "SessionClose"
#Region "Request"
''' <summary>
'''All the information needed to perform a SessionClose.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NSessionClose" & _
                    ".NModels", Name:="SessionClose_Request")> _
Partial Public Class SessionClose_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request
End Class
#End Region
#End Region

#Region "FileToServer"
#Region "Request"
''' <summary>
'''All the data needed to save a file to the server.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileToServer.N" & _
                    "Models", Name:="FileToServer_Request")> _
Partial Public Class FileToServer_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' File bytes sent to the peer. The whole content is a single member of one request, so the
    ''' array length directly sets the size of the serialized message, which grows further when
    ''' written as base64.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pFileContentField() As Byte

    ''' <summary>
    ''' Holds only a name, with no directory part. Any path handling happens outside this class.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pFileNameField As String

    '''<summary>
    '''The file in base64 format.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pFileContent() As Byte()
        Get
            ' Hands back the same array that was assigned, so the bytes stay shared with whichever
            ' caller supplied or read them.
            Return Me.pFileContentField
        End Get
        Set(ByVal value() As Byte)
            ' Assigning a new array raises PropertyChanged, while filling or changing the current
            ' array in place does not.
            If (Object.ReferenceEquals(Me.pFileContentField, value) <> True) Then
                Me.pFileContentField = value
                Me.RaisePropertyChanged("pFileContent")
            End If
        End Set
    End Property

    '''<summary>
    '''The file name of the file.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pFileName() As String
        Get
            Return Me.pFileNameField
        End Get
        Set(ByVal value As String)
            ' The file name is compared by identity, so the event fires for any new string
            ' instance, even one with unchanged text.
            If (Object.ReferenceEquals(Me.pFileNameField, value) <> True) Then
                Me.pFileNameField = value
                Me.RaisePropertyChanged("pFileName")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "FileToClient"
#Region "Request"
''' <summary>
'''All the data needed to send a file to the client.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileToClient.N" & _
                    "Models", Name:="FileToClient_Request")> _
Partial Public Class FileToClient_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' The only member of this request. The summary requires a name known on the server side, and
    ''' nothing in this class checks that before sending.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pFileNameField As String

    '''<summary>
    '''The filename of the file that has to be sent to the client. Must be specified on the server.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pFileName() As String
        Get
            Return Me.pFileNameField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.pFileNameField, value) <> True) Then
                Me.pFileNameField = value
                Me.RaisePropertyChanged("pFileName")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "FileList"
#Region "Request"
''' <summary>
'''File list request.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NFileList.NMode" & _
                    "ls", Name:="FileList_Request")> _
Partial Public Class FileList_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' Direction enum without a summary. A request that never sets it sends the enum's zero value,
    ''' so set the direction explicitly whenever that default is not the one wanted.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pFileDirectionField As EFileDirection

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pFileDirection() As EFileDirection
        Get
            Return Me.pFileDirectionField
        End Get
        Set(ByVal value As EFileDirection)
            ' Enum value comparison: assigning the current direction again raises no event.
            If (Me.pFileDirectionField.Equals(value) <> True) Then
                Me.pFileDirectionField = value
                Me.RaisePropertyChanged("pFileDirection")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "AgentDeletePrintTemplate"
#Region "Request"
''' <summary>
'''Class to delete a template from the server.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NAgentDeletePrin" & _
                    "tTemplate.NModels", Name:="AgentDeletePrintTemplate_Request")> _
Partial Public Class AgentDeletePrintTemplate_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request

    ''' <summary>
    ''' The template identifier is carried as a string rather than System.Guid, so no format
    ''' validation happens before the request is serialized.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pPrintTemplateGuidField As String

    '''<summary>
    '''Unique guid to identify the print template.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pPrintTemplateGuid() As String
        Get
            Return Me.pPrintTemplateGuidField
        End Get
        Set(ByVal value As String)
            ' Standard reference test: Nothing to Nothing is silent, and any new string instance
            ' raises pPrintTemplateGuid.
            If (Object.ReferenceEquals(Me.pPrintTemplateGuidField, value) <> True) Then
                Me.pPrintTemplateGuidField = value
                Me.RaisePropertyChanged("pPrintTemplateGuid")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "PrintJob"
#Region "Request"
#Region "Models/Request_PrintJobArgument"
''' <summary>
'''Describes the arguments that are available to the print job.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NPrintJob.NMode" & _
                    "ls.NRequestItems", Name:="PrintJob_Request_PrintJobArgument")> _
Partial Public Class PrintJob_Request_PrintJobArgument
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' ExtensionDataObject collects XML members that the data-contract serializer meets but this
    ''' class does not declare, and writes them back when the object is serialized again.
    ''' NonSerialized keeps it out of field-based formatting, so that path drops those unknown
    ''' members.
    ''' </summary>
    <Global.System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' Key, type and value together describe one argument. The value is always stored as text,
    ''' whatever pType holds, because this class performs no conversion.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pKeyField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pTypeField As EPrintJobArgument

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pValueField As String

    ''' <summary>
    ''' Implements IExtensibleDataObject. The data-contract serializer fills this during
    ''' deserialization, and the setter stores the object without a change test or PropertyChanged
    ''' event.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pKey() As String
        Get
            Return Me.pKeyField
        End Get
        Set(ByVal value As String)
            ' Reference comparison on the key: an equal key held in a different string instance
            ' still raises an event.
            If (Object.ReferenceEquals(Me.pKeyField, value) <> True) Then
                Me.pKeyField = value
                Me.RaisePropertyChanged("pKey")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pType() As EPrintJobArgument
        Get
            Return Me.pTypeField
        End Get
        Set(ByVal value As EPrintJobArgument)
            ' The argument type enum is compared by value, so reassigning the same type is silent.
            If (Me.pTypeField.Equals(value) <> True) Then
                Me.pTypeField = value
                Me.RaisePropertyChanged("pType")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pValue() As String
        Get
            Return Me.pValueField
        End Get
        Set(ByVal value As String)
            ' The value text follows the string identity rule. Switching between Nothing and an
            ' empty string raises an event.
            If (Object.ReferenceEquals(Me.pValueField, value) <> True) Then
                Me.pValueField = value
                Me.RaisePropertyChanged("pValue")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This class has no base class besides Object, so it declares its own PropertyChanged event to
    ''' satisfy INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that derived classes could raise the event too. In this file only this class's
    ''' own setters call it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so the setters work on an instance
        ' that nobody observes. Handlers run synchronously on the setter's thread before the
        ' setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
#End Region
#End Region
#End Region

#Region "DatabaseExecute"
#Region "Request"
#Region "Models/BaseAction"
''' <summary>
'''Defines one action to be executed.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute" & _
                    ".NModels.NRequest", Name:="DatabaseExecute_Request_BaseAction"), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedure)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionTableToServer)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionTableToClient))> _
Partial Public Class DatabaseExecute_Request_BaseAction
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Unknown XML members of any action kind are kept here. Because the subclasses inherit this
    ''' field, a stored procedure or table action also round-trips members it does not declare.
    ''' </summary>
    <Global.System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' The action identifier is a System.Guid value. The setter compares it with Guid.Equals, so
    ''' assigning the same identifier again, even from a separately parsed Guid, raises nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pActionIdField As System.Guid

    ''' <summary>
    ''' The action type is a separate member from the runtime subclass. Nothing here keeps it
    ''' consistent with whether the object is a stored procedure, table-to-server or table-to-client
    ''' action, so set both together.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pActionTypeField As EActionType

    ''' <summary>
    ''' Serializer bookkeeping shared by all three action subclasses. It is set without a change
    ''' test and never raises PropertyChanged.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pActionId() As System.Guid
        Get
            Return Me.pActionIdField
        End Get
        Set(ByVal value As System.Guid)
            If (Me.pActionIdField.Equals(value) <> True) Then
                Me.pActionIdField = value
                Me.RaisePropertyChanged("pActionId")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pActionType() As EActionType
        Get
            Return Me.pActionTypeField
        End Get
        Set(ByVal value As EActionType)
            ' Enum value comparison: only a different action type triggers pActionType.
            If (Me.pActionTypeField.Equals(value) <> True) Then
                Me.pActionTypeField = value
                Me.RaisePropertyChanged("pActionType")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The three action subclasses declare no event of their own. Their setters call the Protected
    ''' raiser below, so a handler on this event also sees changes to the subclass members.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that the DatabaseExecute subclasses report their own property names through
    ''' this class's single event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always the instance whose setter ran, which may be a subclass object, so
        ' handlers can tell which action changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
#End Region
''' <summary>
'''Defines an action to execute a stored procedure.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute" & _
                    ".NModels.NRequest", Name:="DatabaseExecute_Request_ActionStoredProcedure")> _
Partial Public Class DatabaseExecute_Request_ActionStoredProcedure
    Inherits BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_BaseAction

    ''' <summary>
    ''' The arguments are an array of argument objects. An empty array and Nothing are distinct
    ''' values: the serializer writes the first as an empty element and the second as a nil element.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pArgumentsField() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pStoredProcedureNameField As String

    '''<summary>
    '''The arguments to pass to the stored procedure.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pArguments() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument()
        Get
            ' Returns the live array, so changes made to its elements through this reference
            ' modify the action directly.
            Return Me.pArgumentsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_ActionStoredProcedureArgument)
            ' Replacing one element inside the current array raises no PropertyChanged. Assign a
            ' new array when observers need to be told.
            If (Object.ReferenceEquals(Me.pArgumentsField, value) <> True) Then
                Me.pArgumentsField = value
                Me.RaisePropertyChanged("pArguments")
            End If
        End Set
    End Property

    '''<summary>
    '''The name of the stored procedure to execute.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pStoredProcedureName() As String
        Get
            Return Me.pStoredProcedureNameField
        End Get
        Set(ByVal value As String)
            ' The procedure name is sent exactly as assigned. This class does not trim, quote or
            ' validate it.
            If (Object.ReferenceEquals(Me.pStoredProcedureNameField, value) <> True) Then
                Me.pStoredProcedureNameField = value
                Me.RaisePropertyChanged("pStoredProcedureName")
            End If
        End Set
    End Property
End Class
''' <summary>
'''Defines an action to insert a table in the database.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute" & _
                    ".NModels.NRequest", Name:="DatabaseExecute_Request_ActionTableToServer")> _
Partial Public Class DatabaseExecute_Request_ActionTableToServer
    Inherits BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_BaseAction

    ''' <summary>
    ''' Column definitions for the rows below. Nothing in this class checks that each row fits these
    ''' columns or that the array is non-empty.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pColumnsField() As BrireTix.ref.nl.Dalnora.net.TableColumn

    ''' <summary>
    ''' Independent of pDeleteRowsYNField. This class accepts both flags set to True at once and
    ''' does not reject any combination.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDeleteBeforeAddYNField As Boolean

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pDeleteRowsYNField As Boolean

    ''' <summary>
    ''' Rows are held as one array, so the whole row set travels inside a single action and its size
    ''' grows with the data.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pRowsField() As BrireTix.ref.nl.Dalnora.net.TableRow

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pTableNameField As String

    ''' <summary>
    ''' An optional set of unique columns, kept as an array separate from pColumns. The class
    ''' neither requires it to be a subset of pColumns nor copies entries between the two.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pUniqueColumnsField() As BrireTix.ref.nl.Dalnora.net.TableColumn

    '''<summary>
    '''The table column definitions.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pColumns() As BrireTix.ref.nl.Dalnora.net.TableColumn()
        Get
            Return Me.pColumnsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.TableColumn)
            ' Reference test on the array: assigning the array already held is silent, and any new
            ' array raises pColumns.
            If (Object.ReferenceEquals(Me.pColumnsField, value) <> True) Then
                Me.pColumnsField = value
                Me.RaisePropertyChanged("pColumns")
            End If
        End Set
    End Property

    '''<summary>
    '''If true then all the rows in the table will be deleted before any new rows are being added
    '''(optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDeleteBeforeAddYN() As Boolean
        Get
            Return Me.pDeleteBeforeAddYNField
        End Get
        Set(ByVal value As Boolean)
            ' Boolean value comparison: only a real change of the flag raises pDeleteBeforeAddYN.
            If (Me.pDeleteBeforeAddYNField.Equals(value) <> True) Then
                Me.pDeleteBeforeAddYNField = value
                Me.RaisePropertyChanged("pDeleteBeforeAddYN")
            End If
        End Set
    End Property

    '''<summary>
    '''If true rows within the table will be deleted instead of inserting or updating. The rows to be
    '''removed are defined in the column with the IsPrimaryKey parameter.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pDeleteRowsYN() As Boolean
        Get
            Return Me.pDeleteRowsYNField
        End Get
        Set(ByVal value As Boolean)
            ' Same value comparison for the delete flag, so setting False on a fresh action raises
            ' nothing.
            If (Me.pDeleteRowsYNField.Equals(value) <> True) Then
                Me.pDeleteRowsYNField = value
                Me.RaisePropertyChanged("pDeleteRowsYN")
            End If
        End Set
    End Property

    '''<summary>
    '''The rows to be send to the server.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pRows() As BrireTix.ref.nl.Dalnora.net.TableRow()
        Get
            Return Me.pRowsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.TableRow)
            ' A new rows array raises an event. Adding or changing rows inside the current array
            ' does not.
            If (Object.ReferenceEquals(Me.pRowsField, value) <> True) Then
                Me.pRowsField = value
                Me.RaisePropertyChanged("pRows")
            End If
        End Set
    End Property

    '''<summary>
    '''The name of the table.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pTableName() As String
        Get
            Return Me.pTableNameField
        End Get
        Set(ByVal value As String)
            ' The table name is passed through as given. Any identity change of the string raises
            ' pTableName.
            If (Object.ReferenceEquals(Me.pTableNameField, value) <> True) Then
                Me.pTableNameField = value
                Me.RaisePropertyChanged("pTableName")
            End If
        End Set
    End Property

    '''<summary>
    '''The unique column definitions (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pUniqueColumns() As BrireTix.ref.nl.Dalnora.net.TableColumn()
        Get
            Return Me.pUniqueColumnsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.TableColumn)
            ' Setting Nothing when no unique columns were assigned is silent, because Nothing
            ' compared with Nothing is equal.
            If (Object.ReferenceEquals(Me.pUniqueColumnsField, value) <> True) Then
                Me.pUniqueColumnsField = value
                Me.RaisePropertyChanged("pUniqueColumns")
            End If
        End Set
    End Property
End Class
''' <summary>
'''Defines an action to return a table from the database.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NDatabaseExecute" & _
                    ".NModels.NRequest", Name:="DatabaseExecute_Request_ActionTableToClient")> _
Partial Public Class DatabaseExecute_Request_ActionTableToClient
    Inherits BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_BaseAction

    ''' <summary>
    ''' Optional column list for the returned table. Nothing and an empty array remain distinct
    ''' values on the wire.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pColumnsField() As BrireTix.ref.nl.Dalnora.net.TableColumn

    ''' <summary>
    ''' Nullable so the limit can be left unset. Nothing, -1 and a positive limit are three
    ''' different values here, and Nothing is written as a nil element rather than left out, because
    ''' the DataMember does not suppress defaults.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pMaxNumberOfRecordsField As System.Nullable(Of Integer)

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pTableNameField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>
    Private pWhereConditionsField() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_WhereCondition

    '''<summary>
    '''The table column definitions to be returned (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pColumns() As BrireTix.ref.nl.Dalnora.net.TableColumn()
        Get
            Return Me.pColumnsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.TableColumn)
            If (Object.ReferenceEquals(Me.pColumnsField, value) <> True) Then
                Me.pColumnsField = value
                Me.RaisePropertyChanged("pColumns")
            End If
        End Set
    End Property

    '''<summary>
    '''The maximum number of records that should be returned. When set to -1 then all records will be
    '''returned (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pMaxNumberOfRecords() As System.Nullable(Of Integer)
        Get
            ' Returns the Nullable as it stands, so callers must test HasValue before reading
            ' Value when no limit was set.
            Return Me.pMaxNumberOfRecordsField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and otherwise compares the
            ' values. Changing from Nothing to -1 raises an event and setting -1 again raises
            ' none; assigning 0 to an unset field also raises, because an empty nullable is not
            ' equal to 0.
            If (Me.pMaxNumberOfRecordsField.Equals(value) <> True) Then
                Me.pMaxNumberOfRecordsField = value
                Me.RaisePropertyChanged("pMaxNumberOfRecords")
            End If
        End Set
    End Property

    '''<summary>
    '''The name of the table.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pTableName() As String
        Get
            Return Me.pTableNameField
        End Get
        Set(ByVal value As String)
            ' The table name uses the string identity rule shared by every text member in this
            ' file.
            If (Object.ReferenceEquals(Me.pTableNameField, value) <> True) Then
                Me.pTableNameField = value
                Me.RaisePropertyChanged("pTableName")
            End If
        End Set
    End Property

    '''<summary>
    '''The where conditions for the query (optional).
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property pWhereConditions() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_WhereCondition()
        Get
            ' Returns the live conditions array, so editing its elements changes the query
            ' conditions without raising PropertyChanged.
            Return Me.pWhereConditionsField
        End Get
        Set(ByVal value() As BrireTix.ref.nl.Dalnora.net.DatabaseExecute_Request_WhereCondition)
            ' An array of where conditions, where Nothing and an empty array are distinct values.
            ' Only a new array reference raises pWhereConditions.
            If (Object.ReferenceEquals(Me.pWhereConditionsField, value) <> True) Then
                Me.pWhereConditionsField = value
                Me.RaisePropertyChanged("pWhereConditions")
            End If
        End Set
    End Property
End Class
#End Region
#End Region

#Region "IsAvailable"
#Region "Request"
''' <summary>
'''All the information needed to perform an IsAvailable action.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library.NActions.NIsAvailable.NM" & _
                    "odels", Name:="IsAvailable_Request")> _
Partial Public Class IsAvailable_Request
    Inherits BrireTix.ref.nl.Dalnora.net.Request
End Class
#End Region
#End Region

End Namespace
