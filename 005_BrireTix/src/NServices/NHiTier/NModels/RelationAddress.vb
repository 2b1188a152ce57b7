' Serializable response carrying the name and address of one business, with a nullable
' Betriebsnummer and the country held as a code list value of EILand.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NHiTier.NEnums

Namespace NServices.NHiTier.NModels
    <Serializable>
    Public Class RelationAddress
        Inherits NCommon.Response

        Public pBetriebsnummer As Long?
        Public pName As String
        Public pName2 As String
        Public pOrganisation As String
        Public pStreetAndNumber As String
        Public pZipcode As String
        Public pCity As String
        Public pDistrict As String
        Public pCountry As Codelist(Of EILand)

    End Class
End Namespace
