' Extends the generated SOAP proxy for the support service so that every HTTP request carries a
' Basic Authorization header built from the proxy's credentials. It also records the request and
' response body lengths from their content-length headers. GetWebRequest runs when the request is
' created, and GetWebResponse once the reply arrives. Each length stays Nothing until a numeric
' header is seen, then keeps its last value across later calls on the same proxy. The trace
' extension reads the response length as the download total, and reads pService to link itself to
' the calling service.
Imports System
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports BrireTix.NServices.NCommon

Namespace NServices.NBSSupport.NServices


  Public Class Index
    Inherits Global.BrireTix.ref.nl.dalnora.support.BasicHttpBinding_IIndex
    Implements NInterfaces.ISoapService

    ''' <summary>
    ''' Set from outside through pService; nothing in this class reads it except the property
    ''' itself.
    ''' </summary>
    Private _service As NInterfaces.IService
    Private _lengthRequest As ULong?
    Private _lengthResponse As ULong?

    Protected Overrides Function GetWebRequest(iUri As Uri) As WebRequest
      Dim lWebRequest As HttpWebRequest = DirectCast(MyBase.GetWebRequest(iUri), HttpWebRequest)
      ' The null-conditional leaves lCredential as Nothing when no credentials are set, so no
      ' header is added in that case.
      Dim lCredential As System.Net.NetworkCredential = lWebRequest.Credentials?.GetCredential(iUri, "Basic")

      If (lCredential IsNot Nothing) Then

        Dim lCredentialString As String = lCredential.UserName + ":" + lCredential.Password
        ' The "user:password" text is turned into bytes with the platform's default encoding and
        ' then Base64-encoded, as the Basic scheme expects.
        lCredentialString = Convert.ToBase64String(Text.Encoding.Default.GetBytes(lCredentialString))

        ' Writing the header directly sends the credentials with the first request, instead of
        ' waiting for the server to challenge.
        lWebRequest.Headers.Item("Authorization") = "Basic " + lCredentialString

      End If

      Dim lContentLength As String = lWebRequest.Headers.Item("content-length")

      ' The IsNumeric check keeps CULng from throwing on a missing or non-numeric header; a header
      ' value of "1534" is stored as 1534.
      If (Not String.IsNullOrEmpty(lContentLength) AndAlso IsNumeric(lContentLength)) Then
        _lengthRequest = CULng(lContentLength)
      End If

      Return lWebRequest
    End Function
    Protected Overrides Function GetWebResponse(request As WebRequest) As WebResponse
      Dim lWebResponse As WebResponse = MyBase.GetWebResponse(request)

      ' The request headers carry the body length once the request has been sent.
      Dim lRequestLength As String = request.Headers.Item("content-length")

      If (Not String.IsNullOrEmpty(lRequestLength) AndAlso IsNumeric(lRequestLength)) Then
        _lengthRequest = CULng(lRequestLength)
      End If

      ' Recorded before the body is read, so it is available when the trace extension starts
      ' deserializing and sets its download total.
      Dim lContentLength As String = lWebResponse.Headers.Item("content-length")

      If (Not String.IsNullOrEmpty(lContentLength) AndAlso IsNumeric(lContentLength)) Then
        _lengthResponse = CULng(lContentLength)
      End If

      Return lWebResponse
    End Function

    ''' <summary>
    ''' Nothing until a numeric content-length has been seen on a request.
    ''' </summary>
    Public ReadOnly Property pLengthRequest As ULong? Implements NInterfaces.ISoapService.pLengthRequest
      Get
        Return _lengthRequest
      End Get
    End Property

    ''' <summary>
    ''' Nothing until a response with a numeric content-length has arrived.
    ''' </summary>
    Public ReadOnly Property pLengthResponse As ULong? Implements NInterfaces.ISoapService.pLengthResponse
      Get
        Return _lengthResponse
      End Get
    End Property

    Public Property pService As Global.BrireTix.NServices.NCommon.NInterfaces.IService Implements NInterfaces.ISoapService.pService
      Get
        Return _service
      End Get
      Set(value As Global.BrireTix.NServices.NCommon.NInterfaces.IService)
        _service = value
      End Set
    End Property

  End Class

End Namespace
