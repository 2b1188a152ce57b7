' Client-side SOAP proxy for a set of registration and lookup operations, plus the XML-mapped data
' classes it sends and receives. MeldingenServiceService inherits SoapHttpClientProtocol. Each
' operation method hands its single request object to Invoke or BeginInvoke, which serialize it
' with XmlSerializer into an RPC/literal SOAP envelope, post it to Url, and deserialize the reply
' into the matching response class. Every operation comes in three forms: a blocking call, a Begin
' method that starts the request and returns an IAsyncResult, and an End method that takes that
' IAsyncResult and yields the response. The data classes are field-backed properties whose
' attributes fix element names, namespaces and how Nothing is written, and a response class can
' inherit its request class so the reply echoes the request fields.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingenws
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and the binding attribute
    ''' names the WSDL binding that the operation methods belong to. Each XmlInclude registers an
    ''' extra type with the serializer, so an object of that type can be written and read, marked
    ''' with xsi:type, where a base type is declared. If an entry is dropped, XmlSerializer throws
    ''' InvalidOperationException when it meets an object of that type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(name:="MeldingenWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/meldingenWS_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMerkenMeldingType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMeldingZonderHerstelType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensRequestZonderHerstelType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMeldingType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMeldingOptioneelHerstelType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensRequestType))>  _
    Public Class MeldingenServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the Url assignment below overrides whatever
            ' default the protocol base class holds.
            MyBase.New
            ' This is the default endpoint for every call made through this instance. Url is read
            ' when a call starts, so callers that target another server assign it after
            ' construction and before the first Invoke or BeginInvoke; a later change affects only
            ' requests started afterwards.
            Me.Url = "http://HOST/bms_v2_0/services/MeldingenWS"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMeldingstypen(ByVal request As raadplegenMeldingstypenRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenMeldingstypenResponse")> raadplegenMeldingstypenResponseType
            ' Invoke looks up the SOAP settings of this class's method by the name in this string,
            ' so the string must equal the enclosing method's name. The call blocks until the
            ' reply arrives. A SOAP fault from the server raises SoapException, and a transport
            ' failure or timeout raises WebException.
            Dim results() As Object = Me.Invoke("raadplegenMeldingstypen", New Object() {request})
            ' The operation has one return value and no ByRef parameters, so the deserialized
            ' response is the only entry in results and sits at index 0.
            Return CType(results(0),raadplegenMeldingstypenResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginraadplegenMeldingstypen(ByVal request As raadplegenMeldingstypenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The callback may be Nothing; when it is
            ' given, it runs once the reply or an error is in. asyncState comes back as
            ' IAsyncResult.AsyncState, which lets one callback tell concurrent requests apart.
            Return Me.BeginInvoke("raadplegenMeldingstypen", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndraadplegenMeldingstypen(ByVal asyncResult As System.IAsyncResult) As raadplegenMeldingstypenResponseType
            ' EndInvoke waits for completion if it has not happened yet. Any fault or transport
            ' error raised during the request is thrown here, not inside the callback, so error
            ' handling belongs around the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast assumes the IAsyncResult came from BeginraadplegenMeldingstypen. A result
            ' from another operation's Begin method deserializes to a different type and fails
            ' here with InvalidCastException.
            Return CType(results(0),raadplegenMeldingstypenResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMeldingenAlg(ByVal request As raadplegenMeldingAlgRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenMeldingAlgResponse")> raadplegenMeldingAlgResponseType
            ' The operation name uses MeldingenAlg, while the request type and the response
            ' element use MeldingAlg. Only the method name matters to Invoke, so renaming this
            ' method means changing this string with it, but not the element name.
            Dim results() As Object = Me.Invoke("raadplegenMeldingenAlg", New Object() {request})
            Return CType(results(0),raadplegenMeldingAlgResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginraadplegenMeldingenAlg(ByVal request As raadplegenMeldingAlgRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request object may still be read after Begin returns, so leave it unchanged
            ' until the matching End call has completed.
            Return Me.BeginInvoke("raadplegenMeldingenAlg", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndraadplegenMeldingenAlg(ByVal asyncResult As System.IAsyncResult) As raadplegenMeldingAlgResponseType
            ' Pair each Begin call with exactly one End call, made with the IAsyncResult that
            ' Begin returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadplegenMeldingAlgResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMeldingDetail(ByVal request As raadplegenMeldingDetailRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenMeldingDetailResponse")> raadplegenMeldingDetailResponseType
            ' A blocking call waits at most the inherited Timeout value in milliseconds, 100
            ' seconds by default, and then fails with WebException. Raise Timeout before a call
            ' when replies are slow.
            Dim results() As Object = Me.Invoke("raadplegenMeldingDetail", New Object() {request})
            ' A SOAP fault never reaches this cast because Invoke throws first, so a returned
            ' object means the server sent a normal response body.
            Return CType(results(0),raadplegenMeldingDetailResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginraadplegenMeldingDetail(ByVal request As raadplegenMeldingDetailRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Calling Abort on the proxy cancels requests started this way. Their End calls then
            ' throw WebException instead of returning a response.
            Return Me.BeginInvoke("raadplegenMeldingDetail", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndraadplegenMeldingDetail(ByVal asyncResult As System.IAsyncResult) As raadplegenMeldingDetailResponseType
            ' Same unwrap as the blocking form. An exception from the request comes out of
            ' EndInvoke before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadplegenMeldingDetailResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenVlaggen(ByVal request As raadplegenVlaggenRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenVlaggenResponse")> raadplegenVlaggenResponseType
            ' New Object() {request} is the SOAP parameter list. Its single entry is serialized as
            ' the one message part, under the element name the request type declares.
            Dim results() As Object = Me.Invoke("raadplegenVlaggen", New Object() {request})
            Return CType(results(0),raadplegenVlaggenResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginraadplegenVlaggen(ByVal request As raadplegenVlaggenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Like the other Begin methods, this returns right away. Completion can be detected
            ' through the callback, by polling IsCompleted, or by waiting on AsyncWaitHandle
            ' before calling End.
            Return Me.BeginInvoke("raadplegenVlaggen", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndraadplegenVlaggen(ByVal asyncResult As System.IAsyncResult) As raadplegenVlaggenResponseType
            ' If End is called before the request finishes, it blocks the calling thread until the
            ' reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadplegenVlaggenResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenOntbrekendeMeldingen(ByVal request As raadplegenOntbrekendeMeldingenRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenOntbrekendeMeldingenResponse")> raadplegenOntbrekendeMeldingenResponseType
            ' The Invoke string, the request type and the response cast belong together, so
            ' renaming or retyping the operation means changing all three.
            Dim results() As Object = Me.Invoke("raadplegenOntbrekendeMeldingen", New Object() {request})
            Return CType(results(0),raadplegenOntbrekendeMeldingenResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginraadplegenOntbrekendeMeldingen(ByVal request As raadplegenOntbrekendeMeldingenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The async form shares the connection settings of this proxy instance, such as Url,
            ' Timeout and Credentials, as they are when the request starts.
            Return Me.BeginInvoke("raadplegenOntbrekendeMeldingen", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndraadplegenOntbrekendeMeldingen(ByVal asyncResult As System.IAsyncResult) As raadplegenOntbrekendeMeldingenResponseType
            ' Same index-0 unwrap. The response type matches the XmlElement name given on the
            ' return value of the blocking method above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadplegenOntbrekendeMeldingenResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenAanvoerMelding(ByVal request As vastleggenAanvoerMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenAanvoerMeldingResponse")> vastleggenAanvoerMeldingResponseType
            ' Invoke does not retry. A timeout raises WebException even when the server may
            ' already have processed the request, so resending can submit the same request again.
            Dim results() As Object = Me.Invoke("vastleggenAanvoerMelding", New Object() {request})
            Return CType(results(0),vastleggenAanvoerMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenAanvoerMelding(ByVal request As vastleggenAanvoerMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is serialized from the object's current property values, so any field
            ' left as Nothing is handled according to its XmlElement settings at that point.
            Return Me.BeginInvoke("vastleggenAanvoerMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenAanvoerMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenAanvoerMeldingResponseType
            ' Exceptions from the request surface here, so the caller's error handling for the
            ' async form must wrap this End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),vastleggenAanvoerMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenAfvoerMelding(ByVal request As vastleggenAfvoerMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenAfvoerMeldingResponse")> vastleggenAfvoerMeldingResponseType
            ' The request object goes to the server unchanged, and nothing is validated on the
            ' client. Required fields left empty only show up as a fault or an error result from
            ' the server.
            Dim results() As Object = Me.Invoke("vastleggenAfvoerMelding", New Object() {request})
            Return CType(results(0),vastleggenAfvoerMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenAfvoerMelding(ByVal request As vastleggenAfvoerMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asyncState object is held by the IAsyncResult until End is called and is not
            ' otherwise touched by the proxy.
            Return Me.BeginInvoke("vastleggenAfvoerMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenAfvoerMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenAfvoerMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast relies on the response element declared on vastleggenAfvoerMelding's return
            ' value.
            Return CType(results(0),vastleggenAfvoerMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenImportMelding(ByVal request As vastleggenImportMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenImportMeldingResponse")> vastleggenImportMeldingResponseType
            ' The same request and response pattern as the other operations applies. Only the
            ' operation name string and the two types differ.
            Dim results() As Object = Me.Invoke("vastleggenImportMelding", New Object() {request})
            Return CType(results(0),vastleggenImportMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenImportMelding(ByVal request As vastleggenImportMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs on a thread chosen by the framework, not on the caller's thread,
            ' so user-interface updates from it need marshalling.
            Return Me.BeginInvoke("vastleggenImportMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenImportMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenImportMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the single returned object in the same way as the blocking
            ' vastleggenImportMelding.
            Return CType(results(0),vastleggenImportMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenGeboorteMelding(ByVal request As vastleggenGeboorteMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenGeboorteMeldingResponse")> vastleggenGeboorteMeldingResponseType
            ' A blocking call; use the Begin and End pair below when the calling thread must stay
            ' responsive.
            Dim results() As Object = Me.Invoke("vastleggenGeboorteMelding", New Object() {request})
            Return CType(results(0),vastleggenGeboorteMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenGeboorteMelding(ByVal request As vastleggenGeboorteMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the registration without blocking. The reply is available only through
            ' EndvastleggenGeboorteMelding.
            Return Me.BeginInvoke("vastleggenGeboorteMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenGeboorteMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenGeboorteMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Errors from the asynchronous request are thrown here, not from the Begin call.
            Return CType(results(0),vastleggenGeboorteMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenDoodMelding(ByVal request As vastleggenDoodMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenDoodMeldingResponse")> vastleggenDoodMeldingResponseType
            ' The string must stay identical to the method name, since Invoke resolves the SOAP
            ' mapping through it.
            Dim results() As Object = Me.Invoke("vastleggenDoodMelding", New Object() {request})
            Return CType(results(0),vastleggenDoodMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenDoodMelding(ByVal request As vastleggenDoodMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' As with the other Begin methods, the returned IAsyncResult must be kept and passed
            ' to the End method.
            Return Me.BeginInvoke("vastleggenDoodMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenDoodMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenDoodMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result has the type declared by the blocking method's return, so both forms hand
            ' back the same kind of object.
            Return CType(results(0),vastleggenDoodMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenDoodGeborenDierMelding(ByVal request As vastleggenDoodGeborenDierMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenDoodGeborenDierMeldingResponse")> vastleggenDoodGeborenDierMeldingResponseType
            ' This method name is long and close to vastleggenDoodMelding; a typo in the string
            ' makes Invoke fail to find the method, so copy it exactly.
            Dim results() As Object = Me.Invoke("vastleggenDoodGeborenDierMelding", New Object() {request})
            Return CType(results(0),vastleggenDoodGeborenDierMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenDoodGeborenDierMelding(ByVal request As vastleggenDoodGeborenDierMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking; pair it with
            ' EndvastleggenDoodGeborenDierMelding.
            Return Me.BeginInvoke("vastleggenDoodGeborenDierMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenDoodGeborenDierMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenDoodGeborenDierMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index-0 unwrap as every other End method here.
            Return CType(results(0),vastleggenDoodGeborenDierMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenExportMelding(ByVal request As vastleggenExportMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenExportMeldingResponse")> vastleggenExportMeldingResponseType
            ' Blocks for the round trip. A fault comes back as SoapException, whose Detail holds
            ' any fault detail XML the server sent.
            Dim results() As Object = Me.Invoke("vastleggenExportMelding", New Object() {request})
            Return CType(results(0),vastleggenExportMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenExportMelding(ByVal request As vastleggenExportMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of vastleggenExportMelding, sharing this instance's Url and Timeout.
            Return Me.BeginInvoke("vastleggenExportMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenExportMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenExportMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the lone entry in results to this operation's response type.
            Return CType(results(0),vastleggenExportMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenMerkblokkadeMelding(ByVal request As vastleggenMerkblokkadeMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenMerkblokkadeMeldingResponse")> vastleggenMerkblokkadeMeldingResponseType
            ' The request and response types are specific to this operation and cannot be swapped
            ' with those of similar operations, because the serializer maps them by their declared
            ' element names.
            Dim results() As Object = Me.Invoke("vastleggenMerkblokkadeMelding", New Object() {request})
            Return CType(results(0),vastleggenMerkblokkadeMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenMerkblokkadeMelding(ByVal request As vastleggenMerkblokkadeMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin returns at once; the request runs in the background until End collects it.
            Return Me.BeginInvoke("vastleggenMerkblokkadeMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenMerkblokkadeMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenMerkblokkadeMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for completion if needed, then unwraps the single result.
            Return CType(results(0),vastleggenMerkblokkadeMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenNoodslachtMelding(ByVal request As vastleggenNoodslachtMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenNoodslachtMeldingResponse")> vastleggenNoodslachtMeldingResponseType
            ' The same blocking Invoke pattern, with the operation identified by the method-name
            ' string.
            Dim results() As Object = Me.Invoke("vastleggenNoodslachtMelding", New Object() {request})
            Return CType(results(0),vastleggenNoodslachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenNoodslachtMelding(ByVal request As vastleggenNoodslachtMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the asynchronous request; asyncState is returned untouched through the
            ' IAsyncResult.
            Return Me.BeginInvoke("vastleggenNoodslachtMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenNoodslachtMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenNoodslachtMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults or transport errors from the request are rethrown here.
            Return CType(results(0),vastleggenNoodslachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenSlachtMelding(ByVal request As vastleggenSlachtMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenSlachtMeldingResponse")> vastleggenSlachtMeldingResponseType
            ' Blocking call whose single parameter becomes the one SOAP message part.
            Dim results() As Object = Me.Invoke("vastleggenSlachtMelding", New Object() {request})
            Return CType(results(0),vastleggenSlachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenSlachtMelding(ByVal request As vastleggenSlachtMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async counterpart of vastleggenSlachtMelding.
            Return Me.BeginInvoke("vastleggenSlachtMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenSlachtMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenSlachtMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single returned object is at index 0 and is cast to the operation's response
            ' type.
            Return CType(results(0),vastleggenSlachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenCombiImportSlachtMelding(ByVal request As vastleggenCombiImportSlachtMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenCombiImportSlachtMeldingResponse")> vastleggenCombiImportSlachtMeldingResponseType
            ' One request object carries all the data for this combined operation; the proxy sends
            ' one SOAP call, not two.
            Dim results() As Object = Me.Invoke("vastleggenCombiImportSlachtMelding", New Object() {request})
            Return CType(results(0),vastleggenCombiImportSlachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenCombiImportSlachtMelding(ByVal request As vastleggenCombiImportSlachtMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the combined request asynchronously; pair it with the End method below.
            Return Me.BeginInvoke("vastleggenCombiImportSlachtMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenCombiImportSlachtMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenCombiImportSlachtMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the combined operation's response the same way as the single operations.
            Return CType(results(0),vastleggenCombiImportSlachtMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenOverdrachtMerken(ByVal request As vastleggenOverdrachtMerkenRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenOverdrachtMerkenResponse")> vastleggenOverdrachtMerkenResponseType
            ' Blocking call. As elsewhere, the string, the request type and the cast must change
            ' together.
            Dim results() As Object = Me.Invoke("vastleggenOverdrachtMerken", New Object() {request})
            Return CType(results(0),vastleggenOverdrachtMerkenResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenOverdrachtMerken(ByVal request As vastleggenOverdrachtMerkenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request object must stay unchanged until EndvastleggenOverdrachtMerken returns.
            Return Me.BeginInvoke("vastleggenOverdrachtMerken", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenOverdrachtMerken(ByVal asyncResult As System.IAsyncResult) As vastleggenOverdrachtMerkenResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows request errors, then unwraps index 0.
            Return CType(results(0),vastleggenOverdrachtMerkenResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenTijdelijkMerk(ByVal request As vastleggenTijdelijkMerkRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenTijdelijkMerkResponse")> vastleggenTijdelijkMerkResponseType
            ' Sends one request per call, with no batching across calls.
            Dim results() As Object = Me.Invoke("vastleggenTijdelijkMerk", New Object() {request})
            Return CType(results(0),vastleggenTijdelijkMerkResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenTijdelijkMerk(ByVal request As vastleggenTijdelijkMerkRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start; the IAsyncResult ties the later End call to this request.
            Return Me.BeginInvoke("vastleggenTijdelijkMerk", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenTijdelijkMerk(ByVal asyncResult As System.IAsyncResult) As vastleggenTijdelijkMerkResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the deserialized response for this operation.
            Return CType(results(0),vastleggenTijdelijkMerkResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenVervangendMerk(ByVal request As vastleggenVervangendMerkRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenVervangendMerkResponse")> vastleggenVervangendMerkResponseType
            ' The same synchronous pattern; a fault raises SoapException before any cast.
            Dim results() As Object = Me.Invoke("vastleggenVervangendMerk", New Object() {request})
            Return CType(results(0),vastleggenVervangendMerkResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenVervangendMerk(ByVal request As vastleggenVervangendMerkRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form; the callback may be Nothing if the caller polls or waits instead.
            Return Me.BeginInvoke("vastleggenVervangendMerk", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenVervangendMerk(ByVal asyncResult As System.IAsyncResult) As vastleggenVervangendMerkResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for the reply if needed, then returns it typed.
            Return CType(results(0),vastleggenVervangendMerkResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vastleggenDiervlagMelding(ByVal request As vastleggenDiervlagMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("vastleggenDiervlagMeldingResponse")> vastleggenDiervlagMeldingResponseType
            ' Blocking call for this operation, using the shared Invoke pattern.
            Dim results() As Object = Me.Invoke("vastleggenDiervlagMelding", New Object() {request})
            Return CType(results(0),vastleggenDiervlagMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginvastleggenDiervlagMelding(ByVal request As vastleggenDiervlagMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of vastleggenDiervlagMelding.
            Return Me.BeginInvoke("vastleggenDiervlagMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvastleggenDiervlagMelding(ByVal asyncResult As System.IAsyncResult) As vastleggenDiervlagMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the single result of the async call.
            Return CType(results(0),vastleggenDiervlagMeldingResponseType)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function intrekkenMelding(ByVal request As intrekkenMeldingRequestType) As <System.Xml.Serialization.XmlElementAttribute("intrekkenMeldingResponse")> intrekkenMeldingResponseType
            ' Its request and response classes are shown below: the response inherits the request,
            ' so the reply carries back the identifying fields along with the result.
            Dim results() As Object = Me.Invoke("intrekkenMelding", New Object() {request})
            Return CType(results(0),intrekkenMeldingResponseType)
        End Function
        
        '''<remarks/>
        Public Function BeginintrekkenMelding(ByVal request As intrekkenMeldingRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of intrekkenMelding.
            Return Me.BeginInvoke("intrekkenMelding", New Object() {request}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndintrekkenMelding(ByVal asyncResult As System.IAsyncResult) As intrekkenMeldingResponseType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned object is an intrekkenMeldingResponseType, so callers read both the
            ' echoed request fields and verwerkingsresultaat from it.
            Return CType(results(0),intrekkenMeldingResponseType)
        End Function
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMeldingstypenResponseType))>  _
    Public Class raadplegenMeldingstypenRequestType
        
        ''' <summary>
        ''' XmlSerializer reads and writes the public properties, not these private backing fields.
        ''' Each field holds exactly what was last assigned, with no validation or trimming.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Like requestID, this field has no IsNullable setting on its property, so Nothing leaves
        ''' the element out of the XML entirely.
        ''' </summary>
        Private relatienummerHouderField As String
        
        ''' <summary>
        ''' Its property carries IsNullable, so Nothing is written as an empty element marked
        ''' xsi:nil instead of being left out.
        ''' </summary>
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' This array can be Nothing or empty, and both cases produce no selDiersoorten elements in
        ''' the request.
        ''' </summary>
        Private selDiersoortenField() As selDiersoortenType
        
        '''<remarks/>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheid() As String
            Get
                ' Because of IsNullable, a Nothing value still produces a meldingeenheid element
                ' with xsi:nil="true", unlike requestID and relatienummerHouder, which disappear
                ' when Nothing.
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("selDiersoorten")>  _
        Public Property selDiersoorten() As selDiersoortenType()
            Get
                ' Each array item becomes its own selDiersoorten element directly under the
                ' request, with no wrapping list element. When the XML holds no such elements,
                ' deserialization leaves this property Nothing rather than an empty array.
                Return Me.selDiersoortenField
            End Get
            Set
                ' The array is stored by reference, so changing its items after assignment changes
                ' what is serialized.
                Me.selDiersoortenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class selDiersoortenType
        
        ''' <summary>
        ''' Integer has no Nothing state and no matching Specified flag, so selDiersoort is always
        ''' written, and an instance never assigned sends 0.
        ''' </summary>
        Private selDiersoortField As Integer
        
        '''<remarks/>
        Public Property selDiersoort() As Integer
            Get
                Return Me.selDiersoortField
            End Get
            Set
                ' Any Integer is accepted here; no range check happens on the client.
                Me.selDiersoortField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(intrekkenMeldingResponseType))>  _
    Public Class intrekkenMeldingRequestType
        
        ''' <summary>
        ''' Same header fields as raadplegenMeldingstypenRequestType, but meldingeenheid has no
        ''' IsNullable here, so Nothing omits the element instead of sending nil.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' This is the only field beyond the shared header. It is kept as a string and sent as
        ''' given, so leading zeros or formatting are preserved.
        ''' </summary>
        Private meldingnummerField As String
        
        '''<remarks/>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                ' Plain assignment; the value is serialized on the next call that uses this
                ' object.
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                ' Setting this to Nothing leaves the meldingnummer element out of the request.
                Me.meldingnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class intrekkenMeldingResponseType
        Inherits intrekkenMeldingRequestType
        
        ''' <summary>
        ''' Base-class members are serialized before derived ones, so the response XML lists the
        ''' echoed request fields first and verwerkingsresultaat after them.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Holds a reference to the deserialized result object; it is Nothing if the reply
                ' had no verwerkingsresultaat element.
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>  _
    Public Class verwerkingsresultaatType
        
        ''' <summary>
        ''' This class is in the algemeen namespace rather than the meldingen one, so its elements
        ''' bind only when the reply qualifies them with that namespace; otherwise the properties
        ''' stay Nothing.
        ''' </summary>
        Private foutcodeField As String
        
        Private foutmeldingField As String
        
        ''' <summary>
        ''' Both indicators are kept as raw strings with no parsing, so callers compare them against
        ''' the exact text the server sent.
        ''' </summary>
        Private soortFoutIndicatorField As String
        
        Private succesIndicatorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutcode() As String
            Get
                ' All four properties are IsNullable, so an xsi:nil element and an absent element
                ' both come back as Nothing.
                Return Me.foutcodeField
            End Get
            Set
                Me.foutcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                ' foutmelding is stored as received, with no trimming or decoding beyond what XML
                ' deserialization itself does.
                Me.foutmeldingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property succesIndicator() As String
            Get
                ' An unset succesIndicator reads as Nothing, so callers should handle Nothing
                ' before comparing it to a value.
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensDiervlagMeldingResponseType))>  _
    Public Class diergegevensDiervlagMeldingRequestType
        
        ''' <summary>
        ''' Three optional identification fields, each IsNullable, so any left as Nothing is sent as
        ''' an explicit nil element.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' dierSoort is a non-nullable Integer with no Specified flag, so it is always sent, as 0
        ''' if never assigned.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        Private vlagsoortCodeRedenField As String
        
        ''' <summary>
        ''' Dates are plain strings and are not converted to or from DateTime, so the caller must
        ''' supply the text in the format the service expects.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                ' Stored as given; no check that the code or the numbers below belong together.
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' Assigning 0 and never assigning produce the same XML, so the server cannot tell
                ' them apart.
                Me.dierSoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vlagsoortCodeReden() As String
            Get
                ' vlagsoortCodeReden has no IsNullable, so Nothing leaves the element out rather
                ' than sending nil.
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                ' datumIngang also has no IsNullable; Nothing omits it from the XML.
                Me.datumIngangField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                ' datumEinde is IsNullable, so an open end date left as Nothing is still sent, as
                ' an explicit nil element.
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
    End Class
End Namespace
