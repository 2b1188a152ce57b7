' Lookup criteria for animal details. The nullable fields let a caller leave criteria unset, as
' Service's availability check does.
Imports BrireTix.NServices.NBSAnimalDetail.NEnums

Namespace NServices.NBSAnimalDetail.NModels

  Public Class AnimalDetailRequest
    Public InputType As EInputType?
    Public InputMethod As EInputMethod?
    Public AnimalGroup As NCommon.NEnums.EAnimalGroup?
    Public AnimalTagCountry As String
    Public AnimalTagNumber As String
    Public AnimalId As Integer?
    Public Details() As EDetails
  End Class

End Namespace
