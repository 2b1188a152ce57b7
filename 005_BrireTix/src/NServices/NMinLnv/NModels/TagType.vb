' Describes one tag type: a code and description, a supplier code and description, code-list
' values for animal group, manufacturer, tag kind and shape, and two optional counts. It is
' serializable and has no base class. Each property simply stores and returns its own field, with
' no checks or derived values.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class TagType

#Region "   Properties"

        Private _code As String
        Private _description As String
        ''' <summary>
        ''' The supplier code and description sit beside the tag's own code and description, all as
        ''' plain strings.
        ''' </summary>
        Private _supplierCode As String
        Private _supplierDescription As String
        ''' <summary>
        ''' Here the animal group is a Codelist(Of EAnimalGroup), whereas DomainItem stores it as a
        ''' nullable EAnimalGroup.
        ''' </summary>
        Private _animalGroup As Codelist(Of EAnimalGroup)
        ''' <summary>
        ''' The field is _factory and the property pFactory, but both are typed on EManufacturer.
        ''' </summary>
        Private _factory As Codelist(Of EManufacturer)
        ''' <summary>
        ''' Kind and shape are separate code lists, typed on ETagType and ETagShape.
        ''' </summary>
        Private _tagKind As Codelist(Of ETagType)
        Private _tagShape As Codelist(Of ETagShape)
        ''' <summary>
        ''' Integer?, so a count that was not supplied is Nothing rather than 0. Read .Value only
        ''' after checking HasValue.
        ''' </summary>
        Private _countPerIndividual As Integer?
        Private _countPerPackage As Integer?

#End Region

        Public Property pCode As String
            Get
                Return _code
            End Get
            Set(value As String)
                _code = value
            End Set
        End Property

        Public Property pDescription As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property

        Public Property pSupplierCode As String
            Get
                Return _supplierCode
            End Get
            Set(value As String)
                _supplierCode = value
            End Set
        End Property

        Public Property pSupplierDescription As String
            Get
                Return _supplierDescription
            End Get
            Set(value As String)
                _supplierDescription = value
            End Set
        End Property

        Public Property pAnimalGroup As Codelist(Of EAnimalGroup)
            Get
                Return _animalGroup
            End Get
            Set(value As Codelist(Of EAnimalGroup))
                _animalGroup = value
            End Set
        End Property

        Public Property pFactory As Codelist(Of EManufacturer)
            Get
                Return _factory
            End Get
            Set(value As Codelist(Of EManufacturer))
                _factory = value
            End Set
        End Property

        Public Property pTagKind As Codelist(Of ETagType)
            Get
                Return _tagKind
            End Get
            Set(value As Codelist(Of ETagType))
                _tagKind = value
            End Set
        End Property

        Public Property pTagShape As Codelist(Of ETagShape)
            Get
                Return _tagShape
            End Get
            Set(value As Codelist(Of ETagShape))
                _tagShape = value
            End Set
        End Property

        ''' <summary>
        ''' The property is named pCountOfIndividual while its field is _countPerIndividual. Both
        ''' refer to the same value.
        ''' </summary>
        Public Property pCountOfIndividual As Integer?
            Get
                Return _countPerIndividual
            End Get
            Set(value As Integer?)
                _countPerIndividual = value
            End Set
        End Property

        ''' <summary>
        ''' The two counts are not checked against each other. For example, a per-individual count
        ''' of 2 with a per-package count of 5 is stored as given.
        ''' </summary>
        Public Property pCountPerPackage As Integer?
            Get
                Return _countPerPackage
            End Get
            Set(value As Integer?)
                _countPerPackage = value
            End Set
        End Property

    End Class
End Namespace
