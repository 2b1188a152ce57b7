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
                Dim vHolding = pStore.mHolding(V(iRequest, "selMeldingeenheid"))
                If vHolding Is Nothing Then Return New XElement("rdplnMEUBNWaarvoorGemachtigdResponse", R("IRD-00212", "Meldingeenheid niet gevonden"))
                Return New XElement("rdplnMEUBNWaarvoorGemachtigdResponse", R(),
                    E("meldingeenheidgegevens", E("MEnummer", vHolding.@ubn), E("adresOmsME", vHolding.@address), E("postcodeME", vHolding.@zip),
                      E("plaatsnaamME", vHolding.@city), E("typeBedrijfsvestiging", vHolding.@type), E("relatienummerHouder", vHolding.@relation),
                      E("naamHouder", vHolding.@name)))
            Case "rdplnMachtigingen"
                Dim vRole = If(V(iRequest, "machtigerGemachtigdeInd") = "G", "authorised", "holder")
                Dim vFound = pStore.pAuthorisations.Where(Function(a) a.Attribute(vRole).Value = V(iRequest, "relatienummer") AndAlso
                    (V(iRequest, "historieIndicator") = "J" OrElse Not MinLnvWSStore.mDate(a.@until).HasValue OrElse MinLnvWSStore.mDate(a.@until).Value >= Date.Today)).ToList()
                Dim vAnswer = New XElement("rdplnMachtigingenResponse", R(If(vFound.Any, Nothing, "IRD-00212"), If(vFound.Any, Nothing, "Geen machtigingen")))
                For Each vAuthorisation In vFound
                    Dim vHolding = pStore.pHoldings.FirstOrDefault(Function(h) h.@relation = vAuthorisation.@holder)
                    vAnswer.Add(E("machtiginggegevens", E("relatienummerHouder", vAuthorisation.@holder), E("relatienummerGemachtigde", vAuthorisation.@authorised),
                                  E("naam", A(vHolding, "name")), E("adresOms", A(vHolding, "address")), E("postcodeOms", A(vHolding, "zip")), E("plaatsnaam", A(vHolding, "city")),
                                  E("typeMachtiging", vAuthorisation.@type), E("beginDatum", vAuthorisation.@from), E("eindDatum", vAuthorisation.@until)))
                Next
                Return vAnswer
            Case "vastleggenMachtigingen"
                Dim vAnswer = New XElement("vastleggenMachtigingenResponse")
                For Each vLine In L(iRequest, "machtiging")
                    Dim vHolding = pStore.pHoldings.FirstOrDefault(Function(h) h.@relation = V(vLine, "relatienummerHouder") AndAlso h.@zip = V(vLine, "postcode"))
                    Dim vError = If(vHolding Is Nothing, "IRD-00230", If(V(vLine, "verklaringIndicator") <> "J" OrElse Not MinLnvWSStore.mDate(V(vLine, "datumIngang")).HasValue, "IRD-00231", Nothing))
                    If vError Is Nothing Then
                        pStore.pAuthorisations.Add(New XElement("authorisation", New XAttribute("holder", V(vLine, "relatienummerHouder")), New XAttribute("authorised", V(vLine, "relatienummerGemachtigde")),
                            New XAttribute("type", If(V(vLine, "typeMachtiging"), "")), New XAttribute("from", V(vLine, "datumIngang")), New XAttribute("until", If(V(vLine, "datumEinde"), ""))))
                    End If
                    vAnswer.Add(E("machtigingenResponse", E("relatienummerHouder", V(vLine, "relatienummerHouder")), E("relatienummerGemachtigde", V(vLine, "relatienummerGemachtigde")),
                                  E("datumIngang", V(vLine, "datumIngang")), E("datumEinde", V(vLine, "datumEinde")), E("typeMachtiging", V(vLine, "typeMachtiging")),
                                  R(vError, If(vError Is Nothing, Nothing, "Machtiging niet vastgelegd"))))
                Next
                Return vAnswer
            Case "beeindigenMachtigingen"
                Dim vAnswer = New XElement("beeindigenMachtigingenResponse")
                For Each vLine In L(iRequest, "machtigingEinde")
                    Dim vAuthorisation = pStore.pAuthorisations.FirstOrDefault(Function(a) a.@holder = V(vLine, "relatienummerHouder") AndAlso a.@authorised = V(vLine, "relatienummerGemachtigde") AndAlso a.@type = V(vLine, "typeMachtiging"))
                    If vAuthorisation IsNot Nothing Then vAuthorisation.@until = If(V(vLine, "datumEinde"), MinLnvWSStore.mText(Date.Today))
                    vAnswer.Add(E("machtigingEindeResponse", E("relatienummerHouder", V(vLine, "relatienummerHouder")), E("relatienummerGemachtigde", V(vLine, "relatienummerGemachtigde")),
                                  E("datumIngang", A(vAuthorisation, "from")), E("datumEinde", A(vAuthorisation, "until")), E("typeMachtiging", V(vLine, "typeMachtiging")),
                                  R(If(vAuthorisation Is Nothing, "IRD-00232", Nothing), If(vAuthorisation Is Nothing, "Machtiging niet gevonden", Nothing))))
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
        Dim vFound = pStore.pTagTypes.Where(Function(t) t.@order = V(iRequest, "selTypeBestelling") AndAlso (V(iRequest, "selDierSoort") Is Nothing OrElse t.@species = V(iRequest, "selDierSoort"))).ToList()
        Dim vAnswer = New XElement("merktypenResponse", R(If(vFound.Any, Nothing, "IRD-00240"), If(vFound.Any, Nothing, "Geen merktypen")))
        For Each vType In vFound
            vAnswer.Add(E("merkentype", E("aantalLos", vType.@loose), E("aantalPerCollo", vType.@perpack), E("code", vType.@code), E("dierSoort", vType.@species),
                          E("codeFabrikant", vType.@factory), E("codeLeverancier", vType.@supplier), E("naamLeverancier", vType.@suppliername),
                          E("codeSoortMerk", vType.@kind), E("codeVormOormerk", vType.@shape), E("omschrijvingMerktype", vType.@description)))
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
            Case "raadplegenDomeinen" : pStore.pDomains.TryGetValue(If(V(iRequest, "selDomeincode"), ""), vDomain)
                Return New XElement("domeinenResponse", E("selDomeincode", V(iRequest, "selDomeincode")), mCodes(vDomain, "domein", "code", "omschrijving"))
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
        Return iDomain.Elements("code").Select(Function(c) E(iItem, E(iCode, c.@value), E(iDescription, c.@description), E("datumIngang", c.@from),
                                                              E("datumEinde", c.@until), If(iItem = "domein" OrElse iItem = "haarkleur", E("dierSoort", c.@species), Nothing))).ToList()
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
                Dim vFound = pStore.pHoldings.Where(Function(h) h.@relation = V(iRequest, "selRelatienummerHouder")).ToList()
                Return New XElement("raadplegenOntvangstadressenResponse",
                    vFound.Select(Function(h) E("ontvangstAdres", E("relatienummer", h.@relation), E("adresOmschrijving", h.@address), E("postCode", h.@zip),
                                                E("woonplaats", h.@city), E("adresType", h.@addresstype))),
                    R(If(vFound.Any, Nothing, "IRD-00250"), If(vFound.Any, Nothing, "Geen adressen")))
            Case "raadplegenInformatieproduct"
                Return New XElement("raadplegenInformatieproductResponse",
                    pStore.pProducts.Select(Function(p) E("raadpInfoProd", E("codeProduct", p.@code), E("productOmschrijving", p.@description), E("codeMedium", p.@medium),
                                                          E("codeWijzeVerzending", p.@shipping), E("voorgeschrevenFrequentie", p.@frequency))), R())
            Case "vastleggenAanvraagInformatieproduct"
                Dim vProduct = pStore.pProducts.FirstOrDefault(Function(p) p.@code = V(iRequest, "codeProduct"))
                Dim vFrom = MinLnvWSStore.mDate(V(iRequest, "datumIngang")), vUntil = MinLnvWSStore.mDate(V(iRequest, "datumEinde"))
                Dim vError = If(vProduct Is Nothing, "IRD-00260", If(Not vFrom.HasValue OrElse Not vUntil.HasValue OrElse vUntil < vFrom, "IRD-00261", Nothing))
                Dim vOrder As MinLnvWSStore.Order = Nothing
                If vError Is Nothing Then
                    vOrder = New MinLnvWSStore.Order With {.pRequestNumber = pStore.mNextNumber(), .pRelation = V(iRequest, "relatienummerHouder"), .pProduct = vProduct.@code,
                        .pMail = V(iRequest, "emailAdres"), .pFrequency = V(iRequest, "codeFrequentie"), .pFrom = vFrom.Value, .pUntil = vUntil.Value, .pCreated = Date.Now}
                    For Each vParameter In L(iRequest, "infoProdParametersRequest")
                        vOrder.pParameters(V(vParameter, "parameterCode")) = V(vParameter, "parameterWaarde")
                    Next
                    pStore.pOrders.Add(vOrder)
                End If
                Return New XElement("vastleggenAanvraagInformatieproductResponse",
                    L(iRequest, "infoProdParametersRequest").Select(Function(p) E("infoProdParametersResponse", E("parameterCode", V(p, "parameterCode")),
                                                                                    E("parameterWaarde", V(p, "parameterWaarde")), E("parmSuccesIndicator", "J"))).ToList(),
                    E("aanvraagnummer", vOrder?.pRequestNumber.ToString()), E("orderVolgnummer", If(vOrder Is Nothing, Nothing, "1")),
                    R(vError, If(vError Is Nothing, Nothing, "Aanvraag niet vastgelegd")))
            Case "raadplegenAanvraagInformatieproduct"
                Dim vFrom = MinLnvWSStore.mDate(V(iRequest, "selDatumIngangAanvInfoProd")), vUntil = MinLnvWSStore.mDate(V(iRequest, "selDatumEindeAanvInfoProd"))
                Dim vFound = pStore.pOrders.Where(Function(o) o.pRelation = V(iRequest, "relatienummerHouder") AndAlso
                    (V(iRequest, "selInformatieproductCode") Is Nothing OrElse o.pProduct = V(iRequest, "selInformatieproductCode")) AndAlso
                    (Not vFrom.HasValue OrElse o.pUntil >= vFrom.Value) AndAlso (Not vUntil.HasValue OrElse o.pFrom <= vUntil.Value)).ToList()
                Return New XElement("raadplegenAanvraagInformatieproductResponse",
                    vFound.Select(Function(o) E("raadpAanvInfoProd", E("aanvraagnummer", o.pRequestNumber), E("informatieproductCode", o.pProduct),
                                                E("datumAanvraag", MinLnvWSStore.mText(o.pCreated.Date)), E("datumIngangAanvInfoProd", MinLnvWSStore.mText(o.pFrom)),
                                                E("datumEindeAanvInfoProd", MinLnvWSStore.mText(o.pUntil)), E("emailAdres", o.pMail),
                                                E("codeFrequentie", o.pFrequency), E("codeStatus", If(o.pUntil < Date.Today, "BE", "AC")))).ToList(),
                    R(If(vFound.Any, Nothing, "IRD-00262"), If(vFound.Any, Nothing, "Geen aanvragen")))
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
        Dim vFrom = MinLnvWSStore.mDate(V(iRequest, "datumTijdBegin")), vUntil = MinLnvWSStore.mDate(V(iRequest, "datumTijdEinde"))
        Dim vFound = pStore.pOrders.Where(Function(o) (Not vFrom.HasValue OrElse o.pCreated >= vFrom.Value) AndAlso (Not vUntil.HasValue OrElse o.pCreated <= vUntil.Value)).ToList()
        Return New XElement("raadplegenMutatieOrdersResponse",
            vFound.Select(Function(o) E("mutatieOrder", E("infoProdCode", o.pProduct), E("aanvraagnummer", o.pRequestNumber), E("orderVolgnummer", 1),
                                        E("aanmaakDatumTijd", o.pCreated.ToString("dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)),
                                        E("aantalVermeldingen", pStore.pNotifications.Where(Function(n) n.pRelation = o.pRelation AndAlso n.pEventDate >= o.pFrom AndAlso n.pEventDate <= o.pUntil).Count()))).ToList(),
            R(If(vFound.Any, Nothing, "IRD-00270"), If(vFound.Any, Nothing, "Geen orders")))
    End Function
End Class
