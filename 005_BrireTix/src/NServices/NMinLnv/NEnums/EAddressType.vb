Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Address type (IRD_TYPE_ADRES); sent as its number.
    ''' </summary>
    Public Enum EAddressType
        UNKNOWN = 0
    End Enum
End Namespace
