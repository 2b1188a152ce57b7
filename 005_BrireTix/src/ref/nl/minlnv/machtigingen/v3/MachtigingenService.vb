Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.machtigingen.v3

    ''' <summary>
    ''' The service contract that ClientBase turns into a channel. Every operation takes one wrapper
    ''' message class and returns another. ConfigurationName is the contract name that an endpoint
    ''' in the application configuration must give for the parameterless client constructor to find
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/machtigingenWS_v3_0", ConfigurationName:="ref.nl.minlnv.machtigingen.v3.MachtigingenService")>  _
    Public Interface MachtigingenService
        
        ''' <summary>
        ''' Action "" sends the request with an empty SOAP action, and ReplyAction "*" accepts a
        ''' reply with any action. XmlSerializerFormat makes bodies go through XmlSerializer rather
        ''' than the data contract serializer, and SupportFaults lets it read fault details too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function rdplgnMEUBNWaarvoorGemachtigd(ByVal request As rdplgnMEUBNWaarvoorGemachtigdRequest) As rdplgnMEUBNWaarvoorGemachtigdResponse
        
        ''' <summary>
        ''' Same operation pattern as above. Request and reply bodies are the rdplnMachtigingen
        ''' wrapper classes further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function rdplnMachtigingen(ByVal request As rdplnMachtigingenRequest) As rdplnMachtigingenResponse
        
        ''' <summary>
        ''' Same pattern as the other operations, carrying the vastleggenMachtigingen wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenMachtigingen(ByVal request As vastleggenMachtigingenRequest) As vastleggenMachtigingenResponse
        
        ''' <summary>
        ''' Same pattern as the other operations, carrying the beeindigenMachtigingen wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function beeindigenMachtigingen(ByVal request As beeindigenMachtigingenRequest) As beeindigenMachtigingenResponse
    End Interface

    ''' <summary>
    ''' Wrapped message contract. The body becomes an element named rdplgnMEUBNWaarvoorGemachtigd
    ''' with no namespace, and the single body member sits inside it in the machtigingen types
    ''' namespace. The wrapper name and the inner member name differ in their prefix, so both have
    ''' to match what the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rdplgnMEUBNWaarvoorGemachtigd", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class rdplgnMEUBNWaarvoorGemachtigdRequest
        
        ''' <summary>
        ''' No Name is given, so the field name itself becomes the inner element name. Order 0 is
        ''' the only position, because the wrapper holds just this one member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public rdplnMEUBNWaarvoorGemachtigdRequest As rdplnMEUBNWaarvoorGemachtigdRequestType
        
        ''' <summary>
        ''' The serializer needs a public parameterless constructor to build this object when
        ''' reading a message. The body member then starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the only body member in one step. The client helper methods set the field directly
        ''' instead.
        ''' </summary>
        Public Sub New(ByVal rdplnMEUBNWaarvoorGemachtigdRequest As rdplnMEUBNWaarvoorGemachtigdRequestType)
            MyBase.New
            Me.rdplnMEUBNWaarvoorGemachtigdRequest = rdplnMEUBNWaarvoorGemachtigdRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper, read from an element named rdplgnMEUBNWaarvoorGemachtigdResponse with no
    ''' namespace. If the inner element is absent, the body field stays Nothing after
    ''' deserialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rdplgnMEUBNWaarvoorGemachtigdResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class rdplgnMEUBNWaarvoorGemachtigdResponse
        
        ''' <summary>
        ''' Inner reply element, named after the field, in the machtigingen types namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public rdplnMEUBNWaarvoorGemachtigdResponse As rdplnMEUBNWaarvoorGemachtigdResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal rdplnMEUBNWaarvoorGemachtigdResponse As rdplnMEUBNWaarvoorGemachtigdResponseType)
            MyBase.New
            Me.rdplnMEUBNWaarvoorGemachtigdResponse = rdplnMEUBNWaarvoorGemachtigdResponse
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for rdplnMachtigingen. It is laid out like the other wrappers: one
    ''' unqualified wrapper element with one qualified body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rdplnMachtigingen", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class rdplnMachtigingenRequest
        
        ''' <summary>
        ''' The field carries a 1 suffix. Name and ElementName therefore spell out
        ''' rdplnMachtigingenRequest, so the wire element keeps the name without the suffix.
        ''' Renaming the field does not change the XML, but editing these two attribute values does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="rdplnMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="rdplnMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public rdplnMachtigingenRequest1 As rdplnMachtigingenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal rdplnMachtigingenRequest1 As rdplnMachtigingenRequestType)
            MyBase.New
            Me.rdplnMachtigingenRequest1 = rdplnMachtigingenRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for rdplnMachtigingen. Its one body member is read into the field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rdplnMachtigingenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class rdplnMachtigingenResponse
        
        ''' <summary>
        ''' As with the request, explicit names map the rdplnMachtigingenResponse element onto a
        ''' field with a 1 suffix. Both attributes must stay in step or serialization and the
        ''' contract disagree.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="rdplnMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="rdplnMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public rdplnMachtigingenResponse1 As rdplnMachtigingenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal rdplnMachtigingenResponse1 As rdplnMachtigingenResponseType)
            MyBase.New
            Me.rdplnMachtigingenResponse1 = rdplnMachtigingenResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for vastleggenMachtigingen, with the element vastleggenMachtigingenRequest
    ''' inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenMachtigingen", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenMachtigingenRequest
        
        ''' <summary>
        ''' Explicit names keep the element vastleggenMachtigingenRequest despite the suffixed field
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public vastleggenMachtigingenRequest1 As vastleggenMachtigingenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenMachtigingenRequest1 As vastleggenMachtigingenRequestType)
            MyBase.New
            Me.vastleggenMachtigingenRequest1 = vastleggenMachtigingenRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for vastleggenMachtigingen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenMachtigingenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenMachtigingenResponse
        
        ''' <summary>
        ''' Maps the vastleggenMachtigingenResponse element onto the suffixed field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public vastleggenMachtigingenResponse1 As vastleggenMachtigingenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenMachtigingenResponse1 As vastleggenMachtigingenResponseType)
            MyBase.New
            Me.vastleggenMachtigingenResponse1 = vastleggenMachtigingenResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for beeindigenMachtigingen, built the same way as the other three request
    ''' wrappers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="beeindigenMachtigingen", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class beeindigenMachtigingenRequest
        
        ''' <summary>
        ''' Explicit names keep the element beeindigenMachtigingenRequest despite the suffixed field
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="beeindigenMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="beeindigenMachtigingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public beeindigenMachtigingenRequest1 As beeindigenMachtigingenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal beeindigenMachtigingenRequest1 As beeindigenMachtigingenRequestType)
            MyBase.New
            Me.beeindigenMachtigingenRequest1 = beeindigenMachtigingenRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for beeindigenMachtigingen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="beeindigenMachtigingenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class beeindigenMachtigingenResponse
        
        ''' <summary>
        ''' Maps the beeindigenMachtigingenResponse element onto the suffixed field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="beeindigenMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="beeindigenMachtigingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
        Public beeindigenMachtigingenResponse1 As beeindigenMachtigingenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal beeindigenMachtigingenResponse1 As beeindigenMachtigingenResponseType)
            MyBase.New
            Me.beeindigenMachtigingenResponse1 = beeindigenMachtigingenResponse1
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class MachtigingenServiceClient
        Inherits System.ServiceModel.ClientBase(Of MachtigingenService)
        Implements MachtigingenService
        
        ''' <summary>
        ''' ClientBase reads binding and address from the configuration endpoint whose contract
        ''' matches the ConfigurationName above. It fails if no suitable endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes binding and address from the caller, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense, that hands the wrapper
        ''' message to the channel proxy ClientBase provides. Faults and communication errors from
        ''' the call pass straight out to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_machtigingen_v3_MachtigingenService_rdplgnMEUBNWaarvoorGemachtigd(ByVal request As rdplgnMEUBNWaarvoorGemachtigdRequest) As rdplgnMEUBNWaarvoorGemachtigdResponse Implements MachtigingenService.rdplgnMEUBNWaarvoorGemachtigd
            Return MyBase.Channel.rdplgnMEUBNWaarvoorGemachtigd(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in the message contract, sends it through the interface, and unwraps
        ''' the reply. For a payload P, inValue carries P as its only body member, and the caller
        ''' gets back the reply's single body member. That is Nothing if the reply had no such
        ''' element.
        ''' </summary>
        Public Function rdplgnMEUBNWaarvoorGemachtigd(ByVal rdplnMEUBNWaarvoorGemachtigdRequest As rdplnMEUBNWaarvoorGemachtigdRequestType) As rdplnMEUBNWaarvoorGemachtigdResponseType
            Dim inValue As rdplgnMEUBNWaarvoorGemachtigdRequest = New rdplgnMEUBNWaarvoorGemachtigdRequest()
            inValue.rdplnMEUBNWaarvoorGemachtigdRequest = rdplnMEUBNWaarvoorGemachtigdRequest
            ' The cast reaches the explicit implementation above. Calling the same name on Me
            ' alone would find this public method, whose parameter is the unwrapped type, so the
            ' wrapper argument would not match it.
            Dim retVal As rdplgnMEUBNWaarvoorGemachtigdResponse = CType(Me,MachtigingenService).rdplgnMEUBNWaarvoorGemachtigd(inValue)
            ' Reading the field assumes a reply object came back. Any failure has already surfaced
            ' as an exception from the channel call.
            Return retVal.rdplnMEUBNWaarvoorGemachtigdResponse
        End Function
        
        ''' <summary>
        ''' Forwards the rdplnMachtigingen wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_machtigingen_v3_MachtigingenService_rdplnMachtigingen(ByVal request As rdplnMachtigingenRequest) As rdplnMachtigingenResponse Implements MachtigingenService.rdplnMachtigingen
            Return MyBase.Channel.rdplnMachtigingen(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, send and unwrap sequence, using the suffixed body fields on both wrappers.
        ''' </summary>
        Public Function rdplnMachtigingen(ByVal rdplnMachtigingenRequest1 As rdplnMachtigingenRequestType) As rdplnMachtigingenResponseType
            Dim inValue As rdplnMachtigingenRequest = New rdplnMachtigingenRequest()
            inValue.rdplnMachtigingenRequest1 = rdplnMachtigingenRequest1
            ' The interface cast again selects the explicit implementation, not this overload.
            Dim retVal As rdplnMachtigingenResponse = CType(Me,MachtigingenService).rdplnMachtigingen(inValue)
            Return retVal.rdplnMachtigingenResponse1
        End Function
        
        ''' <summary>
        ''' Forwards the vastleggenMachtigingen wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_machtigingen_v3_MachtigingenService_vastleggenMachtigingen(ByVal request As vastleggenMachtigingenRequest) As vastleggenMachtigingenResponse Implements MachtigingenService.vastleggenMachtigingen
            Return MyBase.Channel.vastleggenMachtigingen(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in vastleggenMachtigingenRequest1 and returns
        ''' vastleggenMachtigingenResponse1 from the reply, which may be Nothing.
        ''' </summary>
        Public Function vastleggenMachtigingen(ByVal vastleggenMachtigingenRequest1 As vastleggenMachtigingenRequestType) As vastleggenMachtigingenResponseType
            Dim inValue As vastleggenMachtigingenRequest = New vastleggenMachtigingenRequest()
            inValue.vastleggenMachtigingenRequest1 = vastleggenMachtigingenRequest1
            Dim retVal As vastleggenMachtigingenResponse = CType(Me,MachtigingenService).vastleggenMachtigingen(inValue)
            Return retVal.vastleggenMachtigingenResponse1
        End Function
        
        ''' <summary>
        ''' Forwards the beeindigenMachtigingen wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_machtigingen_v3_MachtigingenService_beeindigenMachtigingen(ByVal request As beeindigenMachtigingenRequest) As beeindigenMachtigingenResponse Implements MachtigingenService.beeindigenMachtigingen
            Return MyBase.Channel.beeindigenMachtigingen(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in beeindigenMachtigingenRequest1 and returns
        ''' beeindigenMachtigingenResponse1 from the reply. This method has no error handling of its
        ''' own, so exceptions reach the caller.
        ''' </summary>
        Public Function beeindigenMachtigingen(ByVal beeindigenMachtigingenRequest1 As beeindigenMachtigingenRequestType) As beeindigenMachtigingenResponseType
            Dim inValue As beeindigenMachtigingenRequest = New beeindigenMachtigingenRequest()
            inValue.beeindigenMachtigingenRequest1 = beeindigenMachtigingenRequest1
            Dim retVal As beeindigenMachtigingenResponse = CType(Me,MachtigingenService).beeindigenMachtigingen(inValue)
            Return retVal.beeindigenMachtigingenResponse1
        End Function
    End Class
End Namespace
