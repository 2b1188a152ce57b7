' Base record for a coded domain value: a code, a description, a validity window and an optional
' animal group. InformationProduct extends it with product code lists. All properties are plain
' field accessors, and the from and until times are stored independently without being compared.
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class DomainItem

#Region "   Properties"

        Private _code As String
        Private _description As String
        ''' <summary>
        ''' Both times are nullable, and Nothing stands for an unset bound.
        ''' </summary>
        Private _fromDateTime As Date?
        Private _untilDateTime As Date?
        ''' <summary>
        ''' A nullable enum rather than a Codelist as in the other models, so Nothing means no
        ''' animal group was given.
        ''' </summary>
        Private _animalGroup As EAnimalGroup?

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

        Public Property pFromDateTime As Date?
            Get
                Return _fromDateTime
            End Get
            Set(value As Date?)
                _fromDateTime = value
            End Set
        End Property

        Public Property pUntilDateTime As Date?
            Get
                Return _untilDateTime
            End Get
            Set(value As Date?)
                _untilDateTime = value
            End Set
        End Property

        Public Property pAnimalGroup As EAnimalGroup?
            Get
                Return _animalGroup
            End Get
            Set(value As EAnimalGroup?)
                _animalGroup = value
            End Set
        End Property

    End Class

End Namespace
