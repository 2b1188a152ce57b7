Namespace NServices.NMinLnv.NInterfaces
    ''' <summary>
    ''' A registry service client that works for one holder: relation number and UBN.
    ''' </summary>
    Public Interface IWebServices
        Sub mSetRelation(iRelationNumber As String, iUbnNumber As String)
    End Interface
End Namespace
