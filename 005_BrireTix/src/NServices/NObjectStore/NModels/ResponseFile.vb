' A response for downloads that also exposes the body bytes of the raw response.
Namespace NServices.NObjectStore.NModels
    Public Class ResponseFile
        Inherits Response

        Sub New(iRestResponse As RestSharp.IRestResponse)
            MyBase.New(iRestResponse)
        End Sub
        Sub New(iException As Exception)
            MyBase.New(iException)
        End Sub
        ''' <summary>
        ''' The base constructor sets OK, so the state and exception of the wrapped response are
        ''' copied over it afterwards.
        ''' </summary>
        Sub New(iResponse As Response)
            MyBase.New(iResponse.pResponse)
            Me.pState = iResponse.pState
            Me.pException = iResponse.pException
        End Sub

        Public Function GetBytes() As Byte()
            ' Returns Nothing when no raw response was kept, as when the response was built from
            ' an exception.
            Return _restResponse?.RawBytes
        End Function
    End Class
End Namespace
