' Pulls animal movement notifications through IMeldingen for one synchronisation request, enriches
' them and hands them to the request's callbacks in groups. mExecute sets the animal group on both
' the base class and _meldingen, then runs three passes through mGetNotifications: arrival-side
' types, removal-side types, and all six types with status IT. Each pass asks
' mGetAnimalNotifications for every requested sync type and status, and that method walks the date
' range in one-month windows. When save callbacks exist, the new notifications are optionally
' given details and relations, foreign births are dropped, and the rest are grouped and saved in
' date order, with progress reported through counters inherited from the base class.
Imports System.Runtime.CompilerServices
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NInterfaces
Imports BrireTix.NServices.NMinLnv.NModels

Namespace NServices.NMinLnv
''' <summary>
''' Specialises the generic base synchronisation with this module's relation, animal group,
''' notification and group types; pSynchronisationRequest, pRelationDetails, _notifyAnimalChecked
''' and mNotifyClient come from that base.
''' </summary>
Public Class AnimalSynchronisation
    Inherits BrireTix.NServices.NCommon.AnimalSynchronisation(Of SyncMinLnvRelation, NEnums.EAnimalGroup, AnimalNotification, AnimalNotificationGroup)
    ''' <summary>
    ''' Single gateway for every remote lookup here: notification queries, animal details, relation
    ''' details and the own-relation check mRelationEquals.
    ''' </summary>
    Private ReadOnly _meldingen As IMeldingen

    Public Sub New(iMeldingen As IMeldingen, iSynchronisationRequest As SyncMinLnvRequest)
        MyBase.New(iSynchronisationRequest)
        _meldingen = iMeldingen
    End Sub

    ''' <summary>
    ''' Results of all three passes collect in one list that is handed to mSetAnimalNotifications
    ''' once at the end, after every pass has run its callbacks.
    ''' </summary>
    Public Overrides Sub mExecute()
        mSetAnimalGroup(pSynchronisationRequest.pAnimalGroup)

        Dim tAnimalNotifications As New List(Of AnimalNotification)

        'ARRIVALs
        mGetNotifications(pSynchronisationRequest, {ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH}, tAnimalNotifications, {ENotificationStatus.VG, ENotificationStatus.DG, ENotificationStatus.HE})
        'REMOVALS
        mGetNotifications(pSynchronisationRequest, {ESyncType.DEAD, ESyncType.REMOVAL, ESyncType.EXPORT}, tAnimalNotifications, {ENotificationStatus.VG, ENotificationStatus.DG, ENotificationStatus.HE})
        'ALL HISTORY
        mGetNotifications(pSynchronisationRequest, {ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH, ESyncType.DEAD, ESyncType.REMOVAL, ESyncType.EXPORT}, tAnimalNotifications, {ENotificationStatus.IT})
        mSetAnimalNotifications(tAnimalNotifications)
    End Sub

    ''' <summary>
    ''' Keeps the base class and _meldingen on the same animal group, so queries made through
    ''' _meldingen match the group the base reports.
    ''' </summary>
    Protected Overrides Sub mSetAnimalGroup(iAnimalGroup As NEnums.EAnimalGroup)
        MyBase.mSetAnimalGroup(iAnimalGroup)
        _meldingen.mSetAnimalGroup(iAnimalGroup)
    End Sub

    ''' <summary>
    ''' Runs one pass: collects notifications for each sync type and status pair, appends them to
    ''' the shared list, then enriches, filters, groups and saves only this pass's new
    ''' notifications.
    ''' </summary>
    Private Sub mGetNotifications(iRequestSynchronisation As SyncMinLnvRequest, iSyncTypes As ESyncType(), iAnimalNotifications As List(Of AnimalNotification), iNotificationStatuses As ENotificationStatus())
        Dim tNewAnimalNotifications As New List(Of AnimalNotification)

        For Each tSyncType In iSyncTypes
            For Each tNotificationStatus In iNotificationStatuses
                ' Sync types the request did not ask for are skipped; the SyncObject for a type
                ' supplies its date ranges.
                If iRequestSynchronisation.pTypeOfSynchronisation.ContainsKey(tSyncType) Then
                    ' The progress helper is built with the count gathered so far across earlier
                    ' passes and this pass, and its mNotifyClient is passed as the per-window
                    ' progress callback.
                    tNewAnimalNotifications.AddRange(mGetAnimalNotifications(iRequestSynchronisation.pRelation, tSyncType, iRequestSynchronisation.pTypeOfSynchronisation(tSyncType), tNotificationStatus, iRequestSynchronisation.pAddToAnimalListYN, AddressOf New DoNotifyNotifications(Me, iRequestSynchronisation, iAnimalNotifications.Count + tNewAnimalNotifications.Count).mNotifyClient))
                End If
            Next
        Next

        ' Added to the shared list before filtering, so birth notifications removed later in this
        ' pass stay in the list given to mSetAnimalNotifications.
        iAnimalNotifications.AddRange(tNewAnimalNotifications)

        ' Enrichment and grouping happen only when this pass found something and at least one save
        ' callback is set; otherwise the pass only adds to the list.
        If tNewAnimalNotifications.Count > 0 AndAlso (iRequestSynchronisation.pSaveAnimalList IsNot Nothing OrElse iRequestSynchronisation.pSaveAnimals IsNot Nothing) Then
            ' Detail lookups are one remote call per notification, so progress is reported after
            ' each one.
            If iRequestSynchronisation.pAnimalDetailsYN Then
                For Each tAnimalNotification In tNewAnimalNotifications
                    mGetAnimalDetails(tAnimalNotification)

                    _notifyAnimalChecked += 1
                    mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count)
                Next
            End If

            ' Runs after the detail lookups and removes only from this pass's list, so the removed
            ' births are neither grouped nor saved.
            If tNewAnimalNotifications.Any(Function(q) q.pSyncType = ESyncType.BIRTH) Then
                mFilterBirthNotificationsNotOnRelation(tNewAnimalNotifications)
            End If

            ' Without detail lookups the checked counter jumps by the whole batch at once, so it
            ' ends at the same total as the per-notification path.
            If Not iRequestSynchronisation.pAnimalDetailsYN Then
                _notifyAnimalChecked += tNewAnimalNotifications.Count
            End If
            mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count)

            Dim tAnimalNotificationGroups = mCreateGroups(tNewAnimalNotifications, iRequestSynchronisation)

            If iRequestSynchronisation.pSaveAnimalList IsNot Nothing Then
                ' Groups are saved oldest movement date first; the group lists hold
                ' IAnimalNotification, so they are cast back to the concrete type for
                ' pSaveAnimalList.
                For Each tAnimalNotificationGroup In tAnimalNotificationGroups.OrderBy(Function(q) q.Key.pDateMovement)
                    iRequestSynchronisation.pSaveAnimalList.Invoke(tAnimalNotificationGroup.Key, tAnimalNotificationGroup.Value.Cast(Of AnimalNotification).ToList())
                Next
            End If
            If iRequestSynchronisation.pSaveAnimals IsNot Nothing Then
                For Each tAnimalNotificationGroup In tAnimalNotificationGroups.OrderBy(Function(q) q.Key.pDateMovement)
                    iRequestSynchronisation.pSaveAnimals.Invoke(tAnimalNotificationGroup.Key, tAnimalNotificationGroup.Value.ToList())
                Next
            End If
        End If

        ' Invoked at the end of every pass, even one that found nothing, so it runs three times
        ' per mExecute.
        If iRequestSynchronisation.pProcessAnimalList IsNot Nothing Then
            iRequestSynchronisation.pProcessAnimalList.Invoke()
        End If
    End Sub

    ''' <summary>
    ''' Builds a dictionary from group to its notifications; the side list lets
    ''' mGetAnimalNotificationGroup return the same group instance for matching notifications, so
    ''' the dictionary lookup hits the existing key.
    ''' </summary>
    Private Function mCreateGroups(tAnimalNotifications As List(Of AnimalNotification), iSyncRequest As SyncMinLnvRequest) As IDictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification))
        Dim tAnimalNotificationGroups As IDictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification)) = New Dictionary(Of AnimalNotificationGroup, IList(Of IAnimalNotification))
        Dim tAnimalNotificationGroupsExist As New List(Of AnimalNotificationGroup)

        For Each tAnimalNotification In tAnimalNotifications
            Dim tAnimalNotificationGroup As AnimalNotificationGroup = mGetAnimalNotificationGroup(tAnimalNotification, tAnimalNotificationGroupsExist, iSyncRequest)

            If Not tAnimalNotificationGroups.ContainsKey(tAnimalNotificationGroup) Then
                tAnimalNotificationGroups.Add(tAnimalNotificationGroup, New List(Of IAnimalNotification))
            End If

            tAnimalNotificationGroups(tAnimalNotificationGroup).Add(tAnimalNotification)
        Next

        Return tAnimalNotificationGroups
    End Function

    ''' <summary>
    ''' Finds or creates the group for a notification among the groups made so far in this pass,
    ''' adding any new group to iAnimalNotificationGroups.
    ''' </summary>
    Private Function mGetAnimalNotificationGroup(iAnimalNotification As AnimalNotification, iAnimalNotificationGroups As List(Of AnimalNotificationGroup), iSyncRequest As SyncMinLnvRequest) As AnimalNotificationGroup
        Dim tAnimalNotificationGroup As AnimalNotificationGroup = Nothing
        Dim tRelation = iAnimalNotification.pRelation

        ' Candidates share sync type, notification date and revoked flag; a notification counts as
        ' revoked when its status is HE, OH or TZ.
        Dim tAnimalNotificationGroupsToEvaluate = iAnimalNotificationGroups.Where(Function(q) q.pSyncType = iAnimalNotification.pSyncType AndAlso q.pNotificationDate = iAnimalNotification.pNotificationDate AndAlso q.pRevoked = (iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.HE OrElse iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.OH OrElse iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.TZ))
        ' For ARRIVAL, REMOVAL and EXPORT the relation only separates groups when the matching
        ' request flag is set and the notification has a relation; otherwise the group without a
        ' source relation is used.
        If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso (tRelation Is Nothing OrElse Not iSyncRequest.pArrivalOnRelationYN) Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation Is Nothing).FirstOrDefault
        If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso (tRelation Is Nothing OrElse Not iSyncRequest.pRemovalOnRelationYN) Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation Is Nothing).FirstOrDefault
        If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso (tRelation Is Nothing OrElse Not iSyncRequest.pRemovalOnRelationYN) Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation Is Nothing).FirstOrDefault
        ' Example: two ARRIVAL notifications on the same date with relations R1 and R2 and
        ' pArrivalOnRelationYN set land in two groups; with the flag off they share one group.
        If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso tRelation IsNot Nothing AndAlso iSyncRequest.pArrivalOnRelationYN Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation = tRelation).FirstOrDefault
        If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso tRelation IsNot Nothing AndAlso iSyncRequest.pRemovalOnRelationYN Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation = tRelation).FirstOrDefault
        If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso tRelation IsNot Nothing AndAlso iSyncRequest.pRemovalOnRelationYN Then tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation = tRelation).FirstOrDefault
        ' BIRTH and DEAD match none of these checks, so each such notification gets a new group of
        ' its own.
        If iAnimalNotification.pSyncType = ESyncType.IMPORT Then
            ' IMPORT groups are keyed by a COUNTRY relation built from the animal tag's country
            ' code, whatever the request flags say.
            tRelation = New Relation(ERelationNumberType.COUNTRY, iAnimalNotification.pAnimalTagCountry.pCode)
            tAnimalNotificationGroup = tAnimalNotificationGroupsToEvaluate.Where(Function(q) q.pSourceRelation = tRelation).FirstOrDefault
        End If

        ' A new group copies the notification's type, date and revoked flag; its source relation
        ' is set only in the cases that grouped by relation, and is otherwise left at the new
        ' group's default.
        If tAnimalNotificationGroup Is Nothing Then
            tAnimalNotificationGroup = New AnimalNotificationGroup
            tAnimalNotificationGroup.pSyncType = iAnimalNotification.pSyncType
            tAnimalNotificationGroup.pNotificationDate = iAnimalNotification.pNotificationDate
            tAnimalNotificationGroup.pRevoked = iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.HE OrElse iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.OH OrElse iAnimalNotification.pNotificationStatus.pEnum = ENotificationStatus.TZ
            If iAnimalNotification.pSyncType = ESyncType.IMPORT Then tAnimalNotificationGroup.pSourceRelation = tRelation
            If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso iSyncRequest.pArrivalOnRelationYN Then tAnimalNotificationGroup.pSourceRelation = tRelation
            If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso iSyncRequest.pRemovalOnRelationYN Then tAnimalNotificationGroup.pSourceRelation = tRelation
            If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso iSyncRequest.pRemovalOnRelationYN Then tAnimalNotificationGroup.pSourceRelation = tRelation
            iAnimalNotificationGroups.Add(tAnimalNotificationGroup)
        End If

        Return tAnimalNotificationGroup
    End Function

    ''' <summary>
    ''' Fills in animal details, then derives the notification's relation from the animal's
    ''' whereabouts and, when requested, completes relation and birth relation data using
    ''' pRelationDetails as a cache.
    ''' </summary>
    Private Sub mGetAnimalDetails(iAnimalNotification As AnimalNotification)
        ' When no details come back, pRelation keeps whatever value the notification already had.
        iAnimalNotification.pAnimalDetails = _meldingen.mGetAnimalDetails(iAnimalNotification)

        If iAnimalNotification.pAnimalDetails IsNot Nothing Then
            If iAnimalNotification.pSyncType = ESyncType.ARRIVAL OrElse iAnimalNotification.pSyncType = ESyncType.IMPORT OrElse iAnimalNotification.pSyncType = ESyncType.BIRTH Then
                iAnimalNotification.pRelation = mGetArrivalRelation(iAnimalNotification.pNotificationDate, iAnimalNotification.pAnimalDetails.pAnimalWhereAbouts)
            End If
        End If

        If iAnimalNotification.pAnimalDetails IsNot Nothing Then
            ' DEAD uses the removal lookup as well, together with REMOVAL and EXPORT.
            If iAnimalNotification.pSyncType = ESyncType.REMOVAL OrElse iAnimalNotification.pSyncType = ESyncType.EXPORT OrElse iAnimalNotification.pSyncType = ESyncType.DEAD Then
                iAnimalNotification.pRelation = mGetRemovalRelation(iAnimalNotification.pNotificationDate, iAnimalNotification.pAnimalDetails.pAnimalWhereAbouts)
            End If
        End If

        If pSynchronisationRequest.pRelationDetailsYN Then
            If iAnimalNotification.pRelation IsNot Nothing Then
                ' Cached relations are swapped in, so notifications naming the same relation share
                ' one completed object and one remote lookup.
                If pRelationDetails.ContainsKey(iAnimalNotification.pRelation) Then
                    iAnimalNotification.pRelation = pRelationDetails(iAnimalNotification.pRelation)
                ElseIf iAnimalNotification.pRelation.pType = ERelationNumberType.UBNNUMBER Then
                    Dim tRelationDetails = _meldingen.mGetRelationDetails(iAnimalNotification.pRelation.pNumber)

                    If tRelationDetails IsNot Nothing Then
                        iAnimalNotification.pRelation.pCountry = "NL"
                        iAnimalNotification.pRelation.pAddress = tRelationDetails.pAddress
                        iAnimalNotification.pRelation.pCity = tRelationDetails.pCity
                        iAnimalNotification.pRelation.pName = tRelationDetails.pName
                        iAnimalNotification.pRelation.pZipCode = tRelationDetails.pZipcode
                        ' The relation serves as both key and value, so later lookups by an equal
                        ' relation return this completed instance.
                        pRelationDetails.Add(iAnimalNotification.pRelation, iAnimalNotification.pRelation)
                    End If
                End If
            End If
        End If

        ' The birth relation number is always looked up as a UBNNUMBER relation, through the same
        ' cache as above.
        If pSynchronisationRequest.pBirthRelationDetailsYN AndAlso iAnimalNotification.pBirthRelationNumber IsNot Nothing Then
            Dim tRelation As New Relation(ERelationNumberType.UBNNUMBER, iAnimalNotification.pBirthRelationNumber)

            If pRelationDetails.ContainsKey(tRelation) Then
                tRelation = pRelationDetails(tRelation)
            ElseIf tRelation.pType = ERelationNumberType.UBNNUMBER Then
                Dim tRelationDetails = _meldingen.mGetRelationDetails(tRelation.pNumber)

                If tRelationDetails IsNot Nothing Then
                    tRelation.pCountry = "NL"
                    tRelation.pAddress = tRelationDetails.pAddress
                    tRelation.pCity = tRelationDetails.pCity
                    tRelation.pName = tRelationDetails.pName
                    tRelation.pZipCode = tRelationDetails.pZipcode
                    pRelationDetails.Add(tRelation, tRelation)
                End If
            End If
            ' Assigned even when the lookup returned nothing, in which case the relation carries
            ' only its number.
            iAnimalNotification.pBirthRelation = tRelation
        End If
    End Sub

    ''' <summary>
    ''' Finds the whereabout entry for our own arrival on the notification date and returns the
    ''' reporting unit of the entry right after it in list order.
    ''' </summary>
    Private Function mGetArrivalRelation(iNotificationDate As DateTime, iAnimalWhereAbout As IList(Of AnimalWhereAbout)) As Relation
        Dim tRelation As Relation = Nothing

        If iAnimalWhereAbout IsNot Nothing Then
            ' Example: whereabouts [A, B, C] where B is our unit with arrival date equal to the
            ' notification date gives a sequence starting at B, so C becomes the relation.
            Dim tAnimalWhereAbouts = iAnimalWhereAbout.SkipWhile(Function(q) Not (q.pArrivalDateReportingUnit.HasValue AndAlso q.pArrivalDateReportingUnit.Value = iNotificationDate AndAlso _meldingen.mRelationEquals(q.pReportingUnit)))
            Dim tNextAnimalWhereAbout As AnimalWhereAbout = Nothing

            If tAnimalWhereAbouts.Any Then
                tNextAnimalWhereAbout = tAnimalWhereAbouts.Skip(1).FirstOrDefault
            End If

            ' No match, or a match on the last entry, leaves the result as Nothing.
            If tNextAnimalWhereAbout IsNot Nothing Then
                tRelation = New Relation(ERelationNumberType.UBNNUMBER, tNextAnimalWhereAbout.pReportingUnit)
            End If
        End If

        Return tRelation
    End Function

    ''' <summary>
    ''' Mirror of mGetArrivalRelation using removal dates on the reversed list, so it returns the
    ''' entry before ours in the original order.
    ''' </summary>
    Private Function mGetRemovalRelation(iNotificationDate As DateTime, iAnimalWhereAbout As IList(Of AnimalWhereAbout)) As Relation
        Dim tRelation As Relation = Nothing

        If iAnimalWhereAbout IsNot Nothing Then
            Dim tAnimalWhereAbouts = iAnimalWhereAbout.Reverse
            ' Example: [A, B, C] with B our unit removed on the notification date reverses to [C,
            ' B, A] and yields A.
            tAnimalWhereAbouts = tAnimalWhereAbouts.SkipWhile(Function(q) Not (q.pRemovalDateReportingUnit.HasValue AndAlso q.pRemovalDateReportingUnit.Value = iNotificationDate AndAlso _meldingen.mRelationEquals(q.pReportingUnit)))
            Dim tNextAnimalWhereAbout As AnimalWhereAbout = Nothing

            If tAnimalWhereAbouts.Any Then
                tNextAnimalWhereAbout = tAnimalWhereAbouts.Skip(1).FirstOrDefault
            End If

            If tNextAnimalWhereAbout IsNot Nothing Then
                tRelation = New Relation(ERelationNumberType.UBNNUMBER, tNextAnimalWhereAbout.pReportingUnit)
            End If
        End If

        Return tRelation
    End Function

    ''' <summary>
    ''' Queries notifications of one sync type and status, one month window at a time, and returns
    ''' those kept by iAddToAnimalListYN, with each one's pSyncType set.
    ''' </summary>
    Private Function mGetAnimalNotifications(iSyncMinLnvRelation As SyncMinLnvRelation, iSyncType As ESyncType, iSyncObject As SyncObject, Optional iNotificationStatus As ENotificationStatus = ENotificationStatus.DG, Optional iAddToAnimalListYN As Func(Of IAnimalNotification, ESyncType, Boolean) = Nothing, Optional iNotifyClient As Action(Of Integer) = Nothing) As List(Of AnimalNotification)
        Dim tAnimalNotifications As New List(Of AnimalNotification)
        Dim tMessageTypes As New List(Of EMessageType)

        Select Case iSyncType
            Case ESyncType.ARRIVAL
                tMessageTypes.Add(EMessageType.AAN)
            Case ESyncType.IMPORT
                tMessageTypes.Add(EMessageType.IMP)
            Case ESyncType.BIRTH
                tMessageTypes.Add(EMessageType.GER)
            ' DEAD covers four message types, each queried separately for every window.
            Case ESyncType.DEAD
                tMessageTypes.Add(EMessageType.DOO)
                tMessageTypes.Add(EMessageType.NOO)
                tMessageTypes.Add(EMessageType.RUI)
                tMessageTypes.Add(EMessageType.VER)
            Case ESyncType.REMOVAL
                tMessageTypes.Add(EMessageType.AFV)
            Case ESyncType.EXPORT
                tMessageTypes.Add(EMessageType.EXP)
        End Select

        ' At least one full range is required: either both sync dates or a from date.
        If (iSyncObject.pSyncFromDate Is Nothing OrElse iSyncObject.pSyncUntilDate Is Nothing) AndAlso iSyncObject.pFromDate Is Nothing Then
            Throw New ArgumentException("From date is required when no period selected")
        End If

        ' When both sync dates are given they drive the windows, while pFromDate and pUntilDate
        ' are passed through unchanged as the other date pair.
        If iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing Then
            Dim tSyncFromDate = iSyncObject.pSyncFromDate.Value
            Dim tSyncUntilDate = iSyncObject.pSyncUntilDate.Value

            Dim tSyncDate = tSyncFromDate
            Do While tSyncDate < tSyncUntilDate
                ' Example: a range from the 1st of one month to the 15th two months later yields
                ' three windows, the last ending on the until date; the loop stops once the window
                ' start reaches the until date.
                Dim tSyncDateUntil = If(tSyncDate.AddMonths(1) < tSyncUntilDate, tSyncDate.AddMonths(1), tSyncUntilDate)

                For Each tMessageType In tMessageTypes
                    Dim tRaadplegenMeldingenAlg = _meldingen.mRaadplegenMeldingenAlg(Of AnimalNotification)(tMessageType, iNotificationStatus, iSyncObject.pFromDate, iSyncObject.pUntilDate, tSyncDate, tSyncDateUntil, 5)

                    ' The sync type is stamped onto each result so later grouping and filtering
                    ' can tell the passes' types apart.
                    If tRaadplegenMeldingenAlg.pState?.pEnum = EResponseState.SUCCESS AndAlso tRaadplegenMeldingenAlg.pNotifications IsNot Nothing Then
                        For Each tRaadplegenMeldingenAlgResult In tRaadplegenMeldingenAlg.pNotifications
                            tRaadplegenMeldingenAlgResult.pSyncType = iSyncType
                        Next
                    End If

                    If tRaadplegenMeldingenAlg.pState?.pEnum = EResponseState.SUCCESS AndAlso tRaadplegenMeldingenAlg.pNotifications IsNot Nothing Then tAnimalNotifications.AddRange(tRaadplegenMeldingenAlg.pNotifications.Where(Function(q) iAddToAnimalListYN Is Nothing OrElse iAddToAnimalListYN(q, iSyncType)).Select(Function(q) q))
                    ' A missing state or FAILED aborts the whole synchronisation; any other
                    ' non-success state simply contributes nothing.
                    If tRaadplegenMeldingenAlg.pState Is Nothing OrElse tRaadplegenMeldingenAlg.pState.pEnum = EResponseState.FAILED Then Throw New Exception($"Synchronisation failed {If(tRaadplegenMeldingenAlg.pState IsNot Nothing, $"({tRaadplegenMeldingenAlg.pState.pCode})", "")}: {If(tRaadplegenMeldingenAlg.pException IsNot Nothing, tRaadplegenMeldingenAlg.pException.Message, "Unknown exception")}")
                Next

                ' Progress is reported once per window with the running total for this call.
                If iNotifyClient IsNot Nothing Then iNotifyClient(tAnimalNotifications.Count)
                tSyncDate = tSyncDate.AddMonths(1)
            Loop
        End If

        ' Fallback: the from and until dates drive the windows instead, with the until date
        ' defaulting to today, and the incomplete sync date pair is passed through.
        If (iSyncObject.pSyncFromDate Is Nothing OrElse iSyncObject.pSyncUntilDate Is Nothing) AndAlso iSyncObject.pFromDate IsNot Nothing Then
            Dim tSyncFromDate = iSyncObject.pFromDate.Value
            Dim tSyncUntilDate = If(iSyncObject.pUntilDate Is Nothing, DateTime.Now.Date, iSyncObject.pUntilDate.Value)

            Dim tSyncDate = tSyncFromDate
            ' The comparison here is inclusive: when the range is exactly one month, a second
            ' window starting and ending on the until date is also queried, and equal from and
            ' until dates give one window.
            Do While tSyncDate <= tSyncUntilDate
                Dim tSyncDateUntil = If(tSyncDate.AddMonths(1) < tSyncUntilDate, tSyncDate.AddMonths(1), tSyncUntilDate)

                For Each tMessageType In tMessageTypes
                    Dim tRaadplegenMeldingenAlg = _meldingen.mRaadplegenMeldingenAlg(Of AnimalNotification)(tMessageType, iNotificationStatus, tSyncDate, tSyncDateUntil, iSyncObject.pSyncFromDate, iSyncObject.pSyncUntilDate, 5)

                    ' Unlike the first branch, results are stamped even when the state is not
                    ' SUCCESS.
                    If tRaadplegenMeldingenAlg.pNotifications IsNot Nothing Then
                        For Each tRaadplegenMeldingenAlgResult In tRaadplegenMeldingenAlg.pNotifications
                            tRaadplegenMeldingenAlgResult.pSyncType = iSyncType
                        Next
                    End If

                    If tRaadplegenMeldingenAlg.pState?.pEnum = EResponseState.SUCCESS AndAlso tRaadplegenMeldingenAlg.pNotifications IsNot Nothing Then tAnimalNotifications.AddRange(tRaadplegenMeldingenAlg.pNotifications.Where(Function(q) iAddToAnimalListYN Is Nothing OrElse iAddToAnimalListYN(q, iSyncType)).Select(Function(q) q))
                    ' The message gathers the state code, the exception message and the processing
                    ' result's error text, each only when present.
                    If tRaadplegenMeldingenAlg.pState Is Nothing OrElse tRaadplegenMeldingenAlg.pState.pEnum = EResponseState.FAILED Then
                        Dim tErrormessage = If(tRaadplegenMeldingenAlg.pState IsNot Nothing, tRaadplegenMeldingenAlg.pState.pCode, "")
                        tErrormessage += If(tRaadplegenMeldingenAlg.pException IsNot Nothing, " " & tRaadplegenMeldingenAlg.pException.Message, "")
                        tErrormessage += If(tRaadplegenMeldingenAlg.pProcessingResult IsNot Nothing, " " & tRaadplegenMeldingenAlg.pProcessingResult.pErrorMessage, "")
                        Throw New Exception("Synchronisation failed: " & tErrormessage)
                    End If
                Next

                If iNotifyClient IsNot Nothing Then iNotifyClient(tAnimalNotifications.Count)
                tSyncDate = tSyncDate.AddMonths(1)
            Loop
        End If

        Return tAnimalNotifications
    End Function

    ''' <summary>
    ''' Drops BIRTH notifications that carry a birth whereabout and whose birth relation number is
    ''' not our own; births without a whereabout are kept.
    ''' </summary>
    Private Sub mFilterBirthNotificationsNotOnRelation(iAnimalNotifications As List(Of AnimalNotification))
        ' Iterates a snapshot so removing from the list inside the loop does not break
        ' enumeration.
        For Each tNotification In iAnimalNotifications.ToList
            If tNotification.pSyncType = ESyncType.BIRTH Then
                If tNotification.pBirthWhereAbout IsNot Nothing AndAlso Not _meldingen.mRelationEquals(tNotification.pBirthRelationNumber) Then
                    iAnimalNotifications.Remove(tNotification)
                End If
            End If
        Next
    End Sub
End Class
End Namespace
