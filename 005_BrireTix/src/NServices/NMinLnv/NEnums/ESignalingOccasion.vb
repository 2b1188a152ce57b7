Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Signalling occasion (IRD_TYPE_AANLEIDING_SNG).
    ''' </summary>
    Public Enum ESignalingOccasion
        UNKNOWN = 0
    End Enum
End Namespace
