Imports System.Globalization
Imports BrireTix.NServices.NMinLnv
Imports BrireTix.NServices.NMinLnv.NModels
Imports StandIns
Imports Xunit
Imports Common = BrireTix.NServices.NCommon.NEnums
Imports Enums = BrireTix.NServices.NMinLnv.NEnums

''' <summary>NMinLnv V3 operations through the entry classes against the stand-ins (MinLnvV3*.vb).</summary>
Public Class MinLnvV3Tests
    ''' <summary>
    ''' One host is started for the class. Its pBaseUrl is the root under which every entry class
    ''' below gets its service URL, and whatever the host stores lasts across tests.
    ''' </summary>
    Private Shared ReadOnly _host As Host = Host.mStart()
    ''' <summary>
    ''' The host's store outlives each test, so every test draws fresh tag numbers from this
    ''' counter. That keeps one test's notifications from being mistaken for another's.
    ''' </summary>
    Private Shared _animal As Long = 400000000

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor sets the culture on the
    ''' thread before every test.
    ''' </summary>
    Public Sub New()
        ' The registry's dates are Dutch; notification dates are read in the current culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("nl-NL")
    End Sub

    ''' <summary>An entry class set up as the code expects: mSetUrl, mSetToken, mSetRelation, mInit.</summary>
    Private Shared Function mNew(Of T As New)(iName As String, Optional iRelation As String = "100200300", Optional iUbn As String = "1234567", Optional iToken As String = Nothing) As T
        ' Calls on an Object are bound at run time, so this helper works for any entry class that
        ' has these methods, with no shared interface. The order is URL, token, relation, then
        ' mInit, and mInit comes last.
        Dim vService As Object = New T()
        vService.mSetUrl(_host.pBaseUrl & "/bms_v3_0/services/" & iName)
        ' When iToken is Nothing, the handler's accepted token is used. Passing any other text,
        ' such as "expired", sends a token the host refuses.
        vService.mSetToken(If(iToken, MinLnvV3Handler.pToken))
        ' ReferentieV3 is set up without a relation; every other entry class gets the relation and
        ' UBN.
        If TypeOf vService IsNot ReferentieV3 Then vService.mSetRelation(iRelation, iUbn)
        vService.mInit()
        Return CType(vService, T)
    End Function

    Private Shared Function mAnimal() As String
        ' Interlocked.Increment gives each call its own number even when tests run at the same
        ' time. The first call returns 400000001.
        Return Threading.Interlocked.Increment(_animal).ToString()
    End Function

    <Fact>
    Public Sub MeldingenReportsEachNotificationQueriesAndWithdraws()
        Dim vMeldingen = mNew(Of MeldingenV3)("MeldingenV3")
        vMeldingen.mSetAnimalGroup(Enums.EAnimalGroup.CATTLE)
        Dim vAnimal = mAnimal()
        Dim vDay = New Date(2026, 11, 20)
        ' Six kinds of notification are recorded for one animal on one day, with message numbers
        ' "1" to "6", so each kind is checked in the same way.
        Dim vResults = {vMeldingen.mExecuteVastleggenGeboorteMelding("1", vDay, "NL", vAnimal, "1", Enums.EAction.V),
            vMeldingen.mExecuteVastleggenAanvoerMelding("2", vDay, "NL", vAnimal, "1", 2345678, Enums.EAction.V),
            vMeldingen.mExecuteVastleggenImportMelding("3", vDay, "NL", vAnimal, "1", "DE", vDay, Enums.EAction.V),
            vMeldingen.mExecuteVastleggenAfvoerMelding("4", vDay, "NL", vAnimal, "1", 2345678, Enums.EAction.V),
            vMeldingen.mExecuteVastleggenExportMelding("5", vDay, "NL", vAnimal, "1", Nothing, Enums.EAction.V),
            vMeldingen.mExecuteVastleggenDoodMelding("6", vDay, "NL", vAnimal, "1", Enums.EAction.V)}
        Assert.All(vResults, Sub(r) Assert.Equal(Enums.EYesNo.J, r.pSuccesIndicator.pEnum))
        ' Six distinct report numbers show that each notification was registered separately.
        Assert.Equal(6, vResults.Select(Function(r) r.pReportNumber).Distinct().Count())

        ' Births with status VG on that day can include other tests' animals, so the entry is
        ' picked by tag number.
        Dim vBirths = vMeldingen.mRaadplegenMeldingenAlg(Enums.EMessageType.GER, Enums.ENotificationStatus.VG, vDay, vDay, Nothing, Nothing)
        Dim vBirth = vBirths.pNotifications.Single(Function(n) n.pAnimalTagNumber = vAnimal)
        Assert.Equal(vDay, vBirth.pNotificationDate)
        Assert.Equal("Geboorte", vBirth.pMessageType.pDescription)

        ' The first withdrawal of the birth succeeds. The second, for the same report number, is
        ' refused with N because it is already withdrawn.
        Assert.Equal(Enums.EYesNo.J, vMeldingen.mExecuteIntrekkenMelding("7", vResults(0).pReportNumber).pSuccesIndicator.pEnum)
        Assert.Equal(Enums.EYesNo.N, vMeldingen.mExecuteIntrekkenMelding("8", vResults(0).pReportNumber).pSuccesIndicator.pEnum)
        ' After withdrawal the birth is listed under status IT.
        Assert.Contains(vMeldingen.mRaadplegenMeldingenAlg(Enums.EMessageType.GER, Enums.ENotificationStatus.IT, vDay, vDay, Nothing, Nothing).pNotifications, Function(n) n.pAnimalTagNumber = vAnimal)
    End Sub

    <Fact>
    Public Sub MeldingenSynchronisesArrivalsWithAnimalAndRelationDetails()
        Dim vAnimal = mAnimal()
        ' The birth is recorded under the default relation and UBN, so the registry knows the
        ' animal. The arrival is recorded by a second relation on its own UBN, with the birth UBN
        ' as the other party.
        mNew(Of MeldingenV3)("MeldingenV3").mExecuteVastleggenGeboorteMelding("1", New Date(2026, 10, 14), "NL", vAnimal, "1", Enums.EAction.V)
        Dim vMeldingen = mNew(Of MeldingenV3)("MeldingenV3", "200300400", "2345678")
        vMeldingen.mExecuteVastleggenAanvoerMelding("2", New Date(2026, 10, 29), "NL", vAnimal, "1", 1234567, Enums.EAction.V)

        ' pSaveAnimals returns True for every group handed to it, so the synchronisation goes on
        ' through all of them.
        Dim vRequest As New SyncMinLnvRequest With {.pAnimalGroup = Enums.EAnimalGroup.CATTLE, .pAnimalDetailsYN = True, .pRelationDetailsYN = True,
            .pSaveAnimals = Function(g, n) True}
        vRequest.pRelation.pRelationUbn = "2345678"
        ' The arrival window spans the day before and the day after the arrival.
        vRequest.mAddSyncObject(Common.ESyncType.ARRIVAL, New Date(2026, 10, 28), New Date(2026, 10, 30))
        Dim vArrival = vMeldingen.mSynchroniseRelation(vRequest).Single(Function(n) n.pAnimalTagNumber = vAnimal)

        Assert.Equal(New Date(2026, 10, 14), vArrival.pAnimalDetails.pAnimalBirthDate.Value)
        ' The relation attached to the arrival is the other party, that is, the UBN where the
        ' animal was born.
        Assert.Equal("1234567", vArrival.pRelation.pNumber)
        Assert.Equal("Maatschap De Linde", vArrival.pRelation.pName)
    End Sub

    <Fact>
    Public Sub DierenGivesAnAnimalsDetails()
        Dim vAnimal = mAnimal()
        mNew(Of MeldingenV3)("MeldingenV3").mExecuteVastleggenGeboorteMelding("1", New Date(2026, 9, 15), "NL", vAnimal, "1", Enums.EAction.V)
        Dim vDetails = mNew(Of DierenV3)("DierenV3").mRaadplegenDierDetails(Enums.EAnimalGroup.CATTLE, Enums.ECountry.NL, vAnimal)
        Assert.Equal(Common.EResponseState.OK, vDetails.pState.pEnum)
        Assert.Equal(New Date(2026, 9, 15), vDetails.pAnimalBirthDate.Value)
        Assert.Equal("Rund", vDetails.pAnimalGroup.pDescription)
        ' The animal has one whereabouts: the default UBN its birth was recorded under.
        Assert.Equal("1234567", vDetails.pAnimalWhereAbouts.Single().pReportingUnit)
        ' An animal the registry does not know is not found (FAILED), not a connection error.
        Assert.Equal(Common.EResponseState.FAILED, mNew(Of DierenV3)("DierenV3").mRaadplegenDierDetails(Enums.EAnimalGroup.CATTLE, Enums.ECountry.NL, mAnimal()).pState.pEnum)
    End Sub

    <Fact>
    Public Sub MachtigingenGivesRelationDetailsAndAuthorisationUnits()
        ' A relation with an empty UBN, unique to this test so the data it reads is not shared.
        Dim vMachtigingen = mNew(Of MachtigingenV3)("MachtigingenV3", "900900900", "")
        Dim vDetails = vMachtigingen.mGetRelationDetails("3456789")
        Assert.Equal(Common.EResponseState.SUCCESS, vDetails.pState.pEnum)
        Assert.Equal("Slachterij Zuid", vDetails.Single().pName)
        Assert.Equal(3, vMachtigingen.mGetAllAuthorizationUnits().Count)
        ' Its codelist loader is the reference service next to the authorisation service.
        Assert.True(CType(vMachtigingen.pCodelistLoader, ReferentieV3).mIsAvailable())
    End Sub

    <Fact>
    Public Sub MachtigingenAuthorisationUnitsReportAFailedCall()
        ' An expired token makes the call fail. The result is an empty list that still carries the
        ' state and the exception.
        Dim vUnits = mNew(Of MachtigingenV3)("MachtigingenV3", iToken:="expired").mGetAllAuthorizationUnits()
        Assert.Empty(vUnits)
        ' The null-conditional access makes a missing state fail the equality check rather than
        ' throw.
        Assert.Equal(Common.EResponseState.Faulted, vUnits.pState?.pEnum)
        Assert.NotNull(vUnits.pException)
    End Sub

    <Fact>
    Public Sub MachtigingenListsAddsAndEndsAuthorisations()
        ' This test's own relation number keeps the list to the single authorisation added here,
        ' which the Single below relies on.
        Dim vMachtigingen = mNew(Of MachtigingenV3)("MachtigingenV3", "900900901", "")
        ' Added without an end date, so it is in force until it is ended.
        Dim vAdded = vMachtigingen.mAddAuthorization(New AuthorizedRelationAddRequest With {.pNumberHolder = "200300400", .pFromDate = Date.Today})
        Assert.Equal(Common.EResponseState.SUCCESS, vAdded.pState.pEnum)
        Assert.Equal("Ja", vAdded.pProcessingResult.pSuccesIndicator.pDescription)
        Dim vListed = vMachtigingen.mGetAuthorizations("900900901").pAuthorizedRelations.Single()
        Assert.Equal("Veehandel Oost", vListed.pName)
        ' No end date was given, so the listed authorisation has no until date.
        Assert.Null(vListed.pUntilDate)
        Dim vEnded = vMachtigingen.mRejectAuthorization(New AuthorizedRelationRejectRequest With {.pNumberHolder = "200300400", .pFromDate = Date.Today, .pUntilDate = Date.Today})
        Assert.Equal(Common.EResponseState.SUCCESS, vEnded.pState.pEnum)
        ' Passed True as second argument, the listing still includes the ended authorisation, now
        ' with today as its until date.
        Assert.Equal(Date.Today, vMachtigingen.mGetAuthorizations("900900901", True).pAuthorizedRelations.Single().pUntilDate.Value)
    End Sub

    <Fact>
    Public Sub MerkenGivesTagTypes()
        ' Order type B for sheep yields exactly one tag type.
        Dim vTypes = mNew(Of MerkenV3)("MerkenV3").mGetTagTypes(Enums.ETagOrderType.B, Enums.EAnimalGroup.SHEEP)
        Assert.Equal("301", vTypes.Single().pCode)
        Assert.Equal(10, vTypes.Single().pCountPerPackage)
    End Sub

    <Fact>
    Public Sub InfoVerstrekkingGivesAddressesProductsAndOrders()
        Dim vInfo = mNew(Of InfoVerstrekkingV3)("InfoverstrekkingV3", "300400500")
        Dim vAddress = vInfo.mGetDeliveryAddresses().Single()
        Assert.Equal("Eindhoven", vAddress.pCity)
        Assert.Equal(Enums.EAddressType.C_2, vAddress.pAddressType.pEnum)
        ' The cast to InformationProduct is needed to reach pMedium on the listed product.
        Assert.Equal("E-mail", CType(vInfo.mRequestInformationProduct().Single(Function(p) p.pCode = "MRKHER"), InformationProduct).pMedium.pDescription)
        Dim vOrder = vInfo.mOrderInformationProductAnimalTagReorder("boer@example.nl", vAddress.pAddressType.pEnum.Value, Nothing, Enums.EAnimalGroup.CATTLE, "101", Enums.ECountry.NL, "123456789", Date.Today, Date.Today.AddDays(7))
        Assert.Equal(Common.EResponseState.Succesvol, vOrder.pState.pEnum)
        ' The order's parameters come back in this fixed order.
        Assert.Equal({"IRD_CODE_DIERSOORT", "MTE_CODE", "ELD_CODE", "MRK_LEVENSNR"}, vOrder.pParameters.Select(Function(p) p.pCode))
        ' The placed order is found again among the ordered products by its request number.
        Assert.Equal(Enums.EFrequenty.EM, vInfo.mGetOrderInfoProduct().Single(Function(o) o.pRequestNumber = vOrder.pRequestNumber).pFrequency.pEnum)
    End Sub

    <Fact>
    Public Sub MutatiesGivesMutationOrders()
        ' The order is placed first so that the mutation query below has something to find.
        Dim vOrder = mNew(Of InfoVerstrekkingV3)("InfoverstrekkingV3", "200300400").mOrderInformationProductAnimalTagReorder("a@example.nl", CType(0, Enums.EAddressType), Nothing, Enums.EAnimalGroup.CATTLE, "101", Enums.ECountry.NL, "1", Date.Today, Date.Today)
        ' A window of five minutes either side of now catches the order just placed. The request
        ' number is compared as text because the mutation field is a string.
        Dim vOrders = mNew(Of MutatiesV3)("MutatiesV3").mGetOrders(Date.Now.AddMinutes(-5), Date.Now.AddMinutes(5))
        Assert.Contains(vOrders.mutatieOrder, Function(o) o.aanvraagnummer = vOrder.pRequestNumber.ToString())
        ' Its codelist loader is the reference service next to the mutation service.
        Assert.True(CType(mNew(Of MutatiesV3)("MutatiesV3").pCodelistLoader, ReferentieV3).mIsAvailable())
    End Sub

    <Fact>
    Public Sub ReferentieGivesCodeListsAndDescribesCodes()
        Dim vReferentie = mNew(Of ReferentieV3)("ReferentieV3")
        ' The message-type domain lists its codes in this order.
        Assert.Equal({"GER", "AAN", "AFV", "IMP", "EXP", "DOO"}, vReferentie.mGetDomain(Of Enums.EMessageType)().Select(Function(d) d.pCode))
        ' Codelist entries are looked up by numeric code here and by text code on the next line.
        Assert.Equal("Schaap", vReferentie.mGetCodelist(Of Enums.EAnimalGroup)(3).pDescription)
        Assert.Equal("Dier heeft een afvoermelding", vReferentie.mGetCodelist(Of Enums.EExportDignity)("BS_7").pDescription)
    End Sub

    <Fact>
    Public Sub EachServiceIsAvailable()
        Assert.Equal({True, True, True, True, True}, {mNew(Of MeldingenV3)("MeldingenV3").mIsAvailable(), mNew(Of DierenV3)("DierenV3").mIsAvailable(),
            mNew(Of MerkenV3)("MerkenV3").mIsAvailable(), mNew(Of ReferentieV3)("ReferentieV3").mIsAvailable(),
            mNew(Of InfoVerstrekkingV3)("InfoverstrekkingV3").mIsAvailable()})
        ' MutatiesV3 does not probe availability; it throws NotSupportedException.
        Assert.Throws(Of NotSupportedException)(Function() mNew(Of MutatiesV3)("MutatiesV3").mIsAvailable())
    End Sub

    <Fact>
    Public Sub TokenGoesWithEveryRequestAndAWrongOneIsRefused()
        Dim vMeldingen = mNew(Of MeldingenV3)("MeldingenV3", iToken:="expired")
        ' With a refused token, a notification comes back as N instead of throwing, and the
        ' service reports itself unavailable.
        Assert.Equal(Enums.EYesNo.N, vMeldingen.mExecuteVastleggenDoodMelding("1", Date.Today, "NL", mAnimal(), "1", Enums.EAction.V).pSuccesIndicator.pEnum)
        Assert.False(vMeldingen.mIsAvailable())
        ' Swapping the token after mInit takes effect on the next request, so the same instance
        ' becomes available.
        vMeldingen.mSetToken(MinLnvV3Handler.pToken)
        Assert.True(vMeldingen.mIsAvailable())
        ' The authorisation service maps a refused token to TokenExpired rather than to a general
        ' failure.
        Assert.Equal(Common.EResponseState.TokenExpired, mNew(Of MachtigingenV3)("MachtigingenV3", iToken:="expired").mGetRelationDetails("1234567").pState.pEnum)
        Assert.False(mNew(Of MachtigingenV3)("MachtigingenV3", iToken:="expired").mIsAvailable())
        Assert.True(mNew(Of MachtigingenV3)("MachtigingenV3").mIsAvailable())
    End Sub

    <Fact>
    Public Sub StatesFollowTheServicesAnswers()
        Dim vMeldingen = mNew(Of MeldingenV3)("MeldingenV3", "100200300", "7777777")
        ' UBN 7777777 has no notifications, so a query without dates returns EMPTY.
        Assert.Equal(Common.EResponseState.EMPTY, vMeldingen.mRaadplegenMeldingenAlg(Enums.EMessageType.GER, Enums.ENotificationStatus.VG, Nothing, Nothing, Nothing, Nothing).pState.pEnum)
        Dim vMachtigingen = mNew(Of MachtigingenV3)("MachtigingenV3")
        ' An unknown relation gives NoData. A holder number with no dates gives Faulted.
        Assert.Equal(Common.EResponseState.NoData, vMachtigingen.mGetRelationDetails("7777777").pState.pEnum)
        Assert.Equal(Common.EResponseState.Faulted, vMachtigingen.mAddAuthorization(New AuthorizedRelationAddRequest With {.pNumberHolder = "999"}).pState.pEnum)
        ' Nothing is still passed to mSetRelation, so the order goes out without a relation and
        ' comes back Mislukt.
        Dim vInfo = mNew(Of InfoVerstrekkingV3)("InfoverstrekkingV3", Nothing)
        Assert.Equal(Common.EResponseState.Mislukt, vInfo.mOrderInformationProductAnimalTagReorder("x@example.nl", CType(0, Enums.EAddressType), Nothing, Enums.EAnimalGroup.CATTLE, "101", Enums.ECountry.NL, "1", Date.Today, Date.Today).pState.pEnum)
    End Sub

    <Fact>
    Public Sub QueriesSendTheirFilters()
        ' This test's own relation and UBN keep the queries below to the three notifications
        ' recorded here.
        Dim vMeldingen = mNew(Of MeldingenV3)("MeldingenV3", "300400500", "3456789")
        Dim vDay = New Date(2026, 8, 17)
        Dim vSheep = mAnimal()
        ' One cattle birth, one sheep birth (group "3") and one sheep arrival. After
        ' mSetAnimalGroup(SHEEP) the birth query must return only the sheep birth, which shows
        ' that both message type and animal group are sent as filters.
        vMeldingen.mExecuteVastleggenGeboorteMelding("1", vDay, "NL", mAnimal(), "1", Enums.EAction.V)
        vMeldingen.mExecuteVastleggenGeboorteMelding("2", vDay, "NL", vSheep, "3", Enums.EAction.V)
        vMeldingen.mExecuteVastleggenAanvoerMelding("3", vDay, "NL", mAnimal(), "3", Nothing, Enums.EAction.V)
        vMeldingen.mSetAnimalGroup(Enums.EAnimalGroup.SHEEP)
        Dim vFound = vMeldingen.mRaadplegenMeldingenAlg(Enums.EMessageType.GER, Enums.ENotificationStatus.VG, vDay, vDay, Nothing, Nothing).pNotifications
        Assert.Equal(vSheep, vFound.Single().pAnimalTagNumber)
        ' The following two days have no births for this UBN, so the state is EMPTY.
        Assert.Equal(Common.EResponseState.EMPTY, vMeldingen.mRaadplegenMeldingenAlg(Enums.EMessageType.GER, Enums.ENotificationStatus.VG, vDay.AddDays(1), vDay.AddDays(2), Nothing, Nothing).pState.pEnum)
    End Sub
End Class
