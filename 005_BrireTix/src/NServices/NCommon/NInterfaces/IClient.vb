Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' The interface is generic only in the type that mGetService returns, and TService has no
    ''' constraint.
    ''' </summary>
    Public Interface IClient(Of TService)
        Function mGetService() As TService
    End Interface
End Namespace
