Imports BrireTix.NServices
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NVki.NEnums
Imports StandIns
Imports Xunit

''' <summary>
''' Tests the VKI clients against a host started once for the whole class, using three animals
''' seeded in the register before any test runs.
''' </summary>
Public Class VkiTests
    ''' <summary>
    ''' Shared, so every test talks to the same host; mUrl(Of T) supplies the address of each
    ''' endpoint the clients are pointed at.
    ''' </summary>
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' Runs once before the first test, so every test sees the same user and animals.
    ''' </summary>
    Shared Sub New()
        ' mService("secret") matches this user and password, while mService("wrong") does not,
        ' which drives the failure test.
        VkiRegister.pUsers("vki") = "secret"
        VkiRegister.mAdd("rund", "NL", "123456782", #2026-03-01 10:15:00#, True)
        VkiRegister.mAdd("schaap", "NL", "100200300", #2026-04-02 08:00:00#, False, "Nee")
        ' The goat has no signature date, which is why CRV later answers NoData for 500600700.
        VkiRegister.mAdd("geit", "NL", "500600700", Nothing, False)
    End Sub

    ''' <summary>
    ''' Each species info type gets its own endpoint, so the animal group chosen in mGetVki decides
    ''' which registry answers; only the password varies between tests.
    ''' </summary>
    Private Shared Function mService(iPassword As String) As NVki.Service
        Dim vService As New NVki.Service()
        vService.mSetUrl(Of NVki.InfoRund)(_host.mUrl(Of VkiRund)())
        vService.mSetUrl(Of NVki.InfoSchaap)(_host.mUrl(Of VkiSchaap)())
        vService.mSetUrl(Of NVki.InfoGeit)(_host.mUrl(Of VkiGeit)())
        vService.mSetAuthentication("vki", iPassword)
        Return vService
    End Function

    <Fact>
    Public Sub GetsTheVkiStatusPerSpecies()
        Dim vService = mService("secret")
        Dim vCattle = vService.mGetVki(EAnimalGroup.CATTLE, ECountry.NL, "123456782")
        Assert.Equal(EResponseState.OK, vCattle.pState.pEnum)
        Assert.Equal(EVkiSource.InfoRund, vCattle.pSource.pEnum)
        Assert.True(vCattle.pWaitingTimeYN)
        Assert.Equal(#2026-03-01 10:15:00#, vCattle.pDateSignature.Value)

        Dim vSheep = vService.mGetVki(EAnimalGroup.SHEEP, ECountry.NL, "100200300")
        Assert.Equal(EVkiSource.InfoSchaap, vSheep.pSource.pEnum)
        Assert.Equal("True", vSheep.pValue)
        Assert.Equal("Nee", vSheep.pExportWorth)

        ' A goat asked at the sheep registry would be unknown: the group picks the registry.
        Dim vGoat = vService.mGetVki(EAnimalGroup.GOAT, ECountry.NL, "500600700")
        Assert.Equal(EVkiSource.InfoGeit, vGoat.pSource.pEnum)
        Assert.Equal("True", vGoat.pValue)
        Assert.Equal("False", vService.mGetVki(EAnimalGroup.SHEEP, ECountry.NL, "500600700").pValue)

        Assert.True(vService.mIsAvailable())
    End Sub

    <Fact>
    Public Sub AWrongPasswordGivesAFailedStatusAndNoAvailability()
        Dim vService = mService("wrong")
        Dim vStatus = vService.mGetVki(EAnimalGroup.CATTLE, ECountry.NL, "123456782")
        Assert.Equal(EResponseState.FAILED, vStatus.pState.pEnum)
        Assert.True(vStatus.pHasErrorsYN)
        ' A rejected login yields exactly one error item.
        Assert.Single(vStatus.pErrorItems)
        Assert.False(vService.mIsAvailable())
    End Sub

    <Fact>
    Public Sub CrvTellsWhetherFoodChainInformationIsAvailable()
        ' The CRV client is configured on its own, with its own URL and the correct credentials.
        Dim vCrv As New NVki.VkiCrv()
        vCrv.mInit()
        vCrv.mSetUrl(_host.mUrl(Of Crv)())
        vCrv.mSetAuthentication("vki", "secret")

        Dim vKnown = vCrv.mGetVki(ECountry.NL, "123456782")
        Assert.Equal(EResponseState.OK, vKnown.pState.pEnum)
        Assert.Equal(EVkiSource.CRV, vKnown.pSource.pEnum)
        Assert.Equal(#2026-03-01 10:15:00#, vKnown.pDateSignature.Value)

        ' Known to CRV but without a signed form: chainAvailable F, no date, no version.
        Assert.Equal(EResponseState.NoData, vCrv.mGetVki(ECountry.NL, "500600700").pState.pEnum)
        ' A number never added to the register gives NOTFOUND, unlike the known-but-unsigned goat.
        Assert.Equal(EResponseState.NOTFOUND, vCrv.mGetVki(ECountry.NL, "999999999").pState.pEnum)
        Assert.True(vCrv.mIsAvailable())
    End Sub
End Class
