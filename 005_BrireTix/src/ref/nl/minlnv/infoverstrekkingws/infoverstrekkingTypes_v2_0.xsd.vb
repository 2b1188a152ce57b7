' Defines XmlSerializer data classes for an information-provision SOAP exchange: each query or
' registration has a request class, a response class derived from it, and item classes for
' repeated result rows. Because each response inherits its request, XmlSerializer writes the
' inherited request fields first and the response fields after them, so a response element carries
' the echoed request ahead of its results. XmlInclude on each base class lets the serializer
' handle the derived response where the base type is declared. Properties marked IsNullable:=True
' are written as xsi:nil elements when Nothing, while unmarked ones are left out. Dates are kept
' as strings and passed through unparsed.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.infoverstrekkingws

    ''' <summary>
    ''' XmlSerializer only handles derived types it has been told about, so without this XmlInclude
    ''' a raadpOrderParsResponseType held in a variable typed as this base class could not be
    ''' serialized; with it, the object is written with an xsi:type attribute naming the derived
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOrderParsResponseType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOrderParsRequestType

        ''' <summary>
        ''' None of these four properties carries IsNullable, so a property left as Nothing produces
        ''' no element at all; a caller must fill each one for it to be sent.
        ''' </summary>
        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        Public Property aanvraagnummer() As String
        Public Property orderVolgnummer() As String

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOrderParsResponseType
        Inherits raadpOrderParsRequestType

        ''' <summary>
        ''' Each array item becomes its own raadpOrderPars element directly under the response, with
        ''' no wrapper element; a Nothing array writes nothing, and on reading, an absent element
        ''' leaves the property Nothing rather than an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpOrderPars")>
        Public Property raadpOrderPars() As raadpOrderParsType()
        ''' <summary>
        ''' Element order follows declaration order after the four inherited request fields, so this
        ''' result status is written after the row list.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType

    End Class

    ''' <summary>
    ''' One order row in an order query result; every field is nillable, so each row always shows
    ''' all six elements, with an empty xsi:nil="true" element for any value left as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOrdersType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderVolgnummer() As String
        ''' <summary>
        ''' Dates are plain strings: whatever text arrives is kept as is, with no format check or
        ''' conversion in either direction.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderAanvraagDatum() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderLeveringsDatum() As String
        ''' <summary>
        ''' The nullable Double keeps a missing price apart from a zero price: Nothing is written as
        ''' a nil element, while 0 is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderPrijs() As Double?
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderStatus() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderStatusToelichting() As String

    End Class

    ''' <summary>
    ''' Same request/response pairing as the order-parameter query but without orderVolgnummer; the
    ''' XmlInclude again lets the derived response be serialized through this base type.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOrdersResponseType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOrdersRequestType

        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        Public Property aanvraagnummer() As String

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOrdersResponseType
        Inherits raadpOrdersRequestType

        ''' <summary>
        ''' Repeated raadpOrders elements without a wrapper, each read into one raadpOrdersType row;
        ''' zero matching orders leaves the property Nothing after reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpOrders")>
        Public Property raadpOrders() As raadpOrdersType()
        ''' <summary>
        ''' Written last, after the inherited requestID, relatienummerHouder and aanvraagnummer and
        ''' after the order rows.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType

    End Class

    ''' <summary>
    ''' One row of the application query result; all sixteen fields are nillable strings, so every
    ''' row carries every element, with nil for an empty value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpAanvInfoProdType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property aanvraagnummer() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property informatieproductCode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property datumAanvraag() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property datumIngangAanvInfoProd() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property datumEindeAanvInfoProd() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property adres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property postCode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property plaatsnaam() As String
        ''' <summary>
        ''' The three e-mail addresses are separate fixed fields rather than an array, so this shape
        ''' holds at most three addresses per row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres2() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres3() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property productOmschrijving() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeMedium() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeWijzeVerzending() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeFrequentie() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeStatus() As String

    End Class

    ''' <summary>
    ''' A free code/value pair used as an extra selection criterion; both parts are strings and are
    ''' not checked here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadplegenAanvInfoProdParsType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selParameterCode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selParameterWaarde() As String

    End Class

    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpAanvInfoProdResponseType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpAanvInfoProdRequestType

        ''' <summary>
        ''' requestID and relatienummerHouder are left out when Nothing, whereas the sel fields
        ''' below are always written, as nil when Nothing.
        ''' </summary>
        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selAanvraagnummer() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selDatumIngangAanvInfoProd() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selDatumEindeAanvInfoProd() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selInformatieproductCode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selCodeFrequentie() As String
        ''' <summary>
        ''' Any number of extra code/value selection pairs, each as its own
        ''' raadplegenAanvInfoProdPars element after the fixed selection fields; a Nothing array
        ''' adds none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadplegenAanvInfoProdPars")>
        Public Property raadplegenAanvInfoProdPars() As raadplegenAanvInfoProdParsType()

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpAanvInfoProdResponseType
        Inherits raadpAanvInfoProdRequestType

        ''' <summary>
        ''' The result rows follow all inherited selection fields, so the response echoes the full
        ''' selection before the matching applications.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("raadpAanvInfoProd")>
        Public Property raadpAanvInfoProd() As raadpAanvInfoProdType()
        Public Property verwerkingsresultaat() As verwerkingsresultaatType

    End Class

    ''' <summary>
    ''' One delivery address row in the address query result; all five fields are nillable, so each
    ''' row always lists every element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class ontvangstAdresType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property relatienummer() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property adresOmschrijving() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property postCode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property woonplaats() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property adresType() As String

    End Class

    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOntvangstAdressenResponseType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOntvangstAdressenRequestType

        Public Property requestID() As String
        ''' <summary>
        ''' The holder number here is named selRelatienummerHouder, so its element name differs from
        ''' the relatienummerHouder used by the other requests in this file.
        ''' </summary>
        Public Property selRelatienummerHouder() As String

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpOntvangstAdressenResponseType
        Inherits raadpOntvangstAdressenRequestType

        <System.Xml.Serialization.XmlElementAttribute("ontvangstAdres")>
        Public Property ontvangstAdres() As ontvangstAdresType()
        Public Property verwerkingsresultaat() As verwerkingsresultaatType

    End Class

    ''' <summary>
    ''' Placed in the algemeen_v2_0 namespace rather than infoverstrekking_v2_0, so its
    ''' codeDiersoort element is qualified with that namespace even when nested inside an
    ''' infoverstrekking element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>
    Public Class nietgeldigvoorType

        ''' <summary>
        ''' The nullable Integer separates an absent code from 0: Nothing is written as a nil
        ''' element, 0 as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeDiersoort() As Integer?

    End Class

    ''' <summary>
    ''' One product row in the product query result; the five strings are nillable and are followed
    ''' by any number of nietgeldigvoor entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpInfoProdType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeProduct() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property productOmschrijving() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeMedium() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeWijzeVerzending() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property voorgeschrevenFrequentie() As String
        ''' <summary>
        ''' Repeated nietgeldigvoor elements without a wrapper; a product with none has no such
        ''' elements, and the property then reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nietgeldigvoor")>
        Public Property nietgeldigvoor() As nietgeldigvoorType()

    End Class

    ''' <summary>
    ''' Same shape and namespace as nietgeldigvoorType but a separate class, so its XML type name
    ''' differs and the two are not interchangeable in the serializer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>
    Public Class geldigVoorType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeDiersoort() As Integer?

    End Class

    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpInfoProdResponseType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpInfoProdRequestType

        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        ''' <summary>
        ''' Any number of geldigVoor elements sent after the holder number; a Nothing array sends
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("geldigVoor")>
        Public Property geldigVoor() As geldigVoorType()

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class raadpInfoProdResponseType
        Inherits raadpInfoProdRequestType

        <System.Xml.Serialization.XmlElementAttribute("raadpInfoProd")>
        Public Property raadpInfoProd() As raadpInfoProdType()
        ''' <summary>
        ''' Written after the inherited request fields and the product rows.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType

    End Class

    ''' <summary>
    ''' One remark in a registration response, in the algemeen_v2_0 namespace; all three parts are
    ''' nillable strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>
    Public Class opmerkingenType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property soortOpmerking() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property codeOpmerking() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property tekstOpmerking() As String

    End Class

    ''' <summary>
    ''' Base for both the registration request and response; the two XmlInclude attributes let the
    ''' serializer accept either subclass where this type is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(vastlAanvInfoProdResponseType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastlAanvInfoProdRequestType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class vastlAanvInfoProdType

        ''' <summary>
        ''' requestID through codeFrequentie, except datumEinde, are dropped when Nothing;
        ''' datumEinde and the fields after codeFrequentie are written as nil instead.
        ''' </summary>
        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        Public Property actie() As String
        Public Property codeProduct() As String
        ''' <summary>
        ''' Start and end dates are free strings with no ordering check between them here.
        ''' </summary>
        Public Property datumIngang() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property datumEinde() As String
        Public Property codeFrequentie() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property typeAdres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property relatienrGeadresseerde() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres2() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres3() As String
        ''' <summary>
        ''' selAanvraagnummer sits in the base class, so it is sent in the request and also echoed
        ''' in the response ahead of the response-only fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selAanvraagnummer() As String

    End Class

    ''' <summary>
    ''' The response carries all thirteen inherited fields first, then the parameter results,
    ''' numbers, status and remarks in declaration order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class vastlAanvInfoProdResponseType
        Inherits vastlAanvInfoProdType

        ''' <summary>
        ''' One entry per parameter result, each a repeated infoProdParametersResponse element with
        ''' no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoProdParametersResponse")>
        Public Property infoProdParametersResponse() As infoProdParametersResponseType()
        ''' <summary>
        ''' Distinct from the inherited selAanvraagnummer; both can appear in one response, the
        ''' inherited one earlier in the element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property aanvraagnummer() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderVolgnummer() As String
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
        ''' <summary>
        ''' Any number of remarks, each as its own opmerkingen element at the very end of the
        ''' response; Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("opmerkingen")>
        Public Property opmerkingen() As opmerkingenType()

    End Class

    ''' <summary>
    ''' Adds four result fields after the inherited parameter fields, so one element reports both
    ''' the parameter and its outcome.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v2_0")>
    Public Class infoProdParametersResponseType
        Inherits infoProdParametersRequestType

        ''' <summary>
        ''' Error code, message, error-kind indicator and success indicator are all nillable
        ''' strings, so each appears as nil when not set and none is interpreted here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmFoutcode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmFoutmelding() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmSoortFoutIndicator() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmSuccesIndicator() As String

    End Class
End Namespace
