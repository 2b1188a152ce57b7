Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' State of a service response. 10 is ok, the 30s are failures, 40 and up say there was nothing.
    ''' </summary>
    Public Enum EResponseState
        UNKNOWN = 0
        OK = 10
        SUCCESS = 11
        SUCCEEDED = 12
        Succesvol = 13
        OK_WITH_ERRORS = 15
        WARNING = 20
        NOT_NEEDED = 21
        FAILED = 30
        [ERROR] = 31
        Faulted = 32
        NOK = 33
        ServerError = 34
        Mislukt = 35
        CONNECTION_ERROR = 36
        TokenExpired = 37
        SERVICE = 38
        FORBIDDEN = 39
        NoData = 40
        NOTFOUND = 41
        NO_CONTENT = 42
        EMPTY = 43
        DANGER = 50
    End Enum
End Namespace
