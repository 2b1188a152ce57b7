' Serializable set of relation details (name, address, zip code, city, number, establishment and
' relation number) held in auto-implemented string properties. RelationDetailList stores these.
Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class RelationDetails

        Public Property pName As String

        Public Property pAddress As String

        Public Property pZipcode As String

        Public Property pCity As String

        Public Property pNumber As String

        Public Property pEstablishment As String

        Public Property pRelationNumber As String

    End Class

End Namespace
