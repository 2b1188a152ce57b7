' Service contract of the KVS v3 client (ServiceClient in ../Reference.vb), written from the client's members.
Namespace ref.nl.skv.kvs.v3

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ref.nl.skv.kvs.v3.IService")>  _
    Public Interface IService

        ''' <summary>
        ''' The Action is the SOAP action header the request carries, and WCF dispatches the call by
        ''' it; ReplyAction is the action the reply must carry. Both must match what the service
        ''' publishes, character for character, under the tempuri.org namespace WCF uses when a
        ''' service sets none. The interface's ConfigurationName is the name an endpoint's contract
        ''' setting in the config file must give.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Authenticatie", ReplyAction:="http://tempuri.org/IService/AuthenticatieResponse")>  _
        Function Authenticatie(ByVal authenticatieRequest As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieRequest) As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieResponse

        ''' <summary>
        ''' WCF pairs a method ending in Async with the synchronous method of the same name without
        ''' that suffix and treats the two as one operation, which is why both carry identical
        ''' Action and ReplyAction values; WCF rejects the contract when it builds its description
        ''' if they differ. The returned Task completes when the reply arrives, and a fault or
        ''' communication error becomes the Task's exception instead of being thrown at the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/Authenticatie", ReplyAction:="http://tempuri.org/IService/AuthenticatieResponse")>  _
        Function AuthenticatieAsync(ByVal authenticatieRequest As BrireTix.ref.nl.skv.kvs.v3.AuthenticatieRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AuthenticatieResponse)

        ''' <summary>
        ''' The request object is written as one message part named after the parameter,
        ''' aanmakenRitRequest, so renaming the parameter changes the XML element the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenRit", ReplyAction:="http://tempuri.org/IService/AanmakenRitResponse")>  _
        Function AanmakenRit(ByVal aanmakenRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitResponse

        ''' <summary>
        ''' Sends the same message as AanmakenRit. The caller chooses between blocking the thread
        ''' and awaiting the Task, and the service cannot tell the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenRit", ReplyAction:="http://tempuri.org/IService/AanmakenRitResponse")>  _
        Function AanmakenRitAsync(ByVal aanmakenRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AanmakenRitResponse)

        ''' <summary>
        ''' Like each operation here, it takes exactly one request object and returns one response
        ''' object, so a new field belongs in the data contract of OpvragenActiveRitRequest or
        ''' OpvragenActiveRitResponse, not in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenActiveRit", ReplyAction:="http://tempuri.org/IService/OpvragenActiveRitResponse")>  _
        Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenActiveRit", ReplyAction:="http://tempuri.org/IService/OpvragenActiveRitResponse")>  _
        Function OpvragenActiveRitAsync(ByVal opvragenActiveRitRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenActiveRitResponse)

        ''' <summary>
        ''' Under default WCF behaviour, a call that returns normally has received a reply. A SOAP
        ''' fault from the service reaches the caller as a FaultException instead of as a
        ''' VerwijderenRitResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenRit", ReplyAction:="http://tempuri.org/IService/VerwijderenRitResponse")>  _
        Function VerwijderenRit(ByVal verwijderenRitRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenRit", ReplyAction:="http://tempuri.org/IService/VerwijderenRitResponse")>  _
        Function VerwijderenRitAsync(ByVal verwijderenRitRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.VerwijderenRitResponse)

        ''' <summary>
        ''' The reply is matched by the data contract names and namespaces declared on
        ''' OphalenRitKlaarResponse and its members, not by CLR names, so those attributes must
        ''' agree with what the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OphalenRitKlaar", ReplyAction:="http://tempuri.org/IService/OphalenRitKlaarResponse")>  _
        Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarRequest) As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OphalenRitKlaar", ReplyAction:="http://tempuri.org/IService/OphalenRitKlaarResponse")>  _
        Function OphalenRitKlaarAsync(ByVal ophalenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OphalenRitKlaarResponse)

        ''' <summary>
        ''' Nothing in the contract orders the calls. Any order the service needs, for example
        ''' between AanmakenRit and RegistrerenKalf, is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/RegistrerenKalf", ReplyAction:="http://tempuri.org/IService/RegistrerenKalfResponse")>  _
        Function RegistrerenKalf(ByVal registrerenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfRequest) As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/RegistrerenKalf", ReplyAction:="http://tempuri.org/IService/RegistrerenKalfResponse")>  _
        Function RegistrerenKalfAsync(ByVal registrerenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.RegistrerenKalfResponse)

        ''' <summary>
        ''' None of these operations sets IsOneWay, so each one is request-reply. Even
        ''' VerwijderenKalf blocks, or its Task stays pending, until the service answers or the
        ''' binding's send timeout passes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenKalf", ReplyAction:="http://tempuri.org/IService/VerwijderenKalfResponse")>  _
        Function VerwijderenKalf(ByVal verwijderenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfRequest) As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenKalf", ReplyAction:="http://tempuri.org/IService/VerwijderenKalfResponse")>  _
        Function VerwijderenKalfAsync(ByVal verwijderenKalfRequest As BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.VerwijderenKalfResponse)

        ''' <summary>
        ''' The parameter name lossenRittenMetLoscodeRequest sets the body element's name. The Async
        ''' twin uses the same name, which keeps the two messages identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/LossenRittenMetLoscode", ReplyAction:="http://tempuri.org/IService/LossenRittenMetLoscodeResponse")>  _
        Function LossenRittenMetLoscode(ByVal lossenRittenMetLoscodeRequest As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeRequest) As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/LossenRittenMetLoscode", ReplyAction:="http://tempuri.org/IService/LossenRittenMetLoscodeResponse")>  _
        Function LossenRittenMetLoscodeAsync(ByVal lossenRittenMetLoscodeRequest As BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.LossenRittenMetLoscodeResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenTeLossenRitten", ReplyAction:="http://tempuri.org/IService/OpvragenTeLossenRittenResponse")>  _
        Function OpvragenTeLossenRitten(ByVal opvragenTeLossenRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenTeLossenRitten", ReplyAction:="http://tempuri.org/IService/OpvragenTeLossenRittenResponse")>  _
        Function OpvragenTeLossenRittenAsync(ByVal opvragenTeLossenRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenTeLossenRittenResponse)

        ''' <summary>
        ''' Each call returns the whole response in one message, because the contract has no paging
        ''' or streaming. A large result is therefore bounded by the binding's maximum received
        ''' message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenBeschikbareRitten", ReplyAction:="http://tempuri.org/IService/OpvragenBeschikbareRittenResponse")>  _
        Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenBeschikbareRitten", ReplyAction:="http://tempuri.org/IService/OpvragenBeschikbareRittenResponse")>  _
        Function OpvragenBeschikbareRittenAsync(ByVal opvragenBeschikbareRittenRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenResponse)

        ''' <summary>
        ''' MessageParameter keeps the body element named opvragenRit even though the VB parameter
        ''' is opvragenRit1, so this method sends the same element as OpvragenRitAsync, whose
        ''' parameter already has that name. Dropping the attribute would rename the element to
        ''' opvragenRit1 for the synchronous call only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenRit", ReplyAction:="http://tempuri.org/IService/OpvragenRitResponse")>  _
        Function OpvragenRit(<System.ServiceModel.MessageParameterAttribute(Name:="opvragenRit")> ByVal opvragenRit1 As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitResponse

        ''' <summary>
        ''' This parameter is itself named opvragenRit, so it needs no MessageParameter to match the
        ''' synchronous method's wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenRit", ReplyAction:="http://tempuri.org/IService/OpvragenRitResponse")>  _
        Function OpvragenRitAsync(ByVal opvragenRit As BrireTix.ref.nl.skv.kvs.v3.OpvragenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenRitResponse)

        ''' <summary>
        ''' The actions of OntvangenRit and OntvangenRitKlaar differ only by a suffix. The service
        ''' tells them apart by the full string, so a slip in either Action sends the call to the
        ''' other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRit", ReplyAction:="http://tempuri.org/IService/OntvangenRitResponse")>  _
        Function OntvangenRit(ByVal ontvangenRitRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitRequest) As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRit", ReplyAction:="http://tempuri.org/IService/OntvangenRitResponse")>  _
        Function OntvangenRitAsync(ByVal ontvangenRitRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OntvangenRitResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRitKlaar", ReplyAction:="http://tempuri.org/IService/OntvangenRitKlaarResponse")>  _
        Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarRequest) As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRitKlaar", ReplyAction:="http://tempuri.org/IService/OntvangenRitKlaarResponse")>  _
        Function OntvangenRitKlaarAsync(ByVal ontvangenRitKlaarRequest As BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OntvangenRitKlaarResponse)

        ''' <summary>
        ''' The return type can be swapped only for a class with the same data contract name and
        ''' namespace, because those, not the CLR type name, decide what the reply XML must look
        ''' like.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasse", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasseResponse")>  _
        Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasse", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasseResponse")>  _
        Function OpvragenAfkeurGewichtsklasseAsync(ByVal opvragenAfkeurGewichtsklasseRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGewichtsklasseResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGezondheid", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGezondheidResponse")>  _
        Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidRequest) As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGezondheid", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGezondheidResponse")>  _
        Function OpvragenAfkeurGezondheidAsync(ByVal opvragenAfkeurGezondheidRequest As BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.OpvragenAfkeurGezondheidResponse)

        ''' <summary>
        ''' Adding an operation means adding a synchronous method and an Async method with one
        ''' shared Action and ReplyAction, plus members for both in any class that implements this
        ''' interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenDummyRit", ReplyAction:="http://tempuri.org/IService/AanmakenDummyRitResponse")>  _
        Function AanmakenDummyRit(ByVal aanmakenDummyRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitRequest) As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenDummyRit", ReplyAction:="http://tempuri.org/IService/AanmakenDummyRitResponse")>  _
        Function AanmakenDummyRitAsync(ByVal aanmakenDummyRitRequest As BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitRequest) As System.Threading.Tasks.Task(Of BrireTix.ref.nl.skv.kvs.v3.AanmakenDummyRitResponse)

    End Interface

End Namespace
