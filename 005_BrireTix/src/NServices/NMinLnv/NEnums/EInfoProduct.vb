Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Information product; -1 (no member) means all.
    ''' </summary>
    Public Enum EInfoProduct
        MRKHER
    End Enum
End Namespace
