Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' The holding a synchronisation runs for, and from when.
    ''' </summary>
    Public Interface ISyncRelation
        Property pRelationStartDate As Date
        Property pRelationUbn As String
    End Interface
End Namespace
