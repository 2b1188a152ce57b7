Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' Marks a generated WCF client that a ServiceReference wraps.
    ''' </summary>
    Public Interface IServiceReference
    End Interface
End Namespace
