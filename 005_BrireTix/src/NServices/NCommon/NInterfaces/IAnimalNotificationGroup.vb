Imports BrireTix.NServices.NCommon.NEnums

Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' The notifications of one movement, as a synchronisation hands them on.
    ''' </summary>
    Public Interface IAnimalNotificationGroup
        ReadOnly Property pSyncType As ESyncType
        ReadOnly Property pDateMovement As Date
        ReadOnly Property pSource As String
        ReadOnly Property pRevokedYN As Boolean
    End Interface
End Namespace
