' Exposes the generated blood sample client through IServiceReference, with a binding-and-address
' constructor, so it can be the client type of ServiceReference.
Imports System.ServiceModel.Channels

Namespace NServices.NFennotix.NServices
    Public Class BloodSampleManagerClient
        Inherits ref.de.fennotix.bloodsamplemanager.BloodSampleManagerClient
        Implements BrireTix.NServices.NCommon.NInterfaces.IServiceReference

        Public Sub New(iBinding As Binding, iRemoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub
    End Class
End Namespace
