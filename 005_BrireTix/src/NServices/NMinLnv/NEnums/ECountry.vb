Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Country, by ISO code (EU countries list).
    ''' </summary>
    Public Enum ECountry
        ''' <summary>
        ''' No values are given, so the members are numbered 0 to 31 in the order listed, and
        ''' inserting one shifts every later value.
        ''' </summary>
        AT
        BE
        BG
        CH
        CY
        CZ
        DE
        DK
        EE
        ES
        FI
        FR
        GB
        GR
        HR
        HU
        IE
        ''' <summary>
        ''' The brackets are needed because IS is a Visual Basic keyword.
        ''' </summary>
        [IS]
        IT
        LI
        LT
        LU
        LV
        MT
        NL
        NO
        PL
        PT
        RO
        SE
        SI
        SK
    End Enum
End Namespace
