' Wraps a web-service client for MeldingenWS and turns its request and response objects into
' NModels results. Each Vastleggen method puts the stored relation number and UBN and a single
' animal record into one request, and sends it through mGetConnection. It then maps the first
' response record into a ProcessingResult; any exception becomes a logged N result. The Raadplegen
' methods query notifications, either by trying statuses in turn or by building a filtered query
' whose answer becomes an AnimalNotifications set with an optional bounded retry. mSetUrl and
' mSetAuthentication must run first, because mInit, mGetRelationDetails and mGetAnimalDetails
' reuse those fields to configure ReferentieWS, MachtigingenWS and DierenWS clients. mSetRelation
' and mSetAnimalGroup supply values that later requests read, and mSynchroniseRelation hands this
' object to AnimalSynchronisation.
Namespace NServices.NMinLnv
	''' <summary>
	''' The base class is typed on the service client class; mGetConnection is not declared in this
	''' class and returns that client, and every request below goes through it.
	''' </summary>
	Public Class MeldingenWS : Inherits NCommon.WebService(Of Global.BrireTix.NServices.NMinLnv.NServices.MeldingenWS)
		Implements NInterfaces.IMeldingen

#Region "Attributes"

		''' <summary>
		''' Kept beside the base copy so sibling service URLs can be derived from it. mInit,
		''' mGetRelationDetails and mGetAnimalDetails call Replace on it, so mSetUrl must have run
		''' before any of them.
		''' </summary>
		Private _url As String
		''' <summary>
		''' Credentials are kept so they can be handed on to the ReferentieWS, MachtigingenWS and
		''' DierenWS clients that this class creates.
		''' </summary>
		Private _username As String
		Private _password As String

		''' <summary>
		''' Copied into relatienummerHouder of every Vastleggen, Raadplegen and Intrekken request
		''' built afterwards; only mSetRelation sets it.
		''' </summary>
		Private _relationNumber As String
		''' <summary>
		''' Sent as meldingeenheid and compared by mRelationEquals. The generic notification query
		''' sends relation number and UBN only when both are non-empty.
		''' </summary>
		Private _ubnNumber As String

		''' <summary>
		''' Set by mSetAnimalGroup and read by the generic notification query as selDiersoort and by
		''' mGetAnimalDetails as the group to look up.
		''' </summary>
		Private _animalGroup As NEnums.EAnimalGroup

		''' <summary>
		''' Created on first use by mGetAnimalDetails and reused after that, so it keeps the URL,
		''' credentials and relation that were current at that moment.
		''' </summary>
		Private _dierdetailsWS As DierenWS = Nothing

		''' <summary>
		''' Retry counter for the generic mRaadplegenMeldingenAlg. It is an instance field, so the
		''' recursive retries of one call share it, and it goes back to zero when a call chain ends.
		''' </summary>
		Private _triesRaadplegen As Int32 = 0

		''' <summary>
		''' Created on first use by mGetRelationDetails and cached the same way as the DierenWS
		''' client.
		''' </summary>
		Private _machtigingWS As MachtigingenWS = Nothing

#End Region

#Region "Configuration / Authentication"

		''' <summary>
		''' Requires mSetUrl and mSetAuthentication to have run already, because _url, _username and
		''' _password are read after the base initialisation.
		''' </summary>
		Public Overrides Sub mInit()
			' Each mInit call creates a fresh ReferentieWS and registers it as code list loader
			' before MyBase.mInit; it is configured only after the base step.
			Dim lReferentieWS As New ReferentieWS
			Me.mSetCodelistLoader(lReferentieWS)

			MyBase.mInit()

			' Every occurrence of MeldingenWS in the URL is replaced, so a URL ending in
			' MeldingenWS points to ReferentieWS at the same place; a URL without that text is
			' used unchanged.
			lReferentieWS.mSetUrl(_url.Replace("MeldingenWS", "ReferentieWS"))
			lReferentieWS.mSetAuthentication(_username, _password)
			lReferentieWS.mInit()
		End Sub

		''' <summary>
		''' Forwards to the base and keeps a copy for deriving sibling URLs; calling it after a
		''' MachtigingenWS or DierenWS client has been cached does not change that client.
		''' </summary>
		Public Overrides Sub mSetUrl(ByVal iUrl As String)
			MyBase.mSetUrl(iUrl)

			_url = iUrl
		End Sub

		''' <summary>
		''' Forwards to the base and keeps both values for the sibling clients; clients already
		''' cached keep the credentials they were given.
		''' </summary>
		Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String)
			MyBase.mSetAuthentication(iUsername, iPassword)

			_password = iPassword
			_username = iUsername
		End Sub

		''' <summary>
		''' Only stores the values: requests built afterwards read them, while cached MachtigingenWS
		''' or DierenWS clients keep what they were created with.
		''' </summary>
		Public Sub mSetRelation(iRelationNumber As String, iUbnNumber As String) Implements NInterfaces.IWebServices.mSetRelation
			_relationNumber = iRelationNumber
			_ubnNumber = iUbnNumber
		End Sub

#End Region

		''' <summary>
		''' Runs one AnimalSynchronisation with this service and the request, and returns its
		''' notifications. The result is read inside the Using block, so it is taken before the
		''' synchronisation is disposed; an exception from mExecute is not caught here and
		''' propagates after disposal.
		''' </summary>
		Public Function mSynchroniseRelation(iRequestSynchronisation As NModels.SyncMinLnvRequest) As IList(Of NModels.AnimalNotification) Implements NInterfaces.IMeldingen.mSynchroniseRelation
			Dim lAnimalNotifications As New List(Of NModels.AnimalNotification)

			Using lSynchronisation As New AnimalSynchronisation(Me, iRequestSynchronisation)
				lSynchronisation.mExecute()

				lAnimalNotifications = lSynchronisation.pAnimalNotifications
			End Using

			Return lAnimalNotifications
		End Function

#Region "Vastleggen ..."

#Region "Aanvoer"

		''' <summary>
		''' Sends one Aanvoer notification for a single animal and returns the processing result of
		''' the first response record. Exceptions are caught, logged and returned as an N result
		''' carrying the exception rather than thrown.
		''' </summary>
		Public Overridable Function mExecuteVastleggenAanvoerMelding(iRequestID As String, _
																	 iDate As Date, _
																	 iAnimalCountry As String, _
																	 iAnimalNumber As String, _
																	 iAnimalGroup As String, _
																	 iReportUnitOrigin As Int32?, _
																	 iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenAanvoerMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenAanvoerMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenAanvoerMeldingRequestType
				' The caller's request ID is passed through unchanged; relation number and UBN
				' come from mSetRelation.
				lVastleggenAanvoerMeldingRequestType.requestID = iRequestID
				lVastleggenAanvoerMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenAanvoerMeldingRequestType.meldingeenheid = _ubnNumber
				' Both the action and the fixed N herstelIndicator are turned into service codes
				' through mGetCode before sending.
				lVastleggenAanvoerMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenAanvoerMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Header
				Dim lTransportAanvoerGegevensType As New ref.nl.minlnv.meldingenws.transportAanvoerGegevensType
				' The format gives a two-digit day, a two-digit month and a four-digit year
				' separated by hyphens; the time part of the date is dropped.
				lTransportAanvoerGegevensType.aanvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate)
				' A missing origin leaves the field Nothing. Otherwise the integer is sent as its
				' decimal text, so 1234567 becomes "1234567".
				lTransportAanvoerGegevensType.meldingeenheidHerkomst = If(Not iReportUnitOrigin Is Nothing, iReportUnitOrigin.Value.ToString, Nothing)
				lVastleggenAanvoerMeldingRequestType.transportAanvoerGegevens = lTransportAanvoerGegevensType

				'Animal
				Dim lDiergroepsgegevensRequestType As New ref.nl.minlnv.meldingenws.diergroepsgegevensRequestType
				' Country and animal group arrive as strings and go through mGetCode to become the
				' codes the service expects.
				lDiergroepsgegevensRequestType.dierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergroepsgegevensRequestType.dierLevensnummer = iAnimalNumber
				lDiergroepsgegevensRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' The request carries an array of exactly one animal, which is why only element 0
				' of the response is read below.
				lVastleggenAanvoerMeldingRequestType.diergegevensRequest = {lDiergroepsgegevensRequestType}

				'Execute request
				Dim lVastleggenAanvoerMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenAanvoerMeldingResponseType = lMeldingenWS.vastleggenAanvoerMelding(lVastleggenAanvoerMeldingRequestType)

				' An empty response array is turned into an exception so the catch reports N with
				' a clear message instead of an index error on element 0; a Nothing array fails
				' here with a null reference and ends in the same catch.
				If lVastleggenAanvoerMeldingResponse.diergegevensResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensResponse' available")
				End If

				'Get result info
				If Not lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				' foutcode and foutmelding are copied even when Nothing; only the two indicator
				' fields go through mGetCode.
				lProcessingResult.pErrorCode = lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenAanvoerMeldingResponse.diergegevensResponse(0).meldingnummer
			Catch ex As Exception
				' The failure path sets N explicitly, so callers test pSuccesIndicator and read
				' pException for the cause.
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Same flow as the Aanvoer method, but the header holds only the import date and the
		''' animal record adds an origin country and a birth date.
		''' </summary>
		Public Overridable Function mExecuteVastleggenImportMelding(iRequestID As String, _
																	iDate As Date, _
																	iAnimalCountry As String, _
																	iAnimalNumber As String, _
																	iAnimalGroup As String, _
																	iAnimalOriginCountry As String, _
																	iDateBirth As Date, _
																	iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenImportMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenImportMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenImportMeldingRequestType
				lVastleggenImportMeldingRequestType.requestID = iRequestID
				lVastleggenImportMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenImportMeldingRequestType.meldingeenheid = _ubnNumber
				lVastleggenImportMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenImportMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Header
				Dim lTransportImportGegevensType As New ref.nl.minlnv.meldingenws.transportImportGegevensType
				' Same dd-MM-yyyy text as the other methods; the time part is dropped.
				lTransportImportGegevensType.importdatum = String.Format("{0:dd-MM-yyyy}", iDate)
				lVastleggenImportMeldingRequestType.transportImportGegevens = lTransportImportGegevensType

				'Animal
				Dim lDiergegevensImportRequestType As New ref.nl.minlnv.meldingenws.diergegevensImportRequestType
				lDiergegevensImportRequestType.dierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensImportRequestType.dierLevensnummer = iAnimalNumber
				' The origin country is mapped through mGetCode like the animal's own country, so
				' both must be values mGetCode can resolve.
				lDiergegevensImportRequestType.dierHerkomstLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalOriginCountry).pCode
				' The birth date is required here and uses the same day-month-year pattern as the
				' import date.
				lDiergegevensImportRequestType.dierGeboortedatum = String.Format("{0:dd-MM-yyyy}", iDateBirth)
				lDiergegevensImportRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				lVastleggenImportMeldingRequestType.diergegevensImportRequest = {lDiergegevensImportRequestType}

				'Execute request
				Dim lVastleggenImportMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenImportMeldingResponseType = lMeldingenWS.vastleggenImportMelding(lVastleggenImportMeldingRequestType)

				' Same guard as in the Aanvoer method: an empty or missing response array ends in
				' the catch as an N result.
				If lVastleggenImportMeldingResponse.diergegevensImportResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensImportResponse' available")
				End If

				'Get result info
				If Not lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.succesIndicator)
				End If

				' Copied as is, even when the service sent no error code.
				lProcessingResult.pErrorCode = lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.foutcode

				If Not lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenImportMeldingResponse.diergegevensImportResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenImportMeldingResponse.diergegevensImportResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Same flow without a transport header: the date goes into doodDatum on the single animal
		''' record, and the animal is addressed through the sel fields.
		''' </summary>
		Public Overridable Function mExecuteVastleggenDoodMelding(iRequestID As String, _
																  iDate As Date, _
																  iAnimalCountry As String, _
																  iAnimalNumber As String, _
																  iAnimalGroup As String, _
																  iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenDoodMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenDoodMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenDoodMeldingRequestType
				lVastleggenDoodMeldingRequestType.requestID = iRequestID
				lVastleggenDoodMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenDoodMeldingRequestType.meldingeenheid = _ubnNumber
				lVastleggenDoodMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenDoodMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Animal
				Dim lDiergegevensDoodRequestType As New ref.nl.minlnv.meldingenws.diergegevensDoodRequestType
				lDiergegevensDoodRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensDoodRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensDoodRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' Formatted as day-month-year text with the time dropped.
				lDiergegevensDoodRequestType.doodDatum = String.Format("{0:dd-MM-yyyy}", iDate)
				lVastleggenDoodMeldingRequestType.diergegevensDoodRequest = {lDiergegevensDoodRequestType}

				'Execute request
				Dim lVastleggenDoodMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenDoodMeldingResponseType = lMeldingenWS.vastleggenDoodMelding(lVastleggenDoodMeldingRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenDoodMeldingResponse.diergegevensDoodResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensDoodResponse' available")
				End If

				'Get result info
				If Not lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.succesIndicator)
				End If

				lProcessingResult.pErrorCode = lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.foutcode

				If Not lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenDoodMeldingResponse.diergegevensDoodResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Same flow as the Aanvoer method, with the destination unit in the header instead of the
		''' origin, and the animal addressed through the sel fields.
		''' </summary>
		Public Overridable Function mExecuteVastleggenAfvoerMelding(iRequestID As String, _
																	iDate As Date, _
																	iAnimalCountry As String, _
																	iAnimalNumber As String, _
																	iAnimalGroup As String, _
																	iReportUnitDestination As Int32?, _
																	iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenAfvoerMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenAfvoerMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenAfvoerMeldingRequestType
				lVastleggenAfvoerMeldingRequestType.requestID = iRequestID
				lVastleggenAfvoerMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenAfvoerMeldingRequestType.meldingeenheid = _ubnNumber
				lVastleggenAfvoerMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenAfvoerMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Header
				Dim lTransportAfvoerGegevensType As New ref.nl.minlnv.meldingenws.transportAfvoerGegevensType
				lTransportAfvoerGegevensType.afvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate)
				' Nothing leaves meldingeenheidBestemming unset; a value is sent as its decimal
				' text.
				lTransportAfvoerGegevensType.meldingeenheidBestemming = If(Not iReportUnitDestination Is Nothing, iReportUnitDestination.Value.ToString, Nothing)
				lVastleggenAfvoerMeldingRequestType.transportAfvoerGegevens = lTransportAfvoerGegevensType

				'Animal
				Dim lDiergegevensRequestType As New ref.nl.minlnv.meldingenws.diergegevensSelRequestType
				lDiergegevensRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' Exactly one animal per request, matching the single response record read below.
				lVastleggenAfvoerMeldingRequestType.diergegevensSelRequest = {lDiergegevensRequestType}

				'Execute request
				Dim lVastleggenAfvoerMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenAfvoerMeldingResponseType = lMeldingenWS.vastleggenAfvoerMelding(lVastleggenAfvoerMeldingRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenAfvoerMeldingResponse.diergegevensSelResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensSelResponse' available")
				End If

				'Get result info
				If Not lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenAfvoerMeldingResponse.diergegevensSelResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Same flow as the other Vastleggen methods; the header carries only the date, which goes
		''' into afvoerdatum of the export transport type.
		''' </summary>
		Public Overridable Function mExecuteVastleggenExportMelding(iRequestID As String, _
																	iDate As Date, _
																	iAnimalCountry As String, _
																	iAnimalNumber As String, _
																	iAnimalGroup As String, _
																	iReportUnitDestination As Int32?, _
																	iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenExportMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenExportMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenExportMeldingRequestType
				lVastleggenExportMeldingRequestType.requestID = iRequestID
				lVastleggenExportMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenExportMeldingRequestType.meldingeenheid = _ubnNumber
				lVastleggenExportMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenExportMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Header
				Dim lTransportExportGegevensType As New ref.nl.minlnv.meldingenws.transportExportGegevensType
				' Formatted as day-month-year text with the time dropped.
				lTransportExportGegevensType.afvoerdatum = String.Format("{0:dd-MM-yyyy}", iDate)
				lVastleggenExportMeldingRequestType.transportExportGegevens = lTransportExportGegevensType

				'Animal
				Dim lDiergegevensExportRequestType As New ref.nl.minlnv.meldingenws.diergegevensExportRequestType
				lDiergegevensExportRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensExportRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensExportRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				lVastleggenExportMeldingRequestType.diergegevensExportRequest = {lDiergegevensExportRequestType}

				'Execute request
				Dim lVastleggenExportMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenExportMeldingResponseType = lMeldingenWS.vastleggenExportMelding(lVastleggenExportMeldingRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenExportMeldingResponse.diergegevensExportResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensExportResponse' available")
				End If

				'Get result info
				If Not lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenExportMeldingResponse.diergegevensExportResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenExportMeldingResponse.diergegevensExportResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Declared without Overridable or an interface mapping, so it is reachable only through
		''' this class type. It follows the same request and result handling, with a replacement tag
		''' added to the animal record.
		''' </summary>
		Public Function mExecuteVastleggenVervangendMerk(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAnimalReplacementCountry As String, iAnimalReplacementNumber As String, iAction As NEnums.EAction) As NModels.ProcessingResult
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenVervangendMerkRequestType As New ref.nl.minlnv.meldingenws.vastleggenVervangendMerkRequestType
				lVastleggenVervangendMerkRequestType.requestID = iRequestID
				lVastleggenVervangendMerkRequestType.relatienummerHouder = _relationNumber
				lVastleggenVervangendMerkRequestType.meldingeenheid = _ubnNumber
				lVastleggenVervangendMerkRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode
				lVastleggenVervangendMerkRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Animal
				Dim lDiergegevensVervangendMerkRequestType As New ref.nl.minlnv.meldingenws.diergegevensVervangendMerkRequestType
				lDiergegevensVervangendMerkRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensVervangendMerkRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensVervangendMerkRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' The replacement date uses the same day-month-year text as the other methods.
				lDiergegevensVervangendMerkRequestType.vervangingsdatum = String.Format("{0:dd-MM-yyyy}", iDate)
				' The replacement country is sent as given, not through mGetCode, so the caller
				' must pass the code the service expects; the replacement number is also passed
				' unchanged.
				lDiergegevensVervangendMerkRequestType.dierVervangendLandcode = iAnimalReplacementCountry
				lDiergegevensVervangendMerkRequestType.dierVervangendLevensnummer = iAnimalReplacementNumber
				lVastleggenVervangendMerkRequestType.diergegevensVervangendMerkRequest = {lDiergegevensVervangendMerkRequestType}

				'Execute request
				Dim lVastleggenVervangendMerkResponse As ref.nl.minlnv.meldingenws.vastleggenVervangendMerkResponseType = lMeldingenWS.vastleggenVervangendMerk(lVastleggenVervangendMerkRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensVervangendMerkResponse' available")
				End If

				'Get result info
				If Not lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenVervangendMerkResponse.diergegevensVervangendMerkResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Takes no date and sets no herstelIndicator, unlike the other Vastleggen methods; the
		''' result handling is otherwise identical.
		''' </summary>
		Public Function mExecuteVastleggenTijdelijkMerk(iRequestID As String, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAnimalTemporaryCountry As String, iAnimalTemporaryNumber As String, iAction As NEnums.EAction) As NModels.ProcessingResult
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenTijdelijkMerkRequestType As New ref.nl.minlnv.meldingenws.vastleggenTijdelijkMerkRequestType
				lVastleggenTijdelijkMerkRequestType.requestID = iRequestID
				lVastleggenTijdelijkMerkRequestType.relatienummerHouder = _relationNumber
				lVastleggenTijdelijkMerkRequestType.meldingeenheid = _ubnNumber
				lVastleggenTijdelijkMerkRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode

				'Animal
				Dim lDiergegevensTijdelijkMerkRequestType As New ref.nl.minlnv.meldingenws.diergegevensTijdelijkMerkRequestType
				lDiergegevensTijdelijkMerkRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensTijdelijkMerkRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensTijdelijkMerkRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' The temporary country and number are sent exactly as given, without mGetCode.
				lDiergegevensTijdelijkMerkRequestType.dierTijdelijkLandcode = iAnimalTemporaryCountry
				lDiergegevensTijdelijkMerkRequestType.dierTijdelijkLevensnummer = iAnimalTemporaryNumber
				lVastleggenTijdelijkMerkRequestType.diergegevensTijdelijkMerkRequest = {lDiergegevensTijdelijkMerkRequestType}

				'Execute request
				Dim lVastleggenTijdelijkMerkResponse As ref.nl.minlnv.meldingenws.vastleggenTijdelijkMerkResponseType = lMeldingenWS.vastleggenTijdelijkMerk(lVastleggenTijdelijkMerkRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensTijdelijkMerkResponse' available")
				End If

				'Get result info
				If Not lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenTijdelijkMerkResponse.diergegevensTijdelijkMerkResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' The date is optional here: Nothing leaves geboortedatum unset instead of sending a
		''' formatted value.
		''' </summary>
		Public Overridable Function mExecuteVastleggenGeboorteMelding(iRequestID As String, _
																	  iDate As Date?, _
																	  iAnimalCountry As String, _
																	  iAnimalNumber As String, _
																	  iAnimalGroup As String, _
																	  iAction As NEnums.EAction) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteVastleggenGeboorteMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lVastleggenGeboorteMeldingRequestType As New ref.nl.minlnv.meldingenws.vastleggenGeboorteMeldingRequestType
				lVastleggenGeboorteMeldingRequestType.requestID = iRequestID
				lVastleggenGeboorteMeldingRequestType.relatienummerHouder = _relationNumber
				lVastleggenGeboorteMeldingRequestType.meldingeenheid = _ubnNumber
				lVastleggenGeboorteMeldingRequestType.actie = Me.mGetCode(Of NEnums.EAction)(iAction).pCode

				lVastleggenGeboorteMeldingRequestType.herstelIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N).pCode

				'Animal
				Dim lDiergegevensGeboorteRequestType As New ref.nl.minlnv.meldingenws.diergegevensGeboorteRequestType
				' When the nullable date has a value, String.Format formats that value with the
				' same day-month-year pattern as elsewhere.
				lDiergegevensGeboorteRequestType.geboortedatum = If(iDate Is Nothing, Nothing, String.Format("{0:dd-MM-yyyy}", iDate))
				lDiergegevensGeboorteRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
				lDiergegevensGeboorteRequestType.selDierLevensnummer = iAnimalNumber
				lDiergegevensGeboorteRequestType.dierSoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode
				' Gender is fixed to the Female code for every birth notification sent by this
				' method.
				lDiergegevensGeboorteRequestType.dierGeslacht = Me.mGetCode(Of NEnums.EGender)(NEnums.EGender.Female).pCode

				lVastleggenGeboorteMeldingRequestType.diergegevensGeboorteRequest = {lDiergegevensGeboorteRequestType}

				'Execute request
				Dim lVastleggenGeboorteMeldingResponse As ref.nl.minlnv.meldingenws.vastleggenGeboorteMeldingResponseType = lMeldingenWS.vastleggenGeboorteMelding(lVastleggenGeboorteMeldingRequestType)

				' An empty or missing response array ends in the catch as an N result with the
				' exception.
				If lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse.Length = 0 Then
					Throw New Exception("No 'diergegevensGeboorteResponse' available")
				End If

				'Get result info
				If Not lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.foutcode
				If Not lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).verwerkingsresultaat.foutmelding

				'Get reportnumber
				lProcessingResult.pReportNumber = lVastleggenGeboorteMeldingResponse.diergegevensGeboorteResponse(0).meldingnummer
			Catch ex As Exception
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

#End Region

#End Region

#Region "Raadplegen ..."

		''' <summary>
		''' Queries notifications for one animal and message type, trying one notification status
		''' after another until the service answers J. Only the last response is mapped, so when no
		''' status succeeds the result reflects the final status tried.
		''' </summary>
		Public Overridable Function mExecuteRaadplegenMeldingenAlg(iRequestID As String, _
														   iDateFrom As Date, _
														   iDateUntil As Date, _
														   iAnimalCountry As String, _
														   iAnimalNumber As String, _
														   iAnimalGroup As String, _
														   iMeldingType As String) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteRaadplegenMeldingenAlg
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Execute request
				Dim lRaadplegenMeldingAlgResponse As ref.nl.minlnv.meldingenws.raadplegenMeldingAlgResponseType = Nothing

				' Statuses are tried in the order mGetValues yields them, and each iteration
				' builds a fresh connection and request.
				For Each loMeldingStatus In NHelpers.[Enum].mGetValues(Of NEnums.ENotificationStatus)()
					Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

					Dim lRaadplegenMeldingAlgRequestType As New ref.nl.minlnv.meldingenws.raadplegenMeldingAlgRequestType

					lRaadplegenMeldingAlgRequestType.requestID = iRequestID
					lRaadplegenMeldingAlgRequestType.relatienummerHouder = _relationNumber
					lRaadplegenMeldingAlgRequestType.meldingeenheid = _ubnNumber

					lRaadplegenMeldingAlgRequestType.gebeurtenisBegindatum = String.Format("{0:dd-MM-yyyy}", iDateFrom)
					lRaadplegenMeldingAlgRequestType.gebeurtenisEinddatum = String.Format("{0:dd-MM-yyyy}", iDateUntil)

					lRaadplegenMeldingAlgRequestType.selDierLandcode = Me.mGetCode(Of NEnums.ECountry)(iAnimalCountry).pCode
					lRaadplegenMeldingAlgRequestType.selDierLevensnummer = iAnimalNumber
					lRaadplegenMeldingAlgRequestType.selDiersoort = Me.mGetCode(Of NEnums.EAnimalGroup)(iAnimalGroup).pCode

					Dim lStatusgegevensType As New ref.nl.minlnv.meldingenws.statusgegevensType
					' The enum value is passed to mGetCode as an integer via CInt.
					lStatusgegevensType.selMeldingStatus = Me.mGetCode(Of NEnums.ENotificationStatus)(CInt(loMeldingStatus)).pCode
					lRaadplegenMeldingAlgRequestType.statusgegevens = lStatusgegevensType

					Dim lBerichttypegegevensType As New ref.nl.minlnv.meldingenws.berichttypegegevensType
					' The message type is sent as the raw string the caller gives, not through
					' mGetCode.
					lBerichttypegegevensType.selBerichttype = iMeldingType
					lRaadplegenMeldingAlgRequestType.berichttypegegevens = lBerichttypegegevensType

					lRaadplegenMeldingAlgResponse = lMeldingenWS.raadplegenMeldingenAlg(lRaadplegenMeldingAlgRequestType)

					' Stops at the first status whose response has success indicator J; later
					' statuses are not queried.
					If Me.mGetCode(Of NEnums.EYesNo)(lRaadplegenMeldingAlgResponse.verwerkingsresultaat.succesIndicator).pEnum = NEnums.EYesNo.J Then
						Exit For
					End If
				Next


				'Get result info
				If Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat Is Nothing AndAlso _
				   Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lRaadplegenMeldingAlgResponse.verwerkingsresultaat.succesIndicator)
				End If

				If Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat Is Nothing AndAlso _
				   Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lRaadplegenMeldingAlgResponse.verwerkingsresultaat.soortFoutIndicator)
				End If

				If Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat Is Nothing AndAlso _
				   Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat.foutcode Is Nothing Then
					' pErrorCode stays unset when the response has no foutcode; mIsAvailable
					' compares this value.
					lProcessingResult.pErrorCode = lRaadplegenMeldingAlgResponse.verwerkingsresultaat.foutcode
				End If

				If Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat Is Nothing AndAlso _
				   Not lRaadplegenMeldingAlgResponse.verwerkingsresultaat.foutmelding Is Nothing Then
					lProcessingResult.pErrorMessage = lRaadplegenMeldingAlgResponse.verwerkingsresultaat.foutmelding
				End If

				' Only the meldingnummer of the first returned notification is kept; a Nothing or
				' empty list leaves pReportNumber unset.
				If Not lRaadplegenMeldingAlgResponse.meldinggegevens Is Nothing AndAlso _
				   lRaadplegenMeldingAlgResponse.meldinggegevens.Length > 0 Then
					lProcessingResult.pReportNumber = lRaadplegenMeldingAlgResponse.meldinggegevens(0).meldingnummer
				End If
			Catch ex As Exception
				' Any failure, including one during the loop, is logged and returned as an N
				' result with the exception.
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

		''' <summary>
		''' Fixed to AnimalNotification and passes no iMaxTries, so the default 0 applies and a
		''' FAILED query is not retried. iEventStartDate and iEventEndDate go into the generic
		''' method's sync parameters, which fill periodeBegindatum and periodeEinddatum.
		''' </summary>
		Public Function mRaadplegenMeldingenAlg(iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus, iStartDate As Date?, iEndDate As Date?, iEventStartDate As Date?, iEventEndDate As Date?) As NModels.AnimalNotifications(Of NModels.AnimalNotification) Implements NInterfaces.IMeldingen.mRaadplegenMeldingenAlg
			Return Me.mRaadplegenMeldingenAlg(Of NModels.AnimalNotification)(iBerichtType, iNotificationStatus, iStartDate, iEndDate, iEventStartDate, iEventEndDate)
		End Function

		''' <summary>
		''' Queries notifications of one message type and status. It returns a set whose pState is
		''' SUCCESS, NoData or FAILED, the states AnimalSynchronisation reads; FAILED is retried as
		''' described below.
		''' </summary>
		Public Function mRaadplegenMeldingenAlg(Of TAnimalNotification As {NModels.AnimalNotification, New})(ByVal iBerichtType As NEnums.EMessageType, _
																											ByVal iNotificationStatus As NEnums.ENotificationStatus, _
																											ByVal iStartDate As Date?, _
																											ByVal iEndDate As Date?, _
																											ByVal iSyncStartDate As Date?, _
																											ByVal iSyncEndDate As Date?, _
																											Optional ByVal iMaxTries As Int32 = 0) As NModels.AnimalNotifications(Of TAnimalNotification) Implements NInterfaces.IMeldingen.mRaadplegenMeldingenAlg

			' Returned as is if building or sending the request fails before the response arrives;
			' the catch then marks it FAILED.
			Dim lAnimalNotifications As New NModels.AnimalNotifications(Of TAnimalNotification)

			Try
				'Set request
				Dim lRequestMeldingAlg As New ref.nl.minlnv.meldingenws.raadplegenMeldingAlgRequestType
				' The request ID is the current time as current-culture text.
				lRequestMeldingAlg.requestID = DateTime.Now.ToString
				' The animal group stored by mSetAnimalGroup is assigned directly, not through
				' mGetCode.
				lRequestMeldingAlg.selDiersoort = _animalGroup

				' When either value is empty, neither relatienummerHouder nor meldingeenheid is
				' sent.
				If Not String.IsNullOrEmpty(_relationNumber) AndAlso _
				   Not String.IsNullOrEmpty(_ubnNumber) Then
					lRequestMeldingAlg.relatienummerHouder = _relationNumber
					lRequestMeldingAlg.meldingeenheid = _ubnNumber
				End If

				' Each of the four dates is optional and filled independently: gebeurtenis dates
				' come from iStartDate and iEndDate, periode dates from the sync pair.
				If iStartDate.HasValue Then
					lRequestMeldingAlg.gebeurtenisBegindatum = String.Format("{0:dd-MM-yyyy}", iStartDate.Value)
				End If

				If iEndDate.HasValue Then
					lRequestMeldingAlg.gebeurtenisEinddatum = String.Format("{0:dd-MM-yyyy}", iEndDate.Value)
				End If

				If iSyncStartDate.HasValue Then
					lRequestMeldingAlg.periodeBegindatum = String.Format("{0:dd-MM-yyyy}", iSyncStartDate.Value)
				End If

				If iSyncEndDate.HasValue Then
					lRequestMeldingAlg.periodeEinddatum = String.Format("{0:dd-MM-yyyy}", iSyncEndDate.Value)
				End If

				' These flag values are the same for every query made through this method.
				lRequestMeldingAlg.indEigenMeldingen = "J"
				lRequestMeldingAlg.indAndereMeldingen = "N"
				lRequestMeldingAlg.indHerstelInformatieLeveren = "J"

				lRequestMeldingAlg.statusgegevens = New ref.nl.minlnv.meldingenws.statusgegevensType
				' Status and message type both go through mGetCode, so one call covers exactly one
				' status and one message type.
				lRequestMeldingAlg.statusgegevens.selMeldingStatus = Me.mGetCode(Of NEnums.ENotificationStatus)(iNotificationStatus).pCode

				lRequestMeldingAlg.berichttypegegevens = New ref.nl.minlnv.meldingenws.berichttypegegevensType
				lRequestMeldingAlg.berichttypegegevens.selBerichttype = Me.mGetCode(Of NEnums.EMessageType)(iBerichtType).pCode

				lRequestMeldingAlg.aantal = Nothing

				lRequestMeldingAlg.indAlleenHerstelbaar = "0"

				'Execute request
				Dim lResponseMeldingAlg As ref.nl.minlnv.meldingenws.raadplegenMeldingAlgResponseType = Me.mGetConnection.raadplegenMeldingenAlg(lRequestMeldingAlg)

				'Get result
				lAnimalNotifications = New NModels.AnimalNotifications(Of TAnimalNotification)
				' Maps all four fields without null checks. A missing verwerkingsresultaat throws
				' and ends as FAILED.
				lAnimalNotifications.pProcessingResult = Me.mGetProcessingResult(lResponseMeldingAlg.verwerkingsresultaat)
				' The IRD-00187 check must stay before the general N check below. Otherwise that
				' code would be reported as FAILED instead of NoData.
				If lAnimalNotifications.pState Is Nothing AndAlso _
				   lAnimalNotifications.pProcessingResult.pSuccesIndicator.pEnum = NEnums.EYesNo.N AndAlso _
				   lAnimalNotifications.pProcessingResult.pErrorCode = "IRD-00187" Then
					lAnimalNotifications.pState = Me.mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.NoData)
				End If
				' Any other unsuccessful answer becomes FAILED. The notifications are then
				' not converted and pNotifications is left unset.
				If lAnimalNotifications.pState Is Nothing AndAlso lAnimalNotifications.pProcessingResult.pSuccesIndicator.pEnum = NEnums.EYesNo.N Then
					lAnimalNotifications.pState = Me.mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.FAILED)
				End If
				If lAnimalNotifications.pState Is Nothing Then
					' Each converted notification is stamped with the status that was queried
					' here.
					lAnimalNotifications.pNotifications = Me.mConvertToAnimalNotifications(Of TAnimalNotification)(lResponseMeldingAlg.meldinggegevens, iBerichtType, iNotificationStatus)
					lAnimalNotifications.pState = Me.mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)
				End If

				'Exception?
			Catch ex As Exception
				' Exceptions set FAILED and keep the exception, which makes them eligible for the
				' retry below.
				Me.mLog(ex)
				lAnimalNotifications.pState = Me.mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.FAILED)
				lAnimalNotifications.pException = ex
			End Try

			' Every path through the try and catch above sets pState, so pEnum.Value is present
			' here. Retries happen only for FAILED with a positive iMaxTries. With iMaxTries 2 and
			' every attempt failing, the counter goes from 0 to 1 to 2 over two recursive calls,
			' the third call no longer retries, and three requests are sent in all.
			If lAnimalNotifications.pState.pEnum.Value = NCommon.NEnums.EResponseState.FAILED AndAlso _
			   iMaxTries > 0 AndAlso _
			   _triesRaadplegen < iMaxTries Then

				_triesRaadplegen += 1

				' The recursive result replaces this call's result, so the caller sees the state
				' and exception of the last attempt.
				lAnimalNotifications = Me.mRaadplegenMeldingenAlg(Of TAnimalNotification)(iBerichtType, _
																iNotificationStatus, _
																iStartDate, _
																iEndDate, _
																iSyncStartDate, _
																iSyncEndDate, _
																iMaxTries)
			End If

			' Resets after a non-FAILED answer or once the counter reaches iMaxTries, so the next
			' independent call starts from zero; with iMaxTries 0 the counter is already 0 and
			' stays 0.
			If lAnimalNotifications.pState.pEnum.Value <> NCommon.NEnums.EResponseState.FAILED OrElse _
				_triesRaadplegen = iMaxTries Then
				_triesRaadplegen = 0
			End If

			Return lAnimalNotifications
		End Function

#End Region

		''' <summary>
		''' Withdraws a notification by its meldingnummer. This response carries
		''' verwerkingsresultaat directly instead of per-animal records, so a missing
		''' verwerkingsresultaat is what gets turned into an exception here.
		''' </summary>
		Public Overridable Function mExecuteIntrekkenMelding(iRequestID As String, _
															 iReportNumber As String) As NModels.ProcessingResult Implements NInterfaces.IMeldingen.mExecuteIntrekkenMelding
			Dim lProcessingResult As New NModels.ProcessingResult

			Try
				'Create Webservice object
				Dim lMeldingenWS As NServices.MeldingenWS = Me.mGetConnection()

				'Set RequestType
				Dim lIntrekkenMeldingRequestType As New ref.nl.minlnv.meldingenws.intrekkenMeldingRequestType
				lIntrekkenMeldingRequestType.requestID = iRequestID
				lIntrekkenMeldingRequestType.relatienummerHouder = _relationNumber
				lIntrekkenMeldingRequestType.meldingeenheid = _ubnNumber
				' Relation number and UBN come from mSetRelation, as for the Vastleggen requests.
				lIntrekkenMeldingRequestType.meldingnummer = iReportNumber

				'Execute request
				Dim lIntrekkenMeldingResponse As ref.nl.minlnv.meldingenws.intrekkenMeldingResponseType = lMeldingenWS.intrekkenMelding(lIntrekkenMeldingRequestType)

				If lIntrekkenMeldingResponse.verwerkingsresultaat Is Nothing Then
					Throw New Exception("No 'verwerkingsresultaat' available")
				End If

				'Get result info
				If Not lIntrekkenMeldingResponse.verwerkingsresultaat.succesIndicator Is Nothing Then
					lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(lIntrekkenMeldingResponse.verwerkingsresultaat.succesIndicator)
				End If
				lProcessingResult.pErrorCode = lIntrekkenMeldingResponse.verwerkingsresultaat.foutcode


				If Not lIntrekkenMeldingResponse.verwerkingsresultaat.soortFoutIndicator Is Nothing Then
					lProcessingResult.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(lIntrekkenMeldingResponse.verwerkingsresultaat.soortFoutIndicator)
				End If
				lProcessingResult.pErrorMessage = lIntrekkenMeldingResponse.verwerkingsresultaat.foutmelding
				' The number returned by the service is reported, not the one passed in.
				lProcessingResult.pReportNumber = lIntrekkenMeldingResponse.meldingnummer
			Catch ex As Exception
				' Failures are logged and returned as an N result with the exception, as in the
				' Vastleggen methods.
				Me.mLog(ex)
				lProcessingResult.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(NEnums.EYesNo.N)
				lProcessingResult.pException = ex
			End Try

			Return lProcessingResult
		End Function

#Region "Services"

		''' <summary>
		''' Runs a fixed test query through mExecuteRaadplegenMeldingenAlg and reports the service
		''' as available only when the answer carries error code IRD-00187. Any other code,
		''' including none, and any exception give False.
		''' </summary>
		Public Overrides Function mIsAvailable() As Boolean
			Dim lIsAvailable As Boolean = False

			Try
				' All arguments are fixed test values; the request ID is the current time as text.
				Dim lProcessingResult As NModels.ProcessingResult = Me.mExecuteRaadplegenMeldingenAlg(Date.Now.ToString, New Date(2015, 1, 1), New Date(2015, 12, 31), "NL", "655675802", "1", "DOO")

				If lProcessingResult Is Nothing OrElse _
				   lProcessingResult.pErrorCode <> "IRD-00187" Then
					Throw New Exception("Service response invalid")
				End If

				lIsAvailable = True
			Catch ex As Exception

			End Try

			Return lIsAvailable
		End Function

#End Region

#Region "Properties"

		''' <summary>
		''' Stores the group for later queries and detail lookups and passes it on to the
		''' ReferentieWS code list loader. Before mInit has registered that loader, the forwarding
		''' is skipped.
		''' </summary>
		Public Sub mSetAnimalGroup(ByVal iAnimalGroup As NEnums.EAnimalGroup) Implements NInterfaces.IMeldingen.mSetAnimalGroup
			_animalGroup = iAnimalGroup

			If Not Me.pCodelistLoader Is Nothing AndAlso TypeOf Me.pCodelistLoader Is ReferentieWS Then
				CType(Me.pCodelistLoader, ReferentieWS).mSetAnimalGroup(iAnimalGroup)
			End If
		End Sub

#End Region

#Region "Functions"

#Region "Raadplegen Deails"

		''' <summary>
		''' Returns the first relation details found for the UBN. It returns Nothing when the lookup
		''' state is not SUCCESS or the list is empty.
		''' </summary>
		Protected Friend Overridable Function mGetRelationDetails(iUbnNumber As String) As NModels.RelationDetails Implements NInterfaces.IMeldingen.mGetRelationDetails
			Dim lRelationDetails As NModels.RelationDetails = Nothing

			'Create WS when needed
			If _machtigingWS Is Nothing Then
				' Created once and cached: the credentials, relation and URL captured here are not
				' refreshed when the setters run later, and _url must already be set because
				' Replace is called on it.
				_machtigingWS = New MachtigingenWS
				_machtigingWS.mSetAuthentication(_username, _password)
				_machtigingWS.mSetRelation(_relationNumber, _ubnNumber)
				_machtigingWS.mSetUrl(_url.Replace("MeldingenWS", "MachtigingenWS"))
			End If

			' The UBN argument is passed through and need not be the one set by mSetRelation.
			Dim lRelationDetailList As NModels.RelationDetailList = _machtigingWS.mGetRelationDetails(iUbnNumber)

			If lRelationDetailList.pState.Equals(NCommon.NEnums.EResponseState.SUCCESS) AndAlso _
			   lRelationDetailList.Any Then
				lRelationDetails = lRelationDetailList.First
			End If

			Return lRelationDetails
		End Function

		''' <summary>
		''' Looks up details for the notification's tag country and number using the stored animal
		''' group. The boolean flags and the final 5 are fixed and passed the same way on every
		''' call.
		''' </summary>
		Protected Friend Overridable Function mGetAnimalDetails(iAnimalNotification As NModels.AnimalNotification) As NModels.AnimalDetails Implements NInterfaces.IMeldingen.mGetAnimalDetails
			'Create WS when needed
			If _dierdetailsWS Is Nothing Then
				' Created once and cached, so later changes to URL, credentials or relation do not
				' reach it; _url must be set before the first call.
				_dierdetailsWS = New DierenWS
				_dierdetailsWS.mSetAuthentication(_username, _password)
				_dierdetailsWS.mSetRelation(_relationNumber, _ubnNumber)
				_dierdetailsWS.mSetUrl(_url.Replace("MeldingenWS", "DierenWS"))
			End If

			Return _dierdetailsWS.mRaadplegenDierDetails(_animalGroup, _
														 iAnimalNotification.pAnimalTagCountry.pEnum, _
														 iAnimalNotification.pAnimalTagNumber, _
														 True, _
														 False, _
														 False, _
														 False, _
														 5)
		End Function

#End Region

		''' <summary>
		''' Compares the given UBN with the one from mSetRelation ignoring case, so "abc" matches
		''' "ABC". Two Nothing values compare equal, while Nothing and a string do not.
		''' </summary>
		Protected Friend Function mRelationEquals(iUbnNumber As String) As Boolean Implements NInterfaces.IMeldingen.mRelationEquals
			Return [String].Equals(iUbnNumber, _ubnNumber, StringComparison.InvariantCultureIgnoreCase)
		End Function

#Region "Building request"

		''' <summary>
		''' Both indicators go through mGetCode here without the presence checks the Vastleggen
		''' methods apply.
		''' </summary>
		Private Function mGetProcessingResult(ByVal iVerwerkingsresultaat As ref.nl.minlnv.meldingenws.verwerkingsresultaatType) As NModels.ProcessingResult
			Return New NModels.ProcessingResult With {
				.pErrorCode = iVerwerkingsresultaat.foutcode,
				.pErrorMessage = iVerwerkingsresultaat.foutmelding,
				.pErrorIndicatorType = Me.mGetCode(Of NEnums.EErrorType)(iVerwerkingsresultaat.soortFoutIndicator),
				.pSuccesIndicator = Me.mGetCode(Of NEnums.EYesNo)(iVerwerkingsresultaat.succesIndicator)
			}
		End Function

#End Region

#End Region

#Region "Mappings"

		''' <summary>
		''' Converts each returned record into a new TAnimalNotification, keeping the response
		''' order. A Nothing array yields an empty list rather than Nothing.
		''' </summary>
		Private Function mConvertToAnimalNotifications(Of TAnimalNotification As {NModels.AnimalNotification, New})(ByVal iAnimalNotifications As ref.nl.minlnv.meldingenws.meldinggegevensType(), _
																												   ByVal iBerichtType As NEnums.EMessageType, _
																												   ByVal iNotificationStatus As NEnums.ENotificationStatus) As IList(Of TAnimalNotification)
			Dim lAnimalNotifications As New List(Of TAnimalNotification)

			If Not iAnimalNotifications Is Nothing Then
				For Each animalNotification As ref.nl.minlnv.meldingenws.meldinggegevensType In iAnimalNotifications
					Dim lAnimalNotification As New TAnimalNotification
					lAnimalNotification.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(animalNotification.diersoort)
					lAnimalNotification.pMessageType = mGetCode(Of NEnums.EMessageType)(animalNotification.berichttype)
					lAnimalNotification.pNotificationNumber = CType(animalNotification.meldingnummer, Int64?)
					lAnimalNotification.pNotificationDate = animalNotification.gebeurtenisdatum
					' The status comes from the queried parameter, not from the record, so every
					' item in one result carries the same status.
					lAnimalNotification.pNotificationStatus = Me.mGetCode(Of NEnums.ENotificationStatus)(iNotificationStatus)
					lAnimalNotification.pNameSecondParty = animalNotification.naamMeTweedePartij
					lAnimalNotification.pUbnSecondParty = animalNotification.meldingeenheidTweedePartij
					lAnimalNotification.pAnimalTagCountry = mGetCode(Of NEnums.ECountry)(animalNotification.dierLandcode)
					lAnimalNotification.pAnimalTagNumber = animalNotification.dierLevensnummer
					' A missing transport number becomes 0.
					lAnimalNotification.pTransportNumber = If(animalNotification.transportnummer, 0D)
					lAnimalNotification.pTransportLicencePlate = animalNotification.transKenteken
					' The indicator fields are mapped to their enums through mGetCode, like
					' diersoort and berichttype above.
					lAnimalNotification.pRestoreIndicator = mGetCode(Of NEnums.EYesNo)(animalNotification.herstelIndicator)
					lAnimalNotification.pMissingBirthNotification = mGetCode(Of NEnums.EYesNo)(animalNotification.indOntbrekendeGeboortemelding)
					lAnimalNotification.pRecoverabilities = mGetCode(Of NEnums.ERecoverabilities)(animalNotification.indHerstelMogelijkheden)
					lAnimalNotification.pRetractable = mGetCode(Of NEnums.EYesNo)(animalNotification.indIntrekbaar)
					lAnimalNotifications.Add(lAnimalNotification)
				Next
			End If

			Return lAnimalNotifications
		End Function

#End Region

	End Class
End Namespace
