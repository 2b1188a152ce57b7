Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Success indicator; the same numbers as EYesNo (Y = J).
    ''' </summary>
    Public Enum ESuccesIndicator
        Y = 10
        N = 20
    End Enum
End Namespace
