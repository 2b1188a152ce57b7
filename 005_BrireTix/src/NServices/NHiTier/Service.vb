' Pulls animal movement notifications from HI-Tier through the connection from mGetConnection,
' turns the result rows into AnimalNotification objects, groups them and hands each group to the
' caller's save callback. mSynchroniseRelation runs mGetNotifications once per batch of sync
' types. That calls mGetAnimalNotifications, which splits the requested date ranges into windows
' and runs one mMovementNotificationOverview query per window and message type; the rows then go
' through mConvertToAnimalNotifications and mConvertToAnimalDetails. Progress goes out through the
' request's pNotifyClient as a "checked/total" string whose numerator is the shared
' _notifyAnimalChecked field. mGetBetrieb runs a separate holding query, and mIsAvailable uses its
' state as an availability check.
Imports System.Globalization
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NHiTier.NEnums
Imports BrireTix.NServices.NHiTier.NModels

Namespace NServices.NHiTier
Partial Public Class Service
    Inherits ServiceReference(Of NHiTier.NServices.Service)

    ''' <summary>
    ''' Sync for relations
    ''' </summary>
    ''' <param name="iRequestSynchronisation">Contains data related to the request</param>
    ''' <returns>Notifications</returns>
    Public Overridable Function mSynchroniseRelation(iRequestSynchronisation As SyncHiTierRequest) As IList(Of AnimalNotification)
        ' This one list collects the results of all three mGetNotifications calls in order. Each
        ' call appends to it and uses its current count as the progress offset, so progress totals
        ' keep growing across the calls. mGetNotifications skips any type that is not a key of
        ' pTypeOfSynchronisation, so the request decides which types are fetched. It also invokes
        ' pProcessAnimalList at the end of every call, so that callback runs three times when set.
        Dim tAnimalNotifications As New List(Of AnimalNotification)()
        mSetAnimalGroup(iRequestSynchronisation.pAnimalGroup)
        'Get all notifications which are available at HI-Tier Relation level
        mGetNotifications(iRequestSynchronisation, {ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH}, tAnimalNotifications, False, False)

        'Get all notifications which are only available at HI-Tier Keeper level
        mGetNotifications(iRequestSynchronisation, {ESyncType.DEAD, ESyncType.REMOVAL, ESyncType.EXPORT}, tAnimalNotifications, False, False)

        'Get those revoked notifications at HI-Tier Keeper level
        mGetNotifications(iRequestSynchronisation, {ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH, ESyncType.DEAD, ESyncType.REMOVAL, ESyncType.EXPORT}, tAnimalNotifications, False, True)
        Return tAnimalNotifications
    End Function

    ''' <summary>
    ''' Sets the animal group
    ''' </summary>
    ''' <param name="iAnimalGroup">Animal group</param>
    Public Overridable Sub mSetAnimalGroup(iAnimalGroup As NEnums.EAnimalGroup)
        _animalGroup = iAnimalGroup
    End Sub

    ''' <summary>
    ''' Set the betriebsnummer
    ''' </summary>
    ''' <param name="iBetriebsnummer">Betriebsnummer</param>
    Public Overridable Sub mSetBetriebsnummer(iBetriebsnummer As String)
        _betriebnummer = iBetriebsnummer
    End Sub

    ''' <summary>
    ''' Is available?
    ''' </summary>
    Public Overrides Function mIsAvailable() As Boolean
        ' Returns True only when mGetBetrieb, called without a holding number, reports SUCCESS.
        ' Any other state, and any exception on the way, including one from a missing pState, ends
        ' in the empty catch and leaves the result False.
        Dim mRet As Boolean = False
        Try
            Dim tBetrieb As RelationAddress = mGetBetrieb()
            If tBetrieb.pState.pEnum.Value <> EResponseState.SUCCESS Then
                Throw New Exception("No data returned")
            Else
                mRet = True
            End If
        Catch ex As Exception
            'Nothing to do
        End Try
        Return mRet
    End Function

    ''' <summary>
    ''' Gets holding address
    ''' </summary>
    Public Overridable Function mGetBetrieb(Optional iBetriebsnummer As Long? = Nothing) As RelationAddress
        ' The result is returned even on failure. The response checks below set pState to
        ' NO_CONTENT, ERROR or SUCCESS, and after an exception pException holds the cause, so
        ' callers read pState rather than catching.
        Dim mRet As New RelationAddress()
        Try
            Dim mService As NHiTier.NServices.Service = mGetConnection()

            Dim tCultureInfo As CultureInfo = CultureInfo.CreateSpecificCulture("de-DE")
            Dim tCmd As String = ""
            Dim tFields As String = ""
            Dim tWhere As String = ""
            ' Command /C with the holding's address fields. BNR15_STAAT, which is read below for
            ' the country, is named only inside the $BNRSTAAT entry of this list.
            tCmd = "/C"
            tFields = "BNR15;NAME;NAME2;ORTSTEIL;STR_NR;PLZ;ORT;FIRMA;$BNRSTAAT(BNR15/BNR15_STAAT)"
            Dim tListFilters As New List(Of String)
            ' With a holding number the filter is BNR15;EQ;<number>. Without one no filter is
            ' added and the where clause falls back to ORDER;1, and the first returned row is
            ' used.
            If iBetriebsnummer.HasValue Then
                tListFilters.Add((String.Format("BNR15;EQ;{0}", iBetriebsnummer)))
            End If
            tWhere = String.Join(";AND;", tListFilters.ToArray())
            If String.IsNullOrEmpty(tWhere) Then
                tWhere = "ORDER;1"
            End If

            If tWhere.EndsWith(";") Then
                tWhere = tWhere.Substring(0, tWhere.Length - 2)
            End If

            Dim mHitComResponse As HitComResponse = mService.mGetData(EMeldung.BTR_D, tCmd, tFields, tWhere)

            ' Success with no rows gives NO_CONTENT, failure gives ERROR, and success with rows
            ' fills the address and gives SUCCESS.
            If mHitComResponse.pIsSuccessful AndAlso mHitComResponse.pNumberOfRows = 0 Then
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.NO_CONTENT)
            End If
            If Not mHitComResponse.pIsSuccessful() Then
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
            End If

            If mHitComResponse.pIsSuccessful AndAlso (mHitComResponse.pNumberOfRows > 0) Then
                ' Only the first BTR_D row is mapped, even when the query returned several.
                Dim tHitComZeil As HitComZeil = mHitComResponse.pHitComZeilen("BTR_D", Nothing, Nothing).First
                mRet.pBetriebsnummer = tHitComZeil.pValueLong("BNR15")
                mRet.pName = tHitComZeil("NAME")
                mRet.pName2 = tHitComZeil("NAME2")
                mRet.pOrganisation = tHitComZeil("FIRMA")
                mRet.pStreetAndNumber = tHitComZeil("STR_NR")
                mRet.pZipcode = tHitComZeil("PLZ")
                mRet.pCity = tHitComZeil("ORT")
                mRet.pDistrict = tHitComZeil("ORTSTEIL")
                mRet.pCountry = mGetCode(Of EILand)(tHitComZeil.pValueInteger("BNR15_STAAT"))
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
            End If
        Catch ex As Exception
            ' Errors are logged and returned in the result instead of being rethrown; mIsAvailable
            ' relies on that state.
            mLog(ex)
            mRet.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
            mRet.pException = ex
        End Try
        Return mRet
    End Function

    ''' <summary>
    ''' Fetches each requested sync type, appends the results to iAnimalNotifications and updates
    ''' progress. It then groups only this call's notifications and passes each group to
    ''' pSaveAnimals. Notifications already in iAnimalNotifications from earlier calls count toward
    ''' totals but are not grouped or saved again.
    ''' </summary>
    Private Sub mGetNotifications(iRequestSynchronisation As SyncHiTierRequest, iSyncTypes() As ESyncType, iAnimalNotifications As List(Of AnimalNotification), iProvisionallyRegistered As Boolean, iRevokedYN As Boolean)
        Dim tAnimalNotifications As New List(Of AnimalNotification)()
        For Each tSyncType As ESyncType In iSyncTypes
            If Not iRequestSynchronisation.pTypeOfSynchronisation.ContainsKey(tSyncType) Then
                Continue For
            End If
            ' The offset is the number of notifications collected by earlier calls plus earlier
            ' types in this call. Example: 40 already in iAnimalNotifications and 5 from earlier
            ' types here give an offset of 45, so a callback value of 7 reports a total of 52.
            Dim tDoNotifyNotifications As New DoNotifyNotifications(Me, iRequestSynchronisation, iAnimalNotifications.Count() + tAnimalNotifications.Count())
            Dim tNotifyClient As Action(Of Integer) = AddressOf tDoNotifyNotifications.mNotifyClient
            ' The SyncObject stored for the type in pTypeOfSynchronisation supplies the date
            ' ranges, and pAddToAnimalListYN decides which notifications are kept.
            tAnimalNotifications.AddRange(mGetAnimalNotifications(iRequestSynchronisation.pRelation, tSyncType, iRequestSynchronisation.pTypeOfSynchronisation(tSyncType),
                                                                  iRequestSynchronisation.pAddToAnimalListYN, iProvisionallyRegistered, iRevokedYN, tNotifyClient))
        Next
        iAnimalNotifications.AddRange(tAnimalNotifications)

        ' Saving and its progress updates happen only when something was found and a save callback
        ' is present; otherwise _notifyAnimalChecked is left unchanged.
        If tAnimalNotifications.Count > 0 AndAlso iRequestSynchronisation.pSaveAnimals IsNot Nothing Then
            If iRequestSynchronisation.pAnimalDetailsYN Then
                ' Each pass copies the whole list and adds its full count, so for a non-empty list
                ' the loop body runs once. Both branches therefore raise _notifyAnimalChecked by
                ' the number of notifications found in this call.
                Dim tCounter As Integer = 0
                While tCounter < tAnimalNotifications.Count()
                    Dim tList As List(Of AnimalNotification) = tAnimalNotifications.ToList()
                    tCounter += tList.Count()
                    _notifyAnimalChecked += tList.Count()
                    mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count())
                End While
            End If
            If Not iRequestSynchronisation.pAnimalDetailsYN Then
                _notifyAnimalChecked += tAnimalNotifications.Count()
            End If
            'Notify client about progress
            mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count())

            ' Groups are passed on in order of the key's pDateMovement, so earlier movements reach
            ' pSaveAnimals first. OrderBy keeps groups with equal dates in the order the
            ' dictionary enumerates them.
            Dim tAnimalNotificationGroups As IDictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification)) = mCreateGroups(tAnimalNotifications, iRequestSynchronisation)
            For Each tAnimalNotificationGroup As KeyValuePair(Of AnimalNotificationGroup, IList(Of IAnimalNotification)) In tAnimalNotificationGroups.OrderBy(Function(iKey) iKey.Key.pDateMovement)
                iRequestSynchronisation.pSaveAnimals.Invoke(tAnimalNotificationGroup.Key, tAnimalNotificationGroup.Value)
            Next
        End If
        ' Invoked even when nothing was found or saved, once per call of this method.
        If iRequestSynchronisation.pProcessAnimalList IsNot Nothing Then
            iRequestSynchronisation.pProcessAnimalList.Invoke()
        End If
    End Sub

    ''' <summary>
    ''' The group list lives only for this call, so notifications are never merged into groups built
    ''' by another call of mGetNotifications.
    ''' </summary>
    Private Function mCreateGroups(tAnimalNotifications As List(Of AnimalNotification), iSyncRequest As SyncHiTierRequest) As IDictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification))
        Dim tRet As IDictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification)) = New Dictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification))()
        Dim tAnimalNotificationGroups As New List(Of AnimalNotificationGroup)

        For Each tAnimalNotification As AnimalNotification In tAnimalNotifications
            ' mGetAnimalNotificationGroup returns either a group already in the list or one it has
            ' just added, so the same group object is the key for every notification assigned to
            ' it.
            Dim tAnimalNotificationGroup As AnimalNotificationGroup = mGetAnimalNotificationGroup(tAnimalNotification, tAnimalNotificationGroups, iSyncRequest)
            If Not tRet.ContainsKey(tAnimalNotificationGroup) Then
                tRet.Add(tAnimalNotificationGroup, New List(Of IAnimalNotification))
            End If
            tRet(tAnimalNotificationGroup).Add(tAnimalNotification)
        Next

        Return tRet
    End Function

    ''' <summary>
    ''' Candidates share the notification's sync type, have a pNotificationDate equal to its
    ''' pMovementDate, and are not revoked. The rules below narrow them by source. BIRTH and DEAD
    ''' match no rule, so tRet stays Nothing and each such notification gets a group of its own.
    ''' </summary>
    Private Function mGetAnimalNotificationGroup(iAnimalNotification As AnimalNotification, iAnimalNotificationGroups As List(Of AnimalNotificationGroup), iSyncRequest As SyncHiTierRequest) As AnimalNotificationGroup
        Dim tRet As AnimalNotificationGroup = Nothing
        Dim tSourceRelation = iAnimalNotification.pRelationNumber
        Dim tGroupsExcludingProvAndRev As IEnumerable(Of IAnimalNotificationGroup) = iAnimalNotificationGroups.Where(Function(iGroup) iGroup.pSyncType = iAnimalNotification.pSyncType AndAlso iGroup.pNotificationDate = iAnimalNotification.pMovementDate AndAlso Not iGroup.pRevoked())

        ' The flags choose between one group per date and one group per source relation. A missing
        ' flag counts as False for ARRIVAL and EXPORT but as True for REMOVAL, and EXPORT reads
        ' pRemovalOnRelationYN. Example: two arrivals on one date from different relations form
        ' one group when pArrivalOnRelationYN is False or missing, and two groups when it is True.
        If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso Not iSyncRequest.pArrivalOnRelationYN.GetValueOrDefault(False) Then
            'One group for all animals for each arrival date
            tRet = CType(tGroupsExcludingProvAndRev.FirstOrDefault(), AnimalNotificationGroup)
        End If
        If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso Not iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(True) Then
            'One group for all animals for each removal date
            tRet = CType(tGroupsExcludingProvAndRev.FirstOrDefault(), AnimalNotificationGroup)
        End If
        If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso Not iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(False) Then
            'One group for all animals for each export date
            tRet = CType(tGroupsExcludingProvAndRev.FirstOrDefault(), AnimalNotificationGroup)
        End If

        If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso iSyncRequest.pArrivalOnRelationYN.GetValueOrDefault(False) Then
            'Arrival on relation no: each event in a separated group
            tRet = CType(tGroupsExcludingProvAndRev.Where(Function(iGroup) iGroup.pSource = tSourceRelation).FirstOrDefault(), AnimalNotificationGroup)
        End If
        If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(True) Then
            'Removal on relation no: each event in a separated group
            tRet = CType(tGroupsExcludingProvAndRev.Where(Function(iGroup) iGroup.pSource = tSourceRelation).FirstOrDefault(), AnimalNotificationGroup)
        End If
        If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(False) Then
            'Export on relation no: each event in a separated group
            tRet = CType(tGroupsExcludingProvAndRev.Where(Function(iGroup) iGroup.pSource = tSourceRelation).FirstOrDefault(), AnimalNotificationGroup)
        End If
        ' For imports, pSource holds the animal tag country, while the per-relation groups above
        ' hold a relation number in it.
        If iAnimalNotification.pSyncType = ESyncType.IMPORT Then
            'Import each animaltag_land one group
            tRet = CType(tGroupsExcludingProvAndRev.Where(Function(iGroup) iGroup.pSource = iAnimalNotification.pAnimalTagCountry).FirstOrDefault(), AnimalNotificationGroup)
        End If
        ' A new group takes its type and date from the notification and is added to the shared
        ' list so later notifications can find it. pSource is set only in the per-relation and
        ' import cases, matching the filters above; per-date groups do not set it.
        If tRet Is Nothing Then
            tRet = New AnimalNotificationGroup()
            tRet.pSyncType = iAnimalNotification.pSyncType
            tRet.pNotificationDate = iAnimalNotification.pMovementDate 'datum opname of meldingsdatum, doesn't matter for groep with LOM-landcode.
            tRet.pRevoked = False

            If iAnimalNotification.pSyncType = ESyncType.IMPORT Then
                tRet.pSource = iAnimalNotification.pAnimalTagCountry
            End If

            'if entering
            If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso iSyncRequest.pArrivalOnRelationYN.GetValueOrDefault(False) Then
                tRet.pSource = tSourceRelation
            End If
            If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(True) Then
                tRet.pSource = tSourceRelation
            End If
            If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso iSyncRequest.pRemovalOnRelationYN.GetValueOrDefault(False) Then
                tRet.pSource = tSourceRelation
            End If
            iAnimalNotificationGroups.Add(tRet)
        End If
        Return tRet
    End Function

    ''' <summary>
    ''' Returns notifications of one sync type, each with pSyncType set to that type. When both sync
    ''' dates are not given, pFromDate is required, or an ArgumentException is thrown before any
    ''' query runs. Any window whose result has no state or an ERROR state aborts the whole call
    ''' with an exception, so no partial list is returned.
    ''' </summary>
    Private Function mGetAnimalNotifications(iSyncHiTierRelation As SyncHiTierRelation,
                                             iSyncType As ESyncType, iSyncObject As SyncObject, Optional iAddToAnimalListYN As Func(Of IAnimalNotification, ESyncType, Boolean) = Nothing,
                                             Optional iProvisionallyRegistered As Boolean = False, Optional iRevokedYN As Boolean = False,
                                             Optional iNotifyClient As Action(Of Integer) = Nothing) As List(Of AnimalNotification)
        Dim tAnimalNotfications As New List(Of AnimalNotification)()
        Dim tMoveOptions As New List(Of EMeldung)()

        ' ARRIVAL and IMPORT both read ZUGANG messages, and mConvertToAnimalNotifications splits
        ' those rows between the two types. A sync type not listed here leaves no message type, so
        ' no query runs and the list comes back empty.
        Select Case iSyncType
            Case ESyncType.ARRIVAL
                tMoveOptions.Add(EMeldung.ZUGANG)
            Case ESyncType.IMPORT
                tMoveOptions.Add(EMeldung.ZUGANG)
            Case ESyncType.BIRTH
                tMoveOptions.Add(EMeldung.GEBURT)
            Case ESyncType.DEAD
                tMoveOptions.Add(EMeldung.TOD)
            Case ESyncType.REMOVAL
                tMoveOptions.Add(EMeldung.ABGANG)
            Case ESyncType.EXPORT
                tMoveOptions.Add(EMeldung.AUSFUHR)
        End Select

        ' Only pFromDate is checked, because the movement-only path below uses it as its start.
        If (iSyncObject.pSyncFromDate Is Nothing) OrElse (iSyncObject.pSyncUntilDate Is Nothing) Then
            'In case of period not selected
            If iSyncObject.pFromDate Is Nothing Then
                Throw New ArgumentException("From date is required when no period selected")
            End If
        End If

        ' With a full sync period, the period is walked in one-month steps and, inside each step,
        ' the movement dates in six-month steps. This gives one query per sync window, message
        ' type and movement window. Example: a sync period of two and a half months gives three
        ' sync windows, the last half a month long, while equal start and end dates give none.
        If iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing Then
            Dim tSyncEndDate As Date = CDate(iSyncObject.pSyncUntilDate)
            Dim tDateSync As Date = CDate(iSyncObject.pSyncFromDate)
            While tDateSync < tSyncEndDate
                Dim tSyncUntilDate As Date = If((tDateSync.AddMonths(1) < tSyncEndDate), tDateSync.AddMonths(1), tSyncEndDate)
                For Each tMoveType As EMeldung In tMoveOptions
                    ' The movement range starts at pFromDate, or at the sync start when pFromDate
                    ' is missing, and ends at pUntilDate or today.
                    Dim tMoveStartDate As Date = If(iSyncObject.pFromDate Is Nothing, CDate(iSyncObject.pSyncFromDate), CDate(iSyncObject.pFromDate))
                    Dim tMoveEndDate As Date = If(iSyncObject.pUntilDate Is Nothing, Date.Now.Date, CDate(iSyncObject.pUntilDate))
                    Dim tDateMove As Date = tMoveStartDate
                    While tDateMove < tMoveEndDate
                        Dim tMoveUntilDate As Date = If((tDateMove.AddMonths(6) < tMoveEndDate), tDateMove.AddMonths(6), tMoveEndDate)
                        ' Passing the sync window as the sync dates makes the query filter on
                        ' receive or revoke time as well as on movement date.
                        Dim tMovements = mMovementNotificationOverview(Of AnimalNotification)(tMoveType, iSyncType, tDateMove, tMoveUntilDate, tDateSync, tSyncUntilDate, iRevokedYN, 5)
                        ' NO_CONTENT adds nothing and does not fail; only a missing state or ERROR
                        ' stops the run below.
                        If tMovements.pState IsNot Nothing AndAlso (tMovements.pState.pEnum = EResponseState.SUCCESS AndAlso tMovements.pNotifications IsNot Nothing) Then
                            If tMovements.pNotifications IsNot Nothing Then
                                For Each tMovement In tMovements.pNotifications
                                    tMovement.pSyncType = iSyncType
                                Next
                            End If
                            ' iAddToAnimalListYN, when given, decides for each notification
                            ' whether it is kept; without it all are kept.
                            tAnimalNotfications.AddRange(tMovements.pNotifications.Where(Function(q) iAddToAnimalListYN Is Nothing OrElse iAddToAnimalListYN(q, iSyncType)).[Select](Function(q) q))
                        End If
                        If tMovements.pState Is Nothing OrElse tMovements.pState.pEnum = EResponseState.ERROR Then
                            Throw New Exception(String.Concat("Synchronisation failed ", If(tMovements.pState IsNot Nothing, "(" & tMovements.pState.pCode & ")", ""), ": ", If(tMovements.pException IsNot Nothing, tMovements.pException.Message, "Unknown exception")))
                        End If
                        ' Reports this call's running count after every movement window of every
                        ' message type; DoNotifyNotifications adds the earlier offset.
                        If iNotifyClient IsNot Nothing Then
                            iNotifyClient(tAnimalNotfications.Count())
                        End If
                        tDateMove = tDateMove.AddMonths(6)
                    End While
                Next
                tDateSync = tDateSync.AddMonths(1)
            End While
        End If


        ' The full-period case was handled by the loop above, so only the else branch does work
        ' here: the movement-date paging when no full sync period exists.
        If iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing Then

        ElseIf iSyncObject.pFromDate IsNot Nothing Then
            ' Without a sync period, only movement dates are paged, in one-month windows. The loop
            ' runs while the start is not after the end, so the last window may cover a single
            ' day.
            Dim tMoveEndDate As Date = If(iSyncObject.pUntilDate Is Nothing, Date.Now.Date, CDate(iSyncObject.pUntilDate))
            Dim tDateMove As Date = CDate(iSyncObject.pFromDate)
            While tDateMove <= tMoveEndDate
                Dim tMoveUntilDate As Date = If((tDateMove.AddMonths(1) < tMoveEndDate), tDateMove.AddMonths(1), tMoveEndDate)
                For Each tMoveType As EMeldung In tMoveOptions
                    ' The request's own sync dates are passed unchanged. When only one of them is
                    ' set, the query still filters on that side, and it uses /H when the start is
                    ' the one given.
                    Dim tMovements = mMovementNotificationOverview(Of AnimalNotification)(tMoveType, iSyncType, tDateMove, tMoveUntilDate, iSyncObject.pSyncFromDate, iSyncObject.pSyncUntilDate, iRevokedYN, 5)
                    If tMovements.pState IsNot Nothing AndAlso (tMovements.pState.pEnum = EResponseState.SUCCESS AndAlso tMovements.pNotifications IsNot Nothing) Then
                        If tMovements.pNotifications IsNot Nothing Then
                            For Each tMovement In tMovements.pNotifications
                                tMovement.pSyncType = iSyncType
                            Next
                        End If
                        tAnimalNotfications.AddRange(tMovements.pNotifications.Where(Function(q) iAddToAnimalListYN Is Nothing OrElse iAddToAnimalListYN(q, iSyncType)).[Select](Function(q) q))
                    End If
                    If tMovements.pState Is Nothing OrElse tMovements.pState.pEnum = EResponseState.ERROR Then
                        Dim tMessage As String = If(tMovements.pState IsNot Nothing, tMovements.pState.pCode, "")
                        tMessage += If(tMovements.pException IsNot Nothing, " " & tMovements.pException.Message, "")
                        Throw New Exception("Synchronisation failed: " + tMessage)
                    End If
                Next
                ' Progress is reported once per window here, after all message types, not after
                ' each message type as in the period path.
                If iNotifyClient IsNot Nothing Then
                    iNotifyClient(tAnimalNotfications.Count())
                End If
                tDateMove = tDateMove.AddMonths(1)
            End While
        End If
        Return tAnimalNotfications
    End Function

    ''' <summary>
    ''' Gets the movement notifications for a date period
    ''' </summary>
    ''' <typeparam name="TAnimalNotification">Output type</typeparam>
    ''' <param name="iMeldung">Movement of move</param>
    ''' <param name="iStartDate">Start date</param>
    ''' <param name="iEndDate">End date</param>
    ''' <param name="iRevoked">Find revoked</param>
    ''' <param name="iMaxTries">Try again with split dates</param>
    Private Function mMovementNotificationOverview(Of TAnimalNotification As {AnimalNotification, New})(iMeldung As EMeldung, iSyncType As ESyncType, iStartDate As Date?, iEndDate As Date?, iSyncStartDate As Date?, iSyncEndDate As Date?, Optional iRevoked As Boolean = False, Optional iMaxTries As Integer = 0) As AnimalNotifications(Of TAnimalNotification)
        ' Builds one HI-Tier query for a message type: it adapts the field list to the message,
        ' filters on sync time, movement date and revocation, and converts the rows. An exception
        ' is logged and stored in pException without setting pState, which mGetAnimalNotifications
        ' treats as a failure.
        Dim mRet As New AnimalNotifications(Of TAnimalNotification)()
        Try
            Dim mService As NHiTier.NServices.Service = mGetConnection()

            Dim tCultureInfo As CultureInfo = CultureInfo.CreateSpecificCulture("de-DE")
            Dim tCmd As String = ""
            Dim tFields As String = ""
            Dim tWhere As String = ""
            ' /H is used only when a sync start date is given; otherwise the command stays empty.
            If iSyncStartDate IsNot Nothing Then
                tCmd = "/H"
            End If
            ' ####_DAT becomes the message's date field. BNR15_## becomes BNR15_VB for ZUGANG,
            ' BNR15_NB for ABGANG and BNR15 for the rest. TOD adds TOD_ART and AUSFUHR adds
            ' LAND_ZIE. The same date field name is later passed to the converter, so the two must
            ' stay in step.
            tFields = "BNR15;####_DAT;MELD_DAT;LOM;$LOMSTAAT(LOM/LOM_STAAT);$ALPHALOM(LOM/LOM_X);MELD_WG;MELD_BNR;MELD_MBN;SYS_VON;SYS_BIS;SYS_STAT;BNR15_##"

            Dim tDateFieldName As String = ""
            Select Case iMeldung
                Case EMeldung.ZUGANG
                    tDateFieldName = "ZUGA_DAT"
                    tFields = tFields.Replace("BNR15_##", "BNR15_VB")
                Case EMeldung.ABGANG
                    tDateFieldName = "ABGA_DAT"
                    tFields = tFields.Replace("BNR15_##", "BNR15_NB")
                Case EMeldung.GEBURT
                    tDateFieldName = "GEB_DATR"
                    tFields = tFields.Replace("BNR15_##", "BNR15")
                Case EMeldung.TOD
                    tDateFieldName = "TOD_DAT"
                    tFields = tFields.Replace("BNR15_##", "BNR15")
                    tFields = tFields + ";TOD_ART"
                Case EMeldung.AUSFUHR
                    tDateFieldName = "AUSF_DAT"
                    tFields = tFields.Replace("BNR15_##", "BNR15")
                    tFields = tFields + ";LAND_ZIE"
            End Select
            tFields = tFields.Replace("####_DAT", tDateFieldName)
            ' Appends the #TIERSTAM block, whose rows mConvertToAnimalDetails matches to each
            ' notification by LOM.
            tFields = tFields + ";#TIERSTAM(*/LOM;LOM_X;TIER_ANF;DAT_ANF;GEB_DATR;RASSE;GESCHL_R;LOM_MUTX;BNR15_EB;BNR15_GEB;LAND_URS;BLAND_GEB;LAND_GEB;ERG_DAT;ERG_ALTER;ERG_AK;PF_NORSCHL;PF_MONITOR;KALBSTAT;EKALBDAT;LKALBDAT;KALBANZ;KALBUNGANZ)"
            Dim tListFilters As New List(Of String)()
            ' Revoked queries filter the sync window on SYS_BIS, others on SYS_VON.
            Dim tDateField As String = If(iRevoked, "SYS_BIS", "SYS_VON")
            If iSyncStartDate IsNot Nothing Then
                ' The de-DE culture turns the / in the format into a dot, so dates go out as
                ' day.month.year without leading zeros. End dates get one day added and use LT,
                ' which keeps the whole end day in range.
                tListFilters.Add((tDateField & ";GE;" & (CType(iSyncStartDate, DateTime)).ToString("d/M/yyyy", tCultureInfo)))
            End If
            If iSyncEndDate IsNot Nothing Then
                tListFilters.Add((tDateField & ";LT;" & (CType(iSyncEndDate, DateTime)).AddDays(1).ToString("d/M/yyyy", tCultureInfo)))
            End If
            If iStartDate IsNot Nothing Then
                tListFilters.Add((tDateFieldName & ";GE;" & (CType(iStartDate, DateTime)).ToString("d/M/yyyy", tCultureInfo)))
            End If
            If iEndDate IsNot Nothing Then
                tListFilters.Add((tDateFieldName & ";LT;" & (CType(iEndDate, DateTime)).AddDays(1).ToString("d/M/yyyy", tCultureInfo)))
            End If
            ' A SYS_BIS equal to the fixed constant is treated as current and any earlier SYS_BIS
            ' as revoked, so the two modes return separate sets of rows.
            If iRevoked Then
                tListFilters.Add("SYS_BIS;LT;31.12.2100/00.00.00.0")
            Else
                tListFilters.Add("SYS_BIS;EQ;31.12.2100/00.00.00.0")
            End If
            tWhere = String.Join(";AND;", tListFilters.ToArray())
            If String.IsNullOrEmpty(tWhere) Then
                tWhere = "ORDER;1"
            End If

            If tWhere.EndsWith(";") Then
                tWhere = tWhere.Substring(0, tWhere.Length - 2)
            End If

            Dim mHitComResponse As HitComResponse = mService.mGetData(iMeldung, tCmd, tFields, tWhere)

            mRet = New AnimalNotifications(Of TAnimalNotification)()

            If mHitComResponse.pIsSuccessful AndAlso mHitComResponse.pNumberOfRows = 0 Then
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.NO_CONTENT)
            End If
            If Not mHitComResponse.pIsSuccessful() Then
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
                mRet.pException = mHitComResponse.pException
            End If

            If mHitComResponse.pIsSuccessful AndAlso (mHitComResponse.pNumberOfRows > 0) Then
                ' The converter gets the message's date field name, so it reads the movement date
                ' from the same column that was filtered.
                mRet.pNotifications = mConvertToAnimalNotifications(Of TAnimalNotification)(mHitComResponse, iMeldung, iSyncType, tDateFieldName)
                mRet.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
            End If


        Catch ex As Exception
            mLog(ex)
            mRet.pException = ex
        End Try

        Return mRet
    End Function

    Private Function mConvertToAnimalNotifications(Of TAnimalNotification As {AnimalNotification, New})(ByVal iHitComResponse As HitComResponse,
                                                                                                        ByVal iMeldung As EMeldung,
                                                                                                        ByVal iSyncType As ESyncType,
                                                                                                        ByVal iMoveFieldName As String) As IList(Of TAnimalNotification)
        ' Each row of the block named after iMeldung's enum name becomes a notification with its
        ' #TIERSTAM details attached. ZUGANG rows that belong to the other of ARRIVAL or IMPORT
        ' are dropped.
        Dim tAnimalNotifications As IList(Of TAnimalNotification) = New List(Of TAnimalNotification)()

        Dim tMeldung = iMeldung.ToString("F")

        For Each tHitComZeil As HitComZeil In iHitComResponse.pHitComZeilen(tMeldung, Nothing, Nothing)
            Dim tNotification As TAnimalNotification = Activator.CreateInstance(Of TAnimalNotification)()
            tNotification.pMeldung = mGetCode(Of EMeldung)(iMeldung)
            tNotification.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(NEnums.EAnimalGroup.RIND)
            tNotification.pOhrmarke = tHitComZeil.pValueLong("LOM")
            tNotification.pOhrmarkeAlpha = tHitComZeil("LOM_X")
            ' Movement date and notification date both come from the message's date field.
            tNotification.pMovementDate = tHitComZeil.pValueDate(iMoveFieldName)
            tNotification.pBetriebsnummer = tHitComZeil.pValueLong("BNR15")
            tNotification.pNotificationDate = tHitComZeil.pValueDate(iMoveFieldName)

            tNotification.pVorbesizerBetrieb = tHitComZeil.pValueLong("BNR15_VB")
            tNotification.pNachbesitzerBetrieb = tHitComZeil.pValueLong("BNR15_NB")

            tNotification.pMeldeweg = mGetCode(Of EMeldeweg)(tHitComZeil.pValueInteger("MELD_WG"))
            tNotification.pMeldebetrieb = tHitComZeil.pValueLong("MELD_BNR")
            tNotification.pMeldemitbenutzer = tHitComZeil.pValueLong("MELD_MBN")
            tNotification.pTodesart = mGetCode(Of ETodArt)(tHitComZeil.pValueInteger("TOD_ART"))

            tNotification.pZielstaat = mGetCode(Of EILand)(tHitComZeil.pValueInteger("LAND_ZIE"))

            tNotification.pReceiveDateTime = tHitComZeil.pValueDateTime("SYS_VON")
            tNotification.pStornoDateTime = tHitComZeil.pValueDateTime("SYS_BIS")
            tNotification.pStatus = mGetCode(Of EStatus)(tHitComZeil.pValueInteger("SYS_STAT"))
            ' Details are matched by this row's LOM text, and pAnimalDetails is Nothing when the
            ' #TIERSTAM block has no row for it.
            tNotification.pAnimalDetails = mConvertToAnimalDetails(iHitComResponse, tHitComZeil("LOM"))

            ' The ARRIVAL and IMPORT conditions are exact opposites. A ZUGANG row whose details
            ' give a start type other than UN, GE or WA, and a start date equal to the movement
            ' date, is kept only as IMPORT. Every other row, including one with no start type, is
            ' kept only as ARRIVAL. The same ZUGANG query, run once for each type, therefore never
            ' yields a row under both.
            If iMeldung = EMeldung.ZUGANG AndAlso
               iSyncType = ESyncType.ARRIVAL AndAlso
               tNotification.pAnimalDetails.pTierAnfang.pHasValue AndAlso
               tNotification.pAnimalDetails.pAnfangsDatum IsNot Nothing AndAlso
               Not (New ETierAnfang() {ETierAnfang.UN, ETierAnfang.GE, ETierAnfang.WA}).Contains(tNotification.pAnimalDetails.pTierAnfang.pEnum.Value) AndAlso
               tNotification.pAnimalDetails.pAnfangsDatum = tNotification.pDateMovement Then

                Continue For
            ElseIf iMeldung = EMeldung.ZUGANG AndAlso
                   iSyncType = ESyncType.IMPORT AndAlso
                   (Not tNotification.pAnimalDetails.pTierAnfang.pHasValue OrElse Not (tNotification.pAnimalDetails.pAnfangsDatum IsNot Nothing AndAlso Not (New ETierAnfang() {ETierAnfang.UN, ETierAnfang.GE, ETierAnfang.WA}).Contains(tNotification.pAnimalDetails.pTierAnfang.pEnum.Value) AndAlso
                   tNotification.pAnimalDetails.pAnfangsDatum = tNotification.pDateMovement)) Then
                Continue For
            End If
            tAnimalNotifications.Add(tNotification)
        Next

        Return tAnimalNotifications
    End Function

    ''' <summary>
    ''' Looks up the #TIERSTAM rows with the given LOM and maps the first match, returning Nothing
    ''' when none matches.
    ''' </summary>
    Private Function mConvertToAnimalDetails(ByVal iHitComResponse As HitComResponse, ByVal iLom As String) As AnimalDetails
        Dim tRet As AnimalDetails = Nothing
        Dim tCount = iHitComResponse.pHitComZeilen("#TIERSTAM", "LOM", iLom).Count()
        Dim tHitComZeil As HitComZeil = iHitComResponse.pHitComZeilen("#TIERSTAM", "LOM", iLom).FirstOrDefault()

        If tHitComZeil IsNot Nothing Then
            tRet = New AnimalDetails()
            tRet.pOhrmarke = tHitComZeil.pValueLong("LOM")
            tRet.pOhrmarkeTier = tHitComZeil("LOM_X")
            tRet.pOhrmarkeStaat = mGetCode(Of EILand)(tHitComZeil.pValueInteger("LOM_STAAT"))
            tRet.pTierAnfang = CType(mGetCode(Of ETierAnfang)(tHitComZeil.pValueInteger("TIER_ANF")), Codelist(Of ETierAnfang))
            tRet.pAnfangsDatum = tHitComZeil.pValueDate("DAT_ANF")
            tRet.pGeburtsdatum = tHitComZeil.pValueDate("GEB_DATR")
            tRet.pRasse = mGetCode(Of ERasse)(tHitComZeil.pValueInteger("RASSE"))
            tRet.pGeschlecht = mGetCode(Of EGeschlecht)(tHitComZeil.pValueInteger("GESCHL_R"))
            tRet.pOhrmarkeMutter = tHitComZeil("LOM_MUTX")
            tRet.pEndeBetrieb = tHitComZeil.pValueLong("BNR15_EB")
            tRet.pGeburtsbetrieb = tHitComZeil.pValueLong("BNR15_GEB")
            tRet.pUrsprungsstaat = mGetCode(Of EILand)(tHitComZeil.pValueInteger("LAND_URS"))
            tRet.pBundeslandGeburt = mGetCode(Of EBLand)(tHitComZeil.pValueInteger("BLAND_GEB"))
            tRet.pGeburtsstaat = mGetCode(Of EILand)(tHitComZeil.pValueInteger("LAND_GEB"))
            tRet.pEreignisdatum = tHitComZeil.pValueDate("ERG_DAT")
            tRet.pEreignisdatumAlter = tHitComZeil("ERG_ALTER")
            tRet.pAltersklasse = mGetCode(Of EAltersKlasse)(tHitComZeil.pValueInteger("ERG_AK"))
            tRet.pBseUnterschuchungNormalSchlachtung = mGetCode(Of EBseUntersuchung)(tHitComZeil.pValueInteger("PF_NORSCHL"))
            tRet.pBseUnterschuchungMonitoring = mGetCode(Of EBseUntersuchung)(tHitComZeil.pValueInteger("PF_MONITOR"))
            tRet.pKalbungsstatus = mGetCode(Of EKalbungsstatus)(tHitComZeil.pValueInteger("KALBSTAT"))
            tRet.pErstkalbedatum = tHitComZeil.pValueDate("EKALBDAT")
            tRet.pLetztkalbedatum = tHitComZeil.pValueDate("LKALBDAT")
            tRet.pAnzahlKälber = tHitComZeil.pValueInteger("KALBANZ")
            tRet.pAnzahlKalbungen = tHitComZeil.pValueInteger("KALBUNGANZ")
        End If

        Return tRet
    End Function

    ''' <summary>
    ''' Sends progress as checked/total; for example, 12 checked of 30 collected gives "12/30".
    ''' Nothing is sent when the request has no pNotifyClient.
    ''' </summary>
    Private Sub mNotifyClient(ByVal iRequestSynchronisation As SyncHiTierRequest, iTotaalNotifications As Integer)
        If iRequestSynchronisation.pNotifyClient IsNot Nothing Then
            Dim tValue As String = String.Format("{0}/{1}", _notifyAnimalChecked, iTotaalNotifications)
            iRequestSynchronisation.pNotifyClient.Invoke(tValue)
        End If
    End Sub

    ''' <summary>
    ''' Numerator of the progress text. mGetNotifications only ever increases it, by the number of
    ''' notifications it found, so it accumulates over calls on the same instance.
    ''' </summary>
    Private _notifyAnimalChecked As Integer = 0
    Private _animalGroup As NEnums.EAnimalGroup
    Private _betriebnummer As String

    ''' <summary>
    ''' Holds an offset so that the progress callback given to mGetAnimalNotifications, which knows
    ''' only its own running count, reports a total that includes the notifications collected before
    ''' it started.
    ''' </summary>
    Private Class DoNotifyNotifications
        Private _hiTierService As Service
        Private _requestSynchronisation As SyncHiTierRequest
        Private _currentAnimalNotifications As Integer

        Public Sub New(ByVal iService As Service, ByVal iRequestSynchronisation As SyncHiTierRequest, ByVal iCurrentAnimalNotifications As Integer)
            _hiTierService = iService
            _requestSynchronisation = iRequestSynchronisation
            _currentAnimalNotifications = iCurrentAnimalNotifications
        End Sub

        Public Sub mNotifyClient(ByVal icount As Integer)
            _hiTierService.mNotifyClient(_requestSynchronisation, icount + _currentAnimalNotifications)
        End Sub
    End Class

    ''' <summary>
    ''' Each connection from the base class gets a reference back to this service before it is used
    ''' for queries.
    ''' </summary>
    Protected Overrides Function mGetConnection() As NHiTier.NServices.Service
        Dim tRet = MyBase.mGetConnection()
        tRet.pService = Me
        Return tRet
    End Function

End Class
End Namespace
