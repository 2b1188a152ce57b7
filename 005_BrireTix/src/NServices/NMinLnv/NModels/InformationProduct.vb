' Extends DomainItem, so besides the code, description, validity window and animal group it
' carries four code-list values: a product code, medium, shipping method and proposed frequency.
' It is serializable, and each property is a plain get/set with no checks.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class InformationProduct
        Inherits DomainItem

#Region "   Properties"

        ''' <summary>
        ''' The field is named _brightCode but holds a Codelist(Of EInfoProduct), the same type as
        ''' pInfoProduct on OrderInfoProduct.
        ''' </summary>
        Private _brightCode As Codelist(Of EInfoProduct)
        Private _medium As Codelist(Of EMedium)
        Private _shippingMethod As Codelist(Of EShippingMethod)
        ''' <summary>
        ''' Typed on EFrequenty, the same enum that OrderInfoProduct uses for pFrequency.
        ''' </summary>
        Private _proposedFrequenty As Codelist(Of EFrequenty)

#End Region

        Public Property pBrightCode As Codelist(Of EInfoProduct)
            Get
                Return _brightCode
            End Get
            Set(value As Codelist(Of EInfoProduct))
                _brightCode = value
            End Set
        End Property

        Public Property pMedium As Codelist(Of EMedium)
            Get
                Return _medium
            End Get
            Set(value As Codelist(Of EMedium))
                _medium = value
            End Set
        End Property

        Public Property pShippingMethod As Codelist(Of EShippingMethod)
            Get
                Return _shippingMethod
            End Get
            Set(value As Codelist(Of EShippingMethod))
                _shippingMethod = value
            End Set
        End Property

        Public Property pProposedFrequenty As Codelist(Of EFrequenty)
            Get
                Return _proposedFrequenty
            End Get
            Set(value As Codelist(Of EFrequenty))
                _proposedFrequenty = value
            End Set
        End Property

    End Class

End Namespace
