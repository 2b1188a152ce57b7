Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Measure (IRD_CODE_MAATREGEL_MRL).
    ''' </summary>
    Public Enum EMeasureCode
        UNKNOWN = 0
    End Enum
End Namespace
