Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NHiTier
Imports BrireTix.NServices.NHiTier.NModels
Imports StandIns
Imports Xunit

Public Class HiTierTests
    ''' <summary>
    ''' The holding number used both for login and inside the records.
    ''' </summary>
    Private Const cHolding As String = "276090000000001"
    Private Shared ReadOnly _host As Host = Host.mStart()
    ''' <summary>
    ''' Filled once for the class; the records and the logon table stay in place for every test.
    ''' </summary>
    Private Shared ReadOnly _hit As HiTierHandler = mFill(_host.mGet(Of HiTierHandler)())

    ''' <summary>A record of entity iEntity from "FIELD=value" pairs.</summary>
    Private Shared Function mRecord(iEntity As String, ParamArray iFields() As String) As Dictionary(Of String, String)
        ' Each field is split at "=": the part before is the field name and the part after is the
        ' value, so values must not contain "=". The entity name is stored under the "#" key.
        Dim vRecord = iFields.ToDictionary(Function(f) f.Split("="c)(0), Function(f) f.Split("="c)(1))
        vRecord("#") = iEntity
        Return vRecord
    End Function

    Private Shared Function mFill(iHit As HiTierHandler) As HiTierHandler
        ' The holding logs on with PIN "900000"; IsAvailableOnlyWithTheRightPin checks that
        ' another PIN is refused.
        iHit.pLogons(cHolding) = "900000"
        ' The ABGANG record has a SYS_BIS end time and comes back as revoked. The ZUGANG of
        ' holding 276090000000002 belongs to another holding and must not appear in results.
        iHit.pRecords.AddRange({
            mRecord("BTR_D", "BNR15=" & cHolding, "NAME=Müller; Hof: 100%", "PLZ=80331", "ORT=München", "STR_NR=Weg 1"),
            mRecord("ZUGANG", "BNR15=" & cHolding, "LOM=276000900000001", "ZUGA_DAT=5.3.2024", "BNR15_VB=276090000000002", "SYS_VON=6.3.2024/10.00.00.000000"),
            mRecord("ZUGANG", "BNR15=" & cHolding, "LOM=276000900000002", "ZUGA_DAT=31.3.2024", "SYS_VON=31.3.2024/10.00.00.000000"),
            mRecord("ZUGANG", "BNR15=276090000000002", "LOM=276000900000009", "ZUGA_DAT=5.3.2024", "SYS_VON=6.3.2024/10.00.00.000000"),
            mRecord("GEBURT", "BNR15=" & cHolding, "LOM=276000900000003", "GEB_DATR=1.2.2024", "SYS_VON=3.3.2024/10.00.00.000000"),
            mRecord("ABGANG", "BNR15=" & cHolding, "LOM=276000900000001", "ABGA_DAT=20.3.2024", "BNR15_NB=276090000000003", "SYS_VON=20.3.2024/10.00.00.000000", "SYS_BIS=21.3.2024/08.00.00.000000"),
            mRecord("#TIERSTAM", "LOM=276000900000001", "LOM_X=DE 09 000 00001", "TIER_ANF=1", "DAT_ANF=1.1.2023", "GESCHL_R=2", "BNR15_GEB=276090000000004"),
            mRecord("#TIERSTAM", "LOM=276000900000002", "TIER_ANF=2", "DAT_ANF=31.3.2024", "GESCHL_R=1"),
            mRecord("#TIERSTAM", "LOM=276000900000003", "TIER_ANF=1", "DAT_ANF=1.2.2024", "GESCHL_R=1")})
        Return iHit
    End Function

    Private Shared Function mService(Optional iPin As String = "900000") As Service
        Dim vService As New Service()
        vService.mInit()
        vService.mSetUrl(_hit.pUrl)
        vService.mSetAuthentication(cHolding, iPin)
        Return vService
    End Function

    ''' <summary>
    ''' Each requested type gets the same window, 1 January to 31 March 2024. A sync window from
    ''' iSyncFrom to 31 March is set only when iSyncFrom has a value; otherwise both sync dates stay
    ''' Nothing.
    ''' </summary>
    Private Shared Function mRequest(iSyncFrom As Date?, ParamArray iTypes() As ESyncType) As SyncHiTierRequest
        Dim vRequest As New SyncHiTierRequest With {.pAnimalGroup = NEnums.EAnimalGroup.RIND}
        For Each vType In iTypes
            vRequest.pTypeOfSynchronisation(vType) = New SyncObject With {.pFromDate = #2024-01-01#, .pUntilDate = #2024-03-31#, .pSyncFromDate = iSyncFrom, .pSyncUntilDate = If(iSyncFrom.HasValue, #2024-03-31#, CType(Nothing, Date?))}
        Next
        Return vRequest
    End Function

    ''' <summary>"SYNCTYPE LOM [R]" per notification, R for revoked.</summary>
    Private Shared Function mShow(iNotifications As IEnumerable(Of AnimalNotification)) As String()
        Return iNotifications.Select(Function(n) $"{n.pSyncType} {n.pOhrmarke}{If(n.pRevokedYN, " R", "")}").ToArray()
    End Function

    <Fact>
    Public Sub GetsTheHoldingAddress()
        Dim vService = mService()
        Dim vAddress = vService.mGetBetrieb(CLng(cHolding))
        Assert.Equal(EResponseState.SUCCESS, vAddress.pState.pEnum.Value)
        ' The name keeps its ";", ":" and "%" characters intact.
        Assert.Equal("Müller; Hof: 100%", vAddress.pName)
        Assert.Null(vAddress.pName2)
        Assert.Equal(NEnums.EILand.DE, vAddress.pCountry.pEnum.Value)
        ' Without an argument, mGetBetrieb looks up the holding that is logged in.
        Assert.Equal("München", vService.mGetBetrieb().pCity)
        ' A holding without a BTR_D record gives NO_CONTENT rather than an error.
        Assert.Equal(EResponseState.NO_CONTENT, vService.mGetBetrieb(276090000000002).pState.pEnum.Value)
    End Sub

    <Fact>
    Public Sub SynchronisesAHoldingWithRevokedNotifications()
        Dim vRequest = mRequest(#2024-03-01#, ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH, ESyncType.REMOVAL)
        Dim vSaved As New List(Of String)
        ' The callback receives each group together with its relation numbers and returns True to
        ' accept it. The test records one line per group.
        vRequest.pSaveAnimals = Function(g, n)
                                    vSaved.Add($"{g.pSyncType} {g.pDateMovement:yyyy-MM-dd} {String.Join(",", n.Select(Function(a) a.pRelationNumber))}")
                                    Return True
                                End Function
        Dim vResult = mService().mSynchroniseRelation(vRequest)
        ' The arrival with a previous holding comes back as ARRIVAL and the one without as IMPORT.
        ' The removal record with an end time is flagged revoked.
        Assert.Equal({"ARRIVAL 276000900000001", "IMPORT 276000900000002", "BIRTH 276000900000003", "REMOVAL 276000900000001 R"}, mShow(vResult))
        ' The relation number is the previous holding for an arrival and the next holding for a
        ' removal. It is empty for birth and import.
        Assert.Equal({"BIRTH 2024-02-01 ", "ARRIVAL 2024-03-05 276090000000002", "IMPORT 2024-03-31 ", "REMOVAL 2024-03-20 276090000000003"}, vSaved)
        ' GESCHL_R=2 in the animal record of 276000900000001 is read as female.
        Assert.Equal(EAnimalGender.FEMALE, CType(vResult.First(), BrireTix.NServices.NCommon.NInterfaces.IAnimalNotification).pAnimalGender)
    End Sub

    <Fact>
    Public Sub IsAvailableOnlyWithTheRightPin()
        Assert.True(mService().mIsAvailable())
        Assert.False(mService("1").mIsAvailable())
    End Sub

    <Fact>
    Public Sub QueriesInclusiveDateWindowsAndFetchesEachNotificationOnce()
        ' The handler's command log is shared across tests, so only commands after this count
        ' belong to this test.
        Dim vCount = _hit.pCommands.Count
        Dim vResult = mService().mSynchroniseRelation(mRequest(Nothing, ESyncType.IMPORT))
        Assert.Equal({"IMPORT 276000900000002"}, mShow(vResult))
        ' Without a sync window the query filters on the movement date. The inclusive end of 31
        ' March is sent as less than 1 April, and SYS_BIS equal to 31.12.2100 selects records that
        ' have not ended. Only the 31 March arrival comes back, and it comes back once.
        Assert.Contains(_hit.pCommands.Skip(vCount), Function(c) c.EndsWith(":ZUGA_DAT;GE;1.3.2024;AND;ZUGA_DAT;LT;1.4.2024;AND;SYS_BIS;EQ;31.12.2100/00.00.00.0"))
    End Sub
End Class
