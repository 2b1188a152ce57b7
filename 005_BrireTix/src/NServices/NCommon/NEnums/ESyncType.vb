Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' Kind of a synchronised animal notification.
    ''' </summary>
    Public Enum ESyncType
        [DEFAULT] = 0
        ARRIVAL
        REMOVAL
        BIRTH
        DEAD
        IMPORT
        EXPORT
    End Enum
End Namespace
