Namespace NServices.NHiTier.NEnums
    ' HIT code lists. EMeldung and EAnimalGroup are coded by name (the HIT entity names), the others
    ' by number. Only the codes this library names are listed; any other number reads as no value.
    ' A list of which the library names no code holds only UNBEKANNT = 0 (an Enum needs one member).

    Public Enum EAnimalGroup
        RIND
    End Enum

    ''' <summary>HIT entities; ToString("F") gives the entity name a query and its reply rows carry.</summary>
    Public Enum EMeldung
        BTR_D
        ZUGANG
        ABGANG
        GEBURT
        TOD
        AUSFUHR
    End Enum

    ''' <summary>How the animal came onto the holding (TIER_ANF); IM is an import.</summary>
    Public Enum ETierAnfang
        UN = 0
        GE = 1
        IM = 2
        WA = 3
    End Enum

    Public Enum EGeschlecht
        MAENNLICH = 1
        WEIBLICH = 2
    End Enum

    ''' <summary>Countries by ISO 3166 numeric code.</summary>
    Public Enum EILand
        AT = 40
        BE = 56
        CH = 756
        CZ = 203
        DE = 276
        DK = 208
        ES = 724
        FR = 250
        IT = 380
        LU = 442
        NL = 528
        PL = 616
    End Enum

    ''' <summary>German federal states by their official number.</summary>
    Public Enum EBLand
        SH = 1
        HH = 2
        NI = 3
        HB = 4
        NW = 5
        HE = 6
        RP = 7
        BW = 8
        BY = 9
        SL = 10
        BE = 11
        BB = 12
        MV = 13
        SN = 14
        ST = 15
        TH = 16
    End Enum

    Public Enum EStatus
        UNBEKANNT = 0
    End Enum
    Public Enum EMeldeweg
        UNBEKANNT = 0
    End Enum
    Public Enum ETodArt
        UNBEKANNT = 0
    End Enum
    Public Enum ERasse
        UNBEKANNT = 0
    End Enum
    Public Enum EAltersKlasse
        UNBEKANNT = 0
    End Enum
    Public Enum EBseUntersuchung
        UNBEKANNT = 0
    End Enum
    Public Enum EKalbungsstatus
        UNBEKANNT = 0
    End Enum
End Namespace
