' Wraps the animal-details call of the DierenWS web service and turns its response into an
' AnimalDetails model. Callers set the URL and credentials, then call mInit, which also configures
' a second ReferentieWS client as the codelist loader using a URL derived from the animal-service
' URL. mRaadplegenDierDetails builds the request, sends it, and maps the response through the
' private mGet* helpers, with dates parsed by mConvertDateTime. It then appends the BS_*
' export-dignity remarks computed in mExtraExportDignitiesBright. A per-instance counter drives
' retries of FAILED lookups, and mIsAvailable reuses the same lookup as a health check.
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NExceptions
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels

Namespace NServices.NMinLnv

    ''' <summary>
    ''' Webservice class for calling animal specific services
    ''' </summary>
    Public Class DierenWS
        Inherits WebService(Of NServices.DierenWS)

        ''' <summary>
        ''' Codelist loader created in mInit. It gets the same credentials as this service and is
        ''' told the animal group before each lookup.
        ''' </summary>
        Private _codelistLoader As ReferentieWS
        ''' <summary>
        ''' Kept from mSetUrl because mInit derives the codelist loader's URL from it. mSetUrl must
        ''' therefore run before mInit.
        ''' </summary>
        Private _url As String
        ''' <summary>
        ''' Kept from mSetAuthentication so mInit can pass the same credentials to the codelist
        ''' loader.
        ''' </summary>
        Private _username As String
        Private _password As String
        ''' <summary>
        ''' Optional holder relation number from mSetRelation. It is sent only when the UBN is set
        ''' as well.
        ''' </summary>
        Private _relationNumber As String
        ''' <summary>
        ''' UBN from mSetRelation. It is used both as the request's reporting unit and to find the
        ''' holder's own stay for the BS_7 remark.
        ''' </summary>
        Private _ubnNumber As String
        ''' <summary>
        ''' Retry counter shared by every call on this instance. It grows with each recursive retry
        ''' in mRaadplegenDierDetails and is set back to 0 when the chain ends.
        ''' </summary>
        Private _triesRaadplegen As Integer = 0

        ''' <summary>
        ''' Sets the inital field values
        ''' </summary>
        Public Overrides Sub mInit()
            ' The loader is registered before MyBase.mInit runs, so base initialisation already
            ' sees it.
            _codelistLoader = New ReferentieWS()
            Call mSetCodelistLoader(_codelistLoader)

            ' The loader is configured after the base init. _url must already be set here, because
            ' calling Replace on a Nothing _url throws NullReferenceException.
            Call MyBase.mInit()

            'The codeloader (referentie service) is different then the animal service
            'only testet on live url. It is replaced here, for testing purposes replace with _dev: "ReferentieWS_dev'
            _codelistLoader.mSetUrl(_url.Replace("DierenWS", "ReferentieWS"))
            ' The reference service receives the same username and password as the animal service,
            ' so both must be set before mInit.
            _codelistLoader.mSetAuthentication(_username, _password)
            Call _codelistLoader.mInit()
        End Sub

        ''' <summary>
        ''' Sets the base webservice url
        ''' </summary>
        Public Overrides Sub mSetUrl(ByVal iUrl As String)
            ' The base class gets the URL for its own connection. The copy kept here is only for
            ' deriving the loader URL.
            Call MyBase.mSetUrl(iUrl)
            _url = iUrl
        End Sub

        ''' <summary>
        ''' Sets the auteninfication (username and password)
        ''' </summary>
        Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String)
            ' The credentials are stored locally as well, because the base class is not read back
            ' for them in mInit.
            Call MyBase.mSetAuthentication(iUsername, iPassword)
            _password = iPassword
            _username = iUsername
        End Sub

        ''' <summary>
        ''' Set the ubn en relation number. The housenumber and ubn are used to check if an animal is exported by the current holder.
        ''' If the dier is not exported to the relation number and ubn in the wstype session, the export dignity is 10.
        ''' </summary>
        ''' <param name="iRelationNumber">The relation number.</param>
        ''' <param name="iUbnNumber">The ubn number</param>
        Public Overridable Sub mSetRelation(ByVal iRelationNumber As String, ByVal iUbnNumber As String)
            ' Stored only, with no checks. Empty or Nothing values simply leave the holder fields
            ' out of later requests.
            _relationNumber = iRelationNumber
            _ubnNumber = iUbnNumber
        End Sub

        ''' <summary>
        ''' Request details of an animal
        ''' </summary>
        ''' <param name="iAnimalGroup">The animal group</param>
        ''' <param name="iAnimalCountry">The animal country</param>
        ''' <param name="iDierLevensnumer">The animal life number</param>
        ''' <param name="iWhereAboutsYN">If true request detailed where abouts (reporting units locations in response).</param>
        ''' <param name="iExportDignity">If true get the export dignities</param>
        ''' <param name="iFlags">If true get flags</param>
        ''' <param name="iOffspings">If true get Offsprings</param>
        ''' <param name="iMaxTries">The maximum nummer of tries a request can be resend when failed</param>
        ''' <returns>Animal Details</returns>
        Public Overridable Function mRaadplegenDierDetails(ByVal iAnimalGroup As NEnums.EAnimalGroup, ByVal iAnimalCountry As ECountry, ByVal iDierLevensnumer As String, Optional ByVal iWhereAboutsYN As Boolean = True, Optional ByVal iExportDignity As Boolean = True, Optional ByVal iFlags As Boolean = True,
                                                         Optional ByVal iOffspings As Boolean = False, Optional ByVal iMaxTries As Integer = 0) As AnimalDetails
            ' A result object exists from the start, so the catch blocks and the retry check below
            ' always have something to set and read.
            mRaadplegenDierDetails = New AnimalDetails()

            'set the animal group
            If (_codelistLoader IsNot Nothing) Then
                ' The loader's animal group is set before any of the mGetCode lookups in this
                ' call. mIsAvailable therefore leaves it on CATTLE.
                _codelistLoader.mSetAnimalGroup(iAnimalGroup)
            End If

            Try
                Dim request As New ref.nl.minlnv.dierenws.dierDetailsRequestType
                ' The request ID is the current local time as a culture-formatted string, so it is
                ' not unique for two calls within the same second.
                request.requestID = Date.Now.ToString
                request.selDierSoort = iAnimalGroup
                ' The country enum is sent by its name through NHelpers.Enum.mGetName, not by its
                ' numeric value.
                request.selDierLandcode = NHelpers.Enum.mGetName(Of ECountry)(iAnimalCountry)
                request.selDierLevensnummer = iDierLevensnumer

                'indication of where abouts
                request.indVerblijfplaatsen = If(iWhereAboutsYN, "J", "N")
                ' The service expects "J" or "N" flags rather than booleans.
                request.indVlaggen = If(iFlags, "J", "N")
                request.indNakomelingen = If(iOffspings, "J", "N")

                ' The export-dignity switch picks between the request codes "EXP" and "AAN"
                ' instead of J/N.
                request.indExportwaardigheid = If(iExportDignity, "EXP", "AAN")
                ' The life number must parse as a Long. Non-digits, an empty string or a value
                ' beyond Long range all throw here. This happens before any network call, and the
                ' throw ends up as a FAILED state through the NotFoundException catch.
                Try
                    Long.Parse(request.selDierLevensnummer)
                Catch ex As Exception
                    'Get verwerkingsresultaat is geen Foutcode, de json response geeft Code: 'IRD-00002', hiervoor throw een notfoundexception
                    Throw New NotFoundException("Ongeldige dier, niet gevonden")
                End Try

                ' The holder filter is sent only when both values are present. One without the
                ' other is dropped entirely.
                If Not String.IsNullOrEmpty(_relationNumber) AndAlso Not String.IsNullOrEmpty(_ubnNumber) Then
                    request.selRelatienummerHouder = _relationNumber
                    request.selMeldingeenheid = _ubnNumber
                End If

                Dim response As ref.nl.minlnv.dierenws.dierDetailsResponseType
                ' Sent through the base class connection. Transport or SOAP errors land in the
                ' generic catch below and give an ERROR state.
                response = mGetConnection().raadplegenDierDetails(request)
                mRaadplegenDierDetails = New AnimalDetails()
                mRaadplegenDierDetails.pSelRelationNumberHolder = response.selRelatienummerHouder
                mRaadplegenDierDetails.pSelReportingUnit = response.selMeldingeenheid
                ' Echoed selection fields are mapped back into enum wrappers through mGetCode, so
                ' the caller sees what the service actually processed.
                mRaadplegenDierDetails.pSelAnimalCountryCode = mGetCode(Of ECountry)(response.selDierLandcode)
                mRaadplegenDierDetails.pSelAnimalTagNumber = response.selDierLevensnummer
                mRaadplegenDierDetails.pSelAnimalTagWorkNumber = response.selDierWerknummer
                mRaadplegenDierDetails.pSelAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(response.selDierSoort)
                mRaadplegenDierDetails.pIndFlags = mGetCode(Of EYesNo)(response.indVlaggen)
                mRaadplegenDierDetails.pIndAnimalWereAbouts = mGetCode(Of EYesNo)(response.indVerblijfplaatsen)
                mRaadplegenDierDetails.pIndOffSpring = mGetCode(Of EYesNo)(response.indNakomelingen)
                mRaadplegenDierDetails.pIndExportDignity = mGetCode(Of EExportDignity)(response.indExportwaardigheid)
                ' If the response has no verwerkingsresultaat, mGetProcessingResult dereferences
                ' Nothing and the generic catch turns it into ERROR.
                mRaadplegenDierDetails.pProcessingResult = mGetProcessingResult(response.verwerkingsresultaat)

                ' AndAlso binds tighter than OrElse. The test reads as (indicator present AndAlso
                ' not J) OrElse no details. A missing dierDetails therefore always enters this
                ' block, even when the success indicator is J or absent.
                If mRaadplegenDierDetails.pProcessingResult.pSuccesIndicator.pEnum IsNot Nothing AndAlso mRaadplegenDierDetails.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J OrElse response.dierDetails Is Nothing Then
                    ' IRD-00192 is compared as the exact string the service returns in foutcode.
                    If mRaadplegenDierDetails.pProcessingResult.pErrorCode = "IRD-00192" Then
                        'Soms gaf het SIL webservice de foutcode IRD-00192(dier komt nog niet voor in RVO ledenbestand),
                        'redelijke response terug.
                        mRaadplegenDierDetails.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                    Else
                        ' Any other error code is treated as ERROR and logged with code and
                        ' message. This state is not retried, because only FAILED triggers the
                        ' retry below.
                        mRaadplegenDierDetails.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
                        Call Log.mWrite(EState.Exception, mRaadplegenDierDetails.pProcessingResult.pErrorCode & ": " & mRaadplegenDierDetails.pProcessingResult.pErrorMessage)
                    End If
                End If

                ' When details are present, this block runs and ends by setting OK. That overrides
                ' any FAILED or ERROR set just above for the same response.
                If response.dierDetails IsNot Nothing Then
                    mRaadplegenDierDetails.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(response.dierDetails.dierSoort)
                    mRaadplegenDierDetails.pAnimalCategory = mGetCode(Of EAnimalCategory)(response.dierDetails.dierCategorie)
                    mRaadplegenDierDetails.pAnimalTagCountry = mGetCode(Of ECountry)(response.dierDetails.dierLandcode)
                    mRaadplegenDierDetails.pAnimalTagNumber = response.dierDetails.dierLevensnummer
                    mRaadplegenDierDetails.pAnimalTagWorkNumber = response.dierDetails.dierWerknummer
                    ' Dates arrive as strings and go through mConvertDateTime. An unexpected
                    ' format throws there and the whole call becomes ERROR.
                    mRaadplegenDierDetails.pAnimalBirthDate = mConvertDateTime(response.dierDetails.geboorteDatum)
                    mRaadplegenDierDetails.pAnimalImportDate = mConvertDateTime(response.dierDetails.importDatum)
                    mRaadplegenDierDetails.pAnimalHairColor = mGetCode(Of EHairColor)(response.dierDetails.dierHaarkleur)
                    mRaadplegenDierDetails.pAnimalGender = mGetCode(Of EGender)(response.dierDetails.dierGeslacht)
                    mRaadplegenDierDetails.pAnimalOriginalIdentification = response.dierDetails.dierOorspronkelijkeIdentificatie
                    mRaadplegenDierDetails.pAnimalOriginCountry = mGetCode(Of ECountry)(response.dierDetails.dierHerkomstLandcode)
                    mRaadplegenDierDetails.pAnimalCountryOfOrigin = mGetCode(Of ECountry)(response.dierDetails.dierOorsprongLandcode)
                    mRaadplegenDierDetails.pAnimalPremiumStatus = mGetCode(Of EPremiumApp)(response.dierDetails.dierPremiestatus)
                    mRaadplegenDierDetails.pAnimalEndDate = mConvertDateTime(response.dierDetails.dierEinddatum)
                    mRaadplegenDierDetails.pAnimalEndReason = mGetCode(Of EDeadReason)(response.dierDetails.dierRedenEinde)
                    mRaadplegenDierDetails.pMotherTagCountry = mGetCode(Of ECountry)(response.dierDetails.moederLandcode)
                    mRaadplegenDierDetails.pMotherTagNumber = response.dierDetails.moederLevensnummer
                    mRaadplegenDierDetails.pMotherTagWorkNumber = response.dierDetails.moederWerknummer
                    mRaadplegenDierDetails.pMotherBirthDate = mConvertDateTime(response.dierDetails.moederGeboorteDatum)
                    mRaadplegenDierDetails.pMotherGender = mGetCode(Of EGender)(response.dierDetails.moederGeslacht)
                    mRaadplegenDierDetails.pMotherHairColor = mGetCode(Of EHairColor)(response.dierDetails.moederHaarkleur)
                    mRaadplegenDierDetails.pTemporaryTagCountry = mGetCode(Of ECountry)(response.dierDetails.dierTijdelijkLandcode)
                    mRaadplegenDierDetails.pTemporaryTagNumber = response.dierDetails.dierTijdelijkLevensnummer
                    mRaadplegenDierDetails.pTemporaryTagWorkNumber = response.dierDetails.dierTijdelijkWerknummer
                    mRaadplegenDierDetails.pReplacementTagCountry = mGetCode(Of ECountry)(response.dierDetails.dierVervangenLandcode)
                    mRaadplegenDierDetails.pReplacementTagNumber = response.dierDetails.dierVervangenLevensnummer
                    mRaadplegenDierDetails.pReplacementTagWorkNumber = response.dierDetails.dierVervangenWerknummer

                    ' datumLaatsteMutatieDierkenmerken is stored in only one of two properties.
                    ' With no import date it counts as a birth mutation date, otherwise as an
                    ' import mutation date.
                    If response.dierDetails.importDatum Is Nothing Then
                        mRaadplegenDierDetails.pLastAnimalBirthMutationDate = mConvertDateTime(response.dierDetails.datumLaatsteMutatieDierkenmerken)
                    Else
                        mRaadplegenDierDetails.pLastAnimalImportMutationDate = mConvertDateTime(response.dierDetails.datumLaatsteMutatieDierkenmerken)
                    End If

                    ' pAnimalWhereAbouts is always given a list, empty if needed, because
                    ' mExtraExportDignitiesBright enumerates it without a null check.
                    If response.dierDetailsVerblijfplaatsen IsNot Nothing AndAlso response.dierDetailsVerblijfplaatsen.Count > 0 Then
                        mRaadplegenDierDetails.pAnimalWhereAbouts = mGetAnimalWhereAbouts(response.dierDetailsVerblijfplaatsen)
                    Else
                        mRaadplegenDierDetails.pAnimalWhereAbouts = New List(Of AnimalWhereAbout)
                    End If

                    ' Flags and offspring stay unset when the response has none, so callers must
                    ' handle Nothing for these two properties.
                    If response.dierVlaggen IsNot Nothing AndAlso response.dierVlaggen.Count > 0 Then
                        mRaadplegenDierDetails.pAnimalFlags = mGetAnimalFlags(response.dierVlaggen)
                    End If

                    If response.dierNakomelingen IsNot Nothing AndAlso response.dierNakomelingen.Count > 0 Then
                        mRaadplegenDierDetails.pOffsprings = mGetOffspings(response.dierNakomelingen)
                    End If

                    If response.opmerkingenExportwaardigheid IsNot Nothing AndAlso response.opmerkingenExportwaardigheid.Count > 0 Then
                        mRaadplegenDierDetails.pRemarksExportDignity = mGetRemarksExportDignity(response.opmerkingenExportwaardigheid)
                    End If
                    ' The remarks list must exist before mExtraExportDignitiesBright adds BS_*
                    ' remarks to it.
                    If mRaadplegenDierDetails.pRemarksExportDignity Is Nothing Then
                        mRaadplegenDierDetails.pRemarksExportDignity = New List(Of RemarkExportDignity)()
                    End If

                    ' The own rules run after where-abouts, end reason and service remarks are
                    ' mapped, since they read all three.
                    mExtraExportDignitiesBright(mRaadplegenDierDetails)

                    mRaadplegenDierDetails.pState = mGetCode(Of EResponseState)(EResponseState.OK)
                End If
            Catch ex As NExceptions.NotFoundException
                ' A NotFoundException, including the life-number parse failure above, is FAILED
                ' and is not logged, unlike the generic catch.
                mRaadplegenDierDetails.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                mRaadplegenDierDetails.pException = ex
            Catch ex As Exception
                ' All other exceptions are logged through the base class and give ERROR, which is
                ' never retried.
                MyBase.mLog(ex)
                mRaadplegenDierDetails.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
                mRaadplegenDierDetails.pException = ex
            End Try

            'try the request again when failed and max tries not exceed
            If mRaadplegenDierDetails.pState.pEnum.Value = EResponseState.FAILED AndAlso iMaxTries > 0 AndAlso _triesRaadplegen < iMaxTries Then
                _triesRaadplegen += 1
                ' The retry is a recursive call with identical arguments. Its result replaces this
                ' one, so the caller gets the last attempt's result.
                mRaadplegenDierDetails = mRaadplegenDierDetails(iAnimalGroup, iAnimalCountry, iDierLevensnumer, iWhereAboutsYN, iExportDignity, iFlags, iOffspings, iMaxTries)
            End If

            'reset retries if success, or max tries reached
            If mRaadplegenDierDetails.pState.pEnum.Value <> EResponseState.FAILED OrElse _triesRaadplegen = iMaxTries Then
                _triesRaadplegen = 0
            End If

            Return mRaadplegenDierDetails
        End Function

        ''' <summary>
        ''' Checks of the webservice is available
        ''' </summary>
        ''' <returns>True, of available. Otherwise false</returns>
        Public Overrides Function mIsAvailable() As Boolean
            Dim result = False
            Try
                ' A fixed cattle life number with default options and no retries serves as the
                ' probe. As a side effect the loader is left on CATTLE.
                Dim resp = mRaadplegenDierDetails(NEnums.EAnimalGroup.CATTLE, ECountry.NL, "875766047")
                ' Any non-OK state, whether FAILED or ERROR, counts as unavailable, as do
                ' exceptions thrown by the lookup itself. All of them are swallowed into False.
                If resp.pState.pEnum.Value <> EResponseState.OK Then : Throw New Exception("Service response invalid") : End If
                result = True
            Catch ex As Exception
            End Try
            Return result
        End Function

        '!!!!Do not add "TryParseExact"!!!!
        ' It will result in invalid dates (in the front-end)  
        Protected Overridable Function mConvertDateTime(ByVal iStrDateTime As String) As Date?
            ' Nothing stays the result for a Nothing string or one shorter than 10 characters, so
            ' absent dates map to an empty Date?.
            mConvertDateTime = Nothing

            ' Exactly 10 characters is taken as date-only "dd-MM-yyyy". ParseExact throws if the
            ' characters do not match that pattern.
            If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length = 10 Then
                mConvertDateTime = Date.ParseExact(iStrDateTime, "dd-MM-yyyy", System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat())
            End If

            ' Anything longer than 10 characters must match "dd-MM-yyyy HH:mm:ss" exactly. Any
            ' other suffix throws.
            If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length > 10 Then
                mConvertDateTime = Date.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat())
            End If
        End Function

        ''' <summary>
        ''' The service's verwerkingsresultaat is copied into the shared ProcessingResult model.
        ''' foutcode and foutmelding stay raw strings, while the two indicators are converted with
        ''' mGetCode.
        ''' </summary>
        Private Function mGetProcessingResult(ByVal iVerwerkingsresultaat As ref.nl.minlnv.dierenws.verwerkingsresultaatType) As ProcessingResult
            Return New ProcessingResult() With {
                .pErrorCode = iVerwerkingsresultaat.foutcode,
                .pErrorMessage = iVerwerkingsresultaat.foutmelding,
                .pErrorIndicatorType = mGetCode(Of EErrorType)(iVerwerkingsresultaat.soortFoutIndicator),
                .pSuccesIndicator = mGetCode(Of EYesNo)(iVerwerkingsresultaat.succesIndicator)
                }
        End Function

        ''' <summary>
        ''' Converts service where-abouts into models in response order, each with a 1-based pIndex.
        ''' mExtraExportDignitiesBright relies on that index to walk the list forwards and
        ''' backwards.
        ''' </summary>
        Private Function mGetAnimalWhereAbouts(ByVal iDierDetailsVerblijfplaatsen As ref.nl.minlnv.dierenws.dierDetailsVerblijfplaatsenType()) As IList(Of AnimalWhereAbout)
            Dim animalWhereAbouts As IList(Of AnimalWhereAbout) = New List(Of AnimalWhereAbout)
            Dim index As Integer = 1
            For Each whereAbout As ref.nl.minlnv.dierenws.dierDetailsVerblijfplaatsenType In iDierDetailsVerblijfplaatsen
                Dim newWhereAbout As New AnimalWhereAbout
                newWhereAbout.pIndex = index
                newWhereAbout.pReportingUnit = whereAbout.meldingeenheid
                ' The establishment type is converted with mGetCode. Its pHasValue is checked
                ' later before the VH/VP rules use it.
                newWhereAbout.pBusinessEstablishmentType = mGetCode(Of ECompanyType)(whereAbout.typeBedrijfsvestiging)
                newWhereAbout.pArrivalDateReportingUnit = mConvertDateTime(whereAbout.aanvoerDatumME)
                newWhereAbout.pRemovalDateReportingUnit = mConvertDateTime(whereAbout.afvoerDatumME)
                newWhereAbout.pAddressDescriptionReportingUnit = whereAbout.adresOmsME
                newWhereAbout.pZipCodeDescriptionReportingUnit = whereAbout.postcodeOmsME
                newWhereAbout.pCityReportingUnit = whereAbout.woonplaatsME
                newWhereAbout.pPhoneReportingUnit = whereAbout.telefoonME
                animalWhereAbouts.Add(newWhereAbout)
                index += 1
            Next

            Return animalWhereAbouts
        End Function

        ''' <summary>
        ''' Converts service flags one by one. A field that is Nothing is skipped, so the model
        ''' property keeps its default instead of being overwritten.
        ''' </summary>
        Private Function mGetAnimalFlags(ByVal iDierDetailVlaggenType As ref.nl.minlnv.dierenws.dierDetailsVlaggenType()) As IList(Of AnimalFlag)
            Dim animalFlags As IList(Of AnimalFlag) = New List(Of AnimalFlag)
            For Each dierDetailsVlag As ref.nl.minlnv.dierenws.dierDetailsVlaggenType In iDierDetailVlaggenType
                Dim newFlag As New AnimalFlag()
                If dierDetailsVlag.vlagsoort IsNot Nothing Then
                    ' The flag kind is kept as the raw string, unlike the measure code, which is
                    ' converted to EMeasureCode.
                    newFlag.pFlagType = dierDetailsVlag.vlagsoort
                End If
                If dierDetailsVlag.maatregelCode IsNot Nothing Then
                    newFlag.pDispositionCode = mGetCode(Of EMeasureCode)(dierDetailsVlag.maatregelCode)
                End If
                If dierDetailsVlag.maatregel IsNot Nothing Then
                    newFlag.pDisposition = dierDetailsVlag.maatregel
                End If
                If dierDetailsVlag.datumIngang IsNot Nothing Then
                    newFlag.pDateStart = mConvertDateTime(dierDetailsVlag.datumIngang)
                End If
                If dierDetailsVlag.datumEinde IsNot Nothing Then
                    newFlag.pDateEnd = mConvertDateTime(dierDetailsVlag.datumEinde)
                End If
                animalFlags.Add(newFlag)
            Next

            Return animalFlags
        End Function

        ''' <summary>
        ''' Converts each offspring entry into an Offspring model. Codes go through mGetCode, and
        ''' the birth date goes through mConvertDateTime with the same format rules.
        ''' </summary>
        Private Function mGetOffspings(ByVal iDierDetailsNakomelingenType As ref.nl.minlnv.dierenws.dierDetailsNakomelingenType()) As IList(Of Offspring)
            Dim offsprings As IList(Of Offspring) = New List(Of Offspring)
            For Each dierDeatisNakomelingType As ref.nl.minlnv.dierenws.dierDetailsNakomelingenType In iDierDetailsNakomelingenType
                Dim newOffspring As New Offspring()
                newOffspring.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(dierDeatisNakomelingType.dierSoort)
                newOffspring.pAnimalGender = mGetCode(Of EGender)(dierDeatisNakomelingType.dierGeslacht)
                newOffspring.pAnimalHairColor = mGetCode(Of EHairColor)(dierDeatisNakomelingType.dierHaarkleur)
                newOffspring.pAnimalTagCountry = mGetCode(Of ECountry)(dierDeatisNakomelingType.dierLandcode)
                newOffspring.pAnimalTagNumber = dierDeatisNakomelingType.dierLevensnummer
                newOffspring.pAnimalTagWorkNumber = dierDeatisNakomelingType.dierWerknummer
                newOffspring.pAnimalBirthDate = mConvertDateTime(dierDeatisNakomelingType.geboorteDatum)
                offsprings.Add(newOffspring)
            Next
            Return offsprings
        End Function


        ''' <summary>
        ''' Each service remark becomes a RemarkExportDignity carrying both its export-dignity code
        ''' and its measure code.
        ''' </summary>
        Private Function mGetRemarksExportDignity(ByVal iOpmerkingenExportwaardigheid As ref.nl.minlnv.dierenws.dierOpmerkingenExportwaardigheidType()) As IList(Of RemarkExportDignity)
            Dim remarksExportDignity As New List(Of RemarkExportDignity)
            For Each opmerking As ref.nl.minlnv.dierenws.dierOpmerkingenExportwaardigheidType In iOpmerkingenExportwaardigheid
                Dim newRemarkExportDignity As RemarkExportDignity = mCreateRemarkExportDignity(opmerking.codeExportwaardigheid, opmerking.maatregelCode)
                remarksExportDignity.Add(newRemarkExportDignity)
            Next
            Return remarksExportDignity
        End Function

        ''' <summary>
        ''' Fill the export dignities with bright own implemented export dignity rules
        ''' Add BS_3, BS_4, BS_5, BS_6, BS_7 export dignity remarks
        ''' </summary>
        Private Sub mExtraExportDignitiesBright(ByVal iAnimalDetails As AnimalDetails)
            ' Assumed True until the walk below finds a VH stay preceded, in the walk's order, by
            ' both a VH and a VP stay.
            Dim exportDignity10 = True
            Dim conditionVH = False
            Dim conditionVP = False
            'check where abouts if animal is sold to another holder with a correct establishment code (VH, VP).

            For Each whereAbout As AnimalWhereAbout In iAnimalDetails.pAnimalWhereAbouts.OrderByDescending(Function(p) p.pIndex)
                ' Stays without an establishment type are skipped and neither set nor use the
                ' conditions.
                If whereAbout.pBusinessEstablishmentType.pHasValue = True Then
                    If whereAbout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VH Then
                        ' The check runs before the flags are updated for this stay, so the stay
                        ' that sets conditionVH can never trigger on its own.
                        If conditionVH AndAlso conditionVP Then
                            exportDignity10 = False
                            Exit For
                        End If
                    End If

                    If (whereAbout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VH) AndAlso conditionVH = False Then
                        conditionVH = True
                    End If
                    If (whereAbout.pBusinessEstablishmentType.pEnum.Value = ECompanyType.VP) AndAlso conditionVP = False Then
                        conditionVP = True
                    End If
                End If
            Next

            'if no export dignity 10, add BS_3
            If exportDignity10 = False Then
                ' Bright's own remarks carry only an export-dignity code and no measure code.
                Dim remarkBS3 = mCreateRemarkExportDignity("BS_3", Nothing)
                iAnimalDetails.pRemarksExportDignity.Add(remarkBS3)
            End If

            'if animal end reason isset add BS_4, BS_5, BS_6
            If iAnimalDetails.pAnimalEndReason.pHasValue = True Then
                Dim remark As RemarkExportDignity = Nothing

                Select Case iAnimalDetails.pAnimalEndReason.pEnum.Value
                    Case EDeadReason.EX
                        remark = mCreateRemarkExportDignity("BS_4", Nothing)
                    Case EDeadReason.SL
                        remark = mCreateRemarkExportDignity("BS_5", Nothing)
                    ' Every end reason other than EX and SL maps to BS_6.
                    Case Else
                        remark = mCreateRemarkExportDignity("BS_6", Nothing)
                End Select

                iAnimalDetails.pRemarksExportDignity.Add(remark)
            End If

            'if animal arrival date and removal date isset add BS_7
            For Each whereAbout As AnimalWhereAbout In iAnimalDetails.pAnimalWhereAbouts.OrderBy(Function(p) p.pIndex)
                If whereAbout.pReportingUnit = _ubnNumber Then
                    ' BS_7 is added only when that stay has both an arrival and a removal date.
                    If whereAbout.pArrivalDateReportingUnit.HasValue AndAlso whereAbout.pRemovalDateReportingUnit.HasValue Then
                        Dim remark As RemarkExportDignity = mCreateRemarkExportDignity("BS_7", Nothing)
                        iAnimalDetails.pRemarksExportDignity.Add(remark)
                    End If
                    ' The loop stops at the first matching stay whether or not BS_7 was added, so
                    ' later stays at the same UBN are never examined.
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>
        ''' Shared by service remarks and the BS_* rules. A Nothing code leaves the matching
        ''' property unset rather than converting it.
        ''' </summary>
        Private Function mCreateRemarkExportDignity(ByVal iExportDiginityCode As String, ByVal iMeasureCode As String) As RemarkExportDignity
            Dim newRemarkExportDignity As New RemarkExportDignity
            If iExportDiginityCode IsNot Nothing Then
                newRemarkExportDignity.pCodeExportDignity = mGetCode(Of EExportDignity)(iExportDiginityCode)
            End If

            If iMeasureCode IsNot Nothing Then
                newRemarkExportDignity.pMeasureCode = mGetCode(Of EMeasureCode)(iMeasureCode)
            End If

            Return newRemarkExportDignity
        End Function

    End Class
End Namespace
