Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Authorisation type (IRD_TYPE_MTG): MLD report notifications, RDP consult; the codes of the stand-in's code file.
    ''' </summary>
    Public Enum EAuthorizationType
        MLD
        RDP
    End Enum
End Namespace
