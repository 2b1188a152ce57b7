Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Reason of a tag block (IRD_CODE_REDEN_MERKBLOKKADE).
    ''' </summary>
    Public Enum EReasonTagBlock
        UNKNOWN = 0
    End Enum
End Namespace
