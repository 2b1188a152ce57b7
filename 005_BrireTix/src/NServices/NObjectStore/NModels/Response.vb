' Wraps the raw RestSharp response of one object-store call together with a result state,
' extending the shared response type. Each constructor decides the state. A raw response alone
' means OK. An exception alone means FAILED and keeps no raw response. The third constructor takes
' the state explicitly, as used for NOTFOUND.
Imports BrireTix.NServices.NCommon

Namespace NServices.NObjectStore.NModels
    Public Class Response
        Inherits BrireTix.NServices.NCommon.Response

        ''' <summary>
        ''' The exception constructor leaves this Nothing, so pResponse and anything reading it must
        ''' allow for Nothing.
        ''' </summary>
        Protected _restResponse As RestSharp.IRestResponse

        Sub New(iRestResponse As RestSharp.IRestResponse)
            _restResponse = iRestResponse
            Me.pState = New NCommon.NModels.Codelist(Of NEnums.EResponseState)(Nothing, NCommon.NEnums.EResponseState.OK)
        End Sub

        Sub New(iException As Exception)
            Me.pException = iException
            Me.pState = New NCommon.NModels.Codelist(Of NEnums.EResponseState)(Nothing, NCommon.NEnums.EResponseState.FAILED)
        End Sub

        Sub New(iRestResponse As RestSharp.IRestResponse, iResponseState As NCommon.NEnums.EResponseState)
            _restResponse = iRestResponse
            Me.pState = New NCommon.NModels.Codelist(Of NEnums.EResponseState)(Nothing, iResponseState)
        End Sub

        Public ReadOnly Property pResponse As RestSharp.IRestResponse
            Get
                Return _restResponse
            End Get
        End Property
    End Class
End Namespace
