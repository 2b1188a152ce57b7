' Stand-in for the V3 services of the Dutch livestock registry (WCF, SOAP 1.1): notifications
' (MeldingenV3) and animal details (DierenV3); MinLnvV3Others.vb holds the other five. Not the real
' services: every reply is computed from the request and from what earlier requests stored.
' Paths /bms_v3_0/services/<Name>V3. A request without the header "Authorization: Bearer <pToken>"
' gets HTTP 401. Request fields are read by local name; replies use the contracts' namespaces.
Imports System.Globalization
Imports System.Net
Imports System.Xml.Linq

Public MustInherit Class MinLnvV3Handler
    Inherits Handler

    ''' <summary>The token the stand-in accepts.</summary>
    Public Shared pToken As String = "minlnv-v3-token"
    Protected Shared ReadOnly Algemeen As XNamespace = "http://www.ienr.org/schemas/types/algemeen_v3_0"
    Protected Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Protected _host As Host

    ''' <summary>Service name as in the types namespace, e.g. "meldingen".</summary>
    Protected MustOverride ReadOnly Property pName As String
    ''' <summary>Bare replies (&lt;opResponse xmlns=types&gt;) instead of wrapped ones.</summary>
    Protected Overridable ReadOnly Property pBare As Boolean
        Get
            Return False
        End Get
    End Property
    ''' <summary>Answers one operation: the reply's member name (wrapped style) and its children.</summary>
    Protected MustOverride Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object

    Protected ReadOnly Property pNs As XNamespace
        Get
            Return "http://www.ienr.org/schemas/types/" & pName & "_v3_0"
        End Get
    End Property

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/bms_v3_0/services/" & Char.ToUpper(pName(0)) & pName.Substring(1) & "V3"
        End Get
    End Property

    Public Overrides Sub mStart(iHost As Host)
        _host = iHost
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        If iContext.Request.Headers("Authorization") <> "Bearer " & pToken Then
            iContext.Response.AddHeader("WWW-Authenticate", "Bearer")
            mReply(iContext, 401, "text/plain", "token refused")
            Return
        End If
        Dim vBody = XDocument.Parse(mReadBody(iContext)).Root.Element(Soap + "Body").Elements().First()
        Dim vOperation = If(pBare, vBody.Name.LocalName.Replace("Request", ""), vBody.Name.LocalName)
        Dim vMember As String = Nothing
        Dim vReply As XElement
        Try
            SyncLock Me
                Dim vContent = mAnswer(vOperation, If(pBare, vBody, vBody.Elements().FirstOrDefault()), vMember)
                vReply = If(pBare, New XElement(pNs + (vOperation & "Response"), vContent), New XElement(vOperation & "Response", New XElement(pNs + vMember, vContent)))
            End SyncLock
        Catch vException As Exception
            vReply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", vException.Message))
            ' The fault code is a QName in the soap prefix, so the envelope declares that prefix.
            mReply(iContext, 500, "text/xml; charset=utf-8", New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", vReply)).ToString())
            Return
        End Try
        mReply(iContext, 200, "text/xml; charset=utf-8", New XElement(Soap + "Envelope", New XElement(Soap + "Body", vReply)).ToString())
    End Sub

    ''' <summary>The text of the first element of that local name below iRequest, or Nothing.</summary>
    Protected Shared Function mText(iRequest As XElement, iName As String) As String
        Dim vElement = iRequest?.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = iName)
        Return If(vElement Is Nothing OrElse vElement.Value = "", Nothing, vElement.Value)
    End Function

    ''' <summary>An element in the types namespace; Nothing (left out) for a Nothing value.</summary>
    Protected Function mElement(iName As String, iValue As Object) As XElement
        Return If(iValue Is Nothing, Nothing, New XElement(pNs + iName, iValue))
    End Function

    ''' <summary>verwerkingsresultaat: J without code, or N with code and message.</summary>
    Protected Function mResult(Optional iErrorCode As String = Nothing, Optional iMessage As String = Nothing) As XElement
        Return New XElement(pNs + "verwerkingsresultaat",
                            If(iErrorCode Is Nothing, Nothing, New XElement(Algemeen + "foutcode", iErrorCode)),
                            If(iMessage Is Nothing, Nothing, New XElement(Algemeen + "foutmelding", iMessage)),
                            If(iErrorCode Is Nothing, Nothing, New XElement(Algemeen + "soortFoutIndicator", "F")),
                            New XElement(Algemeen + "succesIndicator", If(iErrorCode Is Nothing, "J", "N")))
    End Function

    Protected Shared Function mDate(iText As String) As Date?
        If iText Is Nothing Then Return Nothing
        Return Date.ParseExact(iText.Substring(0, 10), "dd-MM-yyyy", CultureInfo.InvariantCulture)
    End Function

    Protected Shared Function mText(iDate As Date?) As String
        Return If(iDate.HasValue, iDate.Value.ToString("dd-MM-yyyy", CultureInfo.InvariantCulture), Nothing)
    End Function
End Class

''' <summary>Notifications: stores what is reported, numbers it, withdraws and answers queries.</summary>
Public Class MinLnvV3MeldingenHandler
    Inherits MinLnvV3Handler

    Public Class Melding
        Public pNumber As Long, pType, pHolder, pUnit, pCountry, pAnimal, pOtherUnit, pStatus As String
        Public pSpecies As Integer, pDate As Date, pBirthDate As Date?, pReported As Date
    End Class

    Public ReadOnly pMeldingen As New List(Of Melding)
    Private _next As Long = 1000

    ''' <summary>Starts with the notifications held in data/minlnv-v3.xml.</summary>
    Public Sub New()
        For Each vSeed In MinLnvV3Data.pData.Elements("notification")
            pMeldingen.Add(New Melding With {.pNumber = Threading.Interlocked.Increment(_next), .pType = vSeed.@type, .pHolder = vSeed.@holder,
                .pUnit = vSeed.@unit, .pCountry = vSeed.@country, .pAnimal = vSeed.@animal, .pSpecies = CInt(vSeed.@species),
                .pDate = mDate(vSeed.@date).Value, .pStatus = "VG", .pReported = .pDate})
        Next
    End Sub

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "meldingen"
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        Select Case iOperation
            Case "raadplegenMeldingenAlg"
                oMember = "raadplegenMeldingAlgResponse"
                Return mQuery(iRequest)
            Case "intrekkenMelding"
                oMember = "intrekkenMeldingResponse"
                Dim vWithdrawn = pMeldingen.FirstOrDefault(Function(m) m.pNumber.ToString() = mText(iRequest, "meldingnummer") AndAlso m.pUnit = mText(iRequest, "meldingeenheid"))
                If vWithdrawn Is Nothing OrElse vWithdrawn.pStatus = "IT" Then Return {mResult("IRD-00050", "Melding niet gevonden of al ingetrokken")}
                vWithdrawn.pStatus = "IT"
                Return {mElement("meldingnummer", vWithdrawn.pNumber), mResult()}
        End Select
        ' vastleggen<Type>Melding: the response list element and the date field per type
        Dim vTypes As New Dictionary(Of String, String()) From {
            {"vastleggenGeboorteMelding", {"GER", "diergegevensGeboorteResponse", "geboortedatum"}},
            {"vastleggenAanvoerMelding", {"AAN", "diergegevensResponse", "aanvoerdatum"}},
            {"vastleggenImportMelding", {"IMP", "diergegevensImportResponse", "importdatum"}},
            {"vastleggenAfvoerMelding", {"AFV", "diergegevensSelResponse", "afvoerdatum"}},
            {"vastleggenExportMelding", {"EXP", "diergegevensExportResponse", "afvoerdatum"}},
            {"vastleggenDoodMelding", {"DOO", "diergegevensDoodResponse", "doodDatum"}}}
        If Not vTypes.ContainsKey(iOperation) Then Throw New NotSupportedException(iOperation)
        Dim vType = vTypes(iOperation)
        oMember = iOperation & "Response"
        Dim vAnimal = If(mText(iRequest, "selDierLevensnummer"), mText(iRequest, "dierLevensnummer"))
        Dim vDate = mDate(mText(iRequest, vType(2)))
        If vAnimal Is Nothing OrElse (vDate Is Nothing AndAlso vType(0) <> "GER") Then
            Return {New XElement(pNs + vType(1), mResult("IRD-00100", "Dier of datum ontbreekt"))}
        End If
        Dim vMelding As New Melding With {.pNumber = Threading.Interlocked.Increment(_next), .pType = vType(0),
            .pHolder = mText(iRequest, "relatienummerHouder"), .pUnit = mText(iRequest, "meldingeenheid"),
            .pCountry = If(mText(iRequest, "selDierLandcode"), mText(iRequest, "dierLandcode")), .pAnimal = vAnimal,
            .pSpecies = CInt(If(mText(iRequest, "dierSoort"), "1")), .pDate = If(vDate, Date.Today), .pStatus = "VG", .pReported = Date.Today,
            .pOtherUnit = If(mText(iRequest, "meldingeenheidHerkomst"), mText(iRequest, "meldingeenheidBestemming")),
            .pBirthDate = mDate(mText(iRequest, "dierGeboortedatum"))}
        pMeldingen.Add(vMelding)
        Return {New XElement(pNs + vType(1), mResult(), mElement("meldingnummer", vMelding.pNumber))}
    End Function

    ''' <summary>Every filter the request carries narrows the stored notifications.</summary>
    Private Function mQuery(iRequest As XElement) As Object
        Dim vFound = pMeldingen.Where(Function(m) (mText(iRequest, "meldingeenheid") Is Nothing OrElse m.pUnit = mText(iRequest, "meldingeenheid")) AndAlso
            (mText(iRequest, "relatienummerHouder") Is Nothing OrElse m.pHolder = mText(iRequest, "relatienummerHouder")) AndAlso
            (mText(iRequest, "selMeldingStatus") Is Nothing OrElse m.pStatus = mText(iRequest, "selMeldingStatus")) AndAlso
            (mText(iRequest, "selBerichttype") Is Nothing OrElse m.pType = mText(iRequest, "selBerichttype")) AndAlso
            (mText(iRequest, "selDiersoort") Is Nothing OrElse m.pSpecies.ToString() = mText(iRequest, "selDiersoort")) AndAlso
            (mText(iRequest, "selDierLevensnummer") Is Nothing OrElse m.pAnimal = mText(iRequest, "selDierLevensnummer")) AndAlso
            (mText(iRequest, "gebeurtenisBegindatum") Is Nothing OrElse m.pDate >= mDate(mText(iRequest, "gebeurtenisBegindatum"))) AndAlso
            (mText(iRequest, "gebeurtenisEinddatum") Is Nothing OrElse m.pDate <= mDate(mText(iRequest, "gebeurtenisEinddatum"))) AndAlso
            (mText(iRequest, "periodeBegindatum") Is Nothing OrElse m.pReported >= mDate(mText(iRequest, "periodeBegindatum"))) AndAlso
            (mText(iRequest, "periodeEinddatum") Is Nothing OrElse m.pReported <= mDate(mText(iRequest, "periodeEinddatum")))).ToList()
        If vFound.Count = 0 Then Return {mResult("IRD-00187", "Geen meldingen gevonden")}
        Return {mResult()}.Concat(vFound.Select(Function(m) New XElement(pNs + "meldinggegevens",
            mElement("berichttype", m.pType), mElement("meldingeenheidTweedePartij", m.pOtherUnit), mElement("dierLandcode", m.pCountry),
            mElement("dierLevensnummer", m.pAnimal), mElement("diersoort", m.pSpecies), mElement("gebeurtenisdatum", mText(m.pDate)),
            mElement("herstelIndicator", "N"), mElement("meldingStatus", m.pStatus), mElement("meldingnummer", m.pNumber),
            mElement("indIntrekbaar", If(m.pStatus = "IT", "N", "J")))))
    End Function
End Class

''' <summary>Animal details, worked out from the notifications the notification stand-in holds.</summary>
Public Class MinLnvV3DierenHandler
    Inherits MinLnvV3Handler

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "dieren"
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        If iOperation <> "raadplegenDierDetails" Then Throw New NotSupportedException(iOperation)
        oMember = "dierDetailsResponse"
        Dim vAnimal = mText(iRequest, "selDierLevensnummer")
        Dim vStore = _host.mGet(Of MinLnvV3MeldingenHandler)()
        Dim vMeldingen As List(Of MinLnvV3MeldingenHandler.Melding)
        SyncLock vStore
            vMeldingen = vStore.pMeldingen.Where(Function(m) m.pAnimal = vAnimal AndAlso m.pStatus <> "IT").OrderBy(Function(m) m.pDate).ThenBy(Function(m) m.pNumber).ToList()
        End SyncLock
        Dim vSelection = {mElement("selDierLandcode", mText(iRequest, "selDierLandcode")), mElement("selDierLevensnummer", vAnimal), mElement("selDierSoort", mText(iRequest, "selDierSoort"))}
        If vMeldingen.Count = 0 Then Return vSelection.Concat({mResult("IRD-00192", "Dier komt niet voor")})
        ' Stays per unit: [unit, arrival, removal], opened by birth/arrival/import, closed by the others.
        Dim vStays As New List(Of Object())
        Dim vEnd As MinLnvV3MeldingenHandler.Melding = Nothing
        For Each vMelding In vMeldingen
            Select Case vMelding.pType
                Case "GER", "AAN", "IMP"
                    If vMelding.pOtherUnit IsNot Nothing AndAlso Not vStays.Any(Function(s) s(0) = vMelding.pOtherUnit) Then vStays.Add({vMelding.pOtherUnit, Nothing, vMelding.pDate})
                    vStays.Where(Function(s) s(0) = vMelding.pOtherUnit AndAlso s(2) Is Nothing).ToList().ForEach(Sub(s) s(2) = vMelding.pDate)
                    If Not vStays.Any(Function(s) s(0) = vMelding.pUnit AndAlso s(2) Is Nothing) Then vStays.Add({vMelding.pUnit, vMelding.pDate, Nothing})
                Case Else
                    If Not vStays.Any(Function(s) s(0) = vMelding.pUnit) Then vStays.Add({vMelding.pUnit, Nothing, Nothing})
                    vStays.Where(Function(s) s(0) = vMelding.pUnit AndAlso s(2) Is Nothing).ToList().ForEach(Sub(s) s(2) = vMelding.pDate)
                    If vMelding.pType = "AFV" AndAlso vMelding.pOtherUnit IsNot Nothing Then vStays.Add({vMelding.pOtherUnit, vMelding.pDate, Nothing})
                    If vMelding.pType <> "AFV" Then vEnd = vMelding
            End Select
        Next
        Dim vFirst = vMeldingen.First()
        Dim vBirth = vMeldingen.FirstOrDefault(Function(m) m.pType = "GER")
        vStays.Reverse()
        Return vSelection.Concat({mResult(),
            New XElement(pNs + "dierDetails", mElement("dierLandcode", vFirst.pCountry), mElement("dierLevensnummer", vAnimal), mElement("dierSoort", vFirst.pSpecies),
                mElement("geboorteDatum", mText(If(vBirth?.pDate, vMeldingen.FirstOrDefault(Function(m) m.pBirthDate.HasValue)?.pBirthDate))),
                mElement("importDatum", mText(vMeldingen.FirstOrDefault(Function(m) m.pType = "IMP")?.pDate)),
                mElement("dierEinddatum", mText(vEnd?.pDate)), mElement("dierRedenEinde", If(vEnd?.pType = "EXP", "EX", Nothing)))}).Concat(
            If(mText(iRequest, "indVerblijfplaatsen") = "J", vStays.Select(Function(s) New XElement(pNs + "dierDetailsVerblijfplaatsen",
                mElement("meldingeenheid", s(0)), mElement("aanvoerDatumME", mText(s(1))), mElement("afvoerDatumME", mText(s(2))))), {}))
    End Function
End Class
