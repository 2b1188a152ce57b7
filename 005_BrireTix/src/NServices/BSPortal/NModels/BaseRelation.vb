' Plain data holder for one relation: an optional numeric id, a company name and an email address,
' each kept in a private backing field and exposed through a read/write property that stores
' values without any checks.
Namespace NServices.BSPortal.NModels
    Public Class BaseRelation

        ''' <summary>
        ''' Nullable so a relation can exist without an id; Nothing means no id was set.
        ''' </summary>
        Private _relationId As Nullable(Of Integer)

        Public Property pRelationId() As Nullable(Of Integer)
            Get
                Return Me._relationId
            End Get
            Set(ByVal value As Nullable(Of Integer))
                Me._relationId = value
            End Set
        End Property

        Private _companyName As String

        Public Property pCompanyName() As String
            Get
                Return Me._companyName
            End Get
            Set(ByVal value As String)
                Me._companyName = value
            End Set
        End Property

        Private _email As String

        Public Property pEmail() As String
            Get
                Return Me._email
            End Get
            Set(ByVal value As String)
                Me._email = value
            End Set
        End Property

    End Class
End Namespace
