' Exception type whose only constructor passes a message to System.Exception; it adds no state of
' its own, so callers can catch it apart from other exceptions.
Namespace NServices.NCommon.NExceptions


  Public Class NotFoundException
    Inherits Global.System.Exception

#Region "enum"

#End Region

#Region "class"

#End Region

#Region "const"

#End Region

#Region "fields"

#End Region

#Region "constructors"
    Public Sub New(iMessage As String)
      MyBase.New(iMessage)
    End Sub
#End Region

#Region "properties"

#End Region

#Region "methods"

#End Region

  End Class

End Namespace
