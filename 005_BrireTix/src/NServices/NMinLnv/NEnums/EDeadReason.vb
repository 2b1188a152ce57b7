Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Reason an animal left the registry (IRD_CODE_REDEN_EINDE_DIR): EX export, SL slaughter.
    ''' </summary>
    Public Enum EDeadReason
        EX
        SL
    End Enum
End Namespace
