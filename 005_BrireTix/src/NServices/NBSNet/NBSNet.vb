' Wraps a remote service client with a session lifecycle: mSessionOpen sends license, dealer,
' product and version details and, on an OK response, keeps the returned session and client GUIDs
' in instance fields. mDatabaseExecute and mSessionClose then copy the stored credentials and that
' session GUID into each request, so a session is opened first. Every call gets its proxy from the
' inherited mGetConnection, and exceptions are logged or swallowed and surface as a Nothing
' response or False instead of being thrown.
Imports BrireTix.NServices.NCommon
Imports BrireTix.ref.nl.Dalnora

Namespace NServices.NBSNet
    Public Class Service
        Inherits BrireTix.NServices.NCommon.ServiceReference(Of BrireTix.NServices.NBSNet.NServices.Service)

        ''' <summary>
        ''' Set by a successful open or through pSessionGuid, cleared by a successful close; its
        ''' emptiness drives pSessionOpenYN.
        ''' </summary>
        Private _sessionGuid As String
        ''' <summary>
        ''' Client GUID returned at open; a successful close leaves it in place.
        ''' </summary>
        Private _clientGuid As String

#Region "Constructors"

        Public Sub New()

        End Sub

#End Region 'Constructors

#Region "Methods"

        ''' <summary>
        ''' Returns True only for a response with state OK; on any other outcome both stored GUIDs
        ''' keep their previous values.
        ''' </summary>
        Public Overridable Function mSessionOpen(ByVal iClientLicense As String, ByVal iClientDealer As String, ByVal iClientProduct As String, ByVal iClientVersion As String, Optional ByVal iClientGuid As String = Nothing) As Boolean
            Dim res As Boolean = False
            Dim req As New net.SessionOpen_Request
            req.pClientLicense = iClientLicense
            req.pClientDealer = iClientDealer
            req.pClientProduct = iClientProduct
            req.pClientVersion = iClientVersion
            req.pClientGUID = iClientGuid
            Dim resp As BrireTix.ref.nl.Dalnora.net.SessionOpen_Response = Me.mSessionOpen(req)
            ' Nothing means the overload caught an exception, so the null check has to come before
            ' reading pState.
            If (Not resp Is Nothing AndAlso resp.pState = net.EResponseState.OK) Then
                res = True
                Me._sessionGuid = resp.pSessionGUID
                Me._clientGuid = resp.pClientGUID
            End If
            Return res
        End Function

        Public Overridable Function mSessionOpen(ByVal iRequest As BrireTix.ref.nl.Dalnora.net.SessionOpen_Request) As BrireTix.ref.nl.Dalnora.net.SessionOpen_Response
            Dim res As net.SessionOpen_Response = Nothing
            Try
                Dim serv = MyBase.mGetConnection
                ' Credentials are overwritten from this instance, so values already on the
                ' incoming request are ignored.
                iRequest.pCredentialsUsername = Me.pUsername
                iRequest.pCredentialsPassword = Me.pPassword
                res = serv.mSessionOpen(iRequest)
            Catch ex As Exception
                Me.mLog(ex)
            End Try
            Return res
        End Function

        Public Overridable Function mSessionClose() As Boolean
            Dim res As Boolean = False
            ' A bare request suffices because the overload fills in credentials and the session
            ' GUID.
            Dim resp As net.SessionClose_Response = Me.mSessionClose(New net.SessionClose_Request)
            If (Not resp Is Nothing AndAlso resp.pState = net.EResponseState.OK) Then
                res = True
                ' Only the session GUID is cleared; pClientGuid keeps the value from the last
                ' open.
                Me._sessionGuid = Nothing
            End If
            Return res
        End Function

        Public Overridable Function mSessionClose(ByVal iRequest As net.SessionClose_Request) As BrireTix.ref.nl.Dalnora.net.SessionClose_Response
            Dim res As net.SessionClose_Response = Nothing
            Try
                Dim serv = MyBase.mGetConnection
                iRequest.pCredentialsUsername = Me.pUsername
                iRequest.pCredentialsPassword = Me.pPassword
                ' Sends whatever GUID is stored, which is Nothing if no session was opened.
                iRequest.pSessionGUID = Me.pSessionGuid
                res = serv.mSessionClose(iRequest)
            Catch ex As Exception
                Me.mLog(ex)
            End Try
            Return res
        End Function

        ''' <summary>
        ''' Same pattern as the session calls: stamps credentials and the current session GUID onto
        ''' the request and returns Nothing on exception, so callers check both for Nothing and for
        ''' the response state.
        ''' </summary>
        Public Overridable Function mDatabaseExecute( _
                        iRequest As net.DatabaseExecute_Request) As net.DatabaseExecute_Response
            Dim res As net.DatabaseExecute_Response = Nothing
            Try
                Dim serv = MyBase.mGetConnection
                iRequest.pCredentialsUsername = Me.pUsername
                iRequest.pCredentialsPassword = Me.pPassword
                iRequest.pSessionGUID = Me.pSessionGuid
                res = serv.mDatabaseExecute(iRequest)
            Catch ex As Exception
                Me.mLog(ex)
            End Try
            Return res
        End Function

        Public Overrides Function mIsAvailable() As Boolean
            Dim res As Boolean = False
            Try
                Dim serv As BrireTix.NServices.NBSNet.NServices.Service = Me.mGetConnection
                Dim req = New net.IsAvailable_Request
                ' No credentials or session are attached; a Nothing response throws on reading
                ' pState and, like any other exception, ends in the empty Catch and yields False.
                res = serv.mIsAvailable(req).pState = net.EResponseState.OK
            Catch ex As Exception
            End Try
            Return res
        End Function

#End Region 'Methods

#Region "Properties"

        Public Property pSessionGuid() As String
            Get
                Return Me._sessionGuid
            End Get
            Set(ByVal value As String)
                Me._sessionGuid = value
            End Set
        End Property

        Public Property pClientGuid() As String
            Get
                Return Me._clientGuid
            End Get
            Set(ByVal value As String)
                Me._clientGuid = value
            End Set
        End Property

        ''' <summary>
        ''' True for any non-empty GUID, whether it came from an open or was assigned directly.
        ''' </summary>
        Public ReadOnly Property pSessionOpenYN() As Boolean
            Get
                Return Not String.IsNullOrEmpty(Me._sessionGuid)
            End Get
        End Property

#End Region 'Properties

    End Class
End Namespace

Namespace NServices.NBSNet.NServices
    ''' <summary>
    ''' Proxy class given as the type argument of the wrapper's base; its constructor only hands the
    ''' binding and endpoint address to IndexClient.
    ''' </summary>
    Public Class Service
        Inherits BrireTix.ref.nl.Dalnora.net.IndexClient
        Implements BrireTix.NServices.NCommon.NInterfaces.IServiceReference

        Public Sub New(ByVal iBinding As System.ServiceModel.Channels.Binding, ByVal iRemoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub

    End Class
End Namespace
