' Holds the data returned for an added authorized relation: the number holder, the authorization
' type, the validity period, and the agreement code and description. It inherits GeneralResponse,
' so the caller reads pProcessingResult from the same object as these fields. Each property is a
' plain get/set over its own backing field with no checks, so values, including Nothing, are
' stored exactly as assigned.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    Public Class AuthorizedRelationAddResponse
        Inherits GeneralResponse

#Region "   Properties"

        Private _numberHolder As String
        ''' <summary>
        ''' Here the type is wrapped in Codelist(Of EAuthorizationType), whereas
        ''' AuthorizedRelationRejectRequest uses the bare EAuthorizationType enum.
        ''' </summary>
        Private _authorizationType As Codelist(Of EAuthorizationType)
        ''' <summary>
        ''' Both dates are nullable, so a missing start or end stays Nothing instead of becoming
        ''' Date.MinValue.
        ''' </summary>
        Private _fromDate As Date?
        Private _untilDate As Date?
        Private _agreementCode As String
        Private _agreementDescription As String

#End Region

        Public Property pNumberHolder As String
            Get
                Return _numberHolder
            End Get
            Set(value As String)
                _numberHolder = value
            End Set
        End Property

        Public Property pAuthorizationType As Codelist(Of EAuthorizationType)
            Get
                Return _authorizationType
            End Get
            Set(value As Codelist(Of EAuthorizationType))
                _authorizationType = value
            End Set
        End Property

        Public Property pFromDate As Date?
            Get
                Return _fromDate
            End Get
            Set(value As Date?)
                _fromDate = value
            End Set
        End Property

        Public Property pUntilDate As Date?
            Get
                Return _untilDate
            End Get
            Set(value As Date?)
                _untilDate = value
            End Set
        End Property

        Public Property pAgreementCode As String
            Get
                Return _agreementCode
            End Get
            Set(value As String)
                _agreementCode = value
            End Set
        End Property

        Public Property pAgreementDescription As String
            Get
                Return _agreementDescription
            End Get
            Set(value As String)
                _agreementDescription = value
            End Set
        End Property

    End Class
End Namespace
