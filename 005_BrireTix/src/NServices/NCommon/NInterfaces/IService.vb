Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' A service client: initialised, authenticated and probed the same way for every service.
    ''' </summary>
    Public Interface IService
        Sub mInit()
        Sub mSetAuthentication(iUsername As String, iPassword As String)
        Function mIsAvailable() As Boolean
    End Interface
End Namespace
