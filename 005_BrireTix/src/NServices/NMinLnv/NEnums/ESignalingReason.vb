Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Signalling reason (IRD_CODE_REDEN_SNG).
    ''' </summary>
    Public Enum ESignalingReason
        UNKNOWN = 0
    End Enum
End Namespace
