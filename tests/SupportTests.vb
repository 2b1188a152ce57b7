Imports System.IO
Imports BrireTix.NServices
Imports BrireTix.NServices.NBSSupport.NEnums
Imports BrireTix.ref.nl.dalnora.support
Imports StandIns
Imports Xunit

Public Class SupportTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    Private Shared Function mService() As NBSSupport.Service
        Dim vService As New NBSSupport.Service()
        vService.mSetUrl(_host.mUrl(Of SupportHandler)())
        vService.mSetAuthentication("support", "secret")
        ' The licence numbers come back as "Licence 11-12" in the IP address reply.
        vService.mSetLicense(11, 12)
        Return vService
    End Function

    <Fact>
    Public Sub DownloadsAnUpdateInChunksOnlyWhenTheLocalCopyDiffers()
        ' 2500 bytes cycling through 0 to 250, so with 1000-byte chunks the last chunk is 500
        ' bytes.
        Dim vContent = Enumerable.Range(0, 2500).Select(Function(i) CByte(i Mod 251)).ToArray()
        _host.mGet(Of SupportHandler)().mAddFile("updates/app.zip", vContent)
        Dim vLocal = Path.Combine(Path.GetTempPath(), "support-" & Guid.NewGuid().ToString("N"))
        ' The local file starts with different content, so the first download must replace it.
        File.WriteAllText(vLocal, "old version")
        Dim vSteps As New List(Of String)

        Dim vState = mService().mDownloadFile(vLocal, "updates/app.zip", 1000, Sub(s, o, n) vSteps.Add(s.ToString() & " " & o & "/" & n))
        Assert.Equal(EDownloadState.UPDATED, vState)
        Assert.Equal(vContent, File.ReadAllBytes(vLocal))
        ' Progress reports the bytes done after each chunk (1000, 2000 and 2500 of 2500), then
        ' UPDATED with zeros.
        Assert.Equal({"UPDATING 1000/2500", "UPDATING 2000/2500", "UPDATING 2500/2500", "UPDATED 0/0"}, vSteps)
        ' The local copy now matches, so a second call reports UP2DATE.
        Assert.Equal(EDownloadState.UP2DATE, mService().mDownloadFile(vLocal, "updates/app.zip"))
        ' A path the handler does not hold gives FAILED, not an exception.
        Assert.Equal(EDownloadState.FAILED, mService().mDownloadFile(vLocal, "updates/missing.zip"))
    End Sub

    <Fact>
    Public Sub AnswersIpAddressAndPortState()
        Dim vService = mService()
        Dim vAddress = vService.mGetIPAddress()
        Assert.Equal("127.0.0.1", vAddress.pIPAddress)
        Assert.Equal("Licence 11-12", vAddress.pMessage)
        Dim vPort = New Uri(_host.pBaseUrl).Port
        ' The host's own port is open, so it answers OK; mFreePort gives a port nothing listens
        ' on, hence FAILED.
        Assert.Equal(EResponseState.OK, vService.mGetPortState("127.0.0.1", vPort, "stand-in port").pState)
        Assert.Equal(EResponseState.FAILED, vService.mGetPortState("127.0.0.1", Host.mFreePort(), "closed port").pState)
        Assert.True(vService.mIsAvailable())
    End Sub
End Class
