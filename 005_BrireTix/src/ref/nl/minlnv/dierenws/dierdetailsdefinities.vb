' Declares the XML message types for a single animal-details lookup: a request type filled with
' selection values and include options, a response type that derives from it and adds the
' processing result plus repeating detail lists, and the element types those lists hold. The types
' carry no logic; every property reads or writes a private backing field, and XmlSerializer drives
' all behavior through the attributes. A caller fills a dierDetailsRequestType, serializes it, and
' deserializes the reply into dierDetailsResponseType, whose verwerkingsresultaat uses the
' general-definitions namespace while the types here use the dieren namespace. Optional values
' follow three patterns: nil-able elements, elements omitted when Nothing, and Specified flags.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dierenws

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlInclude(GetType(dierDetailsResponseType))>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierDetailsRequestType
        ''' <summary>
        ''' Request body. The XmlInclude on this class registers the derived response type, so a
        ''' serializer built for dierDetailsRequestType can also read or write a
        ''' dierDetailsResponseType instance, marking it with xsi:type in the XML.
        ''' </summary>
        Private requestIDField As String

        ''' <summary>
        ''' The sel-prefixed members are all strings except selDierSoort, and they are sent exactly
        ''' as given, with no trimming, padding or format check in this class.
        ''' </summary>
        Private selRelatienummerHouderField As String

        Private selMeldingeenheidField As String

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Nullable so that the absence of a value is distinct from 0; together with IsNullable on
        ''' its property, Nothing is written as an xsi:nil element rather than dropped.
        ''' </summary>
        Private selDierSoortField As System.Nullable(Of Integer)

        Private selNummerGezondheidscertificaatField As String

        ''' <summary>
        ''' The ind-prefixed members are strings, not Booleans, so whatever flag text the caller
        ''' sets is sent verbatim; indBuitenlandseVerblijven, indPaspoorten and indAndereDatabases
        ''' lack IsNullable and are simply left out when Nothing.
        ''' </summary>
        Private indVerblijfplaatsenField As String

        Private indBuitenlandseVerblijvenField As String

        Private indVlaggenField As String

        Private indNakomelingenField As String

        Private indPaspoortenField As String

        Private indAndereDatabasesField As String

        Private indExportwaardigheidField As String

        Private selCodeExportwaardigheidField As String

        ''' <summary>
        ''' A plain Integer cannot be Nothing and defaults to 0; whether it is written at all
        ''' depends on aantalFieldSpecified, not on its value.
        ''' </summary>
        Private aantalField As Integer

        Private aantalFieldSpecified As Boolean

        ''' <summary>
        ''' With no XmlElement attribute, a Nothing requestID produces no element at all, unlike the
        ''' IsNullable properties that follow.
        ''' </summary>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write Nothing as an empty element carrying
        ''' xsi:nil="true", so the element is present in the output either way; on reading, such an
        ''' element comes back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set(ByVal value As String)
                Me.selRelatienummerHouderField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selMeldingeenheid() As String
            Get
                Return Me.selMeldingeenheidField
            End Get
            Set(ByVal value As String)
                Me.selMeldingeenheidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: setting 3 writes &lt;selDierSoort&gt;3&lt;/selDierSoort&gt;, while leaving it
        ''' Nothing writes the element with xsi:nil, because the type is Nullable and the attribute
        ''' allows nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.selDierSoortField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.selDierSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' No IsNullable here, so Nothing omits this element entirely; an empty string, by
        ''' contrast, still writes an empty element.
        ''' </summary>
        Public Property selNummerGezondheidscertificaat() As String
            Get
                Return Me.selNummerGezondheidscertificaatField
            End Get
            Set(ByVal value As String)
                Me.selNummerGezondheidscertificaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indVerblijfplaatsen() As String
            Get
                Return Me.indVerblijfplaatsenField
            End Get
            Set(ByVal value As String)
                Me.indVerblijfplaatsenField = value
            End Set
        End Property

        ''' <summary>
        ''' Omitted from the XML when Nothing, the same as selNummerGezondheidscertificaat.
        ''' </summary>
        Public Property indBuitenlandseVerblijven() As String
            Get
                Return Me.indBuitenlandseVerblijvenField
            End Get
            Set(ByVal value As String)
                Me.indBuitenlandseVerblijvenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indVlaggen() As String
            Get
                Return Me.indVlaggenField
            End Get
            Set(ByVal value As String)
                Me.indVlaggenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indNakomelingen() As String
            Get
                Return Me.indNakomelingenField
            End Get
            Set(ByVal value As String)
                Me.indNakomelingenField = value
            End Set
        End Property

        ''' <summary>
        ''' No IsNullable, so Nothing drops the element from the request.
        ''' </summary>
        Public Property indPaspoorten() As String
            Get
                Return Me.indPaspoortenField
            End Get
            Set(ByVal value As String)
                Me.indPaspoortenField = value
            End Set
        End Property

        Public Property indAndereDatabases() As String
            Get
                Return Me.indAndereDatabasesField
            End Get
            Set(ByVal value As String)
                Me.indAndereDatabasesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indExportwaardigheid() As String
            Get
                Return Me.indExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.indExportwaardigheidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selCodeExportwaardigheid() As String
            Get
                Return Me.selCodeExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.selCodeExportwaardigheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized only when aantalSpecified is True. Example: aantal = 5 with aantalSpecified
        ''' left False sends no aantal element, so setting a count here must be paired with setting
        ''' the flag.
        ''' </summary>
        Public Property aantal() As Integer
            Get
                Return Me.aantalField
            End Get
            Set(ByVal value As Integer)
                Me.aantalField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer's Specified convention: XmlIgnore keeps this flag itself out of the XML,
        ''' the serializer reads it to decide whether to emit aantal, and sets it to True when an
        ''' aantal element is present during deserialization. After reading, False means the count
        ''' was absent, not that it was 0.
        ''' </summary>
        <XmlIgnore()> _
        Public Property aantalSpecified() As Boolean
            Get
                Return Me.aantalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aantalFieldSpecified = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")>
    Partial Public Class dierDetailsResponseType
        Inherits dierDetailsRequestType

        ''' <summary>
        ''' Response body. Because it inherits dierDetailsRequestType, it also carries every
        ''' selection and include member of the request, and XmlSerializer writes those inherited
        ''' elements before the ones declared here. One processing result and one detail record are
        ''' followed by arrays for each repeating section.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private dierDetailsField As dierDetailsType

        ''' <summary>
        ''' The array fields stay Nothing until assigned; a Nothing array writes no elements at all.
        ''' </summary>
        Private dierDetailsVerblijfplaatsenField() As dierDetailsVerblijfplaatsenType

        Private dierBuitenlandseVerblijvenField() As dierBuitenlandseVerblijvenType

        Private dierVlaggenField() As dierDetailsVlaggenType

        Private dierNakomelingenField() As dierDetailsNakomelingenType

        Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType

        Private paspoortGegevensField() As paspoortGegevensType

        Private overigeDierenField() As overigeDierenType

        ''' <summary>
        ''' Its type is declared under the general-definitions namespace, so its child elements are
        ''' qualified differently from the dieren elements around it.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(ByVal value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        ''' <summary>
        ''' A single record rather than an array, and without IsNullable, so Nothing means the
        ''' element is omitted on write.
        ''' </summary>
        Public Property dierDetails() As ref.nl.minlnv.dierenws.dierDetailsType
            Get
                Return Me.dierDetailsField
            End Get
            Set(ByVal value As ref.nl.minlnv.dierenws.dierDetailsType)
                Me.dierDetailsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes each item a separate sibling element named
        ''' dierDetailsVerblijfplaatsen, with no wrapping container. Example: an array of two
        ''' entries produces two consecutive dierDetailsVerblijfplaatsen elements, and reading those
        ''' back builds a two-item array.
        ''' </summary>
        <XmlElement("dierDetailsVerblijfplaatsen")>
        Public Property dierDetailsVerblijfplaatsen() As dierDetailsVerblijfplaatsenType()
            Get
                Return Me.dierDetailsVerblijfplaatsenField
            End Get
            Set(ByVal value As dierDetailsVerblijfplaatsenType())
                Me.dierDetailsVerblijfplaatsenField = value
            End Set
        End Property

        ''' <summary>
        ''' Same flat-array mapping: each array item becomes one dierBuitenlandseVerblijven element.
        ''' </summary>
        <XmlElement("dierBuitenlandseVerblijven")>
        Public Property dierBuitenlandseVerblijven() As dierBuitenlandseVerblijvenType()
            Get
                Return Me.dierBuitenlandseVerblijvenField
            End Get
            Set(ByVal value As dierBuitenlandseVerblijvenType())
                Me.dierBuitenlandseVerblijvenField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat array whose element name dierVlaggen differs from the item type name
        ''' dierDetailsVlaggenType; only the XmlElement name appears in the XML.
        ''' </summary>
        <XmlElement("dierVlaggen")>
        Public Property dierVlaggen() As dierDetailsVlaggenType()
            Get
                Return Me.dierVlaggenField
            End Get
            Set(ByVal value As dierDetailsVlaggenType())
                Me.dierVlaggenField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat array of dierDetailsNakomelingenType items, written as one dierNakomelingen element
        ''' each.
        ''' </summary>
        <XmlElement("dierNakomelingen")>
        Public Property dierNakomelingen() As dierDetailsNakomelingenType()
            Get
                Return Me.dierNakomelingenField
            End Get
            Set(ByVal value As dierDetailsNakomelingenType())
                Me.dierNakomelingenField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat array; each entry pairs codeExportwaardigheid with a maatregelCode.
        ''' </summary>
        <XmlElement("opmerkingenExportwaardigheid")>
        Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
            Get
                Return Me.opmerkingenExportwaardigheidField
            End Get
            Set(ByVal value As dierOpmerkingenExportwaardigheidType())
                Me.opmerkingenExportwaardigheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat array of paspoortGegevens elements, each holding a code, description and value
        ''' triple.
        ''' </summary>
        <XmlElement("paspoortGegevens")>
        Public Property paspoortGegevens() As paspoortGegevensType()
            Get
                Return Me.paspoortGegevensField
            End Get
            Set(ByVal value As paspoortGegevensType())
                Me.paspoortGegevensField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat array of overigeDieren elements holding overigeDierenType items.
        ''' </summary>
        <XmlElement("overigeDieren")>
        Public Property overigeDieren() As ref.nl.minlnv.dierenws.overigeDierenType()
            Get
                Return Me.overigeDierenField
            End Get
            Set(ByVal value As ref.nl.minlnv.dierenws.overigeDierenType())
                Me.overigeDierenField = value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")>
    Partial Public Class dierDetailsType

        ''' <summary>
        ''' Detail record of one animal. Every value is a String or a nullable Integer copied to and
        ''' from the XML without conversion.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Nullable with IsNullable, so a missing species value is written as xsi:nil rather than
        ''' as 0.
        ''' </summary>
        Private dierSoortField As System.Nullable(Of Integer)

        Private dierCategorieField As String

        ''' <summary>
        ''' geboorteDatum and the other date members are Strings, not Date, so no parsing or
        ''' validation happens during serialization and the text keeps whatever form the service
        ''' sends.
        ''' </summary>
        Private geboorteDatumField As String

        Private importDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierOorspronkelijkeIdentificatieField As String

        Private dierHerkomstLandcodeField As String

        Private dierOorsprongLandcodeField As String

        Private dierKalfdatumField As String

        Private dierPremiestatusField As String

        Private dierEinddatumField As String

        Private dierRedenEindeField As String

        ''' <summary>
        ''' The moeder members repeat the animal's own identification and description fields one
        ''' level down, as flat strings rather than a nested object.
        ''' </summary>
        Private moederLandcodeField As String

        Private moederLevensnummerField As String

        Private moederWerknummerField As String

        Private moederGeboorteDatumField As String

        Private moederGeslachtField As String

        Private moederHaarkleurField As String

        ''' <summary>
        ''' These two counts use the Specified pattern: each Integer is emitted only when its
        ''' Specified flag is True, and after reading a reply a False flag means the element was
        ''' absent.
        ''' </summary>
        Private aantalEnkelExportwaardigheidField As Integer

        Private aantalEnkelExportwaardigheidFieldSpecified As Boolean

        Private aantalDubbelExportwaardigheidField As Integer

        Private aantalDubbelExportwaardigheidFieldSpecified As Boolean

        ''' <summary>
        ''' brondatabase lacks IsNullable, so it is omitted when Nothing.
        ''' </summary>
        Private brondatabaseField As String

        ''' <summary>
        ''' The Alias, Tijdelijk and Vervangen groups each repeat the landcode, levensnummer and
        ''' werknummer triple of the main identification, and all nine are nil-able.
        ''' </summary>
        Private dierAliasLandcodeField As String

        Private dierAliasLevensnummerField As String

        Private dierAliasWerknummerField As String

        Private dierTijdelijkLandcodeField As String

        Private dierTijdelijkLevensnummerField As String

        Private dierTijdelijkWerknummerField As String

        Private dierVervangenLandcodeField As String

        Private dierVervangenLevensnummerField As String

        Private dierVervangenWerknummerField As String

        Private datumLaatsteMutatieDierkenmerkenField As String

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.dierSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "integer" maps to xsd:integer, which XmlSerializer binds to a String property;
        ''' the digits stay as text, so any arithmetic on this value requires explicit parsing by
        ''' the caller.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True, DataType:="integer")>
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set(ByVal value As String)
                Me.dierCategorieField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set(ByVal value As String)
                Me.geboorteDatumField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property importDatum() As String
            Get
                Return Me.importDatumField
            End Get
            Set(ByVal value As String)
                Me.importDatumField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set(ByVal value As String)
                Me.dierHaarkleurField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set(ByVal value As String)
                Me.dierGeslachtField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property dierOorspronkelijkeIdentificatie() As String
            Get
                Return Me.dierOorspronkelijkeIdentificatieField
            End Get
            Set(ByVal value As String)
                Me.dierOorspronkelijkeIdentificatieField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierHerkomstLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierOorsprongLandcode() As String
            Get
                Return Me.dierOorsprongLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierOorsprongLandcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the surrounding dates, this one has no IsNullable and is dropped from the XML
        ''' when Nothing.
        ''' </summary>
        Public Property dierKalfdatum() As String
            Get
                Return Me.dierKalfdatumField
            End Get
            Set(ByVal value As String)
                Me.dierKalfdatumField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierPremiestatus() As String
            Get
                Return Me.dierPremiestatusField
            End Get
            Set(ByVal value As String)
                Me.dierPremiestatusField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierEinddatum() As String
            Get
                Return Me.dierEinddatumField
            End Get
            Set(ByVal value As String)
                Me.dierEinddatumField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierRedenEinde() As String
            Get
                Return Me.dierRedenEindeField
            End Get
            Set(ByVal value As String)
                Me.dierRedenEindeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set(ByVal value As String)
                Me.moederLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.moederLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederWerknummer() As String
            Get
                Return Me.moederWerknummerField
            End Get
            Set(ByVal value As String)
                Me.moederWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederGeboorteDatum() As String
            Get
                Return Me.moederGeboorteDatumField
            End Get
            Set(ByVal value As String)
                Me.moederGeboorteDatumField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederGeslacht() As String
            Get
                Return Me.moederGeslachtField
            End Get
            Set(ByVal value As String)
                Me.moederGeslachtField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property moederHaarkleur() As String
            Get
                Return Me.moederHaarkleurField
            End Get
            Set(ByVal value As String)
                Me.moederHaarkleurField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: aantalEnkelExportwaardigheid = 2 is only written if
        ''' aantalEnkelExportwaardigheidSpecified is also set to True.
        ''' </summary>
        Public Property aantalEnkelExportwaardigheid() As Integer
            Get
                Return Me.aantalEnkelExportwaardigheidField
            End Get
            Set(ByVal value As Integer)
                Me.aantalEnkelExportwaardigheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Never serialized as an element itself; it only gates whether
        ''' aantalEnkelExportwaardigheid is written, and it is set on read when that element is
        ''' present.
        ''' </summary>
        <XmlIgnore()> _
        Public Property aantalEnkelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalEnkelExportwaardigheidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aantalEnkelExportwaardigheidFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same Specified pairing as aantalEnkelExportwaardigheid, with its own independent flag.
        ''' </summary>
        Public Property aantalDubbelExportwaardigheid() As Integer
            Get
                Return Me.aantalDubbelExportwaardigheidField
            End Get
            Set(ByVal value As Integer)
                Me.aantalDubbelExportwaardigheidField = value
            End Set
        End Property

        <XmlIgnore()> _
        Public Property aantalDubbelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalDubbelExportwaardigheidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aantalDubbelExportwaardigheidFieldSpecified = value
            End Set
        End Property

        Public Property brondatabase() As String
            Get
                Return Me.brondatabaseField
            End Get
            Set(ByVal value As String)
                Me.brondatabaseField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierAliasLandcode() As String
            Get
                Return Me.dierAliasLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierAliasLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierAliasLevensnummer() As String
            Get
                Return Me.dierAliasLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierAliasLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierAliasWerknummer() As String
            Get
                Return Me.dierAliasWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierAliasWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkWerknummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierVervangenLandcode() As String
            Get
                Return Me.dierVervangenLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierVervangenLandcodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierVervangenLevensnummer() As String
            Get
                Return Me.dierVervangenLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierVervangenLevensnummerField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property dierVervangenWerknummer() As String
            Get
                Return Me.dierVervangenWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierVervangenWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' A String date like the others, but not nil-able, so Nothing omits it.
        ''' </summary>
        Public Property datumLaatsteMutatieDierkenmerken() As String
            Get
                Return Me.datumLaatsteMutatieDierkenmerkenField
            End Get
            Set(ByVal value As String)
                Me.datumLaatsteMutatieDierkenmerkenField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierDetailsVerblijfplaatsenType
        ''' <summary>
        ''' One placement record; the response holds an array of these, one per
        ''' dierDetailsVerblijfplaatsen element, and its supply dates and address fields are plain
        ''' strings.
        ''' </summary>
        Private meldingeenheidField As String

        Private typeBedrijfsvestigingField As String

        Private productiedoelField As String

        Private aanvoerDatumMEField As String

        Private afvoerDatumMEField As String

        Private registratienummerInrichtingField As String

        Private adresOmsMEField As String

        Private postcodeOmsMEField As String

        Private woonplaatsMEField As String

        Private telefoonMEField As String

        Private contactGegevensOverigField As String

        Private naamField As String

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set(ByVal value As String)
                Me.meldingeenheidField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property typeBedrijfsvestiging() As String
            Get
                Return Me.typeBedrijfsvestigingField
            End Get
            Set(ByVal value As String)
                Me.typeBedrijfsvestigingField = value
            End Set
        End Property

        ''' <summary>
        ''' productiedoel, registratienummerInrichting and contactGegevensOverig lack IsNullable and
        ''' disappear from the XML when Nothing, while the other fields in this type write xsi:nil.
        ''' </summary>
        Public Property productiedoel() As String
            Get
                Return Me.productiedoelField
            End Get
            Set(ByVal value As String)
                Me.productiedoelField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property aanvoerDatumME() As String
            Get
                Return Me.aanvoerDatumMEField
            End Get
            Set(ByVal value As String)
                Me.aanvoerDatumMEField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property afvoerDatumME() As String
            Get
                Return Me.afvoerDatumMEField
            End Get
            Set(ByVal value As String)
                Me.afvoerDatumMEField = value
            End Set
        End Property

        Public Property registratienummerInrichting() As String
            Get
                Return Me.registratienummerInrichtingField
            End Get
            Set(ByVal value As String)
                Me.registratienummerInrichtingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property adresOmsME() As String
            Get
                Return Me.adresOmsMEField
            End Get
            Set(ByVal value As String)
                Me.adresOmsMEField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property postcodeOmsME() As String
            Get
                Return Me.postcodeOmsMEField
            End Get
            Set(ByVal value As String)
                Me.postcodeOmsMEField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property woonplaatsME() As String
            Get
                Return Me.woonplaatsMEField
            End Get
            Set(ByVal value As String)
                Me.woonplaatsMEField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property telefoonME() As String
            Get
                Return Me.telefoonMEField
            End Get
            Set(ByVal value As String)
                Me.telefoonMEField = value
            End Set
        End Property

        Public Property contactGegevensOverig() As String
            Get
                Return Me.contactGegevensOverigField
            End Get
            Set(ByVal value As String)
                Me.contactGegevensOverigField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set(ByVal value As String)
                Me.naamField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierBuitenlandseVerblijvenType

        ''' <summary>
        ''' One foreign-stay record. None of its three properties has IsNullable, so any of them
        ''' that is Nothing is left out of the element entirely.
        ''' </summary>
        Private buitenlandVerblijfDatumIngangField As String

        Private buitenlandcodePaspoortField As String

        Private buitenlandBedrijfsidentificatieField As String

        ''' <summary>
        ''' No attribute, so the element name equals the property name and the date is carried as
        ''' raw text.
        ''' </summary>
        Public Property buitenlandVerblijfDatumIngang() As String
            Get
                Return Me.buitenlandVerblijfDatumIngangField
            End Get
            Set(ByVal value As String)
                Me.buitenlandVerblijfDatumIngangField = value
            End Set
        End Property

        Public Property buitenlandcodePaspoort() As String
            Get
                Return Me.buitenlandcodePaspoortField
            End Get
            Set(ByVal value As String)
                Me.buitenlandcodePaspoortField = value
            End Set
        End Property

        Public Property buitenlandBedrijfsidentificatie() As String
            Get
                Return Me.buitenlandBedrijfsidentificatieField
            End Get
            Set(ByVal value As String)
                Me.buitenlandBedrijfsidentificatieField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierDetailsVlaggenType
        ''' <summary>
        ''' One flag record from the dierVlaggen array; all five fields are nil-able strings,
        ''' including the start and end dates.
        ''' </summary>
        Private vlagsoortField As String

        Private maatregelCodeField As String

        Private maatregelField As String

        Private datumIngangField As String

        Private datumEindeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set(ByVal value As String)
                Me.vlagsoortField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property maatregelCode() As String
            Get
                Return Me.maatregelCodeField
            End Get
            Set(ByVal value As String)
                Me.maatregelCodeField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property maatregel() As String
            Get
                Return Me.maatregelField
            End Get
            Set(ByVal value As String)
                Me.maatregelField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set(ByVal value As String)
                Me.datumIngangField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set(ByVal value As String)
                Me.datumEindeField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierDetailsNakomelingenType
        ''' <summary>
        ''' Offspring record with a subset of the dierDetailsType identification and description
        ''' fields under the same element names.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private dierSoortField As System.Nullable(Of Integer)

        Private geboorteDatumField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Integer with IsNullable, so Nothing is written as xsi:nil and not as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.dierSoortField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set(ByVal value As String)
                Me.geboorteDatumField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set(ByVal value As String)
                Me.dierGeslachtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set(ByVal value As String)
                Me.dierHaarkleurField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")> _
    Partial Public Class dierOpmerkingenExportwaardigheidType
        ''' <summary>
        ''' Entry of the opmerkingenExportwaardigheid array; both codes are nil-able strings.
        ''' </summary>
        Private codeExportwaardigheidField As String

        Private maatregelCodeField As String

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property codeExportwaardigheid() As String
            Get
                Return Me.codeExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.codeExportwaardigheidField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)> _
        Public Property maatregelCode() As String
            Get
                Return Me.maatregelCodeField
            End Get
            Set(ByVal value As String)
                Me.maatregelCodeField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")>
    Partial Public Class paspoortGegevensType
        ''' <summary>
        ''' Entry of the paspoortGegevens array. None of its properties is nil-able, so a Nothing
        ''' value omits that element.
        ''' </summary>
        Private orderParameterCodeField As String

        Private orderParameterOmschrijvingField As String

        Private orderParameterWaardeField As String

        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set(ByVal value As String)
                Me.orderParameterCodeField = value
            End Set
        End Property

        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set(ByVal value As String)
                Me.orderParameterOmschrijvingField = value
            End Set
        End Property

        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set(ByVal value As String)
                Me.orderParameterWaardeField = value
            End Set
        End Property
    End Class
End Namespace
