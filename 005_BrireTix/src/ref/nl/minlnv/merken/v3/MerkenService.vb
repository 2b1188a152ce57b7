Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.merken.v3

    ''' <summary>
    ''' Service contract for the tag type lookup. The client below builds its channel from this
    ''' interface. ConfigurationName is the contract name that an endpoint entry in application
    ''' configuration must give for the parameterless client constructor to find it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/merkenWS_v3_0", ConfigurationName:="ref.nl.minlnv.merken.v3.MerkenService")>  _
    Public Interface MerkenService
        
        ''' <summary>
        ''' Action "" sends an empty SOAP action, and ReplyAction "*" accepts a reply whatever
        ''' action it carries. XmlSerializerFormat makes XmlSerializer, not DataContractSerializer,
        ''' shape the body, and SupportFaults lets fault details be read the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenMerktypen(ByVal request As raadplegenMerktypenRequest) As raadplegenMerktypenResponse
    End Interface

    ''' <summary>
    ''' Wrapped message: the body holds one raadplegenMerktypen element in no namespace, and the
    ''' merktypenRequest element sits inside it in the types namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenMerktypen", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenMerktypenRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
        Public merktypenRequest As merktypenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal merktypenRequest As merktypenRequestType)
            MyBase.New
            Me.merktypenRequest = merktypenRequest
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenMerktypenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenMerktypenResponse
        
        ''' <summary>
        ''' Left Nothing when the reply carries no merktypenResponse element inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
        Public merktypenResponse As merktypenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal merktypenResponse As merktypenResponseType)
            MyBase.New
            Me.merktypenResponse = merktypenResponse
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class MerkenServiceClient
        Inherits System.ServiceModel.ClientBase(Of MerkenService)
        Implements MerkenService
        
        ''' <summary>
        ''' Reads binding and address from the configuration entry that matches the contract's
        ''' ConfigurationName.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the binding and address directly, so this route needs no configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_merken_v3_MerkenService_raadplegenMerktypen(ByVal request As raadplegenMerktypenRequest) As raadplegenMerktypenResponse Implements MerkenService.raadplegenMerktypen
            Return MyBase.Channel.raadplegenMerktypen(request)
        End Function
        
        ''' <summary>
        ''' Convenience call: it wraps the payload, sends it through the interface implementation
        ''' above and hands back only the inner response, so callers never touch the message
        ''' classes.
        ''' </summary>
        Public Function raadplegenMerktypen(ByVal merktypenRequest As merktypenRequestType) As merktypenResponseType
            Dim inValue As raadplegenMerktypenRequest = New raadplegenMerktypenRequest()
            inValue.merktypenRequest = merktypenRequest
            Dim retVal As raadplegenMerktypenResponse = CType(Me,MerkenService).raadplegenMerktypen(inValue)
            ' Nothing when the reply lacks the merktypenResponse element; callers must check
            ' before reading its members.
            Return retVal.merktypenResponse
        End Function
    End Class
End Namespace
