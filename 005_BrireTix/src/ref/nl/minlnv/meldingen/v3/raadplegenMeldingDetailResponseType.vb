' Models the detailed reply for one melding as an XML-serializable object that extends
' raadplegenMeldingDetailRequestType, so a reply carries every member of that request type plus
' the elements declared here. Each public property wraps one private field. The getter returns the
' field, and the setter stores the new value and then calls the inherited RaisePropertyChanged
' with the property's own name. XmlElementAttribute Order values 0 through 72 fix the element
' sequence. Each Date, Integer and Decimal member is paired with an XmlIgnore'd Boolean
' ...Specified property that decides whether its element is written, so callers must set both the
' value and its flag.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
    
    ''' <summary>
    ''' Serializable allows runtime serialization of instances. DebuggerStepThrough makes the
    ''' debugger step over these accessors. DesignerCategory("code") keeps the designer from opening
    ''' the class as a component. XmlType places the type in the schema namespace given, and the
    ''' child elements below take that namespace unless told otherwise, so elements from another
    ''' namespace are not bound to these properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class raadplegenMeldingDetailResponseType
        Inherits raadplegenMeldingDetailRequestType
        
        ''' <summary>
        ''' Holds a reference type, so Nothing already means "absent" and the serializer omits the
        ''' element without needing a Specified flag.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private berichttypeField As String
        
        ''' <summary>
        ''' Dates such as this one are kept as String rather than Date, so whatever text arrives is
        ''' stored unparsed and no format is checked in this class.
        ''' </summary>
        Private berichtdatumField As String
        
        ''' <summary>
        ''' A Date can never be Nothing, so the companion flag on the next field is what records
        ''' whether this value was actually present.
        ''' </summary>
        Private berichttijdField As Date
        
        ''' <summary>
        ''' Starts as False, so a freshly constructed object writes no berichttijd element until a
        ''' caller sets this flag.
        ''' </summary>
        Private berichttijdFieldSpecified As Boolean
        
        Private communicatiekanaalField As String
        
        Private relatienummerMelderField As String
        
        ''' <summary>
        ''' Defaults to 0. A reply without the element deserializes to diersoort = 0 with
        ''' diersoortFieldSpecified = False, so the 0 alone cannot tell "absent" from a real zero.
        ''' </summary>
        Private diersoortField As Integer
        
        Private diersoortFieldSpecified As Boolean
        
        Private meldingStatusCodeField As String
        
        Private meldingStatusOmsField As String
        
        Private gebeurtenisdatumField As String
        
        Private verwerkingsdatumField As String
        
        ''' <summary>
        ''' Time-of-day member with the same value-plus-flag pattern as berichttijdField. It is read
        ''' together with the verwerkingsdatum string, which is a separate element.
        ''' </summary>
        Private verwerkingstijdField As Date
        
        Private verwerkingstijdFieldSpecified As Boolean
        
        Private intrekdatumField As String
        
        ''' <summary>
        ''' Another value-plus-flag pair; intrektijdFieldSpecified below decides whether this time
        ''' is written.
        ''' </summary>
        Private intrektijdField As Date
        
        Private intrektijdFieldSpecified As Boolean
        
        Private herstelIndicatorField As String
        
        Private hersteldatumField As String
        
        ''' <summary>
        ''' Paired with hersteltijdFieldSpecified, and like the other times it is stored apart from
        ''' its matching date string.
        ''' </summary>
        Private hersteltijdField As Date
        
        Private hersteltijdFieldSpecified As Boolean
        
        Private herstelMeldingnummerVorigField As String
        
        Private herstelMeldingnummerVolgendField As String
        
        Private transKentekenField As String
        
        Private transRelatienummerVervoerderField As String
        
        Private transNaamVervoerderField As String
        
        Private transTijdstipVertrekField As String
        
        ''' <summary>
        ''' Integer with a Specified flag, unlike transTijdstipVertrekField above, which is plain
        ''' text.
        ''' </summary>
        Private transVerwachteTransportduurField As Integer
        
        Private transVerwachteTransportduurFieldSpecified As Boolean
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private geboortedatumField As String
        
        Private dierKalfdatumField As String
        
        Private importdatumCISField As String
        
        Private meldingeenheidHerkomstField As String
        
        Private meldingeenheidBestemmingField As String
        
        Private naamMeTweedePartijField As String
        
        Private meldingnummerMatchField As String
        
        Private dierBestemmingLandcodeField As String
        
        Private relatienummerOverdragerField As String
        
        Private relatienummerAcceptantField As String
        
        Private meldingeenheidDestructorField As String
        
        Private meldingeenheidNoodslachtField As String
        
        Private moederLandcodeField As String
        
        Private moederLevensnummerField As String
        
        Private moederWerknummerField As String
        
        Private moederGeslachtField As String
        
        Private moederHaarkleurField As String
        
        Private moederGeboortedatumField As String
        
        Private dierHerkomstLandcodeField As String
        
        Private dierOorsprongLandcodeField As String
        
        Private dierPremiestatusField As String
        
        Private dierOorspronkelijkeIdentificatieField As String
        
        Private redenBlokkadeField As String
        
        Private redenRuimingField As String
        
        Private dierAliasLandcodeField As String
        
        Private dierAliasLevensnummerField As String
        
        Private dierAliasWerknummerField As String
        
        Private dierTijdelijkLandcodeField As String
        
        Private dierTijdelijkLevensnummerField As String
        
        Private dierTijdelijkWerknummerField As String
        
        Private dierVervangendLandcodeField As String
        
        Private dierVervangendLevensnummerField As String
        
        Private dierVervangendWerknummerField As String
        
        Private vlagsoortCodeRedenField As String
        
        Private datumEindeField As String
        
        Private dierCategorieField As String
        
        ''' <summary>
        ''' Count held as Integer, so its presence is tracked by aantalDierenFieldSpecified rather
        ''' than by Nothing.
        ''' </summary>
        Private aantalDierenField As Integer
        
        Private aantalDierenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Lower-case field name, while the property and its XML element below start with a capital
        ''' A. Only the property name matters to the serializer.
        ''' </summary>
        Private aantalDierenOpBedrijfField As Integer
        
        Private aantalDierenOpBedrijfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal keeps base-10 digits exactly, and its presence is tracked by
        ''' transportnummerFieldSpecified.
        ''' </summary>
        Private transportnummerField As Decimal
        
        Private transportnummerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members from here on need no Specified flag, because Nothing omits the
        ''' element.
        ''' </summary>
        Private groepsgegevensField As String
        
        Private nummerGezondheidscertificaatField As String
        
        Private indHerstelMogelijkhedenField As String
        
        Private indIntrekbaarField As String
        
        ''' <summary>
        ''' Backing store for repeated elements. It stays Nothing until assigned or filled by the
        ''' serializer.
        ''' </summary>
        Private aanvullendeMatchesField() As aanvullendeMatchesType
        
        ''' <summary>
        ''' Order 0 makes this the first element of this type's sequence. XmlSerializer requires
        ''' that once one member uses Order, every serialized member in the type does too, so any
        ''' new property here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' Returns the stored reference directly, so callers share the same
                ' verwerkingsresultaatType instance rather than a copy.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' Notification is raised after the field is stored, so a handler that reads the
                ' property sees the new value. No old-versus-new comparison is made, so assigning
                ' the same value still raises the event.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. A Nothing value leaves the element out of the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
                Me.RaisePropertyChanged("berichttype")
            End Set
        End Property
        
        ''' <summary>
        ''' Date text element. Since it is a String, an invalid date passes through this class
        ''' untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property berichtdatum() As String
            Get
                Return Me.berichtdatumField
            End Get
            Set
                Me.berichtdatumField = value
                Me.RaisePropertyChanged("berichtdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "time" writes only the time-of-day part as xs:time, so the date portion of this
        ''' Date value is not carried in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=3)>  _
        Public Property berichttijd() As Date
            Get
                Return Me.berichttijdField
            End Get
            Set
                ' Setting the value does not touch berichttijdSpecified. For example, berichttijd
                ' = 10:30 with the flag still False produces no berichttijd element.
                Me.berichttijdField = value
                Me.RaisePropertyChanged("berichttijd")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming its own element. The serializer finds it by the
        ''' name berichttijd + "Specified", checks it before writing berichttijd, and sets it to
        ''' True when a read reply contains that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property berichttijdSpecified() As Boolean
            Get
                Return Me.berichttijdFieldSpecified
            End Get
            Set
                Me.berichttijdFieldSpecified = value
                ' Raised under its own name, separate from berichttijd, so a caller setting both
                ' the value and the flag produces two notifications.
                Me.RaisePropertyChanged("berichttijdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property communicatiekanaal() As String
            Get
                Return Me.communicatiekanaalField
            End Get
            Set
                Me.communicatiekanaalField = value
                Me.RaisePropertyChanged("communicatiekanaal")
            End Set
        End Property
        
        ''' <summary>
        ''' Relation number kept as text, so leading zeros in the received value are preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property relatienummerMelder() As String
            Get
                Return Me.relatienummerMelderField
            End Get
            Set
                Me.relatienummerMelderField = value
                Me.RaisePropertyChanged("relatienummerMelder")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer maps to xs:int. Without diersoortSpecified = True the element is skipped on
        ''' write even when the value is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property diersoort() As Integer
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
                Me.RaisePropertyChanged("diersoort")
            End Set
        End Property
        
        ''' <summary>
        ''' On deserialization this becomes True only if a diersoort element was present, which is
        ''' the only way to tell a received 0 from a missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diersoortSpecified() As Boolean
            Get
                Return Me.diersoortFieldSpecified
            End Get
            Set
                Me.diersoortFieldSpecified = value
                Me.RaisePropertyChanged("diersoortSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Code and description (next property) are separate elements. Nothing links them in this
        ''' class, so setting one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
                Me.RaisePropertyChanged("meldingStatusCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property meldingStatusOms() As String
            Get
                Return Me.meldingStatusOmsField
            End Get
            Set
                Me.meldingStatusOmsField = value
                Me.RaisePropertyChanged("meldingStatusOms")
            End Set
        End Property
        
        ''' <summary>
        ''' Event date as free text, positioned at Order 9 between the status description and the
        ''' processing date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property gebeurtenisdatum() As String
            Get
                Return Me.gebeurtenisdatumField
            End Get
            Set
                Me.gebeurtenisdatumField = value
                Me.RaisePropertyChanged("gebeurtenisdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Processing date as text. Its time counterpart, verwerkingstijd, follows as the next
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property verwerkingsdatum() As String
            Get
                Return Me.verwerkingsdatumField
            End Get
            Set
                Me.verwerkingsdatumField = value
                Me.RaisePropertyChanged("verwerkingsdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Time-only serialization as with berichttijd, and it likewise needs
        ''' verwerkingstijdSpecified = True to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=11)>  _
        Public Property verwerkingstijd() As Date
            Get
                Return Me.verwerkingstijdField
            End Get
            Set
                Me.verwerkingstijdField = value
                Me.RaisePropertyChanged("verwerkingstijd")
            End Set
        End Property
        
        ''' <summary>
        ''' Convention-bound flag. Renaming either this property or verwerkingstijd would break the
        ''' pairing and the element would always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property verwerkingstijdSpecified() As Boolean
            Get
                Return Me.verwerkingstijdFieldSpecified
            End Get
            Set
                Me.verwerkingstijdFieldSpecified = value
                Me.RaisePropertyChanged("verwerkingstijdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date text; a Nothing value omits it from the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property intrekdatum() As String
            Get
                Return Me.intrekdatumField
            End Get
            Set
                Me.intrekdatumField = value
                Me.RaisePropertyChanged("intrekdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:time and only when intrektijdSpecified is True. It is read independently
        ''' of the intrekdatum string above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=13)>  _
        Public Property intrektijd() As Date
            Get
                Return Me.intrektijdField
            End Get
            Set
                Me.intrektijdField = value
                Me.RaisePropertyChanged("intrektijd")
            End Set
        End Property
        
        ''' <summary>
        ''' Becomes True after reading a reply that includes intrektijd, and stays False otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property intrektijdSpecified() As Boolean
            Get
                Return Me.intrektijdFieldSpecified
            End Get
            Set
                Me.intrektijdFieldSpecified = value
                Me.RaisePropertyChanged("intrektijdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Indicator held as String; no allowed values are enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
                Me.RaisePropertyChanged("herstelIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' Date half of a date-and-time pair split over two elements. Combining them into one
        ''' moment is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property hersteldatum() As String
            Get
                Return Me.hersteldatumField
            End Get
            Set
                Me.hersteldatumField = value
                Me.RaisePropertyChanged("hersteldatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Time half of the pair, written as xs:time and gated by hersteltijdSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=16)>  _
        Public Property hersteltijd() As Date
            Get
                Return Me.hersteltijdField
            End Get
            Set
                Me.hersteltijdField = value
                Me.RaisePropertyChanged("hersteltijd")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for hersteltijd to appear in written XML, regardless of the time value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hersteltijdSpecified() As Boolean
            Get
                Return Me.hersteltijdFieldSpecified
            End Get
            Set
                Me.hersteltijdFieldSpecified = value
                Me.RaisePropertyChanged("hersteltijdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference to another melding number as text. It and the following property are
        ''' independent elements, and either may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property herstelMeldingnummerVorig() As String
            Get
                Return Me.herstelMeldingnummerVorigField
            End Get
            Set
                Me.herstelMeldingnummerVorigField = value
                Me.RaisePropertyChanged("herstelMeldingnummerVorig")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate element at Order 18; setting it does not alter herstelMeldingnummerVorig.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property herstelMeldingnummerVolgend() As String
            Get
                Return Me.herstelMeldingnummerVolgendField
            End Get
            Set
                Me.herstelMeldingnummerVolgendField = value
                Me.RaisePropertyChanged("herstelMeldingnummerVolgend")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at Order 19, the first of a run of consecutive trans-prefixed elements (19
        ''' through 23).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
                Me.RaisePropertyChanged("transKenteken")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
                Me.RaisePropertyChanged("transRelatienummerVervoerder")
            End Set
        End Property
        
        ''' <summary>
        ''' Text only. An empty string is written as an empty element, while Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
                Me.RaisePropertyChanged("transNaamVervoerder")
            End Set
        End Property
        
        ''' <summary>
        ''' Despite describing a moment, this is a String with no DataType, so it is written and
        ''' read verbatim rather than as xs:time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                Me.transTijdstipVertrekField = value
                Me.RaisePropertyChanged("transTijdstipVertrek")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer duration. It is written only when transVerwachteTransportduurSpecified is True,
        ''' which is the one value-typed member in the trans-prefixed run.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property transVerwachteTransportduur() As Integer
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                Me.transVerwachteTransportduurField = value
                Me.RaisePropertyChanged("transVerwachteTransportduur")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the preceding duration; it defaults to False, so a duration of 0 that is meant
        ''' to be sent must still have this set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transVerwachteTransportduurSpecified() As Boolean
            Get
                Return Me.transVerwachteTransportduurFieldSpecified
            End Get
            Set
                Me.transVerwachteTransportduurFieldSpecified = value
                Me.RaisePropertyChanged("transVerwachteTransportduurSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Start of a landcode, levensnummer and werknummer triple at Orders 24 through 26. The
        ''' same triple shape recurs for moeder, alias, tijdelijk and vervangend further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so a value with leading zeros or letters survives round-tripping
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text; no code list is enforced in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        ''' <summary>
        ''' Date as text at Order 29, just after the hair-colour element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("geboortedatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property dierKalfdatum() As String
            Get
                Return Me.dierKalfdatumField
            End Get
            Set
                Me.dierKalfdatumField = value
                Me.RaisePropertyChanged("dierKalfdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Another date-as-text element; absent dates stay Nothing rather than a default Date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property importdatumCIS() As String
            Get
                Return Me.importdatumCISField
            End Get
            Set
                Me.importdatumCISField = value
                Me.RaisePropertyChanged("importdatumCIS")
            End Set
        End Property
        
        ''' <summary>
        ''' Origin and destination units are two separate elements (Orders 32 and 33), each
        ''' independently optional.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property meldingeenheidHerkomst() As String
            Get
                Return Me.meldingeenheidHerkomstField
            End Get
            Set
                Me.meldingeenheidHerkomstField = value
                Me.RaisePropertyChanged("meldingeenheidHerkomst")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property meldingeenheidBestemming() As String
            Get
                Return Me.meldingeenheidBestemmingField
            End Get
            Set
                Me.meldingeenheidBestemmingField = value
                Me.RaisePropertyChanged("meldingeenheidBestemming")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property naamMeTweedePartij() As String
            Get
                Return Me.naamMeTweedePartijField
            End Get
            Set
                Me.naamMeTweedePartijField = value
                Me.RaisePropertyChanged("naamMeTweedePartij")
            End Set
        End Property
        
        ''' <summary>
        ''' Single match number. Further matches travel in the aanvullendeMatches array at the end
        ''' of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property meldingnummerMatch() As String
            Get
                Return Me.meldingnummerMatchField
            End Get
            Set
                Me.meldingnummerMatchField = value
                Me.RaisePropertyChanged("meldingnummerMatch")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
                Me.RaisePropertyChanged("dierBestemmingLandcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Two relation numbers at Orders 37 and 38. Setting one does not affect the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property relatienummerOverdrager() As String
            Get
                Return Me.relatienummerOverdragerField
            End Get
            Set
                Me.relatienummerOverdragerField = value
                Me.RaisePropertyChanged("relatienummerOverdrager")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property relatienummerAcceptant() As String
            Get
                Return Me.relatienummerAcceptantField
            End Get
            Set
                Me.relatienummerAcceptantField = value
                Me.RaisePropertyChanged("relatienummerAcceptant")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property meldingeenheidNoodslacht() As String
            Get
                Return Me.meldingeenheidNoodslachtField
            End Get
            Set
                Me.meldingeenheidNoodslachtField = value
                Me.RaisePropertyChanged("meldingeenheidNoodslacht")
            End Set
        End Property
        
        ''' <summary>
        ''' The second landcode, levensnummer and werknummer triple, followed by gender, hair colour
        ''' and birth date for the same animal at Orders 44 through 46.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
                Me.RaisePropertyChanged("moederLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                Me.moederLevensnummerField = value
                Me.RaisePropertyChanged("moederLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property moederWerknummer() As String
            Get
                Return Me.moederWerknummerField
            End Get
            Set
                Me.moederWerknummerField = value
                Me.RaisePropertyChanged("moederWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property moederGeslacht() As String
            Get
                Return Me.moederGeslachtField
            End Get
            Set
                Me.moederGeslachtField = value
                Me.RaisePropertyChanged("moederGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property moederHaarkleur() As String
            Get
                Return Me.moederHaarkleurField
            End Get
            Set
                Me.moederHaarkleurField = value
                Me.RaisePropertyChanged("moederHaarkleur")
            End Set
        End Property
        
        ''' <summary>
        ''' Birth date held as text, unlike the Date-typed time members, so no parsing happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property moederGeboortedatum() As String
            Get
                Return Me.moederGeboortedatumField
            End Get
            Set
                Me.moederGeboortedatumField = value
                Me.RaisePropertyChanged("moederGeboortedatum")
            End Set
        End Property
        
        ''' <summary>
        ''' Two separate land-code elements at Orders 47 and 48. Neither is derived from the other
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property dierOorsprongLandcode() As String
            Get
                Return Me.dierOorsprongLandcodeField
            End Get
            Set
                Me.dierOorsprongLandcodeField = value
                Me.RaisePropertyChanged("dierOorsprongLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property dierPremiestatus() As String
            Get
                Return Me.dierPremiestatusField
            End Get
            Set
                Me.dierPremiestatusField = value
                Me.RaisePropertyChanged("dierPremiestatus")
            End Set
        End Property
        
        ''' <summary>
        ''' Single text element at Order 50, independent of the landcode, levensnummer and
        ''' werknummer triples.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property dierOorspronkelijkeIdentificatie() As String
            Get
                Return Me.dierOorspronkelijkeIdentificatieField
            End Get
            Set
                Me.dierOorspronkelijkeIdentificatieField = value
                Me.RaisePropertyChanged("dierOorspronkelijkeIdentificatie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property redenBlokkade() As String
            Get
                Return Me.redenBlokkadeField
            End Get
            Set
                Me.redenBlokkadeField = value
                Me.RaisePropertyChanged("redenBlokkade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property redenRuiming() As String
            Get
                Return Me.redenRuimingField
            End Get
            Set
                Me.redenRuimingField = value
                Me.RaisePropertyChanged("redenRuiming")
            End Set
        End Property
        
        ''' <summary>
        ''' Alias triple at Orders 53 through 55. All three are independent strings, so a partially
        ''' filled triple is possible.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property dierAliasLandcode() As String
            Get
                Return Me.dierAliasLandcodeField
            End Get
            Set
                Me.dierAliasLandcodeField = value
                Me.RaisePropertyChanged("dierAliasLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property dierAliasLevensnummer() As String
            Get
                Return Me.dierAliasLevensnummerField
            End Get
            Set
                Me.dierAliasLevensnummerField = value
                Me.RaisePropertyChanged("dierAliasLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property dierAliasWerknummer() As String
            Get
                Return Me.dierAliasWerknummerField
            End Get
            Set
                Me.dierAliasWerknummerField = value
                Me.RaisePropertyChanged("dierAliasWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Tijdelijk triple at Orders 56 through 58, same shape and rules as the alias triple.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=56)>  _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
                Me.RaisePropertyChanged("dierTijdelijkLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=57)>  _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
                Me.RaisePropertyChanged("dierTijdelijkLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=58)>  _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
                Me.RaisePropertyChanged("dierTijdelijkWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Vervangend triple at Orders 59 through 61, the last of the identifier triples.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=59)>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
                Me.RaisePropertyChanged("dierVervangendLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
                Me.RaisePropertyChanged("dierVervangendLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
                Me.RaisePropertyChanged("dierVervangendWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
                Me.RaisePropertyChanged("vlagsoortCodeReden")
            End Set
        End Property
        
        ''' <summary>
        ''' End date as text at Order 63.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=63)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "integer" maps to xs:integer, which has no fixed range, so the value is kept as
        ''' a String instead of a 32-bit Integer. A Nothing value simply omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=64)>  _
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
                Me.RaisePropertyChanged("dierCategorie")
            End Set
        End Property
        
        ''' <summary>
        ''' Count with the value-plus-flag rule. For example, aantalDieren = 5 is written only when
        ''' aantalDierenSpecified is also True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=65)>  _
        Public Property aantalDieren() As Integer
            Get
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
                Me.RaisePropertyChanged("aantalDieren")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer when the count is present in a reply. Otherwise the count
        ''' reads as 0 with this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenSpecified() As Boolean
            Get
                Return Me.aantalDierenFieldSpecified
            End Get
            Set
                Me.aantalDierenFieldSpecified = value
                Me.RaisePropertyChanged("aantalDierenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No element name is given in the attribute, so the element is named after the property
        ''' and carries a capital A, unlike the other elements in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=66)>  _
        Public Property AantalDierenOpBedrijf() As Integer
            Get
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                Me.aantalDierenOpBedrijfField = value
                ' The notification uses the property's capitalised name, not the lower-case field
                ' name, so listeners must match "AantalDierenOpBedrijf".
                Me.RaisePropertyChanged("AantalDierenOpBedrijf")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs this flag by exact name, property name + "Specified", which is why
        ''' it shares the capital A.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AantalDierenOpBedrijfSpecified() As Boolean
            Get
                Return Me.aantalDierenOpBedrijfFieldSpecified
            End Get
            Set
                Me.aantalDierenOpBedrijfFieldSpecified = value
                Me.RaisePropertyChanged("AantalDierenOpBedrijfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal maps to xs:decimal, so digits are kept exactly. Like the other value types, it
        ''' is omitted unless transportnummerSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=67)>  _
        Public Property transportnummer() As Decimal
            Get
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
                Me.RaisePropertyChanged("transportnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a transportnummer of 0 that should be sent needs this flag set
        ''' explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transportnummerSpecified() As Boolean
            Get
                Return Me.transportnummerFieldSpecified
            End Get
            Set
                Me.transportnummerFieldSpecified = value
                Me.RaisePropertyChanged("transportnummerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Group data as one text element; any inner structure is not parsed here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=68)>  _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
                Me.RaisePropertyChanged("groepsgegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' Certificate number kept as text at Order 69.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=69)>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
                Me.RaisePropertyChanged("nummerGezondheidscertificaat")
            End Set
        End Property
        
        ''' <summary>
        ''' Indicator strings at Orders 70 and 71. No values are validated here, and Nothing omits
        ''' each one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=70)>  _
        Public Property indHerstelMogelijkheden() As String
            Get
                Return Me.indHerstelMogelijkhedenField
            End Get
            Set
                Me.indHerstelMogelijkhedenField = value
                Me.RaisePropertyChanged("indHerstelMogelijkheden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=71)>  _
        Public Property indIntrekbaar() As String
            Get
                Return Me.indIntrekbaarField
            End Get
            Set
                Me.indIntrekbaarField = value
                Me.RaisePropertyChanged("indIntrekbaar")
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property writes each item as its own sibling
        ''' aanvullendeMatches element with no wrapper. For example, two items give two consecutive
        ''' elements after indIntrekbaar, while Nothing or a zero-length array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aanvullendeMatches", Order:=72)>  _
        Public Property aanvullendeMatches() As aanvullendeMatchesType()
            Get
                ' Returns the stored array itself, so changes a caller makes to its items affect
                ' this object.
                Return Me.aanvullendeMatchesField
            End Get
            Set
                ' Only assigning a new array raises the notification. Replacing or editing
                ' individual items inside the existing array does not pass through this setter.
                Me.aanvullendeMatchesField = value
                Me.RaisePropertyChanged("aanvullendeMatches")
            End Set
        End Property
    End Class
End Namespace
