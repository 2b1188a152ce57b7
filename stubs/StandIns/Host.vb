' Stand-in host: not a real service. One HttpListener on 127.0.0.1 that hands each request to the
' stand-in handler whose path starts the request's path. Handlers are found in this assembly.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

Public Class Host
    Private ReadOnly _listener As New HttpListener()
    Private ReadOnly _handlers As New List(Of Handler)
    Private _port As Integer

    Public ReadOnly Property pBaseUrl As String
        Get
            Return "http://127.0.0.1:" & _port
        End Get
    End Property

    Public ReadOnly Property pHandlers As List(Of Handler)
        Get
            Return _handlers
        End Get
    End Property

    ''' <summary>Starts every handler on the given port, or on a free one when 0.</summary>
    Public Shared Function mStart(Optional iPort As Integer = 0) As Host
        Dim vHost As New Host()
        For Each vType In GetType(Host).Assembly.GetTypes()
            If GetType(Handler).IsAssignableFrom(vType) AndAlso Not vType.IsAbstract Then
                vHost._handlers.Add(CType(Activator.CreateInstance(vType), Handler))
            End If
        Next
        vHost._port = If(iPort = 0, mFreePort(), iPort)
        vHost._listener.Prefixes.Add(vHost.pBaseUrl & "/")
        vHost._listener.Start()
        For Each vHandler In vHost._handlers
            vHandler.mStart(vHost)
        Next
        Dim vThread As New Thread(AddressOf vHost.mLoop)
        vThread.IsBackground = True
        vThread.Start()
        Return vHost
    End Function

    Public Shared Function mFreePort() As Integer
        Dim vListener As New TcpListener(IPAddress.Loopback, 0)
        vListener.Start()
        Dim vPort = CType(vListener.LocalEndpoint, IPEndPoint).Port
        vListener.Stop()
        Return vPort
    End Function

    ''' <summary>The handler of the given type.</summary>
    Public Function mGet(Of T As Handler)() As T
        Return _handlers.OfType(Of T)().First()
    End Function

    ''' <summary>The URL a handler serves.</summary>
    Public Function mUrl(Of T As Handler)() As String
        Return pBaseUrl & mGet(Of T)().pPath
    End Function

    Public Sub mStop()
        For Each vHandler In _handlers
            vHandler.mStop()
        Next
        _listener.Close()
    End Sub

    Private Sub mLoop()
        While _listener.IsListening
            Dim vContext As HttpListenerContext
            Try
                vContext = _listener.GetContext()
            Catch
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() mServe(vContext))
        End While
    End Sub

    Private Sub mServe(iContext As HttpListenerContext)
        Dim vPath = iContext.Request.Url.AbsolutePath
        Dim vHandler = _handlers.Where(Function(h) h.pPath IsNot Nothing AndAlso vPath.StartsWith(h.pPath, StringComparison.OrdinalIgnoreCase)).OrderByDescending(Function(h) h.pPath.Length).FirstOrDefault()
        Try
            If vHandler Is Nothing Then
                Handler.mReply(iContext, 404, "text/plain", "no stand-in for " & vPath)
            Else
                vHandler.mHandle(iContext)
            End If
        Catch vException As Exception
            Try
                Handler.mReply(iContext, 500, "text/plain", vException.ToString())
            Catch
            End Try
        End Try
    End Sub
End Class

''' <summary>One stand-in service. pPath is the path it serves below the host's URL.</summary>
Public MustInherit Class Handler
    Public MustOverride ReadOnly Property pPath As String
    Public MustOverride Sub mHandle(iContext As HttpListenerContext)

    ''' <summary>Called once the host listens; a handler with its own listener starts it here.</summary>
    Public Overridable Sub mStart(iHost As Host)
    End Sub

    Public Overridable Sub mStop()
    End Sub

    Public Shared Function mReadBody(iContext As HttpListenerContext) As String
        Using vReader As New StreamReader(iContext.Request.InputStream, Text.Encoding.UTF8)
            Return vReader.ReadToEnd()
        End Using
    End Function

    Public Shared Sub mReply(iContext As HttpListenerContext, iStatus As Integer, iContentType As String, iBody As String)
        mReply(iContext, iStatus, iContentType, Text.Encoding.UTF8.GetBytes(If(iBody, "")))
    End Sub

    Public Shared Sub mReply(iContext As HttpListenerContext, iStatus As Integer, iContentType As String, iBody As Byte())
        iContext.Response.StatusCode = iStatus
        iContext.Response.ContentType = iContentType
        iContext.Response.ContentLength64 = iBody.Length
        iContext.Response.OutputStream.Write(iBody, 0, iBody.Length)
        iContext.Response.OutputStream.Close()
    End Sub
End Class
