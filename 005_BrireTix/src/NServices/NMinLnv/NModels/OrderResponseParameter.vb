' Reports how one order parameter was handled: the parameter code and value, an error code and
' message, and two code-list indicators for error type and success. The four error members have
' the same names and types as the first four members of ProcessingResult. The properties store
' values unchanged.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class OrderResponseParameter

#Region "   Properties"

        Private _code As String
        ''' <summary>
        ''' The parameter value is kept as a string, whatever it represents.
        ''' </summary>
        Private _value As String
        Private _errorCode As String
        Private _errorMessage As String
        ''' <summary>
        ''' The error type is a code-list value, separate from the error code string.
        ''' </summary>
        Private _errorIndicatorType As Codelist(Of EErrorType)
        ''' <summary>
        ''' A Codelist(Of EYesNo) rather than a Boolean. Its property is spelled pSuccesIndicator,
        ''' and callers must use that exact name.
        ''' </summary>
        Private _successIndicator As Codelist(Of EYesNo)

#End Region

        Public Property pCode As String
            Get
                Return _code
            End Get
            Set(value As String)
                _code = value
            End Set
        End Property

        Public Property pValue As String
            Get
                Return _value
            End Get
            Set(value As String)
                _value = value
            End Set
        End Property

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

    End Class

End Namespace
