Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' TLS versions; the values equal the SecurityProtocolType flags they are OR'ed into.
    ''' </summary>
    <Flags>
    Public Enum ESecurityProtocolType
        NONE = 0
        SSLv3 = 48
        TLS = 192
        TLS1_1 = 768
        TLS1_2 = 3072
    End Enum
End Namespace
