''' <summary>
''' Exposes one read-only Boolean, pIsModelChanged, which callers can read but not assign through
''' this interface.
''' </summary>
Public Interface IModelChanged

    ReadOnly Property pIsModelChanged As Boolean

End Interface
