Option Strict Off
Option Explicit On

' Service contract behind AIMWebServiceClient (AimServiceRefence.vb), written from the client.
Namespace ref.ie.gov.agriculture.iuat.aimws

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://service.aim.agriculture.gov.ie/", ConfigurationName:="ref.ie.gov.agriculture.iuat.aimws.AIMWebService")>  _
    Public Interface AIMWebService

        ''' <summary>
        ''' Every request goes through this one operation. It uses an empty SOAP action, and
        ''' ReplyAction "*" accepts a reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function serviceProcessor(ByVal request As serviceProcessorRequest) As serviceProcessorResponse

        ''' <summary>
        ''' Task-returning form of serviceProcessor. WCF treats a method named with an Async suffix
        ''' plus a matching synchronous method as a single operation, so both use the same request
        ''' and response messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function serviceProcessorAsync(ByVal request As serviceProcessorRequest) As System.Threading.Tasks.Task(Of serviceProcessorResponse)

    End Interface

End Namespace
