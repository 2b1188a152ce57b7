Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Gender (IRD_IND_GESLACHT): M male, V female, O unknown; Female stands for V.
    ''' </summary>
    Public Enum EGender
        M
        V
        O
        Female = V
    End Enum
End Namespace
