Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports BrireTix.NServices.NCommon.NInterfaces

Namespace NServices.NKvs.NServices
    ''' <summary>
    ''' The v1 client as NKvs.Service builds it (ServiceReference needs New(Binding, EndpointAddress)).
    ''' </summary>
    Public Class ServiceClient
        Inherits ref.nl.skv.kvs.ServiceClient
        Implements IServiceReference

        Public Sub New(iBinding As Binding, iRemoteAddress As EndpointAddress)
            ' The generated base client takes the binding and address as given; nothing else is
            ' configured here.
            MyBase.New(iBinding, iRemoteAddress)
        End Sub
    End Class

    ''' <summary>
    ''' The v2 client; mSetToken puts the sign-in token on every later request.
    ''' </summary>
    Public Class ServiceClientV2
        Inherits ref.nl.skv.kvs.v2.ServiceClient
        Implements IServiceReference

        ''' <summary>
        ''' Each client has its own behavior instance, and mSetToken changes its pToken, so the
        ''' header carries whatever token was set last.
        ''' </summary>
        Private ReadOnly _token As New TokenBehavior()

        Public Sub New(iBinding As Binding, iRemoteAddress As EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
            ' WCF applies endpoint behaviors when the channel opens, so the behavior is added in
            ' the constructor, before any call can be made.
            Endpoint.Behaviors.Add(_token)
        End Sub

        ''' <summary>
        ''' It returns the client itself, so an operation can be called right after it in the same
        ''' expression. Passing Nothing stops the header from being sent.
        ''' </summary>
        Public Function mSetToken(iToken As String) As ServiceClientV2
            _token.pToken = iToken
            Return Me
        End Function
    End Class

    ''' <summary>
    ''' The v3 client; mSetToken puts the sign-in token on every later request.
    ''' </summary>
    Public Class ServiceClientV3
        Inherits ref.nl.skv.kvs.v3.ServiceClient
        Implements IServiceReference

        Private ReadOnly _token As New TokenBehavior()

        Public Sub New(iBinding As Binding, iRemoteAddress As EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
            Endpoint.Behaviors.Add(_token)
        End Sub

        Public Function mSetToken(iToken As String) As ServiceClientV3
            _token.pToken = iToken
            Return Me
        End Function
    End Class

    ''' <summary>
    ''' Adds the SOAP header Token (namespace http://tempuri.org/) to each request once a token is set.
    ''' </summary>
    Public Class TokenBehavior
        Implements IEndpointBehavior, IClientMessageInspector

        Public Property pToken As String

        ''' <summary>
        ''' pToken is read on each send, so requests made before a token is set carry no header and
        ''' later ones carry the current token. The Nothing result is the correlation state, which
        ''' goes unused because AfterReceiveReply does nothing.
        ''' </summary>
        Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            If pToken IsNot Nothing Then
                request.Headers.Add(MessageHeader.CreateHeader("Token", "http://tempuri.org/", pToken))
            End If
            Return Nothing
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub

        Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            ' Registering itself as a message inspector is what makes WCF call BeforeSendRequest
            ' for each outgoing request on this endpoint.
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        ''' <summary>
        ''' The remaining members are empty: only the client side is used, and nothing is added to
        ''' the binding or checked.
        ''' </summary>
        Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class
End Namespace
