' Wraps a SOAP authorization web service and maps its typed requests and responses onto this
' program's own result models. After mSetUrl and mSetAuthentication, mInit creates a companion
' reference-code service and gives it this service's credentials and a URL derived from this one.
' mSetRelation then fixes the relation number used as the authorized party. The lookup, add and
' end methods never throw to the caller once inside their Try blocks; instead they return a model
' whose pState, pProcessingResult and pException describe the outcome. Every service reply passes
' through mGetProcessingResult, and reply dates pass through mConvertDateTime.
Imports System.Globalization
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BrireTix.NHelpers
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.ref.nl.minlnv.machtigingenws

Namespace NServices.NMinLnv
Public Class MachtigingenWS
  Inherits WebService(Of NServices.MachtigingenWS)

  ''' <summary>
  ''' Reference-code service registered with the base class in mInit; it shares this service's
  ''' credentials.
  ''' </summary>
  Private _codelistLoader As ReferentieWS
  ''' <summary>
  ''' Kept so mInit can derive the reference service URL from it.
  ''' </summary>
  Private _url As String
  Private _username As String
  Private _password As String
  ''' <summary>
  ''' Relation number of the party acting as authorized party; mGetAuthorizations filters on it and
  ''' the add and end requests send it, so mSetRelation must be called before those methods.
  ''' </summary>
  Private _relationNumber As String
  Private _ubnNumber As String

  Public Sub New()
  End Sub

  ''' <summary>
  ''' Needs mSetUrl and mSetAuthentication to have run first, because _url, _username and _password
  ''' are read here; with no URL set, the Replace call fails on Nothing.
  ''' </summary>
  Public Overrides Sub mInit()
    'init codelist loader
    _codelistLoader = New ReferentieWS()
    'set codelist loader
    mSetCodelistLoader(_codelistLoader)
    'init service
    MyBase.mInit()
    'set url of codelist service (mandatory)
    _codelistLoader.mSetUrl(_url.Replace("MachtigingenWS", "ReferentieWS"))
    'set authentication (mandatory)
    _codelistLoader.mSetAuthentication(_username, _password)
    'init service
    _codelistLoader.mInit()
  End Sub

  ''' <summary>
  ''' Besides passing the URL to the base class, this keeps a copy for mInit.
  ''' </summary>
  Public Overrides Sub mSetUrl(ByVal iUrl As String)
    MyBase.mSetUrl(iUrl)
    _url = iUrl
  End Sub

  ''' <summary>
  ''' Besides passing the credentials to the base class, this keeps copies so mInit can hand them to
  ''' the reference service.
  ''' </summary>
  Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String)
    MyBase.mSetAuthentication(iUsername, iPassword)
    _password = iPassword
    _username = iUsername
  End Sub

  Public Overridable Sub mSetRelation(ByVal iRelationNumber As String, ByVal iUbnNumber As String)
    _relationNumber = iRelationNumber
    _ubnNumber = iUbnNumber
  End Sub

  ''' <summary>
  ''' The connection is fetched before the Try, so an exception from mGetConnection reaches the
  ''' caller instead of becoming an ERROR state.
  ''' </summary>
  Public Overridable Function mGetRelationDetails(ByVal iUbnNumber As String) As RelationDetailList
    'init response
    Dim lResponse As New RelationDetailList
    'init sevice instance
    Dim lService As NServices.MachtigingenWS = mGetConnection()
    'init request
    Dim lRequest As New rdplnMEUBNWaarvoorGemachtigdRequestType()
    ' The request ID is the current local time formatted in the current culture.
    lRequest.requestID = DateTime.Now.ToString()
    lRequest.selMeldingeenheid = iUbnNumber
    Try
      'get response
      Dim lResponseOriginal As rdplnMEUBNWaarvoorGemachtigdResponseType = lService.rdplgnMEUBNWaarvoorGemachtigd(lRequest)
      'set verwerkingsresultaat
      lResponse.pProcessingResult = mGetProcessingResult(lResponseOriginal.verwerkingsresultaat)
      'list error codes
      Dim lErrorcodes = {"IRD-00212", "IRD-10362"}

      'validate response: relation doesn't exist
      If (lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J OrElse lResponseOriginal.meldingeenheidgegevens Is Nothing) AndAlso lErrorcodes.Contains(lResponse.pProcessingResult.pErrorCode) Then
        ' Exactly one branch applies: a failed or empty reply with one of the listed codes becomes
        ' WARNING with an empty list, other failures become ERROR, and only a success indicator of
        ' J with data present becomes SUCCESS.
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.WARNING)
        'validate response: error
      ElseIf (lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J OrElse lResponseOriginal.meldingeenheidgegevens Is Nothing) AndAlso Not lErrorcodes.Contains(lResponse.pProcessingResult.pErrorCode) Then
        ' A reply with indicator J but no data also lands here unless its error code is in the
        ' list.
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
        Log.mWrite(EState.INFO, lResponse.pProcessingResult.pErrorCode & ": " & lResponse.pProcessingResult.pErrorMessage)
        'validate response: succes
      ElseIf lResponse.pProcessingResult.pSuccesIndicator.pEnum = EYesNo.J AndAlso lResponseOriginal.meldingeenheidgegevens IsNot Nothing Then
        ' Each returned entry becomes one RelationDetails item in the order the service sent it.
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
        'map data
        For Each iRelationDetailResponse In lResponseOriginal.meldingeenheidgegevens
          Dim lRelationDetail As New RelationDetails
          lRelationDetail.pName = iRelationDetailResponse.naamHouder
          lRelationDetail.pAddress = iRelationDetailResponse.adresOmsME
          lRelationDetail.pZipcode = iRelationDetailResponse.postcodeME
          lRelationDetail.pCity = iRelationDetailResponse.plaatsnaamME
          lRelationDetail.pNumber = iRelationDetailResponse.MEnummer
          lRelationDetail.pRelationNumber = iRelationDetailResponse.relatienummerHouder
          lRelationDetail.pEstablishment = iRelationDetailResponse.typeBedrijfsvestiging
          lResponse.Add(lRelationDetail)
        Next
      End If
    Catch ex As WebException
      ' A 401 or 403 HTTP reply is reported as FORBIDDEN so callers such as mIsAvailable can tell
      ' rejected credentials from other failures; other web errors become ERROR, and neither case
      ' goes through mLog.
      If ex.Status = WebExceptionStatus.ProtocolError AndAlso (DirectCast(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.Forbidden OrElse DirectCast(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.Unauthorized) Then
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FORBIDDEN)
        lResponse.pException = ex
      Else
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
        lResponse.pException = ex
      End If
    Catch ex As Exception
      ' Any other exception, including a null reply object, is logged and reported as ERROR.
      mLog(ex)
      lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      lResponse.pException = ex
    End Try
    Return lResponse
  End Function

  ''' <summary>
  ''' Looks up authorizations for a relation, optionally including history, and keeps only those
  ''' whose authorized party is _relationNumber.
  ''' </summary>
  Public Overridable Function mGetAuthorizations(ByVal iRelationNumber As String, Optional ByVal iHistoryYN As Boolean = False) As AuthorizedRelations
    'init response
    Dim lResponse As New AuthorizedRelations
    Try
      'init sevice instance
      Dim lService As NServices.MachtigingenWS = mGetConnection()
      'init request
      Dim lRequest As New rdplnMachtigingenRequestType
      With lRequest
        .requestID = DateTime.Now.ToString()
        .relatienummer = iRelationNumber
        ' The "G" indicator and the J/N history flag are sent as fixed strings.
        .machtigerGemachtigdeInd = "G"
        .historieIndicator = If(iHistoryYN, "J", "N")
      End With
      'get response
      Dim lResponseOriginal As rdplnMachtigingenResponseType
      lResponseOriginal = lService.rdplnMachtigingen(lRequest)
      'set verwerkingsresultaat
      lResponse.pProcessingResult = mGetProcessingResult(lResponseOriginal.verwerkingsresultaat)
      'validate response: no authorizations
      If (lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J OrElse lResponseOriginal.machtiginggegevens Is Nothing) AndAlso lResponse.pProcessingResult.pErrorCode = "IRD-00212" Then
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.WARNING)
        lResponse.pAuthorizedRelations = New List(Of AuthorizedRelation)
        'validate response: error
      ElseIf (lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J OrElse lResponseOriginal.machtiginggegevens Is Nothing) AndAlso lResponse.pProcessingResult.pErrorCode <> "IRD-00212" Then
        ' This ERROR state can still be replaced below: the success check is a separate If, so any
        ' reply with at least one entry ends as SUCCESS whatever the processing result said.
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
        Log.mWrite(EState.INFO, lResponse.pProcessingResult.pErrorCode & ": " & lResponse.pProcessingResult.pErrorMessage)
      End If
      'validate response: succes
      If lResponseOriginal IsNot Nothing AndAlso lResponseOriginal.machtiginggegevens IsNot Nothing AndAlso lResponseOriginal.machtiginggegevens.Count() > 0 Then
        'set response status
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
        'set new list
        lResponse.pAuthorizedRelations = New List(Of AuthorizedRelation)
        'map data
        For Each iAuthorizedRelationResponse In lResponseOriginal.machtiginggegevens
          ' Entries for other authorized parties are dropped, so SUCCESS can come with an empty
          ' list when no entry matches.
          If _relationNumber = iAuthorizedRelationResponse.relatienummerGemachtigde Then
            Dim lAuthorizedRelation = New AuthorizedRelation
            lAuthorizedRelation.pName = iAuthorizedRelationResponse.naam
            lAuthorizedRelation.pNumberHolder = iAuthorizedRelationResponse.relatienummerHouder
            lAuthorizedRelation.pNumberAuthorized = iAuthorizedRelationResponse.relatienummerGemachtigde
            lAuthorizedRelation.pAuthorizationType = mGetCode(Of EAuthorizationType)(iAuthorizedRelationResponse.typeMachtiging)
            lAuthorizedRelation.pAddress = iAuthorizedRelationResponse.adresOms
            lAuthorizedRelation.pZipcode = iAuthorizedRelationResponse.postcodeOms
            lAuthorizedRelation.pCity = iAuthorizedRelationResponse.plaatsnaam
            ' Dates that are not ten characters long come back as Nothing; a malformed
            ' ten-character date throws and the whole call ends in ERROR.
            lAuthorizedRelation.pFromDate = mConvertDateTime(iAuthorizedRelationResponse.beginDatum)
            lAuthorizedRelation.pUntilDate = mConvertDateTime(iAuthorizedRelationResponse.eindDatum)
            lResponse.pAuthorizedRelations.Add(lAuthorizedRelation)
          End If
        Next
      End If
    Catch ex As Exception
      mLog(ex)
      lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      lResponse.pException = ex
    End Try
    Return lResponse
  End Function

  ''' <summary>
  ''' Registers one authorization with _relationNumber as authorized party and the holder, address
  ''' and period from the request.
  ''' </summary>
  Public Overridable Function mAddAuthorization(ByVal iAuthorizedRelationAddRequest As AuthorizedRelationAddRequest) As AuthorizedRelationAddResponse
    'init response
    Dim lResponse As New AuthorizedRelationAddResponse
    Try
      'init sevice instance
      Dim lService As NServices.MachtigingenWS = mGetConnection()
      'init request
      Dim lRequest As New vastleggenMachtigingenRequestType
      lRequest.requestID = DateTime.Now.ToString()
      ' The action is sent as the name of the enum member EAction.V, and the declaration flag as
      ' the name of EYesNo.J.
      lRequest.actie = NHelpers.[Enum].mGetName(EAction.V)
      Dim lList As New List(Of machtigingVastleggenType)
      Dim lMachtigingVastleggenType As New machtigingVastleggenType
      lMachtigingVastleggenType.relatienummerHouder = iAuthorizedRelationAddRequest.pNumberHolder
      lMachtigingVastleggenType.relatienummerGemachtigde = _relationNumber
      lMachtigingVastleggenType.postcode = iAuthorizedRelationAddRequest.pZipcode
      lMachtigingVastleggenType.huisnummer = iAuthorizedRelationAddRequest.pAddressNumber
      ' Dates are written day-month-year with two-digit day and month; the fifth of March becomes
      ' "05-03" followed by the four-digit year, the same layout mConvertDateTime parses.
      lMachtigingVastleggenType.datumIngang = $"{iAuthorizedRelationAddRequest.pFromDate:dd-MM-yyyy}"
      lMachtigingVastleggenType.datumEinde = $"{iAuthorizedRelationAddRequest.pUntilDate:dd-MM-yyyy}"
      lMachtigingVastleggenType.typeMachtiging = NHelpers.[Enum].mGetName(iAuthorizedRelationAddRequest.pAuthorizationType)
      lMachtigingVastleggenType.verklaringIndicator = NHelpers.[Enum].mGetName(EYesNo.J)
      lList.Add(lMachtigingVastleggenType)
      lRequest.machtiging = lList.ToArray()
      'get response
      Dim lResponse_ As vastleggenMachtigingenResponseType = lService.vastleggenMachtigingen(lRequest)

      ' Each entry in the reply overwrites the same response fields, so with several entries the
      ' last one decides state and values.
      If lResponse_ IsNot Nothing AndAlso lResponse_.machtigingenResponse IsNot Nothing AndAlso lResponse_.machtigingenResponse.Any() Then
        For Each lMachtigingVastleggenResponseType In lResponse_.machtigingenResponse
          lResponse.pProcessingResult = mGetProcessingResult(lMachtigingVastleggenResponseType.verwerkingsresultaat)
          ' Success is judged only on the indicator being J; any other value gives ERROR.
          If lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J Then lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
          If lResponse.pProcessingResult.pSuccesIndicator.pEnum = EYesNo.J Then lResponse.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
          lResponse.pAgreementCode = lMachtigingVastleggenResponseType.codeOvereenkomst
          lResponse.pAgreementDescription = lMachtigingVastleggenResponseType.korteOmschrijvingOvereenkomst
          lResponse.pNumberHolder = lMachtigingVastleggenResponseType.relatienummerHouder
          lResponse.pAuthorizationType = mGetCode(Of EAuthorizationType)(lMachtigingVastleggenResponseType.typeMachtiging)
          lResponse.pFromDate = mConvertDateTime(lMachtigingVastleggenResponseType.datumIngang)
          lResponse.pUntilDate = mConvertDateTime(lMachtigingVastleggenResponseType.datumEinde)
        Next
      End If

      ' A missing reply or an empty entry list also counts as ERROR, leaving pProcessingResult
      ' unset.
      If lResponse_ Is Nothing OrElse lResponse_.machtigingenResponse Is Nothing OrElse Not lResponse_.machtigingenResponse.Any() Then
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      End If
    Catch ex As Exception
      mLog(ex)
      lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      lResponse.pException = ex
    End Try
    Return lResponse
  End Function

  ''' <summary>
  ''' Ends an authorization; it mirrors mAddAuthorization but sends no address or declaration flag.
  ''' </summary>
  Public Overridable Function mRejectAuthorization(ByVal iAuthorizedRelationRejectRequest As AuthorizedRelationRejectRequest) As AuthorizedRelationRejectResponse
    'init response
    Dim lResponse As New AuthorizedRelationRejectResponse
    Try
      'init sevice instance
      Dim lService As NServices.MachtigingenWS = mGetConnection()
      'init request
      Dim lRequest As New beeindigenMachtigingenRequestType
      lRequest.requestID = DateTime.Now.ToString()
      lRequest.actie = NHelpers.[Enum].mGetName(EAction.V)
      Dim lList As New List(Of beeindigenVastleggenType)
      Dim lMachtigingVastleggenType As New beeindigenVastleggenType
      lMachtigingVastleggenType.relatienummerHouder = iAuthorizedRelationRejectRequest.pNumberHolder
      ' As in mAddAuthorization, the authorized party is always _relationNumber, not a value from
      ' the request.
      lMachtigingVastleggenType.relatienummerGemachtigde = _relationNumber
      lMachtigingVastleggenType.datumIngang = $"{iAuthorizedRelationRejectRequest.pFromDate:dd-MM-yyyy}"
      lMachtigingVastleggenType.datumEinde = $"{iAuthorizedRelationRejectRequest.pUntilDate:dd-MM-yyyy}"
      lMachtigingVastleggenType.typeMachtiging = NHelpers.[Enum].mGetName(iAuthorizedRelationRejectRequest.pAuthorizationType)
      lList.Add(lMachtigingVastleggenType)
      lRequest.machtigingEinde = lList.ToArray()
      'get response
      Dim lResponse_ As beeindigenMachtigingenResponseType = lService.beeindigenMachtigingen(lRequest)

      ' As with adding, the last reply entry determines the state and the returned values.
      If lResponse_ IsNot Nothing AndAlso lResponse_.machtigingEindeResponse IsNot Nothing AndAlso lResponse_.machtigingEindeResponse.Any() Then
        For Each lMachtigingEindeResponseType In lResponse_.machtigingEindeResponse
          lResponse.pProcessingResult = mGetProcessingResult(lMachtigingEindeResponseType.verwerkingsresultaat)
          If lResponse.pProcessingResult.pSuccesIndicator.pEnum <> EYesNo.J Then lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
          If lResponse.pProcessingResult.pSuccesIndicator.pEnum = EYesNo.J Then lResponse.pState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
          lResponse.pAgreementCode = lMachtigingEindeResponseType.codeOvereenkomst
          lResponse.pAgreementDescription = lMachtigingEindeResponseType.korteOmschrijvingOvereenkomst
          lResponse.pNumberHolder = lMachtigingEindeResponseType.relatienummerHouder
          lResponse.pAuthorizationType = mGetCode(Of EAuthorizationType)(lMachtigingEindeResponseType.typeMachtiging)
          lResponse.pFromDate = mConvertDateTime(lMachtigingEindeResponseType.datumIngang)
          lResponse.pUntilDate = mConvertDateTime(lMachtigingEindeResponseType.datumEinde)
        Next
      End If

      ' No reply or no entries gives ERROR with no processing result.
      If lResponse_ Is Nothing OrElse lResponse_.machtigingEindeResponse Is Nothing OrElse Not lResponse_.machtigingEindeResponse.Any() Then
        lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      End If
    Catch ex As Exception
      mLog(ex)
      lResponse.pState = mGetCode(Of EResponseState)(EResponseState.ERROR)
      lResponse.pException = ex
    End Try
    Return lResponse
  End Function

  ''' <summary>
  ''' Availability depends on getting a response object back whose pState is not ERROR or FORBIDDEN.
  ''' Exceptions that escape mGetRelationDetails, such as one from mGetConnection, also give False.
  ''' </summary>
  Public Overrides Function mIsAvailable() As Boolean
    Dim lResponse As Boolean = False
    Try
      ' Only the returned state is used; a WARNING for an unknown relation still counts as
      ' available.
      Dim lDetails As RelationDetailList = mGetRelationDetails("6275248")
      ' The exception only steers control to the empty Catch, so that every failure path leaves
      ' lResponse False.
      If lDetails Is Nothing OrElse lDetails.pState.pEnum = EResponseState.ERROR OrElse lDetails.pState.pEnum = EResponseState.FORBIDDEN Then Throw New Exception("Service response invalid")
      lResponse = True
    Catch ex As Exception
    End Try
    Return lResponse
  End Function

  ''' <summary>
  ''' Converts the service's processing-result block into ProcessingResult, turning its error-type
  ''' and success strings into codes through mGetCode; a null block throws, and the calling method's
  ''' Catch turns that into ERROR.
  ''' </summary>
  Private Function mGetProcessingResult(ByVal iVerwerkingsresultaat As verwerkingsresultaatType) As ProcessingResult
    Return New ProcessingResult With {.pErrorCode = iVerwerkingsresultaat.foutcode, .pErrorMessage = iVerwerkingsresultaat.foutmelding, .pErrorIndicatorType = mGetCode(Of EErrorType)(iVerwerkingsresultaat.soortFoutIndicator), .pSuccesIndicator = mGetCode(Of EYesNo)(iVerwerkingsresultaat.succesIndicator)}
  End Function

  ''' <summary>
  ''' Returns Nothing for Nothing or for any string not exactly ten characters long, so empty or
  ''' partial dates do not raise an error.
  ''' </summary>
  Private Function mConvertDateTime(ByVal iStrDateTime As String) As Date?
    Dim lResponse As Date? = Nothing
    If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length = 10 Then
      ' A ten-character value must match dd-MM-yyyy exactly; for example "05-03" plus a four-digit
      ' year parses, while "5-3" plus a space-padded year throws.
      lResponse = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy", CultureInfo.CurrentCulture.DateTimeFormat)
    End If
    Return lResponse
  End Function
End Class
End Namespace
