Namespace NServices.NVki.NEnums
    ''' <summary>
    ''' Country of an animal's tag; the name is sent as the two-letter country code.
    ''' </summary>
    Public Enum ECountry
        NL
        BE
        DE
        FR
        LU
        DK
        GB
        IE
    End Enum
End Namespace
