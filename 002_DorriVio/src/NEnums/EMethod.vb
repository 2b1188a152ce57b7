Namespace NEnums
    ''' <summary>
    ''' The FTP command a request of Ftp is made for.
    ''' </summary>
    Friend Enum EMethod
        SIZE
        LIST
        DOWNLOAD
        UPLOAD
        CREATEDIRECTORY
    End Enum
End Namespace
