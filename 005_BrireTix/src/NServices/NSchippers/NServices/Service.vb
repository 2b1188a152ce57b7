' HTTP client for the handheld data service: each call turns a request object into a GET URL under
' the remote address, downloads the body and deserializes it with Json.NET. The owning
' ServiceReference is read through pService for the username and password, which go into a Basic
' authorization header when present; with pService unset no header is sent. An empty body yields a
' fresh, empty response object instead of Nothing, so callers always get an instance unless an
' exception is thrown.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Net
Imports System.IO
Imports BrireTix.NServices.NSchippers.NExceptions
Imports BrireTix.NServices.NSchippers.NModels
Imports Newtonsoft.Json

Namespace NServices.NSchippers.NServices

	Public Class Service
		Implements NCommon.NInterfaces.IServiceReference

		' STATIC

		' DYNAMIC

		Private _service As NCommon.ServiceReference(Of Service)
		Private _binding As System.ServiceModel.Channels.Binding
		Private _remoteAddress As System.ServiceModel.EndpointAddress


		' CONSTRUCTORS
		Public Sub New(iBinding As Binding, iRemoteAddress As EndpointAddress)
			MyBase.New()

			_binding = iBinding
			_remoteAddress = iRemoteAddress
		End Sub


		' SETTERS
		Public Property pService As NCommon.ServiceReference(Of Service)
			Get
				Return _service
			End Get
			Set(value As NCommon.ServiceReference(Of Service))
				_service = value
			End Set
		End Property


		' FUNCTIONS
		Public Function mGetOverview(iRequest As OverviewRequest) As OverviewResponse
			Dim lOverview = New OverviewResponse()
			Dim lUrl = mGetUrl(iRequest)
			Dim lResponse = mDownload(lUrl)

			' A 204 No Content reply has an empty body, which leaves the default object with its
			' array field Nothing.
			If Not String.IsNullOrEmpty(lResponse) Then
				lOverview = JsonConvert.DeserializeObject(Of OverviewResponse)(lResponse)
			End If

			Return lOverview
		End Function
		Public Function mGetData(iRequest As DataRequest) As DataResponse
			Dim lData = New DataResponse()
			Dim lResponse = mDownload(mGetUrl(iRequest))

			If Not String.IsNullOrEmpty(lResponse) Then
				lData = JsonConvert.DeserializeObject(Of DataResponse)(lResponse)
			End If

			Return lData
		End Function
		Private Function mGetUrl(iRequest As OverviewRequest) As String
			Dim lUrl = _remoteAddress.Uri.AbsoluteUri
			' Backslashes become forward slashes and a trailing slash is ensured, so a base ending
			' in /api becomes /api/data/overview.
			lUrl = lUrl.Replace("\", "/")
			lUrl &= If(lUrl.EndsWith("/"), "", "/")
			lUrl &= "data/overview"
			If iRequest.from.HasValue Then
				' The first parameter gets "?" and each later one "&", decided by whether the URL
				' already holds a "?".
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				' The same value feeds both placeholders: date as yyyy-MM-dd and time as 24-hour
				' HH:mm with seconds dropped; in a .NET custom format the colon is the current
				' culture's time separator.
				lUrl &= String.Format("fromdate={0:yyyy-MM-dd}&fromtime={0:HH:mm}", iRequest.from)
			End If
			If iRequest.till.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("tilldate={0:yyyy-MM-dd}&tilltime={0:HH:mm}", iRequest.till.Value)
			End If
			If iRequest.handheld.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				' The 0 format writes the integer without group separators, so 42 gives
				' "handheld=42".
				lUrl &= String.Format("handheld={0:0}", iRequest.handheld)
			End If
			If iRequest.limit.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("limit={0:0}", iRequest.limit)
			End If
			If iRequest.offset.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("offset={0:0}", iRequest.offset)
			End If

			Return lUrl
		End Function
		''' <summary>
		''' Same query building as the overview URL, but under the path "data".
		''' </summary>
		Private Function mGetUrl(iRequest As DataRequest) As String
			Dim lUrl = _remoteAddress.Uri.AbsoluteUri
			lUrl = lUrl.Replace("\", "/")
			lUrl &= If(lUrl.EndsWith("/"), "", "/")
			lUrl &= "data"
			If iRequest.from.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("fromdate={0:yyyy-MM-dd}&fromtime={0:HH:mm}", iRequest.from)
			End If
			If iRequest.till.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("tilldate={0:yyyy-MM-dd}&tilltime={0:HH:mm}", iRequest.till.Value)
			End If
			If iRequest.handheld.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("handheld={0:0}", iRequest.handheld)
			End If
			If iRequest.limit.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("limit={0:0}", iRequest.limit)
			End If
			If iRequest.offset.HasValue Then
				lUrl &= If(lUrl.Contains("?"), "&", "?")
				lUrl &= String.Format("offset={0:0}", iRequest.offset)
			End If

			Return lUrl
		End Function

		Private Function mDownload(iUrl As String) As String
			Dim lResponse As String = Nothing

			Dim lRequest = WebRequest.Create(iUrl)
			lRequest.Method = "GET"

			If Not _service Is Nothing Then
				' A header is added when either part is non-empty; the pair is joined as
				' "user:password", ASCII-encoded and Base64-encoded.
				If Not String.IsNullOrEmpty(_service.pUsername) OrElse Not String.IsNullOrEmpty(_service.pPassword) Then
					Dim lCredentials = String.Format("{0}:{1}", _service.pUsername, _service.pPassword)
					Dim lCredentialsBase64 = Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(lCredentials))

					lRequest.Headers.Add(HttpRequestHeader.Authorization, String.Format("Basic {0}", lCredentialsBase64))
				End If
			End If

			' GetResponse itself throws a WebException for error statuses, so this check only
			' rejects other replies that are neither 200 nor 204.
			Using lItem As HttpWebResponse = CType(lRequest.GetResponse(), HttpWebResponse)
				If lItem.StatusCode <> HttpStatusCode.OK AndAlso lItem.StatusCode <> HttpStatusCode.NoContent Then
					Throw New InvalidResponseStatus(lItem.StatusCode, lItem.StatusDescription)
				End If

				Using lStream = lItem.GetResponseStream
					Using lReader As StreamReader = New StreamReader(lItem.GetResponseStream())
						' The whole body is read into one string before the response is disposed.
						lResponse = lReader.ReadToEnd()
					End Using
				End Using
			End Using

			Return lResponse
		End Function

	End Class

End Namespace
