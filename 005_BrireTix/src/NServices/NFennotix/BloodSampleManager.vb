' Calls the blood sample service's processAdminSampleValues operation over a connection secured by
' HTTPS with a client certificate plus a username and password in the message. mGetBinding sets
' that security on the base binding, and mGetConnection then rebuilds the client's binding and
' fills in the credentials before each call.
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace NServices.NFennotix
    Public Class BloodSampleManager
        Inherits BrireTix.NServices.NCommon.ServiceReference(Of BrireTix.NServices.NFennotix.NServices.BloodSampleManagerClient)

        Public Function mProcessAminSampleValues(iValues As ref.de.fennotix.bloodsamplemanager.processAdminSampleValues) As ref.de.fennotix.bloodsamplemanager.confirmAdminSampleValues
            Return mGetConnection.processAdminSampleValues(iValues)
        End Function

        Public Overrides Function mIsAvailable() As Boolean
            Throw New NotSupportedException
        End Function


        Protected Overrides Function mGetBinding() As Channels.Binding
            Dim qBinding As BasicHttpBinding = MyBase.mGetBinding()
            ' The transport needs a client certificate, while the message itself carries a
            ' username token, so the client must supply both.
            qBinding.Security.Mode = BasicHttpSecurityMode.TransportWithMessageCredential
            qBinding.Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate
            qBinding.Security.Message.ClientCredentialType = BasicHttpMessageCredentialType.UserName

            Return qBinding
        End Function

        Protected Overrides Function mGetConnection() As BrireTix.NServices.NFennotix.NServices.BloodSampleManagerClient
            Dim qClient As BrireTix.NServices.NFennotix.NServices.BloodSampleManagerClient = MyBase.mGetConnection()
            Dim qBindingElements As BindingElementCollection = qClient.Endpoint.Binding.CreateBindingElements()
            ' EnableUnsecuredResponse lets the client accept replies that lack a security header;
            ' the element exists because of the message-credential mode set in mGetBinding.
            qBindingElements.Find(Of System.ServiceModel.Channels.SecurityBindingElement)().EnableUnsecuredResponse = True
            qClient.Endpoint.Binding = New CustomBinding(qBindingElements)

            ' Credentials are set only while the username is empty, so values already on the
            ' client are not overwritten.
            If qClient.ClientCredentials.UserName.UserName Is Nothing Then
                qClient.ClientCredentials.UserName.UserName = pUsername
                qClient.ClientCredentials.UserName.Password = pPassword
            End If

            Return qClient
        End Function
    End Class
End Namespace
