Imports BrireTix.NServices
Imports BrireTix.NServices.NBSAnimalDetail.NModels
Imports BrireTix.NServices.NCommon.NEnums
Imports StandIns
Imports Xunit

Public Class AnimalDetailTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' Each call builds a new client aimed at the AnimalDetailHandler path of the shared host.
    ''' </summary>
    Private Shared Function mService() As NBSAnimalDetail.Service
        Dim vService As New NBSAnimalDetail.Service()
        vService.mSetUrl(_host.mUrl(Of AnimalDetailHandler)())
        Return vService
    End Function

    <Fact>
    Public Sub LooksUpAnAnimalsDetails()
        ' Seeds a cattle tag with a birth date that the lookup below must return as
        ' MinLnvBirthDate.
        _host.mGet(Of AnimalDetailHandler)().mAdd(501, "NL", "987654321", "2024-03-01")
        Dim vRequest As New AnimalDetailRequest With {.InputType = NBSAnimalDetail.NEnums.EInputType.TAGNUMBER, .AnimalGroup = EAnimalGroup.CATTLE, .AnimalTagCountry = "NL", .AnimalTagNumber = "987654321"}

        Dim vResponse = mService().mGetAnimalDetails(vRequest)
        Assert.Equal(EResponseState.OK, vResponse.pState.pEnum)
        Assert.Equal("2024-03-01", vResponse.ExportV2.MinLnvBirthDate)

        ' The same request with a number that was never seeded gives NOTFOUND, not an exception.
        vRequest.AnimalTagNumber = "111111111"
        Assert.Equal(EResponseState.NOTFOUND, mService().mGetAnimalDetails(vRequest).pState.pEnum)
    End Sub

    <Fact>
    Public Sub IsAvailableWhenTheServiceAnswersTheProbe()
        Assert.True(mService().mIsAvailable())
        Dim vService = mService()
        ' No handler serves this path on the same host, and the probe reports False instead of
        ' throwing.
        vService.mSetUrl(_host.pBaseUrl & "/no-animal-detail")
        Assert.False(vService.mIsAvailable())
    End Sub
End Class
