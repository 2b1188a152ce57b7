Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ServiceModel.Dispatcher
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace ref.nl.all4crv
    
    '''<remarks/>
    <GeneratedCode("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ws.crvholding.com/animal/", ConfigurationName:="ref.nl.all4crv.rsAnimalPortType")>  _
    Public Interface rsAnimalPortType
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="modifyAnimalManagement", ReplyAction:="*")>  _
        Function modifyAnimalManagement(ByVal request As modifyAnimalManagementRequest1) As modifyAnimalManagementResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="modifyAnimalManagement", ReplyAction:="*")>  _
        Function modifyAnimalManagementAsync(ByVal request As modifyAnimalManagementRequest1) As Task(Of modifyAnimalManagementResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="addPlannedDeparture", ReplyAction:="*")>  _
        Function addPlannedDeparture(ByVal request As addPlannedDepartureRequest1) As addPlannedDepartureResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="addPlannedDeparture", ReplyAction:="*")>  _
        Function addPlannedDepartureAsync(ByVal request As addPlannedDepartureRequest1) As Task(Of addPlannedDepartureResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="deletePlannedDeparture", ReplyAction:="*")>  _
        Function deletePlannedDeparture(ByVal request As deletePlannedDepartureRequest1) As deletePlannedDepartureResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="deletePlannedDeparture", ReplyAction:="*")>  _
        Function deletePlannedDepartureAsync(ByVal request As deletePlannedDepartureRequest1) As Task(Of deletePlannedDepartureResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="listPlannedDeparture", ReplyAction:="*")>  _
        Function listPlannedDeparture(ByVal request As listPlannedDepartureRequest1) As listPlannedDepartureResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="listPlannedDeparture", ReplyAction:="*")>  _
        Function listPlannedDepartureAsync(ByVal request As listPlannedDepartureRequest1) As Task(Of listPlannedDepartureResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="listFoodChainInformation", ReplyAction:="*")>  _
        Function listFoodChainInformation(ByVal request As listFoodChainInformationRequest1) As listFoodChainInformationResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="listFoodChainInformation", ReplyAction:="*")>  _
        Function listFoodChainInformationAsync(ByVal request As listFoodChainInformationRequest1) As Task(Of listFoodChainInformationResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="listPlannedArrival", ReplyAction:="*")>  _
        Function listPlannedArrival(ByVal request As listPlannedArrivalRequest1) As listPlannedArrivalResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="listPlannedArrival", ReplyAction:="*")>  _
        Function listPlannedArrivalAsync(ByVal request As listPlannedArrivalRequest1) As Task(Of listPlannedArrivalResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="modifyPlannedArrival", ReplyAction:="*")>  _
        Function modifyPlannedArrival(ByVal request As modifyPlannedArrivalRequest1) As modifyPlannedArrivalResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="modifyPlannedArrival", ReplyAction:="*")>  _
        Function modifyPlannedArrivalAsync(ByVal request As modifyPlannedArrivalRequest1) As Task(Of modifyPlannedArrivalResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="getAverageHerdWeight", ReplyAction:="*")>  _
        Function getAverageHerdWeight(ByVal request As getAverageHerdWeightRequest1) As getAverageHerdWeightResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="getAverageHerdWeight", ReplyAction:="*")>  _
        Function getAverageHerdWeightAsync(ByVal request As getAverageHerdWeightRequest1) As Task(Of getAverageHerdWeightResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="listHerdPedigree", ReplyAction:="*")>  _
        Function listHerdPedigree(ByVal request As listHerdPedigreeRequest1) As listHerdPedigreeResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="listHerdPedigree", ReplyAction:="*")>  _
        Function listHerdPedigreeAsync(ByVal request As listHerdPedigreeRequest1) As Task(Of listHerdPedigreeResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="addAnimalIndication", ReplyAction:="*")>  _
        Function addAnimalIndication(ByVal request As addAnimalIndicationRequest1) As addAnimalIndicationResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="addAnimalIndication", ReplyAction:="*")>  _
        Function addAnimalIndicationAsync(ByVal request As addAnimalIndicationRequest1) As Task(Of addAnimalIndicationResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="listAnimalIndication", ReplyAction:="*")>  _
        Function listAnimalIndication(ByVal request As listAnimalIndicationRequest1) As listAnimalIndicationResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="listAnimalIndication", ReplyAction:="*")>  _
        Function listAnimalIndicationAsync(ByVal request As listAnimalIndicationRequest1) As Task(Of listAnimalIndicationResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="modifyAnimalIndication", ReplyAction:="*")>  _
        Function modifyAnimalIndication(ByVal request As modifyAnimalIndicationRequest1) As modifyAnimalIndicationResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="modifyAnimalIndication", ReplyAction:="*")>  _
        Function modifyAnimalIndicationAsync(ByVal request As modifyAnimalIndicationRequest1) As Task(Of modifyAnimalIndicationResponse1)
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        <System.ServiceModel.OperationContractAttribute(Action:="getFoodChainInfoAvailable", ReplyAction:="*")>  _
        Function getFoodChainInfoAvailable(ByVal request As getFoodChainInfoAvailableRequest1) As getFoodChainInfoAvailableResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="getFoodChainInfoAvailable", ReplyAction:="*")>  _
        Function getFoodChainInfoAvailableAsync(ByVal request As getFoodChainInfoAvailableRequest1) As Task(Of getFoodChainInfoAvailableResponse1)
        
    End Interface
    
End Namespace
