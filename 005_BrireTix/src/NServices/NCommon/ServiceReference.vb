' Wraps generated SOAP client proxies in a base class that stores endpoint, proxy, timeout and
' credential settings and builds the client only when it is first needed. Each setter compares the
' new value with the stored one. On a change it drops the cached client through mDisconnect, so
' the next mGetConnection call rebuilds the client with the current settings. To build a client,
' mGetConnection installs a certificate callback, has SecurityProtocolManager enable TLS flags on
' the process-wide ServicePointManager, creates TSoapService by reflection from a binding and an
' endpoint, and then adds behaviours to each operation. Response is a serializable holder for a
' call's state, exception, raw payloads and timestamps.
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports BRIGHT_Framework_Lib_Log
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NExtensions
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NCommon
    <Serializable()> _
    Public Class Response
#Region " Variables "
        Private _state As Codelist(Of EResponseState)
        Private _exception As Exception
        ''' <summary>
        ''' Set by the field initializer when the Response is created and exposed without a setter,
        ''' unlike pExecutionDateTime, which callers assign themselves.
        ''' </summary>
        Private _searchDateTime As Date = Date.Now
#End Region

#Region " Functions / Methods "
#End Region

#Region " Properties "
        Property pState As Codelist(Of EResponseState)
            Get
                Return _state
            End Get
            Set(value As Codelist(Of EResponseState))
                _state = value
            End Set
        End Property
        Property pException As Exception
            Get
                Return _exception
            End Get
            Set(value As Exception)
                _exception = value
            End Set
        End Property
        ReadOnly Property pSearchDateTime As Date
            Get
                Return _searchDateTime
            End Get
        End Property

        Public Property pServiceName As String
        Property pServiceAction As String
        Property pRawRequest As String
        Property pRawResponse As String

        Property pUsername As String
        Property pPassword As String

        Property pExecutionDateTime As Date
#End Region

    End Class

    Public Class SecurityProtocolManager
#Region " Variables "
        ''' <summary>
        ''' Shared by every caller in the process and never cleared, so a protocol whose assignment
        ''' threw once stays excluded from then on.
        ''' </summary>
        Private Shared _failedSettingSecurityProtocols As IList(Of ESecurityProtocolType) = New List(Of ESecurityProtocolType)
#End Region

#Region " Functions / Methods "
        Public Shared Sub mInitializeProtocols(ParamArray iSecurityProtocolTypes() As ESecurityProtocolType)
            ' Builds the OR of the requested flags minus the known failures; it is used only to
            ' decide whether the global setting needs rewriting.
            Dim vExpectedSecurityProtocols As ESecurityProtocolType = ESecurityProtocolType.NONE
            For Each vSecurityProtocol As ESecurityProtocolType In iSecurityProtocolTypes
                If Not _failedSettingSecurityProtocols.Contains(vSecurityProtocol) Then
                    vExpectedSecurityProtocols = vExpectedSecurityProtocols Or vSecurityProtocol
                End If
            Next

            ' Integer equality, so the setting is rebuilt whenever it differs at all, including
            ' when it holds extra flags; if it already matches, repeated calls from mGetConnection
            ' change nothing.
            If CInt(ServicePointManager.SecurityProtocol) <> CInt(vExpectedSecurityProtocols) Then
                ' Resets first, then ORs in one protocol at a time, so a protocol the runtime
                ' rejects fails alone and the others still take effect.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.SystemDefault
                For Each vSecurityProtocol As ESecurityProtocolType In iSecurityProtocolTypes
                    If Not _failedSettingSecurityProtocols.Contains(vSecurityProtocol) Then
                        Try
                            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or vSecurityProtocol
                        Catch vEx As Exception
                            ' The exception is discarded; recording the protocol removes it from
                            ' both the expected mask and this loop on later calls.
                            _failedSettingSecurityProtocols.Add(vSecurityProtocol)
                        End Try
                    End If
                Next
            End If
        End Sub
#End Region

    End Class

    ''' <summary>
    ''' TSoapService must have a public constructor taking (Binding, EndpointAddress), because
    ''' mGetConnection finds and invokes it by reflection.
    ''' </summary>
    <Serializable()>
    Public MustInherit Class ServiceReference(Of TSoapService As IServiceReference)
        Implements IService
        '   Tracable
        Implements ITracable

#Region " Variables "
        ''' <summary>
        ''' Derived from the URL in mSetUrl and read only by mGetBinding to choose transport
        ''' security.
        ''' </summary>
        Private _settingsSsl As Boolean

        ''' <summary>
        ''' Remains Nothing until mInit or mSetCodelistLoader runs; while it is Nothing, mGetCode
        ''' builds bare Codelist values.
        ''' </summary>
        Private _codelistLoader As ICodelistLoader = Nothing

        ''' <summary>
        ''' Declared WithEvents so that assigning a new extension through pTraceExtension moves the
        ''' hOnStateChange subscription to it automatically.
        ''' </summary>
        Private WithEvents _traceExtension As TraceExtension

        ''' <summary>
        ''' Nothing means the next mGetConnection call builds a new client from the current
        ''' settings.
        ''' </summary>
        Protected _connection As TSoapService

        Protected _settingsUrl As String

        Protected _settingsProxyHost As String
        Protected _settingsProxyPort As Integer?

        '   Soap timeout
        Protected _settingsTimeoutOpen As Integer = 60
        ''' <summary>
        ''' All four timeouts are in seconds and become TimeSpans in mGetBinding; receive defaults
        ''' to ten minutes.
        ''' </summary>
        Protected _settingsTimeoutSend As Integer = 60
        Protected _settingsTimeoutReceive As Integer = 600
        Protected _settingsTimeoutClose As Integer = 60

        '   Credentials
        Protected _settingsUsername As String = Nothing
        ''' <summary>
        ''' Stored, compared and logged here, but mGetBinding does not apply them; derived classes
        ''' read them through pUsername and pPassword.
        ''' </summary>
        Protected _settingsPassword As String = Nothing
#End Region

#Region " <ITracable Implementation> "
        Public Event StateChange(iSender As Object, iEventArgs As EventArgs) Implements ITracable.StateChange
        ''' <summary>
        ''' Re-raises the event with this service as the sender instead of the extension.
        ''' </summary>
        Private Sub hOnStateChange(iSender As Object, iEventArgs As EventArgs) Handles _traceExtension.StateChange
            RaiseEvent StateChange(Me, iEventArgs)
        End Sub
#End Region

#Region " <IService Implementation> "
#Region " Functions / Methods "
        Public MustOverride Function mIsAvailable() As Boolean Implements IService.mIsAvailable

        Public Overridable Sub mSetUrl(iUrl As String)
            If Not String.Equals(iUrl, _settingsUrl) Then
                Me._settingsUrl = iUrl
                Me._settingsSsl = (Me._settingsUrl IsNot Nothing AndAlso Me._settingsUrl.StartsWith("https://"))
                Me.mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' A difference in any one value replaces all four and drops the client, so the new
        ''' timeouts go into the next binding.
        ''' </summary>
        Public Overridable Sub mSetTimeout(iTimeoutOpen As Integer, iTimeoutSend As Integer, iTimeoutReceive As Integer, iTimeoutClose As Integer)
            If iTimeoutOpen <> _settingsTimeoutOpen OrElse iTimeoutSend <> _settingsTimeoutSend OrElse iTimeoutReceive <> _settingsTimeoutReceive OrElse iTimeoutClose <> _settingsTimeoutClose Then
                Me._settingsTimeoutOpen = iTimeoutOpen
                Me._settingsTimeoutSend = iTimeoutSend
                Me._settingsTimeoutReceive = iTimeoutReceive
                Me._settingsTimeoutClose = iTimeoutClose
                Me.mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' Creates the default loader only when none is set, so a loader injected earlier through
        ''' mSetCodelistLoader is kept.
        ''' </summary>
        Public Overridable Sub mInit() Implements IService.mInit
            If _codelistLoader Is Nothing Then
                _codelistLoader = New CodelistLoader()
            End If
        End Sub

        ''' <summary>
        ''' Object.Equals compares the nullable ports by value and handles Nothing, so a change from
        ''' Nothing to 8080 counts, while 8080 to 8080 does not disconnect.
        ''' </summary>
        Public Sub mSetProxy(iHost As String, iPort As Integer?)
            If Not String.Equals(iHost, _settingsProxyHost) OrElse Not Object.Equals(iPort, _settingsProxyPort) Then
                Me._settingsProxyHost = iHost
                Me._settingsProxyPort = iPort
                Me.mDisconnect()
            End If
        End Sub

        ''' <summary>
        ''' Either value differing drops the client, in the same way as the other setters.
        ''' </summary>
        Public Overridable Sub mSetAuthentication(iUsername As String, iPassword As String) Implements IService.mSetAuthentication
            If Not String.Equals(iUsername, _settingsUsername) OrElse Not String.Equals(iPassword, _settingsPassword) Then
                Me._settingsUsername = iUsername
                Me._settingsPassword = iPassword
                Me.mDisconnect()
            End If
        End Sub
#End Region
#End Region

#Region " Functions / Methods "
        ''' <summary>
        ''' The two checks are exclusive: with a loader the lookup is delegated to it; without one,
        ''' a Codelist is built with Nothing as its first argument and the raw code.
        ''' </summary>
        Public Overridable Function mGetCode(Of TEnum As Structure)(iCode As String) As ICodelist(Of TEnum)
            Dim vReturn As ICodelist(Of TEnum) = Nothing

            If Me._codelistLoader IsNot Nothing Then
                vReturn = Me._codelistLoader.mGetCodelist(Of TEnum)(iCode)
            End If
            If Me._codelistLoader Is Nothing Then
                vReturn = New Codelist(Of TEnum)(Nothing, iCode)
            End If

            Return vReturn
        End Function
        ''' <summary>
        ''' Integer counterpart of the string overload; unlike that overload, derived classes cannot
        ''' override it.
        ''' </summary>
        Public Function mGetCode(Of TEnum As Structure)(iCode As Integer?) As ICodelist(Of TEnum)
            Dim vReturn As ICodelist(Of TEnum) = Nothing

            If Me._codelistLoader IsNot Nothing Then
                vReturn = Me._codelistLoader.mGetCodelist(Of TEnum)(iCode)
            End If
            If Me._codelistLoader Is Nothing Then
                vReturn = New Codelist(Of TEnum)(Nothing, iCode)
            End If

            Return vReturn
        End Function

        Public Function mGetProxy() As Uri
            Dim vReturn As Uri = Nothing
            If Me._settingsProxyHost IsNot Nothing AndAlso Me._settingsProxyPort IsNot Nothing Then
                vReturn = New Uri("http://" & Me._settingsProxyHost & ":" & Me._settingsProxyPort.Value)
            End If
            Return vReturn
        End Function

#Region " <Internal> "
        Protected Sub mSetCodelistLoader(iCodelistLoader As ICodelistLoader)
            Me._codelistLoader = iCodelistLoader
        End Sub

        Protected Overridable Function mGetBinding() As System.ServiceModel.Channels.Binding
            Dim vReturn As BasicHttpBinding = New BasicHttpBinding()
            vReturn.Security.Mode = If(Me._settingsSsl, BasicHttpSecurityMode.Transport, BasicHttpSecurityMode.None)
            ' Message and buffer limits are set to 600000000 bytes so that large responses are not
            ' rejected by the binding.
            vReturn.MaxReceivedMessageSize = 600000000
            vReturn.MaxBufferPoolSize = 600000000
            vReturn.MaxBufferSize = 600000000
            vReturn.OpenTimeout = New TimeSpan(0, 0, _settingsTimeoutOpen)
            vReturn.ReceiveTimeout = New TimeSpan(0, 0, _settingsTimeoutReceive)
            vReturn.SendTimeout = New TimeSpan(0, 0, _settingsTimeoutSend)
            vReturn.CloseTimeout = New TimeSpan(0, 0, _settingsTimeoutClose)

            '   Proxy
            vReturn.ProxyAddress = mGetProxy()
            ' Falls back to the system default proxy only when no explicit proxy is configured.
            vReturn.UseDefaultWebProxy = (vReturn.ProxyAddress Is Nothing)

            Return vReturn
        End Function

        ''' <summary>
        ''' Derived services can override this to request other protocols; the base asks only for
        ''' TLS 1.2.
        ''' </summary>
        Protected Overridable Sub mDefaultSecurityProtocols()
            SecurityProtocolManager.mInitializeProtocols(ESecurityProtocolType.TLS1_2)
        End Sub

        Protected Overridable Function mGetConnection() As TSoapService
            If Me._connection Is Nothing Then
                ' Replaces the callback for the whole AppDomain, so every HTTPS call in the
                ' process then accepts only certificates that have no policy errors.
                System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf mCertificatePolicy

                Me.mDefaultSecurityProtocols()

                Dim vEndpointAddress As EndpointAddress = New EndpointAddress(Me._settingsUrl)

                Dim vServiceUnknownConstructor As System.Reflection.ConstructorInfo = GetType(TSoapService).GetConstructor(New System.Type() {GetType(System.ServiceModel.Channels.Binding), GetType(EndpointAddress)})
                Me._connection = vServiceUnknownConstructor.Invoke({Me.mGetBinding(), vEndpointAddress})

                ' Looked up by reflection because the type constraint does not expose Endpoint; if
                ' the property is missing, the extra behaviours are skipped.
                Dim vEndpointInfo As System.Reflection.PropertyInfo = Me._connection.GetType().GetProperty("Endpoint")
                If vEndpointInfo IsNot Nothing Then
                    Dim vServiceEndpoint As System.ServiceModel.Description.ServiceEndpoint = vEndpointInfo.GetValue(Me._connection, Nothing)
                    For Each vOperation As System.ServiceModel.Description.OperationDescription In vServiceEndpoint.Contract.Operations
                        ' A rebuilt client gets new behaviour instances, because this runs only
                        ' when a client is created.
                        vOperation.Behaviors.Add(New WcfBehavior())

                        Dim vDatacontractBehaviour As System.ServiceModel.Description.DataContractSerializerOperationBehavior = vOperation.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                        If vDatacontractBehaviour IsNot Nothing Then
                            ' Removes the serializer's object-count limit for operations that use
                            ' the data contract serializer.
                            vDatacontractBehaviour.MaxItemsInObjectGraph = Integer.MaxValue
                        End If
                    Next
                End If
            End If

            Return Me._connection
        End Function
        ''' <summary>
        ''' A faulted channel is aborted instead of closed, and a Close that throws falls back to
        ''' Abort; in every case the cached client is cleared.
        ''' </summary>
        Protected Sub mDisconnect()
            If Me._connection IsNot Nothing Then
                Dim vCommunicationObject As ICommunicationObject = TryCast(CObj(Me._connection), ICommunicationObject)
                If vCommunicationObject IsNot Nothing Then
                    Try
                        If vCommunicationObject.State = CommunicationState.Faulted Then
                            vCommunicationObject.Abort()
                        Else
                            vCommunicationObject.Close()
                        End If
                    Catch
                        vCommunicationObject.Abort()
                    End Try
                End If
                Me._connection = Nothing
            End If
        End Sub

        ''' <summary>
        ''' Builds one message holding the current settings, with the password masked unless it is
        ''' empty, followed by the details and the exception. If building that message fails, both
        ''' exceptions are logged separately.
        ''' </summary>
        Protected Sub mLog(iException As Exception, ParamArray iDetails() As String)
            Try
                Dim vMessage As String = String.Format("Error occurred for webservice {0}", GetType(TSoapService))
                vMessage &= vbCrLf & String.Format("Username: {0}", Me._settingsUsername)
                vMessage &= vbCrLf & String.Format("Password: {0}", If(String.IsNullOrEmpty(Me._settingsPassword), "", "********"))
                vMessage &= vbCrLf & String.Format("Url: {0}", Me._settingsUrl)
                vMessage &= vbCrLf & String.Format("Timeout: {0}, {1}, {2}, {3}", Me._settingsTimeoutOpen, Me._settingsTimeoutSend, Me._settingsTimeoutReceive, Me._settingsTimeoutClose)
                vMessage &= vbCrLf & String.Format("ProxyHost: {0}", Me._settingsProxyHost)
                vMessage &= vbCrLf & String.Format("ProxyPort: {0}", Me._settingsProxyPort)
                If iDetails IsNot Nothing Then
                    For Each vDetail As String In iDetails
                        vMessage &= vbCrLf & vDetail
                    Next
                End If
                vMessage &= vbCrLf & String.Format("Exception: {0}", iException.ToString())
                Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Warning, vMessage)
            Catch vException As Exception
                Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Warning, vException)
                Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Warning, iException)
            End Try
        End Sub

        ''' <summary>
        ''' Declared with an Object return to fit the delegate through VB's relaxed conversion; the
        ''' Boolean result is True only when there are no policy errors.
        ''' </summary>
        Private Function mCertificatePolicy(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Object
            Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
        End Function
#End Region
#End Region

#Region " Properties "
        ''' <summary>
        ''' Read-only views of the stored settings for derived classes and the assembly; the values
        ''' change only through the setters above.
        ''' </summary>
        Protected Friend ReadOnly Property pUrl As String
            Get
                Return Me._settingsUrl
            End Get
        End Property
        Protected Friend ReadOnly Property pUsername As String
            Get
                Return Me._settingsUsername
            End Get
        End Property
        Protected Friend ReadOnly Property pPassword As String
            Get
                Return Me._settingsPassword
            End Get
        End Property

        ''' <summary>
        ''' Assigning here rewires the WithEvents handler, so StateChange follows whichever
        ''' extension is currently attached.
        ''' </summary>
        Public Property pTraceExtension As TraceExtension Implements ITracable.pTraceExtension
            Get
                Return Me._traceExtension
            End Get
            Set(iTraceExtension As TraceExtension)
                Me._traceExtension = iTraceExtension
            End Set
        End Property

        ''' <summary>
        ''' Returns Nothing until mInit or mSetCodelistLoader has run.
        ''' </summary>
        Public ReadOnly Property pCodelistLoader As ICodelistLoader
            Get
                Return Me._codelistLoader
            End Get
        End Property
#End Region

    End Class
End Namespace
