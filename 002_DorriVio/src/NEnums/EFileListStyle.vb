' Declares an enumeration with three members: UNKNOWN, WINDOWS and UNIX.
Namespace NEnums
    Public Enum EFileListStyle
        ''' <summary>
        ''' UNKNOWN has value zero, so an unassigned variable holds it.
        ''' </summary>
        UNKNOWN
        WINDOWS
        UNIX
    End Enum
End Namespace
