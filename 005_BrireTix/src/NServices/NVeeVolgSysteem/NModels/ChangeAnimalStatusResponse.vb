' Result of a status change, holding only the shared Response fields.
Namespace NServices.NVeeVolgSysteem.NModels
	Public Class ChangeAnimalStatusResponse
		Inherits BrireTix.NServices.NCommon.Response
	End Class
End Namespace
