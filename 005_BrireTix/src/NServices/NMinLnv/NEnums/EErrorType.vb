Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Kind of a reported error (IRD_CODE_FOUTSOORT): F error, W warning.
    ''' </summary>
    Public Enum EErrorType
        F
        W
    End Enum
End Namespace
