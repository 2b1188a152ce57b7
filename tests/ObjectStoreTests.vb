Imports System.Net
Imports BrireTix.NServices
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NObjectStore.NModels
Imports StandIns
Imports Xunit

Public Class ObjectStoreTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' Each test gets a fresh service aimed at the host's object store handler, with a temp-URL key
    ''' already set for the tests that ask for temporary links.
    ''' </summary>
    Private Shared Function mService() As NObjectStore.Service
        Dim vService As New NObjectStore.Service()
        vService.mSetUrl(_host.mUrl(Of ObjectStoreHandler)())
        vService.mSetTempUrlKey("secret-key")
        Return vService
    End Function

    <Fact>
    Public Sub StoresServesAndDeletesAFile()
        Dim vService = mService()
        Dim vFile As New File With {.pContainer = "docs", .pFolder = "2026", .pFileName = "a.txt", .pBytes = Text.Encoding.ASCII.GetBytes("hello")}

        Assert.True(vService.mIsAvailable())
        ' The container is initialised before the upload, so the file has somewhere to go.
        Assert.Equal(EResponseState.OK, vService.mInitializeContainer("docs").pState.pEnum)
        Assert.Equal(EResponseState.OK, vService.mFileUpload(vFile).pState.pEnum)
        Assert.Equal("hello", Text.Encoding.ASCII.GetString(vService.mGetFile(vFile).GetBytes()))
        Using vClient As New WebClient()
            ' The temp URL is fetched by a plain WebClient, outside the service, so the link alone
            ' must be enough to read the file back.
            Assert.Equal("hello", vClient.DownloadString(vService.mGetTempUrl(vFile)))
        End Using
        Assert.Equal(EResponseState.OK, vService.mDeleteFile(vFile).pState.pEnum)
        ' After deletion the same file reads as NOTFOUND, not as FAILED.
        Assert.Equal(EResponseState.NOTFOUND, vService.mGetFile(vFile).pState.pEnum)
    End Sub

    <Fact>
    Public Sub AnExpiredTempUrlIsRefused()
        Dim vService = mService()
        Dim vFile As New File With {.pContainer = "old", .pFileName = "b.txt", .pBytes = {1}}
        vService.mInitializeContainer("old")
        vService.mFileUpload(vFile)
        Using vClient As New WebClient()
            ' An expiry one minute in the past must make the download fail with 401 Unauthorized,
            ' which WebClient raises as a WebException.
            Dim vError = Assert.Throws(Of WebException)(Function() vClient.DownloadData(vService.mGetTempUrl(vFile, Date.UtcNow.AddMinutes(-1))))
            Assert.Equal(HttpStatusCode.Unauthorized, CType(vError.Response, HttpWebResponse).StatusCode)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedDownloadKeepsItsError()
        Dim vService As New NObjectStore.Service()
        ' Nothing is expected to listen on port 1 of the loopback address, so the connection
        ' itself fails.
        vService.mSetUrl("http://127.0.0.1:1/objectstore/v1/AUTH_test")
        Dim vResponse = vService.mGetFile(New File With {.pContainer = "docs", .pFileName = "a.txt"})
        Assert.Equal(EResponseState.FAILED, vResponse.pState.pEnum)
        ' The failure comes back inside the response, with state FAILED and the exception kept in
        ' pException, instead of being thrown.
        Assert.NotNull(vResponse.pException)
    End Sub
End Class
