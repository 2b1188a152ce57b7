Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dieren.v3

    ''' <summary>
    ''' Contract for the service in the dierenWS_v3_0 namespace. ConfigurationName is the name an
    ''' endpoint entry in configuration uses to select this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/dierenWS_v3_0", ConfigurationName:="ref.nl.minlnv.dieren.v3.DierenService")>  _
    Public Interface DierenService
        
        ''' <summary>
        ''' Wrapped call: the body is a raadplegenDieren element holding one dierenRequest, and the
        ''' reply is read from a raadplegenDierenResponse element holding dierenResponse. Action ""
        ''' sends an empty SOAPAction, and ReplyAction "*" accepts any reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDieren(ByVal request As raadplegenDierenRequest) As raadplegenDierenResponse
        
        ''' <summary>
        ''' Task form of raadplegenDieren. WCF treats it as the same operation, so its Action and
        ''' ReplyAction stay equal to those of the synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDierenAsync(ByVal request As raadplegenDierenRequest) As System.Threading.Tasks.Task(Of raadplegenDierenResponse)
        
        ''' <summary>
        ''' Lookup of details for one animal, sent inside a raadplegenDierDetails wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDierDetails(ByVal request As raadplegenDierDetailsRequest) As raadplegenDierDetailsResponse
        
        ''' <summary>
        ''' Task form of raadplegenDierDetails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDierDetailsAsync(ByVal request As raadplegenDierDetailsRequest) As System.Threading.Tasks.Task(Of raadplegenDierDetailsResponse)
    End Interface

    ''' <summary>
    ''' IsWrapped:=true with an empty WrapperNamespace puts the raadplegenDieren element in no
    ''' namespace, while its child sits in dieren_v3_0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDieren", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDierenRequest
        
        ''' <summary>
        ''' Element named dierenRequest after the field. The namespace is given both to the body
        ''' member and to XmlElement, and both name dieren_v3_0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
        Public dierenRequest As dierenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request reference unchecked.
        ''' </summary>
        Public Sub New(ByVal dierenRequest As dierenRequestType)
            MyBase.New
            Me.dierenRequest = dierenRequest
        End Sub
    End Class

    ''' <summary>
    ''' The reply's outer element is expected as raadplegenDierenResponse with no namespace, and
    ''' dierenResponse is looked for inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDierenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDierenResponse
        
        ''' <summary>
        ''' Read from the dierenResponse child element in the dieren_v3_0 namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
        Public dierenResponse As dierenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dierenResponse As dierenResponseType)
            MyBase.New
            Me.dierenResponse = dierenResponse
        End Sub
    End Class

    ''' <summary>
    ''' Wrapper element raadplegenDierDetails, again in no namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDierDetails", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDierDetailsRequest
        
        ''' <summary>
        ''' Child element named dierDetailsRequest after the field, in dieren_v3_0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
        Public dierDetailsRequest As dierDetailsRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dierDetailsRequest As dierDetailsRequestType)
            MyBase.New
            ' Stores the request reference unchecked.
            Me.dierDetailsRequest = dierDetailsRequest
        End Sub
    End Class
End Namespace
