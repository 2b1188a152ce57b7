Option Strict Off
Option Explicit On

' KVS v1 parts the generated files use and lack: enums, AanmakenRitResponse, the rejection code
' types, the service contract IService and its client ServiceClient (written from NKvs.Service).
Namespace ref.nl.skv.kvs

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KalfGeslacht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum KalfGeslacht
        ''' <summary>
        ''' DataContractSerializer exchanges these members by name, and a value outside the three
        ''' marked members cannot be serialized as part of the contract. The explicit numbers 0, 1
        ''' and 2 keep integer casts stable if the members are reordered.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        M = 1
        ''' <summary>
        ''' M is 1 and V is 2. Onbekend at 0 covers both an unset field and an explicit unknown, and
        ''' the value alone can't tell these two cases apart.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        V = 2
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StatusOk", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum StatusOk
        ''' <summary>
        ''' Onbekend at 0 is also what an unset field of this type holds, because 0 is the default
        ''' of any enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ok = 1
        ''' <summary>
        ''' A test such as value &lt;&gt; Ok treats both Onbekend and NietOk as not ok. Comparing
        ''' with NietOk leaves Onbekend out.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NietOk = 2
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class AanmakenRitResponse
        Inherits BaseResponse

        ''' <summary>
        ''' No Name or Order is given, so the element is named RitId and is placed alphabetically
        ''' before RitNummer, after any members inherited from BaseResponse. If the reply lacks the
        ''' element, the property keeps its type's default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid

        ''' <summary>
        ''' Long holds the reply's number over the full 64-bit range. A missing element leaves it at
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitNummer() As Long

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AfkeurGewicht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class AfkeurGewicht
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This receives elements of the reply that the contract doesn't declare. A round trip
        ''' through DataContractSerializer therefore keeps fields sent beyond AfkeurGewichtCode and
        ''' AfkeurGewichtOmschrijving instead of dropping them.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        ''' <summary>
        ''' The auto-implemented properties below don't raise this event, so handlers run only when
        ''' RaisePropertyChanged is called.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' sender is this instance, and the property name is passed along unchecked.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Both members are strings and are Nothing when the reply omits them. Alphabetical
        ''' ordering puts AfkeurGewichtCode before AfkeurGewichtOmschrijving in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGewichtCode() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGewichtOmschrijving() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AfkeurGezondheid", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class AfkeurGezondheid
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Extension data plays the same role here as in AfkeurGewicht. The two classes have the
        ''' same shape but are separate data contracts with different element names.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Because this method is Protected, only derived classes and other parts of this
            ' partial class can call it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Code and description arrive as strings, each named after its property because
        ''' DataMemberAttribute sets no Name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidCode() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidOmschrijving() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ref.nl.skv.kvs.IService")>  _
    Public Interface IService

        ''' <summary>
        ''' WCF routes each call by its Action and matches the reply by ReplyAction, so these
        ''' strings must equal the service's. ConfigurationName ties the contract to endpoint
        ''' entries in configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/AanmakenRit", ReplyAction:="http://tempuri.org/IService/AanmakenRitResponse")>  _
        Function AanmakenRit(ByVal aanmakenRitRequest As AanmakenRitRequest) As AanmakenRitResponse

        ''' <summary>
        ''' Every operation takes one request object and returns one response, so each call is a
        ''' single blocking round trip. This contract has no Async variants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenActiveRit", ReplyAction:="http://tempuri.org/IService/OpvragenActiveRitResponse")>  _
        Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As OpvragenActiveRitRequest) As OpvragenActiveRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/RegistrerenKalf", ReplyAction:="http://tempuri.org/IService/RegistrerenKalfResponse")>  _
        Function RegistrerenKalf(ByVal registrerenKalfRequest As RegistrerenKalfRequest) As RegistrerenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OphalenRitKlaar", ReplyAction:="http://tempuri.org/IService/OphalenRitKlaarResponse")>  _
        Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As OphalenRitKlaarRequest) As OphalenRitKlaarResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenKalf", ReplyAction:="http://tempuri.org/IService/VerwijderenKalfResponse")>  _
        Function VerwijderenKalf(ByVal verwijderenKalfRequest As VerwijderenKalfRequest) As VerwijderenKalfResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/VerwijderenRit", ReplyAction:="http://tempuri.org/IService/VerwijderenRitResponse")>  _
        Function VerwijderenRit(ByVal verwijderenRitRequest As VerwijderenRitRequest) As VerwijderenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenBeschikbareRitten", ReplyAction:="http://tempuri.org/IService/OpvragenBeschikbareRittenResponse")>  _
        Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As OpvragenBeschikbareRittenRequest) As OpvragenBeschikbareRittenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenRit", ReplyAction:="http://tempuri.org/IService/OpvragenRitResponse")>  _
        Function OpvragenRit(ByVal opvragenRitRequest As OpvragenRitRequest) As OpvragenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRit", ReplyAction:="http://tempuri.org/IService/OntvangenRitResponse")>  _
        Function OntvangenRit(ByVal ontvangenRitRequest As OntvangenRitRequest) As OntvangenRitResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OntvangenRitKlaar", ReplyAction:="http://tempuri.org/IService/OntvangenRitKlaarResponse")>  _
        Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As OntvangenRitKlaarRequest) As OntvangenRitKlaarResponse

        ''' <summary>
        ''' The order of operations in the interface has no effect on dispatch, because only the
        ''' Action strings identify them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGezondheid", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGezondheidResponse")>  _
        Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As OpvragenAfkeurGezondheidRequest) As OpvragenAfkeurGezondheidResponse

        ''' <summary>
        ''' No MessageParameterAttribute fixes the wire name, so renaming a parameter changes the
        ''' element name in the request body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasse", ReplyAction:="http://tempuri.org/IService/OpvragenAfkeurGewichtsklasseResponse")>  _
        Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As OpvragenAfkeurGewichtsklasseRequest) As OpvragenAfkeurGewichtsklasseResponse

    End Interface

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ServiceClient
        Inherits System.ServiceModel.ClientBase(Of BrireTix.ref.nl.skv.kvs.IService)
        Implements BrireTix.ref.nl.skv.kvs.IService

        ''' <summary>
        ''' Binding and address are given directly, so no endpoint configuration is read. ClientBase
        ''' opens the channel on the first call through Channel if the client was not opened before.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Each method forwards the request unchanged to the typed channel. Transport exceptions
        ''' and service faults surface to the caller here, and after a communication failure the
        ''' client can be left Faulted, in which case it must be aborted and replaced.
        ''' </summary>
        Public Function AanmakenRit(ByVal aanmakenRitRequest As AanmakenRitRequest) As AanmakenRitResponse Implements BrireTix.ref.nl.skv.kvs.IService.AanmakenRit
            Return MyBase.Channel.AanmakenRit(aanmakenRitRequest)
        End Function

        Public Function OpvragenActiveRit(ByVal opvragenActiveRitRequest As OpvragenActiveRitRequest) As OpvragenActiveRitResponse Implements BrireTix.ref.nl.skv.kvs.IService.OpvragenActiveRit
            Return MyBase.Channel.OpvragenActiveRit(opvragenActiveRitRequest)
        End Function

        Public Function RegistrerenKalf(ByVal registrerenKalfRequest As RegistrerenKalfRequest) As RegistrerenKalfResponse Implements BrireTix.ref.nl.skv.kvs.IService.RegistrerenKalf
            Return MyBase.Channel.RegistrerenKalf(registrerenKalfRequest)
        End Function

        Public Function OphalenRitKlaar(ByVal ophalenRitKlaarRequest As OphalenRitKlaarRequest) As OphalenRitKlaarResponse Implements BrireTix.ref.nl.skv.kvs.IService.OphalenRitKlaar
            Return MyBase.Channel.OphalenRitKlaar(ophalenRitKlaarRequest)
        End Function

        Public Function VerwijderenKalf(ByVal verwijderenKalfRequest As VerwijderenKalfRequest) As VerwijderenKalfResponse Implements BrireTix.ref.nl.skv.kvs.IService.VerwijderenKalf
            Return MyBase.Channel.VerwijderenKalf(verwijderenKalfRequest)
        End Function

        Public Function VerwijderenRit(ByVal verwijderenRitRequest As VerwijderenRitRequest) As VerwijderenRitResponse Implements BrireTix.ref.nl.skv.kvs.IService.VerwijderenRit
            Return MyBase.Channel.VerwijderenRit(verwijderenRitRequest)
        End Function

        ''' <summary>
        ''' Like the other members, this method adds no validation or retry, and a Nothing request
        ''' goes to the channel as it is.
        ''' </summary>
        Public Function OpvragenBeschikbareRitten(ByVal opvragenBeschikbareRittenRequest As OpvragenBeschikbareRittenRequest) As OpvragenBeschikbareRittenResponse Implements BrireTix.ref.nl.skv.kvs.IService.OpvragenBeschikbareRitten
            Return MyBase.Channel.OpvragenBeschikbareRitten(opvragenBeschikbareRittenRequest)
        End Function

        Public Function OpvragenRit(ByVal opvragenRitRequest As OpvragenRitRequest) As OpvragenRitResponse Implements BrireTix.ref.nl.skv.kvs.IService.OpvragenRit
            Return MyBase.Channel.OpvragenRit(opvragenRitRequest)
        End Function

        Public Function OntvangenRit(ByVal ontvangenRitRequest As OntvangenRitRequest) As OntvangenRitResponse Implements BrireTix.ref.nl.skv.kvs.IService.OntvangenRit
            ' OntvangenRit and OntvangenRitKlaar are separate operations with separate actions,
            ' and nothing here enforces calling one before the other.
            Return MyBase.Channel.OntvangenRit(ontvangenRitRequest)
        End Function

        Public Function OntvangenRitKlaar(ByVal ontvangenRitKlaarRequest As OntvangenRitKlaarRequest) As OntvangenRitKlaarResponse Implements BrireTix.ref.nl.skv.kvs.IService.OntvangenRitKlaar
            Return MyBase.Channel.OntvangenRitKlaar(ontvangenRitKlaarRequest)
        End Function

        Public Function OpvragenAfkeurGezondheid(ByVal opvragenAfkeurGezondheidRequest As OpvragenAfkeurGezondheidRequest) As OpvragenAfkeurGezondheidResponse Implements BrireTix.ref.nl.skv.kvs.IService.OpvragenAfkeurGezondheid
            Return MyBase.Channel.OpvragenAfkeurGezondheid(opvragenAfkeurGezondheidRequest)
        End Function

        Public Function OpvragenAfkeurGewichtsklasse(ByVal opvragenAfkeurGewichtsklasseRequest As OpvragenAfkeurGewichtsklasseRequest) As OpvragenAfkeurGewichtsklasseResponse Implements BrireTix.ref.nl.skv.kvs.IService.OpvragenAfkeurGewichtsklasse
            ' All calls of this instance share one channel, so closing or aborting the client ends
            ' it for every method, including calls made from other threads.
            Return MyBase.Channel.OpvragenAfkeurGewichtsklasse(opvragenAfkeurGewichtsklasseRequest)
        End Function

    End Class

End Namespace
