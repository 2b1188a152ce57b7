Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Animal category (IRD_DIERCATEGORIEEN).
    ''' </summary>
    Public Enum EAnimalCategory
        UNKNOWN = 0
    End Enum
End Namespace
