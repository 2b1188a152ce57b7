' Exception for a failed VeeVolgSysteem reply: the message falls back to the response's Message,
' and the whole response stays available through pResponse.
Namespace NServices.NVeeVolgSysteem.NExceptions
	Public Class VeeVolgSysteemException
		Inherits Exception

		Private Dim _response As ref.nl.calvador.veevolgsysteem.BaseResponse

		Public Sub New(iResponse As ref.nl.calvador.veevolgsysteem.BaseResponse, Optional iMessage As String = Nothing)
			MyBase.New(If(iMessage Is Nothing, iResponse.Message, iMessage))
			_response = iResponse
		End Sub

		Public ReadOnly Property pResponse As ref.nl.calvador.veevolgsysteem.BaseResponse
			Get
				Return _response
			End Get
		End Property

	End Class
End Namespace
