Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Role in an authorisation (IRD_IND_RLE_IN_MTG): G authorised party, M authoriser.
    ''' </summary>
    Public Enum EAuthorizationDirection
        G
        M
    End Enum
End Namespace
