' Carries the outcome of a request as an error code and an error message, both plain strings that
' start as Nothing; AnimalRisks exposes one through pProcessingResult.
Namespace NServices.NSanitrace.NModels
    <Serializable>
    Public Class ProcessingResult
#Region "Fields"
        Private _errorCode As String
        Private _errorMessage As String
#End Region
#Region "Properties"
        Public Property pErrorCode As String
            Get
                Return _errorCode
            End Get
            Set(value As String)
                _errorCode = value
            End Set
        End Property

        Public Property pErrorMessage As String
            Get
                Return _errorMessage
            End Get
            Set(value As String)
                _errorMessage = value
            End Set
        End Property

#End Region
#Region "Constructor"
#End Region
    End Class
End Namespace
