Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Delivery frequency (IRD_CODE_FREQUENTIE_AIT): EM monthly.
    ''' </summary>
    Public Enum EFrequenty
        EM
    End Enum
End Namespace
