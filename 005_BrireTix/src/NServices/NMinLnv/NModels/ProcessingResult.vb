' Describes the outcome of a service call: an error code and message, code-list indicators for
' error type and success, a report number and an Exception. GeneralResponse holds one of these, so
' each response model derived from it carries this result. The class is serializable, and its
' properties do no checking or interpretation. Which members are filled depends on the code that
' builds the object.
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class ProcessingResult

#Region "   Properties"

        Private _errorCode As String
        Private _errorMessage As String
        Private _errorIndicatorType As Codelist(Of EErrorType)
        Private _successIndicator As Codelist(Of EYesNo)
        ''' <summary>
        ''' The report number is a string, not a numeric type.
        ''' </summary>
        Private _reportNumber As String
        ''' <summary>
        ''' Keeps the Exception object itself, not only its message, so callers can inspect its type
        ''' and stack trace.
        ''' </summary>
        Private _exception As Exception

#End Region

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

        Public Property pErrorIndicatorType As Codelist(Of EErrorType)
            Get
                Return _errorIndicatorType
            End Get
            Set(value As Codelist(Of EErrorType))
                _errorIndicatorType = value
            End Set
        End Property

        Public Property pSuccesIndicator As Codelist(Of EYesNo)
            Get
                Return _successIndicator
            End Get
            Set(value As Codelist(Of EYesNo))
                _successIndicator = value
            End Set
        End Property

        Public Property pReportNumber As String
            Get
                Return _reportNumber
            End Get
            Set(value As String)
                _reportNumber = value
            End Set
        End Property

        Public Property pException As Exception
            Get
                Return _exception
            End Get
            Set(value As Exception)
                _exception = value
            End Set
        End Property

    End Class

End Namespace
