Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.Services.Protocols
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NExtensions
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NCommon
    ''' <summary>
    ''' Abstract base for a SOAP client wrapper. Each settings setter stores a changed value and
    ''' drops the cached client, and mGetConnection builds a new client from the current settings on
    ''' its next call. State changes from the trace extension are re-raised with this object as the
    ''' sender.
    ''' </summary>
    <Serializable()> _
    Public MustInherit Class WebService(Of TSoapService As {SoapHttpClientProtocol, New})
        Implements IService
        Implements ITracable

        ''' <summary>
        ''' Cached client. It is Nothing until mGetConnection first runs, and again after each
        ''' mDisconnect.
        ''' </summary>
        Private _connection As TSoapService

        Private _settingsUsername As String = Nothing
        Private _settingsPassword As String = Nothing
        Private _settingsUrl As String
        Private _settingsTimeout As Int32? = Nothing
        Private _settingsProxy As WebProxy
        Private _settingsProxyHost As String
        Private _settingsProxyPort As Int32?
        Private _codelistLoader As ICodelistLoader = Nothing

        ''' <summary>
        ''' Declared WithEvents so hOnStateChange is attached to whichever TraceExtension is
        ''' assigned through pTraceExtension.
        ''' </summary>
        Private WithEvents _traceExtension As TraceExtension

        Public Event StateChange(iSender As Object, iEventArgs As EventArgs) Implements ITracable.StateChange

#Region "Functions"

        Public MustOverride Function mIsAvailable() As Boolean Implements IService.mIsAvailable


        Protected Sub New()
        End Sub

        ''' <summary>
        ''' Re-raises the trace extension's event with this service as the sender instead of the
        ''' extension.
        ''' </summary>
        Private Sub hOnStateChange(iSender As Object, iEventArgs As EventArgs) Handles _traceExtension.StateChange
            RaiseEvent StateChange(Me, iEventArgs)
        End Sub

        ''' <summary>
        ''' Only a changed URL disposes the current client, so the next mGetConnection uses the new
        ''' address. Setting the same URL keeps the existing connection.
        ''' </summary>
        Public Overridable Sub mSetUrl(iUrl As String)
            If Not String.Equals(iUrl, _settingsUrl) Then
                _settingsUrl = iUrl
                mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' The value is in seconds; mGetConnection multiplies it by 1000. While no timeout is
        ''' stored, the Equals check is False, so the first call always stores the value and
        ''' disconnects.
        ''' </summary>
        Public Overridable Sub mSetTimeout(iTimeout As Int32)
            If Not _settingsTimeout.Equals(iTimeout) Then
                _settingsTimeout = iTimeout
                mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' Creates the default CodelistLoader only when none is set, so a loader given earlier
        ''' through mSetCodelistLoader is kept.
        ''' </summary>
        Public Overridable Sub mInit() Implements IService.mInit
            If (_codelistLoader Is Nothing) Then
                _codelistLoader = New CodelistLoader
            End If
        End Sub

        ''' <summary>
        ''' When the connection is built, host and port win over a WebProxy set through the other
        ''' overload, but only if the host is not Nothing and the port has a value.
        ''' </summary>
        Public Overridable Sub mSetProxy(iHost As String, iPort As Int32?)
            If (Not String.Equals(iHost, _settingsProxyHost)) OrElse (Not Object.Equals(iPort, _settingsProxyPort)) Then
                _settingsProxyHost = iHost
                _settingsProxyPort = iPort
                mDisconnect()
            End If
        End Sub

        Public Overridable Sub mSetProxy(iProxy As WebProxy)
            If (Not Object.Equals(iProxy, _settingsProxy)) Then
                _settingsProxy = iProxy
                mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' mGetConnection attaches credentials only when both the username and the password are not
        ''' Nothing.
        ''' </summary>
        Public Overridable Sub mSetAuthentication(iUsername As String, iPassword As String) Implements IService.mSetAuthentication
            If (Not String.Equals(iUsername, _settingsUsername)) OrElse (Not String.Equals(iPassword, _settingsPassword)) Then
                _settingsUsername = iUsername
                _settingsPassword = iPassword
                mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' Without a loader, which is the case before mInit or mSetCodelistLoader runs, this
        ''' returns a Codelist built from the code alone with Nothing as its first argument.
        ''' Otherwise it returns whatever the loader gives.
        ''' </summary>
        Public Overridable Function mGetCode(Of TEnum As Structure)(iCode As String) As ICodelist(Of TEnum)
            Dim codelist As ICodelist(Of TEnum) = Nothing

            If Not _codelistLoader Is Nothing Then
                codelist = _codelistLoader.mGetCodelist(Of TEnum)(iCode)
            End If

            If _codelistLoader Is Nothing Then
                codelist = New Codelist(Of TEnum)(Nothing, iCode)
            End If

            Return codelist
        End Function

        ''' <summary>
        ''' Same path as the string overload, but the code is a nullable integer.
        ''' </summary>
        Public Overridable Function mGetCode(Of TEnum As Structure)(iCode As Int32?) As ICodelist(Of TEnum)
            Dim codelist As ICodelist(Of TEnum) = Nothing

            If Not _codelistLoader Is Nothing Then
                codelist = _codelistLoader.mGetCodelist(Of TEnum)(iCode)
            End If

            If _codelistLoader Is Nothing Then
                codelist = New Codelist(Of TEnum)(Nothing, iCode)
            End If

            Return codelist
        End Function

        Protected Overridable Sub mSetCodelistLoader(iCodelistLoader As ICodelistLoader)
            _codelistLoader = iCodelistLoader
        End Sub

        ''' <summary>
        ''' Passes TLS, TLS 1.1 and TLS 1.2 to SecurityProtocolManager; a subclass can override this
        ''' to change the set.
        ''' </summary>
        Protected Overridable Sub mDefaultSecurityProtocols()
            SecurityProtocolManager.mInitializeProtocols(New ESecurityProtocolType() {
                ESecurityProtocolType.TLS,
                ESecurityProtocolType.TLS1_1,
                ESecurityProtocolType.TLS1_2})
        End Sub

        ''' <summary>
        ''' Builds the client only on first use after construction or after mDisconnect. It first
        ''' installs the certificate callback and the protocols, then creates the instance. It then
        ''' applies the URL, the timeout (30 seconds becomes 30000), the back-reference, the proxy
        ''' and the credentials.
        ''' </summary>
        Protected Overridable Function mGetConnection() As TSoapService
            If (_connection Is Nothing) Then
                ' ServicePointManager settings are process-wide, so this callback applies to every
                ' HTTPS request in the process, not only to this client.
                ServicePointManager.ServerCertificateValidationCallback = AddressOf mCertificatePolicy

                mDefaultSecurityProtocols()

                _connection = Activator.CreateInstance(Of TSoapService)()
                _connection.Url = _settingsUrl
                If (_settingsTimeout.HasValue) Then
                    _connection.Timeout = _settingsTimeout.Value * 1000
                End If
                ' Gives a client that implements ISoapService a reference back to this wrapper.
                If (TypeOf _connection Is ISoapService) Then
                    CType(_connection, ISoapService).pService = Me
                End If

                ' The ElseIf means a WebProxy object is used only when host or port is missing.
                If (_settingsProxyHost IsNot Nothing) AndAlso (_settingsProxyPort.HasValue) Then
                    _connection.Proxy = New WebProxy(_settingsProxyHost, _settingsProxyPort.Value)
                ElseIf (_settingsProxy IsNot Nothing) Then
                    _connection.Proxy = _settingsProxy
                End If

                If (_settingsUsername IsNot Nothing) AndAlso (_settingsPassword IsNot Nothing) Then
                    _connection.Credentials = New NetworkCredential(_settingsUsername, _settingsPassword)
                    _connection.PreAuthenticate = True
                End If
            End If

            Return _connection
        End Function

        ''' <summary>
        ''' Disposes and forgets the cached client; the next mGetConnection builds a fresh one from
        ''' the current settings.
        ''' </summary>
        Protected Overridable Sub mDisconnect()
            If Not _connection Is Nothing Then
                _connection.Dispose()
            End If
            _connection = Nothing
        End Sub

        ''' <summary>
        ''' Writes one log entry. It holds the service type, the current settings with the password
        ''' masked, any extra detail lines, and the exception text. If building the message throws,
        ''' that error and the original exception are logged as separate entries.
        ''' </summary>
        Protected Overridable Sub mLog(iException As Exception, ParamArray iDetails() As String)
            Try
                Dim message As String = String.Format("Error occurred for webservice {0}", GetType(TSoapService))
                message = message & vbNewLine & String.Format("Username: {0}", _settingsUsername)
                message = message & vbNewLine & String.Format("Password: {0}", If(_settingsPassword Is Nothing, "", "********"))
                message = message & vbNewLine & String.Format("Url: {0}", _settingsUrl)
                message = message & vbNewLine & String.Format("Timeout: {0}", _settingsTimeout)
                message = message & vbNewLine & String.Format("ProxyHost: {0}", _settingsProxyHost)
                message = message & vbNewLine & String.Format("ProxyPort: {0}", _settingsProxyPort)

                If (iDetails IsNot Nothing) Then
                    For Each detail As String In iDetails
                        message = message & vbNewLine & detail
                    Next
                End If

                message = message & vbNewLine & String.Format("Exception: {0}", iException.ToString())

                Log.mWrite(EState.Exception, message)
            Catch ex As Exception
                Log.mWrite(EState.Exception, ex)
                Log.mWrite(EState.Exception, iException)
            End Try

        End Sub

        ''' <summary>
        ''' Accepts a server certificate only when the SSL policy check reports no errors.
        ''' </summary>
        Private Function mCertificatePolicy(sender As Object, certificate As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) As Object
            Return (sslPolicyErrors = SslPolicyErrors.None)
        End Function

#End Region

#Region "Properties"

        ''' <summary>
        ''' Assigning a new extension moves the WithEvents handler to that extension.
        ''' </summary>
        Public Overridable Property pTraceExtension As TraceExtension Implements ITracable.pTraceExtension
            Get
                Return _traceExtension
            End Get
            Set(value As TraceExtension)
                _traceExtension = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing until mInit or mSetCodelistLoader has run.
        ''' </summary>
        Public Overridable ReadOnly Property pCodelistLoader As ICodelistLoader
            Get
                Return _codelistLoader
            End Get
        End Property

#End Region

    End Class
End Namespace
