Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Authorisation type (IRD_TYPE_MTG).
    ''' </summary>
    Public Enum EAuthorizationType
        UNKNOWN = 0
    End Enum
End Namespace
