Imports System.ServiceModel

Imports BrireTix.NServices.NCommon.NInterfaces

Namespace NServices.NFidin.NServices
    ''' <summary>
    ''' Client subclass that also implements IServiceReference. The caller supplies the binding and
    ''' endpoint address, which go unchanged to the base client.
    ''' </summary>
    Public Class VetMessageV6
        Inherits ref.nl.fidin.vetmessageV6.fidinBctServiceClient
        Implements IServiceReference

        Public Sub New(iBinding As Channels.Binding, iRemoteAddress As EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub

    End Class
End Namespace
