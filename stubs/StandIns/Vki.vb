' Stand-in for the three VKI (food-chain information) registry web services: inforund (cattle),
' infoschaap (sheep) and infogeit (goats), ASMX SOAP 1.1, operation GetVKI with an AuthHeader.
' VkiRegister holds the users and the animals with their VKI status; each reply is computed from it.
Imports System.Net
Imports System.Xml.Linq

''' <summary>Users and animals (with their VKI status) shared by the VKI and CRV stand-ins.</summary>
Public Class VkiRegister
    Public Class Animal
        Public pSpecies As String
        Public pSignature As Date?
        Public pWaitingTime As Boolean
        Public pExport As String
    End Class

    Public Shared ReadOnly pUsers As New Dictionary(Of String, String)
    Public Shared ReadOnly pAnimals As New Dictionary(Of String, Animal)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Registers an animal ("NL", "123456782") of a species (rund, schaap, geit).</summary>
    Public Shared Sub mAdd(iSpecies As String, iCountry As String, iNumber As String, iSignature As Date?, iWaitingTime As Boolean, Optional iExport As String = "Ja")
        SyncLock pAnimals
            pAnimals(iCountry & iNumber) = New Animal With {.pSpecies = iSpecies, .pSignature = iSignature, .pWaitingTime = iWaitingTime, .pExport = iExport}
        End SyncLock
    End Sub

    Public Shared Function mFind(iSpecies As String, iCountry As String, iNumber As String) As Animal
        Dim vAnimal As Animal = Nothing
        SyncLock pAnimals
            pAnimals.TryGetValue(iCountry & iNumber, vAnimal)
        End SyncLock
        Return If(vAnimal IsNot Nothing AndAlso (iSpecies Is Nothing OrElse vAnimal.pSpecies = iSpecies), vAnimal, Nothing)
    End Function

    Public Shared Function mSignedIn(iUser As String, iPassword As String) As Boolean
        Dim vPassword As String = Nothing
        SyncLock pUsers
            Return iUser IsNot Nothing AndAlso pUsers.TryGetValue(iUser, vPassword) AndAlso vPassword = iPassword
        End SyncLock
    End Function
End Class

''' <summary>GetVKI for one species: one VKI per tag asked, errors when the header's user is unknown.</summary>
Public MustInherit Class VkiSpecies
    Inherits Handler

    Protected MustOverride ReadOnly Property pSpecies As String

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/info" & pSpecies & "/webservice.asmx"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vNs As XNamespace = "service.info" & pSpecies & ".nl"
        Dim vSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        Dim vXsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
        Dim vEnvelope = XDocument.Parse(mReadBody(iContext))
        Dim vAuth = vEnvelope.Descendants(vNs + "AuthHeader").FirstOrDefault()
        Dim vSignedIn = vAuth IsNot Nothing AndAlso VkiRegister.mSignedIn(CStr(vAuth.Element(vNs + "Username")), CStr(vAuth.Element(vNs + "Password")))
        Dim vResult As New XElement(vNs + "GetVKIResult")
        For Each vTag In vEnvelope.Descendants(vNs + "Levensnummer")
            Dim vCountry = CStr(vTag.Element(vNs + "Dierlandcode")), vNumber = CStr(vTag.Element(vNs + "Dierlevensnummer"))
            Dim vError As String = If(Not vSignedIn, "GeenAutorisatie", If(vNumber Is Nothing OrElse Not vNumber.All(AddressOf Char.IsDigit), "OngeldigLevensnummer", Nothing))
            Dim vAnimal = If(vError Is Nothing, VkiRegister.mFind(pSpecies, vCountry, vNumber), Nothing)
            Dim vVki As New XElement(vNs + "VKI",
                New XElement(vNs + "ErrorItems", If(vError Is Nothing, Nothing, New XElement(vNs + "ErrorItem", New XElement(vNs + "Errorcode", vError), New XElement(vNs + "Itemdata", vCountry & vNumber)))),
                New XElement(vNs + "HasErrors", If(vError Is Nothing, "false", "true")),
                New XElement(vNs + "Levensnummer", New XElement(vNs + "Dierlandcode", vCountry), New XElement(vNs + "Dierlevensnummer", vNumber)))
            Dim vKnown = If(vAnimal IsNot Nothing, "true", "false"), vWaiting = If(vAnimal IsNot Nothing AndAlso vAnimal.pWaitingTime, "true", "false")
            If pSpecies = "rund" Then
                vVki.Add(New XElement(vNs + "IsBekend", vKnown), New XElement(vNs + "Wachttijd", vWaiting))
            Else
                vVki.Add(New XElement(vNs + "Value", vKnown), New XElement(vNs + "Wachttijd", vWaiting), New XElement(vNs + "Exportwaardigheid", If(vAnimal?.pExport, "Nvt")))
            End If
            vVki.Add(New XElement(vNs + "DatumOndertekening", If(vAnimal?.pSignature Is Nothing, CObj(New XAttribute(vXsi + "nil", "true")), vAnimal.pSignature.Value.ToString("s"))))
            vResult.Add(vVki)
        Next
        Dim vReply = New XElement(vSoap + "Envelope", New XAttribute(XNamespace.Xmlns + "xsi", vXsi),
            New XElement(vSoap + "Body", New XElement(vNs + "GetVKIResponse", vResult)))
        mReply(iContext, 200, "text/xml; charset=utf-8", vReply.ToString())
    End Sub
End Class

Public Class VkiRund
    Inherits VkiSpecies
    Protected Overrides ReadOnly Property pSpecies As String
        Get
            Return "rund"
        End Get
    End Property
End Class

Public Class VkiSchaap
    Inherits VkiSpecies
    Protected Overrides ReadOnly Property pSpecies As String
        Get
            Return "schaap"
        End Get
    End Property
End Class

Public Class VkiGeit
    Inherits VkiSpecies
    Protected Overrides ReadOnly Property pSpecies As String
        Get
            Return "geit"
        End Get
    End Property
End Class
