' Serializable record of animal detail fields. Every value is kept as a string, including codes
' and descriptions, so it passes through without conversion.
Namespace NServices.NBSAnimalDetail.NModels

  <Serializable()>
  Public Class SExport

    Public MinLnvAnimalTagNumber As String
    Public MinLnvAnimalType As String
    Public MinLnvHairColor As String
    Public MinLnvHairColorCode As String
    Public MinLnvAnimalTemporaryTagNumber As String
    Public MinLnvAnimalReplacementTagNumber As String
    ''' <summary>
    ''' Birth date and age are strings as well, so any date or number parsing falls to callers.
    ''' </summary>
    Public MinLnvBirthDate As String
    Public MinLnvGender As String
    Public MinLnvGenderCode As String
    Public MinLnvAge As String
    Public MinLnvMother As String
    Public MinLnvImportDate As String
    Public MinLnvEndDate As String
    Public MinLnvOrigin As String
    Public MinLnvCountryOfOrigin As String
    Public MinLnvEndReason As String
    Public MinLnvEndReasonCode As String
    Public MinLnvEndReasonDescription As String
    Public VkiValue As String
    Public VkiExportWorth As String
    Public VkiWaitingTime As String
    Public VkiSignatureDate As String

  End Class

End Namespace
