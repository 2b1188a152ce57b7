' One remark attached to an order response: a remark type from a code list, a remark code and a
' description. OrderResponse holds these in its pRemarks array, and the properties are plain
' accessors.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class OrderResponseRemark

#Region "   Properties"

        Private _remarkType As Codelist(Of ERemarkType)
        ''' <summary>
        ''' The code and description are free strings, independent of the code-list remark type.
        ''' </summary>
        Private _remarkCode As String
        Private _description As String

#End Region

        Public Property pRemarkType As Codelist(Of ERemarkType)
            Get
                Return _remarkType
            End Get
            Set(value As Codelist(Of ERemarkType))
                _remarkType = value
            End Set
        End Property

        Public Property pRemarkCode As String
            Get
                Return _remarkCode
            End Get
            Set(value As String)
                _remarkCode = value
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

    End Class

End Namespace
