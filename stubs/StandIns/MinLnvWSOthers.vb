' Stand-ins for the registry's old (v2.0) MachtigingenWS, MerkenWS, ReferentieWS, InfoverstrekkingWS and
' MutatiesWS (see MinLnvWS.vb): they answer from the holdings, authorisations, tag types, products, code
' lists and orders in the shared MinLnvWSStore; authorisations and orders change with the requests.
Imports System.Xml.Linq

''' <summary>MachtigingenWS: holdings, and the authorisations holders gave (list, add, end).</summary>
Public Class MinLnvWSMachtigingen
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("MachtigingenWS", "machtigingen")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Select Case iOperation
            Case "rdplgnMEUBNWaarvoorGemachtigd"
                Dim vHolding = pStore.mHolding(mText(iRequest, "selMeldingeenheid"))
                If vHolding Is Nothing Then Return New XElement("rdplnMEUBNWaarvoorGemachtigdResponse", mResult("IRD-00212", "Meldingeenheid niet gevonden"))
                Return New XElement("rdplnMEUBNWaarvoorGemachtigdResponse", mResult(),
                    mElement("meldingeenheidgegevens", mElement("MEnummer", vHolding.@ubn), mElement("adresOmsME", vHolding.@address), mElement("postcodeME", vHolding.@zip),
                      mElement("plaatsnaamME", vHolding.@city), mElement("typeBedrijfsvestiging", vHolding.@type), mElement("relatienummerHouder", vHolding.@relation),
                      mElement("naamHouder", vHolding.@name)))
            Case "rdplnMachtigingen"
                Dim vRole = If(mText(iRequest, "machtigerGemachtigdeInd") = "G", "authorised", "holder")
                Dim vFound = pStore.pAuthorisations.Where(Function(a) a.Attribute(vRole).Value = mText(iRequest, "relatienummer") AndAlso
                    (mText(iRequest, "historieIndicator") = "J" OrElse Not MinLnvWSStore.mDate(a.@until).HasValue OrElse MinLnvWSStore.mDate(a.@until).Value >= Date.Today)).ToList()
                Dim vAnswer = New XElement("rdplnMachtigingenResponse", mResult(If(vFound.Any, Nothing, "IRD-00212"), If(vFound.Any, Nothing, "Geen machtigingen")))
                For Each vAuthorisation In vFound
                    Dim vHolding = pStore.pHoldings.FirstOrDefault(Function(h) h.@relation = vAuthorisation.@holder)
                    vAnswer.Add(mElement("machtiginggegevens", mElement("relatienummerHouder", vAuthorisation.@holder), mElement("relatienummerGemachtigde", vAuthorisation.@authorised),
                                  mElement("naam", mAttribute(vHolding, "name")), mElement("adresOms", mAttribute(vHolding, "address")), mElement("postcodeOms", mAttribute(vHolding, "zip")), mElement("plaatsnaam", mAttribute(vHolding, "city")),
                                  mElement("typeMachtiging", vAuthorisation.@type), mElement("beginDatum", vAuthorisation.@from), mElement("eindDatum", vAuthorisation.@until)))
                Next
                Return vAnswer
            Case "vastleggenMachtigingen"
                Dim vAnswer = New XElement("vastleggenMachtigingenResponse")
                For Each vLine In mElements(iRequest, "machtiging")
                    Dim vHolding = pStore.pHoldings.FirstOrDefault(Function(h) h.@relation = mText(vLine, "relatienummerHouder") AndAlso h.@zip = mText(vLine, "postcode"))
                    Dim vError = If(vHolding Is Nothing, "IRD-00230", If(mText(vLine, "verklaringIndicator") <> "J" OrElse Not MinLnvWSStore.mDate(mText(vLine, "datumIngang")).HasValue, "IRD-00231", Nothing))
                    If vError Is Nothing Then
                        pStore.pAuthorisations.Add(New XElement("authorisation", New XAttribute("holder", mText(vLine, "relatienummerHouder")), New XAttribute("authorised", mText(vLine, "relatienummerGemachtigde")),
                            New XAttribute("type", If(mText(vLine, "typeMachtiging"), "")), New XAttribute("from", mText(vLine, "datumIngang")), New XAttribute("until", If(mText(vLine, "datumEinde"), ""))))
                    End If
                    vAnswer.Add(mElement("machtigingenResponse", mElement("relatienummerHouder", mText(vLine, "relatienummerHouder")), mElement("relatienummerGemachtigde", mText(vLine, "relatienummerGemachtigde")),
                                  mElement("datumIngang", mText(vLine, "datumIngang")), mElement("datumEinde", mText(vLine, "datumEinde")), mElement("typeMachtiging", mText(vLine, "typeMachtiging")),
                                  mResult(vError, If(vError Is Nothing, Nothing, "Machtiging niet vastgelegd"))))
                Next
                Return vAnswer
            Case "beeindigenMachtigingen"
                Dim vAnswer = New XElement("beeindigenMachtigingenResponse")
                For Each vLine In mElements(iRequest, "machtigingEinde")
                    Dim vAuthorisation = pStore.pAuthorisations.FirstOrDefault(Function(a) a.@holder = mText(vLine, "relatienummerHouder") AndAlso a.@authorised = mText(vLine, "relatienummerGemachtigde") AndAlso a.@type = mText(vLine, "typeMachtiging"))
                    If vAuthorisation IsNot Nothing Then vAuthorisation.@until = If(mText(vLine, "datumEinde"), MinLnvWSStore.mText(Date.Today))
                    vAnswer.Add(mElement("machtigingEindeResponse", mElement("relatienummerHouder", mText(vLine, "relatienummerHouder")), mElement("relatienummerGemachtigde", mText(vLine, "relatienummerGemachtigde")),
                                  mElement("datumIngang", mAttribute(vAuthorisation, "from")), mElement("datumEinde", mAttribute(vAuthorisation, "until")), mElement("typeMachtiging", mText(vLine, "typeMachtiging")),
                                  mResult(If(vAuthorisation Is Nothing, "IRD-00232", Nothing), If(vAuthorisation Is Nothing, "Machtiging niet gevonden", Nothing))))
                Next
                Return vAnswer
        End Select
        Throw New NotSupportedException(iOperation)
    End Function
End Class

''' <summary>MerkenWS: the tag types held, by order type and species.</summary>
Public Class MinLnvWSMerken
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("MerkenWS", "merken")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Dim vFound = pStore.pTagTypes.Where(Function(t) t.@order = mText(iRequest, "selTypeBestelling") AndAlso (mText(iRequest, "selDierSoort") Is Nothing OrElse t.@species = mText(iRequest, "selDierSoort"))).ToList()
        Dim vAnswer = New XElement("merktypenResponse", mResult(If(vFound.Any, Nothing, "IRD-00240"), If(vFound.Any, Nothing, "Geen merktypen")))
        For Each vType In vFound
            vAnswer.Add(mElement("merkentype", mElement("aantalLos", vType.@loose), mElement("aantalPerCollo", vType.@perpack), mElement("code", vType.@code), mElement("dierSoort", vType.@species),
                          mElement("codeFabrikant", vType.@factory), mElement("codeLeverancier", vType.@supplier), mElement("naamLeverancier", vType.@suppliername),
                          mElement("codeSoortMerk", vType.@kind), mElement("codeVormOormerk", vType.@shape), mElement("omschrijvingMerktype", vType.@description)))
        Next
        Return vAnswer
    End Function
End Class

''' <summary>ReferentieWS: every code list (domain) of the code file it is asked for, species, EU countries, hair colours.</summary>
Public Class MinLnvWSReferentie
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("ReferentieWS", "referentie")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Dim vDomain As XElement = Nothing
        Select Case iOperation
            Case "raadplegenDomeinen" : pStore.pDomains.TryGetValue(If(mText(iRequest, "selDomeincode"), ""), vDomain)
                Return New XElement("domeinenResponse", mElement("selDomeincode", mText(iRequest, "selDomeincode")), mCodes(vDomain, "domein", "code", "omschrijving"))
            Case "raadplegenDiersoorten" : pStore.pDomains.TryGetValue("diersoorten", vDomain)
                Return New XElement("diersoortenResponse", mCodes(vDomain, "diersoorten", "code", "naam"))
            Case "raadplegenEULanden" : pStore.pDomains.TryGetValue("eulanden", vDomain)
                Return New XElement("EUlandenResponse", mCodes(vDomain, "euLand", "code", "naam"))
            Case "raadplegenHaarkleuren" : pStore.pDomains.TryGetValue("haarkleuren", vDomain)
                Return New XElement("haarkleurenResponse", mCodes(vDomain, "haarkleur", "code", "omschrijving"))
        End Select
        Throw New NotSupportedException(iOperation)
    End Function

    Private Function mCodes(iDomain As XElement, iItem As String, iCode As String, iDescription As String) As IEnumerable(Of XElement)
        If iDomain Is Nothing Then Return {}
        Return iDomain.Elements("code").Select(Function(c) mElement(iItem, mElement(iCode, c.@value), mElement(iDescription, c.@description), mElement("datumIngang", c.@from),
                                                              mElement("datumEinde", c.@until), If(iItem = "domein" OrElse iItem = "haarkleur", mElement("dierSoort", c.@species), Nothing))).ToList()
    End Function
End Class

''' <summary>InfoverstrekkingWS: delivery addresses (the holder's holdings), information products, their orders.</summary>
Public Class MinLnvWSInfoverstrekking
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("InfoverstrekkingWS", "infoverstrekking")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Select Case iOperation
            Case "raadplegenOntvangstadressen"
                Dim vFound = pStore.pHoldings.Where(Function(h) h.@relation = mText(iRequest, "selRelatienummerHouder")).ToList()
                Return New XElement("raadplegenOntvangstadressenResponse",
                    vFound.Select(Function(h) mElement("ontvangstAdres", mElement("relatienummer", h.@relation), mElement("adresOmschrijving", h.@address), mElement("postCode", h.@zip),
                                                mElement("woonplaats", h.@city), mElement("adresType", h.@addresstype))),
                    mResult(If(vFound.Any, Nothing, "IRD-00250"), If(vFound.Any, Nothing, "Geen adressen")))
            Case "raadplegenInformatieproduct"
                Return New XElement("raadplegenInformatieproductResponse",
                    pStore.pProducts.Select(Function(p) mElement("raadpInfoProd", mElement("codeProduct", p.@code), mElement("productOmschrijving", p.@description), mElement("codeMedium", p.@medium),
                                                          mElement("codeWijzeVerzending", p.@shipping), mElement("voorgeschrevenFrequentie", p.@frequency))), mResult())
            Case "vastleggenAanvraagInformatieproduct"
                Dim vProduct = pStore.pProducts.FirstOrDefault(Function(p) p.@code = mText(iRequest, "codeProduct"))
                Dim vFrom = MinLnvWSStore.mDate(mText(iRequest, "datumIngang")), vUntil = MinLnvWSStore.mDate(mText(iRequest, "datumEinde"))
                Dim vError = If(vProduct Is Nothing, "IRD-00260", If(Not vFrom.HasValue OrElse Not vUntil.HasValue OrElse vUntil < vFrom, "IRD-00261", Nothing))
                Dim vOrder As MinLnvWSStore.Order = Nothing
                If vError Is Nothing Then
                    vOrder = New MinLnvWSStore.Order With {.pRequestNumber = pStore.mNextNumber(), .pRelation = mText(iRequest, "relatienummerHouder"), .pProduct = vProduct.@code,
                        .pMail = mText(iRequest, "emailAdres"), .pFrequency = mText(iRequest, "codeFrequentie"), .pFrom = vFrom.Value, .pUntil = vUntil.Value, .pCreated = Date.Now}
                    For Each vParameter In mElements(iRequest, "infoProdParametersRequest")
                        vOrder.pParameters(mText(vParameter, "parameterCode")) = mText(vParameter, "parameterWaarde")
                    Next
                    pStore.pOrders.Add(vOrder)
                End If
                Return New XElement("vastleggenAanvraagInformatieproductResponse",
                    mElements(iRequest, "infoProdParametersRequest").Select(Function(p) mElement("infoProdParametersResponse", mElement("parameterCode", mText(p, "parameterCode")),
                                                                                    mElement("parameterWaarde", mText(p, "parameterWaarde")), mElement("parmSuccesIndicator", "J"))).ToList(),
                    mElement("aanvraagnummer", vOrder?.pRequestNumber.ToString()), mElement("orderVolgnummer", If(vOrder Is Nothing, Nothing, "1")),
                    mResult(vError, If(vError Is Nothing, Nothing, "Aanvraag niet vastgelegd")))
            Case "raadplegenAanvraagInformatieproduct"
                Dim vFrom = MinLnvWSStore.mDate(mText(iRequest, "selDatumIngangAanvInfoProd")), vUntil = MinLnvWSStore.mDate(mText(iRequest, "selDatumEindeAanvInfoProd"))
                Dim vFound = pStore.pOrders.Where(Function(o) o.pRelation = mText(iRequest, "relatienummerHouder") AndAlso
                    (mText(iRequest, "selInformatieproductCode") Is Nothing OrElse o.pProduct = mText(iRequest, "selInformatieproductCode")) AndAlso
                    (Not vFrom.HasValue OrElse o.pUntil >= vFrom.Value) AndAlso (Not vUntil.HasValue OrElse o.pFrom <= vUntil.Value)).ToList()
                Return New XElement("raadplegenAanvraagInformatieproductResponse",
                    vFound.Select(Function(o) mElement("raadpAanvInfoProd", mElement("aanvraagnummer", o.pRequestNumber), mElement("informatieproductCode", o.pProduct),
                                                mElement("datumAanvraag", MinLnvWSStore.mText(o.pCreated.Date)), mElement("datumIngangAanvInfoProd", MinLnvWSStore.mText(o.pFrom)),
                                                mElement("datumEindeAanvInfoProd", MinLnvWSStore.mText(o.pUntil)), mElement("emailAdres", o.pMail),
                                                mElement("codeFrequentie", o.pFrequency), mElement("codeStatus", If(o.pUntil < Date.Today, "BE", "AC")))).ToList(),
                    mResult(If(vFound.Any, Nothing, "IRD-00262"), If(vFound.Any, Nothing, "Geen aanvragen")))
        End Select
        Throw New NotSupportedException(iOperation)
    End Function
End Class

''' <summary>MutatiesWS: the orders placed through InfoverstrekkingWS, by the time they were created.</summary>
Public Class MinLnvWSMutaties
    Inherits MinLnvWSHandler

    Public Sub New()
        MyBase.New("MutatiesWS", "mutaties")
    End Sub

    Protected Overrides Function mAnswer(iOperation As String, iRequest As XElement) As XElement
        Dim vFrom = MinLnvWSStore.mDate(mText(iRequest, "datumTijdBegin")), vUntil = MinLnvWSStore.mDate(mText(iRequest, "datumTijdEinde"))
        Dim vFound = pStore.pOrders.Where(Function(o) (Not vFrom.HasValue OrElse o.pCreated >= vFrom.Value) AndAlso (Not vUntil.HasValue OrElse o.pCreated <= vUntil.Value)).ToList()
        Return New XElement("raadplegenMutatieOrdersResponse",
            vFound.Select(Function(o) mElement("mutatieOrder", mElement("infoProdCode", o.pProduct), mElement("aanvraagnummer", o.pRequestNumber), mElement("orderVolgnummer", 1),
                                        mElement("aanmaakDatumTijd", o.pCreated.ToString("dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)),
                                        mElement("aantalVermeldingen", pStore.pNotifications.Where(Function(n) n.pRelation = o.pRelation AndAlso n.pEventDate >= o.pFrom AndAlso n.pEventDate <= o.pUntil).Count()))).ToList(),
            mResult(If(vFound.Any, Nothing, "IRD-00270"), If(vFound.Any, Nothing, "Geen orders")))
    End Function
End Class
