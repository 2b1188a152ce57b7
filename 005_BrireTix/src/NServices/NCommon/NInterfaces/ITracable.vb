Imports BrireTix.NServices.NCommon.NExtensions

Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' A service that reports the progress of its SOAP calls.
    ''' </summary>
    Public Interface ITracable
        Event StateChange(iSender As Object, iEventArgs As EventArgs)
        Property pTraceExtension As TraceExtension
    End Interface
End Namespace
