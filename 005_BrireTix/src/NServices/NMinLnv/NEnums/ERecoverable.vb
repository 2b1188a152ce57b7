Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Only recoverable (IRD_IND_ALLEEN_HERSTELBAAR).
    ''' </summary>
    Public Enum ERecoverable
        UNKNOWN = 0
    End Enum
End Namespace
