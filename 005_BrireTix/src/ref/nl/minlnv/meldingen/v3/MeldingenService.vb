Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' Service contract for eight SOAP operations. Each takes one request message class and returns
    ''' one response message class from further down, and MeldingenServiceClient implements it by
    ''' forwarding to a ClientBase channel. ConfigurationName is the contract name that an endpoint
    ''' in the application configuration must carry for the parameterless client constructor to find
    ''' it, so renaming it breaks existing configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/meldingenWS_v3_0", ConfigurationName:="ref.nl.minlnv.meldingen.v3.MeldingenService")>  _
    Public Interface MeldingenService
        
        ''' <summary>
        ''' Every operation here has an empty Action and ReplyAction "*", so the SOAP action sent
        ''' names no operation and the reply's action is not checked. The service can only tell the
        ''' operations apart by the body's wrapper element. XmlSerializerFormat makes XmlSerializer,
        ''' not DataContractSerializer, handle the bodies, and SupportFaults extends that to fault
        ''' details, which reach the caller as exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenMeldingenAlg(ByVal request As raadplegenMeldingenAlgRequest) As raadplegenMeldingenAlgResponse
        
        ''' <summary>
        ''' The request body is the vastleggenGeboorteMelding wrapper, and the reply is expected
        ''' inside vastleggenGeboorteMeldingResponse, matching the two message classes further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenGeboorteMelding(ByVal request As vastleggenGeboorteMeldingRequest) As vastleggenGeboorteMeldingResponse
        
        ''' <summary>
        ''' Same attribute set as the other operations; only the message classes, and with them the
        ''' wrapper element names, differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenAanvoerMelding(ByVal request As vastleggenAanvoerMeldingRequest) As vastleggenAanvoerMeldingResponse
        
        ''' <summary>
        ''' The wrapper elements vastleggenImportMelding and vastleggenImportMeldingResponse carry
        ''' this call and its reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenImportMelding(ByVal request As vastleggenImportMeldingRequest) As vastleggenImportMeldingResponse
        
        ''' <summary>
        ''' Carried by the vastleggenAfvoerMelding wrapper. A failing call throws instead of
        ''' returning a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenAfvoerMelding(ByVal request As vastleggenAfvoerMeldingRequest) As vastleggenAfvoerMeldingResponse
        
        ''' <summary>
        ''' Export operation; its request and reply classes follow the same single-member wrapped
        ''' layout as the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenExportMelding(ByVal request As vastleggenExportMeldingRequest) As vastleggenExportMeldingResponse
        
        ''' <summary>
        ''' The vastleggenDoodMelding wrapper goes out and the vastleggenDoodMeldingResponse wrapper
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function vastleggenDoodMelding(ByVal request As vastleggenDoodMeldingRequest) As vastleggenDoodMeldingResponse
        
        ''' <summary>
        ''' Shares the empty Action with the seven other operations, so its wrapper element
        ''' intrekkenMelding is what distinguishes it on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function intrekkenMelding(ByVal request As intrekkenMeldingRequest) As intrekkenMeldingResponse
    End Interface

    ''' <summary>
    ''' Wraps the query request. With IsWrapped true and an empty WrapperNamespace, the body becomes
    ''' a raadplegenMeldingenAlg element in no namespace, holding one child in the meldingen_v3_0
    ''' types namespace. Changing WrapperName changes the element the service receives, and with
    ''' empty Actions that element is what identifies the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenMeldingenAlg", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenMeldingenAlgRequest
        
        ''' <summary>
        ''' Unlike the other message classes, no Name is set here, so the child element takes the
        ''' field's own name, raadplegenMeldingAlgRequest. Renaming this field renames the element
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public raadplegenMeldingAlgRequest As raadplegenMeldingAlgRequestType
        
        ''' <summary>
        ''' Needed so WCF can create an empty instance when it reads a message of this type; the
        ''' member is then filled from the XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given, with no check, so a Nothing body object is passed on to
        ''' serialization unchanged.
        ''' </summary>
        Public Sub New(ByVal raadplegenMeldingAlgRequest As raadplegenMeldingAlgRequestType)
            MyBase.New
            Me.raadplegenMeldingAlgRequest = raadplegenMeldingAlgRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply counterpart of the query. The response body is read from a
    ''' raadplegenMeldingenAlgResponse element in no namespace, whose single child lives in the
    ''' meldingen_v3_0 namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenMeldingenAlgResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenMeldingenAlgResponse
        
        ''' <summary>
        ''' The field name doubles as the element name here as well. When the reply has no such
        ''' child, this stays Nothing, and the client overload returns Nothing to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public raadplegenMeldingAlgResponse As raadplegenMeldingAlgResponseType
        
        ''' <summary>
        ''' Lets WCF create the reply object before filling raadplegenMeldingAlgResponse from the
        ''' XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenMeldingAlgResponse As raadplegenMeldingAlgResponseType)
            MyBase.New
            Me.raadplegenMeldingAlgResponse = raadplegenMeldingAlgResponse
        End Sub
    End Class

    ''' <summary>
    ''' Request message for vastleggenGeboorteMelding: a wrapper element of that name in no
    ''' namespace, carrying exactly one body member at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenGeboorteMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenGeboorteMeldingRequest
        
        ''' <summary>
        ''' The field carries a 1 suffix, but Name and ElementName both map it to
        ''' vastleggenGeboorteMeldingRequest, so the wire name and the VB name differ. To change the
        ''' XML element, change these two attributes together; renaming the field has no effect on
        ''' the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenGeboorteMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenGeboorteMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenGeboorteMeldingRequest1 As vastleggenGeboorteMeldingRequestType
        
        ''' <summary>
        ''' Parameterless form so WCF can create the object while reading XML; the member stays
        ''' Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenGeboorteMeldingRequest1 As vastleggenGeboorteMeldingRequestType)
            MyBase.New
            Me.vastleggenGeboorteMeldingRequest1 = vastleggenGeboorteMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for vastleggenGeboorteMelding. WCF looks for a
    ''' vastleggenGeboorteMeldingResponse element with no namespace around the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenGeboorteMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenGeboorteMeldingResponse
        
        ''' <summary>
        ''' Same suffix pattern: the field vastleggenGeboorteMeldingResponse1 is read from and
        ''' written to an element named vastleggenGeboorteMeldingResponse in the meldingen_v3_0
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenGeboorteMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenGeboorteMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenGeboorteMeldingResponse1 As vastleggenGeboorteMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenGeboorteMeldingResponse1 As vastleggenGeboorteMeldingResponseType)
            MyBase.New
            Me.vastleggenGeboorteMeldingResponse1 = vastleggenGeboorteMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Aanvoer request message, with the same layout as the Geboorte one: wrapper
    ''' vastleggenAanvoerMelding around one member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenAanvoerMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenAanvoerMeldingRequest
        
        ''' <summary>
        ''' Name and ElementName drop the 1 suffix on the wire. Both attributes carry the same name
        ''' and namespace, so editing only one of them would put them out of step.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAanvoerMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAanvoerMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenAanvoerMeldingRequest1 As vastleggenAanvoerMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenAanvoerMeldingRequest1 As vastleggenAanvoerMeldingRequestType)
            MyBase.New
            Me.vastleggenAanvoerMeldingRequest1 = vastleggenAanvoerMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for the Aanvoer operation, read from the vastleggenAanvoerMeldingResponse
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenAanvoerMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenAanvoerMeldingResponse
        
        ''' <summary>
        ''' A missing child element in the reply leaves this field Nothing, and
        ''' vastleggenAanvoerMelding on the client then returns it as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAanvoerMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAanvoerMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenAanvoerMeldingResponse1 As vastleggenAanvoerMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenAanvoerMeldingResponse1 As vastleggenAanvoerMeldingResponseType)
            MyBase.New
            Me.vastleggenAanvoerMeldingResponse1 = vastleggenAanvoerMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Import request: wrapper element vastleggenImportMelding, with no namespace on the wrapper
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenImportMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenImportMeldingRequest
        
        ''' <summary>
        ''' Only this member is in the meldingen_v3_0 types namespace; the wrapper around it has
        ''' none, because WrapperNamespace is empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenImportMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenImportMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenImportMeldingRequest1 As vastleggenImportMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument without a check. The public vastleggenImportMelding overload on the
        ''' client fills the field itself instead of using this constructor.
        ''' </summary>
        Public Sub New(ByVal vastleggenImportMeldingRequest1 As vastleggenImportMeldingRequestType)
            MyBase.New
            Me.vastleggenImportMeldingRequest1 = vastleggenImportMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for Import; the body is expected as vastleggenImportMeldingResponse holding
    ''' one child element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenImportMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenImportMeldingResponse
        
        ''' <summary>
        ''' The wire name is vastleggenImportMeldingResponse; the VB name carries the 1 suffix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenImportMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenImportMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenImportMeldingResponse1 As vastleggenImportMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenImportMeldingResponse1 As vastleggenImportMeldingResponseType)
            MyBase.New
            Me.vastleggenImportMeldingResponse1 = vastleggenImportMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Afvoer request message: wrapper vastleggenAfvoerMelding around a single body member at Order
    ''' 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenAfvoerMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenAfvoerMeldingRequest
        
        ''' <summary>
        ''' Renaming this field leaves the XML unchanged, because Name and ElementName fix the
        ''' element name independently of it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAfvoerMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAfvoerMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenAfvoerMeldingRequest1 As vastleggenAfvoerMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenAfvoerMeldingRequest1 As vastleggenAfvoerMeldingRequestType)
            MyBase.New
            Me.vastleggenAfvoerMeldingRequest1 = vastleggenAfvoerMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Afvoer reply, read from the vastleggenAfvoerMeldingResponse wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenAfvoerMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenAfvoerMeldingResponse
        
        ''' <summary>
        ''' Holds the unwrapped result that vastleggenAfvoerMelding on the client hands back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenAfvoerMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenAfvoerMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenAfvoerMeldingResponse1 As vastleggenAfvoerMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenAfvoerMeldingResponse1 As vastleggenAfvoerMeldingResponseType)
            MyBase.New
            Me.vastleggenAfvoerMeldingResponse1 = vastleggenAfvoerMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Export request message, wrapped in a vastleggenExportMelding element without a namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenExportMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenExportMeldingRequest
        
        ''' <summary>
        ''' Serialized as vastleggenExportMeldingRequest in the meldingen_v3_0 namespace, despite
        ''' the 1 suffix on the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenExportMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenExportMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenExportMeldingRequest1 As vastleggenExportMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenExportMeldingRequest1 As vastleggenExportMeldingRequestType)
            MyBase.New
            Me.vastleggenExportMeldingRequest1 = vastleggenExportMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Export reply, expected inside a vastleggenExportMeldingResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenExportMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenExportMeldingResponse
        
        ''' <summary>
        ''' Read from the vastleggenExportMeldingResponse child; Nothing if the reply lacks that
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenExportMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenExportMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenExportMeldingResponse1 As vastleggenExportMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenExportMeldingResponse1 As vastleggenExportMeldingResponseType)
            MyBase.New
            Me.vastleggenExportMeldingResponse1 = vastleggenExportMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Dood request message: wrapper vastleggenDoodMelding around one body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenDoodMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenDoodMeldingRequest
        
        ''' <summary>
        ''' Wire element vastleggenDoodMeldingRequest in the meldingen_v3_0 namespace, mapped from
        ''' the suffixed field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenDoodMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenDoodMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenDoodMeldingRequest1 As vastleggenDoodMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenDoodMeldingRequest1 As vastleggenDoodMeldingRequestType)
            MyBase.New
            Me.vastleggenDoodMeldingRequest1 = vastleggenDoodMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Dood reply, read from a vastleggenDoodMeldingResponse wrapper in no namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="vastleggenDoodMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class vastleggenDoodMeldingResponse
        
        ''' <summary>
        ''' The only content that the client overload passes back for this call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="vastleggenDoodMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="vastleggenDoodMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public vastleggenDoodMeldingResponse1 As vastleggenDoodMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vastleggenDoodMeldingResponse1 As vastleggenDoodMeldingResponseType)
            MyBase.New
            Me.vastleggenDoodMeldingResponse1 = vastleggenDoodMeldingResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for intrekken. Its wrapper intrekkenMelding is what identifies the
    ''' operation, since every Action here is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="intrekkenMelding", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class intrekkenMeldingRequest
        
        ''' <summary>
        ''' The field intrekkenMeldingRequest1 travels as the element intrekkenMeldingRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="intrekkenMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="intrekkenMeldingRequest", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public intrekkenMeldingRequest1 As intrekkenMeldingRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal intrekkenMeldingRequest1 As intrekkenMeldingRequestType)
            MyBase.New
            Me.intrekkenMeldingRequest1 = intrekkenMeldingRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply for intrekken, read from the intrekkenMeldingResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="intrekkenMeldingResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class intrekkenMeldingResponse
        
        ''' <summary>
        ''' Left Nothing if the reply body has no intrekkenMeldingResponse child; intrekkenMelding
        ''' on the client then returns Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="intrekkenMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="intrekkenMeldingResponse", [Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
        Public intrekkenMeldingResponse1 As intrekkenMeldingResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal intrekkenMeldingResponse1 As intrekkenMeldingResponseType)
            MyBase.New
            Me.intrekkenMeldingResponse1 = intrekkenMeldingResponse1
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class MeldingenServiceClient
        Inherits System.ServiceModel.ClientBase(Of MeldingenService)
        Implements MeldingenService
        
        ''' <summary>
        ''' Takes the binding and address from the application configuration endpoint whose contract
        ''' is the ConfigurationName on MeldingenService. If no such endpoint is configured,
        ''' construction fails rather than the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the given binding and address directly, with no configuration lookup; the caller
        ''' decides transport, security and endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of MeldingenService.raadplegenMeldingenAlg under a hidden,
        ''' prefixed name. Each of the eight interface methods in this class follows this pattern,
        ''' and these are the only methods that touch the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_raadplegenMeldingenAlg(ByVal request As raadplegenMeldingenAlgRequest) As raadplegenMeldingenAlgResponse Implements MeldingenService.raadplegenMeldingenAlg
            ' MyBase.Channel is the one proxy that ClientBase keeps for this client instance,
            ' opened on first use if Open was not called. Every operation goes through it, so if a
            ' communication error faults it, later calls on the same instance fail too.
            Return MyBase.Channel.raadplegenMeldingenAlg(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that hold only the bare request type. It wraps the
        ''' argument in raadplegenMeldingenAlgRequest, sends it, and unwraps
        ''' raadplegenMeldingAlgResponse from the reply. Faults and communication errors pass
        ''' through as exceptions; nothing is caught here.
        ''' </summary>
        Public Function raadplegenMeldingenAlg(ByVal raadplegenMeldingAlgRequest As raadplegenMeldingAlgRequestType) As raadplegenMeldingAlgResponseType
            ' A fresh message object is created on each call; only the channel is shared between
            ' calls.
            Dim inValue As raadplegenMeldingenAlgRequest = New raadplegenMeldingenAlgRequest()
            inValue.raadplegenMeldingAlgRequest = raadplegenMeldingAlgRequest
            ' Calling through the interface reaches the prefixed implementation above, because on
            ' the class itself the name raadplegenMeldingenAlg belongs only to this overload with
            ' its bare parameter type.
            Dim retVal As raadplegenMeldingenAlgResponse = CType(Me,MeldingenService).raadplegenMeldingenAlg(inValue)
            ' Returns the inner object. If the reply lacked it, this is Nothing, not an exception.
            Return retVal.raadplegenMeldingAlgResponse
        End Function
        
        ''' <summary>
        ''' Hidden interface implementation for the Geboorte operation; it forwards the wrapped
        ''' request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenGeboorteMelding(ByVal request As vastleggenGeboorteMeldingRequest) As vastleggenGeboorteMeldingResponse Implements MeldingenService.vastleggenGeboorteMelding
            Return MyBase.Channel.vastleggenGeboorteMelding(request)
        End Function
        
        ''' <summary>
        ''' Public entry point for vastleggenGeboorteMelding: wrap, send through the interface,
        ''' unwrap. Example: passing a request object R yields a vastleggenGeboorteMeldingRequest
        ''' whose vastleggenGeboorteMeldingRequest1 is R, serialized as a vastleggenGeboorteMelding
        ''' element holding one vastleggenGeboorteMeldingRequest element.
        ''' </summary>
        Public Function vastleggenGeboorteMelding(ByVal vastleggenGeboorteMeldingRequest1 As vastleggenGeboorteMeldingRequestType) As vastleggenGeboorteMeldingResponseType
            Dim inValue As vastleggenGeboorteMeldingRequest = New vastleggenGeboorteMeldingRequest()
            ' A Nothing argument is not rejected here; it is stored and handed to serialization as
            ' is.
            inValue.vastleggenGeboorteMeldingRequest1 = vastleggenGeboorteMeldingRequest1
            Dim retVal As vastleggenGeboorteMeldingResponse = CType(Me,MeldingenService).vastleggenGeboorteMelding(inValue)
            ' Unwraps vastleggenGeboorteMeldingResponse1, which the reply's
            ' vastleggenGeboorteMeldingResponse element filled.
            Return retVal.vastleggenGeboorteMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Channel call for Aanvoer; this is the only line in the Aanvoer pair that reaches the
        ''' network.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenAanvoerMelding(ByVal request As vastleggenAanvoerMeldingRequest) As vastleggenAanvoerMeldingResponse Implements MeldingenService.vastleggenAanvoerMelding
            Return MyBase.Channel.vastleggenAanvoerMelding(request)
        End Function
        
        ''' <summary>
        ''' Aanvoer convenience overload, following the same wrap, interface call and unwrap
        ''' sequence as the Geboorte one above.
        ''' </summary>
        Public Function vastleggenAanvoerMelding(ByVal vastleggenAanvoerMeldingRequest1 As vastleggenAanvoerMeldingRequestType) As vastleggenAanvoerMeldingResponseType
            Dim inValue As vastleggenAanvoerMeldingRequest = New vastleggenAanvoerMeldingRequest()
            inValue.vastleggenAanvoerMeldingRequest1 = vastleggenAanvoerMeldingRequest1
            ' Goes through the interface cast, so the call lands in the prefixed implementation
            ' above and thus on the channel.
            Dim retVal As vastleggenAanvoerMeldingResponse = CType(Me,MeldingenService).vastleggenAanvoerMelding(inValue)
            Return retVal.vastleggenAanvoerMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Forwards the Import message contract straight to the shared channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenImportMelding(ByVal request As vastleggenImportMeldingRequest) As vastleggenImportMeldingResponse Implements MeldingenService.vastleggenImportMelding
            Return MyBase.Channel.vastleggenImportMelding(request)
        End Function
        
        ''' <summary>
        ''' Takes the bare Import request type, so callers never build
        ''' vastleggenImportMeldingRequest themselves.
        ''' </summary>
        Public Function vastleggenImportMelding(ByVal vastleggenImportMeldingRequest1 As vastleggenImportMeldingRequestType) As vastleggenImportMeldingResponseType
            Dim inValue As vastleggenImportMeldingRequest = New vastleggenImportMeldingRequest()
            inValue.vastleggenImportMeldingRequest1 = vastleggenImportMeldingRequest1
            Dim retVal As vastleggenImportMeldingResponse = CType(Me,MeldingenService).vastleggenImportMelding(inValue)
            ' A fault from the service has already surfaced as an exception before this line, so
            ' reaching it means a reply arrived.
            Return retVal.vastleggenImportMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Afvoer channel call; exceptions from the channel are not caught or wrapped here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenAfvoerMelding(ByVal request As vastleggenAfvoerMeldingRequest) As vastleggenAfvoerMeldingResponse Implements MeldingenService.vastleggenAfvoerMelding
            Return MyBase.Channel.vastleggenAfvoerMelding(request)
        End Function
        
        ''' <summary>
        ''' Afvoer convenience overload: wraps the argument, calls through MeldingenService, and
        ''' returns the unwrapped result.
        ''' </summary>
        Public Function vastleggenAfvoerMelding(ByVal vastleggenAfvoerMeldingRequest1 As vastleggenAfvoerMeldingRequestType) As vastleggenAfvoerMeldingResponseType
            Dim inValue As vastleggenAfvoerMeldingRequest = New vastleggenAfvoerMeldingRequest()
            inValue.vastleggenAfvoerMeldingRequest1 = vastleggenAfvoerMeldingRequest1
            Dim retVal As vastleggenAfvoerMeldingResponse = CType(Me,MeldingenService).vastleggenAfvoerMelding(inValue)
            Return retVal.vastleggenAfvoerMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Export channel call through the ClientBase proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenExportMelding(ByVal request As vastleggenExportMeldingRequest) As vastleggenExportMeldingResponse Implements MeldingenService.vastleggenExportMelding
            Return MyBase.Channel.vastleggenExportMelding(request)
        End Function
        
        ''' <summary>
        ''' Export convenience overload; inValue is built fresh and discarded after the call.
        ''' </summary>
        Public Function vastleggenExportMelding(ByVal vastleggenExportMeldingRequest1 As vastleggenExportMeldingRequestType) As vastleggenExportMeldingResponseType
            Dim inValue As vastleggenExportMeldingRequest = New vastleggenExportMeldingRequest()
            inValue.vastleggenExportMeldingRequest1 = vastleggenExportMeldingRequest1
            Dim retVal As vastleggenExportMeldingResponse = CType(Me,MeldingenService).vastleggenExportMelding(inValue)
            ' Returns vastleggenExportMeldingResponse1 as read from the reply, which may be
            ' Nothing.
            Return retVal.vastleggenExportMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Dood channel call; like the others, it forwards the wrapped request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_vastleggenDoodMelding(ByVal request As vastleggenDoodMeldingRequest) As vastleggenDoodMeldingResponse Implements MeldingenService.vastleggenDoodMelding
            Return MyBase.Channel.vastleggenDoodMelding(request)
        End Function
        
        ''' <summary>
        ''' Dood convenience overload, with the same three steps: wrap into
        ''' vastleggenDoodMeldingRequest, send, and unwrap vastleggenDoodMeldingResponse1.
        ''' </summary>
        Public Function vastleggenDoodMelding(ByVal vastleggenDoodMeldingRequest1 As vastleggenDoodMeldingRequestType) As vastleggenDoodMeldingResponseType
            Dim inValue As vastleggenDoodMeldingRequest = New vastleggenDoodMeldingRequest()
            inValue.vastleggenDoodMeldingRequest1 = vastleggenDoodMeldingRequest1
            Dim retVal As vastleggenDoodMeldingResponse = CType(Me,MeldingenService).vastleggenDoodMelding(inValue)
            Return retVal.vastleggenDoodMeldingResponse1
        End Function
        
        ''' <summary>
        ''' Channel call for intrekken, the last of the eight explicit implementations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ref_nl_minlnv_meldingen_v3_MeldingenService_intrekkenMelding(ByVal request As intrekkenMeldingRequest) As intrekkenMeldingResponse Implements MeldingenService.intrekkenMelding
            Return MyBase.Channel.intrekkenMelding(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload for intrekken; like the rest, it returns only the inner response
        ''' object and drops the wrapper.
        ''' </summary>
        Public Function intrekkenMelding(ByVal intrekkenMeldingRequest1 As intrekkenMeldingRequestType) As intrekkenMeldingResponseType
            Dim inValue As intrekkenMeldingRequest = New intrekkenMeldingRequest()
            inValue.intrekkenMeldingRequest1 = intrekkenMeldingRequest1
            Dim retVal As intrekkenMeldingResponse = CType(Me,MeldingenService).intrekkenMelding(inValue)
            ' Nothing here if the reply's intrekkenMeldingResponse element was missing.
            Return retVal.intrekkenMeldingResponse1
        End Function
    End Class
End Namespace
