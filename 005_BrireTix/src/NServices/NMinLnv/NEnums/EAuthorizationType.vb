Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Authorisation type (IRD_TYPE_MTG): MLD report notifications, RDP consult.
    ''' </summary>
    Public Enum EAuthorizationType
        MLD
        RDP
    End Enum
End Namespace
