Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Tag order type (IRD_CODE_TYPE_BESTELLING): B order.
    ''' </summary>
    Public Enum ETagOrderType
        B
    End Enum
End Namespace
