Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Information product status (IRD_STATUS_AIT).
    ''' </summary>
    Public Enum EStateInfoProduct
        UNKNOWN = 0
    End Enum
End Namespace
