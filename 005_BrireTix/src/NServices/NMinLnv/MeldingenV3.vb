' Wraps the MinLnv Meldingen V3 client. Each query and recording call builds a request from its
' arguments and from the relation number, UBN, animal group and token held on the instance, sends
' it through mGetConnection and maps the reply onto model objects. Callers set the URL and token,
' run mInit, then set the animal group; relation and UBN must be set before any request. Sibling
' clients for reference codes, authorisations and animal details get URLs derived from this one by
' text replacement. Query and recording methods catch exceptions, log them and return a failed
' result instead of throwing.
Imports Clients = BrireTix.NServices.NMinLnv.NServices
Imports Interfaces = BrireTix.NServices.NMinLnv.NInterfaces
Imports Models = BrireTix.NServices.NMinLnv.NModels
Imports Common = BrireTix.NServices.NCommon

Namespace NServices.NMinLnv

    ''' <summary>
    ''' Typed on the generated MeldingenV3 client, so mGetConnection returns that client and its
    ''' operations can be called directly on it.
    ''' </summary>
    Public Class MeldingenV3
        Inherits Common.ServiceReference(Of Clients.MeldingenV3)
        Implements Interfaces.IMeldingen

#Region " Attributes "

        ''' <summary>
        ''' Local copy of the service URL, kept because sibling URLs are built from it with Replace;
        ''' it stays Nothing until mSetUrl, and mInit, mGetRelationDetails and mGetAnimalDetails all
        ''' call Replace on it.
        ''' </summary>
        Private _url As String

        ''' <summary>
        ''' Applied to the main client on each mGetConnection call, and handed to each sibling
        ''' client once, when that client is created.
        ''' </summary>
        Private _token As String

        ''' <summary>
        ''' Sent as relatienummerHouder on requests; the generic query sends it only together with a
        ''' non-empty _ubnNumber.
        ''' </summary>
        Private _relationNumber As String

        ''' <summary>
        ''' Sent as meldingeenheid, and compared against reporting units in the arrival and removal
        ''' lookups and in mRelationEquals.
        ''' </summary>
        Private _ubnNumber As String

        ''' <summary>
        ''' Used as selDiersoort by the generic query and passed on each animal-detail lookup; it
        ''' holds the enum's default value until mSetAnimalGroup runs.
        ''' </summary>
        Private _animalGroup As NEnums.EAnimalGroup

        ''' <summary>
        ''' Created on the first mGetAnimalDetails call and reused after that.
        ''' </summary>
        Private _dierdetailsWS As DierenV3 = Nothing

        ''' <summary>
        ''' Retry counter of the generic query. It lives on the instance, so every call on the same
        ''' object shares it. It goes back to 0 once a call ends in a non-failed state or reaches
        ''' its maximum.
        ''' </summary>
        Private _triesRaadplegen As Integer = 0

        Private _notifyAnimalChecked As Integer = 0

        ''' <summary>
        ''' Created on the first mGetRelationDetails call and reused after that.
        ''' </summary>
        Private _machtigingWS As MachtigingenV3 = Nothing

#End Region

#Region " Initialise "

        ''' <summary>
        ''' Needs _url already set through mSetUrl, or Replace fails on Nothing. The token must be
        ''' set beforehand as well, because the reference service receives it only here. The
        ''' reference service is registered as code list loader before the base initialisation runs.
        ''' Its URL swaps "MeldingenV3" for "ReferentieV3" with a case-sensitive match; a URL
        ''' without that text is used unchanged.
        ''' </summary>
        Public Overrides Sub mInit()

            ' Created here rather than at field level, so each mInit call builds and registers a
            ' fresh reference client.
            Dim referentieWS As New ReferentieV3

            mSetCodelistLoader(referentieWS)

            MyBase.mInit()

            referentieWS.mSetUrl(_url.Replace("MeldingenV3", "ReferentieV3"))
            referentieWS.mSetToken(_token)
            ' Runs last, after the URL and token are in place, which is the same order this class
            ' needs from its own callers.
            referentieWS.mInit()

        End Sub

        ''' <summary>
        ''' mGetConnection reads this on every call, so a new token applies to the next request. The
        ''' reference, authorisation and animal-detail clients keep the token they were given when created.
        ''' </summary>
        Public Overridable Sub mSetToken(iToken As String)

            _token = iToken

        End Sub

        ''' <summary>
        ''' Stores the URL in the base for the main client and in _url for the derived sibling URLs.
        ''' A later call changes the main client's URL but not siblings that already exist,
        ''' including the reference client built in mInit.
        ''' </summary>
        Public Overrides Sub mSetUrl(iUrl As String)

            MyBase.mSetUrl(iUrl)

            _url = iUrl

        End Sub

        ''' <summary>
        ''' Both values are read each time a request is built, so changes reach this class's next
        ''' request. The authorisation and animal-detail clients keep the pair they received when
        ''' they were created.
        ''' </summary>
        Public Sub mSetRelation(iRelationNumber As String, iUbnNumber As String) Implements Interfaces.IMeldingen.mSetRelation

            _relationNumber = iRelationNumber

            _ubnNumber = iUbnNumber

        End Sub

        Public Sub mSetAnimalGroup(iAnimalGroup As NEnums.EAnimalGroup) Implements Interfaces.IMeldingen.mSetAnimalGroup

            _animalGroup = iAnimalGroup

            ' Before mInit the loader is Nothing and only the local field changes, so a call made
            ' before mInit leaves the reference client without the group. The type test skips any
            ' loader that is not a ReferentieV3.
            If pCodelistLoader IsNot Nothing AndAlso TypeOf pCodelistLoader Is ReferentieV3 Then

                DirectCast(pCodelistLoader, ReferentieV3).mSetAnimalGroup(iAnimalGroup)

            End If

        End Sub

#End Region

#Region " Behavior "

        ''' <summary>
        ''' Fixes the notification type to the base model and passes no iMaxTries, so only one
        ''' attempt is made. Its third and fourth dates go into the generic overload's sync
        ''' parameters, which fill periodeBegindatum and periodeEinddatum; the first two fill the
        ''' gebeurtenis dates.
        ''' </summary>
        Public Function mRaadplegenMeldingenAlg(iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus, iStartDate As DateTime?, iEndDate As DateTime?, iEventStartDate As DateTime?, iEventEndDate As DateTime?) As Models.AnimalNotifications(Of Models.AnimalNotification) Implements Interfaces.IMeldingen.mRaadplegenMeldingenAlg

            Return mRaadplegenMeldingenAlg(Of Models.AnimalNotification)(iBerichtType, iNotificationStatus, iStartDate, iEndDate, iEventStartDate, iEventEndDate)

        End Function

        ''' <summary>
        ''' Builds one general query, sends it and classifies the reply as EMPTY, FAILED or SUCCESS;
        ''' only SUCCESS carries converted notifications. Each date is optional and sent as
        ''' dd-MM-yyyy text, so day 5 of month 3 becomes "05-03-" plus the four-digit year.
        ''' TAnimalNotification lets callers receive a subclass of AnimalNotification, created
        ''' through its parameterless constructor. With iMaxTries above 0, a FAILED outcome is
        ''' retried by recursion, counted in _triesRaadplegen.
        ''' </summary>
        Public Function mRaadplegenMeldingenAlg(Of TAnimalNotification As {New, Models.AnimalNotification})(iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus, iStartDate As DateTime?, iEndDate As DateTime?, iSyncStartDate As DateTime?, iSyncEndDate As DateTime?, Optional iMaxTries As Integer = 0) As Models.AnimalNotifications(Of TAnimalNotification) Implements Interfaces.IMeldingen.mRaadplegenMeldingenAlg

            ' Created before the Try so the catch block always has an object to mark as FAILED.
            Dim NotificationsResponse As New Models.AnimalNotifications(Of TAnimalNotification)

            Try
                ' Create request
                Dim request As New ref.nl.minlnv.meldingen.v3.raadplegenMeldingAlgRequestType
                ' The request ID is the current local time, written as text in the current
                ' culture's format.
                request.requestID = Date.Now.ToString
                request.selDiersoort = _animalGroup
                ' The generated type serializes selDiersoort only when this flag is True, so the
                ' group would be left out without it.
                request.selDiersoortSpecified = True
                ' Relation and UBN travel as a pair. If either is empty, neither is set and the
                ' request has no holder selection.
                If Not String.IsNullOrEmpty(_relationNumber) AndAlso Not String.IsNullOrEmpty(_ubnNumber) Then
                    request.relatienummerHouder = _relationNumber
                    request.meldingeenheid = _ubnNumber
                End If
                If iStartDate.HasValue Then
                    request.gebeurtenisBegindatum = String.Format("{0:dd-MM-yyyy}", iStartDate.Value)
                End If
                If iEndDate.HasValue Then
                    request.gebeurtenisEinddatum = String.Format("{0:dd-MM-yyyy}", iEndDate.Value)
                End If
                ' The sync dates fill the period fields, separate from the event dates above; any
                ' of the four dates may be absent.
                If iSyncStartDate.HasValue Then
                    request.periodeBegindatum = String.Format("{0:dd-MM-yyyy}", iSyncStartDate.Value)
                End If
                If iSyncEndDate.HasValue Then
                    request.periodeEinddatum = String.Format("{0:dd-MM-yyyy}", iSyncEndDate.Value)
                End If
                ' These flags are fixed whatever the caller passes: indEigenMeldingen is J, and
                ' indAndereMeldingen and indHerstelInformatieLeveren are N.
                request.indEigenMeldingen = "J"
                request.indAndereMeldingen = "N"
                request.indHerstelInformatieLeveren = "N"
                request.statusgegevens = New ref.nl.minlnv.meldingen.v3.statusgegevensType
                ' The status and message-type enums go through mGetCode and are sent as their
                ' pCode text, not as enum numbers.
                request.statusgegevens.selMeldingStatus = mGetCode(Of NEnums.ENotificationStatus)(iNotificationStatus).pCode
                request.berichttypegegevens = New ref.nl.minlnv.meldingen.v3.berichttypegegevensType
                request.berichttypegegevens.selBerichttype = mGetCode(Of NEnums.EMessageType)(iBerichtType).pCode
                request.aantal = 0
                request.indAlleenHerstelbaar = "0"

                ' Send request
                Dim response As ref.nl.minlnv.meldingen.v3.raadplegenMeldingAlgResponseType = mGetConnection.raadplegenMeldingenAlg(request)

                ' Copy to response
                NotificationsResponse = New Models.AnimalNotifications(Of TAnimalNotification)

                ' Add processing result
                NotificationsResponse.pProcessingResult = mGetProcessingResult(response.verwerkingsresultaat)

                ' Classification runs in order, and each step applies only while pState is still
                ' Nothing. A non-J success indicator with error code IRD-00187 becomes EMPTY, so
                ' the FAILED step below is skipped for it. mIsAvailable expects this same code
                ' from its probe.
                If NotificationsResponse.pState Is Nothing AndAlso
                    NotificationsResponse.pProcessingResult.pSuccesIndicator.pEnum <> NEnums.EYesNo.J AndAlso
                    NotificationsResponse.pProcessingResult.pErrorCode = "IRD-00187" Then

                    NotificationsResponse.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.EMPTY)

                End If
                ' Any other non-J indicator, including one with a different error code, becomes
                ' FAILED and can be retried.
                If NotificationsResponse.pState Is Nothing AndAlso
                    NotificationsResponse.pProcessingResult.pSuccesIndicator.pEnum <> NEnums.EYesNo.J Then

                    NotificationsResponse.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.FAILED)

                End If
                ' pState is still Nothing here only when the success indicator is J. Notifications
                ' are converted only at this point, so EMPTY and FAILED results get no converted
                ' notifications.
                If NotificationsResponse.pState Is Nothing Then

                    ' Add animal notifications
                    NotificationsResponse.pNotifications = mConvertToAnimalNotifications(Of TAnimalNotification)(response.meldinggegevens, iBerichtType, iNotificationStatus)

                    ' Add state
                    NotificationsResponse.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)

                End If

            Catch ex As Exception

                ' Any exception while building, sending or converting lands here. It is logged,
                ' and the current response object is marked FAILED with the exception attached; a
                ' processing result already copied into it stays.
                mLog(ex)

                NotificationsResponse.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.FAILED)
                NotificationsResponse.pException = ex

            End Try

            ' Retry on failure
            If NotificationsResponse.pState.pEnum.Value = NCommon.NEnums.EResponseState.FAILED AndAlso iMaxTries > 0 AndAlso _triesRaadplegen < iMaxTries Then

                ' Together, the counter and the recursion give one first attempt plus up to
                ' iMaxTries retries. With iMaxTries 3 and every attempt failing, the calls raise
                ' the counter to 1, 2 and 3. The fourth attempt finds 3 < 3 false, and its own
                ' check below resets the counter to 0 because it equals iMaxTries. Each outer
                ' frame then returns that innermost result.
                _triesRaadplegen += 1

                NotificationsResponse = mRaadplegenMeldingenAlg(Of TAnimalNotification)(iBerichtType, iNotificationStatus, iStartDate, iEndDate, iSyncStartDate, iSyncEndDate, iMaxTries)

            End If

            ' Resets after any non-failed outcome, or once the limit is reached, so the next call
            ' starts at 0. With iMaxTries 0 the counter stays 0 and the condition holds, so
            ' nothing builds up.
            If NotificationsResponse.pState.pEnum.Value <> NCommon.NEnums.EResponseState.FAILED OrElse _triesRaadplegen = iMaxTries Then

                _triesRaadplegen = 0

            End If

            Return NotificationsResponse

        End Function

        ''' <summary>
        ''' Hands this instance and the request to AnimalSynchronisation, which does the work in
        ''' mExecute and exposes its notifications afterwards. The Using block disposes it after
        ''' pAnimalNotifications has been read. The list created on the first line is only replaced
        ''' by that result.
        ''' </summary>
        Public Function mSynchroniseRelation(iRequestSynchronisation As Models.SyncMinLnvRequest) As IList(Of Models.AnimalNotification) Implements Interfaces.IMeldingen.mSynchroniseRelation

            Dim animalNotifications As New List(Of Models.AnimalNotification)

            Using animalSynch As New AnimalSynchronisation(Me, iRequestSynchronisation)

                animalSynch.mExecute()

                animalNotifications = animalSynch.pAnimalNotifications

            End Using

            Return animalNotifications

        End Function

        ''' <summary>
        ''' Sends the same filtered query once for each value of ENotificationStatus, in enum order,
        ''' and stops at the first reply whose success indicator is J. The ProcessingResult is built
        ''' from that reply, or from the last status's reply if none succeeded. Country, animal
        ''' group and status are converted to codes; the message type is sent as given. Any
        ''' exception, including a failed code conversion, returns N with the exception.
        ''' </summary>
        Public Overridable Function mExecuteRaadplegenMeldingenAlg(iRequestID As String, iDateFrom As DateTime, iDateUntil As DateTime, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iMeldingType As String) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteRaadplegenMeldingenAlg

            Dim result As New Models.ProcessingResult

            Try

                Dim response As ref.nl.minlnv.meldingen.v3.raadplegenMeldingAlgResponseType = Nothing
                ' Each pass replaces response, so only the reply to the last request sent survives
                ' the loop. If the enum gives no values, response stays Nothing, the first access
                ' after the loop throws, and the catch returns N.
                For Each status In NHelpers.Enum.mGetValues(Of NEnums.ENotificationStatus)()

                    ' Request notifications
                    response = mGetConnection.raadplegenMeldingenAlg(New ref.nl.minlnv.meldingen.v3.raadplegenMeldingAlgRequestType() _
                                                                     With {
                                                                        .requestID = iRequestID,
                                                                        .relatienummerHouder = _relationNumber,
                                                                        .meldingeenheid = _ubnNumber,
                                                                        .gebeurtenisBegindatum = String.Format("{0:dd-MM-yyyy}", iDateFrom),
                                                                        .gebeurtenisEinddatum = String.Format("{0:dd-MM-yyyy}", iDateUntil),
                                                                        .selDierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode,
                                                                        .selDierLevensnummer = iAnimalNumber,
                                                                        .selDiersoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode,
                                                                        .selDiersoortSpecified = True,
                                                                        .statusgegevens = New ref.nl.minlnv.meldingen.v3.statusgegevensType() _
                                                                        With {
                                                                            .selMeldingStatus = mGetCode(Of NEnums.ENotificationStatus)(CInt(status)).pCode
                                                                        },
                                                                        .berichttypegegevens = New ref.nl.minlnv.meldingen.v3.berichttypegegevensType() _
                                                                        With {
                                                                            .selBerichttype = iMeldingType
                                                                        }
                                                                     })

                    ' Check result
                    If mGetCode(Of NEnums.EYesNo)(response.verwerkingsresultaat.succesIndicator).pEnum.Value = NEnums.EYesNo.J Then Exit For

                Next

                ' Add success indicator
                If response.verwerkingsresultaat IsNot Nothing AndAlso
                    response.verwerkingsresultaat.succesIndicator IsNot Nothing Then

                    ' Each field below is copied only when both verwerkingsresultaat and that
                    ' field are present; otherwise the result keeps its default for that field.
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(response.verwerkingsresultaat.succesIndicator)

                End If

                ' Add error indicator type
                If response.verwerkingsresultaat IsNot Nothing AndAlso
                    response.verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then

                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(response.verwerkingsresultaat.soortFoutIndicator)

                End If

                ' Add error code
                If response.verwerkingsresultaat IsNot Nothing AndAlso
                    response.verwerkingsresultaat.foutcode IsNot Nothing Then

                    result.pErrorCode = response.verwerkingsresultaat.foutcode

                End If

                ' Add error message
                If response.verwerkingsresultaat IsNot Nothing AndAlso
                    response.verwerkingsresultaat.foutmelding IsNot Nothing Then

                    result.pErrorMessage = response.verwerkingsresultaat.foutmelding

                End If

                ' Add report number
                If response.meldinggegevens IsNot Nothing AndAlso
                    response.meldinggegevens.Length > 0 Then

                    ' Only the first notification's number is reported, even when the reply lists
                    ' several.
                    result.pReportNumber = response.meldinggegevens(0).meldingnummer

                End If

            Catch ex As Exception

                mLog(ex)

                ' On failure the indicator is forced to N and the exception is attached; fields
                ' copied before the exception remain in the result.
                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records one birth for one animal, with gender fixed to V and herstelIndicator N. The
        ''' birth date is optional. Without it geboortedatum is Nothing; with it the boxed Nullable
        ''' formats as its DateTime, giving dd-MM-yyyy text. The reply must hold at least one animal
        ''' entry, and only the first is read, matching the single animal sent. An empty entry list
        ''' is raised as an exception, so it ends in the same N result as a transport failure.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenGeboorteMelding(iRequestID As String, iDate As Date?, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenGeboorteMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenGeboorteMeldingResponseType _
                    = service.vastleggenGeboorteMelding(New ref.nl.minlnv.meldingen.v3.vastleggenGeboorteMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .diergegevensGeboorteRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergegevensGeboorteRequestType() _
                                    With {
                                        .geboortedatum = If(iDate.HasValue, String.Format("{0:dd-MM-yyyy}", iDate), Nothing), _
                                        .selDierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .selDierLevensnummer = iAnimalNumber, _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode, _
                                        .dierGeslacht = mGetCode(Of NEnums.EGender)(NEnums.EGender.V).pCode
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensGeboorteResponse.Length = 0 Then Throw New Exception("No 'diergegevensGeboorteResponse' available")

                ' Add success indicator
                If data.diergegevensGeboorteResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    ' The success indicator is converted only when present. The error code and
                    ' message below are copied even when Nothing.
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensGeboorteResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensGeboorteResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensGeboorteResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensGeboorteResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensGeboorteResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensGeboorteResponse(0).meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records an aanvoer notification for one animal. The date goes into
        ''' transportAanvoerGegevens as dd-MM-yyyy. The origin unit, if given, goes in as its
        ''' integer text, so 1234567 becomes "1234567"; without it meldingeenheidHerkomst is
        ''' Nothing. Reply handling matches the birth method: at least one entry is required, the
        ''' first entry is read, and failures return N.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenAanvoerMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitOrigin As Integer?, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenAanvoerMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenAanvoerMeldingResponseType _
                    = service.vastleggenAanvoerMelding(New ref.nl.minlnv.meldingen.v3.vastleggenAanvoerMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .transportAanvoerGegevens = New ref.nl.minlnv.meldingen.v3.transportAanvoerGegevensType() _
                            With {
                                .aanvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate), _
                                .meldingeenheidHerkomst = If(iReportUnitOrigin.HasValue, iReportUnitOrigin.Value.ToString, Nothing)
                            },
                            .diergegevensRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergroepsgegevensRequestType() _
                                    With {
                                        .dierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .dierLevensnummer = iAnimalNumber, _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensResponse.Length = 0 Then Throw New Exception("No 'diergegevensResponse' available")

                ' Add success indicator
                If data.diergegevensResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    ' Same copy rules as the birth method. The indicator and error type are
                    ' converted only when present; code, message and notification number are
                    ' copied as they are.
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensResponse(0).meldingnummer

            Catch ex As Exception

                ' An empty diergegevensResponse, a Nothing reply and a transport error all reach
                ' this block and produce N.
                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records an import notification. The import date goes into transportImportGegevens. The
        ''' animal entry carries the tag, the origin country code and the birth date, with both
        ''' dates as dd-MM-yyyy. Both country arguments are converted through mGetCode(Of ECountry).
        ''' Reply handling is the same as in the other recording methods.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenImportMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAnimalOriginCountry As String, iDateBirth As Date, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenImportMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenImportMeldingResponseType _
                    = service.vastleggenImportMelding(New ref.nl.minlnv.meldingen.v3.vastleggenImportMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .transportImportGegevens = New ref.nl.minlnv.meldingen.v3.transportImportGegevensType() _
                                With {
                                    .importdatum = String.Format("{0:dd-MM-yyyy}", iDate)
                                },
                            .diergegevensImportRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergegevensImportRequestType() _
                                    With {
                                        .dierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .dierLevensnummer = iAnimalNumber, _
                                        .dierHerkomstLandcode = mGetCode(Of NEnums.ECountry)(iAnimalOriginCountry).pCode, _
                                        .dierGeboortedatum = String.Format("{0:dd-MM-yyyy}", iDateBirth), _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensImportResponse.Length = 0 Then Throw New Exception("No 'diergegevensImportResponse' available")

                ' Add success indicator
                If data.diergegevensImportResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensImportResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensImportResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensImportResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensImportResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensImportResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensImportResponse(0).meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records a dood notification for one animal, with the date in doodDatum as dd-MM-yyyy. As
        ''' in the birth method, the date sits in the animal entry rather than in a transport block.
        ''' Reply handling matches the other recording methods.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenDoodMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenDoodMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenDoodMeldingResponseType _
                    = service.vastleggenDoodMelding(New ref.nl.minlnv.meldingen.v3.vastleggenDoodMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .diergegevensDoodRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergegevensDoodRequestType() _
                                    With {
                                        .selDierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .selDierLevensnummer = iAnimalNumber, _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode, _
                                        .doodDatum = String.Format("{0:dd-MM-yyyy}", iDate)
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensDoodResponse.Length = 0 Then Throw New Exception("No 'diergegevensDoodResponse' available")

                ' Add success indicator
                If data.diergegevensDoodResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensDoodResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensDoodResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensDoodResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensDoodResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensDoodResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensDoodResponse(0).meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records an afvoer notification. The date, and the destination unit as integer text if
        ''' given, go into transportAfvoerGegevens. The animal goes in diergegevensSelRequest, and
        ''' the reply is read from diergegevensSelResponse.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenAfvoerMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitDestination As Integer?, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenAfvoerMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenAfvoerMeldingResponseType _
                    = service.vastleggenAfvoerMelding(New ref.nl.minlnv.meldingen.v3.vastleggenAfvoerMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .transportAfvoerGegevens = New ref.nl.minlnv.meldingen.v3.transportAfvoerGegevensType() _
                            With {
                                .afvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate), _
                                .meldingeenheidBestemming = If(iReportUnitDestination.HasValue, iReportUnitDestination.Value.ToString, Nothing)
                            },
                            .diergegevensSelRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergegevensSelRequestType() _
                                    With {
                                        .selDierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .selDierLevensnummer = iAnimalNumber, _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensSelResponse.Length = 0 Then Throw New Exception("No 'diergegevensSelResponse' available")

                ' Add success indicator
                If data.diergegevensSelResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensSelResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensSelResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensSelResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensSelResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensSelResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensSelResponse(0).meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Records an export notification. The date is sent in the afvoerdatum field of
        ''' transportExportGegevens, and the animal in diergegevensExportRequest. Reply handling
        ''' matches the other recording methods.
        ''' </summary>
        Public Overridable Function mExecuteVastleggenExportMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitDestination As Integer?, iAction As NEnums.EAction) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteVastleggenExportMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.vastleggenExportMeldingResponseType _
                    = service.vastleggenExportMelding(New ref.nl.minlnv.meldingen.v3.vastleggenExportMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .actie = mGetCode(Of NEnums.EAction)(iAction).pCode, _
                            .herstelIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode, _
                            .transportExportGegevens = New ref.nl.minlnv.meldingen.v3.transportExportGegevensType() _
                                With {
                                    .afvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate)
                                },
                            .diergegevensExportRequest = {
                                New ref.nl.minlnv.meldingen.v3.diergegevensExportRequestType() _
                                    With {
                                        .selDierLandcode = mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode, _
                                        .selDierLevensnummer = iAnimalNumber, _
                                        .dierSoort = mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
                                    }
                            }
                        })

                ' Check response
                If data.diergegevensExportResponse.Length = 0 Then Throw New Exception("No 'diergegevensExportResponse' available")

                ' Add success indicator
                If data.diergegevensExportResponse(0).verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.diergegevensExportResponse(0).verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.diergegevensExportResponse(0).verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.diergegevensExportResponse(0).verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.diergegevensExportResponse(0).verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.diergegevensExportResponse(0).verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.diergegevensExportResponse(0).meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Withdraws an earlier notification by its number. This reply has no per-animal list, so
        ''' the check is on verwerkingsresultaat itself; a missing one is raised and returned as N.
        ''' The notification number returned is the one in the reply.
        ''' </summary>
        Public Overridable Function mExecuteIntrekkenMelding(iRequestID As String, iReportNumber As String) As Models.ProcessingResult Implements Interfaces.IMeldingen.mExecuteIntrekkenMelding

            Dim result As New Models.ProcessingResult

            Try

                ' Establish connection
                Dim service = mGetConnection()

                ' Send request
                Dim data As ref.nl.minlnv.meldingen.v3.intrekkenMeldingResponseType _
                    = service.intrekkenMelding(New ref.nl.minlnv.meldingen.v3.intrekkenMeldingRequestType() _
                        With {
                            .requestID = iRequestID, _
                            .relatienummerHouder = _relationNumber, _
                            .meldingeenheid = _ubnNumber, _
                            .meldingnummer = iReportNumber
                        })

                ' Check response
                If data.verwerkingsresultaat Is Nothing Then Throw New Exception("No 'verwerkingsresultaat' available")

                ' Add success indicator
                If data.verwerkingsresultaat.succesIndicator IsNot Nothing Then
                    result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(data.verwerkingsresultaat.succesIndicator)
                End If

                ' Add error code
                result.pErrorCode = data.verwerkingsresultaat.foutcode

                ' Add error indicator type
                If data.verwerkingsresultaat.soortFoutIndicator IsNot Nothing Then
                    result.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(data.verwerkingsresultaat.soortFoutIndicator)
                End If

                ' Add error message
                result.pErrorMessage = data.verwerkingsresultaat.foutmelding

                ' Add report number
                result.pReportNumber = data.meldingnummer

            Catch ex As Exception

                mLog(ex)

                result.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
                result.pException = ex

            End Try

            Return result

        End Function

#End Region

        ''' <summary>
        ''' Probes the service with one general query for a fixed animal and period. It reports
        ''' availability only when the reply carries error code IRD-00187, the code the generic
        ''' query treats as EMPTY. Any other code, or a call that failed inside the query method and
        ''' so left pErrorCode unset, raises the exception here. The empty catch swallows it and the
        ''' method returns False.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean

            Dim result As Boolean = False

            Try

                ' Request notifications
                Dim data As Models.ProcessingResult =
                    mExecuteRaadplegenMeldingenAlg(Date.Now.ToString, New DateTime(2015, 1, 1), New DateTime(2015, 12, 31), "NL", "655675802", "1", "DOO")

                ' Check response
                If data Is Nothing OrElse data.pErrorCode <> "IRD-00187" Then Throw New Exception("Service response invalid")

                result = True

            Catch ex As Exception

            End Try

            Return result

        End Function

        ''' <summary>
        ''' Every request method gets its client here, so the token current at that moment is
        ''' applied before each request; sibling clients are not affected.
        ''' </summary>
        Protected Overrides Function mGetConnection() As Clients.MeldingenV3

            ' Establish connection
            Dim service = MyBase.mGetConnection()
            service.mSetToken(_token)

            ' Return service
            Return service

        End Function

#Region " Other serviceclasses "

        ''' <summary>
        ''' The MachtigingenV3 client is created on first use and then reused, so later changes to
        ''' relation or URL do not reach it. Its URL swaps "MeldingenV3" for "MachtigingenV3", like
        ''' the other sibling URLs. A URL without that text is used unchanged.
        ''' </summary>
        Protected Friend Overridable Function mGetRelationDetails(iUbnNumber As String) As Models.RelationDetails Implements Interfaces.IMeldingen.mGetRelationDetails

            Dim result As Models.RelationDetails = Nothing

            ' Creating the client needs _url to be set already, because Replace is called on it
            ' below.
            If _machtigingWS Is Nothing Then

                ' Init machtigingenservice
                _machtigingWS = New MachtigingenV3

                ' Set relation
                _machtigingWS.mSetRelation(_relationNumber, _ubnNumber)

                ' Set token
                _machtigingWS.mSetToken(_token)

                ' Init service
                _machtigingWS.mSetUrl(_url.Replace("MeldingenV3", "MachtigingenV3"))
            End If

            ' Request relation data
            Dim relationDetailList As Models.RelationDetailList = _machtigingWS.mGetRelationDetails(iUbnNumber)

            ' Check response
            If relationDetailList.pState.Equals(NCommon.NEnums.EResponseState.SUCCESS) AndAlso relationDetailList.Any Then

                ' Add data
                result = relationDetailList.First

            End If

            ' Returns Nothing when the lookup state is not SUCCESS or the list is empty; when
            ' several entries come back, only the first is returned.
            Return result

        End Function

        ''' <summary>
        ''' Builds the animal-detail client once, then queries it for the notification's tag country
        ''' and tag number, together with _animalGroup as read on this call. The notification must
        ''' carry a pAnimalTagCountry with an enum value, because pEnum.Value is read directly.
        ''' </summary>
        Protected Overridable Function mGetAnimalDetails(iAnimalNotification As Models.AnimalNotification) As Models.AnimalDetails Implements Interfaces.IMeldingen.mGetAnimalDetails

            ' Init dierdetails-service if not yet created
            If _dierdetailsWS Is Nothing Then

                ' Init dierenservice
                _dierdetailsWS = New DierenV3

                ' Set relation
                _dierdetailsWS.mSetRelation(_relationNumber, _ubnNumber)

                ' Set token
                _dierdetailsWS.mSetToken(_token)

                ' Init service
                _dierdetailsWS.mSetUrl(_url.Replace("MeldingenV3", "DierenV3"))

            End If

            'Vul dierdetails in
            Return _dierdetailsWS.mRaadplegenDierDetails(_animalGroup, iAnimalNotification.pAnimalTagCountry.pEnum.Value, iAnimalNotification.pAnimalTagNumber, True, False, False, False, 5)

        End Function

        ''' <summary>
        ''' Returns the reporting unit of the whereabouts record that follows this UBN's arrival
        ''' record for the given date. SkipWhile drops records in list order until it reaches one
        ''' whose arrival date equals iNotificationDate and whose reporting unit equals _ubnNumber.
        ''' Example: with [A, B (this UBN, arrival on the date), C (unit Y)] the result is Y. No
        ''' match, or a match that is the last record, returns Nothing.
        ''' </summary>
        Protected Overridable Function mGetArrivalRelation(iNotificationDate As DateTime, iAnimalWhereAbout As IList(Of Models.AnimalWhereAbout)) As Object
            Dim arrivalRelationNumber As Object = Nothing
            If iAnimalWhereAbout IsNot Nothing Then
                ' The predicate returns True to keep skipping. Records without an arrival date are
                ' always skipped, and DateTime equality includes the time of day, so values with
                ' different times never match.
                Dim iNextRecord = iAnimalWhereAbout.SkipWhile(Function(iRecord)
                                                                  If Not iRecord.pArrivalDateReportingUnit Is Nothing Then
                                                                      ' The UBN is compared here with the VB = operator,
                                                                      ' unlike the explicit case-insensitive comparison in
                                                                      ' mRelationEquals.
                                                                      Return Not (iRecord.pArrivalDateReportingUnit.Value = iNotificationDate) OrElse Not iRecord.pReportingUnit = _ubnNumber
                                                                  Else
                                                                      Return True
                                                                  End If
                                                              End Function)
                Dim vWhereAbout As Models.AnimalWhereAbout = Nothing
                ' Any guards against an empty sequence. Skip(1) then steps past the matched
                ' record, and FirstOrDefault yields Nothing when the match was the last record.
                If iNextRecord.Any Then
                    vWhereAbout = iNextRecord.Skip(1).FirstOrDefault
                End If
                If vWhereAbout IsNot Nothing Then
                    arrivalRelationNumber = vWhereAbout.pReportingUnit
                End If
            End If
            ' Typed As Object, so callers receive the pReportingUnit value or Nothing.
            Return arrivalRelationNumber
        End Function

        ''' <summary>
        ''' Mirrors mGetArrivalRelation, but on the reversed list and with removal dates. It finds
        ''' this UBN's removal record for the date and returns the reporting unit of the record just
        ''' before it in the original order. Example: [P (unit X), Q (this UBN, removal on the
        ''' date), R] reversed is [R, Q, P]; the match is Q and the result is X.
        ''' </summary>
        Protected Overridable Function mGetRemovalRelation(iNotificationDate As DateTime, iAnimalWhereAbout As IList(Of Models.AnimalWhereAbout)) As Object
            Dim removalRelationNumber As Object = Nothing
            If iAnimalWhereAbout IsNot Nothing Then
                ' With the parameter typed as IList, Reverse binds to the LINQ extension, which
                ' yields a reversed sequence without changing the caller's list.
                Dim iNextRecord = iAnimalWhereAbout.Reverse.SkipWhile(Function(iRecord)

                                                                          If Not iRecord.pRemovalDateReportingUnit Is Nothing Then

                                                                              Return Not (iRecord.pRemovalDateReportingUnit.Value = iNotificationDate) OrElse Not (iRecord.pReportingUnit = _ubnNumber)
                                                                          Else

                                                                              Return True

                                                                          End If
                                                                      End Function)
                Dim vWhereAbout As Models.AnimalWhereAbout = Nothing
                If iNextRecord.Any Then
                    vWhereAbout = iNextRecord.Skip(1).FirstOrDefault
                End If
                If vWhereAbout IsNot Nothing Then
                    removalRelationNumber = vWhereAbout.pReportingUnit
                End If
            End If
            Return removalRelationNumber
        End Function

        ''' <summary>
        ''' Compares case-insensitively with the invariant culture, so "abc" matches "ABC". Two
        ''' Nothing values are equal, but Nothing and an empty string are not.
        ''' </summary>
        Protected Friend Function mRelationEquals(iUbnNumber As String) As Boolean Implements Interfaces.IMeldingen.mRelationEquals

            ' Return match
            Return String.Equals(iUbnNumber, _ubnNumber, StringComparison.InvariantCultureIgnoreCase)

        End Function

#End Region

#Region " Private methods "

        ''' <summary>
        ''' Maps every field of verwerkingsresultaat directly. A Nothing argument throws here, and
        ''' the generic query's catch turns that into FAILED.
        ''' </summary>
        Private Function mGetProcessingResult(iVerwerkingsresultaat As ref.nl.minlnv.meldingen.v3.verwerkingsresultaatType) As Models.ProcessingResult
            Return New Models.ProcessingResult() With
            {
                .pErrorCode = iVerwerkingsresultaat.foutcode,
                .pErrorMessage = iVerwerkingsresultaat.foutmelding,
                .pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(iVerwerkingsresultaat.soortFoutIndicator),
                .pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(iVerwerkingsresultaat.succesIndicator)
            }
        End Function

        ''' <summary>
        ''' Creates one TAnimalNotification per reply record, in reply order; a Nothing array yields
        ''' an empty list. The notification status is the one that was requested, not a value read
        ''' from the record. Coded fields from the record go through mGetCode; the other fields are
        ''' copied as they are.
        ''' </summary>
        Private Function mConvertToAnimalNotifications(Of TAnimalNotification As {New, Models.AnimalNotification})(iAnimalNotifications As ref.nl.minlnv.meldingen.v3.meldinggegevensType(), iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus) As IList(Of TAnimalNotification)
            Dim notifications As IList(Of TAnimalNotification) = New List(Of TAnimalNotification)
            If iAnimalNotifications IsNot Nothing Then
                For Each NotificationRecord As ref.nl.minlnv.meldingen.v3.meldinggegevensType In iAnimalNotifications

                    Dim NotificationResultRecord As TAnimalNotification = New TAnimalNotification()

                    NotificationResultRecord.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(NotificationRecord.diersoort)
                    NotificationResultRecord.pMessageType = mGetCode(Of NEnums.EMessageType)(NotificationRecord.berichttype)
                    NotificationResultRecord.pNotificationNumber = NotificationRecord.meldingnummer
                    NotificationResultRecord.pNotificationDate = NotificationRecord.gebeurtenisdatum
                    NotificationResultRecord.pNotificationStatus = mGetCode(Of NEnums.ENotificationStatus)(iNotificationStatus)
                    NotificationResultRecord.pNameSecondParty = NotificationRecord.naamMeTweedePartij
                    NotificationResultRecord.pUbnSecondParty = NotificationRecord.meldingeenheidTweedePartij
                    NotificationResultRecord.pAnimalTagCountry = mGetCode(Of NEnums.ECountry)(NotificationRecord.dierLandcode)
                    NotificationResultRecord.pAnimalTagNumber = NotificationRecord.dierLevensnummer
                    ' transportnummer is used only when transportnummerSpecified is True.
                    ' Otherwise 0 is stored, so a missing number and a real 0 look the same.
                    NotificationResultRecord.pTransportNumber = If(NotificationRecord.transportnummerSpecified, NotificationRecord.transportnummer, 0D)
                    NotificationResultRecord.pTransportLicencePlate = NotificationRecord.transKenteken
                    NotificationResultRecord.pRestoreIndicator = mGetCode(Of NEnums.EYesNo)(NotificationRecord.herstelIndicator)
                    NotificationResultRecord.pMissingBirthNotification = mGetCode(Of NEnums.EYesNo)(NotificationRecord.indOntbrekendeGeboortemelding)
                    NotificationResultRecord.pRecoverabilities = mGetCode(Of NEnums.ERecoverabilities)(NotificationRecord.indHerstelMogelijkheden)
                    NotificationResultRecord.pRetractable = mGetCode(Of NEnums.EYesNo)(NotificationRecord.indIntrekbaar)

                    notifications.Add(NotificationResultRecord)

                Next
            End If

            Return notifications
        End Function

#End Region

    End Class

End Namespace
