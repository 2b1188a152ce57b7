Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Yes/no indicator (IRD_IND_JA_NEE): J = 10, N = 20; Yes and No stand for them.
    ''' </summary>
    Public Enum EYesNo
        J = 10
        N = 20
        Yes = J
        No = N
    End Enum
End Namespace
