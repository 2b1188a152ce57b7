Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' This holds an optional requested window and a separate sync window; all four values start as
  ''' Nothing.
  ''' </summary>
  Public Class SyncObject

#Region "Properties"
    Public Property pFromDate As Nullable(Of Date)
    Public Property pUntilDate As Nullable(Of Date)
    Public Property pSyncFromDate As Nullable(Of Date)
    Public Property pSyncUntilDate As Nullable(Of Date)
#End Region
  End Class
End Namespace
