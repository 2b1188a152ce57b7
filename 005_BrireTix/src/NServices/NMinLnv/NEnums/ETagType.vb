Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Kind of tag (IRD_CODE_SOORT_MERK_MTE).
    ''' </summary>
    Public Enum ETagType
        UNKNOWN = 0
    End Enum
End Namespace
