Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Action of a recording call (IRD_CODE_ACTIE).
    ''' </summary>
    Public Enum EAction
        V
    End Enum
End Namespace
