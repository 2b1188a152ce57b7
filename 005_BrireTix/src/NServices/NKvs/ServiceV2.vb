' Wraps a token-authenticated SOAP client for transport (rit) and calf (kalf) operations, and
' turns every outcome into a ResponseV2 carrying an end time, a mapped state and either the reply
' or the caught exception. Each operation method gets its client from the overridden
' mGetConnection, which authenticates lazily through mGetAuthentication and caches the token for
' _lifeTime seconds. Failures never escape the operation methods: they are logged through mLog,
' with passwords masked, and returned as FAILED. mSetAuthentication clears the cached token when
' the credentials change, so the next call signs in again.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NKvs.NModels
Imports BrireTix.ref.nl.skv.kvs.v2
Imports BRIGHT_Framework_Lib_Log.Log

Namespace NServices.NKvs

Public Class ServiceV2
  Inherits BrireTix.NServices.NCommon.ServiceReference(Of NServices.ServiceClientV2)

#Region "Deklaration"

  ''' <summary>
  ''' Management-package user name, sent in the authentication request and written to the log; the
  ''' matching password below is only sent, and the log shows asterisks in its place.
  ''' </summary>
  Private _settingsManagementPakketUsername As String
  Private _settingsManagementPakketPassword As String

  ''' <summary>
  ''' Cached service token; Nothing means the next mGetConnection must authenticate first.
  ''' </summary>
  Private _token As String
  ''' <summary>
  ''' End time of the last successful authentication response; the token's age is measured from
  ''' here, not from when the request was sent.
  ''' </summary>
  Private _authDateTime As Date
  ''' <summary>
  ''' Token lifetime in seconds, compared against the elapsed TotalSeconds in mGetConnection.
  ''' </summary>
  ReadOnly _lifeTime As Object

#End Region

  ''' <summary>
  ''' 3500 seconds is 58 minutes 20 seconds, after which the cached token is renewed before the next
  ''' call.
  ''' </summary>
  Sub New()
    _lifeTime = 3500
  End Sub

#Region "Methodes"

#Region "KVS"

  ''' <summary>
  ''' Any exception from mGetConnection is caught here too, including a failed authentication
  ''' rethrown there, so the caller gets a FAILED result rather than an exception.
  ''' </summary>
  Function mOpvragenTeLossenRitten(iRequest As OpvragenTeLossenRittenRequest) As ResponseV2(Of OpvragenTeLossenRittenResponse)
    Dim result As New ResponseV2(Of OpvragenTeLossenRittenResponse)

    Try
      Dim response = mGetConnection.OpvragenTeLossenRitten(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      ' A FAILED state with pException set marks a local or transport failure; a FAILED state from
      ' mGetState (service indicator F) leaves pException empty.
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mLossenRittenMetLoscode(iRequest As LossenRittenMetLoscodeRequest) As ResponseV2(Of LossenRittenMetLoscodeResponse)
    Dim result As New ResponseV2(Of LossenRittenMetLoscodeResponse)

    Try
      Dim response = mGetConnection.LossenRittenMetLoscode(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  ''' <summary>
  ''' Same wrapping as the other operations, plus a diagnostic log when the service returns no ride
  ''' number.
  ''' </summary>
  Function mAanmakenRit(iRequest As AanmakenRitRequest) As ResponseV2(Of AanmakenRitResponse)
    Dim result As New ResponseV2(Of AanmakenRitResponse)

    Try
      Dim response = mGetConnection.AanmakenRit(iRequest)

      ' Not binds looser than Like, so this reads Not (code Like "KVS002"); without wildcards Like
      ' is a whole-string match. The log is written when RitNummer is 0 and the message list is
      ' empty or its first code is not KVS002; for example, RitNummer 0 with only a KVS002 message
      ' writes nothing.
      If ((Not response.Meldingen?.Any()) OrElse Not response.Meldingen?.First().FoutCodek__BackingField Like "KVS002") AndAlso
         response.RitNummer = 0 Then
        ' Serializing the Melding array to XML puts every message's fields into the single log
        ' entry, not just the first code.
        Dim ser As New System.Xml.Serialization.XmlSerializer(GetType(Melding()))
        Dim wr = New System.IO.StringWriter()
        ser.Serialize(wr, response.Meldingen)
        ' Only informational: the state below is still derived from SuccesIndicator, so the logged
        ' case can still come back as SUCCEEDED or WARNING.
        mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Logging, "[ SuccesIndicator: " & response.SuccesIndicator & " | " &
                                                                "Meldingen: " & wr.ToString & " | " &
                                                                "RitNummer: " & response.RitNummer.ToString & " | " &
                                                                "RitId: " & response.RitId.ToString & " ]")
      End If

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mOpvragenActiveRit(iRequest As OpvragenActiveRitRequest) As ResponseV2(Of OpvragenActiveRitResponse)
    Dim result As New ResponseV2(Of OpvragenActiveRitResponse)

    Try
      Dim response = mGetConnection.OpvragenActiveRit(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mRegistrerenKalf(iRequest As RegistrerenKalfRequest) As ResponseV2(Of RegistrerenKalfResponse)
    Dim result As New ResponseV2(Of RegistrerenKalfResponse)

    Try
      Dim response = mGetConnection.RegistrerenKalf(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mOphalenRitKlaar(iRequest As OphalenRitKlaarRequest) As ResponseV2(Of OphalenRitKlaarResponse)
    Dim result As New ResponseV2(Of OphalenRitKlaarResponse)

    Try
      Dim response = mGetConnection.OphalenRitKlaar(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mVerwijderenKalf(iRequest As VerwijderenKalfRequest) As ResponseV2(Of VerwijderenKalfResponse)
    Dim result As New ResponseV2(Of VerwijderenKalfResponse)

    Try
      Dim response = mGetConnection.VerwijderenKalf(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mVerwijderenRit(iRequest As VerwijderenRitRequest) As ResponseV2(Of VerwijderenRitResponse)
    Dim result As New ResponseV2(Of VerwijderenRitResponse)

    Try
      Dim response = mGetConnection.VerwijderenRit(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function


  ''' <summary>
  ''' Like the methods above, this one differs only in which client operation it calls; the request
  ''' is passed through unchanged and the reply becomes pData.
  ''' </summary>
  Function mOpvragenBeschikbareRitten(iRequest As OpvragenBeschikbareRittenRequest) As ResponseV2(Of OpvragenBeschikbareRittenResponse)
    Dim result As New ResponseV2(Of OpvragenBeschikbareRittenResponse)

    Try
      Dim response = mGetConnection.OpvragenBeschikbareRitten(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mOpvragenRit(iRequest As OpvragenRitRequest) As ResponseV2(Of OpvragenRitResponse)
    Dim result As New ResponseV2(Of OpvragenRitResponse)

    Try
      Dim response = mGetConnection.OpvragenRit(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mOntvangenRit(iRequest As OntvangenRitRequest) As ResponseV2(Of OntvangenRitResponse)
    Dim result As New ResponseV2(Of OntvangenRitResponse)

    Try
      Dim response = mGetConnection.OntvangenRit(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  Function mOntvangenRitKlaar(iRequest As OntvangenRitKlaarRequest) As ResponseV2(Of OntvangenRitKlaarResponse)
    Dim result As New ResponseV2(Of OntvangenRitKlaarResponse)

    Try
      Dim response = mGetConnection.OntvangenRitKlaar(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  ''' <summary>
  ''' Opvragen afkeur gezondheid
  ''' </summary>
  ''' <param name="iRequest"></param>
  ''' <returns></returns>
  Function mOpvragenAfkeurGezondheid(iRequest As OpvragenAfkeurGezondheidRequest) As ResponseV2(Of OpvragenAfkeurGezondheidResponse)
    Dim result As New ResponseV2(Of OpvragenAfkeurGezondheidResponse)

    Try
      Dim response = mGetConnection.OpvragenAfkeurGezondheid(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  ''' <summary>
  ''' Opvragen afkeur Gewichtsklasse
  ''' </summary>
  ''' <param name="iRequest"></param>
  ''' <returns></returns>
  Function mOpvragenAfkeurGewichtsklasse(iRequest As OpvragenAfkeurGewichtsklasseRequest) As ResponseV2(Of OpvragenAfkeurGewichtsklasseResponse)
    Dim result As New ResponseV2(Of OpvragenAfkeurGewichtsklasseResponse)

    Try
      Dim response = mGetConnection.OpvragenAfkeurGewichtsklasse(iRequest)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      mLog(ex, result.pConflict)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

#End Region

#Region "CallService"

  ''' <summary>
  ''' The base availability check is not supported for this service, so callers get an exception
  ''' instead of a Boolean.
  ''' </summary>
  Public Overrides Function mIsAvailable() As Boolean
    Throw New NotSupportedException()
  End Function

  ''' <summary>
  ''' Example: with a token obtained at 10:00:00, a call at 10:58:19 (3499 s) reuses it, while one
  ''' at 10:58:21 (3501 s) authenticates again first.
  ''' </summary>
  Protected Overrides Function mGetConnection() As NServices.ServiceClientV2

    Dim result As NServices.ServiceClientV2 = MyBase.mGetConnection()

    If _token Is Nothing OrElse
       DateTime.Now.Subtract(_authDateTime).TotalSeconds > _lifeTime Then

      Dim response = mGetAuthentication()
      ' The caught exception is rethrown so the calling operation method's Catch logs it and
      ' returns FAILED; the stale token is left untouched.
      If response.pState.pEnum = EResponseState.FAILED Then
        Throw response.pException
      End If
      ' Only a non-FAILED authentication reaches here, so WARNING and DANGER states still store
      ' the returned token.
      _token = response.pData.Token
      _authDateTime = response.pDateTimeEnd
    End If

    ' The token is applied on each call, whether fresh or cached, so the returned client always
    ' carries the current one.
    result.mSetToken(_token)

    Return result
  End Function

  ''' <summary>
  ''' Ad-hoc logging
  ''' </summary>
  ''' <param name="iException"></param>
  ''' <param name="iErrorDescription"></param>
  Protected Sub mLog(iException As Exception, Optional iErrorDescription As String = Nothing)

    ' Builds one multi-line entry with the endpoint settings, both passwords masked, so a failure
    ' can be traced to its configuration.
    Try
      Dim msg As String = $"Error occurred for webservice {_connection.GetType}"
      If Not iErrorDescription Is Nothing Then
        msg += vbNewLine + $"Error Description: {iErrorDescription}"
      End If
      msg += vbNewLine + $"Username: {_settingsUsername}"
      msg += vbNewLine + "Password: ********"
      msg += vbNewLine + $"Management User: {_settingsManagementPakketUsername}"
      msg += vbNewLine + "Management Pass: ********"
      msg += vbNewLine + $"Url: {_settingsUrl}"
      msg += vbNewLine + $"Timeout: {_settingsTimeoutOpen}, {_settingsTimeoutSend}, {_settingsTimeoutReceive}, {_settingsTimeoutClose}"
      msg += vbNewLine + $"ProxyHost: {_settingsProxyHost}"
      msg += vbNewLine + $"ProxyPort: {_settingsProxyPort}"
      msg += vbNewLine + $"Exception: {iException.ToString}"
      mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Logging, msg)

    Catch ex As Exception
      ' If building the message fails, for instance GetType on a Nothing _connection, the
      ' formatting error and the original exception are still written separately.
      mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Logging, ex)
      mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Logging, iException)
    End Try
  End Sub

  ''' <summary>
  ''' Maps the service indicator F, W and G to FAILED, WARNING and SUCCEEDED; any other value
  ''' becomes DANGER. A Nothing response throws here, and the calling method's Catch turns that into
  ''' FAILED.
  ''' </summary>
  Private Function mGetState(iResponse As BaseResponse) As Codelist(Of EResponseState)

    Dim result As Codelist(Of EResponseState) = Nothing

    Select Case iResponse.SuccesIndicator
      Case BaseResponse.SuccesType.F
        result = mGetCode(Of EResponseState)(EResponseState.FAILED)
      Case BaseResponse.SuccesType.W
        result = mGetCode(Of EResponseState)(EResponseState.WARNING)
      Case BaseResponse.SuccesType.G
        result = mGetCode(Of EResponseState)(EResponseState.SUCCEEDED)
      Case Else
        result = mGetCode(Of EResponseState)(EResponseState.DANGER)
    End Select

    Return result
  End Function

  ''' <summary>
  ''' Uses MyBase.mGetConnection rather than the override, because the override calls this method
  ''' whenever no token is cached and would recurse.
  ''' </summary>
  Private Function mGetAuthentication() As ResponseV2(Of AuthenticatieResponse)

    Dim result As New ResponseV2(Of AuthenticatieResponse)

    ' The request carries both the management-package credentials and the user credentials, taken
    ' from the current settings.
    Dim request = New AuthenticatieRequest() With {
        .ManagementPakketUsername = _settingsManagementPakketUsername,
        .ManagementPakketPassword = _settingsManagementPakketPassword,
        .GebruikerUsername = _settingsUsername,
        .GebruikerPassword = _settingsPassword}

    Dim reference As NServices.ServiceClientV2 = MyBase.mGetConnection()
    ' Transport-level credentials are set only while the client has none, so values already set on
    ' the client are kept.
    If reference.ClientCredentials.UserName.UserName Is Nothing Then
      reference.ClientCredentials.UserName.UserName = pUsername
      reference.ClientCredentials.UserName.Password = pPassword
    End If

    Try
      Dim response = reference.Authenticatie(request)
      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetState(response)
      result.pData = response

    Catch ex As Exception
      ' The token itself is masked; the time of the previous authentication is logged to show how
      ' old the cached token was.
      Dim msg As String = $"Authentication Error: {result.pConflict}"
      msg += vbNewLine + $"Token Expiration: {_authDateTime}"
      msg += vbNewLine + "Token: ********, "
      mLog(ex, msg)

      result.pDateTimeEnd = DateTime.Now
      result.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
      result.pException = ex
    End Try

    Return result
  End Function

  ''' <summary>
  ''' String.Equals compares ordinally, and two Nothing values count as equal. Identical credentials
  ''' change nothing and keep the cached token.
  ''' </summary>
  Public Overloads Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String, iPakketUsername As String, iPakketPassword As String)
    If Not String.Equals(iUsername, _settingsUsername) OrElse
       Not String.Equals(iPassword, _settingsPassword) OrElse
       Not String.Equals(iPakketUsername, _settingsManagementPakketUsername) OrElse
       Not String.Equals(iPakketPassword, _settingsManagementPakketPassword) Then
      _settingsUsername = iUsername
      _settingsPassword = iPassword
      _settingsManagementPakketUsername = iPakketUsername
      _settingsManagementPakketPassword = iPakketPassword
      ' Clearing the token and disconnecting makes the next mGetConnection authenticate again with
      ' the new credentials instead of reusing a token issued for the old ones.
      _token = Nothing
      mDisconnect()
    End If
  End Sub

#End Region

#End Region

End Class

End Namespace
