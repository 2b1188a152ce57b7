Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Notification status (IRD_STATUS_MELDING); queries run in this order.
    ''' </summary>
    Public Enum ENotificationStatus
        VG
        DG
        HE
        IT
        OH
        TZ
    End Enum
End Namespace
