Namespace NServices.NBSSupport.NEnums

    ''' <summary>
    ''' Progress and outcome of Service.mDownloadFile.
    ''' </summary>
    Public Enum EDownloadState
        NOTSET
        CHECKING
        FAILED
        UP2DATE
        UPDATING
        UPDATED
    End Enum

End Namespace
