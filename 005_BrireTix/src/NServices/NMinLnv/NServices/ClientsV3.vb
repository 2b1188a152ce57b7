Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports BrireTix.NServices.NCommon.NInterfaces

Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' Sends the token of a V3 client with every request, as the HTTP header
    ''' "Authorization: Bearer token". Without a token no header goes out.
    ''' </summary>
    Public Class TokenBehaviorV3
        Implements IEndpointBehavior, IClientMessageInspector

        ''' <summary>
        ''' Read on every send, so a new value set through mSetToken applies to the next request
        ''' without rebuilding the client; Nothing or an empty string stops the header from being
        ''' sent.
        ''' </summary>
        Public Property pToken As String

        ''' <summary>
        ''' WCF calls this before each outgoing message once ApplyClientBehavior has registered the
        ''' inspector. It returns Nothing because AfterReceiveReply needs no correlation state.
        ''' </summary>
        Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            If Not String.IsNullOrEmpty(pToken) Then
                Dim vProperty As HttpRequestMessageProperty = Nothing
                ' An HTTP request property that is already on the message is reused, so headers
                ' that something else put there are kept; only when none exists is a new one
                ' created and attached.
                If request.Properties.ContainsKey(HttpRequestMessageProperty.Name) Then
                    vProperty = CType(request.Properties(HttpRequestMessageProperty.Name), HttpRequestMessageProperty)
                Else
                    vProperty = New HttpRequestMessageProperty()
                    request.Properties.Add(HttpRequestMessageProperty.Name, vProperty)
                End If
                ' Setting through the indexer replaces any Authorization header already present
                ' rather than adding a second one; for example, a token of abc gives "Bearer abc".
                vProperty.Headers("Authorization") = "Bearer " & pToken
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Replies are passed through unchanged.
        ''' </summary>
        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub

        ''' <summary>
        ''' This registration is what makes BeforeSendRequest run. WCF applies endpoint behaviors
        ''' when the channel factory opens, so the behavior must be on the endpoint before the first
        ''' call.
        ''' </summary>
        Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        ''' <summary>
        ''' The binding needs no extra parameters for a header set per message.
        ''' </summary>
        Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        ''' <summary>
        ''' Only the client side is used, so nothing is added on the dispatch side.
        ''' </summary>
        Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        ''' <summary>
        ''' Any endpoint is accepted.
        ''' </summary>
        Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class

    ''' <summary>
    ''' The generated Meldingen client, with one token behavior attached to its endpoint; the other
    ''' V3 classes below repeat this wiring for their own generated clients.
    ''' </summary>
    Public Class MeldingenV3
        Inherits ref.nl.minlnv.meldingen.v3.MeldingenServiceClient
        Implements IServiceReference

        ''' <summary>
        ''' One behavior per client instance. ReadOnly keeps mSetToken pointed at the same instance
        ''' that the constructor registered on the endpoint.
        ''' </summary>
        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            ' Added in the constructor, before any call can open the channel, so every request
            ' carries the token that is current at send time.
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        ''' <summary>
        ''' Can be called before or between calls. Clients do not share a token, so each one must be
        ''' given its own.
        ''' </summary>
        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Dieren client.
    ''' </summary>
    Public Class DierenV3
        Inherits ref.nl.minlnv.dieren.v3.DierenServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Machtigingen client.
    ''' </summary>
    Public Class MachtigingenV3
        Inherits ref.nl.minlnv.machtigingen.v3.MachtigingenServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Merken client.
    ''' </summary>
    Public Class MerkenV3
        Inherits ref.nl.minlnv.merken.v3.MerkenServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Referentie client.
    ''' </summary>
    Public Class ReferentieV3
        Inherits ref.nl.minlnv.referentie.v3.ReferentieServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Infoverstrekking client.
    ''' </summary>
    Public Class InfoVerstrekkingV3
        Inherits ref.nl.minlnv.infoverstrekking.v3.InfoverstrekkingServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class

    ''' <summary>
    ''' Same token wiring as MeldingenV3, for the Mutaties client.
    ''' </summary>
    Public Class MutatiesV3
        Inherits ref.nl.minlnv.mutaties.v3.MutatiesServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehaviorV3()

        Public Sub New(iBinding As Binding, iAddress As EndpointAddress)
            MyBase.New(iBinding, iAddress)
            Endpoint.EndpointBehaviors.Add(_token)
        End Sub

        Public Sub mSetToken(iToken As String)
            _token.pToken = iToken
        End Sub
    End Class
End Namespace
