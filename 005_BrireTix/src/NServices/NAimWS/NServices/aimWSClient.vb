' Exposes the generated AIM web service client as an IServiceReference, adding no behaviour of its
' own.
Imports BrireTix.NServices.NCommon.NInterfaces

Namespace NServices.NAimWS.NServices
    Public Class AimWSClient
        Inherits ref.ie.gov.agriculture.iuat.aimws.AIMWebServiceClient
        Implements IServiceReference

#Region "CORE"
        ''' <summary>
        ''' All channel settings come from the binding and address the caller supplies.
        ''' </summary>
        Public Sub New(iBinding As System.ServiceModel.Channels.Binding, iRemoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub

#End Region

    End Class

End Namespace
