' Service contract of the KVS v2 client (ServiceClient in Reference.vb), written from the client's members.
Namespace ref.nl.skv.kvs.v2

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ref.nl.skv.kvs.v2.IService")>  _
    Public Interface IService

        ''' <summary>
        ''' Unlike the v1 contract, every operation appears twice: once as a blocking method and
        ''' once as an Async method that returns a Task. WCF merges a method with its Async-suffixed
        ''' twin into one operation, so both must carry identical Action and ReplyAction values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Authenticatie", ReplyAction:="http://tempuri.org/IService/AuthenticatieResponse")>  _
        Function Authenticatie(ByVal authenticatieRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieResponse

        ''' <summary>
        ''' The Task completes when the reply arrives. It faults with the WCF exception if the call
        ''' fails, and awaiting it rethrows that exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Authenticatie", ReplyAction:="http://tempuri.org/IService/AuthenticatieResponse")>  _
        Function AuthenticatieAsync(ByVal authenticatieRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AuthenticatieResponse)

        ''' <summary>
        ''' Types are written with Global.BrireTix so they resolve from the root namespace. They
        ''' cannot bind to the same-named types in ref.nl.skv.kvs, where AanmakenRitResponse also
        ''' exists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenRit", ReplyAction:="http://tempuri.org/IService/AanmakenRitResponse")>  _
        Function AanmakenRit(ByVal aanmakenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitResponse

        ''' <summary>
        ''' The Action text is the same as v1's AanmakenRit, so the two contracts are told apart by
        ''' endpoint address and ConfigurationName, not by message action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenRit", ReplyAction:="http://tempuri.org/IService/AanmakenRitResponse")>  _
        Function AanmakenRitAsync(ByVal aanmakenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenRitResponse)

        ''' <summary>
        ''' The sync and Async members look the same to the service. A caller chooses one per call
        ''' and can mix both on the same channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenActiveRit", ReplyAction:="http://tempuri.org/IService/OpvragenActiveRitResponse")>  _
        Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenActiveRit", ReplyAction:="http://tempuri.org/IService/OpvragenActiveRitResponse")>  _
        Function OpvragenActiveRitAsync(ByVal opvragenActiveRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenActiveRitResponse)

        ''' <summary>
        ''' No order between creating, changing and deleting rides is stated by the contract; each
        ''' operation is an independent request and reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenRit", ReplyAction:="http://tempuri.org/IService/VerwijderenRitResponse")>  _
        Function VerwijderenRit(ByVal verwijderenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitResponse

        ''' <summary>
        ''' The Async twins take no cancellation parameter. A pending call ends only with its reply,
        ''' the binding's timeout, or the client being closed or aborted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenRit", ReplyAction:="http://tempuri.org/IService/VerwijderenRitResponse")>  _
        Function VerwijderenRitAsync(ByVal verwijderenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenRitResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OphalenRitKlaar", ReplyAction:="http://tempuri.org/IService/OphalenRitKlaarResponse")>  _
        Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OphalenRitKlaar", ReplyAction:="http://tempuri.org/IService/OphalenRitKlaarResponse")>  _
        Function OphalenRitKlaarAsync(ByVal ophalenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OphalenRitKlaarResponse)

        ''' <summary>
        ''' RegistrerenKalf comes after the Rit operations here, while v1 lists it after
        ''' OpvragenActiveRit. Declaration order has no effect, because the Action identifies the
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/RegistrerenKalf", ReplyAction:="http://tempuri.org/IService/RegistrerenKalfResponse")>  _
        Function RegistrerenKalf(ByVal registrerenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/RegistrerenKalf", ReplyAction:="http://tempuri.org/IService/RegistrerenKalfResponse")>  _
        Function RegistrerenKalfAsync(ByVal registrerenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.RegistrerenKalfResponse)

        ''' <summary>
        ''' Each parameter name becomes the request's element name in the message body, so renaming
        ''' a parameter changes what is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenKalf", ReplyAction:="http://tempuri.org/IService/VerwijderenKalfResponse")>  _
        Function VerwijderenKalf(ByVal verwijderenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenKalf", ReplyAction:="http://tempuri.org/IService/VerwijderenKalfResponse")>  _
        Function VerwijderenKalfAsync(ByVal verwijderenKalfRequest As Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.VerwijderenKalfResponse)

        ''' <summary>
        ''' This operation, OpvragenTeLossenRitten, Authenticatie and AanmakenDummyRit appear only
        ''' in v2. The v1 IService has none of these four.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/LossenRittenMetLoscode", ReplyAction:="http://tempuri.org/IService/LossenRittenMetLoscodeResponse")>  _
        Function LossenRittenMetLoscode(ByVal lossenRittenMetLoscodeRequest As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/LossenRittenMetLoscode", ReplyAction:="http://tempuri.org/IService/LossenRittenMetLoscodeResponse")>  _
        Function LossenRittenMetLoscodeAsync(ByVal lossenRittenMetLoscodeRequest As Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.LossenRittenMetLoscodeResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenTeLossenRitten", ReplyAction:="http://tempuri.org/IService/OpvragenTeLossenRittenResponse")>  _
        Function OpvragenTeLossenRitten(ByVal opvragenTeLossenRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenTeLossenRitten", ReplyAction:="http://tempuri.org/IService/OpvragenTeLossenRittenResponse")>  _
        Function OpvragenTeLossenRittenAsync(ByVal opvragenTeLossenRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenTeLossenRittenResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenBeschikbareRitten", ReplyAction:="http://tempuri.org/IService/OpvragenBeschikbareRittenResponse")>  _
        Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenBeschikbareRitten", ReplyAction:="http://tempuri.org/IService/OpvragenBeschikbareRittenResponse")>  _
        Function OpvragenBeschikbareRittenAsync(ByVal opvragenBeschikbareRittenRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenBeschikbareRittenResponse)

        ''' <summary>
        ''' The parameter is named opvragenRit1, but MessageParameterAttribute sets the wire name to
        ''' opvragenRit. The Async twin already uses that name for its own parameter, so both
        ''' methods describe one request element. Without the attribute the sync method's element
        ''' would become opvragenRit1, and the pair's message descriptions would no longer match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenRit", ReplyAction:="http://tempuri.org/IService/OpvragenRitResponse")>  _
        Function OpvragenRit(<System.ServiceModel.MessageParameterAttribute(Name:="opvragenRit")> ByVal opvragenRit1 As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitResponse

        ''' <summary>
        ''' No MessageParameterAttribute is needed here, because the parameter already carries the
        ''' wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenRit", ReplyAction:="http://tempuri.org/IService/OpvragenRitResponse")>  _
        Function OpvragenRitAsync(ByVal opvragenRit As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenRitResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRit", ReplyAction:="http://tempuri.org/IService/OntvangenRitResponse")>  _
        Function OntvangenRit(ByVal ontvangenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRit", ReplyAction:="http://tempuri.org/IService/OntvangenRitResponse")>  _
        Function OntvangenRitAsync(ByVal ontvangenRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitResponse)

        ''' <summary>
        ''' Calling an Async method sends the request at once, and the returned Task only reports
        ''' the reply. If that Task is never awaited, any failure it holds goes unobserved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRitKlaar", ReplyAction:="http://tempuri.org/IService/OntvangenRitKlaarResponse")>  _
        Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRitKlaar", ReplyAction:="http://tempuri.org/IService/OntvangenRitKlaarResponse")>  _
        Function OntvangenRitKlaarAsync(ByVal ontvangenRitKlaarRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OntvangenRitKlaarResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasse", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasseResponse")>  _
        Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasse", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasseResponse")>  _
        Function OpvragenAfkeurGewichtsklasseAsync(ByVal opvragenAfkeurGewichtsklasseRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGewichtsklasseResponse)

        ''' <summary>
        ''' The request and response types come from the v2 namespace, so v1 request objects can't
        ''' be passed here without converting them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGezondheid", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGezondheidResponse")>  _
        Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGezondheid", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGezondheidResponse")>  _
        Function OpvragenAfkeurGezondheidAsync(ByVal opvragenAfkeurGezondheidRequest As Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.OpvragenAfkeurGezondheidResponse)

        ''' <summary>
        ''' AanmakenDummyRit has its own Action and ReplyAction, distinct from AanmakenRit, so the
        ''' service tells the two apart by Action alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenDummyRit", ReplyAction:="http://tempuri.org/IService/AanmakenDummyRitResponse")>  _
        Function AanmakenDummyRit(ByVal aanmakenDummyRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitRequest) As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitResponse

        ''' <summary>
        ''' The interface holds 16 operations, each as a sync and Async pair, for 32 methods in all.
        ''' Any class implementing it must supply both forms of every operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenDummyRit", ReplyAction:="http://tempuri.org/IService/AanmakenDummyRitResponse")>  _
        Function AanmakenDummyRitAsync(ByVal aanmakenDummyRitRequest As Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitRequest) As System.Threading.Tasks.Task(Of Global.BrireTix.ref.nl.skv.kvs.v2.AanmakenDummyRitResponse)

    End Interface

End Namespace
