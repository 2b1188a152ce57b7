Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    ''' <summary>
    ''' Contract for five operations, each declared twice: a blocking form and an Async form
    ''' returning Task. WCF maps each pair to one operation, so both send the same message and the
    ''' caller picks whichever it calls. ConfigurationName is the contract name an endpoint entry
    ''' must use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ienr.org/schemas/services/mutatiesWS_v3_0", ConfigurationName:="ref.nl.minlnv.mutaties.v3.MutatiesService")>  _
    Public Interface MutatiesService
        
        ''' <summary>
        ''' Every operation here carries Action "" and ReplyAction "*", so requests differ on the
        ''' wire only by their body element. XmlSerializer formats the body and any fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenMutatieOrders(ByVal request As raadplegenMutatieOrdersRequest) As raadplegenMutatieOrdersResponse
        
        ''' <summary>
        ''' Task-returning twin of raadplegenMutatieOrders. It shares the operation and message
        ''' types, and the Task completes with the response or faults with the exception the
        ''' blocking call would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function raadplegenMutatieOrdersAsync(ByVal request As raadplegenMutatieOrdersRequest) As System.Threading.Tasks.Task(Of raadplegenMutatieOrdersResponse)
        
        ''' <summary>
        ''' Blocking call: the calling thread waits for the reply, or until the binding's send
        ''' timeout ends the wait with an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenMeldingStatusMutaties(ByVal request As verstrekkenMeldingStatusMutatiesRequest) As verstrekkenMeldingStatusMutatiesResponse
        
        ''' <summary>
        ''' Async twin of the call above, taking the same request message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenMeldingStatusMutatiesAsync(ByVal request As verstrekkenMeldingStatusMutatiesRequest) As System.Threading.Tasks.Task(Of verstrekkenMeldingStatusMutatiesResponse)
        
        ''' <summary>
        ''' Same single-part, unwrapped message pattern as the other operations; only the request
        ''' and response types differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenDierMutaties(ByVal request As verstrekkenDierMutatiesRequest) As verstrekkenDierMutatiesResponse
        
        ''' <summary>
        ''' Await this instead of the blocking form to keep the caller's thread free while the reply
        ''' is pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenDierMutatiesAsync(ByVal request As verstrekkenDierMutatiesRequest) As System.Threading.Tasks.Task(Of verstrekkenDierMutatiesResponse)
        
        ''' <summary>
        ''' Blocking form; the response message's single field holds the payload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenNawMutaties(ByVal request As verstrekkenNawMutatiesRequest) As verstrekkenNawMutatiesResponse
        
        ''' <summary>
        ''' Async form of verstrekkenNawMutaties.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenNawMutatiesAsync(ByVal request As verstrekkenNawMutatiesRequest) As System.Threading.Tasks.Task(Of verstrekkenNawMutatiesResponse)
        
        ''' <summary>
        ''' Longest message names in the contract; the element names on the wire match these class
        ''' names without the 1 suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal request As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest) As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse
        
        ''' <summary>
        ''' Async form; the Task carries the same response message type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenPeriodeVanVerantwoordelijkheidMutatiesAsync(ByVal request As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest) As System.Threading.Tasks.Task(Of verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse)
        
        ''' <summary>
        ''' Last of the five operation pairs; its message classes close the namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenMerkBestellingen(ByVal request As verstrekkenMerkBestellingenRequest) As verstrekkenMerkBestellingenResponse
        
        ''' <summary>
        ''' Async form of verstrekkenMerkBestellingen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verstrekkenMerkBestellingenAsync(ByVal request As verstrekkenMerkBestellingenRequest) As System.Threading.Tasks.Task(Of verstrekkenMerkBestellingenResponse)
    End Interface

    ''' <summary>
    ''' IsWrapped false: the body holds the raadplegenMutatieOrdersRequest element directly, with no
    ''' operation wrapper around it, unlike the wrapped merken messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenMutatieOrdersRequest
        
        ''' <summary>
        ''' Name and ElementName both map this field to the element raadplegenMutatieOrdersRequest.
        ''' The field ends in 1 only because a member can't share its class's name, and the suffix
        ''' never reaches the XML. Change both attributes together: MessageBodyMember names the
        ''' message part, and XmlElement names the element the serializer writes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenMutatieOrdersRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenMutatieOrdersRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public raadplegenMutatieOrdersRequest1 As raadplegenMutatieOrdersRequestType
        
        ''' <summary>
        ''' Leaves the payload Nothing; assign the field before passing the message to the channel.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed object by reference, so changes made to it before the call is sent
        ''' show up in the message.
        ''' </summary>
        Public Sub New(ByVal raadplegenMutatieOrdersRequest1 As raadplegenMutatieOrdersRequestType)
            MyBase.New
            Me.raadplegenMutatieOrdersRequest1 = raadplegenMutatieOrdersRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped reply: the body's single element is read straight into the field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class raadplegenMutatieOrdersResponse
        
        ''' <summary>
        ''' Nothing when the reply body holds no raadplegenMutatieOrdersResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="raadplegenMutatieOrdersResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="raadplegenMutatieOrdersResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public raadplegenMutatieOrdersResponse1 As raadplegenMutatieOrdersResponseType
        
        ''' <summary>
        ''' Used when the reply is read; the field is then filled from the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal raadplegenMutatieOrdersResponse1 As raadplegenMutatieOrdersResponseType)
            MyBase.New
            Me.raadplegenMutatieOrdersResponse1 = raadplegenMutatieOrdersResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for verstrekkenMeldingStatusMutaties, built on the same unwrapped,
    ''' single-part pattern as the order query.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenMeldingStatusMutatiesRequest
        
        ''' <summary>
        ''' The explicit element name keeps the 1 suffix off the wire; the types namespace must
        ''' match the one the service expects for this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenMeldingStatusMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenMeldingStatusMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenMeldingStatusMutatiesRequest1 As verstrekkenMeldingStatusMutatiesRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing payload in one step, for callers of the interface method that takes
        ''' the message class.
        ''' </summary>
        Public Sub New(ByVal verstrekkenMeldingStatusMutatiesRequest1 As verstrekkenMeldingStatusMutatiesRequestType)
            MyBase.New
            Me.verstrekkenMeldingStatusMutatiesRequest1 = verstrekkenMeldingStatusMutatiesRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message whose single field receives the status payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenMeldingStatusMutatiesResponse
        
        ''' <summary>
        ''' Nothing when the reply lacks this element, so check it before reading the payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenMeldingStatusMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenMeldingStatusMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenMeldingStatusMutatiesResponse1 As verstrekkenMeldingStatusMutatiesResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal verstrekkenMeldingStatusMutatiesResponse1 As verstrekkenMeldingStatusMutatiesResponseType)
            MyBase.New
            Me.verstrekkenMeldingStatusMutatiesResponse1 = verstrekkenMeldingStatusMutatiesResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for verstrekkenDierMutaties; the payload element is the whole body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenDierMutatiesRequest
        
        ''' <summary>
        ''' Element name and namespace here must match the response's pattern, or the serializer
        ''' will not find the part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenDierMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenDierMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenDierMutatiesRequest1 As verstrekkenDierMutatiesRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given.
        ''' </summary>
        Public Sub New(ByVal verstrekkenDierMutatiesRequest1 As verstrekkenDierMutatiesRequestType)
            MyBase.New
            Me.verstrekkenDierMutatiesRequest1 = verstrekkenDierMutatiesRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for verstrekkenDierMutaties; its field is filled when the body is read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenDierMutatiesResponse
        
        ''' <summary>
        ''' Left Nothing if the body has no verstrekkenDierMutatiesResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenDierMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenDierMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenDierMutatiesResponse1 As verstrekkenDierMutatiesResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal verstrekkenDierMutatiesResponse1 As verstrekkenDierMutatiesResponseType)
            MyBase.New
            Me.verstrekkenDierMutatiesResponse1 = verstrekkenDierMutatiesResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for verstrekkenNawMutaties, unwrapped with one body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenNawMutatiesRequest
        
        ''' <summary>
        ''' The part and element both carry the name verstrekkenNawMutatiesRequest, in the mutaties
        ''' types namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenNawMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenNawMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenNawMutatiesRequest1 As verstrekkenNawMutatiesRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The payload is stored by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal verstrekkenNawMutatiesRequest1 As verstrekkenNawMutatiesRequestType)
            MyBase.New
            Me.verstrekkenNawMutatiesRequest1 = verstrekkenNawMutatiesRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for verstrekkenNawMutaties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenNawMutatiesResponse
        
        ''' <summary>
        ''' Nothing when the reply carries no matching element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenNawMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenNawMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenNawMutatiesResponse1 As verstrekkenNawMutatiesResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal verstrekkenNawMutatiesResponse1 As verstrekkenNawMutatiesResponseType)
            MyBase.New
            Me.verstrekkenNawMutatiesResponse1 = verstrekkenNawMutatiesResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for verstrekkenPeriodeVanVerantwoordelijkheidMutaties, following the same
    ''' unwrapped layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest
        
        ''' <summary>
        ''' The element name written to the body is the class name without the 1 suffix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single body part from the given payload.
        ''' </summary>
        Public Sub New(ByVal verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType)
            MyBase.New
            Me.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1 = verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for verstrekkenPeriodeVanVerantwoordelijkheidMutaties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse
        
        ''' <summary>
        ''' Left Nothing when the body lacks this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse1 As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse1 As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType)
            MyBase.New
            Me.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse1 = verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse1
        End Sub
    End Class

    ''' <summary>
    ''' Request message for verstrekkenMerkBestellingen; the body is the payload element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenMerkBestellingenRequest
        
        ''' <summary>
        ''' Name and ElementName must stay equal for the part and element to line up.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenMerkBestellingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenMerkBestellingenRequest", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenMerkBestellingenRequest1 As verstrekkenMerkBestellingenRequestType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload for sending.
        ''' </summary>
        Public Sub New(ByVal verstrekkenMerkBestellingenRequest1 As verstrekkenMerkBestellingenRequestType)
            MyBase.New
            Me.verstrekkenMerkBestellingenRequest1 = verstrekkenMerkBestellingenRequest1
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for verstrekkenMerkBestellingen, read into the single field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class verstrekkenMerkBestellingenResponse
        
        ''' <summary>
        ''' Nothing when the reply has no verstrekkenMerkBestellingenResponse element; check it
        ''' before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="verstrekkenMerkBestellingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(ElementName:="verstrekkenMerkBestellingenResponse", [Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
        Public verstrekkenMerkBestellingenResponse1 As verstrekkenMerkBestellingenResponseType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal verstrekkenMerkBestellingenResponse1 As verstrekkenMerkBestellingenResponseType)
            MyBase.New
            Me.verstrekkenMerkBestellingenResponse1 = verstrekkenMerkBestellingenResponse1
        End Sub
    End Class
End Namespace
