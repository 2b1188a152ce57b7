Imports System.Globalization
Imports System.Threading
Imports System.Xml.Linq
Imports BrireTix.NServices.NMinLnv
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports StandIns
Imports Xunit
Imports Common = BrireTix.NServices.NCommon.NEnums

''' <summary>
''' The MinLnv *WS classes against the MinLnvWS stand-ins (data/minlnv-ws.xml). Run after the
''' parallel collections: under Mono, once an old RPC proxy is built before the support proxy, the
''' config's TraceExtension runs for no ASMX call at all, and the Framework tests need it.
''' </summary>
<Collection("MinLnvWS")>
Public Class MinLnvWSTests
    ''' <summary>
    ''' One host for the class. Its recorded requests and its store are read directly by the
    ''' assertions below.
    ''' </summary>
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>A service set up as the program does: URL, credentials, holder (relation, UBN), mInit.</summary>
    Private Shared Function mService(Of T As New)(iService As String, Optional iRelation As String = "100200300", Optional iUbn As String = "1234567", Optional iPassword As String = "bms-secret") As T
        ' The registry's dates (dd-MM-yyyy) are read as the program reads them, in a Dutch culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("nl-NL")
        ' Calls on an Object are bound at run time, so any WS class with these methods can be set
        ' up. mInit comes last, after URL, credentials and holder.
        Dim vService As Object = New T()
        vService.mSetUrl(_host.pBaseUrl & "/bms_v2_0/services/" & iService)
        ' Every service gets the same user. Passing another iPassword makes the host refuse the
        ' credentials.
        vService.mSetAuthentication("bms-user", iPassword)
        ' With iRelation Nothing, mSetRelation is skipped, so the service has no holder. The
        ' reference and mutation services are built this way, as is the failure case below.
        If iRelation IsNot Nothing Then vService.mSetRelation(iRelation, iUbn)
        vService.mInit()
        Return CType(vService, T)
    End Function

    Private Shared Function mRequests(Of T As MinLnvWSHandler)(iOperation As String) As List(Of XElement)
        ' Returns the requests the host recorded for handler T whose root element has the
        ' operation's local name. Counting them before and after a call shows how many requests
        ' that call sent.
        Return _host.mGet(Of T)().pRequests.Where(Function(r) r.Name.LocalName = iOperation).ToList()
    End Function

    Private Shared Function mValue(iRequest As XElement, iName As String) As String
        ' Finds the first descendant with the given local name in any namespace and returns its
        ' text, or Nothing when there is none.
        Return iRequest.Descendants().Where(Function(e) e.Name.LocalName = iName).Select(Function(e) e.Value).FirstOrDefault()
    End Function

    <Fact>
    Public Sub Meldingen_RecordsEveryKindOfNotification()
        ' UBN 7000001 is used only here, so filtering the host's store by it gives exactly this
        ' test's notifications.
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS", "100200300", "7000001")
        Dim vDate = New Date(2026, 6, 15)
        ' Eight kinds of notification, including a replacement tag and a temporary tag, each with
        ' its own message number.
        Dim vResults = {
            vMeldingen.mExecuteVastleggenGeboorteMelding("1", vDate, "NL", "600000001", "1", EAction.V),
            vMeldingen.mExecuteVastleggenAanvoerMelding("2", vDate, "NL", "600000002", "1", 2345678, EAction.V),
            vMeldingen.mExecuteVastleggenImportMelding("3", vDate, "NL", "600000003", "1", "DE", New Date(2025, 1, 20), EAction.V),
            vMeldingen.mExecuteVastleggenAfvoerMelding("4", vDate, "NL", "600000004", "1", 3456789, EAction.V),
            vMeldingen.mExecuteVastleggenExportMelding("5", vDate, "NL", "600000005", "1", Nothing, EAction.V),
            vMeldingen.mExecuteVastleggenDoodMelding("6", vDate, "NL", "600000006", "1", EAction.V),
            vMeldingen.mExecuteVastleggenVervangendMerk("7", vDate, "NL", "600000007", "1", "NL", "600000017", EAction.V),
            vMeldingen.mExecuteVastleggenTijdelijkMerk("8", "NL", "600000008", "1", "NL", "600000018", EAction.V)}

        Assert.All(vResults, Sub(r) Assert.Equal(EYesNo.J, r.pSuccesIndicator.pEnum))
        Assert.Equal(8, vResults.Select(Function(r) r.pReportNumber).Distinct().Count())
        Dim vStored = _host.mGet(Of MinLnvWSMeldingen)().pStore.pNotifications.Where(Function(n) n.pUbn = "7000001").ToList()
        ' The store keeps notifications in call order, each with its type code.
        Assert.Equal({"GER", "AAN", "IMP", "AFV", "EXP", "DOO", "VVM", "TMK"}, vStored.Select(Function(n) n.pType))
        ' The arrival's other party, passed as the number 2345678, is stored as text.
        Assert.Equal("2345678", vStored(1).pSecondUbn)
        Assert.Equal(vDate, vStored(0).pEventDate)
        ' A birth goes with gender code V (EGender.Female stands for V).
        Assert.Equal("V", mValue(mRequests(Of MinLnvWSMeldingen)("vastleggenGeboorteMelding").Last(), "dierGeslacht"))

        ' The same notification twice is refused: N with the service's error, no number.
        Dim vTwice = vMeldingen.mExecuteVastleggenDoodMelding("9", vDate, "NL", "600000006", "1", EAction.V)
        Assert.Equal(EYesNo.N, vTwice.pSuccesIndicator.pEnum)
        Assert.Equal("IRD-00100", vTwice.pErrorCode)
        Assert.Null(vTwice.pReportNumber)
    End Sub

    <Fact>
    Public Sub Meldingen_WithdrawsAndQueriesNotifications()
        ' UBN 7000002 is used only here, so the single notification below is the arrival recorded
        ' in this test.
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS", "100200300", "7000002")
        vMeldingen.mSetAnimalGroup(EAnimalGroup.CATTLE)
        Dim vNumber = vMeldingen.mExecuteVastleggenAanvoerMelding("1", New Date(2026, 5, 20), "NL", "600000021", "1", 2345678, EAction.V).pReportNumber

        Dim vRecorded = vMeldingen.mRaadplegenMeldingenAlg(EMessageType.AAN, ENotificationStatus.VG, New Date(2026, 5, 1), New Date(2026, 5, 31), Nothing, Nothing)
        Assert.Equal(Common.EResponseState.SUCCESS, vRecorded.pState.pEnum)
        Dim vNotification = Assert.Single(vRecorded.pNotifications)
        ' The report number comes back as text, while the queried notification number is a Long,
        ' hence CLng.
        Assert.Equal(CLng(vNumber), vNotification.pNotificationNumber)
        Assert.Equal(New Date(2026, 5, 20), vNotification.pNotificationDate)
        Assert.Equal(ECountry.NL, vNotification.pAnimalTagCountry.pEnum)
        Assert.Equal("2345678", vNotification.pUbnSecondParty)
        Assert.Equal(EYesNo.J, vNotification.pRetractable.pEnum)
        ' A query on this one animal returns the same report number as the general query.
        Assert.Equal(vNumber, vMeldingen.mExecuteRaadplegenMeldingenAlg("2", New Date(2026, 5, 1), New Date(2026, 5, 31), "NL", "600000021", "1", "AAN").pReportNumber)

        Assert.Equal(EYesNo.J, vMeldingen.mExecuteIntrekkenMelding("3", vNumber).pSuccesIndicator.pEnum)
        ' A second withdrawal of the same number is refused.
        Assert.Equal(EYesNo.N, vMeldingen.mExecuteIntrekkenMelding("4", vNumber).pSuccesIndicator.pEnum)
        ' Once withdrawn, the arrival no longer counts as VG, and with nothing left the state is
        ' NoData.
        Assert.Equal(Common.EResponseState.NoData, vMeldingen.mRaadplegenMeldingenAlg(EMessageType.AAN, ENotificationStatus.VG, New Date(2026, 5, 1), New Date(2026, 5, 31), Nothing, Nothing).pState.pEnum)
        Dim vWithdrawn = vMeldingen.mRaadplegenMeldingenAlg(EMessageType.AAN, ENotificationStatus.IT, New Date(2026, 5, 1), New Date(2026, 5, 31), Nothing, Nothing)
        Assert.Equal(ENotificationStatus.IT, Assert.Single(vWithdrawn.pNotifications).pNotificationStatus.pEnum)
    End Sub

    <Fact>
    Public Sub Meldingen_SynchronisesAHoldingsMovementsWithAnimalAndRelationDetails()
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS")
        ' An arrival from 2345678 and a removal to 3456789 on the default UBN 1234567 give one
        ' movement of each sync type.
        vMeldingen.mExecuteVastleggenAanvoerMelding("1", New Date(2026, 3, 15), "NL", "529876543", "1", 2345678, EAction.V)
        vMeldingen.mExecuteVastleggenAfvoerMelding("2", New Date(2026, 4, 18), "NL", "512345678", "1", 3456789, EAction.V)
        Dim vSaved As New List(Of String)
        Dim vRequest As New SyncMinLnvRequest With {.pAnimalGroup = EAnimalGroup.CATTLE, .pAnimalDetailsYN = True, .pRelationDetailsYN = True,
                                                    .pArrivalOnRelationYN = True, .pRemovalOnRelationYN = True}
        vRequest.pRelation.pRelationUbn = "1234567"
        ' Both sync types get the same window, which spans both event days.
        vRequest.mAddSyncObject(Common.ESyncType.ARRIVAL, New Date(2026, 3, 2), New Date(2026, 4, 28))
        vRequest.mAddSyncObject(Common.ESyncType.REMOVAL, New Date(2026, 3, 2), New Date(2026, 4, 28))
        ' The callback records each group handed over as sync type, source and animal count, and
        ' returns True so synchronisation continues. Expected text such as "ARRIVAL 2345678 1"
        ' means the source is the other party's UBN and each group holds one animal.
        vRequest.pSaveAnimals = Function(g, a)
                                    vSaved.Add(g.pSyncType.ToString() & " " & g.pSource & " " & a.Count())
                                    Return True
                                End Function

        Dim vNotifications = vMeldingen.mSynchroniseRelation(vRequest)

        Assert.Equal(2, vNotifications.Count)
        Dim vArrival = vNotifications.Single(Function(n) n.pSyncType = Common.ESyncType.ARRIVAL)
        Assert.Equal("529876543", vArrival.pAnimalTagNumber)
        ' The arrival also carries the animal's work number.
        Assert.Equal("4321", vArrival.pAnimalTagWorkNumber)
        Assert.Equal("Veehandel Oost", vArrival.pRelation.pName)
        ' Each movement gets the name of its own other party.
        Assert.Equal("Slachterij Zuid", vNotifications.Single(Function(n) n.pSyncType = Common.ESyncType.REMOVAL).pRelation.pName)
        Assert.Equal({"ARRIVAL 2345678 1", "REMOVAL 3456789 1"}, vSaved)
    End Sub

    <Fact>
    Public Sub Dieren_AnimalDetailsWithStaysOffspringAndRemarks()
        Dim vDieren = mService(Of DierenWS)("DierenWS")
        ' All four optional flags are set. The asserts below read the whereabouts, offspring and
        ' export remarks from the same answer.
        Dim vDetails = vDieren.mRaadplegenDierDetails(EAnimalGroup.CATTLE, ECountry.NL, "512345678", True, True, True, True)

        Assert.Equal(Common.EResponseState.OK, vDetails.pState.pEnum)
        Assert.Equal(New Date(2019, 5, 20), vDetails.pAnimalBirthDate.Value)
        Assert.Equal(EGender.V, vDetails.pAnimalGender.pEnum)
        ' Whereabouts come back in this order, the holder's UBN last.
        Assert.Equal({"3456789", "1234567"}, vDetails.pAnimalWhereAbouts.Select(Function(w) w.pReportingUnit))
        Assert.Equal(ECompanyType.VP, vDetails.pAnimalWhereAbouts(0).pBusinessEstablishmentType.pEnum)
        Assert.Equal("529876543", Assert.Single(vDetails.pOffsprings).pAnimalTagNumber)
        ' Own rule BS_7: the animal came to and left the holder's UBN.
        Assert.Contains(EExportDignity.BS_7, vDetails.pRemarksExportDignity.Select(Function(r) r.pCodeExportDignity.pEnum.Value))
    End Sub

    <Fact>
    Public Sub Machtigingen_RelationDetailsAndAuthorisations()
        Dim vMachtigingen = mService(Of MachtigingenWS)("MachtigingenWS")
        Dim vDetails = vMachtigingen.mGetRelationDetails("2345678")
        Assert.Equal(Common.EResponseState.SUCCESS, vDetails.pState.pEnum)
        Assert.Equal("200300400", Assert.Single(vDetails).pRelationNumber)
        ' An unknown UBN gives WARNING here, where the V3 service gives NoData.
        Assert.Equal(Common.EResponseState.WARNING, vMachtigingen.mGetRelationDetails("9999999").pState.pEnum)

        ' The holder starts with one authorised relation.
        Assert.Equal({"200300400"}, vMachtigingen.mGetAuthorizations("100200300").pAuthorizedRelations.Select(Function(a) a.pNumberHolder))
        Dim vAdd = vMachtigingen.mAddAuthorization(New AuthorizedRelationAddRequest With {.pNumberHolder = "300400500", .pZipcode = "5611EF", .pAddressNumber = "1",
                                                                                          .pAuthorizationType = EAuthorizationType.RDP, .pFromDate = New Date(2026, 1, 1)})
        Assert.Equal(Common.EResponseState.SUCCESS, vAdd.pState.pEnum)
        ' The added authorisation makes two. After it is rejected with an until date of yesterday,
        ' the listing is back to one, so the ended authorisation is no longer listed.
        Assert.Equal(2, vMachtigingen.mGetAuthorizations("100200300").pAuthorizedRelations.Count)
        Dim vReject = New AuthorizedRelationRejectRequest With {.pNumberHolder = "300400500", .pAuthorizationType = EAuthorizationType.RDP,
                                                                .pFromDate = New Date(2026, 1, 1), .pUntilDate = Date.Today.AddDays(-1)}
        Assert.Equal(Common.EResponseState.SUCCESS, vMachtigingen.mRejectAuthorization(vReject).pState.pEnum)
        Assert.Single(vMachtigingen.mGetAuthorizations("100200300").pAuthorizedRelations)
        ' A holder whose postcode does not match is refused.
        Assert.Equal(Common.EResponseState.ERROR, vMachtigingen.mAddAuthorization(New AuthorizedRelationAddRequest With {.pNumberHolder = "300400500", .pZipcode = "1000AA",
                                                                            .pAuthorizationType = EAuthorizationType.RDP, .pFromDate = Date.Today}).pState.pEnum)
    End Sub

    <Fact>
    Public Sub Merken_TagTypesByOrderTypeAndSpecies()
        Dim vMerken = mService(Of MerkenWS)("MerkenWS")
        ' For cattle there is one tag type. Leaving out the species returns both types of order
        ' type B.
        Dim vCattle = Assert.Single(vMerken.mGetTagTypes(ETagOrderType.B, EAnimalGroup.CATTLE))
        Assert.Equal("101", vCattle.pCode)
        Assert.Equal(20, vCattle.pCountPerPackage)
        Assert.Equal(2, vMerken.mGetTagTypes(ETagOrderType.B).Count)
    End Sub

    <Fact>
    Public Sub InfoVerstrekking_AddressesProductsAndTheirOrder()
        Dim vInfo = mService(Of InfoVerstrekkingWS)("InfoverstrekkingWS")
        Dim vAddress = Assert.Single(vInfo.mGetDeliveryAddresses())
        Assert.Equal("Lindelaan 4", vAddress.pAddressDescription)
        Assert.Equal(EAddressType.C_1, vAddress.pAddressType.pEnum)
        Assert.Contains("MRKHER", vInfo.mRequestInformationProduct().Select(Function(p) p.pCode))

        ' Ordered from today until a month later. The next query checks that the until date was
        ' kept.
        Dim vOrder = vInfo.mOrderInformationProductAnimalTagReorder("info@linde.example", EAddressType.C_1, Nothing, EAnimalGroup.CATTLE, "101", ECountry.NL, "529876543", Date.Today, Date.Today.AddMonths(1))
        Assert.Equal(Common.EResponseState.OK, vOrder.pState.pEnum)
        Assert.Equal({"IRD_CODE_DIERSOORT", "MTE_CODE", "ELD_CODE", "MRK_LEVENSNR"}, vOrder.pParameters.Select(Function(p) p.pCode))
        ' Orders from today for product MRKHER, picked by the request number just returned.
        Dim vOrdered = vInfo.mGetOrderInfoProduct(Date.Today, Nothing, EInfoProduct.MRKHER).Single(Function(o) o.pRequestNumber = vOrder.pRequestNumber)
        Assert.Equal(Date.Today.AddMonths(1), vOrdered.pUntilDate.Value)
        ' The host's stored order shows the parameters as sent: species code "1" for cattle and
        ' country "NL".
        Dim vParameters = _host.mGet(Of MinLnvWSInfoverstrekking)().pStore.pOrders.Single(Function(o) o.pRequestNumber = vOrder.pRequestNumber).pParameters
        Assert.Equal("1", vParameters("IRD_CODE_DIERSOORT"))
        Assert.Equal("NL", vParameters("ELD_CODE"))
        ' A period without orders gives Nothing.
        Assert.Null(vInfo.mGetOrderInfoProduct(New Date(2000, 1, 1), New Date(2000, 1, 31)))
    End Sub

    <Fact>
    Public Sub Mutaties_OrdersCreatedInAPeriod()
        Dim vInfo = mService(Of InfoVerstrekkingWS)("InfoverstrekkingWS")
        ' The order is placed without an e-mail address. Only its request number is needed, as the
        ' order to find.
        Dim vNumber = vInfo.mOrderInformationProductAnimalTagReorder(Nothing, EAddressType.C_1, Nothing, EAnimalGroup.CATTLE, "101", ECountry.NL, "512345678", Date.Today, Date.Today).pRequestNumber
        Dim vMutaties = mService(Of MutatiesWS)("MutatiesWS", Nothing)

        ' A window of five minutes either side of now catches the order just placed, whatever the
        ' exact clock time.
        Dim vOrders = vMutaties.mGetOrders(Date.Now.AddMinutes(-5), Date.Now.AddMinutes(5))
        Assert.Equal("MRKHER", vOrders.mutatieOrder.Single(Function(o) o.aanvraagnummer = vNumber.ToString()).infoProdCode)
        ' A window that ended days ago has no orders, and mutatieOrder is then Nothing rather than
        ' empty.
        Assert.Null(vMutaties.mGetOrders(Date.Now.AddDays(-3), Date.Now.AddDays(-2)).mutatieOrder)
    End Sub

    <Fact>
    Public Sub Referentie_CodeListsAndTheLoaderTheOthersRegister()
        Dim vReferentie = mService(Of ReferentieWS)("ReferentieWS", Nothing)
        Assert.Equal({"GER", "AAN", "AFV", "IMP", "EXP", "DOO"}, vReferentie.mGetDomain(Of EMessageType)().Select(Function(d) d.pCode))
        ' Animal group codes come back in this order.
        Assert.Equal({"1", "3", "4"}, vReferentie.mGetDomain(Of EAnimalGroup)().Select(Function(d) d.pCode))
        Assert.Equal("Zwartbont", vReferentie.mGetDomain(Of EHairColor)().First().pDescription)
        ' Export remarks: the service's and the own BS_ remarks.
        Assert.Equal({"10", "BS_3", "BS_4", "BS_5", "BS_6", "BS_7"}, vReferentie.mGetDomain(Of EExportDignity)().Select(Function(d) d.pCode))
        ' Looking up a domain type by name gives entries that carry an animal group.
        Assert.Equal(EAnimalGroup.CATTLE, vReferentie.mRequestDomainType("IRM_TYPE_BEDRIJFSVESTIGING_BVG").First().pAnimalGroup)

        ' A service's codes get their descriptions from its ReferentieWS (mInit).
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS")
        ' The code list comes through the reference service that this Meldingen instance set up in
        ' mInit.
        Assert.Equal("Vrouwelijk", vMeldingen.mGetCode(Of EGender)("V").pDescription)
        ' Codes resolve in both directions: text "20" to EYesNo.N, and EYesNo.No to code "N".
        Assert.Equal(EYesNo.N, vMeldingen.mGetCode(Of EYesNo)("20").pEnum)
        Assert.Equal("N", vMeldingen.mGetCode(Of EYesNo)(EYesNo.No).pCode)
        ' An unknown country code still gives an entry, with Nothing as its enum.
        Assert.Null(vMeldingen.mGetCode(Of ECountry)("XX").pEnum)
        ' A domain the registry sends no codes for (IRD_STATUS_ODR) gives no description, and does so again.
        Assert.Null(vMeldingen.mGetCode(Of EStateOrder)("AC").pDescription)
        Assert.Null(vMeldingen.mGetCode(Of EStateOrder)("AC").pDescription)
    End Sub

    <Fact>
    Public Sub EveryServiceProbesItsAvailability()
        Assert.True(mService(Of MeldingenWS)("MeldingenWS").mIsAvailable())
        Assert.True(mService(Of DierenWS)("DierenWS").mIsAvailable())
        Assert.True(mService(Of MerkenWS)("MerkenWS").mIsAvailable())
        Assert.True(mService(Of ReferentieWS)("ReferentieWS", Nothing).mIsAvailable())
        Assert.True(mService(Of InfoVerstrekkingWS)("InfoverstrekkingWS").mIsAvailable())
        ' MutatiesWS, like MutatiesV3, does not probe availability and throws instead.
        Assert.Throws(Of NotSupportedException)(Sub() mService(Of MutatiesWS)("MutatiesWS", Nothing).mIsAvailable())
        ' Refused credentials: not available.
        Assert.False(mService(Of MeldingenWS)("MeldingenWS", iPassword:="wrong").mIsAvailable())
        Assert.False(mService(Of DierenWS)("DierenWS", iPassword:="wrong").mIsAvailable())
        ' The authorisation service is available with the right credentials and unavailable with
        ' wrong ones.
        Assert.True(mService(Of MachtigingenWS)("MachtigingenWS").mIsAvailable())
        Assert.False(mService(Of MachtigingenWS)("MachtigingenWS", iPassword:="wrong").mIsAvailable())
    End Sub
    <Fact>
    Public Sub States_FailedQueriesAreRetriedAndStopTheSynchronisation_RefusedCredentialsAreForbidden()
        ' Without a holder the registry answers N with another code than IRD-00187: FAILED, retried.
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS", Nothing)
        ' The count before the call lets the assertion below measure only the requests this call
        ' sent.
        Dim vBefore = mRequests(Of MinLnvWSMeldingen)("raadplegenMeldingenAlg").Count
        ' With 2 as the last argument, the test expects three requests: the first try plus two
        ' more, one more than that number.
        Dim vFailed = vMeldingen.mRaadplegenMeldingenAlg(Of AnimalNotification)(EMessageType.AAN, ENotificationStatus.VG, New Date(2026, 1, 1), New Date(2026, 1, 31), Nothing, Nothing, 2)
        Assert.Equal(Common.EResponseState.FAILED, vFailed.pState.pEnum)
        ' The registry's error code is kept in the processing result.
        Assert.Equal("IRD-00010", vFailed.pProcessingResult.pErrorCode)
        Assert.Equal(vBefore + 3, mRequests(Of MinLnvWSMeldingen)("raadplegenMeldingenAlg").Count)
        Dim vRequest As New SyncMinLnvRequest With {.pAnimalGroup = EAnimalGroup.CATTLE}
        vRequest.mAddSyncObject(Common.ESyncType.DEAD, New Date(2026, 1, 1), New Date(2026, 1, 31))
        ' A failing query stops synchronisation with an exception, instead of returning a partial
        ' result.
        Assert.Contains("Synchronisation failed", Assert.Throws(Of Exception)(Function() vMeldingen.mSynchroniseRelation(vRequest)).Message)

        Dim vRefused = mService(Of MachtigingenWS)("MachtigingenWS", iPassword:="wrong").mGetRelationDetails("2345678")
        ' Wrong credentials give FORBIDDEN, not FAILED.
        Assert.Equal(Common.EResponseState.FORBIDDEN, vRefused.pState.pEnum)
    End Sub

    <Fact>
    Public Sub Dieren_UnknownAnimalsAreRetriedInvalidNumbersAreNotSent()
        Dim vDieren = mService(Of DierenWS)("DierenWS")
        Dim vBefore = mRequests(Of MinLnvWSDieren)("raadplegenDierDetails").Count
        ' An unknown but well-formed number is sent and retried: three requests with iMaxTries 2,
        ' ending FAILED with the registry's code.
        Dim vUnknown = vDieren.mRaadplegenDierDetails(EAnimalGroup.CATTLE, ECountry.NL, "699999999", iMaxTries:=2)
        Assert.Equal(Common.EResponseState.FAILED, vUnknown.pState.pEnum)
        Assert.Equal("IRD-00192", vUnknown.pProcessingResult.pErrorCode)
        Assert.Equal(vBefore + 3, mRequests(Of MinLnvWSDieren)("raadplegenDierDetails").Count)

        ' A number that is not numeric is rejected before sending. The request count stays the
        ' same and the result holds a NotFoundException.
        Dim vInvalid = vDieren.mRaadplegenDierDetails(EAnimalGroup.CATTLE, ECountry.NL, "NL12AB", iMaxTries:=2)
        Assert.Equal(Common.EResponseState.FAILED, vInvalid.pState.pEnum)
        Assert.IsType(Of BrireTix.NServices.NCommon.NExceptions.NotFoundException)(vInvalid.pException)
        Assert.Equal(vBefore + 3, mRequests(Of MinLnvWSDieren)("raadplegenDierDetails").Count)
    End Sub

    <Fact>
    Public Sub Synchronisation_QueriesInWindowsOfAtMostAMonth()
        ' UBN 7000003 is used only here, so the window list holds only this test's queries.
        Dim vMeldingen = mService(Of MeldingenWS)("MeldingenWS", "100200300", "7000003")
        Dim vRequest As New SyncMinLnvRequest With {.pAnimalGroup = EAnimalGroup.CATTLE}
        ' Each call rebuilds the list from the recorded requests as "event from/until period
        ' from/until", dates dd-MM-yyyy. An empty period shows as " /".
        Dim vWindows = Function() mRequests(Of MinLnvWSMeldingen)("raadplegenMeldingenAlg").
            Where(Function(r) mValue(r, "meldingeenheid") = "7000003" AndAlso mValue(r, "selMeldingStatus") = "VG").
            Select(Function(r) $"{mValue(r, "gebeurtenisBegindatum")}/{mValue(r, "gebeurtenisEinddatum")} {mValue(r, "periodeBegindatum")}/{mValue(r, "periodeEinddatum")}").ToList()

        ' Event dates from..until, the until date included.
        vRequest.mAddSyncObject(Common.ESyncType.ARRIVAL, New Date(2026, 1, 1), New Date(2026, 3, 10))
        vMeldingen.mSynchroniseRelation(vRequest)
        ' An event range of two months and ten days is split into three windows. Each starts where
        ' the previous one ended, and the last is cut at the until date.
        Assert.Equal({"01-01-2026/01-02-2026 /", "01-02-2026/01-03-2026 /", "01-03-2026/10-03-2026 /"}, vWindows())

        ' A recording period: its windows, the end excluded; the event dates are passed as they are.
        vRequest.pTypeOfSynchronisation(Common.ESyncType.ARRIVAL).pSyncFromDate = New Date(2026, 1, 15)
        vRequest.pTypeOfSynchronisation(Common.ESyncType.ARRIVAL).pSyncUntilDate = New Date(2026, 3, 10)
        ' Setting sync dates adds a recording period. That period is split into monthly windows,
        ' while the event range is sent whole in each request.
        vMeldingen.mSynchroniseRelation(vRequest)
        ' Skip(3) drops the three windows of the first synchronisation.
        Assert.Equal({"01-01-2026/10-03-2026 15-01-2026/15-02-2026", "01-01-2026/10-03-2026 15-02-2026/10-03-2026"}, vWindows().Skip(3))

        Dim vNoDates As New SyncMinLnvRequest With {.pAnimalGroup = EAnimalGroup.CATTLE}
        vNoDates.mAddSyncObject(Common.ESyncType.ARRIVAL)
        ' A sync object with no dates at all is refused with ArgumentException before any request
        ' is sent.
        Assert.Throws(Of ArgumentException)(Function() vMeldingen.mSynchroniseRelation(vNoDates))
    End Sub
End Class

''' <summary>
''' xUnit runs a collection with DisableParallelization on its own, after the parallel ones.
''' MinLnvWSTests joins it by name through its Collection attribute.
''' </summary>
<CollectionDefinition("MinLnvWS", DisableParallelization:=True)>
Public Class MinLnvWSCollection
End Class
