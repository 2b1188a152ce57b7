Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Order status (IRD_STATUS_ODR).
    ''' </summary>
    Public Enum EStateOrder
        UNKNOWN = 0
    End Enum
End Namespace
