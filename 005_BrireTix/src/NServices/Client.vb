' Hands each caller the same service object, creating it lazily with the type's parameterless
' constructor on the first call.
Namespace NServices


  Public Class Client(Of TService As {NCommon.NInterfaces.IService, New})
    Implements NCommon.NInterfaces.IClient(Of TService)

#Region "enum"

#End Region

#Region "class"

#End Region

#Region "const"

#End Region

#Region "fields"
    Private _service As TService
#End Region

#Region "constructors"

#End Region

#Region "properties"

#End Region

#Region "methods"
    Public Function mGetService() As TService Implements NCommon.NInterfaces.IClient(Of TService).mGetService
      ' The field is only filled on the first call, so later calls return that same instance
      ' rather than a fresh one.
      If (_service Is Nothing) Then
        _service = New TService
      End If

      Return _service
    End Function
#End Region

  End Class
End Namespace
