' Result of an upload, holding one UploadItemResponse per reported item.
Namespace NServices.NVeeVolgSysteem.NModels
	Public Class UploadResponse
		Inherits BrireTix.NServices.NCommon.Response

		Public Property pItems As IList(Of UploadItemResponse)
	End Class
End Namespace
