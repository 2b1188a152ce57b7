' Carries one animal's details as returned by the animal service: tags, birth, breed, gender,
' mother, movements, export eligibility and an error code, on top of the response state it
' inherits from Response.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NAimWS.NModels
    Public Class AnimalDetails
        Inherits NCommon.Response

        Public Property pBatchTransStatus As NAimWS.NEnums.EBatchTransStatus
        Public Property pExportBusinessId As String
        Public Property pAnimalTagNumber As String
        Public Property pLotNumber As String
        Public Property pInwardMovementReferenceId As String
        Public Property pMovementAnimalId As String
        Public Property pAnimalTagCountryCode As Codelist(Of NAimWS.NEnums.ECountry)
        Public Property pAnimalBirthDate As Date?
        Public Property pAnimalBreed As String
        Public Property pAnimalGender As Codelist(Of NAimWS.NEnums.EGender)
        Public Property pMotherTagNumber As String
        Public Property pMotherTagCountryCode As Codelist(Of NAimWS.NEnums.ECountry)
        Public Property pMotherBreed As String
        Public Property pBirthRelation As String
        Public Property pDamEventYN As Boolean?
        ''' <summary>
        ''' Starts as an empty list, so callers can add movements or loop over them without a null
        ''' check.
        ''' </summary>
        Public Property pAnimalMovements As New List(Of AnimalMovement)
        Public Property pAnimalExportEligible As AnimalExportEligible
        Public Property pErrorCode As String

        Public ReadOnly Property pIsSuccess As Boolean
            Get
                ' Success needs a state, an enum value in that state, and that value to be OK; a
                ' missing state or one without an enum value reads as not successful.
                Return pState IsNot Nothing AndAlso pState.pEnum.HasValue AndAlso pState.pEnum.Value = EResponseState.OK
            End Get
        End Property
    End Class
End Namespace
