Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Medium (IRD_CODE_MEDIUM_IFT).
    ''' </summary>
    Public Enum EMedium
        UNKNOWN = 0
    End Enum
End Namespace
