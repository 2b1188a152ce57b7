Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Premium application status (IRD_STATUS_PREMIEAANVRAAG).
    ''' </summary>
    Public Enum EPremiumApp
        UNKNOWN = 0
    End Enum
End Namespace
