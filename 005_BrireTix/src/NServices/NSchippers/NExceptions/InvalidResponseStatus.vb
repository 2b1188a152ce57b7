' Exception carrying an HTTP status code and description, with Message built from both instead of
' a message passed to the base constructor.
Namespace NServices.NSchippers.NExceptions

	Public Class InvalidResponseStatus
		Inherits Exception

		Private _statusCode As System.Net.HttpStatusCode
		Private _statusDescription As String


		Public Sub New(iStatusCode As System.Net.HttpStatusCode, iStatusDescription As String)
			_statusCode = iStatusCode
			_statusDescription = iStatusDescription
		End Sub


		Public Property StatusCode As System.Net.HttpStatusCode
			Get
				Return _statusCode
			End Get
			Set(value As System.Net.HttpStatusCode)
				_statusCode = value
			End Set
		End Property
		Public Property StatusDescription As String
			Get
				Return _statusDescription
			End Get
			Set(value As String)
				_statusDescription = value
			End Set
		End Property
		Public Overrides ReadOnly Property Message As String
			Get
				' The status is shown by its enum name, e.g. HttpStatusCode.Accepted with
				' "Accepted" gives "Accepted - Accepted".
				Return String.Format("{0} - {1}", _statusCode.ToString(), _statusDescription)
			End Get
		End Property

	End Class

End Namespace
