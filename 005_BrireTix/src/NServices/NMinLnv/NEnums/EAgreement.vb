Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Agreement (IRD_OVEREENKOMSTEN).
    ''' </summary>
    Public Enum EAgreement
        UNKNOWN = 0
    End Enum
End Namespace
