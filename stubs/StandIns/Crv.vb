' Stand-in for the CRV animal web service (rsAnimalPortType, SOAP 1.1): getFoodChainInfoAvailable,
' answered from VkiRegister (the same users and animals as the VKI stand-ins). Status 0 with the
' chain value for a known animal, 303 for an unknown one, 401 for an unknown user.
Imports System.Net
Imports System.Xml.Linq

Public Class Crv
    Inherits Handler

    Private Shared ReadOnly _msg As XNamespace = "http://ws.crvholding.com/animalMessages/"
    Private Shared ReadOnly _common As XNamespace = "http://ws.crvholding.com/common/"
    Private Shared ReadOnly _animal As XNamespace = "http://ws.crvholding.com/animal/"

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/crv/animal"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vRequest = XDocument.Parse(mReadBody(iContext)).Descendants(_msg + "getFoodChainInfoAvailableRequest").First()
        Dim vContext = vRequest.Element(_msg + "contextMessage")
        Dim vStatus = "0"
        Dim vResponse As New XElement(_msg + "getFoodChainInfoAvailableResponse")
        Dim vAnswers As New List(Of XElement)
        If Not VkiRegister.mSignedIn(CStr(vContext.Element(_common + "username")), CStr(vContext.Element(_common + "password"))) Then
            vStatus = "401"
        Else
            For Each vId In vRequest.Element(_msg + "requestMessage").Elements(_msg + "animal")
                Dim vNumber = CStr(vId.Element(_animal + "animalNumber"))
                Dim vParts = vNumber.Split(" "c)
                Dim vFound = If(vParts.Length = 2, VkiRegister.mFind(Nothing, vParts(0), vParts(1)), Nothing)
                If vFound Is Nothing Then Continue For
                vAnswers.Add(New XElement(_msg + "responseMessage",
                    New XElement(_msg + "animal", New XElement(_animal + "animalNumber", vNumber), New XElement(_animal + "animalNumberType", CStr(vId.Element(_animal + "animalNumberType")))),
                    New XElement(_msg + "chainValueAvailable",
                        New XElement(_animal + "chainAvailable", If(vFound.pSignature.HasValue, "T", "F")),
                        New XElement(_animal + "chainType", "VKI"),
                        New XElement(_animal + "chainVersion", If(vFound.pSignature.HasValue, "1", "")),
                        New XElement(_animal + "chainDate", vFound.pSignature?.ToString("MM-dd-yyyy")),
                        New XElement(_animal + "chainTime", vFound.pSignature?.ToString("HH:mm:ss")))))
            Next
            If vAnswers.Count = 0 Then vStatus = "303"
        End If
        vResponse.Add(New XElement(_msg + "serviceMessage", New XElement(_common + "serviceStatus", vStatus)), vAnswers)
        Dim vSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        mReply(iContext, 200, "text/xml; charset=utf-8", New XElement(vSoap + "Envelope", New XElement(vSoap + "Body", vResponse)).ToString())
    End Sub
End Class
