' Exception carrying an HTTP status code and a description. Both can be changed after
' construction, and its Message is built from their current values rather than from a base
' message.
Imports System.Net

Namespace NServices.NBSAnimalDetail.NExceptions

  Public Class InvalidResponseStatus
    Inherits Exception

    Private _statusCode As HttpStatusCode
    Private _statusDescription As String

    Public Sub New(ByVal iStatusCode As HttpStatusCode, ByVal iStatusDescription As String)
      _statusCode = iStatusCode
      _statusDescription = iStatusDescription
    End Sub

    Public Property StatusCode As HttpStatusCode
      Get
        Return _statusCode
      End Get
      Set(value As HttpStatusCode)
        _statusCode = value
      End Set
    End Property

    Public Property StatusDescription As String
      Get
        Return _statusDescription
      End Get
      Set(value As String)
        _statusDescription = value
      End Set
    End Property

    Public Overrides ReadOnly Property Message As String
      Get
        ' Example: HttpStatusCode.NotFound with description "Not Found" gives "NotFound - Not
        ' Found".
        Return $"{_statusCode.ToString()} - {_statusDescription}"
      End Get
    End Property

  End Class

End Namespace
