Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports RestSharp

Namespace NServices.NObjectStore.NServices

    ''' <summary>
    ''' REST transport of the object store: each call goes to the endpoint address followed by the
    ''' resource ("" is the account, "container", "container[/folder]/file").
    ''' </summary>
    Public Class Service
        Implements NCommon.NInterfaces.IServiceReference

        ''' <summary>
        ''' Optional. While it is Nothing, mExecute sends requests with no credentials and no proxy.
        ''' </summary>
        Private _service As NCommon.ServiceReference(Of Service)
        Private _binding As Binding
        Private _remoteAddress As EndpointAddress

        ''' <summary>
        ''' Only stores the binding and address; nothing connects here, because mExecute builds a
        ''' new RestClient for each call.
        ''' </summary>
        Public Sub New(iBinding As Binding, iRemoteAddress As EndpointAddress)
            _binding = iBinding
            _remoteAddress = iRemoteAddress
        End Sub

        Public Property pService As NCommon.ServiceReference(Of Service)
            Get
                Return _service
            End Get
            Set(value As NCommon.ServiceReference(Of Service))
                _service = value
            End Set
        End Property

        ''' <summary>
        ''' HEAD returns the resource's headers without a body.
        ''' </summary>
        Public Function mGetHeader(iResource As String) As IRestResponse
            Return mExecute(New RestRequest(iResource, Method.HEAD))
        End Function

        ''' <summary>
        ''' A PUT with no body, used for resources such as a container.
        ''' </summary>
        Public Function mCreateResource(iResource As String) As IRestResponse
            Return mExecute(New RestRequest(iResource, Method.PUT))
        End Function

        ''' <summary>
        ''' Sends exactly one header in a POST to the resource, which is how a single header value
        ''' is set on it.
        ''' </summary>
        Public Function mPostResourceHeader(iResource As String, iName As String, iValue As String) As IRestResponse
            Dim vRequest As New RestRequest(iResource, Method.POST)
            vRequest.AddHeader(iName, iValue)
            Return mExecute(vRequest)
        End Function

        Public Function mUploadFile(iFile As NModels.File) As IRestResponse
            Dim vRequest As New RestRequest(mGetResource(iFile), Method.PUT)
            ' When pBytes is Nothing an empty array is sent instead, so the PUT still goes out and
            ' creates a zero-length file.
            vRequest.AddParameter("application/octet-stream", If(iFile.pBytes, New Byte() {}), ParameterType.RequestBody)
            Return mExecute(vRequest)
        End Function

        Public Function mGetFile(iFile As NModels.File) As IRestResponse
            Return mExecute(New RestRequest(mGetResource(iFile), Method.GET))
        End Function

        Public Function mDeleteFile(iFile As NModels.File) As IRestResponse
            Return mExecute(New RestRequest(mGetResource(iFile), Method.DELETE))
        End Function

        Private Function mGetResource(iFile As NModels.File) As String
            ' Empty or Nothing parts are dropped so the path never holds a double slash: container
            ' c, folder Nothing and file a.txt give c/a.txt, while folder f gives c/f/a.txt.
            Return String.Join("/", {iFile.pContainer, iFile.pFolder, iFile.pFileName}.Where(Function(q) Not String.IsNullOrEmpty(q)))
        End Function

        Private Function mExecute(iRequest As RestRequest) As IRestResponse
            Dim vUrl As String = _remoteAddress.Uri.AbsoluteUri
            Dim vClient As New RestClient(If(vUrl.EndsWith("/"), vUrl, vUrl & "/"))
            ' Basic authentication is added only when a user name is set; the password is passed
            ' on as it is.
            If _service IsNot Nothing AndAlso Not String.IsNullOrEmpty(_service.pUsername) Then
                vClient.Authenticator = New Authenticators.HttpBasicAuthenticator(_service.pUsername, _service.pPassword)
            End If
            Dim vProxy As Uri = If(_service Is Nothing, Nothing, _service.mGetProxy())
            If vProxy IsNot Nothing Then
                vClient.Proxy = New Net.WebProxy(vProxy)
            End If
            ' RestSharp's Execute reports transport failures in the returned response instead of
            ' throwing, so callers have to check its status.
            Return vClient.Execute(iRequest)
        End Function

    End Class

End Namespace
