Namespace NEnums
    ''' <summary>
    ''' State of a Log Item
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum EState As Integer
        NOTSET = 0
        OK = 1
        FAILED = 2
        WARNING = 3
        Exception = 4
        Logging = 5
        [Error] = 6
        INFO = 7
    End Enum
End Namespace
