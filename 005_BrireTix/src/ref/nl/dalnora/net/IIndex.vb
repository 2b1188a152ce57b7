' Declares the WCF service contract that a client proxy or channel uses to call the service. Every
' operation takes one request object and returns one response object, and it blocks until the
' reply arrives. No operation carries XmlSerializerFormat, so WCF's default data contract
' serializer shapes each message. That is why enums such as OdbcType carry DataContract
' attributes. The contract itself fixes no order of calls, so any sequencing is left to the
' service.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.CodeDom.Compiler

Namespace ref.nl.Dalnora.net
    
    ''' <summary>
    ''' ConfigurationName is the literal string that an endpoint's contract setting in configuration
    ''' must match. Because it is spelled out here, moving or renaming the interface leaves it
    ''' unchanged. The Namespace prefixes every Action and ReplyAction below.
    ''' </summary>
    <GeneratedCode("System.ServiceModel", "4.0.0.0"),  _
     ServiceContract([Namespace]:="http://www.dalnora.nl/BRIGHT-Mobile/", ConfigurationName:="ref.nl.dalnora.net.IIndex")>  _
    Public Interface IIndex
        
        ''' <summary>
        ''' Action is the contract namespace, then IIndex/, then the method name, and ReplyAction is
        ''' that same string with Response appended. The service dispatches on these strings, so
        ''' they must stay equal to the server's even if the VB method is renamed. Name is not set,
        ''' so the method name also becomes the operation element in the message body, and renaming
        ''' the method changes the wire format.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mIsAvailable", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mIsAvailableResponse")>  _
        Function mIsAvailable(ByVal iRequest As IsAvailable_Request) As IsAvailable_Response
        
        ''' <summary>
        ''' No FaultContract is declared on any operation, so an error reported by the service
        ''' reaches the caller as a plain FaultException, and a broken channel shows up as a
        ''' CommunicationException.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeletePrintDevice", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeletePrintDeviceResponse")>  _
        Function mAgentDeletePrintDevice(ByVal iRequest As AgentDeletePrintDevice_Request) As AgentDeletePrintDevice_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeletePrintTemplate", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeletePrintTemplateResponse")>  _
        Function mAgentDeletePrintTemplate(ByVal iRequest As AgentDeletePrintTemplate_Request) As AgentDeletePrintTemplate_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeleteWeighDevice", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentDeleteWeighDeviceResponse")>  _
        Function mAgentDeleteWeighDevice(ByVal iRequest As AgentDeleteWeighDevice_Request) As AgentDeleteWeighDevice_Response
        
        ''' <summary>
        ''' Each operation has its own request and response classes, and the serializer maps each
        ''' one by its own contract name. Reusing one class for two operations would change the
        ''' message shape the service expects.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetAbout", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetAboutResponse")>  _
        Function mAgentGetAbout(ByVal iRequest As AgentGetAbout_Request) As AgentGetAbout_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetClients", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetClientsResponse")>  _
        Function mAgentGetClients(ByVal iRequest As AgentGetClients_Request) As AgentGetClients_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetPrintDevices", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetPrintDevicesResponse")>  _
        Function mAgentGetPrintDevices(ByVal iRequest As AgentGetPrintDevices_Request) As AgentGetPrintDevices_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetPrintTemplates", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetPrintTemplatesResponse")>  _
        Function mAgentGetPrintTemplates(ByVal iRequest As AgentGetPrintTemplates_Request) As AgentGetPrintTemplates_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetRequests", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetRequestsResponse")>  _
        Function mAgentGetRequests(ByVal iRequest As AgentGetRequests_Request) As AgentGetRequests_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetSettings", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetSettingsResponse")>  _
        Function mAgentGetSettings(ByVal iRequest As AgentGetSettings_Request) As AgentGetSettings_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetWeighDevices", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetWeighDevicesResponse")>  _
        Function mAgentGetWeighDevices(ByVal iRequest As AgentGetWeighDevices_Request) As AgentGetWeighDevices_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSavePrintDevice", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSavePrintDeviceResponse")>  _
        Function mAgentSavePrintDevice(ByVal iRequest As AgentSavePrintDevice_Request) As AgentSavePrintDevice_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSavePrintTemplate", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSavePrintTemplateResponse")>  _
        Function mAgentSavePrintTemplate(ByVal iRequest As AgentSavePrintTemplate_Request) As AgentSavePrintTemplate_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSaveSettings", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSaveSettingsResponse")>  _
        Function mAgentSaveSettings(ByVal iRequest As AgentSaveSettings_Request) As AgentSaveSettings_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSaveWeighDevice", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentSaveWeighDeviceResponse")>  _
        Function mAgentSaveWeighDevice(ByVal iRequest As AgentSaveWeighDevice_Request) As AgentSaveWeighDevice_Response
        
        ''' <summary>
        ''' WCF selects the operation by its Action, so where a declaration sits in the interface
        ''' has no effect, and a new operation can be added anywhere.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetDatabases", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mAgentGetDatabasesResponse")>  _
        Function mAgentGetDatabases(ByVal iRequest As AgentGetDatabases_Request) As AgentGetDatabases_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileInfo", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileInfoResponse")>  _
        Function mFileInfo(ByVal iRequest As FileInfo_Request) As FileInfo_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileList", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileListResponse")>  _
        Function mFileList(ByVal iRequest As FileList_Request) As FileList_Response
        
        ''' <summary>
        ''' mFileToClient and mFileToServer are ordinary request/response calls, so each file
        ''' payload is bound by the binding's message size quotas like any other message.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileToClient", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileToClientResponse")>  _
        Function mFileToClient(ByVal iRequest As FileToClient_Request) As FileToClient_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileToServer", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mFileToServerResponse")>  _
        Function mFileToServer(ByVal iRequest As FileToServer_Request) As FileToServer_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mPrintJob", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mPrintJobResponse")>  _
        Function mPrintJob(ByVal iRequest As PrintJob_Request) As PrintJob_Response
        
        ''' <summary>
        ''' IsInitiating and IsTerminating keep their defaults here and on mSessionOpen. WCF
        ''' therefore neither requires mSessionOpen before other calls nor closes the channel after
        ''' mSessionClose, and any such rule lives in the service.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mSessionClose", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mSessionCloseResponse")>  _
        Function mSessionClose(ByVal iRequest As SessionClose_Request) As SessionClose_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mSessionOpen", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mSessionOpenResponse")>  _
        Function mSessionOpen(ByVal iRequest As SessionOpen_Request) As SessionOpen_Response
        
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mWeighMeasurement", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mWeighMeasurementResponse")>  _
        Function mWeighMeasurement(ByVal iRequest As WeighMeasurement_Request) As WeighMeasurement_Response
        
        ''' <summary>
        ''' Like every operation here, this one is synchronous. The contract has no Async
        ''' counterparts, so a caller that must not block has to run the call on its own task or
        ''' thread.
        ''' </summary>
        <OperationContract(Action:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mDatabaseExecute", ReplyAction:="http://www.dalnora.nl/BRIGHT-Mobile/IIndex/mDatabaseExecuteResponse")>  _
        Function mDatabaseExecute(ByVal iRequest As DatabaseExecute_Request) As DatabaseExecute_Response
        
    End Interface
    
End Namespace
