Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Kind of remark (IRD_SOORT_OPMERKING_VVL).
    ''' </summary>
    Public Enum ERemarkType
        UNKNOWN = 0
    End Enum
End Namespace
