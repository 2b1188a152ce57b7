' Stand-in for the registry's old (v2.0) SOAP services MeldingenWS, DierenWS, MachtigingenWS, MerkenWS,
' ReferentieWS, InfoverstrekkingWS and MutatiesWS on /bms_v2_0/services/<X>WS (SOAP 1.1, RPC/literal:
' <operation><request>..</request></operation>, answered as <operationResponse><part>..</part>).
' Every request needs HTTP Basic credentials of a user in the store (else 401). The seven handlers of one
' host share one MinLnvWSStore, filled from data/minlnv-ws.xml and by the tests: users, holdings,
' authorisations, animals with their stays, tag types, information products, code lists; notifications
' and information product orders come from the requests themselves.
Imports System.Globalization
Imports System.Net
Imports System.Xml.Linq

''' <summary>What the seven MinLnv WS stand-ins hold.</summary>
Public Class MinLnvWSStore
    Public Class Notification
        Public pNumber As Long, pRelation, pUbn, pType, pCountry, pLifeNumber, pSecondUbn, pStatus As String
        Public pSpecies As Integer?, pEventDate, pRecordDate As Date
    End Class
    Public Class Order
        Public pRequestNumber As Long, pRelation, pProduct, pMail, pFrequency As String
        Public pFrom, pUntil, pCreated As Date, pParameters As New Dictionary(Of String, String)
    End Class

    Public ReadOnly pUsers As New Dictionary(Of String, String)
    Public ReadOnly pHoldings As New List(Of XElement)
    Public ReadOnly pAuthorisations As New List(Of XElement)
    Public ReadOnly pAnimals As New List(Of XElement)
    Public ReadOnly pTagTypes As New List(Of XElement)
    Public ReadOnly pProducts As New List(Of XElement)
    Public ReadOnly pDomains As New Dictionary(Of String, XElement)
    Public ReadOnly pNotifications As New List(Of Notification)
    Public ReadOnly pOrders As New List(Of Order)
    Private _lastNumber As Long = 900000000

    Public Sub New()
        Dim vFile = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(MinLnvWSStore).Assembly.CodeBase).LocalPath), "data", "minlnv-ws.xml")
        If IO.File.Exists(vFile) Then mLoad(XDocument.Load(vFile).Root)
    End Sub

    ''' <summary>Adds the users, holdings, authorisations, animals, tag types, products and domains of iData.</summary>
    Public Sub mLoad(iData As XElement)
        SyncLock Me
            For Each vUser In iData.Elements("user") : pUsers(vUser.@name) = vUser.@password : Next
            pHoldings.AddRange(iData.Elements("holding"))
            pAuthorisations.AddRange(iData.Elements("authorisation"))
            pAnimals.AddRange(iData.Elements("animal"))
            pTagTypes.AddRange(iData.Elements("tagtype"))
            pProducts.AddRange(iData.Elements("product"))
            For Each vDomain In iData.Elements("domain") : pDomains(vDomain.@name) = vDomain : Next
        End SyncLock
    End Sub

    Public Function mNextNumber() As Long
        SyncLock Me
            _lastNumber += 1
            Return _lastNumber
        End SyncLock
    End Function

    Public Function mHolding(iUbn As String) As XElement
        Return pHoldings.FirstOrDefault(Function(h) h.@ubn = iUbn)
    End Function

    Public Function mAnimal(iCountry As String, iNumber As String) As XElement
        Return pAnimals.FirstOrDefault(Function(a) a.@country = iCountry AndAlso a.@number = iNumber)
    End Function

    ''' <summary>Registry dates: dd-MM-yyyy, optionally with HH:mm:ss; Nothing for none or another form.</summary>
    Public Shared Function mDate(iText As String) As Date?
        Dim vDate As Date
        If Date.TryParseExact(If(iText, ""), {"dd-MM-yyyy", "dd-MM-yyyy HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, vDate) Then Return vDate
        Return Nothing
    End Function

    Public Shared Function mText(iDate As Date?) As String
        Return If(iDate.HasValue, iDate.Value.ToString("dd-MM-yyyy", CultureInfo.InvariantCulture), Nothing)
    End Function
End Class

''' <summary>One old-style service: checks the caller, reads the RPC request and writes the answer.</summary>
Public MustInherit Class MinLnvWSHandler
    Inherits Handler
    Protected Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Protected Shared ReadOnly _alg As XNamespace = "http://www.ienr.org/schemas/types/algemeen_v2_0"
    Private _store As MinLnvWSStore
    Private ReadOnly _requests As New List(Of XElement)

    Private ReadOnly _service, _schema As String

    ''' <summary>iService as in the path (MeldingenWS), iSchema as in the XML namespace (meldingen).</summary>
    Protected Sub New(iService As String, iSchema As String)
        _service = iService
        _schema = iSchema
    End Sub

    ''' <summary>The answer part (no namespace) of one operation.</summary>
    Protected MustOverride Function mAnswer(iOperation As String, iRequest As XElement) As XElement

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/bms_v2_0/services/" & _service
        End Get
    End Property

    Protected ReadOnly Property pNs As XNamespace
        Get
            Return "http://www.ienr.org/schemas/types/" & _schema & "_v2_0"
        End Get
    End Property

    Public ReadOnly Property pStore As MinLnvWSStore
        Get
            Return _store
        End Get
    End Property

    ''' <summary>The operation element of every request answered, in order.</summary>
    Public ReadOnly Property pRequests As List(Of XElement)
        Get
            Return _requests
        End Get
    End Property

    Public Overrides Sub mStart(iHost As Host)
        _store = iHost.pHandlers.OfType(Of MinLnvWSHandler).Select(Function(h) h._store).FirstOrDefault(Function(s) s IsNot Nothing)
        If _store Is Nothing Then _store = New MinLnvWSStore()
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vUser = mUser(iContext.Request.Headers("Authorization"))
        If vUser Is Nothing Then
            iContext.Response.AddHeader("WWW-Authenticate", "Basic realm=""bms""")
            mReply(iContext, 401, "text/plain", "unauthorized")
            Return
        End If
        Dim vOperation = XDocument.Parse(mReadBody(iContext)).Root.Element(_soap + "Body").Elements().First()
        Dim vPart As XElement
        SyncLock _store
            _requests.Add(vOperation)
            vPart = mAnswer(vOperation.Name.LocalName, vOperation.Elements().First())
        End SyncLock
        Dim vBody = New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soapenv", _soap),
                                 New XElement(_soap + "Body", New XElement(vOperation.Name.LocalName & "Response", vPart)))
        mReply(iContext, 200, "text/xml; charset=utf-8", vBody.ToString())
    End Sub

    ''' <summary>The user of Basic credentials that match the store, else Nothing.</summary>
    Private Function mUser(iAuthorization As String) As String
        If iAuthorization Is Nothing OrElse Not iAuthorization.StartsWith("Basic ") Then Return Nothing
        Dim vPair = Text.Encoding.UTF8.GetString(Convert.FromBase64String(iAuthorization.Substring(6))).Split({":"c}, 2)
        Dim vPassword As String = Nothing
        If vPair.Length = 2 AndAlso _store.pUsers.TryGetValue(vPair(0), vPassword) AndAlso vPassword = vPair(1) Then Return vPair(0)
        Return Nothing
    End Function

    ''' <summary>Text of the first element below iRequest with this local name (any namespace).</summary>
    Protected Shared Function mText(iRequest As XElement, iName As String) As String
        Dim vElement = iRequest.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = iName)
        Return If(vElement Is Nothing OrElse vElement.IsEmpty, Nothing, vElement.Value)
    End Function

    ''' <summary>Attribute of a stored element, Nothing when there is no element.</summary>
    Protected Shared Function mAttribute(iElement As XElement, iName As String) As String
        Return If(iElement Is Nothing, Nothing, CStr(iElement.Attribute(iName)))
    End Function

    ''' <summary>Elements below iRequest with this local name.</summary>
    Protected Shared Function mElements(iRequest As XElement, iName As String) As IEnumerable(Of XElement)
        Return iRequest.Descendants().Where(Function(e) e.Name.LocalName = iName)
    End Function

    ''' <summary>An element of this service's schema; Nothing values are left out.</summary>
    Protected Function mElement(iName As String, ParamArray iContent As Object()) As XElement
        If iContent Is Nothing OrElse (iContent.Length = 1 AndAlso iContent(0) Is Nothing) Then Return Nothing
        Return New XElement(pNs + iName, iContent)
    End Function

    ''' <summary>verwerkingsresultaat: J without error, N with the error code and text.</summary>
    Protected Function mResult(Optional iErrorCode As String = Nothing, Optional iMessage As String = Nothing) As XElement
        Return mElement("verwerkingsresultaat",
                 If(iErrorCode Is Nothing, Nothing, New XElement(_alg + "foutcode", iErrorCode)),
                 If(iMessage Is Nothing, Nothing, New XElement(_alg + "foutmelding", iMessage)),
                 If(iErrorCode Is Nothing, Nothing, New XElement(_alg + "soortFoutIndicator", "F")),
                 New XElement(_alg + "succesIndicator", If(iErrorCode Is Nothing, "J", "N")))
    End Function
End Class

''' <summary>MeldingenWS: records notifications, numbers them, withdraws them and answers queries on them.</summary>
Public Class MinLnvWSMeldingen
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("MeldingenWS", "meldingen")
    End Sub

    ''' <summary>Per recording operation: message type, date element, answer item element.</summary>
    Private Shared ReadOnly _recordings As New Dictionary(Of String, String()) From {
        {"vastleggenAanvoerMelding", {"AAN", "aanvoerdatum", "diergegevensResponse", "meldingeenheidHerkomst"}},
        {"vastleggenImportMelding", {"IMP", "importdatum", "diergegevensImportResponse", Nothing}},
        {"vastleggenDoodMelding", {"DOO", "doodDatum", "diergegevensDoodResponse", Nothing}},
        {"vastleggenAfvoerMelding", {"AFV", "afvoerdatum", "diergegevensSelResponse", "meldingeenheidBestemming"}},
        {"vastleggenExportMelding", {"EXP", "afvoerdatum", "diergegevensExportResponse", Nothing}},
        {"vastleggenGeboorteMelding", {"GER", "geboortedatum", "diergegevensGeboorteResponse", Nothing}},
        {"vastleggenVervangendMerk", {"VVM", "vervangingsdatum", "diergegevensVervangendMerkResponse", Nothing}},
        {"vastleggenTijdelijkMerk", {"TMK", Nothing, "diergegevensTijdelijkMerkResponse", Nothing}}}

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        If _recordings.ContainsKey(iOperation) Then Return mRecord(iOperation, iRequest)
        If iOperation = "intrekkenMelding" Then Return mWithdraw(iRequest)
        If iOperation = "raadplegenMeldingenAlg" Then Return mQuery(iRequest)
        Throw New NotSupportedException(iOperation)
    End Function

    Private Function mRecord(iOperation As String, iRequest As XElement) As XElement
        Dim vKind = _recordings(iOperation)
        Dim vCountry = If(mText(iRequest, "selDierLandcode"), mText(iRequest, "dierLandcode"))
        Dim vNumber = If(mText(iRequest, "selDierLevensnummer"), mText(iRequest, "dierLevensnummer"))
        Dim vDate = If(vKind(1) Is Nothing, Date.Today, MinLnvWSStore.mDate(mText(iRequest, vKind(1))))
        Dim vError As String = Nothing
        If mText(iRequest, "relatienummerHouder") Is Nothing OrElse mText(iRequest, "meldingeenheid") Is Nothing Then vError = "IRD-00010"
        If vError Is Nothing AndAlso mText(iRequest, "actie") <> "V" Then vError = "IRD-00011"
        If vError Is Nothing AndAlso (vNumber Is Nothing OrElse Not vNumber.All(AddressOf Char.IsDigit)) Then vError = "IRD-00002"
        If vError Is Nothing AndAlso (Not vDate.HasValue OrElse vDate.Value > Date.Today) Then vError = "IRD-00003"
        If vError Is Nothing AndAlso pStore.pNotifications.Any(Function(n) n.pType = vKind(0) AndAlso n.pStatus = "VG" AndAlso n.pCountry = vCountry AndAlso n.pLifeNumber = vNumber AndAlso n.pUbn = mText(iRequest, "meldingeenheid") AndAlso n.pEventDate = vDate.Value) Then vError = "IRD-00100"
        Dim vNotification As MinLnvWSStore.Notification = Nothing
        If vError Is Nothing Then
            Dim vSpecies As Integer
            vNotification = New MinLnvWSStore.Notification With {
                .pNumber = pStore.mNextNumber(), .pRelation = mText(iRequest, "relatienummerHouder"), .pUbn = mText(iRequest, "meldingeenheid"),
                .pType = vKind(0), .pCountry = vCountry, .pLifeNumber = vNumber, .pStatus = "VG", .pEventDate = vDate.Value, .pRecordDate = Date.Today,
                .pSecondUbn = If(vKind(3) Is Nothing, Nothing, mText(iRequest, vKind(3))),
                .pSpecies = If(Integer.TryParse(mText(iRequest, "dierSoort"), vSpecies), vSpecies, CType(Nothing, Integer?))}
            pStore.pNotifications.Add(vNotification)
        End If
        Return New XElement(iOperation & "Response",
                            mElement(vKind(2), mElement("dierLandcode", vCountry), mElement("dierLevensnummer", vNumber),
                              mResult(vError, If(vError Is Nothing, Nothing, "Melding niet vastgelegd")),
                              mElement("meldingnummer", If(vNotification Is Nothing, Nothing, vNotification.pNumber.ToString()))))
    End Function

    ''' <summary>Withdraws a recorded (VG) notification of the same holding: its status becomes IT.</summary>
    Private Function mWithdraw(iRequest As XElement) As XElement
        Dim vNumber = mText(iRequest, "meldingnummer")
        Dim vNotification = pStore.pNotifications.FirstOrDefault(Function(n) n.pNumber.ToString() = vNumber AndAlso n.pUbn = mText(iRequest, "meldingeenheid") AndAlso n.pRelation = mText(iRequest, "relatienummerHouder"))
        Dim vError As String = Nothing
        If vNotification Is Nothing Then vError = "IRD-00120"
        If vNotification IsNot Nothing AndAlso vNotification.pStatus <> "VG" Then vError = "IRD-00121"
        If vError Is Nothing Then vNotification.pStatus = "IT"
        Return New XElement("intrekkenMeldingResponse", mElement("meldingnummer", vNumber), mResult(vError, If(vError Is Nothing, Nothing, "Melding niet ingetrokken")))
    End Function

    ''' <summary>
    ''' The holding's own notifications (holder and UBN required) of one message type and status, within the event dates
    ''' (gebeurtenis) and recording dates (periode) when given; none is IRD-00187.
    ''' </summary>
    Private Function mQuery(iRequest As XElement) As XElement
        Dim vFrom = MinLnvWSStore.mDate(mText(iRequest, "gebeurtenisBegindatum")), vUntil = MinLnvWSStore.mDate(mText(iRequest, "gebeurtenisEinddatum"))
        Dim vRecordFrom = MinLnvWSStore.mDate(mText(iRequest, "periodeBegindatum")), vRecordUntil = MinLnvWSStore.mDate(mText(iRequest, "periodeEinddatum"))
        Dim vUbn = mText(iRequest, "meldingeenheid"), vRelation = mText(iRequest, "relatienummerHouder")
        Dim vCountry = mText(iRequest, "selDierLandcode"), vNumber = mText(iRequest, "selDierLevensnummer"), vSpecies = mText(iRequest, "selDiersoort")
        Dim vFound = pStore.pNotifications.Where(Function(n) n.pUbn = vUbn AndAlso n.pRelation = vRelation AndAlso
            n.pType = mText(iRequest, "selBerichttype") AndAlso n.pStatus = mText(iRequest, "selMeldingStatus") AndAlso
            (Not vFrom.HasValue OrElse n.pEventDate >= vFrom.Value) AndAlso (Not vUntil.HasValue OrElse n.pEventDate <= vUntil.Value) AndAlso
            (Not vRecordFrom.HasValue OrElse n.pRecordDate >= vRecordFrom.Value) AndAlso (Not vRecordUntil.HasValue OrElse n.pRecordDate <= vRecordUntil.Value) AndAlso
            (vCountry Is Nothing OrElse n.pCountry = vCountry) AndAlso (vNumber Is Nothing OrElse n.pLifeNumber = vNumber) AndAlso
            (vSpecies Is Nothing OrElse Not n.pSpecies.HasValue OrElse n.pSpecies.ToString() = vSpecies)).OrderBy(Function(n) n.pNumber).ToList()
        If vUbn Is Nothing OrElse vRelation Is Nothing Then Return New XElement("raadplegenMeldingAlgResponse", mResult("IRD-00010", "Houder en meldingeenheid verplicht"))
        Dim vAnswer = New XElement("raadplegenMeldingAlgResponse", mElement("meldingeenheid", vUbn),
                                   mResult(If(vFound.Any, Nothing, "IRD-00187"), If(vFound.Any, Nothing, "Geen meldingen gevonden")))
        For Each vNotification In vFound
            vAnswer.Add(mElement("meldinggegevens", mElement("berichttype", vNotification.pType), mElement("meldingeenheidTweedePartij", vNotification.pSecondUbn),
                          mElement("dierLandcode", vNotification.pCountry), mElement("dierLevensnummer", vNotification.pLifeNumber),
                          mElement("diersoort", If(vNotification.pSpecies, CObj(vSpecies))), mElement("gebeurtenisdatum", MinLnvWSStore.mText(vNotification.pEventDate)),
                          mElement("herstelIndicator", "N"), mElement("meldingStatus", vNotification.pStatus), mElement("meldingnummer", vNotification.pNumber),
                          mElement("indIntrekbaar", If(vNotification.pStatus = "VG", "J", "N"))))
        Next
        Return vAnswer
    End Function
End Class

''' <summary>DierenWS: details of the animals held, with stays, flags and the offspring among them.</summary>
Public Class MinLnvWSDieren
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("DierenWS", "dieren")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Dim vCountry = mText(iRequest, "selDierLandcode"), vNumber = mText(iRequest, "selDierLevensnummer")
        Dim vAnimal = pStore.mAnimal(vCountry, vNumber)
        Dim vAnswer = New XElement("dierDetailsResponse", mElement("selDierLandcode", vCountry), mElement("selDierLevensnummer", vNumber))
        If vAnimal Is Nothing OrElse (mText(iRequest, "selDierSoort") IsNot Nothing AndAlso vAnimal.@species <> mText(iRequest, "selDierSoort")) Then
            vAnswer.Add(mResult("IRD-00192", "Dier komt niet voor"))
            Return vAnswer
        End If
        vAnswer.Add(mResult(), mElement("dierDetails", mElement("dierLandcode", vAnimal.@country), mElement("dierLevensnummer", vAnimal.@number), mElement("dierWerknummer", vAnimal.@worknumber),
                                         mElement("dierSoort", vAnimal.@species), mElement("geboorteDatum", vAnimal.@birth), mElement("importDatum", vAnimal.@import),
                                         mElement("dierHaarkleur", vAnimal.@haircolor), mElement("dierGeslacht", vAnimal.@gender), mElement("dierEinddatum", vAnimal.@end),
                                         mElement("dierRedenEinde", vAnimal.@endreason), mElement("moederLandcode", vAnimal.@mothercountry), mElement("moederLevensnummer", vAnimal.@mothernumber),
                                         mElement("dierVervangenLandcode", vAnimal.@replacementcountry), mElement("dierVervangenLevensnummer", vAnimal.@replacementnumber)))
        If mText(iRequest, "indVerblijfplaatsen") = "J" Then
            For Each vStay In vAnimal.Elements("stay")
                Dim vHolding = pStore.mHolding(vStay.@ubn)
                vAnswer.Add(mElement("dierDetailsVerblijfplaatsen", mElement("meldingeenheid", vStay.@ubn), mElement("typeBedrijfsvestiging", mAttribute(vHolding, "type")),
                              mElement("aanvoerDatumME", vStay.@arrival), mElement("afvoerDatumME", vStay.@removal), mElement("adresOmsME", mAttribute(vHolding, "address")),
                              mElement("postcodeOmsME", mAttribute(vHolding, "zip")), mElement("woonplaatsME", mAttribute(vHolding, "city"))))
            Next
        End If
        If mText(iRequest, "indVlaggen") = "J" Then
            For Each vFlag In vAnimal.Elements("flag")
                vAnswer.Add(mElement("dierVlaggen", mElement("vlagsoort", vFlag.@kind), mElement("maatregelCode", vFlag.@measure), mElement("datumIngang", vFlag.@from)))
            Next
        End If
        If mText(iRequest, "indNakomelingen") = "J" Then
            For Each vChild In pStore.pAnimals.Where(Function(a) a.@mothercountry = vAnimal.@country AndAlso a.@mothernumber = vAnimal.@number)
                vAnswer.Add(mElement("dierNakomelingen", mElement("dierLandcode", vChild.@country), mElement("dierLevensnummer", vChild.@number), mElement("dierSoort", vChild.@species),
                              mElement("geboorteDatum", vChild.@birth), mElement("dierGeslacht", vChild.@gender)))
            Next
        End If
        Return vAnswer
    End Function
End Class
