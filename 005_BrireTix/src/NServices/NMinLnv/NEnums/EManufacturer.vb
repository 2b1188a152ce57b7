Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Tag manufacturer (IRD_CODE_FABRIKANT_MTE).
    ''' </summary>
    Public Enum EManufacturer
        UNKNOWN = 0
    End Enum
End Namespace
