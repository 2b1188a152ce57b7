' Wraps a generated SOAP client for the machtigingen service, sending one request per public call
' and turning each raw response into the program's own result models. Callers set the address with
' mSetUrl and the token with mSetToken, then call mInit, which also sets up a ReferentieV3 service
' on a derived address with the same token. mSetRelation supplies the relation number that the
' authorization calls use as the authorized party. Each call fetches its client through the
' overridden mGetConnection, reads the verwerkingsresultaat through mGetProcessingResult and sets
' a Success, NoData, Faulted or TokenExpired state on the returned model. Failures during a call
' are stored on that model as pException rather than thrown, so callers must inspect pState, and
' mIsAvailable reuses mGetRelationDetails as a probe.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.NServices.NMinLnv.NServices
Imports BrireTix.ref.nl.minlnv.machtigingen.v3
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums

Namespace NServices.NMinLnv
    ''' <summary>
    ''' Inherits a generic ServiceReference base parameterised with the generated client type, and
    ''' extends its mInit, mSetUrl and mGetConnection by calling the base version inside each
    ''' override.
    ''' </summary>
    Public Class MachtigingenV3 : Inherits NCommon.ServiceReference(Of NMinLnv.NServices.MachtigingenV3)

#Region "Attributes"

        Private _codelistLoader As ReferentieV3
        ''' <summary>
        ''' Copy of the endpoint address given to mSetUrl; mInit needs it to derive the ReferentieV3
        ''' address, so it stays Nothing until mSetUrl has run.
        ''' </summary>
        Private _url As String
        ''' <summary>
        ''' Token applied to every client in mGetConnection and handed once to the ReferentieV3
        ''' service during mInit.
        ''' </summary>
        Private _token As String

        ''' <summary>
        ''' Relation number set by mSetRelation; mGetAuthorizations keeps only entries whose
        ''' authorized number equals it, and mAddAuthorization and mRejectAuthorization send it as
        ''' relatienummerGemachtigde.
        ''' </summary>
        Private _relationNumber As String
        Private _ubnNumber As String

#End Region

#Region "Methods: Init"

        ''' <summary>
        ''' Does nothing; the instance cannot make calls until the address and token are set and
        ''' mInit has run.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Initialize the service, setting the endpoint address
        ''' </summary>
        ''' <remarks>Must be called before using any methods in the service</remarks>
        Public Overrides Sub mInit()
            ' Each mInit call creates a new ReferentieV3 instance.
            Dim iReferentie = New ReferentieV3

            ' Passed on before its address and token are set; it is configured and initialised
            ' only at the end of this method.
            mSetCodelistLoader(iReferentie)

            'Set endpoint URL
            MyBase.mInit()

            'Replaces MachtigingenV3 in url to create address for iReferentie
            iReferentie.mSetUrl(_url.Replace("MachtigingenV3", "ReferentieV3"))
            ' The address passed on above comes from _url, so mSetUrl must run first or Replace
            ' throws; an address ending in /MachtigingenV3 becomes one ending in /ReferentieV3,
            ' the match is case-sensitive, and an address without that text is passed on
            ' unchanged. The token is handed over now, so a later mSetToken on this instance only
            ' changes _token here.
            iReferentie.mSetToken(_token)
            ' Initialised last, after its address and token are set, the same order this class
            ' requires of its own callers.
            iReferentie.mInit()
        End Sub

        ''' <summary>
        ''' Only stores the token; it takes effect on the next mGetConnection call, which applies
        ''' _token to each client it returns.
        ''' </summary>
        Public Overridable Sub mSetToken(iToken As String)
            _token = iToken
        End Sub

        ''' <summary>
        ''' Set the endpoint URL
        ''' </summary>
        ''' <param name="iUrl">URL to the service</param>
        ''' <remarks>Invoke mInit before calling any other method or property</remarks>
        Public Overrides Sub mSetUrl(iUrl As String)
            ' The base call receives the address; the copy kept in _url is what mInit rewrites for
            ' the ReferentieV3 service.
            MyBase.mSetUrl(iUrl)
            _url = iUrl
        End Sub

        ''' <summary>
        ''' Must run before mGetAuthorizations, mAddAuthorization and mRejectAuthorization, which
        ''' all read _relationNumber.
        ''' </summary>
        Public Overridable Sub mSetRelation(iRelationNumber As String,
                                            iUbnNumber As String)

            _relationNumber = iRelationNumber
            _ubnNumber = iUbnNumber
        End Sub

#End Region

#Region "Methods: Use"

        ''' <summary>
        ''' Get the relation details based on the UBN-number of a given Non-natural person
        ''' </summary>
        ''' <param name="iUbnNumber">The given UBN-number</param>
        ''' <returns>Relation details</returns>
        Public Overridable Function mGetRelationDetails(ByVal iUbnNumber As String) As RelationDetailList

            ' Returned on every path; failures inside the Try are recorded on it as pState and
            ' pException instead of being thrown.
            Dim iRelationDetailList = New RelationDetailList
            ' Obtained outside the Try, so a failure here, or in building the request below,
            ' propagates to the caller.
            Dim iService = mGetConnection()
            ' requestID is the current local time as text in the current culture's default format;
            ' selMeldingeenheid carries the UBN passed in.
            Dim iRequest = New rdplnMEUBNWaarvoorGemachtigdRequestType With {
                                                        .requestID = Date.Now.ToString,
                                                        .selMeldingeenheid = iUbnNumber
                                                    }

            Try
                Dim iResponse = iService.rdplgnMEUBNWaarvoorGemachtigd(iRequest)
                ' A missing verwerkingsresultaat makes mGetProcessingResult throw when reading its
                ' fields, which the general Catch turns into Faulted.
                iRelationDetailList.pProcessingResult = mGetProcessingResult(iResponse.verwerkingsresultaat)

                'If true, the service indication indicates an error.
                Dim iSomeErrorOccured As Boolean?
                ' Mirrors iSuccessButNoResult below: a Y indicator with meldingeenheidgegevens
                ' goes to the success branch, anything else to the error branch.
                iSomeErrorOccured = _
                              (iRelationDetailList.pProcessingResult.pSuccesIndicator.pEnum <> ESuccesIndicator.Y _
                             OrElse iResponse.meldingeenheidgegevens Is Nothing)

                ' Error codes treated as no data rather than a fault; any other code on an error
                ' response is logged as a warning and reported as Faulted.
                Dim iFoutcodes As New List(Of String)
                iFoutcodes.Add("IRD-00212") ' Opgegeven meldingsnummer, bij koppel-verantwoordelijke niet toegestaan.
                iFoutcodes.Add("IRD-10362")

                'Check if some error occured
                Select Case True
                    ' Example: a non-Y indicator with error code IRD-10362 gives NoData without
                    ' logging; the same indicator with any other code, including a missing one,
                    ' falls to the next Case.
                    Case iSomeErrorOccured And iFoutcodes.Contains(iRelationDetailList.pProcessingResult.pErrorCode)
                        iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.NoData) '40
                    Case iSomeErrorOccured And Not iFoutcodes.Contains(iRelationDetailList.pProcessingResult.pErrorCode)
                        iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Faulted) '30
                        Log.mWrite(EState.Warning, $"{iRelationDetailList.pProcessingResult.pErrorCode}: {iRelationDetailList.pProcessingResult.pErrorMessage}")
                End Select

                'If true, the service indication indicates no error and the service
                'returned meldingeenheidgegevens
                'Ergens kunnen rommelpunten boven in, zie 7842556.
                Dim iSuccessButNoResult As Boolean?
                iSuccessButNoResult = _
                                (iRelationDetailList.pProcessingResult.pSuccesIndicator.pEnum = ESuccesIndicator.Y _
             AndAlso iResponse.meldingeenheidgegevens IsNot Nothing)

                'Check if some success occured
                If iSuccessButNoResult Then
                    ' Success is set before the loop, so an empty meldingeenheidgegevens array
                    ' still yields Success with an empty list.
                    iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Success) '10
                    ' Each unit becomes one RelationDetails appended to the returned list itself,
                    ' in the order the service sent them.
                    For Each meldingeenheidgegevens As meldingeenheidgegevensType In iResponse.meldingeenheidgegevens
                        Dim iRelationDetails = New RelationDetails
                        iRelationDetails.pName = meldingeenheidgegevens.naamHouder
                        iRelationDetails.pAddress = meldingeenheidgegevens.adresOmsME
                        iRelationDetails.pZipcode = meldingeenheidgegevens.postcodeME
                        iRelationDetails.pCity = meldingeenheidgegevens.plaatsnaamME
                        iRelationDetails.pNumber = meldingeenheidgegevens.MEnummer
                        iRelationDetails.pRelationNumber = meldingeenheidgegevens.relatienummerHouder

                        ' pEstablishment is filled here but not in mGetAllAuthorizationUnits,
                        ' which otherwise maps the same fields.
                        iRelationDetails.pEstablishment = meldingeenheidgegevens.typeBedrijfsvestiging

                        iRelationDetailList.Add(iRelationDetails)
                    Next
                End If
            Catch iException As Net.WebException
                ' HTTP 401 or 403 is reported as TokenExpired; any other web failure, such as a
                ' timeout or another status code, is Faulted. This Catch stores the exception
                ' without calling mLog.
                If iException.Status = Net.WebExceptionStatus.ProtocolError _
                        AndAlso (CType(iException.Response, Net.HttpWebResponse).StatusCode = Net.HttpStatusCode.Forbidden _
                                 OrElse CType(iException.Response, Net.HttpWebResponse).StatusCode = Net.HttpStatusCode.Unauthorized) Then
                    iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.TokenExpired)
                    iRelationDetailList.pException = iException
                Else
                    iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                    iRelationDetailList.pException = iException
                End If
            Catch iException As Exception
                ' Logged through mLog before being stored, unlike the web failures caught above.
                mLog(iException)
                iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                iRelationDetailList.pException = iException
            End Try

            Return iRelationDetailList
        End Function

        ''' <summary>
        ''' Get the authorizations of the given authorized relation
        ''' </summary>
        ''' <param name="iRelationNumber">The number of the given relation</param>
        ''' <returns>Relations authorizations</returns>
        Public Overridable Function mGetAuthorizations(iRelationNumber As String,
                                                       Optional iHistoryYN As Boolean = False) As AuthorizedRelations

            ' Its pAuthorizedRelations list is assigned here only on the NoData and success paths.
            Dim iAuthorizedRelations = New AuthorizedRelations

            Try
                ' Unlike mGetRelationDetails, the client is fetched inside the Try, so a failure
                ' there also comes back as Faulted.
                Dim iService = mGetConnection()
                ' historieIndicator is J when iHistoryYN is True and N otherwise;
                ' machtigerGemachtigdeInd is always sent as G.
                Dim iRequest = New rdplnMachtigingenRequestType With {
                                                            .requestID = Date.Now.ToString,
                                                            .relatienummer = iRelationNumber,
                                                            .machtigerGemachtigdeInd = "G",
                                                            .historieIndicator = If(iHistoryYN, "J", "N")
                                                    }

                Dim iResponse = iService.rdplnMachtigingen(iRequest)

                iAuthorizedRelations.pProcessingResult = mGetProcessingResult(iResponse.verwerkingsresultaat)

                'If true, the service indication indicates an error. The service retured zero results
                'ergens kunnen rommelpunten boven in, zie 7685568
                Dim iSomeErrorOccured As Boolean?
                ' Unlike the success check below, this does not count an empty machtiginggegevens
                ' array as an error.
                iSomeErrorOccured = _
                    (iAuthorizedRelations.pProcessingResult.pSuccesIndicator.pEnum <> ESuccesIndicator.Y _
                     OrElse iResponse.machtiginggegevens Is Nothing)

                'Check if some error occured
                Select Case True
                    ' Only IRD-00212 counts as NoData here, and it comes with an empty list; every
                    ' other error code on a failed response is logged and reported as Faulted.
                    Case iSomeErrorOccured And iAuthorizedRelations.pProcessingResult.pErrorCode = "IRD-00212"
                        'Niet toegestaan: rolindicator Gemachtigde in combinatie met het opgegeven relatienummer Houder
                        iAuthorizedRelations.pState = mGetCode(Of EResponseState)(EResponseState.NoData) '40
                        iAuthorizedRelations.pAuthorizedRelations = New List(Of AuthorizedRelation)
                    Case iSomeErrorOccured And iAuthorizedRelations.pProcessingResult.pErrorCode <> "IRD-00212"
                        iAuthorizedRelations.pState = mGetCode(Of EResponseState)(EResponseState.Faulted) '30
                        Log.mWrite(EState.Warning, $"{iAuthorizedRelations.pProcessingResult.pErrorCode}: {iAuthorizedRelations.pProcessingResult.pErrorMessage}")
                End Select

                'If true, the service indication indicates no error. The service 
                'retured more than zero resulst 
                If iResponse IsNot Nothing AndAlso iResponse.machtiginggegevens IsNot Nothing AndAlso iResponse.machtiginggegevens.Count > 0 Then
                    ' Runs whenever entries came back, whatever the success indicator, so it
                    ' replaces a Faulted or NoData state set above; a Y response with an empty
                    ' array sets no state here or above.
                    iAuthorizedRelations.pState = mGetCode(Of EResponseState)(EResponseState.Success) '10
                    ' The list is rebuilt, so only matching entries are returned; if none match
                    ' _relationNumber the state is still Success with an empty list.
                    iAuthorizedRelations.pAuthorizedRelations = New List(Of AuthorizedRelation)
                    For Each iMachtiginggegevens In iResponse.machtiginggegevens
                        ' Keeps only authorizations whose authorized party is the relation set via
                        ' mSetRelation; VB string equality treats Nothing and an empty string as
                        ' equal, so without mSetRelation only entries with an empty authorized
                        ' number are kept.
                        If _relationNumber = iMachtiginggegevens.relatienummerGemachtigde Then
                            Dim iAuthorizedRelation = New AuthorizedRelation
                            iAuthorizedRelation.pName = iMachtiginggegevens.naam
                            iAuthorizedRelation.pNumberHolder = iMachtiginggegevens.relatienummerHouder
                            iAuthorizedRelation.pNumberAuthorized = iMachtiginggegevens.relatienummerGemachtigde
                            iAuthorizedRelation.pAuthorizationType = mGetCode(Of EAuthorizationType)(iMachtiginggegevens.typeMachtiging)
                            iAuthorizedRelation.pAddress = iMachtiginggegevens.adresOms
                            iAuthorizedRelation.pZipcode = iMachtiginggegevens.postcodeOms
                            iAuthorizedRelation.pCity = iMachtiginggegevens.plaatsnaam
                            ' Dates go through mConvertDateTime, so a date not in the
                            ' ten-character dd-MM-yyyy form becomes Nothing, while a malformed
                            ' ten-character one throws and ends the whole call as Faulted.
                            iAuthorizedRelation.pFromDate = mConvertDateTime(iMachtiginggegevens.beginDatum)
                            iAuthorizedRelation.pUntilDate = mConvertDateTime(iMachtiginggegevens.eindDatum)
                            iAuthorizedRelations.pAuthorizedRelations.Add(iAuthorizedRelation)
                        End If
                    Next
                End If
            Catch iException As Exception
                mLog(iException)
                iAuthorizedRelations.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                iAuthorizedRelations.pException = iException
            End Try

            Return iAuthorizedRelations
        End Function

        ''' <summary>
        ''' Get all reporting units for which the relation is authorized
        ''' </summary>
        ''' <returns>List of relation details</returns>
        Public Overridable Function mGetAllAuthorizationUnits(Optional iRequest As rdplnMEUBNWaarvoorGemachtigdRequestType = Nothing) As RelationDetailList
            Dim iRelationDetailList As New RelationDetailList

            Try
                Dim iService = mGetConnection()
                ' A caller-supplied request is sent exactly as given, including its requestID;
                ' otherwise the request carries only a requestID and no selMeldingeenheid, unlike
                ' mGetRelationDetails.
                Dim iSoapRequest As rdplnMEUBNWaarvoorGemachtigdRequestType = iRequest
                If iRequest Is Nothing Then
                    iSoapRequest = New rdplnMEUBNWaarvoorGemachtigdRequestType
                    iSoapRequest.requestID = Date.Now.ToString
                End If

                Dim iResponse = iService.rdplgnMEUBNWaarvoorGemachtigd(iSoapRequest)

                iRelationDetailList.pProcessingResult = mGetProcessingResult(iResponse.verwerkingsresultaat)

                'If true, the service indication indicates an error. The service retured zero results
                'ergens kunnen rommelpunten boven in, zie 7685568
                Dim iSomeErrorOccured As Boolean?
                ' Same test as in mGetRelationDetails, but here only IRD-00212 maps to NoData.
                iSomeErrorOccured = _
                                (iRelationDetailList.pProcessingResult.pSuccesIndicator.pEnum <> ESuccesIndicator.Y _
                                 OrElse iResponse.meldingeenheidgegevens Is Nothing)

                'Check if some error occured
                Select Case True
                    Case iSomeErrorOccured And iRelationDetailList.pProcessingResult.pErrorCode = "IRD-00212"
                        'Niet toegestaan: rolindicator Gemachtigde in combinatie met het opgegeven relatienummer Houder
                        iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.NoData) '40
                End Select

                ' The two Select Case blocks test complementary error-code conditions, so at most
                ' one of them changes pState.
                Select Case True
                    Case iSomeErrorOccured And iRelationDetailList.pProcessingResult.pErrorCode <> "IRD-00212"
                        iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Faulted) '30
                        Log.mWrite(EState.Warning, $"{iRelationDetailList.pProcessingResult.pErrorCode}: {iRelationDetailList.pProcessingResult.pErrorMessage}")
                End Select

                'If true, the service indication indicates no error. The service 
                'retured more than zero resulst 

                If iResponse IsNot Nothing AndAlso iResponse.meldingeenheidgegevens IsNot Nothing AndAlso iResponse.meldingeenheidgegevens.Count > 0 Then
                    ' As in mGetAuthorizations, this runs on any non-empty result and replaces an
                    ' error state set above; web failures that mGetRelationDetails reports as
                    ' TokenExpired end up as Faulted here.
                    iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Success) '10
                    For Each iMeldingeenheidgegevens In iResponse.meldingeenheidgegevens

                        Dim iRelationDetails = New RelationDetails
                        iRelationDetails.pName = iMeldingeenheidgegevens.naamHouder
                        iRelationDetails.pNumber = iMeldingeenheidgegevens.MEnummer
                        iRelationDetails.pRelationNumber = iMeldingeenheidgegevens.relatienummerHouder
                        iRelationDetails.pCity = iMeldingeenheidgegevens.plaatsnaamME
                        iRelationDetails.pZipcode = iMeldingeenheidgegevens.postcodeME
                        iRelationDetails.pAddress = iMeldingeenheidgegevens.adresOmsME

                        iRelationDetailList.Add(iRelationDetails)
                    Next
                End If
            Catch iException As Exception
                mLog(iException)
                iRelationDetailList.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                iRelationDetailList.pException = iException
            End Try

            Return iRelationDetailList
        End Function

        ''' <summary>
        ''' Add authorization to this relation
        ''' </summary>
        ''' <returns>Relations authorizations</returns>
        ''' <remarks>Agreement:1414</remarks>
        Public Overridable Function mAddAuthorization(iAuthorizedRelationAddRequest As AuthorizedRelationAddRequest) As AuthorizedRelationAddResponse
            Dim iAuthorizedRelationAddResponse = New AuthorizedRelationAddResponse

            Try
                Dim iService = mGetConnection()

                ' The actie value is the name of EAction.V from NHelpers.Enum.mGetName; one
                ' request here registers a single authorization.
                Dim iSoapRequest = New vastleggenMachtigingenRequestType With {
                                                                                    .requestID = Date.Now.ToString,
                                                                                    .actie = NHelpers.Enum.mGetName(EAction.V)
                                                                                }
                ' The request takes an array, so a one-element list is built and converted with
                ' ToArray.
                Dim iMachtigingVastleggenListType As List(Of machtigingVastleggenType) = New List(Of machtigingVastleggenType)
                Dim iMachtigingVastleggen = New machtigingVastleggenType
                iMachtigingVastleggen.relatienummerHouder = iAuthorizedRelationAddRequest.pNumberHolder
                ' The authorized party is always the relation set by mSetRelation, not a value
                ' from the request object.
                iMachtigingVastleggen.relatienummerGemachtigde = _relationNumber
                iMachtigingVastleggen.postcode = iAuthorizedRelationAddRequest.pZipcode
                iMachtigingVastleggen.huisnummer = iAuthorizedRelationAddRequest.pAddressNumber
                ' Both dates are sent as two-digit day, two-digit month and four-digit year joined
                ' by dashes, the same form mConvertDateTime reads back; an argument that is
                ' Nothing formats as an empty string.
                iMachtigingVastleggen.datumIngang = String.Format("{0:dd-MM-yyyy}", iAuthorizedRelationAddRequest.pFromDate)
                iMachtigingVastleggen.datumEinde = String.Format("{0:dd-MM-yyyy}", iAuthorizedRelationAddRequest.pUntilDate)
                iMachtigingVastleggen.typeMachtiging = NHelpers.Enum.mGetName(iAuthorizedRelationAddRequest.pAuthorizationType)
                ' verklaringIndicator is always sent as the name of EYesNo.J.
                iMachtigingVastleggen.verklaringIndicator = NHelpers.Enum.mGetName(EYesNo.J)
                iMachtigingVastleggenListType.Add(iMachtigingVastleggen)
                iSoapRequest.machtiging = iMachtigingVastleggenListType.ToArray

                Dim iSoapResult = iService.vastleggenMachtigingen(iSoapRequest)

                ' Each returned entry overwrites the same response fields, so with several entries
                ' the last one decides pState and the reported values.
                If iSoapResult IsNot Nothing AndAlso iSoapResult.machtigingenResponse IsNot Nothing AndAlso iSoapResult.machtigingenResponse.Any Then
                    For Each iMachtigingenResult In iSoapResult.machtigingenResponse
                        iAuthorizedRelationAddResponse.pProcessingResult = mGetProcessingResult(iMachtigingenResult.verwerkingsresultaat)
                        If iAuthorizedRelationAddResponse.pProcessingResult.pSuccesIndicator.pEnum <> ESuccesIndicator.Y Then
                            iAuthorizedRelationAddResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                        End If

                        If iAuthorizedRelationAddResponse.pProcessingResult.pSuccesIndicator.pEnum = ESuccesIndicator.Y Then
                            iAuthorizedRelationAddResponse.pState = mGetCode(Of EResponseState)(EResponseState.Success)
                        End If

                        iAuthorizedRelationAddResponse.pAgreementCode = iMachtigingenResult.codeOvereenkomst
                        iAuthorizedRelationAddResponse.pAgreementDescription = iMachtigingenResult.korteOmschrijvingOvereenkomst
                        iAuthorizedRelationAddResponse.pNumberHolder = iMachtigingenResult.relatienummerHouder
                        iAuthorizedRelationAddResponse.pAuthorizationType = mGetCode(Of EAuthorizationType)(iMachtigingenResult.typeMachtiging)
                        iAuthorizedRelationAddResponse.pFromDate = mConvertDateTime(iMachtigingenResult.datumIngang)
                        iAuthorizedRelationAddResponse.pUntilDate = mConvertDateTime(iMachtigingenResult.datumEinde)
                    Next
                End If

                ' No result, a missing array or an empty one is reported as Faulted even though no
                ' exception occurred, and pProcessingResult is not assigned in that case.
                If iSoapResult Is Nothing OrElse iSoapResult.machtigingenResponse Is Nothing OrElse Not iSoapResult.machtigingenResponse.Any Then
                    iAuthorizedRelationAddResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                End If

            Catch iException As Exception
                mLog(iException)
                iAuthorizedRelationAddResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                iAuthorizedRelationAddResponse.pException = iException
            End Try

            Return iAuthorizedRelationAddResponse
        End Function

        ''' <summary>
        ''' Reject authorization by the given relation
        ''' </summary>
        ''' <returns>Relations authorizations</returns>
        ''' <remarks>Agreement:1414</remarks>
        Public Overridable Function mRejectAuthorization(iAuthorizedRelationRejectRequest As AuthorizedRelationRejectRequest) As AuthorizedRelationRejectResponse
            Dim iAuthorizedRelationRejectResponse = New AuthorizedRelationRejectResponse

            Try
                Dim iService = mGetConnection()

                ' Mirrors mAddAuthorization using the end-authorization operation; postcode, house
                ' number and the declaration indicator are not sent.
                Dim iSoapRequest = New beeindigenMachtigingenRequestType With {
                                                                                    .requestID = Date.Now.ToString,
                                                                                    .actie = NHelpers.Enum.mGetName(EAction.V)
                                                                                }
                Dim iMachtigingVastleggenListType As List(Of beeindigenVastleggenType) = New List(Of beeindigenVastleggenType)
                Dim iMachtigingEinde = New beeindigenVastleggenType
                iMachtigingEinde.relatienummerHouder = iAuthorizedRelationRejectRequest.pNumberHolder
                iMachtigingEinde.relatienummerGemachtigde = _relationNumber 'neem altijd het gemachtigde, niet de houder.
                iMachtigingEinde.datumIngang = String.Format("{0:dd-MM-yyyy}", iAuthorizedRelationRejectRequest.pFromDate)
                iMachtigingEinde.datumEinde = String.Format("{0:dd-MM-yyyy}", iAuthorizedRelationRejectRequest.pUntilDate)
                iMachtigingEinde.typeMachtiging = NHelpers.Enum.mGetName(iAuthorizedRelationRejectRequest.pAuthorizationType)
                iMachtigingVastleggenListType.Add(iMachtigingEinde)
                iSoapRequest.machtigingEinde = iMachtigingVastleggenListType.ToArray

                Dim iSoapResult = iService.beeindigenMachtigingen(iSoapRequest)

                ' Same handling as in mAddAuthorization: the last entry decides the state and
                ' fields, and an absent or empty array is Faulted.
                If iSoapResult IsNot Nothing AndAlso iSoapResult.machtigingEindeResponse IsNot Nothing AndAlso iSoapResult.machtigingEindeResponse.Any Then
                    For Each iMachtigingenResult In iSoapResult.machtigingEindeResponse
                        iAuthorizedRelationRejectResponse.pProcessingResult = mGetProcessingResult(iMachtigingenResult.verwerkingsresultaat)
                        If iAuthorizedRelationRejectResponse.pProcessingResult.pSuccesIndicator.pEnum <> ESuccesIndicator.Y Then
                            iAuthorizedRelationRejectResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                        End If

                        If iAuthorizedRelationRejectResponse.pProcessingResult.pSuccesIndicator.pEnum = ESuccesIndicator.Y Then
                            iAuthorizedRelationRejectResponse.pState = mGetCode(Of EResponseState)(EResponseState.Success)
                        End If

                        iAuthorizedRelationRejectResponse.pAgreementCode = iMachtigingenResult.codeOvereenkomst
                        iAuthorizedRelationRejectResponse.pAgreementDescription = iMachtigingenResult.korteOmschrijvingOvereenkomst
                        iAuthorizedRelationRejectResponse.pNumberHolder = iMachtigingenResult.relatienummerHouder
                        iAuthorizedRelationRejectResponse.pAuthorizationType = mGetCode(Of EAuthorizationType)(iMachtigingenResult.typeMachtiging)
                        iAuthorizedRelationRejectResponse.pFromDate = mConvertDateTime(iMachtigingenResult.datumIngang)
                        iAuthorizedRelationRejectResponse.pUntilDate = mConvertDateTime(iMachtigingenResult.datumEinde)
                    Next
                End If

                If iSoapResult Is Nothing OrElse iSoapResult.machtigingEindeResponse Is Nothing OrElse Not iSoapResult.machtigingEindeResponse.Any Then
                    iAuthorizedRelationRejectResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                End If

            Catch iException As Exception
                mLog(iException)
                iAuthorizedRelationRejectResponse.pState = mGetCode(Of EResponseState)(EResponseState.Faulted)
                iAuthorizedRelationRejectResponse.pException = iException
            End Try

            Return iAuthorizedRelationRejectResponse
        End Function

        ''' <summary>
        ''' Any probe state other than Faulted and TokenExpired, such as Success or NoData, counts
        ''' as available; the thrown exception only routes control to the empty Catch, which logs
        ''' nothing.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            Dim iRes = False

            Try
                ' A list whose state is Faulted or TokenExpired, or an exception that escapes
                ' mGetRelationDetails, such as one from obtaining the connection, gives False.
                Dim iDetails = mGetRelationDetails("6275248")
                If iDetails Is Nothing OrElse iDetails.pState.pEnum = EResponseState.Faulted OrElse iDetails.pState.pEnum = EResponseState.TokenExpired Then
                    Throw New Exception("Service response invalid")
                Else
                    iRes = True
                End If
            Catch iEx As Exception

            End Try

            Return iRes
        End Function

        ''' <summary>
        ''' Every service call fetches its client through here, so the current _token is applied to
        ''' the client just before each request.
        ''' </summary>
        Protected Overrides Function mGetConnection() As NMinLnv.NServices.MachtigingenV3
            Dim iConnection = MyBase.mGetConnection()
            iConnection.mSetToken(_token)
            Return iConnection
        End Function

#End Region

#Region "Methods: Helpers"

        ''' <summary>
        ''' Copies foutcode and foutmelding as text and converts the two indicators through mGetCode
        ''' into EErrorType and EYesNo; a Nothing argument throws, and each caller's Catch reports
        ''' that as Faulted.
        ''' </summary>
        Private Function mGetProcessingResult(ByVal iVerwerkingsresultaat As verwerkingsresultaatType) As NMinLnv.NModels.ProcessingResult
            Return New NMinLnv.NModels.ProcessingResult() With {
                            .pErrorCode = iVerwerkingsresultaat.foutcode,
                            .pErrorMessage = iVerwerkingsresultaat.foutmelding,
                            .pErrorIndicatorType = mGetCode(Of EErrorType)(iVerwerkingsresultaat.soortFoutIndicator),
                            .pSuccesIndicator = mGetCode(Of EYesNo)(iVerwerkingsresultaat.succesIndicator)
                            }
        End Function

        ''' <summary>
        ''' Returns Nothing unless the text is exactly ten characters, the length of dd-MM-yyyy; a
        ''' ten-character text of another shape makes ParseExact throw. Example: day 7 of month 3
        ''' written as 07-03- plus a four-digit year parses, while the unpadded 7-3- plus year has
        ''' eight characters and yields Nothing.
        ''' </summary>
        Private Function mConvertDateTime(ByVal iStrDateTime As String) As DateTime?
            Dim iDateTime As DateTime? = Nothing
            If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length = 10 Then
                iDateTime = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy", Globalization.CultureInfo.CurrentCulture.DateTimeFormat)
            End If

            Return iDateTime
        End Function

#End Region

    End Class
End Namespace
