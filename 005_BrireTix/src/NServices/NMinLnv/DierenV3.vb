' Looks up one animal by country and tag number through a web service and maps the reply onto an
' AnimalDetails model, including whereabouts, flags, offspring and export-dignity remarks. Callers
' set the URL and token, and optionally the holder relation and reporting unit, before mInit.
' mInit also sets up a ReferentieV3 codelist loader whose URL is derived from this service's URL.
' mRaadplegenDierDetails builds the request, sends it over a connection that receives the token on
' every retrieval, turns the processing result into a response state, fills the model through the
' private mapping helpers and then adds locally derived export remarks. On a FAILED state it may
' call itself again, counting attempts in an instance field, and mIsAvailable runs the same lookup
' with a fixed cattle tag as a health check.
Imports System.Globalization
Imports BRIGHT_Framework_Lib_Log
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NExceptions
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.NServices.NMinLnv.NServices

Namespace NServices.NMinLnv
    Public Class DierenV3
        Inherits ServiceReference(Of NServices.DierenV3)
        'Plaats services Token hier en kan dit ook direct doorgeven aan referentie lyn
        Private _url As String
        ''' <summary>
        ''' Passed to the reference service in mInit and to every connection returned by
        ''' mGetConnection, so a token change after mInit reaches only this service's calls and not
        ''' the reference loader.
        ''' </summary>
        Private _token As String
        ''' <summary>
        ''' Sent as the holder relation only when both this and _ubnNumber are non-empty, because
        ''' the request check requires both values together.
        ''' </summary>
        Private _relationNumber As String
        ''' <summary>
        ''' Besides being sent with the request, this reporting unit decides which whereabout
        ''' mExtraExportDignitiesBright inspects when it adds the BS_7 remark.
        ''' </summary>
        Private _ubnNumber As String


        ''' <summary>
        ''' Counts retries of mRaadplegenDierDetails. It lives on the instance rather than in the
        ''' call, so every lookup on the same object shares it, and it is reset to 0 only once a
        ''' lookup ends.
        ''' </summary>
        Private _triesRaadplegen As Integer = 0

        Public Sub New()
        End Sub

        Public Overrides Sub mInit()
            ' The reference client is installed as the codelist loader before the base
            ' initialisation runs, and its own URL and token are set only after that.
            Dim RefCalls = New ReferentieV3
            MyBase.mSetCodelistLoader(RefCalls)
            MyBase.mInit()
            ' The reference service URL is derived from this one by replacing "DierenV3" with
            ' "ReferentieV3". mSetUrl and mSetToken must therefore be called before mInit; a null
            ' _url throws here.
            RefCalls.mSetUrl(_url.Replace("DierenV3", "ReferentieV3"))
            RefCalls.mSetToken(_token)
            RefCalls.mInit()
        End Sub

        Public Overridable Sub mSetToken(iToken As String)
            _token = iToken
        End Sub

        Public Overrides Sub mSetUrl(iUrl As String)
            MyBase.mSetUrl(iUrl)
            _url = iUrl
        End Sub

        ''' <summary>
        ''' Both values are stored as given. They are only used when both are non-empty, so passing
        ''' Nothing for either one turns off the holder filter on requests.
        ''' </summary>
        Public Overridable Sub mSetRelation(iRelationNumber As String, iUbnNumber As String)
            _relationNumber = iRelationNumber
            _ubnNumber = iUbnNumber
        End Sub

        ''' <summary>
        ''' Raadplegen dier details
        ''' </summary>
        Public Overridable Function mRaadplegenDierDetails(iAnimalGroup As NEnums.EAnimalGroup, iAnimalCountry As ECountry, iDierLevensnumer As String, Optional iWhereAboutsYN As Boolean = True, Optional iExportDignity As Boolean = True, Optional iFlags As Boolean = True, Optional iOffspings As Boolean = False, Optional iMaxTries As Integer = 0) As AnimalDetails
            ' This default answer is what the catch blocks fill if an exception occurs before the
            ' answer is rebuilt after the service call.
            Dim iAnswer = New AnimalDetails

            ' The loader is told the requested animal group before any codes in the response are
            ' mapped. The loader is only a ReferentieV3 after mInit has run.
            If TypeOf pCodelistLoader Is ReferentieV3 Then
                CType(pCodelistLoader, ReferentieV3).mSetAnimalGroup(iAnimalGroup)
            End If

            Try
                Dim iAnimalRequest = New ref.nl.minlnv.dieren.v3.dierDetailsRequestType
                ' The request ID is simply the current local time formatted with the current
                ' culture, so two calls within the same second send the same ID.
                iAnimalRequest.requestID = DateTime.Now.ToString
                iAnimalRequest.selDierSoort = iAnimalGroup
                iAnimalRequest.selDierLandcode = NHelpers.Enum.mGetName(iAnimalCountry)
                iAnimalRequest.selDierLevensnummer = iDierLevensnumer
                iAnimalRequest.indVerblijfplaatsen = If(iWhereAboutsYN, "J", "N")
                iAnimalRequest.indVlaggen = If(iFlags, "J", "N")
                iAnimalRequest.indNakomelingen = If(iOffspings, "J", "N")
                ' Export dignity uses the codes EXP or AAN rather than the J/N flags used by the
                ' other indicators.
                iAnimalRequest.indExportwaardigheid = If(iExportDignity, "EXP", "AAN")

                'TmpCode om invalide responses vanuit Livenummer te detecteren
                Try
                    Dim iTmpLivenummer As Long
                    ' Long.Parse rejects null, empty, non-digit and out-of-range input;
                    ' surrounding whitespace and a leading sign are still accepted. A value such
                    ' as "NL123" therefore ends up as NotFoundException, which the catch below
                    ' turns into FAILED, so it also qualifies for a retry.
                    iTmpLivenummer = Long.Parse(iAnimalRequest.selDierLevensnummer)
                Catch ex As Exception
                    Throw New NotFoundException("Ongeldige dier, niet gevonden")
                End Try

                If Not String.IsNullOrEmpty(_relationNumber) AndAlso Not String.IsNullOrEmpty(_ubnNumber) Then
                    iAnimalRequest.selRelatienummerHouder = _relationNumber
                    iAnimalRequest.selMeldingeenheid = _ubnNumber
                End If


                ' Any exception from the call, including a fault reply from the service, reaches
                ' the general catch and yields CONNECTION_ERROR, and that state is never retried.
                Dim iResult As ref.nl.minlnv.dieren.v3.dierDetailsResponseType = mGetConnection.raadplegenDierDetails(iAnimalRequest)

                iAnswer = New AnimalDetails

                iAnswer.pSelRelationNumberHolder = iResult.selRelatienummerHouder
                iAnswer.pSelReportingUnit = iResult.selMeldingeenheid
                iAnswer.pSelAnimalCountryCode = mGetCode(Of ECountry)(iResult.selDierLandcode)
                iAnswer.pSelAnimalTagNumber = iResult.selDierLevensnummer
                iAnswer.pSelAnimalTagWorkNumber = iResult.selDierWerknummer
                iAnswer.pSelAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(iResult.selDierSoort)

                iAnswer.pIndFlags = mGetCode(Of EYesNo)(iResult.indVlaggen)
                iAnswer.pIndAnimalWereAbouts = mGetCode(Of EYesNo)(iResult.indVerblijfplaatsen)
                iAnswer.pIndOffSpring = mGetCode(Of EYesNo)(iResult.indNakomelingen)
                iAnswer.pIndExportDignity = mGetCode(Of EExportDignity)(iResult.indExportwaardigheid)

                ' The outcome is taken from the service's processing result. When the indicator is
                ' not Yes or no details come back, error code IRD-00192 gives FAILED, which can be
                ' retried; any other code gives CONNECTION_ERROR and is logged.
                iAnswer.pProcessingResult = mGetProcessingResult(iResult.verwerkingsresultaat)
                If (iAnswer.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.Yes OrElse iResult.dierDetails Is Nothing) AndAlso
                   (iAnswer.pProcessingResult.pErrorCode = "IRD-00192") Then
                    iAnswer.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                End If
                If (iAnswer.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.Yes OrElse iResult.dierDetails Is Nothing) AndAlso
             (iAnswer.pProcessingResult.pErrorCode <> "IRD-00192") Then
                    iAnswer.pState = mGetCode(Of EResponseState)(EResponseState.CONNECTION_ERROR)
                    Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Error, iAnswer.pProcessingResult.pErrorCode & ": " & iAnswer.pProcessingResult.pErrorMessage)
                End If

                ' When details are present, the state is set to OK at the end of this block,
                ' replacing any state set above. The lookup is therefore reported as OK whenever
                ' details are returned.
                If Not iResult.dierDetails Is Nothing Then
                    iAnswer.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(iResult.dierDetails.dierSoort)
                    iAnswer.pAnimalCategory = mGetCode(Of NEnums.EAnimalCategory)(iResult.dierDetails.dierCategorie)

                    iAnswer.pAnimalTagCountry = mGetCode(Of ECountry)(iResult.dierDetails.dierLandcode)
                    iAnswer.pAnimalTagNumber = iResult.dierDetails.dierLevensnummer
                    iAnswer.pAnimalTagWorkNumber = iResult.dierDetails.dierWerknummer

                    ' Each date goes through mConvertDateTime. A value with an unexpected format
                    ' throws FormatException, which the general catch turns into CONNECTION_ERROR
                    ' for the whole lookup.
                    iAnswer.pAnimalBirthDate = mConvertDateTime(iResult.dierDetails.geboorteDatum)
                    iAnswer.pAnimalImportDate = mConvertDateTime(iResult.dierDetails.importDatum)

                    iAnswer.pAnimalHairColor = mGetCode(Of EHairColor)(iResult.dierDetails.dierHaarkleur)
                    iAnswer.pAnimalGender = mGetCode(Of EGender)(iResult.dierDetails.dierGeslacht)

                    iAnswer.pAnimalOriginalIdentification = iResult.dierDetails.dierOorspronkelijkeIdentificatie
                    iAnswer.pAnimalOriginCountry = mGetCode(Of ECountry)(iResult.dierDetails.dierHerkomstLandcode)
                    iAnswer.pAnimalCountryOfOrigin = mGetCode(Of ECountry)(iResult.dierDetails.dierOorsprongLandcode)

                    iAnswer.pAnimalPremiumStatus = mGetCode(Of EPremiumApp)(iResult.dierDetails.dierPremiestatus)

                    iAnswer.pAnimalEndDate = mConvertDateTime(iResult.dierDetails.dierEinddatum)
                    iAnswer.pAnimalEndReason = mGetCode(Of EDeadReason)(iResult.dierDetails.dierRedenEinde)

                    iAnswer.pMotherTagCountry = mGetCode(Of ECountry)(iResult.dierDetails.moederLandcode)
                    iAnswer.pMotherTagNumber = iResult.dierDetails.moederLevensnummer
                    iAnswer.pMotherTagWorkNumber = iResult.dierDetails.moederWerknummer

                    iAnswer.pMotherBirthDate = mConvertDateTime(iResult.dierDetails.moederGeboorteDatum)
                    iAnswer.pMotherGender = mGetCode(Of EGender)(iResult.dierDetails.moederGeslacht)
                    iAnswer.pMotherHairColor = mGetCode(Of EHairColor)(iResult.dierDetails.moederHaarkleur)

                    iAnswer.pTemporaryTagCountry = mGetCode(Of ECountry)(iResult.dierDetails.dierTijdelijkLandcode)
                    iAnswer.pTemporaryTagNumber = iResult.dierDetails.dierTijdelijkLevensnummer
                    iAnswer.pTemporaryTagWorkNumber = iResult.dierDetails.dierTijdelijkWerknummer

                    iAnswer.pReplacementTagCountry = mGetCode(Of ECountry)(iResult.dierDetails.dierVervangenLandcode)
                    iAnswer.pReplacementTagNumber = iResult.dierDetails.dierVervangenLevensnummer
                    iAnswer.pReplacementTagWorkNumber = iResult.dierDetails.dierVervangenWerknummer

                    iAnswer.pAliasTagCountry = mGetCode(Of ECountry)(iResult.dierDetails.dierAliasLandcode)
                    iAnswer.pAliasTagNumber = iResult.dierDetails.dierAliasLevensnummer
                    iAnswer.pAliasTagWorkNumber = iResult.dierDetails.dierAliasWerknummer

                    ' The same last-change date is stored in one of two properties. It goes to the
                    ' import-mutation date when the animal has an import date, and otherwise to
                    ' the birth-mutation date, so exactly one of them is set.
                    If iResult.dierDetails.importDatum Is Nothing Then
                        iAnswer.pLastAnimalBirthMutationDate = mConvertDateTime(iResult.dierDetails.datumLaatsteMutatieDierkenmerken)
                    Else
                        iAnswer.pLastAnimalImportMutationDate = mConvertDateTime(iResult.dierDetails.datumLaatsteMutatieDierkenmerken)
                    End If


                    If Not iResult.dierDetailsVerblijfplaatsen Is Nothing AndAlso iResult.dierDetailsVerblijfplaatsen.Count > 0 Then
                        ' Service order is kept and numbered from 1 by mGetAnimalWhereAbouts.
                        ' mExtraExportDignitiesBright sorts on that index in both directions.
                        iAnswer.pAnimalWhereAbouts = mGetAnimalWhereAbouts(iResult.dierDetailsVerblijfplaatsen)
                    Else
                        ' An empty list is stored instead of Nothing because
                        ' mExtraExportDignitiesBright enumerates pAnimalWhereAbouts without a null
                        ' check.
                        iAnswer.pAnimalWhereAbouts = New List(Of AnimalWhereAbout)
                    End If

                    If Not iResult.dierVlaggen Is Nothing AndAlso iResult.dierVlaggen.Count > 0 Then
                        ' Flags, offspring and service remarks stay Nothing when the reply has
                        ' none. Only the remark list is set to an empty list below.
                        iAnswer.pAnimalFlags = mGetAnimalFlags(iResult.dierVlaggen)
                    End If

                    If Not iResult.dierNakomelingen Is Nothing AndAlso iResult.dierNakomelingen.Count > 0 Then
                        iAnswer.pOffsprings = mGetOffspings(iResult.dierNakomelingen)
                    End If

                    If Not iResult.opmerkingenExportwaardigheid Is Nothing AndAlso iResult.opmerkingenExportwaardigheid.Count > 0 Then
                        iAnswer.pRemarksExportDignity = mGetRemarksExportDignity(iResult.opmerkingenExportwaardigheid)
                    End If

                    'Fix om de standaard AP waardigheid methodes van MinLNV te omzeilen om het gewenste resultaat te krijgen
                    If iAnswer.pRemarksExportDignity Is Nothing Then
                        iAnswer.pRemarksExportDignity = New List(Of RemarkExportDignity)
                    End If
                    mExtraExportDignitiesBright(iAnswer)

                    iAnswer.pState = mGetCode(Of EResponseState)(EResponseState.OK)
                End If

            Catch ex As NotFoundException
                ' FAILED here comes from the tag-number parse check. Unlike connection errors,
                ' this case is not logged.
                iAnswer.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                iAnswer.pException = ex
            Catch ex As Exception
                mLog(ex)

                iAnswer.pState = mGetCode(Of EResponseState)(EResponseState.CONNECTION_ERROR)
                iAnswer.pException = ex
            End Try

            'Raadplegen levert periodiek foutmelding. Na een aantal keer proberen lukt het vervolgens.
            'Deze fout is al enige tijd bekend, maar nog niet gefixt. Zou mooi zijn als we dit zelf even opvangen.
            If iAnswer.pState.pEnum.Value = EResponseState.FAILED AndAlso
                iMaxTries > 0 AndAlso
                _triesRaadplegen < iMaxTries Then

                _triesRaadplegen += 1
                iAnswer = mRaadplegenDierDetails(iAnimalGroup, iAnimalCountry, iDierLevensnumer, iWhereAboutsYN, iExportDignity, iFlags, iOffspings, iMaxTries)
            End If
            ' The counter is cleared on any non-FAILED result, so the next lookup starts with the
            ' full iMaxTries budget.
            If iAnswer.pState.pEnum.Value <> EResponseState.FAILED OrElse
               _triesRaadplegen = iMaxTries Then
                _triesRaadplegen = 0
            End If



            Return iAnswer
        End Function

        Public Overrides Function mIsAvailable() As Boolean
            Dim iAvailable As Boolean = False
            Try
                ' The default iMaxTries of 0 means the health check never retries. Anything other
                ' than OK, including FAILED, counts as unavailable. The check also sends the
                ' holder relation if one has been set.
                If mRaadplegenDierDetails(NEnums.EAnimalGroup.CATTLE, ECountry.NL, "875766047").pState.pEnum.Value <> EResponseState.OK Then
                    Throw New Exception("Service response invalid")
                End If
                iAvailable = True
            Catch e As Exception

            End Try

            Return iAvailable
        End Function

        Protected Overrides Function mGetConnection() As NServices.DierenV3
            ' The token is applied to every connection the base class returns, not once at set-up,
            ' so a later mSetToken call affects the next request.
            Dim iConn As NServices.DierenV3 = MyBase.mGetConnection()
            iConn.mSetToken(_token)
            Return iConn
        End Function

        Protected Overridable Function mConvertDateTime(iStrDateTime As String) As Date?
            'Format specifieer van MinLNV is "dd-MM-yyyy" (10 characters) en "dd-MM-yyyy HH:mm:ss" (19)
            Dim iDateTIme As Date? = Nothing
            ' The branch depends on length only: exactly 10 characters uses the date-only pattern,
            ' and anything longer uses the date-time pattern. Null or shorter input returns
            ' Nothing, and input of the right length that does not match its pattern throws
            ' FormatException.
            If Not iStrDateTime Is Nothing AndAlso iStrDateTime.Length = 10 Then
                iDateTIme = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy", CultureInfo.CurrentCulture.DateTimeFormat)
            End If
            If Not iStrDateTime Is Nothing AndAlso iStrDateTime.Length > 10 Then
                iDateTIme = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", CultureInfo.CurrentCulture.DateTimeFormat)
            End If
            Return iDateTIme
        End Function

        ''' <summary>
        ''' The service's error code and message are copied as-is. The text fields are never
        ''' converted, so callers compare the raw code, as the IRD-00192 check does.
        ''' </summary>
        Private Function mGetProcessingResult(iVerwerkingsresultaat As ref.nl.minlnv.dieren.v3.verwerkingsresultaatType) As ProcessingResult
            Dim iProcessingResult As ProcessingResult = New ProcessingResult

            iProcessingResult.pErrorCode = iVerwerkingsresultaat.foutcode
            iProcessingResult.pErrorMessage = iVerwerkingsresultaat.foutmelding

            iProcessingResult.pErrorIndicatorType = mGetCode(Of EErrorType)(iVerwerkingsresultaat.soortFoutIndicator)
            iProcessingResult.pSuccesIndicator = mGetCode(Of EYesNo)(iVerwerkingsresultaat.succesIndicator)

            Return iProcessingResult

        End Function

        Private Function mGetAnimalWhereAbouts(iDierDetailsVerblijfplaatsen() As ref.nl.minlnv.dieren.v3.dierDetailsVerblijfplaatsenType) As IList(Of AnimalWhereAbout)
            Dim iAnimalWhereAbouts As IList(Of AnimalWhereAbout) = New List(Of AnimalWhereAbout)

            ' The index is 1-based and follows the order of the service array.
            ' mExtraExportDignitiesBright depends on it for the order in which it walks the
            ' whereabouts.
            Dim iIndex As Integer = 1

            For Each whereAbout In iDierDetailsVerblijfplaatsen
                Dim iAnimalWhereAbout As New AnimalWhereAbout
                iAnimalWhereAbout.pIndex = iIndex
                iAnimalWhereAbout.pReportingUnit = whereAbout.meldingeenheid
                iAnimalWhereAbout.pBusinessEstablishmentType = mGetCode(Of ECompanyType)(whereAbout.typeBedrijfsvestiging)
                iAnimalWhereAbout.pArrivalDateReportingUnit = mConvertDateTime(whereAbout.aanvoerDatumME)
                iAnimalWhereAbout.pRemovalDateReportingUnit = mConvertDateTime(whereAbout.afvoerDatumME)
                iAnimalWhereAbout.pAddressDescriptionReportingUnit = whereAbout.adresOmsME
                iAnimalWhereAbout.pZipCodeDescriptionReportingUnit = whereAbout.postcodeOmsME
                iAnimalWhereAbout.pCityReportingUnit = whereAbout.woonplaatsME
                iAnimalWhereAbout.pPhoneReportingUnit = whereAbout.telefoonME
                iAnimalWhereAbouts.Add(iAnimalWhereAbout)
                iIndex += 1
            Next

            Return iAnimalWhereAbouts
        End Function

        Private Function mGetAnimalFlags(iDierDetailVlaggenType() As ref.nl.minlnv.dieren.v3.dierDetailsVlaggenType) As IList(Of AnimalFlag)
            Dim iAnimalFlags As New List(Of AnimalFlag)

            ' Each flag field is copied only when present, so missing values leave the AnimalFlag
            ' defaults in place. The output has exactly one entry for each input flag.
            For Each iFlag In iDierDetailVlaggenType
                Dim iAnimalFlag As AnimalFlag = New AnimalFlag
                If Not iFlag.vlagsoort Is Nothing Then
                    iAnimalFlag.pFlagType = iFlag.vlagsoort
                End If

                If Not iFlag.maatregelCode Is Nothing Then
                    iAnimalFlag.pDispositionCode = mGetCode(Of EMeasureCode)(iFlag.maatregelCode)
                End If

                If Not iFlag.maatregel Is Nothing Then
                    iAnimalFlag.pDisposition = iFlag.maatregel
                End If

                If Not iFlag.datumIngang Is Nothing Then
                    iAnimalFlag.pDateStart = mConvertDateTime(iFlag.datumIngang)
                End If

                If Not iFlag.datumEinde Is Nothing Then
                    iAnimalFlag.pDateEnd = mConvertDateTime(iFlag.datumEinde)
                End If

                iAnimalFlags.Add(iAnimalFlag)
            Next

            Return iAnimalFlags
        End Function

        Private Function mGetOffspings(iDierDetailsNakomelingenType() As ref.nl.minlnv.dieren.v3.dierDetailsNakomelingenType) As IList(Of Offspring)
            Dim iOffSprings As New List(Of Offspring)

            ' There is one Offspring for each input element in service order. Their birth dates go
            ' through the same conversion as the parent's and can throw in the same way.
            For Each iNakomeling In iDierDetailsNakomelingenType
                Dim iOffspring As New Offspring
                iOffspring.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(iNakomeling.dierSoort)
                iOffspring.pAnimalGender = mGetCode(Of EGender)(iNakomeling.dierGeslacht)
                iOffspring.pAnimalHairColor = mGetCode(Of EHairColor)(iNakomeling.dierHaarkleur)
                iOffspring.pAnimalTagCountry = mGetCode(Of ECountry)(iNakomeling.dierLandcode)
                iOffspring.pAnimalTagNumber = iNakomeling.dierLevensnummer
                iOffspring.pAnimalTagWorkNumber = iNakomeling.dierWerknummer
                iOffspring.pAnimalBirthDate = mConvertDateTime(iNakomeling.geboorteDatum)

                iOffSprings.Add(iOffspring)
            Next

            Return iOffSprings
        End Function

        Private Function mGetRemarksExportDignity(iOpmerkingenExportwaardigheid() As ref.nl.minlnv.dieren.v3.dierOpmerkingenExportwaardigheidType) As IList(Of RemarkExportDignity)
            Dim iRemarksExportDignities As New List(Of RemarkExportDignity)

            For Each iOpmerkingExportwaardigheid In iOpmerkingenExportwaardigheid
                ' Service remarks carry both an export code and a measure code. The locally added
                ' remarks below pass only an export code.
                Dim iRemarkExportDignity = mCreateRemarkExportDignity(iOpmerkingExportwaardigheid.codeExportwaardigheid, iOpmerkingExportwaardigheid.maatregelCode)
                iRemarksExportDignities.Add(iRemarkExportDignity)
            Next

            Return iRemarksExportDignities
        End Function

        ''' <summary>
        ''' Adds up to three kinds of remarks derived locally from the details already mapped: BS_3
        ''' for a whereabout pattern, one of BS_4/5/6 for an end reason, and BS_7 for the own
        ''' reporting unit. The details must already have non-null whereabout and remark lists.
        ''' </summary>
        Private Sub mExtraExportDignitiesBright(iAnimalDetails As AnimalDetails)
            Dim iIsValid As Boolean = True
            Dim iFoundBusiness As Boolean = False
            Dim iFoundParticipationBusiness As Boolean = False

            ' Whereabouts are walked from the highest index to the lowest. The check comes before
            ' the flags are set, so the VH that triggers the remark must be a third entry: for
            ' indexes 3=VH, 2=VP, 1=VH, entry 3 sets the business flag, entry 2 sets the
            ' participation flag, and entry 1 makes the sequence invalid. Entries with no company
            ' type are skipped.
            For Each iWhereabout As AnimalWhereAbout In iAnimalDetails.pAnimalWhereAbouts.OrderByDescending(Function(p) p.pIndex)
                If iWhereabout.pBusinessEstablishmentType.pHasValue Then
                    If iWhereabout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VH AndAlso iFoundBusiness AndAlso iFoundParticipationBusiness Then
                        iIsValid = False
                        Exit For
                    End If

                    If iWhereabout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VH AndAlso Not iFoundBusiness Then
                        iFoundBusiness = True
                    End If

                    If iWhereabout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VP AndAlso Not iFoundParticipationBusiness Then
                        iFoundParticipationBusiness = True
                    End If
                End If
            Next

            If iIsValid = False Then
                ' At most one BS_3 is added, because the loop stops at the first invalid match.
                Dim iRemarkExportDignity = mCreateRemarkExportDignity("BS_3", Nothing)
                iAnimalDetails.pRemarksExportDignity.Add(iRemarkExportDignity)
            End If


            ' Any end reason yields exactly one remark: EX gives BS_4, SL gives BS_5, and every
            ' other reason gives BS_6. No remark is added when the end reason is absent.
            If iAnimalDetails.pAnimalEndReason.pHasValue Then
                Dim iRemarkExportDignity As RemarkExportDignity = Nothing
                Select Case iAnimalDetails.pAnimalEndReason.pEnum.Value
                    Case EDeadReason.EX
                        iRemarkExportDignity = mCreateRemarkExportDignity("BS_4", Nothing)
                    Case EDeadReason.SL
                        iRemarkExportDignity = mCreateRemarkExportDignity("BS_5", Nothing)
                    Case Else
                        iRemarkExportDignity = mCreateRemarkExportDignity("BS_6", Nothing)
                End Select
                iAnimalDetails.pRemarksExportDignity.Add(iRemarkExportDignity)
            End If

            ' Only the first whereabout in ascending index order whose reporting unit equals
            ' _ubnNumber is checked. VB string equality treats Nothing and an empty string as
            ' equal, so an unset _ubnNumber matches an empty reporting unit.
            For Each iWhereabout As AnimalWhereAbout In iAnimalDetails.pAnimalWhereAbouts.OrderBy(Function(p) p.pIndex)
                If iWhereabout.pReportingUnit = _ubnNumber Then
                    ' BS_7 is added only when that whereabout has both an arrival date and a
                    ' removal date. The loop stops at the first match whether or not the remark
                    ' was added.
                    If Not iWhereabout.pArrivalDateReportingUnit Is Nothing AndAlso Not iWhereabout.pRemovalDateReportingUnit Is Nothing Then
                        Dim iRemarkExportDignity = mCreateRemarkExportDignity("BS_7", Nothing)
                        iAnimalDetails.pRemarksExportDignity.Add(iRemarkExportDignity)
                    End If
                    Exit For
                End If
            Next
        End Sub

        Private Function mCreateRemarkExportDignity(iExportDiginityCode As String, iMeasureCode As String) As RemarkExportDignity
            Dim iRemarkExportDignity As New RemarkExportDignity
            ' A Nothing code leaves the matching property at its default, which is how the locally
            ' derived remarks leave the measure code unset.
            If Not iExportDiginityCode Is Nothing Then
                iRemarkExportDignity.pCodeExportDignity = mGetCode(Of EExportDignity)(iExportDiginityCode)
            End If
            If Not iMeasureCode Is Nothing Then
                iRemarkExportDignity.pMeasureCode = mGetCode(Of EMeasureCode)(iMeasureCode)
            End If

            Return iRemarkExportDignity
        End Function

    End Class


End Namespace
