Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NSanitrace
Imports BrireTix.NServices.NSanitrace.NModels
Imports StandIns
Imports Xunit

Public Class SanitraceTests
    Private Shared ReadOnly _host As Host = Host.mStart()
    ''' <summary>
    ''' Declared after _host because shared field initialisers run in textual order; the handler is
    ''' filled once with the fixture data for the whole class.
    ''' </summary>
    Private Shared ReadOnly _sanitel As SanitelHandler = mFill(_host.mGet(Of SanitelHandler)())

    ''' <summary>An element of name iName with a child per (name, value) pair.</summary>
    Private Shared Function mEl(iName As String, ParamArray iPairs() As Object) As XElement
        Dim vElement As New XElement(iName)
        ' Each pass normally consumes a name and a value; when the item is an XElement it is added
        ' as it is and i is stepped back one, so the loop advances by one. Example: for ("CDE",
        ' "X", child), i=0 adds CDE, i=2 adds child and drops to 1, and Next ends the loop at 3.
        For i = 0 To iPairs.Length - 1 Step 2
            ' If() evaluates only the chosen branch, so iPairs(i + 1) is never read for an
            ' XElement, even one in the last position.
            vElement.Add(If(TypeOf iPairs(i) Is XElement, iPairs(i), New XElement(CStr(iPairs(i)), iPairs(i + 1))))
            If TypeOf iPairs(i) Is XElement Then i -= 1
        Next
        Return vElement
    End Function

    Private Shared Function mFill(iSanitel As SanitelHandler) As SanitelHandler
        ' User "user" maps to the token that mService passes by default; mService("wrong") sends a
        ' token that does not match.
        iSanitel.pUsers("user") = "token"
        iSanitel.pAnimals.Add(mEl("Animal", "CDE", "BE111115528", "ANTP_CDE", "BOV", "GNDR_CDE", "FEM", "FCLT_CDE", "BE200"))
        ' The tag is stored with spaces; the tests look it up as "BE20001" and expect BE100 and
        ' BE200 as the facility codes of its two history entries.
        iSanitel.pAnimals.Add(mEl("Animal", "CDE", "BE 2000 1", "ANTP_CDE", "BOV", "GNDR_CDE", "MAL", "HRTP_CDE", "BLUW",
            mEl("History", "DTE_FRM", "2024-01-01T00:00:00", "SNUN_CDE", "BE100-0101", "PPT_VRS_NBR", "1"),
            mEl("History", "DTE_FRM", "2024-03-05T00:00:00", "SNUN_CDE", "BE200-0101", "PPT_VRS_NBR", "2")))
        ' The risk test expects pFlagShow True from these two flags.
        iSanitel.pRisks.Add(mEl("Animal", "ANML_REF_NBR", "BE20001", mEl("AnimalRiskInfo", "ANRS_RIIM_CDE", "IBR", "ANRS_RIIM_NAM", "IBR free", "ANRS_SRSK_FLG", "true", "ANRS_ORSK_FLG", "false")))
        iSanitel.pFacilities.Add(mEl("Facility", "CDE", "BE200", "NAM", "Hoeve Twee", "STR", "Kerkstraat", "NBR", "2", "ZIP", "9000", "CTY", "Gent", "CTRY_CDE", "BE"))
        ' Arrival notification 11 from BE100 to BE200 with a dealer party, which the sync test
        ' expects back as relation number and trader number.
        iSanitel.pMovements.Add(mEl("Movement", "NOTF_ID", "11", "NOTP_CDE", "MMARV", "ANTP_CDE", "BOV", "OCR_DTE", "2024-03-05T00:00:00", "NOTF_RCV_DTE", "2024-03-06T10:00:00",
            "ANM_CNT", "1", "FCLT_CDE_SRC", "BE100", "FCLT_CDE_DST", "BE200", "ANML_REF_NBR", "BE20001", mEl("Party", "NPTP_CDE", "DLR", "CDE", "D1", "NAM", "Handel")))
        ' Birth notification 12 has no source facility, so its saved relation number is empty.
        iSanitel.pMovements.Add(mEl("Movement", "NOTF_ID", "12", "NOTP_CDE", "ANBTH", "ANTP_CDE", "BOV", "OCR_DTE", "2024-02-10T00:00:00", "NOTF_RCV_DTE", "2024-02-11T10:00:00",
            "ANM_CNT", "1", "FCLT_CDE_DST", "BE200", "ANML_REF_NBR", "BE111115528"))
        Return iSanitel
    End Function

    Private Shared Function mService(Optional iToken As String = "token") As SanitelService
        Dim vService As New SanitelService()
        ' mInit is called before the URL, user and facility are set.
        vService.mInit()
        vService.mSetUrl(_host.mUrl(Of SanitelHandler)())
        vService.mSetUser("user", iToken)
        vService.mSetFacility("BE200")
        Return vService
    End Function

    Private Shared Function mRequest(iType As ESyncType, iFrom As Date, iUntil As Date) As SyncSanitraceRequest
        Dim vRequest As New SyncSanitraceRequest With {.pAnimalGroup = NEnums.EAnimalGroup.BOV}
        vRequest.mAddSyncObject(iType, iFrom, iUntil)
        Return vRequest
    End Function

    ''' <summary>Overview requests sent since iCount, as "NOTP_CDE DTE_FRM..DTE_TO".</summary>
    Private Shared Function mOverviews(iCount As Integer) As List(Of String)
        ' Skipping the first iCount entries leaves only requests sent after the count was taken;
        ' each remaining overview is reduced to its first Movement element and formatted as the
        ' notification type plus both window dates.
        SyncLock _sanitel
            Return _sanitel.pRequests.Skip(iCount).Where(Function(r) r.Name.LocalName = "ExportAnimalMovementNotificationOverview").
                Select(Function(r) r.Descendants().First(Function(e) e.Name.LocalName = "Movement")).
                Select(Function(m) $"{m.Elements().First(Function(e) e.Name.LocalName = "NOTP_CDE").Value} {Date.Parse(m.Elements().First(Function(e) e.Name.LocalName = "DTE_FRM").Value):yyyy-MM-dd}..{Date.Parse(m.Elements().First(Function(e) e.Name.LocalName = "DTE_TO").Value):yyyy-MM-dd}").ToList()
        End SyncLock
    End Function

    <Fact>
    Public Sub ExportsAnimalDetails()
        Dim vService = mService()
        ' Looking up the tag without spaces finds the animal stored as "BE 2000 1".
        Dim vAnimal = vService.mGetExportAnimal(NEnums.EAnimalGroup.BOV, "BE20001")
        Assert.Equal(EResponseState.OK, vAnimal.pState.pEnum.Value)
        Assert.Equal(NEnums.EHairColor.BLU, vAnimal.pAnimalHaircolor.pEnum.Value)
        Assert.Equal({"BE100", "BE200"}, vAnimal.pAnimalHistory.Select(Function(h) h.pFacilityCode))
        ' An unknown tag is answered as NOK, not as a failure.
        Assert.Equal(EResponseState.NOK, vService.mGetExportAnimal(NEnums.EAnimalGroup.BOV, "BE999").pState.pEnum.Value)
        ' Tags come back in request order and as stored, spaces included.
        Assert.Equal({"BE111115528", "BE 2000 1"}, vService.mGetExportAnimals(NEnums.EAnimalGroup.BOV, {"BE111115528", "BE20001"}).Select(Function(a) a.pAnimalTagNumber))
    End Sub

    <Fact>
    Public Sub ExportsAnimalRisks()
        Dim vRisk = mService().mGetExportAnimalRisks(NEnums.EAnimalGroup.BOV, "BE20001").pAnimalRisk.Single()
        Assert.Equal("IBR", vRisk.pRiskItemCode)
        Assert.True(vRisk.pFlagShow)
    End Sub

    <Fact>
    Public Sub ExportsFacilityDetails()
        Dim vFacility = mService().mGetFacilityDetails("BE200")
        Assert.Equal("Hoeve Twee", vFacility.pName)
        ' The address joins the street and the house number with a space.
        Assert.Equal("Kerkstraat 2", vFacility.pAddress)
        Assert.Equal(NEnums.ECountryIso.BE, vFacility.pCountry.pEnum.Value)
        ' A wrong token shows up as FAILED state rather than as an exception.
        Assert.Equal(EResponseState.FAILED, mService("wrong").mGetFacilityDetails("BE200").pState.pEnum.Value)
    End Sub

    <Fact>
    Public Sub ExportsMovementNotifications()
        Dim vMovement = mService().mGetMovementNotifications({11}).Single()
        Assert.Equal(NEnums.ENotificationType.MMARV, vMovement.pNotificationType.pEnum.Value)
        Assert.Equal("D1", vMovement.pParties.Single().pPartyCode)
    End Sub

    <Fact>
    Public Sub SynchronisesAFacilityWithDetails()
        Dim vRequest = mRequest(ESyncType.ARRIVAL, #2024-03-01#, #2024-03-31#)
        vRequest.mAddSyncObject(ESyncType.BIRTH, #2024-02-01#, #2024-02-28#)
        vRequest.pAnimalDetailsYN = True
        Dim vSaved As New List(Of String)
        vRequest.pSaveAnimals = Function(g, n)
                                    vSaved.Add($"{g.pSyncType} {g.pDateMovement:yyyy-MM-dd} {String.Join(",", n.Select(Function(a) a.pAnimalTagNumber & "<" & a.pRelationNumber))}")
                                    Return True
                                End Function
        ' The callback runs once per saved group; the test records the sync type, the movement
        ' date and each tag with its relation number.
        Dim vResult = mService().mSynchroniseRelation(vRequest)
        Assert.Equal(2, vResult.Count)
        ' The BIRTH group comes first although it was added second, tags lose their country
        ' prefix, and the arrival's relation number is its source facility.
        Assert.Equal({"BIRTH 2024-02-10 111115528<", "ARRIVAL 2024-03-05 20001<BE100"}, vSaved)
        Assert.Equal("D1", vResult.First(Function(a) a.pSyncType = ESyncType.ARRIVAL).pTraderNumber)
    End Sub

    <Fact>
    Public Sub IsAvailableOnlyWithValidCredentials()
        Assert.True(mService().mIsAvailable())
        ' A wrong token makes availability False instead of throwing.
        Assert.False(mService("wrong").mIsAvailable())
    End Sub

    <Fact>
    Public Sub SendsTheNotificationTypeOfEachMessageTypeInMonthWindows()
        ' Counting the requests first lets mOverviews see only this test's requests, which works
        ' because tests in this assembly don't run in parallel.
        Dim vCount = _sanitel.pRequests.Count
        Dim vRequest = mRequest(ESyncType.BIRTH, #2024-01-15#, #2024-03-01#)
        vRequest.mAddSyncObject(ESyncType.ARRIVAL, #2024-01-15#, #2024-01-20#)
        mService().mSynchroniseRelation(vRequest)
        ' A single ARRIVAL object sends two notification types over the same window, and the BIRTH
        ' range is cut into one-month windows, the second starting where the first ends; arrivals
        ' go out before births.
        Assert.Equal({"MMARV 2024-01-15..2024-01-20", "MMUNL 2024-01-15..2024-01-20", "ANBTH 2024-01-15..2024-02-15", "ANBTH 2024-02-15..2024-03-01"}, mOverviews(vCount))
    End Sub

    <Fact>
    Public Sub RetriesAFailedOverviewFiveTimesThenFails()
        Dim vCount = _sanitel.pRequests.Count
        Dim vError = Assert.Throws(Of Exception)(Sub() mService("wrong").mSynchroniseRelation(mRequest(ESyncType.DEAD, #2024-01-01#, #2024-01-10#)))
        Assert.StartsWith("Synchronisation failed", vError.Message)
        ' Six overview requests were sent before the exception: the first attempt and five
        ' retries.
        Assert.Equal(6, mOverviews(vCount).Count)
    End Sub
End Class
