' Makes the generated VeeVolgSysteem SOAP client usable as the client type of ServiceReference by
' implementing IServiceReference and offering a binding-and-address constructor.
Namespace NServices.NVeeVolgSysteem.NServices
	Public Class VeeVolgSysteemClient
		Inherits ref.nl.calvador.veevolgsysteem.VeeVolgSysteemSoapClient
		Implements BrireTix.NServices.NCommon.NInterfaces.IServiceReference

		Public Sub New(iBinding As ServiceModel.Channels.Binding, iRemoteAddress As ServiceModel.EndpointAddress)
			MyBase.New(iBinding, iRemoteAddress)
		End Sub

	End Class
End Namespace
