Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Type of holding (IRM_TYPE_BEDRIJFSVESTIGING_BVG).
    ''' </summary>
    Public Enum ECompanyType
        VH
        VP
    End Enum
End Namespace
