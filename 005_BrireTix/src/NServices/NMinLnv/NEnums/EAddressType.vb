Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Address type (IRD_TYPE_ADRES); sent as its number, so C_ + number as Codelist names digit codes.
    ''' </summary>
    Public Enum EAddressType
        C_1 = 1
        C_2 = 2
    End Enum
End Namespace
