Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Shipping method (IRD_CODE_WIJZE_VERZENDING_IFT).
    ''' </summary>
    Public Enum EShippingMethod
        UNKNOWN = 0
    End Enum
End Namespace
