' Base response for this service's models: it extends NCommon.Response with one ProcessingResult,
' which subclasses such as OrderResponse and AuthorizedRelations inherit.
Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class GeneralResponse
        Inherits BrireTix.NServices.NCommon.Response

#Region "   Properties"

        Private _processingResult As ProcessingResult

#End Region

        Public Property pProcessingResult As ProcessingResult
            Get
                Return _processingResult
            End Get
            Set(value As ProcessingResult)
                _processingResult = value
            End Set
        End Property

    End Class

End Namespace
