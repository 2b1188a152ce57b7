Imports BrireTix.NServices
Imports BrireTix.NServices.NCommon.NEnums
Imports StandIns
Imports Xunit
Imports V2 = BrireTix.ref.nl.skv.kvs.v2
Imports V3 = BrireTix.ref.nl.skv.kvs.v3

Public Class KvsTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' Registers one user per version, each with a password, a package name and a package password.
    ''' mSetAuthentication must pass the same four values to be accepted.
    ''' </summary>
    Shared Sub New()
        _host.mGet(Of KvsV3)().pUsers("trader3") = {"pw", "pakket", "ppw"}
        _host.mGet(Of KvsV2)().pUsers("trader2") = {"pw", "pakket", "ppw"}
    End Sub

    Private Shared Function mV3(iUser As String, iPassword As String) As NKvs.ServiceV3
        Dim vService As New NKvs.ServiceV3()
        vService.mInit()
        vService.mSetUrl(_host.mUrl(Of KvsV3)())
        vService.mSetAuthentication(iUser, iPassword, "pakket", "ppw")
        Return vService
    End Function

    <Fact>
    Public Sub V3CarriesARideFromLoadingToUnloading()
        Dim vService = mV3("trader3", "pw")
        ' Creating a ride makes it the active ride, as the next query shows by returning the same
        ' id.
        Dim vRide = vService.mAanmakenRit(New V3.AanmakenRitRequest With {.BestemmingsUBN = "1234567", .Kenteken = "AB-12-CD"})
        Assert.Equal(EResponseState.SUCCESS, vRide.pState.pEnum)
        Dim vId = vRide.pData.RitId
        Assert.Equal(vId, vService.mOpvragenActiveRit(New V3.OpvragenActiveRitRequest()).pData.RitId)

        Assert.True(vService.mRegistrerenKalf(New V3.RegistrerenKalfRequest With {.Landcode = "NL", .Levensnummer = "111", .Gezond = True, .Levensdagen = 20}).pData.Geschikt)
        ' A calf five days old gives WARNING with the conflict text, yet it is still added: it has
        ' to be removed below, and the ride then lists only "111" and "333".
        Dim vYoung = vService.mRegistrerenKalf(New V3.RegistrerenKalfRequest With {.Landcode = "NL", .Levensnummer = "222", .Gezond = True, .Levensdagen = 5})
        Assert.Equal(EResponseState.WARNING, vYoung.pState.pEnum)
        Assert.Equal("KVS020: Kalf niet geschikt voor transport", vYoung.pConflict)
        vService.mRegistrerenKalf(New V3.RegistrerenKalfRequest With {.Landcode = "NL", .Levensnummer = "333", .Gezond = True, .Levensdagen = 30})
        Assert.Equal(EResponseState.SUCCESS, vService.mVerwijderenKalf(New V3.VerwijderenKalfRequest With {.Landcode = "NL", .Levensnummer = "222"}).pState.pEnum)
        Assert.Equal({"111", "333"}, vService.mOpvragenRit(New V3.OpvragenRitRequest With {.RitId = vId}).pData.Kalveren.Select(Function(k) k.Levensnummer))

        ' Closing the pick-up counts the two calves left on the ride.
        Assert.Equal(2, vService.mOphalenRitKlaar(New V3.OphalenRitKlaarRequest With {.RitId = vId}).pData.AantalKalveren)
        ' The ride is then offered as available, with two calves still to scan.
        Assert.Contains(vService.mOpvragenBeschikbareRitten(New V3.OpvragenBeschikbareRittenRequest()).pData.Ritten, Function(r) r.RitId = vId AndAlso r.AantalTeScannen = 2)
        vService.mOntvangenRit(New V3.OntvangenRitRequest With {.RitId = vId, .Kalveren = {New V3.OntvangenRitRequestKalf With {.Landcode = "NL", .Levensnummer = "111"}}})
        ' Only one of the two calves was received, so closing the receipt counts one.
        Assert.Equal(1, vService.mOntvangenRitKlaar(New V3.OntvangenRitKlaarRequest With {.RitId = vId}).pData.AantalKalveren)

        ' This list carries ride ids as strings, hence the ToString.
        Assert.Contains(vService.mOpvragenTeLossenRitten(New V3.OpvragenTeLossenRittenRequest()).pData.TeLossenRitten, Function(r) r.RitId = vId.ToString())
        ' The unload code here equals the destination UBN given at creation, and the answer names
        ' that UBN as the unloading location.
        Assert.Equal("1234567", vService.mLossenRittenMetLoscode(New V3.LossenRittenMetLoscodeRequest With {.Loscode = "1234567", .RitId = {vId.ToString()}}).pData.LoslocatieUBN)
        Assert.Equal(3, vService.mOpvragenAfkeurGezondheid(New V3.OpvragenAfkeurGezondheidRequest()).pData.AfkeurGezondheidList.Length)
        Assert.Equal(2, vService.mOpvragenAfkeurGewichtsklasse(New V3.OpvragenAfkeurGewichtsklasseRequest()).pData.AantalCodes)

        ' A second ride is created only to be deleted; after the deletion, asking for it fails.
        Dim vOther = vService.mAanmakenRit(New V3.AanmakenRitRequest With {.BestemmingsUBN = "7654321"}).pData.RitId
        Assert.Equal(EResponseState.SUCCESS, vService.mVerwijderenRit(New V3.VerwijderenRitRequest With {.RitId = vOther}).pState.pEnum)
        Assert.Equal(EResponseState.FAILED, vService.mOpvragenRit(New V3.OpvragenRitRequest With {.RitId = vOther}).pState.pEnum)
    End Sub

    <Fact>
    Public Sub V2CarriesARide()
        Dim vService As New NKvs.ServiceV2()
        vService.mInit()
        vService.mSetUrl(_host.mUrl(Of KvsV2)())
        vService.mSetAuthentication("trader2", "pw", "pakket", "ppw")
        Dim vRide = vService.mAanmakenRit(New V2.AanmakenRitRequest With {.BestemmingsUBN = "2222222"})
        ' V2 reports success as SUCCEEDED where V3 uses SUCCESS.
        Assert.Equal(EResponseState.SUCCEEDED, vRide.pState.pEnum)
        Dim vId = vRide.pData.RitId
        Assert.Equal(vId, vService.mOpvragenActiveRit(New V2.OpvragenActiveRitRequest()).pData.RitId)
        ' In V2 the calf request names its ride explicitly.
        Assert.True(vService.mRegistrerenKalf(New V2.RegistrerenKalfRequest With {.RitId = vId, .Landcode = "NL", .Levensnummer = "444", .Gezond = True, .Levensdagen = 15}).pData.Geschikt)
        Assert.Equal("444", vService.mOpvragenRit(New V2.OpvragenRitRequest With {.RitId = vId}).pData.Kalveren.Single().Levensnummer)
        Assert.Equal(1, vService.mOphalenRitKlaar(New V2.OphalenRitKlaarRequest With {.RitId = vId}).pData.AantalKalveren)
        vService.mOntvangenRit(New V2.OntvangenRitRequest With {.RitId = vId, .Kalveren = {New V2.OntvangenRitRequestKalf With {.Landcode = "NL", .Levensnummer = "444"}}})
        Assert.Equal(1, vService.mOntvangenRitKlaar(New V2.OntvangenRitKlaarRequest With {.RitId = vId}).pData.AantalKalveren)
        Assert.Equal("2222222", vService.mLossenRittenMetLoscode(New V2.LossenRittenMetLoscodeRequest With {.Loscode = "2222222", .RitId = {vId.ToString()}}).pData.LoslocatieUBN)
        ' A code that matches none of the rides fails with conflict text KVS030.
        Dim vWrongCode = vService.mLossenRittenMetLoscode(New V2.LossenRittenMetLoscodeRequest With {.Loscode = "9", .RitId = {vId.ToString()}})
        Assert.Equal(EResponseState.FAILED, vWrongCode.pState.pEnum)
        Assert.Equal("KVS030: Loscode past bij geen van de ritten", vWrongCode.pConflict)
        ' V2 returns the weight-class rejections as a list, counted here by its length.
        Assert.Equal(2, vService.mOpvragenAfkeurGewichtsklasse(New V2.OpvragenAfkeurGewichtsklasseRequest()).pData.AfkeurGewichtList.Length)
    End Sub

    <Fact>
    Public Sub SignsInOnceAndAgainOnlyWhenTheCredentialsChange()
        Dim vStandIn = _host.mGet(Of KvsV3)()
        Dim vService = mV3("trader3", "wrong")
        ' Sign-ins are counted by the shared handler, so the test compares against the count taken
        ' before its own calls.
        Dim vBefore = vStandIn.pSignIns
        ' A refused login makes the call fail with no data instead of throwing.
        Dim vRefused = vService.mOpvragenAfkeurGezondheid(New V3.OpvragenAfkeurGezondheidRequest())
        Assert.Equal(EResponseState.FAILED, vRefused.pState.pEnum)
        Assert.Null(vRefused.pData)

        vService.mSetAuthentication("trader3", "pw", "pakket", "ppw")
        For i = 1 To 3
            Assert.Equal(EResponseState.SUCCESS, vService.mOpvragenAfkeurGezondheid(New V3.OpvragenAfkeurGezondheidRequest()).pState.pEnum)
        Next
        ' Two sign-ins in all: the refused attempt, and one for the new credentials that the three
        ' calls then share.
        Assert.Equal(vBefore + 2, vStandIn.pSignIns)
    End Sub

    <Fact>
    Public Sub V2SignsInAgainWhenTheCredentialsChange()
        Dim vService As New NKvs.ServiceV2()
        vService.mInit()
        vService.mSetUrl(_host.mUrl(Of KvsV2)())
        vService.mSetAuthentication("trader2", "pw", "pakket", "ppw")
        Assert.Equal(EResponseState.SUCCEEDED, vService.mOpvragenAfkeurGezondheid(New V2.OpvragenAfkeurGezondheidRequest()).pState.pEnum)
        ' Changing only the password must trigger a new sign-in, which fails, so the session of
        ' the earlier credentials is not reused.
        vService.mSetAuthentication("trader2", "wrong", "pakket", "ppw")
        Assert.Equal(EResponseState.FAILED, vService.mOpvragenAfkeurGezondheid(New V2.OpvragenAfkeurGezondheidRequest()).pState.pEnum)
    End Sub
End Class
