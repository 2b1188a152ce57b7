' Input for adding an authorization: the holder number, address keys, the authorization type as a
' plain enum and an optional validity period.
Namespace NServices.NMinLnv.NModels
    Public Class AuthorizedRelationAddRequest
        Public Property pNumberHolder As String
        Public Property pZipcode As String
        Public Property pAddressNumber As String
        Public Property pAuthorizationType As NEnums.EAuthorizationType
        Public Property pFromDate As Date?
        Public Property pUntilDate As Date?
    End Class
End Namespace
