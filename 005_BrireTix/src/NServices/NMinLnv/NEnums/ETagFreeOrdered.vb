Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Tag freely ordered (IRD_IND_MERK_VRIJ_BESTELD).
    ''' </summary>
    Public Enum ETagFreeOrdered
        UNKNOWN = 0
    End Enum
End Namespace
