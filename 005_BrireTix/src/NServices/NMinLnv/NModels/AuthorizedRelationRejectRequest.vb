' Carries the input for rejecting an authorized relation: the number holder, the authorization
' type and an optional period. It has no base class and no logic, and every property simply reads
' and writes its backing field.
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    Public Class AuthorizedRelationRejectRequest

#Region "   Properties"

        Private _numberHolder As String
        ''' <summary>
        ''' This is a plain enum value, so when it is never set it holds the enum's zero value
        ''' rather than Nothing.
        ''' </summary>
        Private _authorizationType As EAuthorizationType
        ''' <summary>
        ''' Both dates are nullable, so an unset bound stays Nothing.
        ''' </summary>
        Private _fromDate As Date?
        Private _untilDate As Date?

#End Region

        Public Property pNumberHolder As String
            Get
                Return _numberHolder
            End Get
            Set(value As String)
                _numberHolder = value
            End Set
        End Property

        Public Property pAuthorizationType As EAuthorizationType
            Get
                Return _authorizationType
            End Get
            Set(value As EAuthorizationType)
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

    End Class
End Namespace
