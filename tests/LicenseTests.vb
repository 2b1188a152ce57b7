Imports BrireTix.NServices
Imports StandIns
Imports Xunit

Public Class LicenseTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    <Fact>
    Public Sub TheLicenceServerRefusesEveryLicence()
        Dim vService As New NBSLicense.Service()
        ' Every call to this endpoint is refused: both lookups give Nothing and both updates give
        ' False.
        vService.mSetUrl(_host.mUrl(Of LicenseHandler)())
        Assert.Null(vService.mGetLicense(7, "ACTIVATION-CODE"))
        Assert.Null(vService.mGetLicense(7, 11, 12, Nothing, "SYSTEM-KEY"))
        Assert.False(vService.mSetLicenseActivated(7, 11, 12, 13, "SYSTEM-KEY"))
        Assert.False(vService.mSetInfo(7, 11, 12, Nothing, "1.0"))
    End Sub

    <Fact>
    Public Sub AnUnreachableLicenceServerGrantsNothing()
        Dim vService As New NBSLicense.Service()
        ' No licence service answers at this URL, yet the calls still return Nothing and False
        ' rather than throwing.
        vService.mSetUrl(_host.pBaseUrl & "/no-licence-server")
        Assert.Null(vService.mGetLicense(7, "ACTIVATION-CODE"))
        Assert.False(vService.mSetLicenseActivated(7, 11, 12, Nothing, "SYSTEM-KEY"))
    End Sub
End Class
