' Carries one VAT check: the country and number sent, the request time, and the validity, name and
' address returned.
Imports System.Xml.Serialization

Namespace NServices.NCheckVat.NModels
    Public Class CheckVatResponse
#Region "CORE"

#End Region

        Public Property pCountryCode As String

        Public Property pVatNumber As String

        Public Property pRequestDate As Date

        ''' <summary>
        ''' Stays False when the check call fails.
        ''' </summary>
        Public Property pValid As Boolean
        Public Property pName As String
        Public Property pAddress As String
    End Class

End Namespace
