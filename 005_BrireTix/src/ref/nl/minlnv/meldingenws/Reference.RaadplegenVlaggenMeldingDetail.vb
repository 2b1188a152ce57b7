Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.meldingenws
    
    ''' <summary>
    ''' Plain data holder that XmlSerializer fills and reads. It has no behaviour beyond storing
    ''' what is assigned, so any check on values has to happen in the caller. The XmlType attribute
    ''' binds the type to the schema namespace it names, and DebuggerStepThrough makes the debugger
    ''' step over these accessors. Instances of this type form the repeated vlaggegevens elements of
    ''' raadplegenVlaggenResponseType further down.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class vlagsoortGegevensType
        
        ''' <summary>
        ''' Dates in this type are held as String, not Date, so the text the service sends is stored
        ''' unchanged and nothing here parses or checks its format. Comparing two of them as strings
        ''' orders them correctly only if both use the same fixed-width, year-first layout.
        ''' </summary>
        Private datumIngangField As String
        
        ''' <summary>
        ''' No rule here ties this to datumIngang: it may be Nothing, earlier than the start, or in
        ''' a different format, and the class will still store and serialize it as given.
        ''' </summary>
        Private datumEindeField As String
        
        ''' <summary>
        ''' Nullable(Of Integer) lets the type tell a missing value (Nothing, HasValue False) apart
        ''' from a real zero. Combined with IsNullable on its property, Nothing is written as an
        ''' element marked xsi:nil rather than being left out.
        ''' </summary>
        Private dierSoortField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Held as free text; the class does not limit it to any set of codes, so an unknown code
        ''' survives a read and write round trip unchanged.
        ''' </summary>
        Private vlagsoortCodeRedenField As String
        
        Private vlagsoortField As String
        
        Private dierLandcodeField As String
        
        ''' <summary>
        ''' Kept beside dierLandcode and dierWerknummer as three independent strings. This class
        ''' never joins them or checks them against one another, so a caller that needs one animal
        ''' identifier has to combine them itself.
        ''' </summary>
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' Array field that starts as Nothing and is only replaced when the serializer or a caller
        ''' assigns it, so code reading vlagsoortMaatregel should allow for Nothing as well as for
        ''' an empty array.
        ''' </summary>
        Private vlagsoortMaatregelField() As vlagsoortMaatregelType
        
        ''' <summary>
        ''' The indicator is text rather than Boolean. Any value, including an empty string,
        ''' round-trips as sent, and no allowed set of values is enforced here.
        ''' </summary>
        Private indOvergeerfdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                ' With IsNullable set to true, a Nothing value is written as an empty element
                ' carrying xsi:nil="true" instead of being omitted. The element therefore always
                ' appears in the output, and reading a nil element gives Nothing back.
                Return Me.datumIngangField
            End Get
            Set
                ' The value is stored as given, with no trimming or validation. An empty string
                ' and Nothing serialize differently: the first becomes an empty element without
                ' the nil marker, the second an element marked nil.
                Me.datumIngangField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                ' Setting this does not change datumIngang or any other member; each property of
                ' this type is independent.
                Me.datumEindeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierSoort() As System.Nullable(Of Integer)
            Get
                ' HasValue is False here both when the element was marked nil and when it was
                ' absent from the XML, so the two cases cannot be told apart after reading.
                Return Me.dierSoortField
            End Get
            Set
                ' Under Option Strict an Integer widens implicitly to Nullable(Of Integer), so
                ' callers can assign a plain number; assigning Nothing clears the value.
                Me.dierSoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set
                ' The stored string is what gets serialized; the class derives nothing from it and
                ' checks nothing against vlagsoortCodeReden.
                Me.vlagsoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                ' Leading zeros and spaces are kept because the value is a String; turning it into
                ' a number elsewhere would lose them.
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortMaatregel")>  _
        Public Property vlagsoortMaatregel() As vlagsoortMaatregelType()
            Get
                ' Returns the array instance held in the field, not a copy. Changing an element
                ' through the returned array changes this object, since arrays are reference
                ' types.
                Return Me.vlagsoortMaatregelField
            End Get
            Set
                ' The XmlElement attribute, with a name and no XmlArray wrapper, makes each array
                ' entry a sibling vlagsoortMaatregel element placed directly inside this type's
                ' element. IsNullable is not set, so a Nothing array writes no elements at all
                ' rather than a nil marker.
                Me.vlagsoortMaatregelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indOvergeerfd() As String
            Get
                Return Me.indOvergeerfdField
            End Get
            Set
                ' Same storage rule as the other indicators in this type: no conversion, and no
                ' check of the allowed values.
                Me.indOvergeerfdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenVlaggenResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class raadplegenVlaggenRequestType
        
        ''' <summary>
        ''' The XmlInclude on this type lets the serializer accept a raadplegenVlaggenResponseType
        ''' wherever this base type is declared, writing an xsi:type attribute for it. requestID and
        ''' the two fields after it have no XmlElement attribute, so when they are Nothing they are
        ''' left out of the XML instead of being written as nil.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' Optional animal-kind filter. When Nothing, the element is still sent, marked nil,
        ''' because its property sets IsNullable.
        ''' </summary>
        Private selDiersoortField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The reference date is text, so the caller must put it in the format the receiving schema
        ''' expects; this class neither formats nor validates it.
        ''' </summary>
        Private peildatumField As String
        
        ''' <summary>
        ''' Together with indBeeindigdeVlaggen this forms a pair of separate indicators. Nothing in
        ''' the class makes them mutually exclusive, so both, one or neither may be set.
        ''' </summary>
        Private indActueleVlaggenField As String
        
        Private indBeeindigdeVlaggenField As String
        
        Private indDierMEField As String
        
        ''' <summary>
        ''' An indicator like the others: a String passed through unchanged, with Nothing written as
        ''' nil.
        ''' </summary>
        Private indKennisgevingRegistratieField As String
        
        Private selVlagsoortCodeRedenField As String
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        ''' <summary>
        ''' Nullable count with no range check: zero, negative numbers and Nothing are all stored
        ''' and sent as given.
        ''' </summary>
        Private aantalField As System.Nullable(Of Integer)
        
        '''<remarks/>
        Public Property requestID() As String
            Get
                ' No XmlElement attribute here, so the element name comes from the property name
                ' and a Nothing value makes the element disappear from the XML.
                Return Me.requestIDField
            End Get
            Set
                ' The value is echoed in the response as well, since raadplegenVlaggenResponseType
                ' inherits this property.
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                ' Stored as text; leading zeros in the number are kept.
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDiersoort() As System.Nullable(Of Integer)
            Get
                ' Unlike requestID, this property writes an xsi:nil element when it has no value,
                ' so the element is present in every serialized request.
                Return Me.selDiersoortField
            End Get
            Set
                Me.selDiersoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peildatum() As String
            Get
                Return Me.peildatumField
            End Get
            Set
                ' Replacing the reference date does not reset any of the selection filters; each
                ' filter keeps its own value until set again.
                Me.peildatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indActueleVlaggen() As String
            Get
                Return Me.indActueleVlaggenField
            End Get
            Set
                ' Assigning Nothing produces a nil element, which is not the same on the wire as
                ' an empty string.
                Me.indActueleVlaggenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indBeeindigdeVlaggen() As String
            Get
                Return Me.indBeeindigdeVlaggenField
            End Get
            Set
                Me.indBeeindigdeVlaggenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indDierME() As String
            Get
                Return Me.indDierMEField
            End Get
            Set
                ' A plain stored value; no other member reads it within this class.
                Me.indDierMEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indKennisgevingRegistratie() As String
            Get
                Return Me.indKennisgevingRegistratieField
            End Get
            Set
                Me.indKennisgevingRegistratieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selVlagsoortCodeReden() As String
            Get
                Return Me.selVlagsoortCodeRedenField
            End Get
            Set
                ' Filter value sent as text; the class does not check it against the
                ' vlagsoortCodeReden values returned in vlagsoortGegevensType.
                Me.selVlagsoortCodeRedenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                ' selDierLandcode and selDierLevensnummer are independent filters; setting one
                ' does not require or clear the other.
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantal() As System.Nullable(Of Integer)
            Get
                Return Me.aantalField
            End Get
            Set
                ' Any Integer is accepted, including ones that the service might reject.
                Me.aantalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class raadplegenVlaggenResponseType
        Inherits raadplegenVlaggenRequestType
        
        ''' <summary>
        ''' Because this class inherits raadplegenVlaggenRequestType, a response carries every
        ''' request field as well. XmlSerializer writes base-class members before derived ones, so
        ''' these two elements follow the inherited request elements in the output.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Returned flag records, one vlagsoortGegevensType per vlaggegevens element. The field
        ''' stays Nothing until assigned, so readers should handle Nothing as well as an empty
        ''' array.
        ''' </summary>
        Private vlaggegevensField() As vlagsoortGegevensType
        
        '''<remarks/>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' No XmlElement attribute with IsNullable is present, so a Nothing result is
                ' simply left out of the serialized response.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Holds the assigned reference itself; this class does not copy or inspect it.
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("vlaggegevens")>  _
        Public Property vlaggegevens() As vlagsoortGegevensType()
            Get
                ' Returns the stored array; changes made to its elements are visible through this
                ' response object.
                Return Me.vlaggegevensField
            End Get
            Set
                ' The XmlElement name gives unwrapped repetition: each record is written as a
                ' vlaggegevens element directly inside the response, in array order.
                Me.vlaggegevensField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMeldingDetailResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class raadplegenMeldingDetailRequestType
        
        ''' <summary>
        ''' Request type for the detail query; it follows the same pattern as the flag request. Its
        ''' XmlInclude lets the serializer take a raadplegenMeldingDetailResponseType wherever this
        ''' base type is declared. None of its four properties sets IsNullable, so any of them that
        ''' is Nothing is left out of the XML.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' The number is a String, so leading zeros and any non-digit characters are kept exactly
        ''' as given.
        ''' </summary>
        Private meldingnummerField As String
        
        '''<remarks/>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                ' The value is echoed in the detail response through inheritance.
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                ' Setting this has no effect on the other three fields; the type only stores what
                ' it is given.
                Me.meldingnummerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class raadplegenMeldingDetailResponseType
        Inherits raadplegenMeldingDetailRequestType
        
        ''' <summary>
        ''' Inheriting raadplegenMeldingDetailRequestType means the response repeats requestID,
        ''' relatienummerHouder, meldingeenheid and meldingnummer. These are written first, before
        ''' all members declared here.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Almost every member below sets IsNullable, so a response serialized from this class
        ''' contains a nil element for each value that is Nothing rather than dropping it.
        ''' </summary>
        Private berichttypeField As String
        
        Private berichtdatumField As String
        
        ''' <summary>
        ''' Date-and-time values are split into two members: the date as a String in berichtdatum
        ''' and the time here as Nullable(Of Date) serialized with the xs:time type.
        ''' </summary>
        Private berichttijdField As System.Nullable(Of Date)
        
        Private communicatiekanaalField As String
        
        Private relatienummerMelderField As String
        
        Private diersoortField As System.Nullable(Of Integer)
        
        Private meldingStatusCodeField As String
        
        Private meldingStatusOmsField As String
        
        Private gebeurtenisdatumField As String
        
        Private verwerkingsdatumField As String
        
        ''' <summary>
        ''' Paired with verwerkingsdatum in the same way: a String date plus a time-only Nullable(Of
        ''' Date).
        ''' </summary>
        Private verwerkingstijdField As System.Nullable(Of Date)
        
        Private intrekdatumField As String
        
        ''' <summary>
        ''' Time part for intrekdatum. Nothing means no time was given, and it is written as nil.
        ''' </summary>
        Private intrektijdField As System.Nullable(Of Date)
        
        Private herstelIndicatorField As String
        
        Private hersteldatumField As String
        
        ''' <summary>
        ''' Time part for hersteldatum, with the same split as the other date and time pairs.
        ''' </summary>
        Private hersteltijdField As System.Nullable(Of Date)
        
        Private transKentekenField As String
        
        Private transRelatienummerVervoerderField As String
        
        Private transNaamVervoerderField As String
        
        ''' <summary>
        ''' Unlike the time fields above, this is a plain String with no xs:time mapping, so its
        ''' text is kept whole and never reduced to a time of day.
        ''' </summary>
        Private transTijdstipVertrekField As String
        
        ''' <summary>
        ''' Nullable(Of Integer) without a unit attached; the class does no conversion, so the
        ''' caller must know the unit the service uses.
        ''' </summary>
        Private transVerwachteTransportduurField As System.Nullable(Of Integer)
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private geboortedatumField As String
        
        Private importdatumCISField As String
        
        Private meldingeenheidHerkomstField As String
        
        Private meldingeenheidBestemmingField As String
        
        Private naamMeTweedePartijField As String
        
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
        
        ''' <summary>
        ''' Kept as a String although its property maps it to xs:integer. This lets the value hold
        ''' integers of any size, but nothing here checks that the text is numeric.
        ''' </summary>
        Private dierCategorieField As String
        
        Private aantalDierenField As System.Nullable(Of Integer)
        
        Private aantalDierenOpBedrijfField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Decimal rather than Integer, so numbers longer than the Integer range (about 2.1
        ''' billion) fit; Decimal holds up to 28 significant digits.
        ''' </summary>
        Private transportnummerField As System.Nullable(Of Decimal)
        
        Private groepsgegevensField As String
        
        Private nummerGezondheidscertificaatField As String
        
        ''' <summary>
        ''' Indicator as text, passed through unchanged; this class does not act on it.
        ''' </summary>
        Private indHerstelMogelijkhedenField As String
        
        Private indIntrekbaarField As String
        
        '''<remarks/>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' A Nothing result is omitted from the output because this property, unlike its
                ' neighbours, has no IsNullable setting.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property berichtdatum() As String
            Get
                Return Me.berichtdatumField
            End Get
            Set
                Me.berichtdatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
        Public Property berichttijd() As System.Nullable(Of Date)
            Get
                ' DataType "time" makes the serializer write only the time of day; the date part
                ' of the stored Date is dropped. After reading, the date part that comes back
                ' should not be relied on, which is why the date is kept separately in
                ' berichtdatum.
                Return Me.berichttijdField
            End Get
            Set
                ' Assigning a full Date is allowed, but only its time portion survives
                ' serialization.
                Me.berichttijdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property communicatiekanaal() As String
            Get
                Return Me.communicatiekanaalField
            End Get
            Set
                Me.communicatiekanaalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerMelder() As String
            Get
                Return Me.relatienummerMelderField
            End Get
            Set
                Me.relatienummerMelderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property diersoort() As System.Nullable(Of Integer)
            Get
                ' Nullable, so a missing animal kind reads as HasValue False and never as zero.
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingStatusOms() As String
            Get
                Return Me.meldingStatusOmsField
            End Get
            Set
                Me.meldingStatusOmsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property gebeurtenisdatum() As String
            Get
                Return Me.gebeurtenisdatumField
            End Get
            Set
                ' Stored as text with no format check, like the other date strings in this class.
                Me.gebeurtenisdatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property verwerkingsdatum() As String
            Get
                Return Me.verwerkingsdatumField
            End Get
            Set
                Me.verwerkingsdatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
        Public Property verwerkingstijd() As System.Nullable(Of Date)
            Get
                Return Me.verwerkingstijdField
            End Get
            Set
                ' Only the time of day is serialized, as with berichttijd; combine it with
                ' verwerkingsdatum to get a full moment.
                Me.verwerkingstijdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property intrekdatum() As String
            Get
                Return Me.intrekdatumField
            End Get
            Set
                Me.intrekdatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
        Public Property intrektijd() As System.Nullable(Of Date)
            Get
                Return Me.intrektijdField
            End Get
            Set
                ' A time-only value paired with intrekdatum; when cleared to Nothing it is written
                ' as nil.
                Me.intrektijdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                ' Free text; this class does not link it to hersteldatum or hersteltijd.
                Me.herstelIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hersteldatum() As String
            Get
                Return Me.hersteldatumField
            End Get
            Set
                Me.hersteldatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
        Public Property hersteltijd() As System.Nullable(Of Date)
            Get
                Return Me.hersteltijdField
            End Get
            Set
                ' Time-only serialization applies here as well; the date part lives in
                ' hersteldatum.
                Me.hersteltijdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                ' Assigned text is stored and written verbatim.
                Me.transTijdstipVertrekField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transVerwachteTransportduur() As System.Nullable(Of Integer)
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                ' Zero and negative values are accepted and sent unchanged, since no range check
                ' is made.
                Me.transVerwachteTransportduurField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                ' Kept as a String, so any leading zeros in the number survive a round trip.
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importdatumCIS() As String
            Get
                Return Me.importdatumCISField
            End Get
            Set
                Me.importdatumCISField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidHerkomst() As String
            Get
                Return Me.meldingeenheidHerkomstField
            End Get
            Set
                ' Origin and destination units are independent strings; nothing checks that they
                ' differ.
                Me.meldingeenheidHerkomstField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidBestemming() As String
            Get
                Return Me.meldingeenheidBestemmingField
            End Get
            Set
                Me.meldingeenheidBestemmingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamMeTweedePartij() As String
            Get
                Return Me.naamMeTweedePartijField
            End Get
            Set
                Me.naamMeTweedePartijField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerOverdrager() As String
            Get
                Return Me.relatienummerOverdragerField
            End Get
            Set
                Me.relatienummerOverdragerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerAcceptant() As String
            Get
                Return Me.relatienummerAcceptantField
            End Get
            Set
                Me.relatienummerAcceptantField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidNoodslacht() As String
            Get
                Return Me.meldingeenheidNoodslachtField
            End Get
            Set
                Me.meldingeenheidNoodslachtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                ' The mother's identifier uses the same three-part landcode, levensnummer and
                ' werknummer split as the animal's, each part stored separately.
                Me.moederLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederWerknummer() As String
            Get
                Return Me.moederWerknummerField
            End Get
            Set
                Me.moederWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederGeslacht() As String
            Get
                Return Me.moederGeslachtField
            End Get
            Set
                Me.moederGeslachtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederHaarkleur() As String
            Get
                Return Me.moederHaarkleurField
            End Get
            Set
                Me.moederHaarkleurField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederGeboortedatum() As String
            Get
                Return Me.moederGeboortedatumField
            End Get
            Set
                ' A date kept as text, with no parsing, in line with the other date members.
                Me.moederGeboortedatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierOorsprongLandcode() As String
            Get
                Return Me.dierOorsprongLandcodeField
            End Get
            Set
                Me.dierOorsprongLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierPremiestatus() As String
            Get
                Return Me.dierPremiestatusField
            End Get
            Set
                Me.dierPremiestatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierOorspronkelijkeIdentificatie() As String
            Get
                Return Me.dierOorspronkelijkeIdentificatieField
            End Get
            Set
                ' Stored unchanged; the class does not derive it from the alias, temporary or
                ' replacement identifier members.
                Me.dierOorspronkelijkeIdentificatieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenBlokkade() As String
            Get
                Return Me.redenBlokkadeField
            End Get
            Set
                Me.redenBlokkadeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenRuiming() As String
            Get
                Return Me.redenRuimingField
            End Get
            Set
                Me.redenRuimingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierAliasLandcode() As String
            Get
                Return Me.dierAliasLandcodeField
            End Get
            Set
                ' Alias, temporary and replacement identifiers each come as separate landcode,
                ' levensnummer and werknummer strings; none of them is checked against the main
                ' dier fields.
                Me.dierAliasLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierAliasLevensnummer() As String
            Get
                Return Me.dierAliasLevensnummerField
            End Get
            Set
                Me.dierAliasLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierAliasWerknummer() As String
            Get
                Return Me.dierAliasWerknummerField
            End Get
            Set
                Me.dierAliasWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                ' Same name and type as the member of vlagsoortGegevensType, but it is a separate
                ' field on a separate class; nothing here copies values between the two.
                Me.vlagsoortCodeRedenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true)>  _
        Public Property dierCategorie() As String
            Get
                ' The xs:integer mapping on a String property keeps the exact digits as sent, so
                ' very large values are not truncated to an Integer range.
                Return Me.dierCategorieField
            End Get
            Set
                ' No numeric check runs on assignment; writing non-digit text would put that text
                ' into an element typed as integer.
                Me.dierCategorieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantalDieren() As System.Nullable(Of Integer)
            Get
                ' Nullable(Of Integer): Nothing means no count was given and is distinct from
                ' zero.
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AantalDierenOpBedrijf() As System.Nullable(Of Integer)
            Get
                ' Without an explicit element name, the XML element name is taken from the
                ' property name exactly as spelled, including its capital first letter, so
                ' incoming XML must use that same spelling to fill this value.
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                ' Stores into aantalDierenOpBedrijfField; the differing capitalisation between the
                ' property and the field has no effect on behaviour.
                Me.aantalDierenOpBedrijfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transportnummer() As System.Nullable(Of Decimal)
            Get
                ' Nullable(Of Decimal) is used so that long transport numbers fit; HasValue False
                ' means none was given.
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indHerstelMogelijkheden() As String
            Get
                Return Me.indHerstelMogelijkhedenField
            End Get
            Set
                Me.indHerstelMogelijkhedenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indIntrekbaar() As String
            Get
                Return Me.indIntrekbaarField
            End Get
            Set
                ' The last member of this class; it is written after every inherited and declared
                ' element, in declaration order.
                Me.indIntrekbaarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class meldinggegevensType
        
        ''' <summary>
        ''' Compact record that shares many member names with raadplegenMeldingDetailResponseType
        ''' but is a separate class without a base type, so values are not copied between the two by
        ''' anything shown here. Every property sets IsNullable, so each member appears in the
        ''' output either with a value or as a nil element.
        ''' </summary>
        Private berichttypeField As String
        
        ''' <summary>
        ''' Only one unit field is carried here, unlike the separate origin and destination units of
        ''' the detail response.
        ''' </summary>
        Private meldingeenheidTweedePartijField As String
        
        Private transKentekenField As String
        
        Private naamMeTweedePartijField As String
        
        ''' <summary>
        ''' Decimal, for the same reason as the detail response: transport numbers may exceed the
        ''' Integer range.
        ''' </summary>
        Private transportnummerField As System.Nullable(Of Decimal)
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private diersoortField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A String with an xs:integer mapping on its property, so the digits pass through without
        ''' conversion or range limits.
        ''' </summary>
        Private dierCategorieField As String
        
        Private gebeurtenisdatumField As String
        
        Private herstelIndicatorField As String
        
        ''' <summary>
        ''' The status is a single string here, whereas the detail response carries a code and a
        ''' description in separate members.
        ''' </summary>
        Private meldingStatusField As String
        
        ''' <summary>
        ''' Text rather than a number, so the value can be passed unchanged to
        ''' raadplegenMeldingDetailRequestType.meldingnummer, which is also a String.
        ''' </summary>
        Private meldingnummerField As String
        
        ''' <summary>
        ''' An indicator held as text; the same name appears in berichttypegegevensType, but the two
        ''' fields are independent.
        ''' </summary>
        Private indOntbrekendeGeboortemeldingField As String
        
        Private indHerstelMogelijkhedenField As String
        
        Private indIntrekbaarField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingeenheidTweedePartij() As String
            Get
                Return Me.meldingeenheidTweedePartijField
            End Get
            Set
                Me.meldingeenheidTweedePartijField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamMeTweedePartij() As String
            Get
                Return Me.naamMeTweedePartijField
            End Get
            Set
                Me.naamMeTweedePartijField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transportnummer() As System.Nullable(Of Decimal)
            Get
                ' Returns Nothing when no transport number was set or when the element was nil in
                ' the XML.
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property diersoort() As System.Nullable(Of Integer)
            Get
                Return Me.diersoortField
            End Get
            Set
                Me.diersoortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true)>  _
        Public Property dierCategorie() As String
            Get
                ' No numeric conversion happens on read, so the caller receives the exact digits
                ' that were in the element.
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property gebeurtenisdatum() As String
            Get
                Return Me.gebeurtenisdatumField
            End Get
            Set
                Me.gebeurtenisdatumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingStatus() As String
            Get
                Return Me.meldingStatusField
            End Get
            Set
                ' Assigning Nothing makes the serializer write a nil meldingStatus element rather
                ' than leave it out.
                Me.meldingStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indOntbrekendeGeboortemelding() As String
            Get
                Return Me.indOntbrekendeGeboortemeldingField
            End Get
            Set
                Me.indOntbrekendeGeboortemeldingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indHerstelMogelijkheden() As String
            Get
                Return Me.indHerstelMogelijkhedenField
            End Get
            Set
                Me.indHerstelMogelijkhedenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indIntrekbaar() As String
            Get
                Return Me.indIntrekbaarField
            End Get
            Set
                ' Stored unchanged; this class does not act on the indicator.
                Me.indIntrekbaarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class berichttypegegevensType
        
        ''' <summary>
        ''' A selection value held as text; the class does not check it against any list of message
        ''' types.
        ''' </summary>
        Private selBerichttypeField As String
        
        ''' <summary>
        ''' Like every member of this small type, a Nothing value is written as nil because its
        ''' property sets IsNullable.
        ''' </summary>
        Private indOntbrekendeGeboortemeldingField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selBerichttype() As String
            Get
                Return Me.selBerichttypeField
            End Get
            Set
                ' Changing the selection does not touch indOntbrekendeGeboortemelding; the two
                ' members are set independently.
                Me.selBerichttypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indOntbrekendeGeboortemelding() As String
            Get
                Return Me.indOntbrekendeGeboortemeldingField
            End Get
            Set
                Me.indOntbrekendeGeboortemeldingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v2_0")>  _
    Public Class statusgegevensType
        
        ''' <summary>
        ''' A single-member type: it wraps one status selection string so that it serializes as its
        ''' own element with its own type in the schema namespace.
        ''' </summary>
        Private selMeldingStatusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selMeldingStatus() As String
            Get
                ' Returns Nothing until set; after reading, a nil element also yields Nothing.
                Return Me.selMeldingStatusField
            End Get
            Set
                ' Any string is accepted, including an empty one, which is written as an empty
                ' element rather than a nil one.
                Me.selMeldingStatusField = value
            End Set
        End Property
    End Class
End Namespace
