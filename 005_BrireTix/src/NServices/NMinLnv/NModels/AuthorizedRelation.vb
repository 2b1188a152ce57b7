' Serializable record of one authorization between a number holder and an authorized party. It
' holds contact details, the authorization type as a codelist and an optional validity period.
Namespace NServices.NMinLnv.NModels
    <Serializable()> Public Class AuthorizedRelation
        Public Property pNumberHolder As String
        Public Property pNumberAuthorized As String
        Public Property pName As String
        Public Property pAddress As String
        Public Property pZipcode As String
        Public Property pCity As String
        Public Property pAuthorizationType As NCommon.NModels.Codelist(Of NMinLnv.NEnums.EAuthorizationType)
        Public Property pFromDate As Date?
        Public Property pUntilDate As Date?
    End Class
End Namespace
