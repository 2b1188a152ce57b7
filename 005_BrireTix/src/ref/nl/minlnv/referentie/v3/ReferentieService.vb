Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.referentie.v3

    ''' <summary>
    ''' Service contract the client channel is built on. The parameterless client constructor
    ''' matches ConfigurationName against endpoint entries in the application configuration, so
    ''' renaming it requires the same change there. Each operation takes one wrapped request message
    ''' and returns one wrapped response message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/referentieWS_v3_0", ConfigurationName:="ref.nl.minlnv.referentie.v3.ReferentieService")>  _
    Public Interface ReferentieService
        
        ''' <summary>
        ''' Action "" sends an empty SOAP action, and ReplyAction "*" lets the client accept a reply
        ''' whatever its action. XmlSerializerFormat routes the bodies through XmlSerializer, so the
        ''' XmlElement and XmlType attributes on the data types decide the wire shape. SupportFaults
        ''' lets fault details be serialized the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDomeinen(ByVal request As raadplegenDomeinenRequest) As raadplegenDomeinenResponse
        
        ''' <summary>
        ''' Same action and serializer settings as raadplegenDomeinen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenDiersoorten(ByVal request As raadplegenDiersoortenRequest) As raadplegenDiersoortenResponse
        
        ''' <summary>
        ''' Same action and serializer settings as raadplegenDomeinen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenEULanden(ByVal request As raadplegenEULandenRequest) As raadplegenEULandenResponse
        
        ''' <summary>
        ''' Same action and serializer settings as raadplegenDomeinen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenHaarkleuren(ByVal request As raadplegenHaarkleurenRequest) As raadplegenHaarkleurenResponse
    End Interface

    ''' <summary>
    ''' Wrapped request: the body is one element named raadplegenDomeinen in the empty namespace.
    ''' Inside it, the request element is qualified with the referentie types namespace. The wrapper
    ''' and its content therefore sit in different namespaces, and both must match what the service
    ''' expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDomeinen", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDomeinenRequest
        
        ''' <summary>
        ''' Only body member, so Order 0 places it first inside the wrapper. With no element name
        ''' given, the wire element takes the field name, so renaming the field changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public domeinenRequest As domeinenRequestType
        
        ''' <summary>
        ''' The typed client method builds the request with this constructor and then assigns the
        ''' field. Until then the payload is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as it is, Nothing included.
        ''' </summary>
        Public Sub New(ByVal domeinenRequest As domeinenRequestType)
            MyBase.New
            Me.domeinenRequest = domeinenRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper element raadplegenDomeinenResponse in the empty namespace. The reply body is
    ''' read into this class when the channel call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDomeinenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDomeinenResponse
        
        ''' <summary>
        ''' The payload the typed client method hands back. It stays Nothing when the reply wrapper
        ''' holds no element of this name in the referentie types namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public domeinenResponse As domeinenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal domeinenResponse As domeinenResponseType)
            MyBase.New
            Me.domeinenResponse = domeinenResponse
        End Sub
    End Class

    ''' <summary>
    ''' Same layout as the Domeinen request: wrapper raadplegenEULanden in the empty namespace, with
    ''' the payload in the referentie types namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenEULanden", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenEULandenRequest
        
        ''' <summary>
        ''' The element name EUlandenRequest comes from this field name, including its
        ''' capitalisation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public EUlandenRequest As EUlandenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EUlandenRequest As EUlandenRequestType)
            MyBase.New
            Me.EUlandenRequest = EUlandenRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper raadplegenEULandenResponse. The payload is read from inside it under the
    ''' referentie types namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenEULandenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenEULandenResponse
        
        ''' <summary>
        ''' Left Nothing if the reply lacks an EUlandenResponse element in that namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public EUlandenResponse As EUlandenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EUlandenResponse As EUlandenResponseType)
            MyBase.New
            Me.EUlandenResponse = EUlandenResponse
        End Sub
    End Class

    ''' <summary>
    ''' Same wrapped layout, with wrapper name raadplegenHaarkleuren.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenHaarkleuren", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenHaarkleurenRequest
        
        ''' <summary>
        ''' Element name haarkleurenRequest, taken from the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public haarkleurenRequest As haarkleurenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal haarkleurenRequest As haarkleurenRequestType)
            MyBase.New
            Me.haarkleurenRequest = haarkleurenRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper raadplegenHaarkleurenResponse in the empty namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenHaarkleurenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenHaarkleurenResponse
        
        ''' <summary>
        ''' Nothing when the reply has no matching haarkleurenResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public haarkleurenResponse As haarkleurenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal haarkleurenResponse As haarkleurenResponseType)
            MyBase.New
            Me.haarkleurenResponse = haarkleurenResponse
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ReferentieServiceClient
        Inherits System.ServiceModel.ClientBase(Of ReferentieService)
        Implements ReferentieService
        
        ''' <summary>
        ''' ClientBase reads the binding and address from the application configuration, using the
        ''' contract's ConfigurationName to find the endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from the editor. It takes and returns the
        ''' message wrappers, while the public overload below works with the payload types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_referentie_v3_ReferentieService_raadplegenDomeinen(ByVal request As raadplegenDomeinenRequest) As raadplegenDomeinenResponse Implements ReferentieService.raadplegenDomeinen
            ' Hands the wrapped message to the channel. The call blocks until a reply arrives. A
            ' SOAP fault or transport failure surfaces as an exception instead of a return value.
            Return MyBase.Channel.raadplegenDomeinen(request)
        End Function
        
        ''' <summary>
        ''' Public entry point: wraps the payload, calls the service through the interface member,
        ''' and unwraps the reply.
        ''' </summary>
        Public Function raadplegenDomeinen(ByVal domeinenRequest As domeinenRequestType) As domeinenResponseType
            Dim inValue As raadplegenDomeinenRequest = New raadplegenDomeinenRequest()
            inValue.domeinenRequest = domeinenRequest
            ' The cast is needed because the implementing method has a different name. Going
            ' through ReferentieService reaches it instead of resolving to this overload.
            Dim retVal As raadplegenDomeinenResponse = CType(Me,ReferentieService).raadplegenDomeinen(inValue)
            ' Returns only the payload. Callers get Nothing when the reply carried no
            ' domeinenResponse element.
            Return retVal.domeinenResponse
        End Function
        
        ''' <summary>
        ''' Same channel pass-through as the Domeinen implementation, for the Diersoorten messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_referentie_v3_ReferentieService_raadplegenDiersoorten(ByVal request As raadplegenDiersoortenRequest) As raadplegenDiersoortenResponse Implements ReferentieService.raadplegenDiersoorten
            Return MyBase.Channel.raadplegenDiersoorten(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as raadplegenDomeinen.
        ''' </summary>
        Public Function raadplegenDiersoorten(ByVal diersoortenRequest As diersoortenRequestType) As diersoortenResponseType
            Dim inValue As raadplegenDiersoortenRequest = New raadplegenDiersoortenRequest()
            inValue.diersoortenRequest = diersoortenRequest
            Dim retVal As raadplegenDiersoortenResponse = CType(Me,ReferentieService).raadplegenDiersoorten(inValue)
            Return retVal.diersoortenResponse
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the EU countries messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_referentie_v3_ReferentieService_raadplegenEULanden(ByVal request As raadplegenEULandenRequest) As raadplegenEULandenResponse Implements ReferentieService.raadplegenEULanden
            Return MyBase.Channel.raadplegenEULanden(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload into raadplegenEULandenRequest before the call.
        ''' </summary>
        Public Function raadplegenEULanden(ByVal EUlandenRequest As EUlandenRequestType) As EUlandenResponseType
            Dim inValue As raadplegenEULandenRequest = New raadplegenEULandenRequest()
            inValue.EUlandenRequest = EUlandenRequest
            ' Goes through the interface for the same reason as in raadplegenDomeinen.
            Dim retVal As raadplegenEULandenResponse = CType(Me,ReferentieService).raadplegenEULanden(inValue)
            ' Nothing here if the reply held no EUlandenResponse element.
            Return retVal.EUlandenResponse
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the hair colour messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_referentie_v3_ReferentieService_raadplegenHaarkleuren(ByVal request As raadplegenHaarkleurenRequest) As raadplegenHaarkleurenResponse Implements ReferentieService.raadplegenHaarkleuren
            Return MyBase.Channel.raadplegenHaarkleuren(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as the other typed methods.
        ''' </summary>
        Public Function raadplegenHaarkleuren(ByVal haarkleurenRequest As haarkleurenRequestType) As haarkleurenResponseType
            Dim inValue As raadplegenHaarkleurenRequest = New raadplegenHaarkleurenRequest()
            inValue.haarkleurenRequest = haarkleurenRequest
            ' The interface cast reaches the explicit implementation, which forwards to the
            ' channel.
            Dim retVal As raadplegenHaarkleurenResponse = CType(Me,ReferentieService).raadplegenHaarkleuren(inValue)
            ' Returns the unwrapped payload, which may be Nothing.
            Return retVal.haarkleurenResponse
        End Function
    End Class
End Namespace
