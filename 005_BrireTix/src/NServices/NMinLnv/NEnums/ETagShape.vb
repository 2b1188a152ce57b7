Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Ear tag shape (IRD_CODE_VORM_OORMERK_MTE).
    ''' </summary>
    Public Enum ETagShape
        UNKNOWN = 0
    End Enum
End Namespace
