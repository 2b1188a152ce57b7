' Declares the client-side contract for a SOAP service, along with a serializable copy of the ODBC
' column-type enumeration for use in data contracts. IIndex lists the remote operations. A caller
' builds one request object, invokes the matching method through a channel or client created for
' this interface, and gets one response object back. OdbcType is serialized by member name under
' the data-contract namespace of System.Data.Odbc, so both ends must agree on those names. Both
' types carry GeneratedCodeAttribute, so regenerating them from the service description replaces
' any hand edits made here.
Namespace ref.nl.dalnora.net
    
    ''' <summary>
    ''' ConfigurationName is the key an endpoint entry in the application configuration uses to find
    ''' this contract. Namespace qualifies the XML of every message. Both have to match the values
    ''' the service publishes, or the service will not recognise the messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ref.nl.dalnora.net.IIndex", [Namespace]:="http://www.vendor.example/Mobile/")>  _
    Public Interface IIndex
        
        ''' <summary>
        ''' Every operation here has the same shape: one request object in, one response object out.
        ''' Action names the SOAP action the service dispatches on, and ReplyAction the action
        ''' expected on the reply, so editing either string on one side only breaks the pairing.
        ''' mIsAvailable alone uses the plain Request and Response types instead of a dedicated
        ''' pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mIsAvailable", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mIsAvailableResponse")>  _
        Function mIsAvailable(ByVal iRequest As Request) As Response
        
        ''' <summary>
        ''' The Agent operations form delete, get and save groups for print devices, print
        ''' templates, weigh devices and settings. Each has its own request and response types, so
        ''' changing one operation's payload leaves the others untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentDeletePrintDevice", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentDeletePrintDeviceResponse")>  _
        Function mAgentDeletePrintDevice(ByVal iRequest As AgentDeletePrintDevice_Request) As AgentDeletePrintDevice_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentDeletePrintTemplate", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentDeletePrintTemplateResponse")>  _
        Function mAgentDeletePrintTemplate(ByVal iRequest As AgentDeletePrintTemplate_Request) As AgentDeletePrintTemplate_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentDeleteWeighDevice", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentDeleteWeighDeviceResponse")>  _
        Function mAgentDeleteWeighDevice(ByVal iRequest As AgentDeleteWeighDevice_Request) As AgentDeleteWeighDevice_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetAbout", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetAboutResponse")>  _
        Function mAgentGetAbout(ByVal iRequest As AgentGetAbout_Request) As AgentGetAbout_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetClients", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetClientsResponse")>  _
        Function mAgentGetClients(ByVal iRequest As AgentGetClients_Request) As AgentGetClients_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetPrintDevices", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetPrintDevicesResponse")>  _
        Function mAgentGetPrintDevices(ByVal iRequest As AgentGetPrintDevices_Request) As AgentGetPrintDevices_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetPrintTemplates", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetPrintTemplatesResponse")>  _
        Function mAgentGetPrintTemplates(ByVal iRequest As AgentGetPrintTemplates_Request) As AgentGetPrintTemplates_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetRequests", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetRequestsResponse")>  _
        Function mAgentGetRequests(ByVal iRequest As AgentGetRequests_Request) As AgentGetRequests_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetSettings", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetSettingsResponse")>  _
        Function mAgentGetSettings(ByVal iRequest As AgentGetSettings_Request) As AgentGetSettings_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetWeighDevices", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetWeighDevicesResponse")>  _
        Function mAgentGetWeighDevices(ByVal iRequest As AgentGetWeighDevices_Request) As AgentGetWeighDevices_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentSavePrintDevice", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentSavePrintDeviceResponse")>  _
        Function mAgentSavePrintDevice(ByVal iRequest As AgentSavePrintDevice_Request) As AgentSavePrintDevice_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentSavePrintTemplate", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentSavePrintTemplateResponse")>  _
        Function mAgentSavePrintTemplate(ByVal iRequest As AgentSavePrintTemplate_Request) As AgentSavePrintTemplate_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentSaveSettings", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentSaveSettingsResponse")>  _
        Function mAgentSaveSettings(ByVal iRequest As AgentSaveSettings_Request) As AgentSaveSettings_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentSaveWeighDevice", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentSaveWeighDeviceResponse")>  _
        Function mAgentSaveWeighDevice(ByVal iRequest As AgentSaveWeighDevice_Request) As AgentSaveWeighDevice_Response
        
        ''' <summary>
        ''' mAgentGetDatabases is declared after the save operations. Declaration order has no
        ''' effect on dispatch, which goes by the Action string alone, so operations can be
        ''' reordered freely.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mAgentGetDatabases", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mAgentGetDatabasesResponse")>  _
        Function mAgentGetDatabases(ByVal iRequest As AgentGetDatabases_Request) As AgentGetDatabases_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mFileInfo", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mFileInfoResponse")>  _
        Function mFileInfo(ByVal iRequest As FileInfo_Request) As FileInfo_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mFileList", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mFileListResponse")>  _
        Function mFileList(ByVal iRequest As FileList_Request) As FileList_Response
        
        ''' <summary>
        ''' mFileToClient and mFileToServer each use a single request-reply exchange. Whatever
        ''' content is moved has to fit in one request object going up or one response object coming
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mFileToClient", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mFileToClientResponse")>  _
        Function mFileToClient(ByVal iRequest As FileToClient_Request) As FileToClient_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mFileToServer", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mFileToServerResponse")>  _
        Function mFileToServer(ByVal iRequest As FileToServer_Request) As FileToServer_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mPrintJob", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mPrintJobResponse")>  _
        Function mPrintJob(ByVal iRequest As PrintJob_Request) As PrintJob_Response
        
        ''' <summary>
        ''' mSessionClose and mSessionOpen are ordinary request-reply operations. Their attributes
        ''' set only Action and ReplyAction, so any link between an open and a later close has to be
        ''' carried in the request and response payloads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mSessionClose", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mSessionCloseResponse")>  _
        Function mSessionClose(ByVal iRequest As SessionClose_Request) As SessionClose_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mSessionOpen", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mSessionOpenResponse")>  _
        Function mSessionOpen(ByVal iRequest As SessionOpen_Request) As SessionOpen_Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mWeighMeasurement", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mWeighMeasurementResponse")>  _
        Function mWeighMeasurement(ByVal iRequest As WeighMeasurement_Request) As WeighMeasurement_Response
        
        ''' <summary>
        ''' Like every method in this contract, the call is synchronous from the caller's side. It
        ''' returns only once the response object has arrived, and otherwise a communication or
        ''' fault exception is thrown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Mobile/IIndex/mDatabaseExecute", ReplyAction:="http://www.vendor.example/Mobile/IIndex/mDatabaseExecuteResponse")>  _
        Function mDatabaseExecute(ByVal iRequest As DatabaseExecute_Request) As DatabaseExecute_Response
        
    End Interface
    
    ''' <summary>
    ''' Name and Namespace fix the XML type name the serializer reads and writes. They match the
    ''' data-contract name derived from the CLR enum System.Data.Odbc.OdbcType, so a value
    ''' serialized from that type on the other side deserializes into this enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OdbcType", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Odbc")>  _
    Public Enum OdbcType As Integer
        
        ''' <summary>
        ''' EnumMemberAttribute without a Value serializes the member by name, so BigInt goes on the
        ''' wire as the text BigInt, not the number 1. Renaming a member therefore breaks
        ''' compatibility, while the numbers only matter inside this program. No member is 0, so a
        ''' field of this type left at its default value matches no member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BigInt = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Binary = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Bit = 3
        
        ''' <summary>
        ''' The brackets escape a Visual Basic keyword. The member's name is still Char, and that
        ''' plain name is what the serializer writes; the same holds for Decimal, Double and Date
        ''' below.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Char] = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DateTime = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Decimal] = 6
        
        ''' <summary>
        ''' Numeric is a separate member from Decimal, with its own name and number. A value sent as
        ''' Numeric never arrives as Decimal, even though the two sit next to each other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Numeric = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Double] = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Image = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Int = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NChar = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NText = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NVarChar = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Real = 14
        
        ''' <summary>
        ''' The numbering is consecutive with no gaps, 1 through 24, in the same order as
        ''' System.Data.Odbc.OdbcType. A direct integer cast between the two enums therefore keeps
        ''' its meaning, for example 15 is UniqueIdentifier in both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UniqueIdentifier = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SmallDateTime = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SmallInt = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Text = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Timestamp = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TinyInt = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VarBinary = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VarChar = 22
        
        ''' <summary>
        ''' Date and Time come last as 23 and 24. A member inserted anywhere above them would shift
        ''' every later number and break integer casts, although the serialized names would stay
        ''' valid.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Date] = 23
        
        ''' <summary>
        ''' An integer outside 1 to 24 cast to this enum is not a defined member. The data-contract
        ''' serializer rejects such a value with an exception instead of sending the number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Time = 24
    End Enum
    
End Namespace
