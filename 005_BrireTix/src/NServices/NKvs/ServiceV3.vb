' Wraps each remote KVS v3 operation in one call shape: get an authenticated client, invoke the
' operation, turn the reply's success indicator into a response state, and return the reply, end
' time and any exception in a ResponseV3. One authentication token is cached in fields shared by
' every operation. mGetAuthenticatedConnection renews that token once it is older than the
' lifetime, and mSetAuthentication clears it when any credential changes so the next call
' authenticates again. Exceptions raised inside an operation's Try are caught, logged through mLog
' with passwords masked, and reported as a FAILED state instead of being thrown.
Imports BrireTix.ref.nl.skv.kvs.v3
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NKvs.NModels
Imports BrireTix.NServices.NKvs.NServices
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports System.IO
Imports System.Xml.Serialization

Namespace NServices.NKvs
    Public Class ServiceV3
        Inherits ServiceReference(Of ServiceClientV3)

#Region " Fields "

        ''' <summary>
        ''' Management package credentials, sent in every AuthenticatieRequest next to the user
        ''' credentials; mSetAuthentication is the only code here that replaces them.
        ''' </summary>
        Private _settingsManagementPakketUsername As String
        Private _settingsManagementPakketPassword As String

        'Authentication token
        Private _KVSAuth As ResponseV3(Of AuthenticatieResponse)
        ''' <summary>
        ''' Time the last non-failed authentication ended, taken from its pDateTimeEnd. IsValidToken
        ''' measures the token's age from this value, and Nothing means no usable token, which
        ''' forces authentication on the next call.
        ''' </summary>
        Private _KVSAuthDateTime As DateTime? = Nothing
        ''' <summary>
        ''' Token lifetime in seconds, compared with elapsed seconds using &lt;=. Example:
        ''' authenticated at 10:00:00, a call at 10:58:20 is 3500 s later and reuses the token; a
        ''' call at 10:58:21 authenticates again.
        ''' </summary>
        Private ReadOnly _KVSTokenLifeTime As Integer = 3500

#End Region

#Region " Public methods"

        ''' <summary>
        ''' Every public operation follows this shape: it creates the response first, so the auth
        ''' step and the Catch can fill it, and then calls the one matching client method.
        ''' </summary>
        Public Function mOpvragenTeLossenRitten(ByVal iRequest As OpvragenTeLossenRittenRequest) As ResponseV3(Of OpvragenTeLossenRittenResponse)
            Dim lResponse As New ResponseV3(Of OpvragenTeLossenRittenResponse)
            Try
                ' Runs inside the Try, so an exception while authenticating or fetching the client
                ' is caught below like one from the operation itself.
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                ' Nothing means authentication failed; lResponse already holds the FAILED state,
                ' end time, error code and exception copied from the auth attempt, so it is
                ' returned without calling the service.
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OpvragenTeLossenRitten(iRequest)
                ' Stamped after the remote call returns, so the end time covers the round trip.
                lResponse.pDateTimeEnd = DateTime.Now
                ' The state comes from the reply's SuccesIndicator, not from whether the call
                ' threw; a reply marked F still has its data stored on the next line.
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                ' pConflict is passed as the error description; mLog adds a description line only
                ' when it is not Nothing.
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                ' On an exception pData stays unset, so callers see FAILED with pException and no
                ' reply data.
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Overridable, so a subclass can replace the whole call; the flow matches
        ''' mOpvragenTeLossenRitten.
        ''' </summary>
        Public Overridable Function mLossenRittenMetLoscode(ByVal iRequest As LossenRittenMetLoscodeRequest) As ResponseV3(Of LossenRittenMetLoscodeResponse)
            Dim lResponse As New ResponseV3(Of LossenRittenMetLoscodeResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.LossenRittenMetLoscode(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow, plus an error log of the reply's details when no ride number came back.
        ''' </summary>
        Public Overridable Function mAanmakenRit(ByVal iRequest As AanmakenRitRequest) As ResponseV3(Of AanmakenRitResponse)
            Dim lResponse As New ResponseV3(Of AanmakenRitResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.AanmakenRit(iRequest)
                ' Logs when RitNummer is 0, unless the first melding's FoutCode matches "KVS002"
                ' through Like. Example: RitNummer 0 with an empty Meldingen array makes Not Any()
                ' True, so it logs; RitNummer 0 with a first code of KVS002 makes the left side
                ' False, so it does not. Any non-zero RitNummer never logs.
                If (Not lServiceResponse.Meldingen?.Any() OrElse Not lServiceResponse.Meldingen?.First().FoutCode Like "KVS002") AndAlso lServiceResponse.RitNummer = 0 Then
                    ' The whole Melding array is serialized to XML so every message appears in a
                    ' single log entry.
                    Dim lSerializer As XmlSerializer = New XmlSerializer(GetType(Melding()))
                    Dim lStringWriter As StringWriter = New StringWriter()
                    lSerializer.Serialize(lStringWriter, lServiceResponse.Meldingen)
                    ' This is only a log; state and data below are still set from the reply as in
                    ' every other operation.
                    Log.mWrite(EState.Error, "[ SuccesIndicator: " & lServiceResponse.SuccesIndicator & " | Meldingen: " & lStringWriter.ToString() & " | RitNummer: " & lServiceResponse.RitNummer.ToString() & " | RitId: " & lServiceResponse.RitId.ToString() & " ]")
                End If
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                ' Unlike the other operations, the response fields are set before mLog is called;
                ' the logged content is the same.
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
                mLog(ex, lResponse.pConflict)
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Not Overridable, unlike the ride-creation and calf operations; the flow is otherwise the
        ''' standard one.
        ''' </summary>
        Public Function mOpvragenActiveRit(ByVal iRequest As OpvragenActiveRitRequest) As ResponseV3(Of OpvragenActiveRitResponse)
            Dim lResponse As New ResponseV3(Of OpvragenActiveRitResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                ' The request object is passed to the client unchanged; this class adds no
                ' validation of its own.
                Dim lServiceResponse = lConnection.OpvragenActiveRit(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Overridable; same auth, state mapping and error handling as the other operations.
        ''' </summary>
        Public Overridable Function mRegistrerenKalf(ByVal iRequest As RegistrerenKalfRequest) As ResponseV3(Of RegistrerenKalfResponse)
            Dim lResponse As New ResponseV3(Of RegistrerenKalfResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.RegistrerenKalf(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Overridable; the reply is stored even when SuccesIndicator is F or W, so callers must
        ''' check pState.
        ''' </summary>
        Public Overridable Function mOphalenRitKlaar(ByVal iRequest As OphalenRitKlaarRequest) As ResponseV3(Of OphalenRitKlaarResponse)
            Dim lResponse As New ResponseV3(Of OphalenRitKlaarResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OphalenRitKlaar(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Overridable; a failed authentication returns early, and the delete request is then never
        ''' sent.
        ''' </summary>
        Public Overridable Function mVerwijderenKalf(ByVal iRequest As VerwijderenKalfRequest) As ResponseV3(Of VerwijderenKalfResponse)
            Dim lResponse As New ResponseV3(Of VerwijderenKalfResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.VerwijderenKalf(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Overridable; the standard flow with no extra handling of the reply.
        ''' </summary>
        Public Overridable Function mVerwijderenRit(ByVal iRequest As VerwijderenRitRequest) As ResponseV3(Of VerwijderenRitResponse)
            Dim lResponse As New ResponseV3(Of VerwijderenRitResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.VerwijderenRit(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow; an exception from the client leaves pData empty and pState FAILED.
        ''' </summary>
        Public Function mOpvragenBeschikbareRitten(ByVal iRequest As OpvragenBeschikbareRittenRequest) As ResponseV3(Of OpvragenBeschikbareRittenResponse)
            Dim lResponse As New ResponseV3(Of OpvragenBeschikbareRittenResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OpvragenBeschikbareRitten(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow; the cached token is reused when it is still within its lifetime.
        ''' </summary>
        Public Function mOpvragenRit(ByVal iRequest As OpvragenRitRequest) As ResponseV3(Of OpvragenRitResponse)
            Dim lResponse As New ResponseV3(Of OpvragenRitResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OpvragenRit(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow; pDateTimeEnd is set on both the success and exception paths.
        ''' </summary>
        Public Function mOntvangenRit(ByVal iRequest As OntvangenRitRequest) As ResponseV3(Of OntvangenRitResponse)
            Dim lResponse As New ResponseV3(Of OntvangenRitResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OntvangenRit(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow; the reply's messages are passed through in pData without inspection.
        ''' </summary>
        Public Function mOntvangenRitKlaar(ByVal iRequest As OntvangenRitKlaarRequest) As ResponseV3(Of OntvangenRitKlaarResponse)
            Dim lResponse As New ResponseV3(Of OntvangenRitKlaarResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OntvangenRitKlaar(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow; state mapping goes through mGetState like every other operation.
        ''' </summary>
        Public Function mOpvragenAfkeurGezondheid(ByVal iRequest As OpvragenAfkeurGezondheidRequest) As ResponseV3(Of OpvragenAfkeurGezondheidResponse)
            Dim lResponse As New ResponseV3(Of OpvragenAfkeurGezondheidResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OpvragenAfkeurGezondheid(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Same flow as the other query operations.
        ''' </summary>
        Public Function mOpvragenAfkeurGewichtsklasse(ByVal iRequest As OpvragenAfkeurGewichtsklasseRequest) As ResponseV3(Of OpvragenAfkeurGewichtsklasseResponse)
            Dim lResponse As New ResponseV3(Of OpvragenAfkeurGewichtsklasseResponse)
            Try
                Dim lConnection As ServiceClientV3 = mGetAuthenticatedConnection(lResponse)
                If lConnection Is Nothing Then
                    Return lResponse
                End If
                Dim lServiceResponse = lConnection.OpvragenAfkeurGewichtsklasse(iRequest)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                mLog(ex, lResponse.pConflict)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
            End Try
            Return lResponse
        End Function

#End Region

#Region " Overrides "

        ''' <summary>
        ''' This service gives no availability check; any caller going through the base type gets a
        ''' NotSupportedException instead of a Boolean.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            Throw New NotSupportedException()
        End Function

#End Region

#Region " Helper Methods "

        ''' <summary>
        ''' Builds one multi-line error entry: client type, optional description, both usernames,
        ''' masked passwords, URL, the four timeouts, proxy settings and the full exception text.
        ''' </summary>
        Protected Sub mLog(iException As Exception, Optional ByVal iErrorDescription As String = Nothing)
            Try
                ' GetType on a Nothing _connection throws; the Catch below then still logs the
                ' original exception.
                Dim lLogText As String = String.Format("Error occurred for webservice {0}", _connection.GetType())
                If iErrorDescription IsNot Nothing Then
                    lLogText &= vbNewLine & String.Format("Error Description: {0}", iErrorDescription)
                End If
                lLogText &= vbNewLine & String.Format("Username: {0}", _settingsUsername)
                ' A password shows as eight asterisks whatever its length, or as empty when none
                ' is set, so its length is not revealed either.
                lLogText &= vbNewLine & String.Format("Password: {0}", If(String.IsNullOrEmpty(_settingsPassword), "", "********"))
                lLogText &= vbNewLine & String.Format("Management User: {0}", _settingsManagementPakketUsername)
                lLogText &= vbNewLine & String.Format("Management Pass: {0}", If(String.IsNullOrEmpty(_settingsManagementPakketPassword), "", "********"))
                lLogText &= vbNewLine & String.Format("Url: {0}", _settingsUrl)
                lLogText &= vbNewLine & String.Format("Timeout: {0}, {1}, {2}, {3}", _settingsTimeoutOpen, _settingsTimeoutSend, _settingsTimeoutReceive, _settingsTimeoutClose)
                lLogText &= vbNewLine & String.Format("ProxyHost: {0}", _settingsProxyHost)
                lLogText &= vbNewLine & String.Format("ProxyPort: {0}", _settingsProxyPort)
                lLogText &= vbNewLine & String.Format("Exception: {0}", iException.ToString())
                Log.mWrite(EState.Error, lLogText)
            Catch ex As Exception
                Log.mWrite(EState.Error, ex)
                Log.mWrite(EState.Error, iException)
            End Try
        End Sub

        ''' <summary>
        ''' Maps SuccesIndicator to states: F to FAILED, W to WARNING, G to SUCCESS, and any other
        ''' value to UNKNOWN. A Nothing reply throws here, and the calling operation's Catch handles
        ''' it.
        ''' </summary>
        Private Function mGetState(ByVal iResponse As BaseResponse) As Codelist(Of EResponseState)
            Dim lState As Codelist(Of EResponseState) = Nothing
            Select Case iResponse.SuccesIndicator
                Case BaseResponse.SuccesType.F
                    lState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                Case BaseResponse.SuccesType.W
                    lState = mGetCode(Of EResponseState)(EResponseState.WARNING)
                Case BaseResponse.SuccesType.G
                    lState = mGetCode(Of EResponseState)(EResponseState.SUCCESS)
                Case Else
                    lState = mGetCode(Of EResponseState)(EResponseState.UNKNOWN)
            End Select
            Return lState
        End Function

        ''' <summary>
        ''' Generic over the reply type so any operation's ResponseV3 can receive the auth failure
        ''' details; it returns the client with the current token applied, or Nothing when
        ''' authentication failed.
        ''' </summary>
        Protected Function mGetAuthenticatedConnection(Of TResponse As BaseResponse)(ByVal iResponse As ResponseV3(Of TResponse)) As ServiceClientV3
            ' Authenticates only when there is no recorded token time or the token is older than
            ' _KVSTokenLifeTime seconds; otherwise the cached _KVSAuth is reused.
            If IsValidToken(_KVSAuthDateTime, _KVSTokenLifeTime) = False Then
                _KVSAuth = mGetAuthentication()
                ' Only FAILED blocks the call; a WARNING or UNKNOWN authentication is kept,
                ' timestamped and used like a successful one.
                If _KVSAuth.pState.pEnum = EResponseState.FAILED Then
                    iResponse.pDateTimeEnd = _KVSAuth.pDateTimeEnd
                    iResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                    ' Copies the auth error code, for example BS9999 after an exception, so the
                    ' caller sees why the operation was never sent.
                    iResponse.pErrorCode = _KVSAuth.pErrorCode
                    iResponse.pException = _KVSAuth.pException
                    Return Nothing
                Else
                    ' The token's age is measured from when authentication finished, not from when
                    ' it started.
                    _KVSAuthDateTime = _KVSAuth.pDateTimeEnd
                End If
            End If
            ' Reached only with a non-failed _KVSAuth, whether freshly obtained or cached, and its
            ' Token is applied to the client.
            Return mGetConnection.mSetToken(_KVSAuth.pData.Token)
        End Function

        ''' <summary>
        ''' Despite the parameter name, the value is treated as the time the token was issued: it is
        ''' valid while no more than iTokenLifeTime seconds have passed since then.
        ''' </summary>
        Private Function IsValidToken(iTokenExpirationDate As DateTime?, iTokenLifeTime As Integer) As Boolean
            ' Nothing yields False, which forces authentication on the first call and after
            ' mSetAuthentication.
            If iTokenExpirationDate IsNot Nothing Then
                ' A recorded time in the future gives negative seconds and therefore counts as
                ' valid.
                If (DateTime.Now - CType(iTokenExpirationDate, DateTime)).TotalSeconds <= iTokenLifeTime Then
                    Return True
                End If
            End If
            Return False
        End Function

        ''' <summary>
        ''' Sends both credential pairs from the current settings and wraps the reply in a
        ''' ResponseV3, mapped through mGetState like any operation.
        ''' </summary>
        Private Function mGetAuthentication() As ResponseV3(Of AuthenticatieResponse)
            Dim lResponse As New ResponseV3(Of AuthenticatieResponse)()

            'KVS Credentials for Authentication
            Dim KVSCredentials = New AuthenticatieRequest With {
                .ManagementPakketUsername = _settingsManagementPakketUsername,
                .ManagementPakketPassword = _settingsManagementPakketPassword,
                .GebruikerUsername = _settingsUsername,
                .GebruikerPassword = _settingsPassword
            }

            Dim lConnection = mGetConnection()

            ' Set UsernamePasswordClientCredentials only, NOT message or transport security
            If lConnection.ClientCredentials.UserName.UserName Is Nothing Then
                lConnection.ClientCredentials.UserName.UserName = pUsername
                lConnection.ClientCredentials.UserName.Password = pPassword
            End If

            Try
                Dim lServiceResponse = lConnection.Authenticatie(KVSCredentials)
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetState(lServiceResponse)
                lResponse.pData = lServiceResponse
            Catch ex As Exception
                lResponse.pDateTimeEnd = DateTime.Now
                lResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                lResponse.pException = ex
                ' Fixed error code for an authentication that threw; mGetAuthenticatedConnection
                ' passes it on to the caller's response.
                lResponse.pErrorCode = "BS9999"
                ' Logged here because the caller copies only the fields and does not log the auth
                ' failure again.
                mLog(lResponse.pException, lResponse.pConflict)
            End Try
            Return lResponse
        End Function

        ''' <summary>
        ''' Acts only when at least one of the four values differs. String.Equals treats Nothing and
        ''' an empty string as different, so changing a setting from Nothing to "" also resets the
        ''' token.
        ''' </summary>
        Public Overloads Sub mSetAuthentication(iUsername As String, iPassword As String, iPakketUsername As String, iPakketPassword As String)
            If (Not String.Equals(iUsername, _settingsUsername)) _
            OrElse Not String.Equals(iPassword, _settingsPassword) _
            OrElse Not String.Equals(iPakketUsername, _settingsManagementPakketUsername) _
            OrElse Not String.Equals(iPakketPassword, _settingsManagementPakketPassword) _
            Then
                ' The cached token and its time are cleared first, so the next operation fails
                ' IsValidToken and authenticates with the new credentials.
                _KVSAuth = Nothing
                _KVSAuthDateTime = Nothing
                _settingsUsername = iUsername
                _settingsPassword = iPassword
                _settingsManagementPakketUsername = iPakketUsername
                _settingsManagementPakketPassword = iPakketPassword
                ' Called after the new values are stored, and only on a change; identical
                ' credentials keep both the token and the connection.
                mDisconnect()
            End If
        End Sub

#End Region

    End Class
End Namespace
