''' <summary>
''' An object that can be identified by an id; the log shows that id for it.
''' </summary>
Public Interface IIdentifiable
    ReadOnly Property pId As String
End Interface
