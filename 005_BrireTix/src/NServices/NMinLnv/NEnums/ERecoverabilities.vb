Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Recovery options of a notification (IRD_IND_HERSTELMOGELIJKHEDEN).
    ''' </summary>
    Public Enum ERecoverabilities
        UNKNOWN = 0
    End Enum
End Namespace
