' Result of an animal data download, adding the downloaded items.
Namespace NServices.NVeeVolgSysteem.NModels
	Public Class DownloadAnimaldataResponse
		Inherits BrireTix.NServices.NCommon.Response

		Public Property pItems As IList(Of ref.nl.calvador.veevolgsysteem.DownloadItem)
	End Class
End Namespace
