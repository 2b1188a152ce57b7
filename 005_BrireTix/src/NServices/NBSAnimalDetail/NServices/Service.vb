' Fetches animal details over HTTP and turns the returned XML into an AnimalDetailResponse whose
' state reflects the outcome. mGetAnimalDetails is the entry point: it calls mGetUrl to build a
' query string on the base URL of _service, then mDownload to GET the body, then deserializes the
' body as SExportV2 and maps its State text to an EResponseState. _service must be assigned
' through pService before the first call, because mGetUrl reads its pUrl without a check. Failures
' do not escape: they come back as a FAILED state with the cause in pException.
Imports System.IO
Imports System.Net

Namespace NServices.NBSAnimalDetail.NServices

    Public Class Service
        Implements BrireTix.NServices.NCommon.NInterfaces.IServiceReference

#Region " Attributes "

        ''' <summary>
        ''' Supplies the base URL and the optional user name and password; when it is Nothing,
        ''' mGetUrl throws and the call ends as FAILED.
        ''' </summary>
        Private _service As BrireTix.NServices.NCommon.ServiceReference(Of Service)

        Private _binding As System.ServiceModel.Channels.Binding
        Private _remoteAddress As System.ServiceModel.EndpointAddress

#End Region

#Region " Constructors "

        Public Sub New(ByVal iBinding As System.ServiceModel.Channels.Binding, ByVal iRemoteAddress As System.ServiceModel.EndpointAddress)
            _binding = iBinding
            _remoteAddress = iRemoteAddress
        End Sub

#End Region

        ''' <summary>
        ''' Always returns a response object instead of throwing; callers must inspect pState and
        ''' pException to tell success from failure.
        ''' </summary>
        Public Function mGetAnimalDetails(ByVal iRequest As BrireTix.NServices.NBSAnimalDetail.NModels.AnimalDetailRequest) As BrireTix.NServices.NBSAnimalDetail.NModels.AnimalDetailResponse

            Dim vResponse As New BrireTix.NServices.NBSAnimalDetail.NModels.AnimalDetailResponse

            Try
                Dim vUrl As String = mGetUrl(iRequest)
                Dim vData As String = mDownload(vUrl)

                ' An empty body, such as the empty text returned for a 204 NoContent reply, is
                ' reported as FAILED with a "No data" exception instead of being parsed.
                If (Not String.IsNullOrEmpty(vData)) Then
                    Dim vSerializer As New System.Xml.Serialization.XmlSerializer(GetType(BrireTix.NServices.NBSAnimalDetail.NModels.SExportV2))

                    Using vReader As New StringReader(vData)
                        Dim vExport As BrireTix.NServices.NBSAnimalDetail.NModels.SExportV2 = DirectCast(vSerializer.Deserialize(vReader), BrireTix.NServices.NBSAnimalDetail.NModels.SExportV2)
                        vResponse.ExportV2 = vExport
                    End Using

                    ' Only these five State texts set pState; any other value, including different
                    ' letter case, leaves pState as the new response left it.
                    Select Case vResponse.ExportV2.State
                        Case "NOTFOUND"
                            vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.NOTFOUND)
                        Case "ERROR"
                            vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.ERROR)
                        Case "FAILED"
                            vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.FAILED)
                        Case "WARNING"
                            vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.WARNING)
                        Case "OK"
                            vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.OK)
                    End Select

                Else
                    vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.FAILED)
                    vResponse.pException = New Exception("No data")
                End If

            Catch ex As Exception
                vResponse.pState = New BrireTix.NServices.NCommon.NModels.Codelist(Of BrireTix.NServices.NCommon.NEnums.EResponseState)(Nothing, BrireTix.NServices.NCommon.NEnums.EResponseState.FAILED)
                vResponse.pException = ex
            End Try

            Return vResponse

        End Function

        ''' <summary>
        ''' Adds only the request fields that hold a value, each under a one-letter key. For
        ''' example, with base URL U, InputMethod set to 1 and AnimalTagNumber "X9", the result is
        ''' U?e=v2&amp;m=1&amp;n=X9. Values are placed into the URL as they are.
        ''' </summary>
        Private Function mGetUrl(ByVal iRequest As BrireTix.NServices.NBSAnimalDetail.NModels.AnimalDetailRequest) As String

            Dim vUrl As String = _service.pUrl

            Dim vArguments As New Dictionary(Of String, String)

            ' Added on every call, so the dictionary is never empty when the URL is assembled.
            vArguments.Add("e", "v2")
            If (iRequest.InputMethod.HasValue) Then
                vArguments.Add("m", iRequest.InputMethod.Value)
            End If
            If (iRequest.InputType.HasValue) Then
                vArguments.Add("t", iRequest.InputType.Value)
            End If
            If (iRequest.AnimalGroup.HasValue) Then
                vArguments.Add("g", iRequest.AnimalGroup.Value)
            End If
            If (Not String.IsNullOrEmpty(iRequest.AnimalTagCountry)) Then
                vArguments.Add("c", iRequest.AnimalTagCountry)
            End If
            If (Not String.IsNullOrEmpty(iRequest.AnimalTagNumber)) Then
                vArguments.Add("n", iRequest.AnimalTagNumber)
            End If
            If (iRequest.AnimalId.HasValue) Then
                vArguments.Add("i", iRequest.AnimalId.Value)
            End If
            If (iRequest.Details IsNot Nothing AndAlso iRequest.Details.Any) Then
                ' Converts each Details item with CType to String and joins the results with
                ' commas, so items A and B give d=A,B.
                vArguments.Add("d", String.Join(",", iRequest.Details.Select(Function(q) CType(q, String)).ToArray))
            End If

            ' Because "e" is always present, this always yields "?", and the pairs are joined with
            ' "&".
            Dim vAppendCharacter As String = If(vArguments.Any, "?", "")

            Return vUrl & vAppendCharacter & String.Join("&", vArguments.Select(Function(q) q.Key & "=" & q.Value).ToArray)

        End Function

        ''' <summary>
        ''' Sends a GET request and returns the whole response body as text. It adds a Basic
        ''' Authorization header only when the user name or the password is non-empty. Only 200 and
        ''' 204 are accepted; other non-error statuses raise InvalidResponseStatus. Error statuses
        ''' already make GetResponse throw a WebException.
        ''' </summary>
        Private Function mDownload(ByVal iUrl As String) As String

            Dim vData As String = Nothing

            Dim vWebRequest As WebRequest = WebRequest.Create(iUrl)
            vWebRequest.Method = "GET"

            If _service IsNot Nothing _
          AndAlso (Not String.IsNullOrEmpty(_service.pUsername) OrElse Not String.IsNullOrEmpty(_service.pPassword)) Then

                ' Both parts go into "user:password" even when one of them is empty. For example,
                ' user "a" with no password gives "a:", which is then Base64-encoded from ASCII
                ' bytes.
                Dim vCredentials As String = String.Format("{0}:{1}", _service.pUsername, _service.pPassword)
                Dim vCredentialBase64 As String = Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(vCredentials))
                vWebRequest.Headers.Add(HttpRequestHeader.Authorization, String.Format("Basic {0}", vCredentialBase64))

            End If

            Using vResponse As HttpWebResponse = DirectCast(vWebRequest.GetResponse, HttpWebResponse)
                If vResponse.StatusCode <> HttpStatusCode.OK _
            AndAlso vResponse.StatusCode <> HttpStatusCode.NoContent Then
                    Throw New BrireTix.NServices.NBSAnimalDetail.NExceptions.InvalidResponseStatus(vResponse.StatusCode, vResponse.StatusDescription)
                End If

                Using vStream As Stream = vResponse.GetResponseStream
                    Using vReader As New StreamReader(vResponse.GetResponseStream)
                        ' Reads the entire body into memory; a 204 reply yields an empty string,
                        ' which the caller treats as "No data".
                        vData = vReader.ReadToEnd
                    End Using
                End Using
            End Using

            Return vData

        End Function

#Region " Properties "

        ''' <summary>
        ''' Must be set before mGetAnimalDetails, since both the URL and the credentials are read
        ''' from it.
        ''' </summary>
        Public Property pService As NCommon.ServiceReference(Of Service)
            Get
                Return _service
            End Get
            Set(ByVal value As NCommon.ServiceReference(Of Service))
                _service = value
            End Set
        End Property

#End Region

    End Class

End Namespace
