' Stand-in for the KVS calf transport web services v2 and v3 (WCF, SOAP 1.1, data contracts). Bodies
' are read and written with DataContractSerializer and the project's own contract types. It signs in
' the users it holds (management package account + user account), hands out tokens and checks the
' Token header, and keeps rides and calves in memory across calls.
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml.Linq

Public MustInherit Class KvsBase
    Inherits Handler

    Public Class Calf
        Public pLandcode, pLevensnummer, pHaarkleur As String
        Public pGezond, pScanned As Boolean
        Public pDays As Integer
    End Class

    Public Class Ride
        Public pId As Guid = Guid.NewGuid()
        Public pNumber As Long
        Public pUser, pUbn, pKenteken, pRemarks As String
        Public pReported As Date
        Public pReady, pReceived, pUnloaded As Boolean
        Public pCalves As New List(Of Calf)
    End Class

    Private Shared ReadOnly _tempuri As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ''' <summary>Users: user name -> {password, package user, package password}.</summary>
    Public ReadOnly pUsers As New Dictionary(Of String, String())
    Public ReadOnly pRides As New List(Of Ride)
    Private ReadOnly _tokens As New Dictionary(Of String, String)
    Private _number As Long = 1000
    ''' <summary>How many sign-ins were answered (successful or not).</summary>
    Public pSignIns As Integer

    Protected MustOverride ReadOnly Property pNamespace As String

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vEnvelope = XElement.Parse(mReadBody(iContext))
        Dim vCall = vEnvelope.Element(_soap + "Body").Elements().First()
        ' The operation is chosen only from the local name of the first element in the SOAP body,
        ' and the SOAPAction header is ignored in this stub, unlike WCF, which by default
        ' dispatches a SOAP 1.1 request on that action.
        Dim vOp = vCall.Name.LocalName
        Dim vAsm = GetType(BrireTix.ref.nl.skv.kvs.BaseRequest).Assembly
        Dim vRequestType = vAsm.GetType(pNamespace & "." & vOp & "Request")
        Dim vResponseType = vAsm.GetType(pNamespace & "." & vOp & "Response")
        Dim vArg = vCall.Elements().First()
        ' An operation name with no matching Request type gives Nothing here, so the serializer
        ' throws and the host answers with a plain-text 500 in this stub, unlike WCF, which
        ' answers an unknown action with a SOAP fault.
        Dim vRequest As Object = New DataContractSerializer(vRequestType, vArg.Name.LocalName, vArg.Name.NamespaceName).ReadObject(vArg.CreateReader())
        Dim vResponse As Object = Activator.CreateInstance(vResponseType)
        SyncLock pRides
            Dim vUser As String = Nothing
            Dim vToken = vEnvelope.Element(_soap + "Header")?.Element(_tempuri + "Token")?.Value
            If vOp = "Authenticatie" Then
                mSignIn(vRequest, vResponse)
            ElseIf vToken Is Nothing OrElse Not _tokens.TryGetValue(vToken, vUser) Then
                mFail(vResponse, "KVS401", "Token ontbreekt of is onbekend")
            Else
                mServe(vOp, vUser, vRequest, vResponse)
            End If
        End SyncLock
        Dim vResult = New XDocument()
        Using vWriter = vResult.CreateWriter()
            Call New DataContractSerializer(vResponseType, vOp & "Result", _tempuri.NamespaceName).WriteObject(vWriter, vResponse)
        End Using
        Dim vReply = New XElement(_soap + "Envelope", New XElement(_soap + "Body", New XElement(_tempuri + (vOp & "Response"), vResult.Root)))
        mReply(iContext, 200, "text/xml; charset=utf-8", vReply.ToString())
    End Sub

    Private Sub mSignIn(iRequest As Object, iResponse As Object)
        pSignIns += 1
        Dim vUser As String() = Nothing
        If pUsers.TryGetValue(If(iRequest.GebruikerUsername, ""), vUser) AndAlso vUser(0) = iRequest.GebruikerPassword AndAlso vUser(1) = iRequest.ManagementPakketUsername AndAlso vUser(2) = iRequest.ManagementPakketPassword Then
            Dim vToken = Guid.NewGuid().ToString("N")
            _tokens(vToken) = CStr(iRequest.GebruikerUsername)
            iResponse.Token = vToken
        Else
            mFail(iResponse, "KVS003", "Gebruiker of wachtwoord onjuist")
        End If
    End Sub

    Private Sub mServe(iOp As String, iUser As String, iRequest As Object, iResponse As Object)
        Dim vMine = pRides.Where(Function(r) r.pUser = iUser).ToList()
        Dim vActive = vMine.LastOrDefault(Function(r) Not r.pReady)
        Dim vRide As Ride = Nothing
        If iRequest.GetType().GetProperty("RitId")?.PropertyType Is GetType(Guid) Then vRide = pRides.FirstOrDefault(Function(r) r.pId = CType(iRequest.RitId, Guid))
        Select Case iOp
            Case "AanmakenRit"
                _number += 1
                vRide = New Ride With {.pNumber = _number, .pUser = iUser, .pUbn = iRequest.BestemmingsUBN, .pKenteken = iRequest.Kenteken, .pRemarks = iRequest.OpmerkingenRit}
                pRides.Add(vRide)
                iResponse.RitId = vRide.pId : iResponse.RitNummer = vRide.pNumber
            Case "OpvragenActiveRit"
                If vActive Is Nothing Then mFail(iResponse, "KVS002", "Geen actieve rit") : Return
                iResponse.RitId = vActive.pId : iResponse.RitNummer = vActive.pNumber
            Case "OpvragenBeschikbareRitten"
                Dim vList = pRides.Where(Function(r) r.pReady AndAlso Not r.pReceived).ToList()
                iResponse.AantalRitten = vList.Count
                iResponse.Ritten = mArray(iResponse, "Ritten", vList.Select(Function(r) New Dictionary(Of String, Object) From {
                    {"AanmeldDatum", r.pReported}, {"AantalGescand", r.pCalves.Where(Function(c) c.pScanned).Count()}, {"AantalTeScannen", r.pCalves.Count},
                    {"Kenteken", r.pKenteken}, {"OpmerkingenRit", r.pRemarks}, {"RitId", r.pId}, {"RitNummer", r.pNumber}, {"HandelaarNaam", r.pUser}}))
            Case "OpvragenRit"
                If vRide Is Nothing Then mFail(iResponse, "KVS404", "Rit onbekend") : Return
                iResponse.RitId = vRide.pId : iResponse.RitNummer = vRide.pNumber : iResponse.Kenteken = vRide.pKenteken
                iResponse.OpmerkingenRit = vRide.pRemarks : iResponse.AanmeldDatum = vRide.pReported
                iResponse.Kalveren = mArray(iResponse, "Kalveren", vRide.pCalves.Select(Function(c) New Dictionary(Of String, Object) From {
                    {"Landcode", c.pLandcode}, {"Levensnummer", c.pLevensnummer}, {"Gezond", c.pGezond}, {"Levensdagen", c.pDays},
                    {"Haarkleur", c.pHaarkleur}, {"Geschikt", mSuitable(c)}, {"Gescand", c.pScanned}}))
            Case "VerwijderenRit"
                If vRide Is Nothing OrElse vRide.pReady Then mFail(iResponse, "KVS404", "Rit onbekend of al klaar") : Return
                pRides.Remove(vRide)
                iResponse.RitId = vRide.pId
                iResponse.Kalveren = mArray(iResponse, "Kalveren", vRide.pCalves.Select(Function(c) New Dictionary(Of String, Object) From {{"Landcode", c.pLandcode}, {"Levensnummer", c.pLevensnummer}}))
            Case "OphalenRitKlaar"
                If vRide Is Nothing OrElse vRide.pReady Then mFail(iResponse, "KVS404", "Rit onbekend of al klaar") : Return
                vRide.pReady = True
                vRide.pReported = If(iRequest.AanmeldDatumTijd, Date.Now)
                If iRequest.BestemmingsUBN IsNot Nothing Then vRide.pUbn = iRequest.BestemmingsUBN
                iResponse.RitId = vRide.pId : iResponse.AantalKalveren = vRide.pCalves.Count
            Case "RegistrerenKalf"
                If vRide Is Nothing Then vRide = vActive
                If vRide Is Nothing OrElse vRide.pReady Then mFail(iResponse, "KVS404", "Geen actieve rit") : Return
                If pRides.Any(Function(r) r.pCalves.Any(Function(c) c.pLandcode = iRequest.Landcode AndAlso c.pLevensnummer = iRequest.Levensnummer)) Then mFail(iResponse, "KVS010", "Kalf al geregistreerd") : Return
                Dim vCalf = New Calf With {.pLandcode = iRequest.Landcode, .pLevensnummer = iRequest.Levensnummer, .pGezond = iRequest.Gezond, .pDays = iRequest.Levensdagen, .pHaarkleur = iRequest.Haarkleur}
                vRide.pCalves.Add(vCalf)
                iResponse.Landcode = vCalf.pLandcode : iResponse.Levensnummer = vCalf.pLevensnummer : iResponse.Geschikt = mSuitable(vCalf)
                If Not mSuitable(vCalf) Then mWarn(iResponse, "KVS020", "Kalf niet geschikt voor transport")
            Case "VerwijderenKalf"
                Dim vCalf = vActive?.pCalves.FirstOrDefault(Function(c) c.pLandcode = iRequest.Landcode AndAlso c.pLevensnummer = iRequest.Levensnummer)
                If vCalf Is Nothing Then mFail(iResponse, "KVS404", "Kalf niet op de actieve rit") : Return
                vActive.pCalves.Remove(vCalf)
                iResponse.Landcode = vCalf.pLandcode : iResponse.Levensnummer = vCalf.pLevensnummer
            Case "OntvangenRit"
                If vRide Is Nothing OrElse Not vRide.pReady Then mFail(iResponse, "KVS404", "Rit onbekend of niet klaar") : Return
                For Each vIn In If(iRequest.Kalveren, New Object() {})
                    Dim vCalf = vRide.pCalves.FirstOrDefault(Function(c) c.pLandcode = vIn.Landcode AndAlso c.pLevensnummer = vIn.Levensnummer)
                    If vCalf Is Nothing Then mWarn(iResponse, "KVS011", "Kalf " & vIn.Landcode & vIn.Levensnummer & " niet op de rit") Else vCalf.pScanned = True
                Next
                iResponse.RitId = vRide.pId
            Case "OntvangenRitKlaar"
                If vRide Is Nothing OrElse Not vRide.pReady Then mFail(iResponse, "KVS404", "Rit onbekend of niet klaar") : Return
                vRide.pReceived = True
                iResponse.RitId = vRide.pId : iResponse.AantalKalveren = vRide.pCalves.Where(Function(c) c.pScanned).Count()
            Case "OpvragenTeLossenRitten"
                Dim vList = pRides.Where(Function(r) r.pReady AndAlso Not r.pUnloaded).ToList()
                iResponse.AantalRitten = vList.Count
                iResponse.TeLossenRitten = mArray(iResponse, "TeLossenRitten", vList.Select(Function(r) New Dictionary(Of String, Object) From {
                    {"AantalKalveren", r.pCalves.Count}, {"HandelaarNaam", r.pUser}, {"Kenteken", r.pKenteken}, {"LoslocatieUbn", r.pUbn},
                    {"OpmerkingenRit", r.pRemarks}, {"RitId", r.pId.ToString()}, {"RitNummer", r.pNumber}}))
            Case "LossenRittenMetLoscode"
                ' The unloading code is the destination UBN of the rides it unloads.
                Dim vIds = CType(If(iRequest.RitId, New String() {}), String())
                Dim vList = pRides.Where(Function(r) vIds.Contains(r.pId.ToString()) AndAlso r.pReady AndAlso r.pUbn = iRequest.Loscode).ToList()
                If vList.Count = 0 Then mFail(iResponse, "KVS030", "Loscode past bij geen van de ritten") : Return
                vList.ForEach(Sub(r) r.pUnloaded = True)
                iResponse.LoslocatieUBN = iRequest.Loscode
            Case "OpvragenAfkeurGezondheid"
                iResponse.AantalCodes = _health.Length
                iResponse.AfkeurGezondheidList = mArray(iResponse, "AfkeurGezondheidList", _health.Select(Function(c) New Dictionary(Of String, Object) From {{"AfkeurGezondheidCode", c(0)}, {"AfkeurGezondheidOmschrijving", c(1)}}))
            Case "OpvragenAfkeurGewichtsklasse"
                iResponse.AantalCodes = _weight.Length
                iResponse.AfkeurGewichtList = mArray(iResponse, "AfkeurGewichtList", _weight.Select(Function(c) New Dictionary(Of String, Object) From {{"AfkeurGewichtCode", c(0)}, {"AfkeurGewichtOmschrijving", c(1)}}))
        End Select
    End Sub

    Private Shared ReadOnly _health As String()() = {New String() {"G1", "Navel niet droog"}, New String() {"G2", "Diarree"}, New String() {"G3", "Longproblemen"}}
    Private Shared ReadOnly _weight As String()() = {New String() {"W1", "Te licht"}, New String() {"W2", "Te zwaar"}}

    ''' <summary>Transport rule the stand-in applies: healthy and at least 14 days old.</summary>
    Private Shared Function mSuitable(iCalf As Calf) As Boolean
        Return iCalf.pGezond AndAlso iCalf.pDays >= 14
    End Function

    ''' <summary>An array for the reply property iName, its items filled by property name.</summary>
    Private Shared Function mArray(iResponse As Object, iName As String, iItems As IEnumerable(Of Dictionary(Of String, Object))) As Array
        Dim vType = iResponse.GetType().GetProperty(iName).PropertyType.GetElementType()
        Dim vList = iItems.ToList()
        Dim vArray = Array.CreateInstance(vType, vList.Count)
        For i = 0 To vList.Count - 1
            Dim vItem = Activator.CreateInstance(vType)
            For Each vField In vList(i)
                vType.GetProperty(vField.Key)?.SetValue(vItem, vField.Value)
            Next
            vArray.SetValue(vItem, i)
        Next
        Return vArray
    End Function

    Private Shared Sub mFail(iResponse As Object, iCode As String, iText As String)
        mMessage(iResponse, "F", iCode, iText)
    End Sub

    Private Shared Sub mWarn(iResponse As Object, iCode As String, iText As String)
        mMessage(iResponse, "W", iCode, iText)
    End Sub

    ''' <summary>Adds a message (Melding) and sets SuccesIndicator (a failure is never lowered to a warning).</summary>
    Private Shared Sub mMessage(iResponse As Object, iIndicator As String, iCode As String, iText As String)
        Dim vIndicator = iResponse.GetType().GetProperty("SuccesIndicator")
        If vIndicator.GetValue(iResponse).ToString() <> "F" Then vIndicator.SetValue(iResponse, [Enum].Parse(vIndicator.PropertyType, iIndicator))
        Dim vMessages = iResponse.GetType().GetProperty("Meldingen")
        Dim vMessage = Activator.CreateInstance(vMessages.PropertyType.GetElementType())
        For Each vProperty In vMessage.GetType().GetProperties()
            If vProperty.Name.StartsWith("FoutCode") Then vProperty.SetValue(vMessage, iCode)
            If vProperty.Name.StartsWith("FoutMelding") Then vProperty.SetValue(vMessage, iText)
        Next
        Dim vOld = CType(If(vMessages.GetValue(iResponse), Array.CreateInstance(vMessage.GetType(), 0)), Array)
        Dim vNew = Array.CreateInstance(vMessage.GetType(), vOld.Length + 1)
        vOld.CopyTo(vNew, 0)
        vNew.SetValue(vMessage, vOld.Length)
        vMessages.SetValue(iResponse, vNew)
        iResponse.AantalMeldingen = vNew.Length
    End Sub
End Class

Public Class KvsV2
    Inherits KvsBase
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/kvs/v2/Service.svc"
        End Get
    End Property
    Protected Overrides ReadOnly Property pNamespace As String
        Get
            Return "BrireTix.ref.nl.skv.kvs.v2"
        End Get
    End Property
End Class

Public Class KvsV3
    Inherits KvsBase
    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/kvs/v3/Service.svc"
        End Get
    End Property
    Protected Overrides ReadOnly Property pNamespace As String
        Get
            Return "BrireTix.ref.nl.skv.kvs.v3"
        End Get
    End Property
End Class
