' Built only for .NET Framework, it makes the generated CRV animal port SOAP client usable as a
' service reference.
#If NETFRAMEWORK Then
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.ref.nl

Imports System.CodeDom
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.Xml.Serialization

Namespace NServices.NVki.NServices
    Public Class VkiCrvClient
        Inherits all4crv.rsAnimalPortTypeClient
        Implements IServiceReference

        ''' <summary>
        ''' Binding and endpoint go unchanged to the generated client's constructor.
        ''' </summary>
        Public Sub New(ByVal iBinding As Binding, ByVal iRemoteAddress As EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub
    End Class
End Namespace
#End If
