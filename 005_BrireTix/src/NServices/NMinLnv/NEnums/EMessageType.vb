Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Kind of an animal notification at the registry; the names are the registry's codes.
    ''' </summary>
    Public Enum EMessageType
        AAN
        AFK
        AFV
        CIS
        DOO
        EXP
        GER
        GEV
        HOA
        IMP
        INB
        NOO
        RUI
        VER
    End Enum
End Namespace
