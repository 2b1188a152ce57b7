' Holds one error reported by a VKI web service as three strings: a code, a text and the item data
' it refers to.
Namespace NServices.NVki.NModels
    ''' <summary>
    ''' Marked Serializable, so its three private fields are serialized along with any VkiStatus
    ''' that holds it.
    ''' </summary>
    <Serializable()> Public Class ErrorItem
        Private _errorCode As String
        Private _errorText As String
        Private _itemdata As String

#Region "Properties"

        Public Property pErrorCode() As String
            Get
                Return _errorCode
            End Get
            Set(value As String)
                _errorCode = value
            End Set
        End Property

        Public Property pErrorText() As String
            Get
                Return _errorText
            End Get
            Set(value As String)
                _errorText = value
            End Set
        End Property

        Public Property pItemdata() As String
            Get
                Return _itemdata
            End Get
            Set(value As String)
                _itemdata = value
            End Set
        End Property

#End Region

    End Class
End Namespace
