' Adds the ExportV2 detail payload to the shared Response, whose state Service checks.
Imports BrireTix.NServices.NCommon

Namespace NServices.NBSAnimalDetail.NModels

  Public Class AnimalDetailResponse
    Inherits Response

    Public ExportV2 As SExportV2

  End Class

End Namespace
