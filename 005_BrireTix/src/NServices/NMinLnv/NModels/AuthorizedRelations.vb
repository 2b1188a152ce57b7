' Puts a list of AuthorizedRelation items into a serializable GeneralResponse, so the list arrives
' together with its pProcessingResult.
Namespace NServices.NMinLnv.NModels
    <Serializable>
    Public Class AuthorizedRelations
        Inherits GeneralResponse

#Region "   Properties"

        ''' <summary>
        ''' Starts as Nothing and is set only through pAuthorizedRelations.
        ''' </summary>
        Private _authorizedRelations As IList(Of AuthorizedRelation)

#End Region

        Public Property pAuthorizedRelations As IList(Of AuthorizedRelation)
            Get
                Return _authorizedRelations
            End Get
            Set(value As IList(Of AuthorizedRelation))
                _authorizedRelations = value
            End Set
        End Property

    End Class
End Namespace
