' Stand-in for the V3 services of the Dutch livestock registry: authorisations (MachtigingenV3), tag
' types (MerkenV3), reference codes (ReferentieV3), information products (InfoverstrekkingV3) and
' mutation orders (MutatiesV3). Not the real services: replies are computed from the request, from
' the holdings, tag types and codes held in data/minlnv-v3.xml and from what earlier requests stored.
Imports System.Xml.Linq

''' <summary>Data the V3 stand-ins hold, read once from data/minlnv-v3.xml.</summary>
Public Module MinLnvV3Data
    Public ReadOnly pData As XElement = XElement.Load(IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(MinLnvV3Data).Assembly.CodeBase).LocalPath), "data", "minlnv-v3.xml"))
End Module

''' <summary>Holdings by UBN and authorisations: listed, added and ended.</summary>
Public Class MinLnvV3MachtigingenHandler
    Inherits MinLnvV3Handler

    ''' <summary>Authorisations: holder, authorised, type, begin, end.</summary>
    Public ReadOnly pMachtigingen As New List(Of String())

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "machtigingen"
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        Select Case iOperation
            Case "rdplgnMEUBNWaarvoorGemachtigd"
                oMember = "rdplnMEUBNWaarvoorGemachtigdResponse"
                Dim vUnit = mText(iRequest, "selMeldingeenheid")
                Dim vHoldings = MinLnvV3Data.pData.Elements("holding").Where(Function(h) vUnit Is Nothing OrElse h.@ubn = vUnit).ToList()
                If vHoldings.Count = 0 Then Return {mResult("IRD-00212", "Meldingeenheid niet gevonden")}
                Return {mResult()}.Concat(vHoldings.Select(Function(h) New XElement(pNs + "meldingeenheidgegevens", mElement("MEnummer", h.@ubn),
                    mElement("adresOmsME", h.@address), mElement("postcodeME", h.@zip), mElement("plaatsnaamME", h.@city), mElement("typeBedrijfsvestiging", h.@type),
                    mElement("relatienummerHouder", h.@relation), mElement("naamHouder", h.@name))))
            Case "rdplnMachtigingen"
                oMember = "rdplnMachtigingenResponse"
                Dim vRelation = mText(iRequest, "relatienummer")
                Dim vFound = pMachtigingen.Where(Function(m) m(0) = vRelation OrElse m(1) = vRelation).Where(Function(m) mText(iRequest, "historieIndicator") = "J" OrElse Not mDate(m(4)).HasValue OrElse mDate(m(4)).Value >= Date.Today).ToList()
                If vFound.Count = 0 Then Return {mResult("IRD-00212", "Geen machtigingen")}
                Return {mResult()}.Concat(vFound.Select(Function(m)
                                                            Dim vHolding = MinLnvV3Data.pData.Elements("holding").FirstOrDefault(Function(h) h.@relation = m(0))
                                                            Return New XElement(pNs + "machtiginggegevens", mElement("relatienummerHouder", m(0)), mElement("relatienummerGemachtigde", m(1)),
                                                                mElement("naam", vHolding?.@name), mElement("adresOms", vHolding?.@address), mElement("postcodeOms", vHolding?.@zip), mElement("plaatsnaam", vHolding?.@city),
                                                                mElement("typeMachtiging", m(2)), mElement("beginDatum", m(3)), mElement("eindDatum", m(4)))
                                                        End Function))
            Case "vastleggenMachtigingen", "beeindigenMachtigingen"
                Dim vAdd = iOperation = "vastleggenMachtigingen"
                oMember = iOperation & "Response"
                Dim vLines = iRequest.Elements().Where(Function(e) e.Name.LocalName = If(vAdd, "machtiging", "machtigingEinde")).ToList()
                Return {mElement("requestID", mText(iRequest, "requestID"))}.Concat(vLines.Select(Function(l)
                    Dim vLine = {mText(l, "relatienummerHouder"), mText(l, "relatienummerGemachtigde"), mText(l, "typeMachtiging"), mText(l, "datumIngang"), mText(l, "datumEinde")}
                    Dim vError As String = Nothing
                    Dim vExisting = pMachtigingen.FirstOrDefault(Function(m) m(0) = vLine(0) AndAlso m(1) = vLine(1) AndAlso m(2) = vLine(2))
                    If Not MinLnvV3Data.pData.Elements("holding").Any(Function(h) h.@relation = vLine(0)) Then
                        vError = "IRD-10362"
                    ElseIf vAdd AndAlso vExisting Is Nothing Then
                        pMachtigingen.Add(vLine)
                    ElseIf vAdd Then
                        vError = "IRD-10400"
                    ElseIf vExisting Is Nothing Then
                        vError = "IRD-10401"
                    Else
                        vExisting(4) = vLine(4)
                    End If
                    Return New XElement(pNs + If(vAdd, "machtigingenResponse", "machtigingEindeResponse"), mElement("relatienummerHouder", vLine(0)),
                        mElement("relatienummerGemachtigde", vLine(1)), mElement("datumIngang", vLine(3)), mElement("datumEinde", vLine(4)), mElement("typeMachtiging", vLine(2)),
                        mElement("codeOvereenkomst", "1414"), mResult(vError, If(vError Is Nothing, Nothing, "Machtiging niet verwerkt")), mElement("korteOmschrijvingOvereenkomst", "Machtiging " & vLine(2)))
                End Function))
        End Select
        Throw New NotSupportedException(iOperation)
    End Function
End Class

''' <summary>Tag types held, filtered on order type and species.</summary>
Public Class MinLnvV3MerkenHandler
    Inherits MinLnvV3Handler

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "merken"
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        If iOperation <> "raadplegenMerktypen" Then Throw New NotSupportedException(iOperation)
        oMember = "merktypenResponse"
        Dim vTypes = MinLnvV3Data.pData.Elements("tagtype").Where(Function(t) t.@order = mText(iRequest, "selTypeBestelling") AndAlso (mText(iRequest, "selDierSoort") Is Nothing OrElse t.@species = mText(iRequest, "selDierSoort"))).ToList()
        Return {mResult(If(vTypes.Count = 0, "IRD-00300", Nothing), If(vTypes.Count = 0, "Geen merktypen", Nothing))}.Concat(vTypes.Select(Function(t) New XElement(pNs + "merkentype",
            mElement("aantalLos", t.@loose), mElement("aantalPerCollo", t.@perpack), mElement("code", t.@code), mElement("dierSoort", t.@species), mElement("codeFabrikant", t.@factory),
            mElement("codeLeverancier", t.@supplier), mElement("naamLeverancier", t.@suppliername), mElement("codeSoortMerk", t.@kind), mElement("codeVormOormerk", t.@shape), mElement("omschrijvingMerktype", t.@description))))
    End Function
End Class

''' <summary>Reference code lists held per domain, plus species, EU countries and hair colours.</summary>
Public Class MinLnvV3ReferentieHandler
    Inherits MinLnvV3Handler

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "referentie"
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        Dim vList = {"raadplegenDomeinen", "domein", "domeinen", mText(iRequest, "selDomeincode"), "omschrijving",
                     "raadplegenDiersoorten", "diersoorten", "diersoorten", "DIERSOORT", "naam",
                     "raadplegenEULanden", "euLand", "EUlanden", "EULAND", "naam",
                     "raadplegenHaarkleuren", "haarkleur", "haarkleuren", "HAARKLEUR", "omschrijving"}
        Dim vIndex = Array.IndexOf(vList, iOperation)
        If vIndex < 0 Then Throw New NotSupportedException(iOperation)
        oMember = vList(vIndex + 2) & "Response"
        Dim vCodes = MinLnvV3Data.pData.Elements("domain").Where(Function(d) d.@name = vList(vIndex + 3)).Elements("code").ToList()
        Return {mElement("requestID", mText(iRequest, "requestID"))}.Concat(vCodes.Select(Function(c) New XElement(pNs + vList(vIndex + 1),
            mElement("code", c.@value), mElement(vList(vIndex + 4), c.@description), mElement("datumIngang", "01-01-2000")))).Concat({mResult()})
    End Function
End Class

''' <summary>Delivery addresses and information products held; orders stored and listed.</summary>
Public Class MinLnvV3InfoverstrekkingHandler
    Inherits MinLnvV3Handler

    Public Class Order
        Public pNumber As Long, pRelation, pProduct, pMail, pFrequency, pFrom, pUntil As String, pCreated As Date
        Public pParameters As New Dictionary(Of String, String)
    End Class

    Public ReadOnly pOrders As New List(Of Order)
    Private _next As Long = 5000

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "infoverstrekking"
        End Get
    End Property

    Protected Overrides ReadOnly Property pBare As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        Select Case iOperation
            Case "raadplegenOntvangstadressen"
                Dim vHolding = MinLnvV3Data.pData.Elements("holding").FirstOrDefault(Function(h) h.@relation = mText(iRequest, "selRelatienummerHouder"))
                If vHolding Is Nothing Then Return {mResult("IRD-00212", "Relatie niet gevonden")}
                Return {New XElement(pNs + "ontvangstAdres", mElement("relatienummer", vHolding.@relation), mElement("adresOmschrijving", vHolding.@address),
                    mElement("postCode", vHolding.@zip), mElement("woonplaats", vHolding.@city), mElement("adresType", vHolding.@addresstype)), mResult()}
            Case "raadplegenInformatieproduct"
                Return MinLnvV3Data.pData.Elements("product").Select(Function(p) New XElement(pNs + "raadpInfoProd", mElement("codeProduct", p.@code),
                    mElement("productOmschrijving", p.@description), mElement("codeMedium", p.@medium), mElement("codeWijzeVerzending", p.@shipping), mElement("voorgeschrevenFrequentie", p.@frequency))).Concat({mResult()})
            Case "vastleggenAanvraagInformatieproduct"
                Dim vProduct = MinLnvV3Data.pData.Elements("product").FirstOrDefault(Function(p) p.@code = mText(iRequest, "codeProduct"))
                If vProduct Is Nothing OrElse mText(iRequest, "relatienummerHouder") Is Nothing Then Return {mResult("IRD-00400", "Product of relatie onbekend")}
                Dim vOrder As New Order With {.pNumber = Threading.Interlocked.Increment(_next), .pRelation = mText(iRequest, "relatienummerHouder"),
                    .pProduct = vProduct.@code, .pMail = mText(iRequest, "emailAdres"), .pFrequency = mText(iRequest, "codeFrequentie"), .pFrom = mText(iRequest, "datumIngang"), .pUntil = mText(iRequest, "datumEinde"), .pCreated = Date.Now}
                For Each vParameter In iRequest.Elements().Where(Function(e) e.Name.LocalName = "infoProdParametersRequest")
                    vOrder.pParameters(mText(vParameter, "parameterCode")) = mText(vParameter, "parameterWaarde")
                Next
                pOrders.Add(vOrder)
                Return vOrder.pParameters.Select(Function(p) New XElement(pNs + "infoProdParametersResponse", mElement("parameterCode", p.Key), mElement("parameterWaarde", p.Value), mElement("parmSuccesIndicator", "J"))).Concat(
                    {mElement("aanvraagnummer", vOrder.pNumber), mElement("orderVolgnummer", 1), mResult()})
            Case "raadplegenAanvraagInformatieproduct"
                Dim vFound = pOrders.Where(Function(o) o.pRelation = mText(iRequest, "relatienummerHouder") AndAlso
                    (mText(iRequest, "selInformatieproductCode") Is Nothing OrElse o.pProduct = mText(iRequest, "selInformatieproductCode")) AndAlso
                    (mText(iRequest, "selDatumIngangAanvInfoProd") Is Nothing OrElse mDate(o.pFrom) >= mDate(mText(iRequest, "selDatumIngangAanvInfoProd")))).ToList()
                Return vFound.Select(Function(o) New XElement(pNs + "raadpAanvInfoProd", mElement("aanvraagnummer", o.pNumber), mElement("informatieproductCode", o.pProduct),
                    mElement("datumAanvraag", mText(o.pCreated)), mElement("datumIngangAanvInfoProd", o.pFrom), mElement("datumEindeAanvInfoProd", o.pUntil), mElement("emailAdres", o.pMail), mElement("codeFrequentie", o.pFrequency), mElement("codeStatus", "A"))).Concat({mResult()})
        End Select
        Throw New NotSupportedException(iOperation)
    End Function
End Class

''' <summary>Mutation orders: the information-product orders made in the asked period.</summary>
Public Class MinLnvV3MutatiesHandler
    Inherits MinLnvV3Handler

    Protected Overrides ReadOnly Property pName As String
        Get
            Return "mutaties"
        End Get
    End Property

    Protected Overrides ReadOnly Property pBare As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement, ByRef oMember As String) As Object
        If iOperation <> "raadplegenMutatieOrders" Then Throw New NotSupportedException(iOperation)
        Dim vFormat = "dd-MM-yyyy HH:mm:ss"
        Dim vFrom = Date.ParseExact(mText(iRequest, "datumTijdBegin"), vFormat, Globalization.CultureInfo.InvariantCulture)
        Dim vUntil = Date.ParseExact(mText(iRequest, "datumTijdEinde"), vFormat, Globalization.CultureInfo.InvariantCulture)
        Dim vStore = _host.mGet(Of MinLnvV3InfoverstrekkingHandler)()
        SyncLock vStore
            Return vStore.pOrders.Where(Function(o) o.pCreated >= vFrom AndAlso o.pCreated <= vUntil).Select(Function(o) New XElement(pNs + "mutatieOrder",
                mElement("infoProdCode", o.pProduct), mElement("aanvraagnummer", o.pNumber), mElement("orderVolgnummer", 1), mElement("aanmaakDatumTijd", o.pCreated.ToString(vFormat)))).ToList().Concat({mResult()}).ToList()
        End SyncLock
    End Function
End Class
