''' <summary>
''' Exposes one read-only String, pServiceName, which callers can read but not assign through this
''' interface.
''' </summary>
Public Interface IServiceAttribute
    ReadOnly Property pServiceName As String
End Interface
