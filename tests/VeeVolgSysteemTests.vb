Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NVeeVolgSysteem
Imports BrireTix.ref.nl.calvador.veevolgsysteem
Imports StandIns
Imports Xunit

Public Class VeeVolgSysteemTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' Each call builds a fresh manager; the tests pass "wrong" as the password to get a refused
    ''' login.
    ''' </summary>
    Private Shared Function mManager(Optional iPassword As String = "calvador") As VeeVolgSysteemManager
        Dim vManager As New VeeVolgSysteemManager()
        vManager.mSetUrl(_host.mUrl(Of CalvaDor)())
        vManager.mSetAuthentication("calvador", iPassword)
        Return vManager
    End Function

    ''' <summary>
    ''' Builds one transport item to "slachterij" with an NL animal for each given life number.
    ''' </summary>
    Private Shared Function mTransport(ParamArray iNumbers As String()) As UploadItem_Transport
        Return New UploadItem_Transport With {.SendTo = "slachterij", .Animals = iNumbers.Select(Function(n) New AnimalTransportInfo With {.IDLand = "NL", .IDLevensnummer = n}).ToArray()}
    End Function

    Private Shared Function mIds(iNumbers As String()) As Integer()
        ' Both download flags are True so that processed animals are included too; the numbers
        ' must have been uploaded beforehand to be found.
        Dim vDownload = mManager().mDownloadAnimaldata(True, True)
        Return vDownload.pItems.SelectMany(Function(i) i.Animals).Where(Function(a) iNumbers.Contains(a.IDLevensnummer)).Select(Function(a) a.VeeVolgDierID).ToArray()
    End Function

    <Fact>
    Public Sub UploadsTransportData()
        Dim vResponse = mManager().mUploadTransport(mTransport("100000001", "100000002"))
        Assert.Equal(EResponseState.SUCCESS, vResponse.pState.pEnum)
        Assert.Equal("slachterij", vResponse.pItems.Single().pSendTo)
        Assert.True(vResponse.pItems.Single().pSuccess)
        ' The reply message counts the animals in the item.
        Assert.Equal("2 animal(s) received", vResponse.pItems.Single().pMessage)
    End Sub

    <Fact>
    Public Sub UploadsSlaughterData()
        Dim vItem As New UploadItem_Slacht With {.SendTo = "handelaar", .Animals = {New AnimalSlachtInfo With {.IDLand = "NL", .IDLevensnummer = "200000001"}}}
        ' Sending the same item twice gives one response item per item sent.
        Dim vResponse = mManager().mUploadSlaughter(vItem, vItem)
        Assert.Equal(EResponseState.SUCCESS, vResponse.pState.pEnum)
        Assert.Equal({"handelaar", "handelaar"}, vResponse.pItems.Select(Function(i) i.pSendTo))
    End Sub

    <Fact>
    Public Sub DownloadsAnimalData()
        ' The animal is uploaded first so that the open download below contains it.
        mManager().mUploadTransport(mTransport("300000001"))
        Dim vResponse = mManager().mDownloadAnimaldata(False, False)
        Assert.Equal(EResponseState.SUCCESS, vResponse.pState.pEnum)
        Dim vAnimal = vResponse.pItems.SelectMany(Function(i) i.Animals).Single(Function(a) a.IDLevensnummer = "300000001")
        Assert.Equal("NL", vAnimal.IDLand)
        ' The animal's information type records that it came from a transport upload.
        Assert.Equal(InformationType.Transport, vAnimal.InformatieType)
    End Sub

    <Fact>
    Public Sub ChangesAnimalStatus()
        Dim vNumbers = {"400000001", "400000002"}
        mManager().mUploadTransport(mTransport(vNumbers))
        Dim vIds = mIds(vNumbers)

        ' Once marked processed, the animals drop out of the open download and reappear, flagged
        ' Processed, when the first flag is True.
        Assert.Equal(EResponseState.SUCCESS, mManager().mChangeAnimalStatus(vIds, True, False).pState.pEnum)
        Dim vOpen = mManager().mDownloadAnimaldata(False, False).pItems.SelectMany(Function(i) i.Animals)
        Assert.DoesNotContain(vOpen, Function(a) vIds.Contains(a.VeeVolgDierID))
        Dim vProcessed = mManager().mDownloadAnimaldata(True, False).pItems.SelectMany(Function(i) i.Animals).Where(Function(a) vIds.Contains(a.VeeVolgDierID))
        Assert.Equal({True, True}, vProcessed.Select(Function(a) a.Processed))
    End Sub

    <Fact>
    Public Sub StatusFollowsTheReply()
        ' An empty id list is answered as NOT_NEEDED.
        Assert.Equal(EResponseState.NOT_NEEDED, mManager().mChangeAnimalStatus({}, True, False).pState.pEnum)

        Dim vUnknown = mManager().mChangeAnimalStatus({-5}, True, False)
        Assert.Equal(EResponseState.ERROR, vUnknown.pState.pEnum)
        ' An unknown id gives ERROR, with the reply's text kept in pException.
        Assert.Equal("Unknown animal -5", vUnknown.pException.Message)

        Dim vWrong = mManager("wrong").mDownloadAnimaldata(False, False)
        ' A wrong password also ends in ERROR, with a VeeVolgSysteemException and no items, rather
        ' than a throw.
        Assert.Equal(EResponseState.ERROR, vWrong.pState.pEnum)
        Assert.IsType(Of NExceptions.VeeVolgSysteemException)(vWrong.pException)
        Assert.Null(vWrong.pItems)

        ' mIsAvailable throws NotSupportedException for this manager.
        Assert.Throws(Of NotSupportedException)(Function() mManager().mIsAvailable())
    End Sub
End Class
